using System.Collections.Generic;

namespace SNControlloDiGestione.WKCdGDataModelObjects
{
    /// <summary>
    /// Il costo storico per atto (tabella cdaPrezzoAttoStorico) di un'area ASA in un anno e mese, per
    /// riferimento, notaio e sede; i Dettagli ne danno la parte di ogni voce di costo.
    /// </summary>
    public class WKCdGPrezzoAttoStorico
    {
        public int ID { get; set; }
        public int Anno { get; set; }
        public int Mese { get; set; }
        public int IDRiferimento { get; set; }
        public int IDNotaio { get; set; }
        public string CodSede { get; set; } = "";
        public string DescrSede { get; set; } = "";
        public string CodASA { get; set; } = "";
        public string DescrASA { get; set; } = "";
        public int NroAtti { get; set; }
        public double Ricavo { get; set; }
        public double Costo { get; set; }
        public double CostoAtto { get; set; }
        public double PrezzoAtto { get; set; }
        public List<WKCdGDettaglioPrezzoAttoStorico> Dettagli { get; } = new List<WKCdGDettaglioPrezzoAttoStorico>();
    }

    /// <summary>La parte di una voce di costo nel costo storico per atto (tabella cdaDettaglioPrezzoAttoStorico).</summary>
    public class WKCdGDettaglioPrezzoAttoStorico
    {
        public int ID { get; set; }
        public int IDPrezzoStorico { get; set; }
        public string CodCostoASA { get; set; } = "";
        public string DescrCostoASA { get; set; } = "";
        public double Valore { get; set; }
        public double CostoAtto { get; set; }
    }
}
