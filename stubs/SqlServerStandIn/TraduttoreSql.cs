/*
 * Part of the SQL Server STAND-IN: rewrites, in a statement as the suite writes it for SQL Server,
 * only the forms MariaDB (sql_mode MSSQL, which takes [brackets]) does not take. String literals are
 * left alone, except the dd-MM-yyyy dates that SET DATEFORMAT dmy announces.
 */
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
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
            // A DECLARE'd variable starts NULL, also on a connection that held it before.
            testo = Regex.Replace(testo, @"\bDECLARE\s+@\w+\s+\w+(\s*\([^)]*\))?(\s*,\s*@\w+\s+\w+(\s*\([^)]*\))?)*\s*;?",
                m => "SET " + string.Join(", ", Regex.Matches(m.Value, @"@\w+").Cast<Match>().Select(v => v.Value + " = NULL")) + "; ", Opz);
            testo = Regex.Replace(testo, @"\bSELECT(\s+)@(\w+)\s*=(?!=)", "SELECT$1@$2 :=", Opz);
            // UPDATE t SET @v = c = expr: the column takes expr and the variable its new value.
            testo = Regex.Replace(testo, @"\bSET\s+@(\w+)\s*=\s*([\w\[\]]+)\s*=(?!=)\s*(.+?)(?=\s*,|\s+WHERE\b|\s*;|\s*$)", "SET $2 = (@$1 := $3)", Opz | RegexOptions.Multiline);
            // A closing SELECT @v on its own line is a statement of its own.
            testo = Regex.Replace(testo, @"(?<![;(\s])(\s*\n\s*)(?=SELECT\s+@\w+\s*;?\s*$)", ";$1", Opz);
            // if COL_LENGTH('t','c') IS NULL ALTER TABLE t ADD c ...: the column is added when missing.
            testo = Regex.Replace(testo, @"\bIF\s+COL_LENGTH\s*\([^)]*\)\s+IS\s+NULL\s+ALTER\s+TABLE\s+(\S+)\s+ADD\s+(?!COLUMN\b)", "ALTER TABLE $1 ADD COLUMN IF NOT EXISTS ", Opz);
            // ISNULL(date column, ''): SQL Server gives the column's type, so '' is the date 1900-01-01.
            testo = Regex.Replace(testo, @"\bISNULL\s*\(\s*((?:\[?\w+\]?\.)?\[?(\w+)\]?)\s*,\s*" + Segnaposto + @"(\d+)" + Segnaposto + @"\s*\)", m =>
                letterali[int.Parse(m.Groups[3].Value)] == "''" && ColonnaData(m.Groups[2].Value, connessione.Interna)
                    ? "IFNULL(" + m.Groups[1].Value + ", TIMESTAMP'1900-01-01 00:00:00')" : m.Value, Opz);
            testo = Regex.Replace(testo, @"\bISNULL\s*\(", "IFNULL(", Opz);
            testo = Regex.Replace(testo, @"\bGETDATE\s*\(\s*\)", "NOW()", Opz);
            testo = Regex.Replace(testo, @"(\[dbo\]|\bdbo)\s*\.\s*", "", Opz);
            testo = Regex.Replace(testo, @"\bWITH\s*\(\s*NOLOCK\s*\)", "", Opz);
            // USE master EXEC sp_configure ... RECONFIGURE: the server's administration, which MariaDB has no need of.
            testo = Regex.Replace(testo, @"\bUSE\s+master\b|\bEXEC(UTE)?\s+sp_configure\s+[^,\s]+\s*,\s*[^\s]+|\bRECONFIGURE(\s+WITH\s+OVERRIDE)?\b", " ", Opz);
            testo = SpostaTop(testo);

            return Ripristina(testo, letterali, connessione.DateFormatDmy);
        }

        /// <summary>Whether a column of that name in the current database holds dates.</summary>
        private static bool ColonnaData(string colonna, MySqlConnector.MySqlConnection connessione)
        {
            if (connessione == null) return false;
            using (var cmd = new MySqlConnector.MySqlCommand("SELECT COUNT(*) FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() " +
                "AND COLUMN_NAME = @c AND DATA_TYPE IN ('date', 'datetime', 'timestamp')", connessione))
            {
                cmd.Parameters.AddWithValue("@c", colonna);
                return System.Convert.ToInt64(cmd.ExecuteScalar()) > 0;
            }
        }

        /// <summary>INSERT [INTO] t VALUES (...) with no column list names t's columns but the AUTO_INCREMENT one, which SQL Server's identity leaves out.</summary>
        public static string ColonneInsert(string sql, MySqlConnector.MySqlConnection connessione)
        {
            var m = Regex.Match(sql, @"^\s*INSERT\s+(INTO\s+)?\[?(\w+)\]?\s+VALUES\s*\(", Opz);
            if (!m.Success) return sql;
            using (var cmd = new MySqlConnector.MySqlCommand("SELECT GROUP_CONCAT(COLUMN_NAME ORDER BY ORDINAL_POSITION) FROM information_schema.COLUMNS " +
                "WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = @t AND EXTRA NOT LIKE '%auto_increment%'", connessione))
            {
                cmd.Parameters.AddWithValue("@t", m.Groups[2].Value);
                object colonne = cmd.ExecuteScalar();
                if (colonne == null || colonne is System.DBNull) return sql;
                return "INSERT INTO " + m.Groups[2].Value + " (" + colonne + ") VALUES (" + sql.Substring(m.Index + m.Length);
            }
        }

        public static bool HaParametriPosizionali(string sql)
        {
            return Maschera(sql, new List<string>()).IndexOf('?') >= 0;
        }

        /// <summary>
        /// The value of the indice-th '?': a dd/MM/yyyy text given to a date column (SET c = ? or
        /// INSERT ... (c, ...) VALUES (?, ...)) is that date, as SQL Server's Italian dateformat reads it.
        /// </summary>
        public static object ValoreParametro(string sql, int indice, object valore, MySqlConnector.MySqlConnection connessione)
        {
            System.DateTime data;
            if (!(valore is string) || !System.DateTime.TryParseExact((string)valore, new[] { "dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss" },
                    CultureInfo.InvariantCulture, DateTimeStyles.None, out data)) return valore;
            string testo = Maschera(sql, new List<string>());
            var segnaposti = Regex.Matches(testo, @"\?");
            if (indice >= segnaposti.Count) return valore;
            int pos = segnaposti[indice].Index;
            string colonna = null;
            var set = Regex.Match(testo.Substring(0, pos), @"\[?(\w+)\]?\s*=\s*$");
            var ins = Regex.Match(testo, @"\(([^()]*)\)\s*VALUES\s*\(([^()]*)\)", Opz);
            if (set.Success) colonna = set.Groups[1].Value;
            else if (ins.Success && pos >= ins.Groups[2].Index)
            {
                string[] colonne = ins.Groups[1].Value.Split(',');
                int k = testo.Substring(ins.Groups[2].Index, pos - ins.Groups[2].Index).Count(c => c == '?');
                if (k < colonne.Length) colonna = colonne[k].Trim().Trim('[', ']');
            }
            return colonna != null && ColonnaData(colonna, connessione) ? (object)data : valore;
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
