using System.Collections.Generic;

namespace SNControlloDiGestione.WKCdGDataModelObjects
{
    /// <summary>
    /// Un ricavo dell'anno (tabella cdaRicaviAnno) di un riferimento, notaio, sede e area ASA: gli atti
    /// incassati e i loro compensi; Mese 0 e' l'anno intero, 1..12 i mesi.
    /// </summary>
    public class WKCdGRicavoAnno
    {
        public int Anno { get; set; }
        public int Mese { get; set; }
        public int IDNotaio { get; set; }
        public int IDRiferimento { get; set; }
        public string CodSede { get; set; } = "";
        public string DescrSede { get; set; } = "";
        public string CodASA { get; set; } = "";
        public string DescrASA { get; set; } = "";
        public int NroAtti { get; set; }
        public double Valore { get; set; }
        public double Percentuale { get; set; }

        /// <summary>La Percentuale di ogni ricavo sul totale della lista (0 quando il totale e' 0).</summary>
        public static void CalcolaPercentuali(List<WKCdGRicavoAnno> lista)
        {
            double totale = 0;
            foreach (WKCdGRicavoAnno ricavo in lista)
                totale += ricavo.Valore;
            foreach (WKCdGRicavoAnno ricavo in lista)
                ricavo.Percentuale = totale != 0 ? ricavo.Valore * 100 / totale : 0;
        }
    }
}
