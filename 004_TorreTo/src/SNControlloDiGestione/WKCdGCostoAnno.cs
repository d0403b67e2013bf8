using System.Collections.Generic;

namespace SNControlloDiGestione.WKCdGDataModelObjects
{
    /// <summary>
    /// Un costo dell'anno (tabella cdaCostiAnno) di un riferimento, notaio e sede: Mese 0 e' l'anno
    /// intero, 1..12 i mesi; CodCostoASA e' la voce di costo C.1 ... C.5.
    /// </summary>
    public class WKCdGCostoAnno
    {
        public int ID { get; set; }
        public int Anno { get; set; }
        public int Mese { get; set; }
        public int IDNotaio { get; set; }
        public int IDRiferimento { get; set; }
        public string CodiceContab { get; set; } = "";
        public string CodSede { get; set; } = "";
        public string DescrSede { get; set; } = "";
        public string CodVoceCosto { get; set; } = "";
        public string DescrVoceCosto { get; set; } = "";
        public string CodCostoASA { get; set; } = "";
        public string DescrCostoASA { get; set; } = "";
        public double Valore { get; set; }
        public double Percentuale { get; set; }

        /// <summary>La Percentuale di ogni costo sul totale della lista (0 quando il totale e' 0).</summary>
        public static void CalcolaPercentuali(List<WKCdGCostoAnno> lista)
        {
            double totale = 0;
            foreach (WKCdGCostoAnno costo in lista)
                totale += costo.Valore;
            foreach (WKCdGCostoAnno costo in lista)
                costo.Percentuale = totale != 0 ? costo.Valore * 100 / totale : 0;
        }
    }
}
