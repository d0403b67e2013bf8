/*
 * Builds a printable declaration form as a DevExpress report: a fixed header band with a tax-code
 * label, then a vertical stack of subreports for the sections of the supplied Fornitura, with
 * page-break subreports between them. The stack is built from the BeforePrint handler, so the
 * Fornitura, preview page, language and page-range properties must be set before printing starts.
 * Whenever SetSubReports adds a page break, it also appends a background-image number to
 * m_wmarkspages. AfterPrint then walks that list in step with the printed pages and stamps each
 * page with a JPEG watermark loaded by CreatePictureWatermark. Above 50 recorded pages, a set
 * start page limits stamping to a range that is then exported to PDF.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;

using DevExpress.XtraReports.UI;
using DevExpress.XtraPrinting.Drawing;
using WKSystem.WKServicesLibrary;

namespace GartaLix
{
    /// <summary>
    /// Report whose detail band receives the generated subreports at print time; the designer band
    /// layout only holds the tax-code header.
    /// </summary>
    public class ReportSuccessioni : DevExpress.XtraReports.UI.XtraReport
    {
        #region attr
        private IContainer components;

        private DetailBand Detail;
        public XRLabel txtCodiceFiscaleDeCuius;
        private ReportHeaderBand ReportHeader;
        private XRControlStyle xrControlStyle1;

        /// <summary>
        /// Running vertical offset for the next subreport placed in the detail band; SetSubReports
        /// adds each subreport's height and does not reset it, so a second call stacks below the
        /// first set.
        /// </summary>
        private int m_location;

        /// <summary>
        /// Selects what SetSubReports builds: 0 builds every section plus the header page, while a
        /// positive value builds only the matching section. That section is produced even when its
        /// data is not specified, using sheet 0.
        /// </summary>
        private int m_PaginaAnteprima = 0;
        /// <summary>
        /// Style applied to the header label's font and passed as FontStyleText to every section
        /// subreport.
        /// </summary>
        private FontStyle m_FontStyleReport = FontStyle.Regular;

        /// <summary>
        /// When true, SetSubReports builds the subreport list but adds neither the footer nor any
        /// subreport to the report.
        /// </summary>
        public Boolean bNumPagine = false;

        /// <summary>
        /// One-based first and last page for the over-50-pages branch of AfterPrint; 0 in the start
        /// page means every page is stamped and nothing is exported.
        /// </summary>
        int m_StampaDaPagina = 0;
        int m_StampaAPagina = 0;

        /// <summary>
        /// Language choice: 1 and 2 pick their own label position and watermark image folder, while
        /// every other value uses the defaults.
        /// </summary>
        int m_LinguaModelloStampa = 0;

        private bool m_pagesStartOnNewPage = true;

        private Fornitura m_fornitura = new Fornitura();
        /// <summary>
        /// One entry per recorded page, in page order; each value is the number inserted into the
        /// watermark file name for that page, so every Add here must match one page of the printed
        /// output.
        /// </summary>
        public List<int> m_wmarkspages = new List<int>();

        /// <summary>
        /// Target path for the PDF export done by AfterPrint when a page range is set.
        /// </summary>
        private string m_FileStampa = string.Empty;
        /// <summary>
        /// Source file whose name and last-write time are printed in the footer label.
        /// </summary>
        private string m_FileNameSuc = string.Empty;

        /// <summary>
        /// Footer label created fresh by each full build in SetSubReports and attached to the page
        /// footer of the last subreport.
        /// </summary>
        public XRLabel txtPrintDate;

        #endregion

        #region Costruttore

        /// <summary>
        /// The designer code also wires the BeforePrint and AfterPrint handlers, which do all the
        /// report building.
        /// </summary>
        public ReportSuccessioni()
        {
            InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #endregion

        #region Metodi Eventi

        /// <summary>
        /// Runs before the document is generated: it sets three page margins, moves the header
        /// label by language and then builds the subreports, so the label position is final before
        /// the header renders.
        /// </summary>
        private void ReportSuccessioni_BeforePrint(object sender, PrintEventArgs e)
        {
            WKLogService.WriteLog("GartaLix->ReportSuccessioni->ReportSuccessioni_BeforePrint", "Inizio");

            // Left margin is not touched here and keeps the value set in the designer margins.
            this.PrintingSystem.PageSettings.TopMargin = 20;
            this.PrintingSystem.PageSettings.BottomMargin = 20;
            this.PrintingSystem.PageSettings.RightMargin = 20;

            // Language 1 and 2 get their own label coordinates; any other value, including 0,
            // restores the designer position.
            switch (m_LinguaModelloStampa)
            {
                case 1:
                    txtCodiceFiscaleDeCuius.Location = new Point(372, 156);
                    break;
                case 2:
                    txtCodiceFiscaleDeCuius.Location = new Point(381, 152);
                    break;
                default:
                    txtCodiceFiscaleDeCuius.Location = new Point(379, 160);
                    break;
            }

            WKLogService.WriteLog("GartaLix->ReportSuccessioni->ReportSuccessioni_BeforePrint", "Prepara Subreports");
            // Building happens here rather than in the constructor, so property values assigned
            // after construction are used.
            SetSubReports();

            WKLogService.WriteLog("GartaLix->ReportSuccessioni->ReportSuccessioni_BeforePrint", "Fine");
        }

        /// <summary>
        /// Runs after the pages exist and assigns a watermark to each printed page from
        /// m_wmarkspages. The list entry at position k picks the image for page k+1, so list order
        /// must follow page order.
        /// </summary>
        private void ReportSuccessioni_AfterPrint(object sender, EventArgs e)
        {
            Boolean bBlackAndWhite = false;
            // Up to 50 recorded pages, every page is stamped in list order; above that, an
            // optional page range limits the work and triggers a PDF export.
            if (m_wmarkspages.Count <= 50)
            {
                bBlackAndWhite = false;
                bBlackAndWhite = m_wmarkspages.Count > 50;

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->ReportSuccessioni_AfterPrint", "Crea Watermarks - Inizio");

                // x walks PrintingSystem.Pages from 0 alongside the list, e.g. list {1,2,3} stamps
                // page 0 with image 1, page 1 with image 2 and page 2 with image 3.
                int x = 0;
                foreach (int pPage in m_wmarkspages)
                {
                    DevExpress.XtraPrinting.Drawing.Watermark imageWatermark = CreatePictureWatermark(pPage, bBlackAndWhite);
                    this.PrintingSystem.Pages[x++].AssignWatermark(imageWatermark);
                    imageWatermark = null;
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->ReportSuccessioni_AfterPrint", "Crea Watermarks - Fine");
            }
            else
            {
                bBlackAndWhite = false;

                #region applico i watermark
                
                // With StampaDaPagina 3 and StampaAPagina 7, pages 3 to 7 (indexes 2 to 6) get the
                // images at list positions 2 to 6, and only those pages are exported.
                if (this.StampaDaPagina > 0)
                {
                    for (int i = this.StampaDaPagina; i <= this.StampaAPagina; i++)
                    {
                        DevExpress.XtraPrinting.Drawing.Watermark imageWatermark = CreatePictureWatermark(this.m_wmarkspages[i-1], bBlackAndWhite);
                        this.PrintingSystem.Pages[i - 1].AssignWatermark(imageWatermark);
                        imageWatermark = null;
                    }
                    DevExpress.XtraPrinting.PdfExportOptions pdfExportOptions = new DevExpress.XtraPrinting.PdfExportOptions();
                    // PageRange is the one-based text range, e.g. "3-7" for the example above.
                    pdfExportOptions.PageRange = this.StampaDaPagina.ToString() + "-" + this.StampaAPagina.ToString();
                    this.PrintingSystem.ExportToPdf(FileStampa, pdfExportOptions);
                    // Returning skips the full-document stamping loop below once the range has
                    // been exported.
                    return;
                }
                // No range set: every recorded page is stamped, using the same one-based to
                // zero-based shift as the range loop.
                for (int i = 1; i <= m_wmarkspages.Count; i++)
                {
                    DevExpress.XtraPrinting.Drawing.Watermark imageWatermark = CreatePictureWatermark(this.m_wmarkspages[i - 1], bBlackAndWhite);
                    this.PrintingSystem.Pages[i - 1].AssignWatermark(imageWatermark);
                    imageWatermark = null;
                }

                #endregion
            }
        }

        #endregion

        #region Proprietà

        /// <summary>
        /// Read by BeforePrint for the label position, by CreatePictureWatermark for the image
        /// folder and file prefix, and passed on to the EM section.
        /// </summary>
        public int LinguaModelloStampa
        {
            get {return m_LinguaModelloStampa; }
            set {m_LinguaModelloStampa = value;}
        }
        /// <summary>
        /// Only read by AfterPrint when more than 50 pages are recorded; values are one-based and
        /// inclusive.
        /// </summary>
        public int StampaDaPagina
        {
            get { return m_StampaDaPagina; }
            set { m_StampaDaPagina = value; }
        }
        public int StampaAPagina
        {
            get { return m_StampaAPagina; }
            set { m_StampaAPagina = value; }
        }
        /// <summary>
        /// Only used as the PDF export target when a page range is printed.
        /// </summary>
        public string FileStampa
        {
            get { return m_FileStampa; }
            set { m_FileStampa = value; }
        }
        /// <summary>
        /// Empty means no footer text; see SetSubReports for the other conditions.
        /// </summary>
        public string FileNameSuc
        {
            get { return m_FileNameSuc; }
            set { m_FileNameSuc = value; }
        }
        public Boolean PagesStartOnNewPage
        {
            get { return m_pagesStartOnNewPage; }
            set { m_pagesStartOnNewPage = value; }
        }

        /// <summary>
        /// Data source for every section; SetSubReports reads its Specified flags and array
        /// lengths, and each subreport copies fields from it.
        /// </summary>
        public Fornitura fornitura
        {
            get { return m_fornitura; }
            set { m_fornitura = value; }
        }

        /// <summary>
        /// 0 prints the full form; 1 to 18 select a single section for preview, with several values
        /// mapping to the same section.
        /// </summary>
        public int PaginaAnteprima
        {
            get { return m_PaginaAnteprima; }
            set { m_PaginaAnteprima = value; }
        }

        public FontStyle FontStyleReport
        {
            get { return m_FontStyleReport; }
            set { m_FontStyleReport = value; }
        }

        #endregion

        #region Metodi Pubblici

        /// <summary>
        /// Creo Watermark con immagine di sfondo
        /// </summary>
        /// <param name="pNrPagina">Numero Pagina su cui applicare watermark</param>
        /// <param name="pBlackAndWhite">Flag indica se utilizzare colore bianco e nero</param>
        /// <returns>Oggetto Watermark</returns>
        private DevExpress.XtraPrinting.Drawing.Watermark CreatePictureWatermark(int pNrPagina, Boolean pBlackAndWhite)
        {
            DevExpress.XtraPrinting.Drawing.Watermark imageWatermark = new DevExpress.XtraPrinting.Drawing.Watermark();

            // PadLeft gives four digits, so 3 becomes "0003" and 12 becomes "0012"; numbers with
            // more digits are kept whole.
            string sNrPagina = pNrPagina.ToString().PadLeft(4, '0');
            string sBlackAndWhite = pBlackAndWhite ? "_bn" : string.Empty;

            // These defaults stay in force for any language value outside the switch cases.
            string pathModelli = WKRegistry.GetPathMain() + "\\modelli\\DichiarazioneSuccessione";
            string sFileName = string.Format(@"\ModSucc_Pag{0}{1}.jpg", sNrPagina, sBlackAndWhite);
            
            switch (m_LinguaModelloStampa)
            {
                case 0:
                    pathModelli = WKRegistry.GetPathMain() + "\\modelli\\DichiarazioneSuccessione";
                    sFileName = string.Format(@"\ModSucc_Pag{0}{1}.jpg", sNrPagina, sBlackAndWhite);
                    break;
                case 1:
                    pathModelli = WKRegistry.GetPathMain() + "\\modelli\\DichiarazioneSuccessione\\deu";
                    sFileName = string.Format(@"\ModSucc_deu_Pag{0}{1}.jpg", sNrPagina, sBlackAndWhite);
                    break;
                case 2:
                    pathModelli = WKRegistry.GetPathMain() + "\\modelli\\DichiarazioneSuccessione\\slo";
                    sFileName = string.Format(@"\ModSucc_slo_Pag{0}{1}.jpg", sNrPagina, sBlackAndWhite);
                    break;
            }

            string percorsoSfondo = pathModelli + sFileName;

            WKLogService.WriteLog("namespace GartaLix->ReportSuccessioni->CreatePictureWatermark", "sFileName: " + percorsoSfondo);
            WKLogService.WriteLog("namespace GartaLix->ReportSuccessioni->CreatePictureWatermark", "pNrPagina: " + pNrPagina);
            WKLogService.WriteLog("namespace GartaLix->ReportSuccessioni->CreatePictureWatermark", "pBlackAndWhite: " + pBlackAndWhite);

            try
            {
                // The image is copied into a second Bitmap and the file-backed one is disposed, so
                // the watermark does not keep the JPEG file open.
                using (Bitmap bmpSource = new Bitmap(percorsoSfondo))
                {
                    imageWatermark.Image = new Bitmap( bmpSource );
                }
                // Stretch fits the picture to the whole page, and ShowBehind keeps the report text
                // on top of it.
                imageWatermark.ImageViewMode = ImageViewMode.Stretch;
                imageWatermark.ShowBehind = true;
                GC.Collect();
            }
            catch (System.IO.FileNotFoundException ex)
            {
                WKLogService.WriteLog("namespace GartaLix->ReportSuccessioni->CreatePictureWatermark", "ERRORE: File sfondo Pdf non trovato: " + ex.ToString());
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("namespace GartaLix->ReportSuccessioni->CreatePictureWatermark", "ERRORE: " + ex.ToString());
            }
            return imageWatermark;
        }

        /// <summary>
        /// Fills the detail band with one subreport per page or sheet. Sections are visited in
        /// fixed order, each gated by m_PaginaAnteprima, and every page break is paired with one
        /// m_wmarkspages entry giving the background image for the page it starts. Sheets after the
        /// first of a section continue without a break and with their page header hidden.
        /// </summary>
        public void SetSubReports()
        {
            WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Inizio");

            XRPageBreak pageBreak = new XRPageBreak();
            List<XtraReport> ListSubRep = new List<XtraReport>();

            #region frontespizio
            // Only the full print keeps the header page and the tax-code label; in preview the
            // first control of the header band is removed instead.
            if (m_PaginaAnteprima == 0)
            {
                #region stampa file di riferimento

                txtPrintDate = new XRLabel();
                txtPrintDate.Font = new Font("Arial", 6F);
                txtPrintDate.ForeColor = SystemColors.ControlText;
                txtPrintDate.Location = new Point(50, 1);
                txtPrintDate.Name = "txtPrintDate";
                txtPrintDate.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
                txtPrintDate.Size = new Size(650, 25);
                txtPrintDate.StyleName = "xrControlStyle1";
                txtPrintDate.StylePriority.UseFont = false;
                txtPrintDate.StylePriority.UseForeColor = false;
                txtPrintDate.StylePriority.UseTextAlignment = false;
                txtPrintDate.Text = "txtPrintDate";
                txtPrintDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
                txtPrintDate.Text = string.Empty;

                bool devMode = false;
                // The footer text is suppressed when a current-user registry value "DebugAttivo"
                // equals "1".
                devMode = (WKRegistry.GetKeyValue("HKEY_CURRENT_USER\\SOFTWARE\\PelsaFen\\Notaro98", "DebugAttivo") == "1") ? true : false;
                if (!string.IsNullOrEmpty(m_FileNameSuc) && !devMode)
                {
                    // Both sides are lowercased and stripped of trailing backslashes, so a source
                    // file whose folder contains the temp folder path gets no footer text.
                    string Path_Temp = System.IO.Path.GetTempPath().TrimEnd('\\').ToLower();
                    if(!(Path.GetDirectoryName(m_FileNameSuc).TrimEnd('\\').ToLower().Contains(Path_Temp)))
                    { 
                    // Last-write time is formatted with the current culture's default date and
                    // time pattern.
                    string FileDate = File.GetLastWriteTime(m_FileNameSuc).ToString();
                    txtPrintDate.Text = string.Format("Stampa dal file {0} del {1}.", m_FileNameSuc, FileDate);
                    WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports","Dati file di stampa: " + txtPrintDate.Text);
                    }
                }
                #endregion

                #region Stampa Codice Fiscale
                // Keeps the label's font family and size and only swaps the style for
                // FontStyleReport.
                txtCodiceFiscaleDeCuius.Font = new Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleReport);
                Utils.LabelSpaced(this.Bands, BandKind.ReportHeader, txtCodiceFiscaleDeCuius, "CodFisHead", 21);
                #endregion
                
                #region Pagebreaks Pagina 1
                // The break ends the header page, which is recorded as image 1.
                ListSubRep = AddPagebreak(ListSubRep);
                m_wmarkspages.Add(1);              
                #endregion
            }
            else
            {
                ((ReportHeaderBand)this.Bands[BandKind.ReportHeader]).Controls.RemoveAt(0);
            }
            #endregion

            #region datiGenerali
            // General data is added before its break; every later section adds its break first and
            // then its content.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 1)
            {
                SRDatiGenerali rep2 = new SRDatiGenerali();
                rep2.FontStyleText = FontStyleReport;
                rep2.SetFields(this.fornitura);
                ListSubRep.Add(rep2);
                ListSubRep = AddPagebreak(ListSubRep);
                m_wmarkspages.Add(2);

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto Quadro Dati Generale.");
            }
            #endregion

            #region QuadroEA - Eredi
            // For each group nQuad, sheet 0 starts a new page with image 3, and sheets 1 onward
            // follow on the same flow with their page header hidden. For example, groups of 2 and
            // 1 sheets give two breaks and three subreports.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 2)
            {
                if (fornitura.Dichiarazione.QuadroEASpecified)
                {
                    for (int nQuad = 0; nQuad < fornitura.Dichiarazione.QuadroEA.Length; nQuad++)
                    {
                        for (int nFoglio = 0; nFoglio < m_fornitura.Dichiarazione.QuadroEA[nQuad].Length; nFoglio++)
                        {
                            SRQuadroEA rep3 = new SRQuadroEA();
                            rep3.FontStyleText = FontStyleReport;
                            rep3.SetFields(this.fornitura,nQuad, nFoglio);

                            if (nFoglio > 0)
                            {
                                rep3.Bands[BandKind.PageHeader].Visible = false;
                            }
                            else
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(3);
                            }
                            ListSubRep.Add(rep3);
                        }
                    }
                }
                else
                {
                    // Preview of an unspecified section still shows one sheet built from group 0,
                    // sheet 0, so the empty form can be seen.
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroEA rep3 = new SRQuadroEA();
                        rep3.FontStyleText = FontStyleReport;
                        rep3.SetFields(this.fornitura,0, 0);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(3);                        
                        ListSubRep.Add(rep3);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEA - Eredi.");
            }
            #endregion

            #region QuadroEB - Terreni
            // Same group and sheet pattern as the previous section, with image 4.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 3)
            {
                if (fornitura.Dichiarazione.QuadroEBSpecified)
                {
                    for (int nQuad = 0; nQuad < fornitura.Dichiarazione.QuadroEB.Length; nQuad++)
                    {
                        for (int nFoglio = 0; nFoglio < fornitura.Dichiarazione.QuadroEB[nQuad].Length; nFoglio++)
                        {
                            SRQuadroEB rep = new SRQuadroEB();
                            rep.FontStyleText = FontStyleReport;
                            rep.SetFields(this.fornitura, nQuad, nFoglio);
                            if (nFoglio > 0)
                            {
                                rep.Bands[BandKind.PageHeader].Visible = false;
                            }
                            else
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(4);
                            }                            
                            ListSubRep.Add(rep);
                        }
                    }
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroEB rep = new SRQuadroEB();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(this.fornitura,0, 0);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(4);
                        ListSubRep.Add(rep);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEB - Terreni.");
            }
            #endregion

            #region QuadroEC - Fabbricati
            // Same group and sheet pattern, with image 5.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 4)
            {
                if (fornitura.Dichiarazione.QuadroECSpecified)
                {
                    for (int nQuad = 0; nQuad < fornitura.Dichiarazione.QuadroEC.Length; nQuad++)
                    {
                        for (int nFoglio = 0; nFoglio < fornitura.Dichiarazione.QuadroEC[nQuad].Length; nFoglio++)
                        {
                            SRQuadroEC rep = new SRQuadroEC();
                            rep.FontStyleText = FontStyleReport;
                            rep.SetFields(this.fornitura, nQuad, nFoglio);
                            if (nFoglio > 0)
                            {
                                rep.Bands[BandKind.PageHeader].Visible = false;
                            }
                            else
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(5);
                            }
                            
                            ListSubRep.Add(rep);
                        }
                    }
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroEC rep = new SRQuadroEC();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(this.fornitura,0, 0);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(5);
                        ListSubRep.Add(rep);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEC - Fabbricati.");
            }
            #endregion

            #region QuadroED - Passività
            // Same group and sheet pattern, with image 6.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 5)
            {
                if (fornitura.Dichiarazione.QuadroEDSpecified)
                {
                    for (int nQuad = 0; nQuad < fornitura.Dichiarazione.QuadroED.Length; nQuad++)
                    {
                        for (int nFoglio = 0; nFoglio < fornitura.Dichiarazione.QuadroED[nQuad].Length; nFoglio++)
                        {
                            SRQuadroED rep = new SRQuadroED();
                            rep.FontStyleText = FontStyleReport;
                            rep.SetFields(this.fornitura, nQuad, nFoglio);
                            if (nFoglio > 0)
                            {
                                rep.Bands[BandKind.PageHeader].Visible = false;
                            }
                            else
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(6);
                            }
                            ListSubRep.Add(rep);
                        }
                    }
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroED rep = new SRQuadroED();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(this.fornitura,0, 0);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(6);
                        ListSubRep.Add(rep);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroED - Passività");
            }
            #endregion

            #region QuadroEEEFEG - Imposte/Allegati
            // One combined subreport covers three sections and is added once if any of the three
            // is specified. Preview values 6, 7 and 8 all land here, with image 7.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 6 || m_PaginaAnteprima == 7 || m_PaginaAnteprima == 8)
            {
                if (fornitura.Dichiarazione.QuadroEESpecified || fornitura.Dichiarazione.QuadroEFSpecified || fornitura.Dichiarazione.QuadroEGSpecified)
                {
                    SRQuadroEE_EF_EG rep3 = new SRQuadroEE_EF_EG();
                    rep3.FontStyleText = FontStyleReport;
                    rep3.SetFields(this.fornitura);

                    ListSubRep = AddPagebreak(ListSubRep);
                    m_wmarkspages.Add(7);
                    ListSubRep.Add(rep3);
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroEE_EF_EG rep3 = new SRQuadroEE_EF_EG();
                        rep3.FontStyleText = FontStyleReport;
                        rep3.SetFields(this.fornitura);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(7);
                        ListSubRep.Add(rep3);
                        #endregion                        
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEE_EF_EG - Imposte/Allegati");
            }
            #endregion

            #region QuadroEH - Partecipazioni
            // Unlike the other sections, this one has no preview fallback: with its data
            // unspecified nothing is added, even when preview value 9 is selected.
            if (fornitura.Dichiarazione.QuadroEHSpecified)
            {
                if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 9)
                {
                    try
                    {
                        #region 1
                        // Each of the four page types runs from index -1 up to Count-1, so it
                        // makes Count+1 calls, e.g. -1, 0 and 1 for two modules. Only calls where
                        // SetFields returns true get a page break, an image number (8 to 11) and a
                        // subreport.
                        for (int i = -1; i < fornitura.Dichiarazione.QuadroEH.Modulo.Count; i++)
                        {
                            SRQuadroEH_a rep = new SRQuadroEH_a();
                            rep.FontStyleText = FontStyleReport;
                            if (rep.SetFields(this.fornitura, i))
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(8);
                                ListSubRep.Add(rep);
                            }
                        }
                        #endregion

                        #region 2
                        for (int i = -1; i < fornitura.Dichiarazione.QuadroEH.Modulo.Count; i++)
                        {
                            SRQuadroEH_b rep = new SRQuadroEH_b();
                            rep.FontStyleText = FontStyleReport;
                            if ( rep.SetFields(this.fornitura, i))
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(9);
                                ListSubRep.Add(rep);
                            }
                        }
                        #endregion

                        #region 3
                        for (int i = -1; i < fornitura.Dichiarazione.QuadroEH.Modulo.Count; i++)
                        {
                            SRQuadroEH_c rep = new SRQuadroEH_c();
                            rep.FontStyleText = FontStyleReport;
                            if ( rep.SetFields(this.fornitura, i))
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(10);
                                ListSubRep.Add(rep);
                            }
                        }
                        #endregion

                        #region 4
                        for (int i = -1; i < fornitura.Dichiarazione.QuadroEH.Modulo.Count; i++)
                        {
                            SRQuadroEH_d rep = new SRQuadroEH_d();
                            rep.FontStyleText = FontStyleReport;
                            if ( rep.SetFields(this.fornitura, i))
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(11);
                                ListSubRep.Add(rep);
                            }
                        }
                        #endregion

                        WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEH.");
                    }
                    catch(Exception ex)
                        {
                            WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports",
                                "Errore Compilazione Quadro EH " + ex.Message);
                        }
                }
            }
            #endregion

            #region QuadroEI - Note Voltura
            // One page per note, each with its own break and image 12; there are no continuation
            // sheets here.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 10)
            {
                if (fornitura.Dichiarazione.QuadroEISpecified)
                {
                    for (int nNote = 0; nNote < fornitura.Dichiarazione.QuadroEI.Count; nNote++)
                    {
                        SRQuadroEI rep = new SRQuadroEI();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(fornitura, nNote);

                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(12);
                        ListSubRep.Add(rep);
                    }
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroEI rep = new SRQuadroEI();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(this.fornitura, 0);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(12);
                        ListSubRep.Add(rep);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEI - Note voltura.");
            }
            #endregion

            #region QuadroEL - Terreni Tavolari
            // Same group and sheet pattern as the earlier sections, with image 13.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 11)
            {
                if (fornitura.Dichiarazione.QuadroELSpecified)
                {
                    for (int nQuad = 0; nQuad < fornitura.Dichiarazione.QuadroEL.Length; nQuad++)
                    {
                        for (int nFoglio = 0; nFoglio < fornitura.Dichiarazione.QuadroEL[nQuad].Length; nFoglio++)
                        {
                            SRQuadroEL rep = new SRQuadroEL();
                            rep.FontStyleText = FontStyleReport;
                            rep.SetFields(fornitura, nQuad, nFoglio);
                            if (nFoglio > 0)
                            {
                                rep.Bands[BandKind.PageHeader].Visible = false;
                            }
                            else
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(13);
                            }
                            ListSubRep.Add(rep);
                        }
                    }
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroEL rep = new SRQuadroEL();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(fornitura,0, 0);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(13);
                        ListSubRep.Add(rep);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEL - Terreni Tavolare");
            }
            #endregion

            #region QuadroEM - Fabbricati
            // One page per entry, each with image 14; the language is passed on to the subreport
            // as well.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 12)
            {
                if (fornitura.Dichiarazione.QuadroEMSpecified)
                {
                    for (int nQuad = 0; nQuad < fornitura.Dichiarazione.QuadroEM.Count; nQuad++)
                    {
                        SRQuadroEM rep = new SRQuadroEM();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(fornitura, nQuad, m_LinguaModelloStampa);

                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(14);

                        ListSubRep.Add(rep);
                    }
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroEM rep = new SRQuadroEM();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(fornitura,0, m_LinguaModelloStampa);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(14);
                        ListSubRep.Add(rep);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEM - Fabbricati Tavolare.");
            }
            #endregion

            #region QuadroEN - Aziende
            // Same group and sheet pattern, with image 15.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 13)
            {
                if (fornitura.Dichiarazione.QuadroENSpecified)
                {
                    for (int nQuad = 0; nQuad < fornitura.Dichiarazione.QuadroEN.Length; nQuad++)
                    {
                        for (int nFoglio = 0; nFoglio < fornitura.Dichiarazione.QuadroEN[nQuad].Length; nFoglio++)
                        {
                            SRQuadroEN rep = new SRQuadroEN();
                            rep.FontStyleText = FontStyleReport;
                            rep.SetFields(this.fornitura, nQuad, nFoglio);
                            if (nFoglio > 0)
                            {
                                rep.Bands[BandKind.PageHeader].Visible = false;
                            }
                            else
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(15);
                            }

                            ListSubRep.Add(rep);
                        }
                    }
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroEN rep = new SRQuadroEN();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(fornitura, 0, 0);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(15);
                        ListSubRep.Add(rep);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEN - Aziende.");
            }
            #endregion

            #region QuadroEO - Azioni e Titoli
            // Same group and sheet pattern, with image 16.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 14)
            {
                if (fornitura.Dichiarazione.QuadroEOSpecified)
                {
                    for (int nQuad = 0; nQuad < fornitura.Dichiarazione.QuadroEO.Length; nQuad++)
                    {
                        for (int nFoglio = 0; nFoglio < fornitura.Dichiarazione.QuadroEO[nQuad].Length; nFoglio++)
                        {
                            SRQuadroEO rep = new SRQuadroEO();
                            rep.FontStyleText = FontStyleReport;
                            rep.SetFields(this.fornitura, nQuad, nFoglio);
                            if (nFoglio > 0)
                            {
                                rep.Bands[BandKind.PageHeader].Visible = false;
                            }
                            else
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(16);
                            }

                            ListSubRep.Add(rep);
                        }
                    }
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroEO rep = new SRQuadroEO();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(this.fornitura, 0, 0);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(16);
                        ListSubRep.Add(rep);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEO - Azioni, Titoli.");
            }
            #endregion

            #region QuadroEP - Navi EP  e EQ  quadri non presenti !
            // Two related sections are walked together up to the larger of their lengths, counting
            // only the specified ones. With 2 entries in one and 3 in the other the loop runs 3
            // times. Every page here uses image 17.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 15 || m_PaginaAnteprima == 16)
            {
                Int32 nLoopCount = 0;
                if (fornitura.Dichiarazione.QuadroEPSpecified) nLoopCount = fornitura.Dichiarazione.QuadroEP.Count;
                if (fornitura.Dichiarazione.QuadroEQSpecified) nLoopCount = fornitura.Dichiarazione.QuadroEQ.Length > nLoopCount ? fornitura.Dichiarazione.QuadroEQ.Length : nLoopCount;


                // Quadri EP se presenti
                for (int nQuad = 0; nQuad < nLoopCount; nQuad++)
                {
                    // Tracks whether this index already opened a page. When it has, the sheets of
                    // the second section below continue on that page with their headers hidden
                    // instead of breaking.
                    bool bQuadroPrecStampato = false;
                    if (fornitura.Dichiarazione.QuadroEPSpecified && (nQuad < fornitura.Dichiarazione.QuadroEP.Count && fornitura.Dichiarazione.QuadroEP[nQuad] != null))
                    {
                        // Stampa Quadro EP
                        SRQuadroEP rep = new SRQuadroEP();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(fornitura, nQuad);

                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(17);
                        ListSubRep.Add(rep);
                        bQuadroPrecStampato = true;
                    }

                    if (fornitura.Dichiarazione.QuadroEQSpecified && (nQuad < fornitura.Dichiarazione.QuadroEQ.Length && fornitura.Dichiarazione.QuadroEQ[nQuad] != null))
                    {
                        #region Intestazione Quadro Ep da creare
                        // When the first section is not specified at all, a header page is built
                        // from a fresh Fornitura that carries only the deceased's tax code, so the
                        // sheets below still have a heading page.
                        if (!fornitura.Dichiarazione.QuadroEPSpecified && !bQuadroPrecStampato)
                        {
                            SRQuadroEP rep = new SRQuadroEP();
                            rep.FontStyleText = FontStyleReport;
                            Fornitura newFornitura = new Fornitura();

                            newFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto = fornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;

                            rep.SetFields(newFornitura, 0);

                            ListSubRep = AddPagebreak(ListSubRep);
                            m_wmarkspages.Add(17);
                            ListSubRep.Add(rep);
                            bQuadroPrecStampato = true;
                        }

                        #endregion

                        // Stampa Quadro EQ Fogli
                        for (int nFoglio = 0; nFoglio < fornitura.Dichiarazione.QuadroEQ[nQuad].Length; nFoglio++)
                        {
                            SRQuadroEQ rep = new SRQuadroEQ();
                            rep.FontStyleText = FontStyleReport;
                            rep.SetFields(fornitura, nQuad, nFoglio);
                            // If the first section is specified but its entry at this index is
                            // null, no header page exists. Each sheet then gets its own break and
                            // image entry and keeps its page header.
                            if (bQuadroPrecStampato)
                            {
                                rep.Bands[BandKind.PageHeader].Visible = false;
                            }
                            else
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(17);
                            }

                            ListSubRep.Add(rep);
                        }
                    }
                }
                
                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroEQ - Navi.");
            }
            #endregion

            #region QuadroER
            // Same group and sheet pattern, with image 18.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 17)
            {
                if (fornitura.Dichiarazione.QuadroERSpecified)
                {
                    for (int nQuad = 0; nQuad < fornitura.Dichiarazione.QuadroER.Length; nQuad++)
                    {
                        for (int nFoglio = 0; nFoglio < fornitura.Dichiarazione.QuadroER[nQuad].Length; nFoglio++)
                        {

                            SRQuadroER rep = new SRQuadroER();
                            rep.FontStyleText = FontStyleReport;
                            rep.SetFields(this.fornitura, nQuad, nFoglio);
                            if (nFoglio > 0)
                            {
                                rep.Bands[BandKind.PageHeader].Visible = false;
                            }
                            else
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(18);
                            }

                            ListSubRep.Add(rep);
                        }
                    }
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroER rep = new SRQuadroER();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(this.fornitura, 0, 0);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(18);
                        ListSubRep.Add(rep);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroER - Rendite.");
            }
            #endregion

            #region QuadroES
            // Same group and sheet pattern, with image 19.
            if (m_PaginaAnteprima == 0 || m_PaginaAnteprima == 18)
            {
                if (fornitura.Dichiarazione.QuadroESSpecified)
                {
                    for (int nQuad = 0; nQuad < fornitura.Dichiarazione.QuadroES.Length; nQuad++)
                    {
                        for (int nFoglio = 0; nFoglio < fornitura.Dichiarazione.QuadroES[nQuad].Length; nFoglio++)
                        {
                            SRQuadroES rep = new SRQuadroES();
                            rep.FontStyleText = FontStyleReport;
                            rep.SetFields(this.fornitura, nQuad, nFoglio);
                            if (nFoglio > 0)
                            {
                                rep.Bands[BandKind.PageHeader].Visible = false;
                            }
                            else
                            {
                                ListSubRep = AddPagebreak(ListSubRep);
                                m_wmarkspages.Add(19);
                            }

                            ListSubRep.Add(rep);
                        }
                    }
                }
                else
                {
                    if (m_PaginaAnteprima > 0)
                    {
                        #region anteprimapagina
                        SRQuadroES rep = new SRQuadroES();
                        rep.FontStyleText = FontStyleReport;
                        rep.SetFields(this.fornitura, 0, 0);
                        ListSubRep = AddPagebreak(ListSubRep);
                        m_wmarkspages.Add(19);
                        ListSubRep.Add(rep);
                        #endregion
                    }
                }

                WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto QuadroES - Donazioni.");
            }
            #endregion

            // Moves the collected list into the report; when bNumPagine is true the list is built
            // and its image numbers recorded, but nothing is attached.
            if (!bNumPagine && ListSubRep != null)
            {
                #region Pagine vuote
                // The footer with txtPrintDate is only attached in a full print, and only to the
                // last subreport, which may be a page-break subreport.
                if (m_PaginaAnteprima == 0 && ListSubRep.Count > 0)
                {
                    PageFooterBand pageFooter = new PageFooterBand();
                    pageFooter.Height = 30;
                    pageFooter.Controls.Add(txtPrintDate);

                    WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Aggiunto PageFooter.");

                    ListSubRep[ListSubRep.Count - 1].Bands.Add(pageFooter);

                    WKLogService.WriteLog("GartaLix->ReportSuccessioni->SetSubReports", "Accodato PageFooter all'ultima banda: " + (ListSubRep.Count - 1).ToString());
                }
                #endregion

                foreach (XtraReport rep in ListSubRep)
                {
                    XRSubreport subReport = new XRSubreport();
                    subReport.ReportSource = rep;
                    // Every subreport gets the parent's DataSource; their fields come from
                    // SetFields, not from this binding.
                    subReport.ReportSource.DataSource = this.DataSource;
                    this.Bands[DevExpress.XtraReports.UI.BandKind.Detail].Controls.Add(subReport);
                    // Subreports are stacked top to bottom at the running offset m_location, so
                    // they print in list order.
                    subReport.Location = new Point(0, m_location);
                    m_location += subReport.Height;
                }
            }
        }

        /// <summary>
        /// Appends a minimal report whose only content is a page break at its top-left, and returns
        /// the same list after adding to it in place. A failure is logged and the list comes back
        /// unchanged, which would leave m_wmarkspages one entry ahead of the breaks.
        /// </summary>
        private List<XtraReport> AddPagebreak(List<XtraReport> pSubRepList)
        {
            try
            {
                XRPageBreak pageBreak = new XRPageBreak();
                XtraReport rep = new XtraReport();
                DetailBand db = new DetailBand();
                rep.Bands.Add(db);
                rep.Bands[BandKind.Detail].Controls.Add(pageBreak);
                pageBreak.Location = new Point(0, 0);
                pSubRepList.Add(rep);
                pageBreak = null;
                rep = null;
                db = null;
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("GartaLix->ReportSuccessioni->AddPagebreak", "Errore: " + ex.ToString());
            }
            return pSubRepList;
        }

        #endregion

        #region Component Designer generated code

        /// <summary>
        /// Designer layout: an empty detail band for the generated subreports and a 223-high header
        /// holding the tax-code label, at the same default position BeforePrint restores. It also
        /// subscribes the two print handlers, without which no subreports or watermarks are
        /// produced.
        /// </summary>
        private void InitializeComponent()
        {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            this.ReportHeader = new DevExpress.XtraReports.UI.ReportHeaderBand();
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Height = 0;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(379, 160);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(322, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseTextAlignment = false;
            this.txtCodiceFiscaleDeCuius.Text = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            // 
            // ReportHeader
            // 
            this.ReportHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtCodiceFiscaleDeCuius});
            this.ReportHeader.Height = 223;
            this.ReportHeader.Name = "ReportHeader";
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // ReportSuccessioni
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.ReportHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 48, 20, 20);
            this.ShowPreviewMarginLines = false;
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            this.AfterPrint += new System.EventHandler(this.ReportSuccessioni_AfterPrint);
            this.BeforePrint += new System.Drawing.Printing.PrintEventHandler(this.ReportSuccessioni_BeforePrint);
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();
        }
        
        #endregion

    }
}
