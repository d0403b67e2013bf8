using System.Collections;
using System.Collections.Generic;
using SNControlloDiGestione.WKCdGDataModelObjects;
using SuiteNotaro.WKContabilizzazione;

namespace SuiteNotaro.Olap
{
    /// <summary>Gli appoggi degli indicatori del controllo di gestione: le sedi e l'accorpamento delle liste di costi e ricavi.</summary>
    public static class CCDGIndicatoriProvider
    {
        /// <summary>Le sedi contabili (WKSN_ItemComboDescr).</summary>
        public static ArrayList CaricaSediContab()
        {
            using (WKContabProxy contab = new WKContabProxy())
                return contab.CaricaSediContabDC();
        }

        /// <summary>Una riga per voce di costo ASA (nell'ordine in cui compare), con la somma dei valori delle righe della voce.</summary>
        public static void accorpaListaCosti(ref List<WKCdGCostoAnno> lista)
        {
            List<WKCdGCostoAnno> accorpata = new List<WKCdGCostoAnno>();
            Dictionary<string, WKCdGCostoAnno> perVoce = new Dictionary<string, WKCdGCostoAnno>();
            foreach (WKCdGCostoAnno costo in lista)
            {
                WKCdGCostoAnno voce;
                if (perVoce.TryGetValue(costo.CodCostoASA, out voce))
                    voce.Valore += costo.Valore;
                else
                {
                    perVoce.Add(costo.CodCostoASA, costo);
                    accorpata.Add(costo);
                }
            }
            lista = accorpata;
        }

        /// <summary>Una riga per area ASA (nell'ordine in cui compare), con la somma degli atti e dei valori delle righe dell'area.</summary>
        public static void accorpaListaRicavi(ref List<WKCdGRicavoAnno> lista)
        {
            List<WKCdGRicavoAnno> accorpata = new List<WKCdGRicavoAnno>();
            Dictionary<string, WKCdGRicavoAnno> perArea = new Dictionary<string, WKCdGRicavoAnno>();
            foreach (WKCdGRicavoAnno ricavo in lista)
            {
                WKCdGRicavoAnno area;
                if (perArea.TryGetValue(ricavo.CodASA, out area))
                {
                    area.NroAtti += ricavo.NroAtti;
                    area.Valore += ricavo.Valore;
                }
                else
                {
                    perArea.Add(ricavo.CodASA, ricavo);
                    accorpata.Add(ricavo);
                }
            }
            lista = accorpata;
        }
    }
}
