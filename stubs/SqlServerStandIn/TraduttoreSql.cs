/*
 * Part of the SQL Server STAND-IN: rewrites, in a statement as the suite writes it for SQL Server,
 * only the forms MariaDB (sql_mode MSSQL, which takes [brackets]) does not take. String literals are
 * left alone, except the dd-MM-yyyy dates that SET DATEFORMAT dmy announces.
 */
using System.Collections.Generic;
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;

namespace SqlServerStandIn
{
    internal static class TraduttoreSql
    {
        private const char Segnaposto = '\u0001';
        private const RegexOptions Opz = RegexOptions.IgnoreCase | RegexOptions.CultureInvariant;

        public static string Traduci(string sql, SqlConnection connessione)
        {
            var letterali = new List<string>();
            string testo = Maschera(sql ?? "", letterali);

            testo = Regex.Replace(testo, @"\bSET\s+DATEFORMAT\s+(\w+)\s*;?", m =>
            {
                connessione.DateFormatDmy = m.Groups[1].Value.ToLowerInvariant() == "dmy";
                return " ";
            }, Opz);
            testo = Regex.Replace(testo, @"\bDECLARE\s+@\w+\s+\w+(\s*\([^)]*\))?(\s*,\s*@\w+\s+\w+(\s*\([^)]*\))?)*\s*;?", " ", Opz);
            testo = Regex.Replace(testo, @"\bSELECT(\s+)@(\w+)\s*=(?!=)", "SELECT$1@$2 :=", Opz);
            testo = Regex.Replace(testo, @"\bISNULL\s*\(", "IFNULL(", Opz);
            testo = Regex.Replace(testo, @"\bGETDATE\s*\(\s*\)", "NOW()", Opz);
            testo = Regex.Replace(testo, @"(\[dbo\]|\bdbo)\s*\.\s*", "", Opz);
            testo = Regex.Replace(testo, @"\bWITH\s*\(\s*NOLOCK\s*\)", "", Opz);
            testo = SpostaTop(testo);

            return Ripristina(testo, letterali, connessione.DateFormatDmy);
        }

        public static bool HaParametriPosizionali(string sql)
        {
            return Maschera(sql, new List<string>()).IndexOf('?') >= 0;
        }

        /// <summary>Each '...' literal becomes a numbered placeholder, so that the rewrites never touch text.</summary>
        private static string Maschera(string sql, List<string> letterali)
        {
            var sb = new StringBuilder();
            int i = 0;
            while (i < sql.Length)
            {
                char c = sql[i];
                if (c == '\'')
                {
                    int j = i + 1;
                    while (j < sql.Length)
                    {
                        if (sql[j] == '\'' && j + 1 < sql.Length && sql[j + 1] == '\'') { j += 2; continue; }
                        if (sql[j] == '\'') break;
                        j++;
                    }
                    letterali.Add(sql.Substring(i, System.Math.Min(j + 1, sql.Length) - i));
                    sb.Append(Segnaposto).Append(letterali.Count - 1).Append(Segnaposto);
                    i = j + 1;
                }
                else { sb.Append(c); i++; }
            }
            return sb.ToString();
        }

        private static string Ripristina(string testo, List<string> letterali, bool dmy)
        {
            return Regex.Replace(testo, Segnaposto + @"(\d+)" + Segnaposto, m =>
            {
                string letterale = letterali[int.Parse(m.Groups[1].Value)];
                return dmy ? DataDmy(letterale) : letterale;
            });
        }

        /// <summary>'dd-MM-yyyy[ HH:mm[:ss]]' (or with /) read day first, written as MariaDB's yyyy-MM-dd.</summary>
        private static string DataDmy(string letterale)
        {
            var m = Regex.Match(letterale, @"^'(\d{1,2})[-/.](\d{1,2})[-/.](\d{4})(\s+\d{1,2}:\d{2}(:\d{2}(\.\d+)?)?)?'$");
            if (!m.Success) return letterale;
            return string.Format(CultureInfo.InvariantCulture, "'{0}-{1:00}-{2:00}{3}'",
                m.Groups[3].Value, int.Parse(m.Groups[2].Value), int.Parse(m.Groups[1].Value), m.Groups[4].Value);
        }

        /// <summary>SELECT [DISTINCT] TOP n ... becomes SELECT [DISTINCT] ... LIMIT n, at the end of the same query level.</summary>
        private static string SpostaTop(string testo)
        {
            var re = new Regex(@"\bSELECT(\s+DISTINCT)?\s+TOP\s*\(?\s*(\d+)\s*\)?\s+", Opz);
            Match m;
            while ((m = re.Match(testo)).Success)
            {
                int fine = FineLivello(testo, m.Index + m.Length);
                string limite = " LIMIT " + m.Groups[2].Value;
                string corpo = testo.Substring(0, m.Index) + "SELECT" + m.Groups[1].Value + " " + testo.Substring(m.Index + m.Length, fine - m.Index - m.Length);
                string coda = testo.Substring(fine);
                string corpoSenzaSpazi = corpo.TrimEnd();
                testo = corpoSenzaSpazi + limite + corpo.Substring(corpoSenzaSpazi.Length) + coda;
            }
            return testo;
        }

        /// <summary>Where the query that starts at da ends: its closing parenthesis, a ';', or the end of the text.</summary>
        private static int FineLivello(string testo, int da)
        {
            int profondita = 0;
            for (int i = da; i < testo.Length; i++)
            {
                char c = testo[i];
                if (c == '(') profondita++;
                else if (c == ')') { if (profondita == 0) return i; profondita--; }
                else if (c == ';' && profondita == 0) return i;
            }
            return testo.Length;
        }
    }
}
