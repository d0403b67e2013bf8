/*
 * Turns a declaration XML file into a printable report and reports its page count. Each public
 * entry point loads the file, deserializes a fixed-position node into a Fornitura and, only when
 * its DichiarazioneSpecified flag is set, hands it to the shared ReportSuccessioni field. The
 * report is then shown in a preview window or just paginated. After every such run the report is
 * disposed and replaced, so the font style, preview page and language held in the fields are
 * copied onto the new report on each run. When the preview form's visibility changes, its toolbar
 * gets a PDF export button and loses some built-in links.
 */
using System;
using System.Windows.Forms;
using DevExpress.XtraPrinting;
using System.Data;
using System.Drawing;
using DevExpress.XtraReports.UI;
using System.Drawing.Printing;
using DevExpress.XtraPrinting.Preview;
using iTextSharp.text;
using iTextSharp.text.pdf;
using System.IO;
using System.Xml;
using System.Xml.Serialization;


namespace GartaLix
{
    /// <summary>
    /// Implementazione dell'interfaccia IWKSNDichiarazione.
    /// </summary>
    public class WKSNDichiarazione : IWKSNDichiarazione
    {
        #region ================================== Enumeratori =====
        #endregion

        #region ================================= Delegati =====
        #endregion

        #region ================================= Eventi =====
        #endregion

        #region ================================= Attributi =====
        /// <summary>
        /// Copied into the report's FontStyleReport on every generation run.
        /// </summary>
        private FontStyle m_FlagFontStyle;
        /// <summary>
        /// Set by AnteprimaPdf and kept across calls; both GeneraPdf overloads pass it to the
        /// report as PaginaAnteprima.
        /// </summary>
        private int m_PaginaAnteprima;
        /// <summary>
        /// Kept here because the report object is replaced after each run; the GeneraPdf overloads
        /// reapply it to the new report.
        /// </summary>
        private int m_LinguaModello;
        #endregion

        #region ================================= Proprietà =====
        /// <summary>
        /// Attiva il grassetto in stampa, a partire da CASSAZIONE
        /// </summary>
        public FontStyle FlagFontStyle
        {
            get { return m_FlagFontStyle; }
            set { m_FlagFontStyle = value; }
        }

        public int LinguaModello
        {
            get { return m_LinguaModello; }
            // Also pushed to the current report at once, so the value reaches it even before a
            // generation run copies it again.
            set {
                m_LinguaModello = value;
                rep.LinguaModelloStampa = m_LinguaModello;
            }
        }

        #endregion

        #region ================================= Costruttori =====

        /// <summary>
        /// Shared by all methods; disposed and recreated at the end of each successful NumPagine or
        /// GeneraPdf run, so no data or subscribed handlers carry over to the next call.
        /// </summary>
        private ReportSuccessioni rep = new ReportSuccessioni();

        #endregion ================================== Costruttori =====

        #region ================================= Metodi =====

        /// <summary>
        /// Records the requested page and runs the single-argument GeneraPdf; the return value
        /// stays false whatever happens.
        /// </summary>
        public bool AnteprimaPdf(string pPathXml, int pPage)
        {
            bool bRes = false;

            m_PaginaAnteprima = pPage;
            GeneraPdf(pPathXml);

            return bRes;
        }

        public int NumeroPagineReport { get; set; }

