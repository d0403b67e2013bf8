using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using WKSystem.WKData;
using WKSystem.WKServicesLibrary;
using SNControlloDiGestione.WKCdGDataModelObjects;

namespace SuiteNotaro.WKContabilizzazione
{
    /// <summary>
    /// La contabilita' di Suite Notaro vista dal controllo di gestione: le sedi contabili (cntSedi), i
    /// riepiloghi (cntRiepiloghi: ogni voce raccoglie i conti che iniziano con rie_Conto) valorizzati
    /// sui movimenti (cntMovimenti) di un'area contabile, le voci di costo (cntCostiASA) e le aree
    /// (cntAreeASA) ASA. Ogni chiamata apre e chiude la sua connessione al database di Suite Notaro.
    /// </summary>
    public class WKContabProxy : IDisposable
    {
        private WKConnection Apri()
        {
            WKConnection conn = new WKConnection(eWKProduct.SuiteNotaro);
            conn.Connect();
            return conn;
        }

        /// <summary>Le sedi contabili, come WKSN_ItemComboDescr (descrizione, codice, id).</summary>
        public ArrayList CaricaSediContabDC()
        {
            ArrayList sedi = new ArrayList();
            using (WKConnection conn = Apri())
                WKPRSSql.Leggi(conn, "SELECT sed_ID, sed_Codice, sed_Descrizione FROM cntSedi ORDER BY sed_Codice", delegate (IDataRecord dr)
                {
                    sedi.Add(new WKSN_Library.WKSN_ItemComboDescr(WKPRSSql.Testo(dr, "sed_Descrizione"), WKPRSSql.Testo(dr, "sed_Codice"), WKPRSSql.Intero(dr, "sed_ID")));
                });
            return sedi;
        }

        /// <summary>
        /// Le voci del riepilogo valorizzate con i movimenti dell'area contabile dal giorno dal al giorno
        /// al compresi; perSede: solo quelli della sede (sede "" = movimenti senza sede). Null quando i
        /// movimenti non si possono leggere.
        /// </summary>
        public WKCRipilogoCollection ValorizzaRiepilogo(string codiceContab, string riepilogo, DateTime dal, DateTime al, string sede, bool perSede)
        {
            try
            {
                WKCRipilogoCollection voci = new WKCRipilogoCollection();
                using (WKConnection conn = Apri())
                {
                    WKPRSSql.Leggi(conn, "SELECT DISTINCT rie_Codice FROM cntRiepiloghi WHERE rie_Riepilogo = ? ORDER BY rie_Codice", delegate (IDataRecord dr)
                    {
                        WKCRiepilogo voce = new WKCRiepilogo();
                        voce.Codice = WKPRSSql.Testo(dr, "rie_Codice");
                        if (voci[voce.Codice] == null)
                            voci.Add(voce);
                    }, riepilogo ?? "");

                    string sql = "SELECT r.rie_Codice, MONTH(m.mov_Data) AS Mese, SUM(m.mov_Importo) AS Importo FROM cntRiepiloghi r " +
                                 "INNER JOIN cntMovimenti m ON m.mov_Conto LIKE CONCAT(r.rie_Conto, '%') " +
                                 "WHERE r.rie_Riepilogo = ? AND m.mov_CodiceContab = ? AND m.mov_Data >= ? AND m.mov_Data < ?";
                    List<object> valori = new List<object> { riepilogo ?? "", codiceContab, dal.Date, al.Date.AddDays(1) };
                    if (perSede)
                    {
                        sql += " AND m.mov_CodSede = ?";
                        valori.Add(sede ?? "");
                    }
                    WKPRSSql.Leggi(conn, sql + " GROUP BY r.rie_Codice, MONTH(m.mov_Data)", delegate (IDataRecord dr)
                    {
                        WKCRiepilogo voce = voci[WKPRSSql.Testo(dr, "rie_Codice")];
                        double importo = WKPRSSql.Numero(dr, "Importo");
                        voce.ListaImportiMese[WKPRSSql.Intero(dr, "Mese") - 1] += importo;
                        voce.Valore += importo;
                    }, valori.ToArray());
                }

                double totale = 0;
                foreach (WKCRiepilogo voce in voci)
                    totale += voce.Valore;
                foreach (WKCRiepilogo voce in voci)
                    voce.Percentuale = totale != 0 ? voce.Valore * 100 / totale : 0;
                return voci;
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("WKContabProxy->ValorizzaRiepilogo", riepilogo + " " + codiceContab + ": " + ex.Message);
                return null;
            }
        }

        /// <summary>Le voci di costo ASA: idCosto 0 tutte, altrimenti quella; soloAttive lascia fuori le disattivate.</summary>
        public List<WKContabCostoASA> GetCostiASA(int idCosto, bool soloAttive)
        {
            List<WKContabCostoASA> costi = new List<WKContabCostoASA>();
            using (WKConnection conn = Apri())
                WKPRSSql.Leggi(conn, "SELECT cas_Codice, cas_Descrizione FROM cntCostiASA WHERE (? = 0 OR cas_ID = ?) AND (? = 0 OR cas_Attivo = 1) ORDER BY cas_Codice",
                    delegate (IDataRecord dr)
                    {
                        WKContabCostoASA costo = new WKContabCostoASA();
                        costo.CodASACosto = WKPRSSql.Testo(dr, "cas_Codice");
                        costo.DescrCosto = WKPRSSql.Testo(dr, "cas_Descrizione");
                        costi.Add(costo);
                    }, idCosto, idCosto, soloAttive ? 1 : 0);
            return costi;
        }

        /// <summary>Le aree ASA: idArea 0 tutte, altrimenti quella.</summary>
        public List<WKContabAreaASA> GetAreeASA(int idArea)
        {
            List<WKContabAreaASA> aree = new List<WKContabAreaASA>();
            using (WKConnection conn = Apri())
                WKPRSSql.Leggi(conn, "SELECT aas_Codice, aas_Descrizione FROM cntAreeASA WHERE (? = 0 OR aas_ID = ?) ORDER BY aas_Codice",
                    delegate (IDataRecord dr)
                    {
                        WKContabAreaASA area = new WKContabAreaASA();
                        area.CodASAArea = WKPRSSql.Testo(dr, "aas_Codice");
                        area.DescrArea = WKPRSSql.Testo(dr, "aas_Descrizione");
                        aree.Add(area);
                    }, idArea, idArea);
            return aree;
        }

        /// <summary>Nessuna connessione resta aperta fra una chiamata e l'altra.</summary>
        public void Dispose()
        {
        }
    }
}
