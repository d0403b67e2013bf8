/*
 * Reads, upserts and deletes one row of ntrConfigurazioni, chosen by code, riferimento, module and
 * sub-module. Each public method builds its command through Comando. Comando opens the connection
 * when it is needed and binds the four key values in the order of Filtro's placeholders. The
 * update and the insert then add the value parameter wherever their own SQL expects it.
 */
using System;
using System.Data;
using SqlServerStandIn;
using WKSystem.WKData;

namespace WKSN_Library
{
    /// <summary>
    /// The suite's configuration values (ntrConfigurazioni): one value a code, for a riferimento, module
    /// and sub-module (0 where the value is the whole office's).
    /// </summary>
    public static class WKSN_LibQuery
    {
        /// <summary>
        /// The OLE DB placeholders are positional, so the parameters Comando adds must follow this
        /// order: code, riferimento, module, sub-module.
        /// </summary>
        private const string Filtro = " WHERE cfg_CodConfig = ? AND cfg_IDRiferimento = ? AND cfg_IDModulo = ? AND cfg_IDSottoModulo = ?";

        /// <summary>The value of codConfig; "" when it isn't set.</summary>
        public static string GetValoreConfigurazione(WKConnection conn, int idRiferimento, int idModulo, int idSottoModulo, string codConfig)
        {
            using (OleDbCommand cmd = Comando(conn, "SELECT cfg_Valore FROM ntrConfigurazioni" + Filtro, idRiferimento, idModulo, idSottoModulo, codConfig))
            {
                object valore = cmd.ExecuteScalar();
                // ExecuteScalar gives null when no row matches and DBNull when the row's value is
                // NULL, and both come back as "".
                return valore == null || valore == DBNull.Value ? "" : valore.ToString();
            }
        }

        /// <summary>Sets codConfig to valore: the row is updated when it exists, inserted otherwise.</summary>
        public static void InsertInConfigurazione(WKConnection conn, int idRiferimento, int idModulo, int idSottoModulo, string valore, string codConfig)
        {
            int righe;
            using (OleDbCommand cmd = Comando(conn, "UPDATE ntrConfigurazioni SET cfg_Valore = ?" + Filtro, idRiferimento, idModulo, idSottoModulo, codConfig))
            {
                // The value's placeholder comes first in the UPDATE text, so its parameter goes
                // ahead of the four that Comando bound for the WHERE clause.
                cmd.Parameters.Insert(0, new OleDbParameter("@valore", valore));
                righe = cmd.ExecuteNonQuery();
            }
            // Zero rows updated means the key has no row yet, so it is inserted. For example, the
            // first save of a code runs an UPDATE that touches nothing and then an INSERT.
            if (righe > 0) return;
            using (OleDbCommand cmd = Comando(conn, "INSERT INTO ntrConfigurazioni (cfg_CodConfig, cfg_IDRiferimento, cfg_IDModulo, cfg_IDSottoModulo, cfg_Valore) VALUES (?, ?, ?, ?, ?)",
                                              idRiferimento, idModulo, idSottoModulo, codConfig))
            {
                // The INSERT lists cfg_Valore last, after the four key columns, so the value
                // parameter is appended at the end.
                cmd.Parameters.AddWithValue("@valore", valore);
                cmd.ExecuteNonQuery();
            }
        }

        /// <summary>Removes codConfig, whatever its value (valore is the callers' and is not matched).</summary>
        public static void DeleteInConfigurazione(WKConnection conn, int idRiferimento, int idModulo, int idSottoModulo, string valore, string codConfig)
        {
            using (OleDbCommand cmd = Comando(conn, "DELETE FROM ntrConfigurazioni" + Filtro, idRiferimento, idModulo, idSottoModulo, codConfig))
                cmd.ExecuteNonQuery();
        }

        private static OleDbCommand Comando(WKConnection conn, string sql, int idRiferimento, int idModulo, int idSottoModulo, string codConfig)
        {
            if (conn.State != ConnectionState.Open) conn.Connect();
            OleDbCommand cmd = new OleDbCommand(sql, conn.OleDbConnection);
            cmd.Parameters.AddWithValue("@codConfig", codConfig);
            cmd.Parameters.AddWithValue("@idRiferimento", idRiferimento);
            cmd.Parameters.AddWithValue("@idModulo", idModulo);
            cmd.Parameters.AddWithValue("@idSottoModulo", idSottoModulo);
            return cmd;
        }
    }
}
