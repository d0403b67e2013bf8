/*
 * Exercises the WKSN dichiarazione library as a host would. It covers page counts, the preview
 * saved as PDF through its "Pdf" button, a single quadro's preview, segmented printing, the
 * Fornitura round trip and a few report helpers. Calls that open modal windows run under
 * SalvaDallAnteprima or a similar WinForms timer, which answers the windows while the library call
 * blocks. Page counts are read back from the written PDFs with iTextSharp. Log checks look only at
 * text appended after a length saved beforehand. Every temporary folder comes from NuovaCartella
 * and is deleted in Dispose.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using System.Xml;
using DevExpress.XtraPrinting.Preview;
using DevExpress.XtraReports.UI;
using WKSystem.WKServicesLibrary;
using Xunit;

namespace GartaLix.Tests
{
    /// <summary>
    /// I lavori della libreria come li chiama un host: numero di pagine, anteprima con il bottone "Pdf",
    /// anteprima di un quadro, stampa a blocchi, lettura e scrittura della fornitura. Servono Xvfb,
    /// MONO_IOMAP=all e i modelli delle pagine che crea setup/setup.sh.
    /// </summary>
    public class GartaLixTests : IDisposable
    {
        /// <summary>
        /// The Dati input files and the library's log file are looked for here.
        /// </summary>
        private static readonly string Cartella = AppDomain.CurrentDomain.BaseDirectory;
        /// <summary>
        /// The short input; the tests expect it to give 26 pages.
        /// </summary>
        private static readonly string Breve = Path.Combine(Cartella, "Dati", "DichiarazioneBreve.xml");

        private readonly List<string> _cartelle = new List<string>();

        /// <summary>
        /// A new folder under the temp path, recorded so Dispose deletes it recursively.
        /// </summary>
        private string NuovaCartella()
        {
            string cartella = Path.Combine(Path.GetTempPath(), "gartalix-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(cartella);
            _cartelle.Add(cartella);
            return cartella;
        }

        public void Dispose()
        {
            foreach (string cartella in _cartelle)
                Directory.Delete(cartella, true);
        }

        /// <summary>
        /// The reader is closed so the PDF file is no longer held open.
        /// </summary>
        private static int PaginePdf(string pdf)
        {
            iTextSharp.text.pdf.PdfReader reader = new iTextSharp.text.pdf.PdfReader(pdf);
            int pagine = reader.NumberOfPages;
            reader.Close();
            return pagine;
        }

        /// <summary>
        /// The whole log, or an empty string before the library has written one; tests take
        /// Substring from a length saved earlier to see only new lines.
        /// </summary>
        private static string Log()
        {
            string log = Path.Combine(Cartella, WKLogService.NomeFileLog);
            return File.Exists(log) ? File.ReadAllText(log) : string.Empty;
        }

        /// <summary>La dichiarazione breve con i moduli del quadro EA ripetuti: oltre 51 pagine.</summary>
        private static string DichiarazioneLunga(string cartella)
        {
            // Appends 30 deep copies of the first child of the first QuadroEA element and saves
            // the result in the given folder.
            XmlDocument doc = new XmlDocument();
            doc.Load(Breve);
            XmlNode quadroEA = doc.GetElementsByTagName("QuadroEA")[0];
            XmlNode modulo = quadroEA.FirstChild;
            for (int i = 0; i < 30; i++)
                quadroEA.AppendChild(modulo.CloneNode(true));
            string file = Path.Combine(cartella, "DichiarazioneLunga.xml");
            doc.Save(file);
            return file;
        }

        /// <summary>La fornitura della dichiarazione breve, letta dal file di prova.</summary>
        private static Fornitura FornituraBreve()
        {
            // The fornitura is found by position, as the first child of the root's second child,
            // so reordering the test file's elements breaks every test that uses it.
            XmlDocument doc = new XmlDocument();
            doc.Load(Breve);
            return Fornitura.Deserialize(doc.DocumentElement.ChildNodes[1].ChildNodes[0].OuterXml);
        }

        /// <summary>
        /// Fa quello che fa l'utente mentre l'anteprima è aperta: preme "Pdf", scrive il nome del file
        /// nella finestra di salvataggio, poi chiude l'anteprima.
        /// </summary>
        private static void SalvaDallAnteprima(string pdf, Action avvia)
        {
            // Makes sure "Pdf" is pressed only once per preview.
            bool premuto = false;
            // A WinForms timer ticks on the UI thread through the message loop of the modal
            // preview, so it keeps running while avvia blocks.
            Timer timer = new Timer { Interval = 300 };
            timer.Tick += (s, e) =>
            {
                // On each tick, any visible window other than the preview is treated as the save
                // dialog: it is filled and saved. Otherwise the preview gets "Pdf" pressed once,
                // and is closed once the file exists.
                Form[] aperte = Application.OpenForms.Cast<Form>().ToArray();
                Form salva = aperte.FirstOrDefault(f => !(f is PrintPreviewFormEx) && f.Visible);
                PrintPreviewFormEx anteprima = aperte.OfType<PrintPreviewFormEx>().FirstOrDefault();
                if (salva != null)
                {
                    // The file name field is taken to be the first editable DropDown combo box
                    // anywhere in the dialog.
                    ComboBox nome = Controlli(salva).OfType<ComboBox>().First(c => c.DropDownStyle == ComboBoxStyle.DropDown);
                    nome.Text = pdf;
                    // The ampersand is removed so a mnemonic in the caption does not stop the
                    // match.
                    Controlli(salva).OfType<Button>().First(b => b.Text.Replace("&", "") == "Save").PerformClick();
                }
                else if (anteprima != null && !premuto)
                {
                    premuto = true;
                    ToolStrip barra = anteprima.Controls.OfType<ToolStrip>().First();
                    // Dopo il Tick: la finestra di salvataggio è modale e il timer deve tornare a scattare.
                    anteprima.BeginInvoke((MethodInvoker)(() => barra.Items.Cast<ToolStripItem>().First(i => i.Text == "Pdf").PerformClick()));
                }
                else if (anteprima != null && File.Exists(pdf))
                {
                    // Closing the preview ends the modal loop, so avvia returns.
                    anteprima.Close();
                }
            };
            timer.Start();
            // The timer is stopped and disposed even when avvia throws.
            try { avvia(); }
            finally { timer.Stop(); timer.Dispose(); }
        }

        /// <summary>
        /// Depth first, each control before its children, so a search finds controls nested at any
        /// depth.
        /// </summary>
        private static IEnumerable<Control> Controlli(Control c)
        {
            foreach (Control figlio in c.Controls)
            {
                yield return figlio;
                foreach (Control nipote in Controlli(figlio)) yield return nipote;
            }
        }

        [Fact]
        public void NumPagineContaLePagineDelModello()
        {
            WKSNDichiarazione dichiarazione = new WKSNDichiarazione();
            // Counting a second time, after changing LinguaModello, must still give 26.
            Assert.Equal(26, dichiarazione.NumPagine(Breve));
            // The same instance serves again after counting.
            dichiarazione.LinguaModello = 1;
            Assert.Equal(26, dichiarazione.NumPagine(Breve));
        }

        [Fact]
        public void NumPagineFileMancanteDaZeroEScriveIlLog()
        {
            string mancante = Path.Combine(NuovaCartella(), "nessuna.xml");
            // A missing file gives 0 pages plus an error line with the path in the log, not an
            // exception.
            Assert.Equal(0, new WKSNDichiarazione().NumPagine(mancante));
            Assert.Contains("ERRORE: File inesistente: " + mancante, Log());
        }

        [Fact]
        public void GeneraPdfIlBottonePdfDellAnteprimaScriveTutteLePagine()
        {
            string pdf = Path.Combine(NuovaCartella(), "Successione.pdf");
            SalvaDallAnteprima(pdf, () => new WKSNDichiarazione().GeneraPdf(Breve));
            Assert.Equal(26, PaginePdf(pdf));
        }

        [Fact]
        public void AnteprimaPdfMostraIlSoloQuadroRichiesto()
        {
            string pdf = Path.Combine(NuovaCartella(), "QuadroEA.pdf");
            // Only the requested quadro is shown, so the saved PDF must have a single page.
            SalvaDallAnteprima(pdf, () => new WKSNDichiarazione().AnteprimaPdf(Breve, 2));
            Assert.Equal(1, PaginePdf(pdf));
        }

        [Fact]
        public void StampaReportSegmentatoDichiarazioneLungaInTedescoUnisceIBlocchiDeuECancellaIFile()
        {
            string cartella = NuovaCartella();
            string lunga = DichiarazioneLunga(cartella);
            // Log length before the run, so only the lines this run writes are checked.
            int prima = Log().Length;
            string messaggio = null;
            // Answers the message box: it records the title and presses its first button. The
            // window is found by type name.
            Timer timer = new Timer { Interval = 300 };
            timer.Tick += (s, e) =>
            {
                Form box = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.GetType().Name == "MessageBoxForm");
                if (box == null) return;
                messaggio = box.Text;
                Controlli(box).OfType<Button>().First().PerformClick();
            };
            timer.Start();
            WKSNStampaReport.StampaReportSegmentato(lunga, 20, cartella, 1);
            // Pumps messages until every window has closed, so the timer can answer the box and
            // the print windows can finish.
            while (Application.OpenForms.Count > 0)
            {
                Application.DoEvents();
                System.Threading.Thread.Sleep(50);
            }
            timer.Stop();
            timer.Dispose();
            // Mono opens no document through Process.Start: the window says so, under its title, before it closes.
            Assert.Equal("Successione Telematica - Stampa", messaggio);
            Assert.Equal(56, PaginePdf(Path.Combine(cartella, "StampaSuccessione.pdf")));
            // The block files are expected to be merged into StampaSuccessione.pdf and then
            // deleted.
            Assert.Empty(Directory.GetFiles(cartella, "Succ*-*.pdf"));
            // Oltre 51 pagine la lingua passa alla finestra di attesa: modelli deu, nessuno italiano.
            string scritto = Log().Substring(prima);
            Assert.Contains("\\modelli\\DichiarazioneSuccessione\\deu\\ModSucc_deu_Pag0019.jpg", scritto);
            Assert.DoesNotContain("\\ModSucc_Pag", scritto);
        }

        [Fact]
        public void StampaReportSegmentatoDichiarazioneBreveInTedescoUsaIModelliDeu()
        {
            string pdf = Path.Combine(NuovaCartella(), "Tedesco.pdf");
            int prima = Log().Length;
            SalvaDallAnteprima(pdf, () => WKSNStampaReport.StampaReportSegmentato(Breve, 20, Path.GetDirectoryName(pdf), 1));
            Assert.Equal(26, PaginePdf(pdf));
            Assert.Contains("\\modelli\\DichiarazioneSuccessione\\deu\\ModSucc_deu_Pag0019.jpg", Log().Substring(prima));
        }

        [Fact]
        public void FornituraSerializeEDeserializeRestituisconoLaStessaDichiarazione()
        {
            // Serialize, Deserialize and Serialize again must give the same text, and the module
            // count must survive the round trip.
            Fornitura letta = FornituraBreve();
            string scritta = letta.Serialize();
            Fornitura riletta = Fornitura.Deserialize(scritta);
            Assert.Equal("RSSMRA40A01H501D", riletta.Dichiarazione.Frontespizio.CodiceFiscaleDefunto);
            Assert.Equal(letta.Dichiarazione.QuadroEA.Length, riletta.Dichiarazione.QuadroEA.Length);
            Assert.Equal(scritta, riletta.Serialize());
            // The further modules' main properties are read and written under their own name.
            Assert.Equal("9", riletta.Dichiarazione.QuadroEH.Modulo[0].SezioneII_AgevPrimaCasa[0].DatiCatastali.Foglio);
            // Riduzioni without the previous donation leaves its element out.
            riletta.Dichiarazione.QuadroEH.PrimoModulo.SezioneIV_AltreAgevRiduz.Riduzioni.EstremiDonazionePrecedenteSpecified = false;
            Assert.DoesNotContain("EstremiDonazionePrecedente", riletta.Serialize());
        }

        /// <summary>
        /// Searches only the direct controls of each band and returns the first with that name, or
        /// null.
        /// </summary>
        private static string Testo(XtraReport report, string nome)
        {
            foreach (Band band in report.Bands)
                foreach (XRControl c in band.Controls)
                    if (c.Name == nome) return c.Text;
            return null;
        }

        [Fact]
        public void QuadriStampanoICodiciDegliEnumerativi()
        {
            Fornitura fornitura = FornituraBreve();

            // Each quadro's fields are set from the fornitura and read back by control name.
            SRDatiGenerali generali = new SRDatiGenerali();
            generali.SetFields(fornitura);
            // CodiciCarica_Type si stampa come ordinale + 1, lo stato civile con il codice XmlEnum.
            Assert.Equal(((int)fornitura.Dichiarazione.Frontespizio.Presentatore.CodiceCarica + 1).ToString(), Testo(generali, "txtPresentatoreCodCarica"));
            Assert.Equal(Utils.GetXmlAttrNameFromEnumValue(fornitura.Dichiarazione.Frontespizio.DatiDefunto.UlterioriDati.StatoCivile), Testo(generali, "txtDeCuiusStatoCivile"));

            SRQuadroED passivita = new SRQuadroED();
            passivita.SetFields(fornitura, 0, 0);
            Assert.Equal(Utils.GetXmlAttrNameFromEnumValue(fornitura.Dichiarazione.QuadroED[0][0].Tipo), Testo(passivita, "txtTipo"));
        }

        [Fact]
        public void ValoreQuotaSeparaLeCifreDecimali()
        {
            // The integer part stays as written and each of the two decimal digits is preceded by
            // two spaces: "1234,56" gives "1234  5  6", and "100" with no comma gives "100  0  0".
            // Empty and null both give an empty string.
            Assert.Equal("1234  5  6", PrintUtils.ValoreQuota("1234,56"));
            Assert.Equal(string.Empty, PrintUtils.ValoreQuota(string.Empty));
            Assert.Equal("100  0  0", PrintUtils.ValoreQuota("100"));
            Assert.Equal(string.Empty, PrintUtils.ValoreQuota(null));
        }

        [Fact]
        public void SetSubReportsNumeraLePagineDiOgniQuadro()
        {
            ReportSuccessioni rep = new ReportSuccessioni();
            // Turns on page numbering, which fills m_wmarkspages.
            rep.bNumPagine = true;
            rep.fornitura = FornituraBreve();
            rep.SetSubReports();
            // Frontespizio, dati generali, un modulo per quadro; il quadro EA ne ha uno per modulo.
            Assert.Equal(new[] { 1, 2, 3, 4, 5, 6, 7 }, rep.m_wmarkspages.Take(7));
            // The last quadro's page is expected to be page 19.
            Assert.Equal(19, rep.m_wmarkspages.Last());
        }
    }
}
