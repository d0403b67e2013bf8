using System;
using System.Collections.Generic;
using System.Data;
using WKSystem.WKData;
using SNControlloDiGestione.WKCdGDataModelObjects;

namespace SuiteNotaro.Olap
{
    /// <summary>
    /// Riempie le tabelle del controllo di gestione da cui partono i cubi OLAP, dai report delle
    /// parcelle incassate (stsRepParcIncassati) e sospese (stsRepParcSospesi) del database CdG:
    /// i ricavi dell'anno di Suite Notaro (cdaRicaviAnno) e, per anno, mese, riferimento, notaio,
    /// sede e area ASA (cdgOlapRicavi) o committente (cdgOlapCommittenti), gli atti, gli onorari e i
    /// compensi incassati (Stato 'I') e sospesi, gli insoluti (Stato 'S').
    /// WorkingProgressEventHandler da' come sender il testo della fase in corso.
    /// </summary>
    public class COlapClass : IDisposable
    {
        private readonly WKConnection _connNotaro;
        private readonly WKConnection _connCdG;
        private readonly bool _connessioniProprie;

        public event EventHandler WorkingProgressEventHandler;

        /// <summary>Sulle connessioni di Suite Notaro e del CdG prese dalle impostazioni, chiuse con Dispose.</summary>
        public COlapClass()
            : this(new WKConnection(eWKProduct.suite_notaro), new WKConnection(eWKProduct.suite_notaro_temporary))
        {
            _connessioniProprie = true;
        }

        public COlapClass(WKConnection connNotaro, WKConnection connCdG)
        {
            _connNotaro = connNotaro;
            _connCdG = connCdG;
        }

        private void Avanzamento(string fase)
        {
            if (WorkingProgressEventHandler != null)
                WorkingProgressEventHandler(fase, EventArgs.Empty);
        }

        /// <summary>Toglie le righe OLAP dell'anno.</summary>
        public void DeleteTabelle(int anno)
        {
            Avanzamento("Cancellazione tabelle OLAP anno " + anno);
            WKPRSSql.Esegui(_connCdG, "DELETE FROM cdgOlapRicavi WHERE anno = ?", anno);
            WKPRSSql.Esegui(_connCdG, "DELETE FROM cdgOlapCommittenti WHERE anno = ?", anno);
        }

        /// <summary>
        /// Riscrive i ricavi dell'anno dei riferimenti da idRiferimentoDa a idRiferimentoA: per notaio,
        /// sede e area ASA, gli atti e i compensi incassati di ogni mese (1..12) e dell'anno (Mese 0).
        /// </summary>
        public void CreateRevenues(int idRiferimentoDa, int idRiferimentoA, int anno)
        {
            Avanzamento("Creazione ricavi anno " + anno + " riferimento " + idRiferimentoDa);

            List<WKCdGRicavoAnno> ricavi = new List<WKCdGRicavoAnno>();
            Dictionary<string, WKCdGRicavoAnno> anniInteri = new Dictionary<string, WKCdGRicavoAnno>();
            WKPRSSql.Leggi(_connCdG, "SELECT pcr_IDRiferimento, pcr_IDNotaio, pcr_CodSede, pcr_DescrSede, pcr_CodASA, pcr_DescrASA, pcr_Mese, " +
                                     "SUM(pcr_NroAtti) AS NroAtti, SUM(pcr_Compensi) AS Compensi FROM stsRepParcIncassati " +
                                     "WHERE pcr_Anno = ? AND pcr_IDRiferimento BETWEEN ? AND ? " +
                                     "GROUP BY pcr_IDRiferimento, pcr_IDNotaio, pcr_CodSede, pcr_DescrSede, pcr_CodASA, pcr_DescrASA, pcr_Mese " +
                                     "ORDER BY pcr_IDRiferimento, pcr_IDNotaio, pcr_CodSede, pcr_CodASA, pcr_Mese", delegate (IDataRecord dr)
            {
                WKCdGRicavoAnno ricavo = new WKCdGRicavoAnno();
                ricavo.Anno = anno;
                ricavo.Mese = WKPRSSql.Intero(dr, "pcr_Mese");
                ricavo.IDRiferimento = WKPRSSql.Intero(dr, "pcr_IDRiferimento");
                ricavo.IDNotaio = WKPRSSql.Intero(dr, "pcr_IDNotaio");
                ricavo.CodSede = WKPRSSql.Testo(dr, "pcr_CodSede");
                ricavo.DescrSede = WKPRSSql.Testo(dr, "pcr_DescrSede");
                if (ricavo.CodSede == "")
                {
                    // come per i costi, i ricavi senza sede vanno nella sede non assegnata
                    ricavo.CodSede = "SEDE_ND";
                    ricavo.DescrSede = "Nessuna sede";
                }
                ricavo.CodASA = WKPRSSql.Testo(dr, "pcr_CodASA");
                ricavo.DescrASA = WKPRSSql.Testo(dr, "pcr_DescrASA");
                ricavo.NroAtti = WKPRSSql.Intero(dr, "NroAtti");
                ricavo.Valore = WKPRSSql.Numero(dr, "Compensi");
                ricavi.Add(ricavo);

                string chiave = ricavo.IDRiferimento + "|" + ricavo.IDNotaio + "|" + ricavo.CodSede + "|" + ricavo.CodASA;
                WKCdGRicavoAnno annoIntero;
                if (!anniInteri.TryGetValue(chiave, out annoIntero))
                {
                    annoIntero = new WKCdGRicavoAnno();
                    annoIntero.Anno = anno;
                    annoIntero.Mese = 0;
                    annoIntero.IDRiferimento = ricavo.IDRiferimento;
                    annoIntero.IDNotaio = ricavo.IDNotaio;
                    annoIntero.CodSede = ricavo.CodSede;
                    annoIntero.DescrSede = ricavo.DescrSede;
                    annoIntero.CodASA = ricavo.CodASA;
                    annoIntero.DescrASA = ricavo.DescrASA;
                    anniInteri.Add(chiave, annoIntero);
                }
                annoIntero.NroAtti += ricavo.NroAtti;
                annoIntero.Valore += ricavo.Valore;
            }, anno, idRiferimentoDa, idRiferimentoA);

            WKPRSRicavoAnno prs = new WKPRSRicavoAnno(_connNotaro);
            prs.DeleteAll(anno, idRiferimentoDa, idRiferimentoA);
            foreach (WKCdGRicavoAnno annoIntero in anniInteri.Values)
                prs.Save(annoIntero);
            foreach (WKCdGRicavoAnno ricavo in ricavi)
                prs.Save(ricavo);
        }

