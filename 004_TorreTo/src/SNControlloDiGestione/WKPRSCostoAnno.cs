/*
 * Moves year cost rows between table cdaCostiAnno and WKCdGCostoAnno objects over a connection the
 * caller supplies. Both Load overloads build their SELECT from Campi and pass it to Carica, which
 * appends one object per row to the caller's list. Save inserts one object and stores back the
 * identity the database gave it, and DeleteAll removes rows by those IDs. Every statement runs
 * through WKPRSSql, which opens the connection when it is not open. Dispose must come after the
 * last call, since it clears the connection every method uses.
 */
using System;
using System.Collections.Generic;
using System.Data;
using WKSystem.WKData;

namespace SNControlloDiGestione.WKCdGDataModelObjects
{
    /// <summary>Legge e scrive i costi dell'anno (tabella cdaCostiAnno) sulla connessione data.</summary>
    public class WKPRSCostoAnno : IDisposable
    {
        /// <summary>
        /// Carica reads every column by these names, so a column added here also needs its line
        /// there, and a column dropped here breaks that lookup.
        /// </summary>
        private const string Campi = "cca_ID, cca_Anno, cca_Mese, cca_IDNotaio, cca_IDRiferimento, cca_CodiceContab, cca_CodSede, cca_DescrSede, " +
                                     "cca_CodVoceCosto, cca_DescrVoceCosto, cca_CodCostoASA, cca_DescrCostoASA, cca_Valore, cca_Percentuale";
        private WKConnection _conn;

        public WKPRSCostoAnno(WKConnection conn)
        {
            _conn = conn;
        }

        /// <summary>Tutti i costi (ogni mese e sede) di un anno, riferimento e notaio.</summary>
        public void Load(List<WKCdGCostoAnno> lista, int anno, int idRiferimento, int idNotaio)
        {
            // Rows are appended to what the list already holds, in cca_ID order.
            Carica(lista, "SELECT " + Campi + " FROM cdaCostiAnno WHERE cca_Anno = ? AND cca_IDRiferimento = ? AND cca_IDNotaio = ? ORDER BY cca_ID",
                   anno, idRiferimento, idNotaio);
        }

        /// <summary>I costi di un anno, riferimento, notaio e mese in una sede; la sede "tutte" li prende di ogni sede.</summary>
        public void Load(List<WKCdGCostoAnno> lista, int anno, int idRiferimento, int idNotaio, int mese, string codSede)
        {
            string sql = "SELECT " + Campi + " FROM cdaCostiAnno WHERE cca_Anno = ? AND cca_IDRiferimento = ? AND cca_IDNotaio = ? AND cca_Mese = ?";
            // The match ignores case, so "Tutte" or "TUTTE" also drop the sede filter; any other
            // value, "" included, must equal cca_CodSede. The two branches pass four and five
            // values, one for each ?.
            if (string.Equals(codSede, "tutte", StringComparison.OrdinalIgnoreCase))
                Carica(lista, sql + " ORDER BY cca_ID", anno, idRiferimento, idNotaio, mese);
            else
                Carica(lista, sql + " AND cca_CodSede = ? ORDER BY cca_ID", anno, idRiferimento, idNotaio, mese, codSede);
        }

        /// <summary>
        /// Values bind to the ? marks by position, so their order must follow the SQL; NULL columns
        /// come back as "" for text and 0 for numbers.
        /// </summary>
        private void Carica(List<WKCdGCostoAnno> lista, string sql, params object[] valori)
        {
            WKPRSSql.Leggi(_conn, sql, delegate (IDataRecord dr)
            {
                WKCdGCostoAnno costo = new WKCdGCostoAnno();
                costo.ID = WKPRSSql.Intero(dr, "cca_ID");
                costo.Anno = WKPRSSql.Intero(dr, "cca_Anno");
                costo.Mese = WKPRSSql.Intero(dr, "cca_Mese");
                costo.IDNotaio = WKPRSSql.Intero(dr, "cca_IDNotaio");
                costo.IDRiferimento = WKPRSSql.Intero(dr, "cca_IDRiferimento");
                costo.CodiceContab = WKPRSSql.Testo(dr, "cca_CodiceContab");
                costo.CodSede = WKPRSSql.Testo(dr, "cca_CodSede");
                costo.DescrSede = WKPRSSql.Testo(dr, "cca_DescrSede");
                costo.CodVoceCosto = WKPRSSql.Testo(dr, "cca_CodVoceCosto");
                costo.DescrVoceCosto = WKPRSSql.Testo(dr, "cca_DescrVoceCosto");
                costo.CodCostoASA = WKPRSSql.Testo(dr, "cca_CodCostoASA");
                costo.DescrCostoASA = WKPRSSql.Testo(dr, "cca_DescrCostoASA");
                costo.Valore = WKPRSSql.Numero(dr, "cca_Valore");
                costo.Percentuale = WKPRSSql.Numero(dr, "cca_Percentuale");
                lista.Add(costo);
            }, valori);
        }

        /// <summary>
        /// Runs one DELETE per item by its ID, so the items must carry IDs from Load or Save; the
        /// list itself is left unchanged.
        /// </summary>
        public void DeleteAll(List<WKCdGCostoAnno> lista)
        {
            foreach (WKCdGCostoAnno costo in lista)
                WKPRSSql.Esegui(_conn, "DELETE FROM cdaCostiAnno WHERE cca_ID = ?", costo.ID);
        }

        /// <summary>Inserisce il costo, che prende l'ID assegnato.</summary>
        public void Save(WKCdGCostoAnno costo)
        {
            // The database assigns cca_ID, and the identity read right after the insert on the
            // same connection overwrites costo.ID; null strings are stored as "".
            costo.ID = WKPRSSql.Inserisci(_conn, "INSERT INTO cdaCostiAnno (cca_Anno, cca_Mese, cca_IDNotaio, cca_IDRiferimento, cca_CodiceContab, cca_CodSede, cca_DescrSede, " +
                                          "cca_CodVoceCosto, cca_DescrVoceCosto, cca_CodCostoASA, cca_DescrCostoASA, cca_Valore, cca_Percentuale) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                                          costo.Anno, costo.Mese, costo.IDNotaio, costo.IDRiferimento, costo.CodiceContab ?? "", costo.CodSede ?? "", costo.DescrSede ?? "",
                                          costo.CodVoceCosto ?? "", costo.DescrVoceCosto ?? "", costo.CodCostoASA ?? "", costo.DescrCostoASA ?? "", costo.Valore, costo.Percentuale);
        }

        /// <summary>La connessione e' del chiamante: la classe la lascia aperta.</summary>
        public void Dispose()
        {
            _conn = null;
        }
    }
}
