namespace SuiteNotaro.WKContabilizzazione
{
    /// <summary>Una voce di costo ASA (tabella cntCostiASA).</summary>
    public class WKContabCostoASA
    {
        public string CodASACosto { get; set; } = "";
        public string DescrCosto { get; set; } = "";
    }

    /// <summary>Un'area ASA dei ricavi (tabella cntAreeASA).</summary>
    public class WKContabAreaASA
    {
        public string CodASAArea { get; set; } = "";
        public string DescrArea { get; set; } = "";
    }
}