        /// <summary>Riscrive le righe OLAP dell'anno delle parcelle incassate.</summary>
        public void CreaRecord(int anno)
        {
            Avanzamento("Creazione record OLAP anno " + anno);
            CaricaOlap(anno, "stsRepParcIncassati", "I");
        }

        /// <summary>Riscrive le righe OLAP dell'anno delle parcelle sospese (insoluti).</summary>
        public void CreaINSOLAP(int anno)
        {
            Avanzamento("Creazione insoluti OLAP anno " + anno);
            CaricaOlap(anno, "stsRepParcSospesi", "S");
        }

        private void CaricaOlap(int anno, string sorgente, string stato)
        {
            WKPRSSql.Esegui(_connCdG, "DELETE FROM cdgOlapRicavi WHERE anno = ? AND Stato = ?", anno, stato);
            WKPRSSql.Esegui(_connCdG, "INSERT INTO cdgOlapRicavi (anno, mese, IDRiferimento, IDNotaio, CodSede, DescrSede, CodASA, DescrASA, Stato, NroAtti, Onorari, Compensi) " +
                                      "SELECT pcr_Anno, pcr_Mese, pcr_IDRiferimento, pcr_IDNotaio, pcr_CodSede, pcr_DescrSede, pcr_CodASA, pcr_DescrASA, ?, " +
                                      "SUM(pcr_NroAtti), SUM(pcr_Onorari), SUM(pcr_Compensi) FROM " + sorgente + " WHERE pcr_Anno = ? " +
                                      "GROUP BY pcr_Anno, pcr_Mese, pcr_IDRiferimento, pcr_IDNotaio, pcr_CodSede, pcr_DescrSede, pcr_CodASA, pcr_DescrASA", stato, anno);
            WKPRSSql.Esegui(_connCdG, "DELETE FROM cdgOlapCommittenti WHERE anno = ? AND Stato = ?", anno, stato);
            WKPRSSql.Esegui(_connCdG, "INSERT INTO cdgOlapCommittenti (anno, mese, IDRiferimento, IDNotaio, Committente, Stato, NroAtti, Onorari, Compensi) " +
                                      "SELECT pcr_Anno, pcr_Mese, pcr_IDRiferimento, pcr_IDNotaio, pcr_Committente, ?, " +
                                      "SUM(pcr_NroAtti), SUM(pcr_Onorari), SUM(pcr_Compensi) FROM " + sorgente + " WHERE pcr_Anno = ? " +
                                      "GROUP BY pcr_Anno, pcr_Mese, pcr_IDRiferimento, pcr_IDNotaio, pcr_Committente", stato, anno);
        }

        /// <summary>I dati dei cubi di un riferimento per l'anno: i suoi ricavi e le righe OLAP dell'anno.</summary>
        public void CreateCubes(int idRiferimento, int anno)
        {
            CreateRevenues(idRiferimento, idRiferimento, anno);
            CreaRecord(anno);
            CreaINSOLAP(anno);
        }

        public void Dispose()
        {
            if (_connessioniProprie)
            {
                _connNotaro.Dispose();
                _connCdG.Dispose();
            }
        }
    }
}
