using System;
using System.Data;
using WKSystem.WKData;
using SqlServerStandIn;

namespace SNControlloDiGestione.WKCdGDataModelObjects
{
    /// <summary>
    /// The statements of the controllo di gestione's persistence classes: each runs on the caller's
    /// WKConnection (opened when it is not), with its values as ? parameters in the order given.
    /// </summary>
    internal static class WKPRSSql
    {
        private static OleDbCommand Comando(WKConnection conn, string sql, object[] valori)
        {
            if (conn.State != ConnectionState.Open)
                conn.Connect();
            OleDbCommand cmd = new OleDbCommand(sql, conn.OleDbConnection);
            foreach (object valore in valori)
                cmd.Parameters.AddWithValue("?", valore ?? DBNull.Value);
            return cmd;
        }

        public static int Esegui(WKConnection conn, string sql, params object[] valori)
        {
            using (OleDbCommand cmd = Comando(conn, sql, valori))
                return cmd.ExecuteNonQuery();
        }

        /// <summary>Inserts a row and gives back the identity it took.</summary>
        public static int Inserisci(WKConnection conn, string sql, params object[] valori)
        {
            Esegui(conn, sql, valori);
            using (OleDbCommand cmd = Comando(conn, "SELECT @@IDENTITY", new object[0]))
                return Convert.ToInt32(cmd.ExecuteScalar());
        }

        /// <summary>Calls riga for each row the query returns.</summary>
        public static void Leggi(WKConnection conn, string sql, Action<IDataRecord> riga, params object[] valori)
        {
            using (OleDbCommand cmd = Comando(conn, sql, valori))
            using (OleDbDataReader dr = cmd.ExecuteReader())
                while (dr.Read())
                    riga(dr);
        }

        public static string Testo(IDataRecord dr, string campo)
        {
            object v = dr[campo];
            return v == DBNull.Value ? "" : v.ToString();
        }

        public static int Intero(IDataRecord dr, string campo)
        {
            object v = dr[campo];
            return v == DBNull.Value ? 0 : Convert.ToInt32(v);
        }

        public static double Numero(IDataRecord dr, string campo)
        {
            object v = dr[campo];
            return v == DBNull.Value ? 0 : Convert.ToDouble(v);
        }
    }
}
