/*
 * Stores the historical per-deed cost rows of cdaPrezzoAttoStorico with their detail rows in
 * cdaDettaglioPrezzoAttoStorico, which point to their header through dps_IDPrezzoStorico. Load
 * reads headers only and appends them to the caller's list. Save writes each header and then its
 * details under the header's new ID, and DeleteAll removes each header's details before the
 * header. All statements go through WKPRSSql on the caller's connection, which it opens when
 * closed, and Dispose only drops the reference.
 */
using System;
using System.Collections.Generic;
using System.Data;
using WKSystem.WKData;

namespace SNControlloDiGestione.WKCdGDataModelObjects
{
    /// <summary>
    /// Legge e scrive i costi storici per atto (tabella cdaPrezzoAttoStorico) con i loro dettagli
    /// (tabella cdaDettaglioPrezzoAttoStorico) sulla connessione data.
    /// </summary>
    public class WKPRSPrezzoAttoStorico : IDisposable
    {
        private WKConnection _conn;

        public WKPRSPrezzoAttoStorico(WKConnection conn)
        {
            _conn = conn;
        }

        /// <summary>I costi storici di un riferimento in un anno e mese (ogni notaio e sede).</summary>
        public void Load(List<WKCdGPrezzoAttoStorico> lista, int idRiferimento, int anno, int mese)
        {
            // Only header columns are read; no detail row is loaded here. The three values bind in
            // WHERE order: riferimento, year, month.
            WKPRSSql.Leggi(_conn, "SELECT pas_ID, pas_Anno, pas_Mese, pas_IDRiferimento, pas_IDNotaio, pas_CodSede, pas_DescrSede, pas_CodASA, pas_DescrASA, " +
                                  "pas_NroAtti, pas_Ricavo, pas_Costo, pas_CostoAtto, pas_PrezzoAtto FROM cdaPrezzoAttoStorico " +
                                  "WHERE pas_IDRiferimento = ? AND pas_Anno = ? AND pas_Mese = ? ORDER BY pas_ID", delegate (IDataRecord dr)
            {
                WKCdGPrezzoAttoStorico prezzo = new WKCdGPrezzoAttoStorico();
                prezzo.ID = WKPRSSql.Intero(dr, "pas_ID");
                prezzo.Anno = WKPRSSql.Intero(dr, "pas_Anno");
                prezzo.Mese = WKPRSSql.Intero(dr, "pas_Mese");
                prezzo.IDRiferimento = WKPRSSql.Intero(dr, "pas_IDRiferimento");
                prezzo.IDNotaio = WKPRSSql.Intero(dr, "pas_IDNotaio");
                prezzo.CodSede = WKPRSSql.Testo(dr, "pas_CodSede");
                prezzo.DescrSede = WKPRSSql.Testo(dr, "pas_DescrSede");
                prezzo.CodASA = WKPRSSql.Testo(dr, "pas_CodASA");
                prezzo.DescrASA = WKPRSSql.Testo(dr, "pas_DescrASA");
                prezzo.NroAtti = WKPRSSql.Intero(dr, "pas_NroAtti");
                prezzo.Ricavo = WKPRSSql.Numero(dr, "pas_Ricavo");
                prezzo.Costo = WKPRSSql.Numero(dr, "pas_Costo");
                prezzo.CostoAtto = WKPRSSql.Numero(dr, "pas_CostoAtto");
                prezzo.PrezzoAtto = WKPRSSql.Numero(dr, "pas_PrezzoAtto");
                lista.Add(prezzo);
            }, idRiferimento, anno, mese);
        }

        /// <summary>
        /// The items must carry the IDs given by Load or Save; the list is left unchanged.
        /// </summary>
        public void DeleteAll(List<WKCdGPrezzoAttoStorico> lista)
        {
            foreach (WKCdGPrezzoAttoStorico prezzo in lista)
            {
                // Details go first, so no detail row is left pointing at a removed header ID.
                WKPRSSql.Esegui(_conn, "DELETE FROM cdaDettaglioPrezzoAttoStorico WHERE dps_IDPrezzoStorico = ?", prezzo.ID);
                WKPRSSql.Esegui(_conn, "DELETE FROM cdaPrezzoAttoStorico WHERE pas_ID = ?", prezzo.ID);
            }
        }

        /// <summary>
        /// Inserisce i costi storici e i loro dettagli, che prendono gli ID assegnati; mese -1 lascia a
        /// ognuno il suo Mese, un altro valore li salva tutti in quel mese.
        /// </summary>
        public void Save(List<WKCdGPrezzoAttoStorico> lista, int mese)
        {
            foreach (WKCdGPrezzoAttoStorico prezzo in lista)
            {
                // Any value from 0 up overwrites the item's own Mese, on the caller's object as
                // well: with mese 3, every row is saved in month 3. With -1 or any other negative
                // value, each item keeps its own Mese.
                if (mese >= 0)
                    prezzo.Mese = mese;
                // The header goes in before its details, because their link is the identity read
                // back here.
                prezzo.ID = WKPRSSql.Inserisci(_conn, "INSERT INTO cdaPrezzoAttoStorico (pas_Anno, pas_Mese, pas_IDRiferimento, pas_IDNotaio, pas_CodSede, pas_DescrSede, " +
                                               "pas_CodASA, pas_DescrASA, pas_NroAtti, pas_Ricavo, pas_Costo, pas_CostoAtto, pas_PrezzoAtto) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                                               prezzo.Anno, prezzo.Mese, prezzo.IDRiferimento, prezzo.IDNotaio, prezzo.CodSede ?? "", prezzo.DescrSede ?? "",
                                               prezzo.CodASA ?? "", prezzo.DescrASA ?? "", prezzo.NroAtti, prezzo.Ricavo, prezzo.Costo, prezzo.CostoAtto, prezzo.PrezzoAtto);
                // Dettagli must not be null; an empty list saves the header alone.
                foreach (WKCdGDettaglioPrezzoAttoStorico dettaglio in prezzo.Dettagli)
                {
                    // Sets the link on the caller's detail object too, before it is written.
                    dettaglio.IDPrezzoStorico = prezzo.ID;
                    // Each detail also takes its own identity back into dettaglio.ID.
                    dettaglio.ID = WKPRSSql.Inserisci(_conn, "INSERT INTO cdaDettaglioPrezzoAttoStorico (dps_IDPrezzoStorico, dps_CodCostoASA, dps_DescrCostoASA, dps_Valore, dps_CostoAtto) " +
                                                      "VALUES (?, ?, ?, ?, ?)", dettaglio.IDPrezzoStorico, dettaglio.CodCostoASA ?? "", dettaglio.DescrCostoASA ?? "",
                                                      dettaglio.Valore, dettaglio.CostoAtto);
                }
            }
        }

        /// <summary>La connessione e' del chiamante: la classe la lascia aperta.</summary>
        public void Dispose()
        {
            _conn = null;
        }
    }
}
