/*
 * Reads and writes year revenue rows of cdaRicaviAnno through WKPRSSql on the caller's connection.
 * Unlike the cost and historical-price classes, its rows carry no ID. Load never reads cra_ID, and
 * Save inserts without reading an identity back. DeleteAll clears a whole year for a range of
 * riferimenti instead of working item by item.
 */
using System;
using System.Collections.Generic;
using System.Data;
using WKSystem.WKData;

namespace SNControlloDiGestione.WKCdGDataModelObjects
{
    /// <summary>Legge e scrive i ricavi dell'anno (tabella cdaRicaviAnno) sulla connessione data.</summary>
    public class WKPRSRicavoAnno
    {
        /// <summary>
        /// The caller owns this connection; the class has no Dispose and never closes it.
        /// </summary>
        private readonly WKConnection _conn;

        public WKPRSRicavoAnno(WKConnection conn)
        {
            _conn = conn;
        }

        /// <summary>I ricavi di un anno, riferimento, notaio e mese in una sede; la sede "tutte" li prende di ogni sede.</summary>
        public void Load(List<WKCdGRicavoAnno> lista, int anno, int idRiferimento, int idNotaio, int mese, string codSede)
        {
            string sql = "SELECT cra_Anno, cra_Mese, cra_IDNotaio, cra_IDRiferimento, cra_CodSede, cra_DescrSede, cra_CodASA, cra_DescrASA, cra_NroAtti, cra_Valore, cra_Percentuale " +
                         "FROM cdaRicaviAnno WHERE cra_Anno = ? AND cra_IDRiferimento = ? AND cra_IDNotaio = ? AND cra_Mese = ?";
            // The values grow together with the SQL, so the number of ? marks and of values stays
            // equal whichever branch runs.
            List<object> valori = new List<object> { anno, idRiferimento, idNotaio, mese };
            // Case is ignored, so "Tutte" reads every sede; "" matches only rows whose cra_CodSede
            // is empty.
            if (!string.Equals(codSede, "tutte", StringComparison.OrdinalIgnoreCase))
            {
                sql += " AND cra_CodSede = ?";
                valori.Add(codSede);
            }
            // cra_ID is used only as the sort key. It is appended after the optional sede filter
            // so that ORDER BY stays last.
            WKPRSSql.Leggi(_conn, sql + " ORDER BY cra_ID", delegate (IDataRecord dr)
            {
                WKCdGRicavoAnno ricavo = new WKCdGRicavoAnno();
                ricavo.Anno = WKPRSSql.Intero(dr, "cra_Anno");
                ricavo.Mese = WKPRSSql.Intero(dr, "cra_Mese");
                ricavo.IDNotaio = WKPRSSql.Intero(dr, "cra_IDNotaio");
                ricavo.IDRiferimento = WKPRSSql.Intero(dr, "cra_IDRiferimento");
                ricavo.CodSede = WKPRSSql.Testo(dr, "cra_CodSede");
                ricavo.DescrSede = WKPRSSql.Testo(dr, "cra_DescrSede");
                ricavo.CodASA = WKPRSSql.Testo(dr, "cra_CodASA");
                ricavo.DescrASA = WKPRSSql.Testo(dr, "cra_DescrASA");
                ricavo.NroAtti = WKPRSSql.Intero(dr, "cra_NroAtti");
                ricavo.Valore = WKPRSSql.Numero(dr, "cra_Valore");
                ricavo.Percentuale = WKPRSSql.Numero(dr, "cra_Percentuale");
                lista.Add(ricavo);
            }, valori.ToArray());
        }

        /// <summary>Toglie i ricavi di un anno per i riferimenti da idRiferimentoDa a idRiferimentoA.</summary>
        public void DeleteAll(int anno, int idRiferimentoDa, int idRiferimentoA)
        {
            // BETWEEN includes both ends: 3 and 5 removes riferimenti 3, 4 and 5 for every month,
            // notaio and sede of the year. When idRiferimentoDa is above idRiferimentoA, nothing
            // is removed.
            WKPRSSql.Esegui(_conn, "DELETE FROM cdaRicaviAnno WHERE cra_Anno = ? AND cra_IDRiferimento BETWEEN ? AND ?", anno, idRiferimentoDa, idRiferimentoA);
        }

        public void Save(WKCdGRicavoAnno ricavo)
        {
            // Percentuale is stored as the object holds it, and WKCdGRicavoAnno.CalcolaPercentuali
            // can set it over a list beforehand. Null strings are stored as "".
            WKPRSSql.Esegui(_conn, "INSERT INTO cdaRicaviAnno (cra_Anno, cra_Mese, cra_IDNotaio, cra_IDRiferimento, cra_CodSede, cra_DescrSede, cra_CodASA, cra_DescrASA, " +
                                           "cra_NroAtti, cra_Valore, cra_Percentuale) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                                           ricavo.Anno, ricavo.Mese, ricavo.IDNotaio, ricavo.IDRiferimento, ricavo.CodSede ?? "", ricavo.DescrSede ?? "",
                                           ricavo.CodASA ?? "", ricavo.DescrASA ?? "", ricavo.NroAtti, ricavo.Valore, ricavo.Percentuale);
        }
    }
}
