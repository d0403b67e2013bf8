using System.Collections.Generic;

namespace SNControlloDiGestione.WKCdGDataModelObjects
{
    /// <summary>
    /// Il costo storico per atto di un anno e mese: i costi vanno alle aree ASA in proporzione alla
    /// Percentuale dei loro ricavi (WKCdGRicavoAnno.CalcolaPercentuali) e, divisi per gli atti
    /// dell'area, danno il costo per atto; il prezzo e' il costo con il ricarico percentuale.
    /// </summary>
    public class WKCalcolatoreCostoAtto
    {
        private readonly List<WKCdGPrezzoAttoStorico> _costiStorici = new List<WKCdGPrezzoAttoStorico>();

        public WKCalcolatoreCostoAtto(int anno, List<WKCdGCostoAnno> costi, List<WKCdGRicavoAnno> ricavi, double ricarico, int mese)
        {
            foreach (WKCdGRicavoAnno ricavo in ricavi)
            {
                WKCdGPrezzoAttoStorico prezzo = new WKCdGPrezzoAttoStorico();
                prezzo.Anno = anno;
                prezzo.Mese = mese;
                prezzo.IDRiferimento = ricavo.IDRiferimento;
                prezzo.IDNotaio = ricavo.IDNotaio;
                prezzo.CodSede = ricavo.CodSede;
                prezzo.DescrSede = ricavo.DescrSede;
                prezzo.CodASA = ricavo.CodASA;
                prezzo.DescrASA = ricavo.DescrASA;
                prezzo.NroAtti = ricavo.NroAtti;
                prezzo.Ricavo = ricavo.Valore;

                foreach (WKCdGCostoAnno costo in costi)
                {
                    WKCdGDettaglioPrezzoAttoStorico dettaglio = new WKCdGDettaglioPrezzoAttoStorico();
                    dettaglio.CodCostoASA = costo.CodCostoASA;
                    dettaglio.DescrCostoASA = costo.DescrCostoASA;
                    dettaglio.Valore = costo.Valore * ricavo.Percentuale / 100;
                    dettaglio.CostoAtto = ricavo.NroAtti > 0 ? dettaglio.Valore / ricavo.NroAtti : 0;
                    prezzo.Dettagli.Add(dettaglio);
                    prezzo.Costo += dettaglio.Valore;
                }

                prezzo.CostoAtto = ricavo.NroAtti > 0 ? prezzo.Costo / ricavo.NroAtti : 0;
                prezzo.PrezzoAtto = prezzo.CostoAtto * (1 + ricarico / 100);
                _costiStorici.Add(prezzo);
            }
        }

        public List<WKCdGPrezzoAttoStorico> CostiStorici
        {
            get { return _costiStorici; }
        }
    }
}
