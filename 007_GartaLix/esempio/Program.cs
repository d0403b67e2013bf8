/*
 * Esempio d'uso di GartaLix: fa la parte del programma che ospita la libreria.
 *   numpagine <xml>                                  numero di pagine del modello
 *   generapdf <xml>                                  anteprima, il bottone "Pdf" salva il PDF
 *   anteprima <xml> <quadro>                         anteprima del solo quadro (1 dati generali, 2 EA ... 18 ES)
 *   stampa <xml> <segmento> <cartellaPdf> <lingua>   stampa a blocchi di pagine (lingua 0 it, 1 deu, 2 slo)
 *   fornitura <xml> <uscita>                         rilegge la dichiarazione e la riscrive con Fornitura.Serialize
 */
using System;
using System.IO;
using System.Windows.Forms;
using System.Xml;
using GartaLix;

namespace EsempioGartaLix
{
    static class Program
    {
        [STAThread]
        static int Main(string[] args)
        {
            switch (args[0])
            {
                case "numpagine":
                    Console.WriteLine(new WKSNDichiarazione().NumPagine(args[1]));
                    break;
                case "generapdf":
                    new WKSNDichiarazione().GeneraPdf(args[1]);
                    break;
                case "anteprima":
                    new WKSNDichiarazione().AnteprimaPdf(args[1], int.Parse(args[2]));
                    break;
                case "stampa":
                    WKSNStampaReport.StampaReportSegmentato(args[1], int.Parse(args[2]), args[3], int.Parse(args[4]));
                    // La finestra di attesa dei documenti lunghi lavora finché resta aperta.
                    while (Application.OpenForms.Count > 0)
                    {
                        Application.DoEvents();
                        System.Threading.Thread.Sleep(50);
                    }
                    break;
                case "fornitura":
                    XmlDocument doc = new XmlDocument();
                    doc.Load(args[1]);
                    Fornitura fornitura = Fornitura.Deserialize(doc.DocumentElement.ChildNodes[1].ChildNodes[0].OuterXml);
                    File.WriteAllText(args[2], fornitura.Serialize());
                    Console.WriteLine(fornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto);
                    break;
            }
            return 0;
        }
    }
}
