using System.Drawing;

namespace GartaLix
{
    /// <summary>
    /// Interfaccia della stampa della dichiarazione di successione: numero di pagine, anteprima e PDF.
    /// </summary>
    public interface IWKSNDichiarazione
    {
        /// <summary>
        /// Attiva il grassetto in stampa
        /// </summary>
        FontStyle FlagFontStyle { get; set; }

        /// <summary>
        /// Lingua del modello: 0 italiano, 1 tedesco, 2 sloveno
        /// </summary>
        int LinguaModello { get; set; }

        int NumeroPagineReport { get; set; }

        int NumPagine(string pPathXml);

        bool GeneraPdf(string pPathXml);

        bool GeneraPdf(string pPathXml, int NumeroPagineReportStampa, int StampaDaPagina, int StampaAPagina, string FileDiStampa);

        bool AnteprimaPdf(string pPathXml, int pPage);
    }
}
