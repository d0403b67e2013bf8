using System;
using System.Collections;
using System.Data;
using SqlServerStandIn;
using WKSystem.WKData;

namespace WKSN_Library
{
    /// <summary>
    /// The office's riferimenti (opRiferimenti: the studi and the notai's own riferimenti) and their notai
    /// (opNotai, each with its riferimento), with the accounting codes the controllo di gestione reads.
    /// </summary>
    public static class WKSN_LibFunctions
    {
        /// <summary>Every riferimento (ID, description), by description.</summary>
        public static ArrayList GetLista_Riferimenti(WKConnection conn)
        {
            ArrayList lista = new ArrayList();
            foreach (DataRow riga in Leggi(conn, "SELECT rif_ID, rif_Descrizione FROM opRiferimenti ORDER BY rif_Descrizione").Rows)
                lista.Add(new WKSN_ItemCombo(Convert.ToInt32(riga["rif_ID"]), riga["rif_Descrizione"].ToString()));
            return lista;
        }

        /// <summary>The riferimenti of the list that are visible (rif_Visibile not 0), in the list's order.</summary>
        public static ArrayList CtrVisRiferimenti(WKConnection conn, ArrayList riferimenti)
        {
            DataTable visibili = Leggi(conn, "SELECT rif_ID FROM opRiferimenti WHERE rif_Visibile <> 0");
            ArrayList lista = new ArrayList();
            foreach (WKSN_ItemCombo item in riferimenti)
                if (visibili.Select("rif_ID = " + item.ID).Length > 0) lista.Add(item);
            return lista;
        }

        public static ArrayList GetLista_RifAssNotai(WKConnection conn, bool conRiferimenti, bool conNotai, bool soloVisibili)
        {
            return GetLista_RifAssNotai(conn, conRiferimenti, conNotai, soloVisibili, false);
        }

        /// <summary>
        /// The riferimenti with their notai: with conRiferimenti an item for the riferimento as a whole
        /// (IDNotaio 0), with conNotai one for each notaio of the riferimento; soloVisibili leaves out the
        /// riferimenti that aren't visible; perRiferimento orders them by riferimento ID, otherwise by description.
        /// </summary>
        public static ArrayList GetLista_RifAssNotai(WKConnection conn, bool conRiferimenti, bool conNotai, bool soloVisibili, bool perRiferimento)
        {
            ArrayList lista = new ArrayList();
            string sql = "SELECT rif_ID, rif_Descrizione FROM opRiferimenti" + (soloVisibili ? " WHERE rif_Visibile <> 0" : "") +
                         (perRiferimento ? " ORDER BY rif_ID" : " ORDER BY rif_Descrizione");
            foreach (DataRow rif in Leggi(conn, sql).Rows)
            {
                int idRiferimento = Convert.ToInt32(rif["rif_ID"]);
                string descrizione = rif["rif_Descrizione"].ToString();
                if (conRiferimenti)
                    lista.Add(new WKSN_ItemComboEx(idRiferimento, descrizione, 0));
                if (!conNotai)
                    continue;
                foreach (DataRow notaio in Leggi(conn, "SELECT not_ID, not_Cognome, not_Nome FROM opNotai WHERE not_IDRiferimento = ? ORDER BY not_ID", idRiferimento).Rows)
                    lista.Add(new WKSN_ItemComboEx(idRiferimento, descrizione + " - " + (notaio["not_Cognome"] + " " + notaio["not_Nome"]).Trim(),
                                                   Convert.ToInt32(notaio["not_ID"])));
            }
            return lista;
        }

        /// <summary>The accounting code of the notaio (idNotaio > 0) or else of the riferimento; "" when it has none.</summary>
        public static string GetCodiceContab(WKConnection conn, int idNotaio, int idRiferimento)
        {
            DataTable codice = idNotaio > 0
                ? Leggi(conn, "SELECT not_CodContab FROM opNotai WHERE not_ID = ?", idNotaio)
                : Leggi(conn, "SELECT rif_CodContab FROM opRiferimenti WHERE rif_ID = ?", idRiferimento);
            return codice.Rows.Count == 0 ? "" : codice.Rows[0][0].ToString().Trim();
        }

        /// <summary>How many past years the controllo di gestione keeps (configuration ABACO_STORICO_NUMANNI); 0 when unset.</summary>
        public static int GetABACOStoricoNumAnniConfig(WKConnection conn)
        {
            int anni;
            return int.TryParse(WKSN_LibQuery.GetValoreConfigurazione(conn, 0, 0, 0, "ABACO_STORICO_NUMANNI"), out anni) ? anni : 0;
        }

        private static DataTable Leggi(WKConnection conn, string sql, params object[] valori)
        {
            if (conn.State != ConnectionState.Open) conn.Connect();
            DataTable tabella = new DataTable();
            using (OleDbCommand cmd = new OleDbCommand(sql, conn.OleDbConnection))
            {
                for (int i = 0; i < valori.Length; i++) cmd.Parameters.AddWithValue("@p" + i, valori[i]);
                using (OleDbDataAdapter adapter = new OleDbDataAdapter(cmd))
                    adapter.Fill(tabella);
            }
            return tabella;
        }
    }
}