        /// <summary>
        /// Returns the page count the report computes from the file, or 0 when the file is missing,
        /// cannot be read or parsed, has no declaration, or the calculation fails.
        /// </summary>
        public int NumPagine(string pPathXml)
        {
            // Flags the report so that SetSubReports only computes pages for counting.
            rep.bNumPagine = true;
            int nPagesByXml = 0;
            if (!File.Exists(pPathXml))
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "ERRORE: File inesistente: " + pPathXml);
                return 0;
            }
            Fornitura objFornitura = new Fornitura();
            XmlDocument docDichiarazione = new XmlDocument();
            try
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "INIZIO Lettura XML");
                docDichiarazione.Load(pPathXml);
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "FINE Lettura XML");
                try
                {

                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "INIZIO Serializzazione oggetto Fornitura.");
                    XmlSerializer fileSer = new XmlSerializer(typeof(Fornitura));
                    // Takes the second top-level node, then its second child, then that node's
                    // first child; a document of another shape throws here and is only logged,
                    // leaving the fresh Fornitura.
                    XmlNode fileNode = docDichiarazione.ChildNodes[1].ChildNodes[1].ChildNodes[0];

                    objFornitura = (Fornitura)fileSer.Deserialize(new XmlNodeReader(fileNode));
                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "FINE Serializzazione oggetto Fornitura. Ok.");

                    fileNode = null;
                    fileSer = null;
                }
                catch (Exception ex)
                {
                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "Errore serializzazione xml: " + ex.Message);
                }
            }
            catch (Exception ex)
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "Errore in lettura file xml: " + ex.Message);
            }
            

            // The count and the report reset happen only when deserialization produced a
            // declaration; otherwise 0 is returned.
            if (objFornitura.DichiarazioneSpecified)
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "INIZIO Genera NumPagine");
                try{ 
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "File Xml letto: " + pPathXml);

                //5)//6)— Assegnazione della fornitura come datasource della report
                rep.fornitura = objFornitura;

                rep.SetSubReports();
                // The page count is read as the number of entries in m_wmarkspages after
                // SetSubReports.
                nPagesByXml =rep.m_wmarkspages.Count ;
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine: " + nPagesByXml, "Post NumPagine.");
                }
                catch (Exception e)
                {
                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "Errore Calcolo NumPagine. " + e.Message);
                }
                // Disposed and recreated even when the calculation failed, so the next call starts
                // from a clean report.
                rep.Dispose();
                rep = new ReportSuccessioni();
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->NumPagine", "FINE NumPagine");
            }
              objFornitura = null;
              docDichiarazione = null;
              return nPagesByXml;  
        }

        /// <summary>
        /// Preview variant that takes the page count from the caller and decides between a modal
        /// and a non-modal preview; the page range and output file are only used for large reports.
        /// </summary>
        public bool GeneraPdf(string pPathXml, int NumeroPagineReportStampa, int StampaDaPagina, int StampaAPagina, string FileDiStampa)
        {
            bool bRes = false;
            // Returns false only for a missing file; every later outcome, including read, parse or
            // report errors, returns true.
            if (!File.Exists(pPathXml))
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "ERRORE: File inesistente: " + pPathXml);
                return bRes;
            }
            //2)— Import del file xml (web service fatto dal sistema informativo)
            Fornitura objFornitura = new Fornitura();
            XmlDocument docDichiarazione = new XmlDocument();
            try
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "INIZIO Lettura XML");
                docDichiarazione.Load(pPathXml);
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "FINE Lettura XML");
                try
                {

                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "INIZIO Serializzazione oggetto Fornitura.");
                    XmlSerializer fileSer = new XmlSerializer(typeof(Fornitura));
                    XmlNode fileNode = docDichiarazione.ChildNodes[1].ChildNodes[1].ChildNodes[0];

                    objFornitura = (Fornitura)fileSer.Deserialize(new XmlNodeReader(fileNode));
                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "FINE Serializzazione oggetto Fornitura. Ok.");

                    fileNode = null;
                    fileSer = null;
                }
                catch (Exception ex)
                {
                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Errore serializzazione xml: " + ex.Message);
                }
            }
            catch (Exception ex)
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Errore in lettura file xml: " + ex.Message);
            }                       
            // Without a declaration nothing is shown and no report reset occurs.
            if (objFornitura.DichiarazioneSpecified)
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "INIZIO Genera report" );
                //3)— Creazione di un datasource vuoto, da assegnare alla report
                DataSet emptySourceDS = new DataSet();
                // The VisibleChanged subscription made next is what customizes the preview toolbar
                // when the window appears.
                try{
                //4)— Associazione dell'evento preview form
                rep.PrintingSystem.PreviewFormEx.VisibleChanged += new EventHandler(PreviewFormEx_VisibleChanged);

                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "File Xml letto: " + pPathXml);
                //5)— Assegnazione del datasource vuoto alla report
                rep.DataSource = emptySourceDS;

                //6)— Estrazione del CodiceFiscale del defunto dalla fornitura letta                
                rep.txtCodiceFiscaleDeCuius.Text = objFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Cod Fiscale DeCuius: " + rep.txtCodiceFiscaleDeCuius.Text); 
                //6)— Assegnazione della fornitura come datasource della report
                rep.fornitura = objFornitura;

                // These three settings must be copied here because the report object may have just
                // been recreated by an earlier call.
                rep.FontStyleReport = m_FlagFontStyle;
                rep.PaginaAnteprima = m_PaginaAnteprima;
                rep.LinguaModelloStampa = m_LinguaModello;

                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Pre Print");
                // The page count decides the preview mode: 51 pages or fewer open a modal dialog,
                // 52 or more go to the non-modal preview with a page range.
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF->NumeroPagineReportStampa: " , NumeroPagineReportStampa.ToString() );
                //7)— Apertura della finestra di stampa
                if (NumeroPagineReportStampa <= 51 )
                {
                    // Blocks until the user closes the preview, so the dispose below runs after
                    // the window is gone.
                    rep.ShowPreviewDialog();
                }
                else
                {
                    // Larger reports receive the XML path, output file and page range before the
                    // non-modal preview is shown.
                    rep.FileNameSuc = pPathXml;
                    rep.FileStampa = FileDiStampa;
                    rep.StampaDaPagina = StampaDaPagina;
                    rep.StampaAPagina = StampaAPagina;

                    rep.ShowPreview();
                }

                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Post print.");
                }
                catch (Exception e)
                {
                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Errore Generazione PDF. " + e.Message);
                }
                // Runs after the preview call returns, then replaces the report for the next
                // request.
                rep.Dispose();
                rep = new ReportSuccessioni();
                emptySourceDS = null;
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "FINE genera report");
            }
            objFornitura = null;
            docDichiarazione = null;            
            return true;
            
        }

        /// <summary>
        /// Always opens the modal preview and uses the XML path both as FileNameSuc and as
        /// FileStampa; the preview page comes from m_PaginaAnteprima, set by AnteprimaPdf.
        /// </summary>
        public bool GeneraPdf(string pPathXml)
        {
            bool bRes = false;
            if (!File.Exists(pPathXml))
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "ERRORE: File inesistente: " + pPathXml);
                return bRes;
            }
            //2)— Import del file xml (web service fatto dal sistema informativo)
            Fornitura objFornitura = new Fornitura();
            XmlDocument docDichiarazione = new XmlDocument();
            try
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "INIZIO Lettura XML");
                docDichiarazione.Load(pPathXml);
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "FINE Lettura XML");
                try
                {

                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "INIZIO Serializzazione oggetto Fornitura.");
                    XmlSerializer fileSer = new XmlSerializer(typeof(Fornitura));
                    XmlNode fileNode = docDichiarazione.ChildNodes[1].ChildNodes[1].ChildNodes[0];

                    objFornitura = (Fornitura)fileSer.Deserialize(new XmlNodeReader(fileNode));
                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "FINE Serializzazione oggetto Fornitura. Ok.");

                    fileNode = null;
                    fileSer = null;
                }
                catch (Exception ex)
                {
                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Errore serializzazione xml: " + ex.Message);
                }
            }
            catch (Exception ex)
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Errore in lettura file xml: " + ex.Message);
            }                       
            // The same load, parse and report steps as the five-argument overload, without the
            // page-count branch.
            if (objFornitura.DichiarazioneSpecified)
            {
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "INIZIO Genera report");
                //3)— Creazione di un datasource vuoto, da assegnare alla report
                DataSet emptySourceDS = new DataSet();
                try{
                //4)— Associazione dell'evento preview form
                rep.PrintingSystem.PreviewFormEx.VisibleChanged += new EventHandler(PreviewFormEx_VisibleChanged);

                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "File Xml letto: " + pPathXml);
                //5)— Assegnazione del datasource vuoto alla report
                rep.DataSource = emptySourceDS;

                //6)— Estrazione del CodiceFiscale del defunto dalla fornitura letta                
                rep.txtCodiceFiscaleDeCuius.Text = objFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Cod Fiscale DeCuius: " + rep.txtCodiceFiscaleDeCuius.Text);
                //6)— Assegnazione della fornitura come datasource della report
                rep.fornitura = objFornitura;

                rep.FontStyleReport = m_FlagFontStyle;
                rep.PaginaAnteprima = m_PaginaAnteprima;

                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Pre Print");
                // Unlike the other overload, the file names are always set here, before the modal
                // preview.
                rep.FileNameSuc = pPathXml;
                rep.FileStampa = pPathXml;
                rep.LinguaModelloStampa = m_LinguaModello;
                //7)— Apertura della finestra di stampa
                rep.ShowPreviewDialog();
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Post print.");
              }
                catch (Exception e)
                {
                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "Errore Generazione PDF. " + e.Message);
                }
                rep.Dispose();
                rep = new ReportSuccessioni();
                emptySourceDS = null;
                WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->WKSNDichiarazione->GeneraPDF", "FINE genera report");
            }
            objFornitura = null;
            docDichiarazione = null;            
            // Returns true even when reading, parsing or preview failed; only a missing file
            // returns false.
            return true;
        }

        #endregion ================================== Metodi =====

        #region ================================= Gestori degli Eventi =====

        /// <summary>
        /// Asks for a destination and exports the shared report to PDF; cancelling the dialog
        /// exports nothing.
        /// </summary>
        private void itemPdf_ItemClick(object sender, DevExpress.XtraBars.ItemClickEventArgs e)
        {
            SaveFileDialog dlg = new SaveFileDialog();
            dlg.Filter = "File Pdf (.PDF)|*.PDF";
            dlg.FilterIndex = 1;
            DialogResult dlgRes = dlg.ShowDialog();

            if (dlgRes == DialogResult.OK)
                rep.ExportToPdf(dlg.FileName);
        }

        /// <summary>
        /// Runs on each visibility change of the preview form. It inserts a PDF button before the
        /// third link of the first toolbar and removes four of the links that follow it.
        /// </summary>
        private void PreviewFormEx_VisibleChanged(object sender, EventArgs e)
        {
            PrintPreviewFormEx formPreview = sender as PrintPreviewFormEx;
            // Creazione del controllo da aggiungere alla toolbar
            DevExpress.XtraBars.BarButtonItem itemPdf = new DevExpress.XtraBars.BarButtonItem(formPreview.PrintBarManager, "Pdf");
            itemPdf.ImageIndex = 24;
            // The click exports whatever report the rep field holds at that moment.
            itemPdf.ItemClick += new DevExpress.XtraBars.ItemClickEventHandler(itemPdf_ItemClick);

            // Aggiunta del link del controllo per la stampa nel PDF
            formPreview.PrintBarManager.Bars[0].InsertItem(formPreview.PrintBarManager.Bars[0].ItemLinks[2], itemPdf);
            // Rimozione di print, edit page setup e print direct
            formPreview.PrintBarManager.Bars[0].RemoveLink(formPreview.PrintBarManager.Bars[0].ItemLinks[3]);
            // Each removal shifts the later links down one place, so removing index 3 four times
            // drops the four links that followed the inserted button.
            formPreview.PrintBarManager.Bars[0].RemoveLink(formPreview.PrintBarManager.Bars[0].ItemLinks[3]);
            formPreview.PrintBarManager.Bars[0].RemoveLink(formPreview.PrintBarManager.Bars[0].ItemLinks[3]);
            formPreview.PrintBarManager.Bars[0].RemoveLink(formPreview.PrintBarManager.Bars[0].ItemLinks[3]);
        }
        #endregion ================================== Gestori degli Eventi =====
    }
}
