/*
 * Builds a print document in page batches on a background worker while the window shows progress,
 * then joins the batches into one PDF, opens it and deletes the batch files. Shown splits the page
 * count into full batches plus a remainder, sizes the progress bar to match and starts the worker.
 * The worker runs StampaReportSegmentato, which writes one file per batch, reports one step per
 * file, and merges only when at least one full batch exists. Closing the window requests
 * cancellation, and the worker's completion closes the window.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;

using System.Diagnostics;

using System.IO;

using iTextSharp.text;
using iTextSharp.text.pdf;




namespace GartaLix
{
    public partial class frmWait : Form
    {

        /// <summary>
        /// Batch file paths in page order. The list is static, so all instances share it;
        /// StampaReportSegmentato clears it at the start and EliminaFilesTemporanei walks it to
        /// delete the files.
        /// </summary>
        static List<string> FilesDaStampare = new List<string>();

        string m_sFileName;
        /// <summary>
        /// Pages per batch; it must be nonzero, because SetValoriPagineReport divides and takes the
        /// remainder by it.
        /// </summary>
        int m_Segmento;
        /// <summary>
        /// Starts at zero and rises once before the loop and once per written file, so the reported
        /// values run from 1 up to pBar.Maximum.
        /// </summary>
        int m_Avanzamento;
        string m_PathFilesStampa;
        int PagineEccesso;
        int NumeroCicli;
        int NumeroPagineReport;
        int m_LinguaModello;

        public frmWait(string sFileName, int Segmento, int NumeroPagine, string PathSalvataggioPdf, int pLinguaModello)
        {
            InitializeComponent();

            // Both flags are needed: ReportProgress throws without the first, and CancelAsync
            // throws without the second.
            this.bgw.WorkerReportsProgress = true;
            this.bgw.WorkerSupportsCancellation = true;

            m_sFileName = sFileName;
            m_Segmento = Segmento;
            NumeroPagineReport = NumeroPagine;
            m_PathFilesStampa = PathSalvataggioPdf;
            m_LinguaModello = pLinguaModello;
        }



        private void frmWait_Shown(object sender, EventArgs e)
        {

            // The batch counts must be set before SetProgressBar reads them and before the worker
            // starts using them.
            this.SetValoriPagineReport();

            this.SetProgressBar();

            this.bgw.RunWorkerAsync();
        }


        private void bgw_DoWork(object sender, DoWorkEventArgs e)
        {
            this.StampaReportSegmentato(e);
        }


        private void bgw_ProgressChanged(object sender, ProgressChangedEventArgs e)
        {
            // Runs on the UI thread. One report is made per step, so the value stays within the
            // range that SetProgressBar sets.
            this.pBar.Value = e.ProgressPercentage;
        }

        private void bgw_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            if (e.Error != null)
                MessageBox.Show(this, e.Error.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error);
            Close();
        }


        public void StampaReportSegmentato(DoWorkEventArgs e)
        {

            FilesDaStampare.Clear();
            m_Avanzamento = m_Avanzamento + 1;
            this.bgw.ReportProgress(m_Avanzamento);
            string OutFile = string.Empty;

            // Example: 25 pages in batches of 10 give NumeroCicli 2, writing Succ1-10.pdf and
            // Succ11-20.pdf; the remaining 5 pages go to Succ21-25.pdf below.
            for (int i = 1; i <= NumeroCicli; i++)
            {
                // Cancellation is checked only between batches, so a GeneraPdf call that is
                // already running finishes first.
                if (bgw.CancellationPending == true)
                {
                    e.Cancel = true;
                    break;
                }

                // Batch i covers pages i*m_Segmento-m_Segmento+1 through i*m_Segmento, and the
                // same range is written into the file name.
                string sFilePdf = m_PathFilesStampa + "\\" + "Succ" + ((i * m_Segmento) - m_Segmento + 1).ToString()
                    + "-" + (i * m_Segmento).ToString() + ".pdf";

                FilesDaStampare.Add(sFilePdf);

                WKSNDichiarazione miaDichiarazione = new WKSNDichiarazione();
                miaDichiarazione.LinguaModello = m_LinguaModello;

                miaDichiarazione.GeneraPdf(m_sFileName
                    , NumeroPagineReport
                    , ((i * m_Segmento) - m_Segmento + 1)
                    , (i * m_Segmento)
                    , sFilePdf);

                miaDichiarazione = null;

                m_Avanzamento = m_Avanzamento + 1;
                this.bgw.ReportProgress(m_Avanzamento);

                // Forces a full collection after each batch, once the generator reference has been
                // dropped.
                System.GC.Collect();

            }

            // The single & evaluates both operands; for bools it gives the same result as &&.
            if (PagineEccesso > 0 & (bgw.CancellationPending == false))
            {
                string sFilePdfEccesso = m_PathFilesStampa + "\\" + "Succ" + ((NumeroCicli * m_Segmento) + 1).ToString()
                   + "-" + ((NumeroCicli * m_Segmento) + PagineEccesso).ToString() + ".pdf";

                FilesDaStampare.Add(sFilePdfEccesso);

                // With no full batch this is the only file, and the window is hidden while it is
                // generated.
                if (NumeroCicli == 0)
                    this.Invoke((MethodInvoker)this.Hide);

                WKSNDichiarazione miaDichiarazione = new WKSNDichiarazione();
                miaDichiarazione.LinguaModello = m_LinguaModello;

                miaDichiarazione.GeneraPdf(m_sFileName
                    , NumeroPagineReport
                    , ((NumeroCicli * m_Segmento) + 1)
                    , ((NumeroCicli * m_Segmento) + PagineEccesso)
                    , sFilePdfEccesso);

                miaDichiarazione = null;

                m_Avanzamento = m_Avanzamento + 1;
                this.bgw.ReportProgress(m_Avanzamento);

                System.GC.Collect();
            }

            // Merging, opening and deletion happen only when at least one full batch exists; with
            // NumeroCicli 0 the excess file stays at its batch path.
            if (NumeroCicli > 0)
            {
                if (bgw.CancellationPending == false)
                {


                    OutFile = m_PathFilesStampa + "\\" + "StampaSuccessione.pdf";

                    if (File.Exists(OutFile))
                    {
                        File.Delete(OutFile);
                    }

                    MergeFilesPdf(FilesDaStampare, OutFile);
                    EliminaFilesTemporanei();

                    // Opens the merged PDF with the application associated with .pdf files.
                    Process.Start(OutFile);

                }
                else
                {
                    // On cancellation, the batch files written so far are removed and no merged
                    // file is produced.
                    EliminaFilesTemporanei();
                }

            }


        }
        
        private static void EliminaFilesTemporanei()
        {
            foreach (string file in FilesDaStampare)
            {
                if (File.Exists(file))
                {
                    File.Delete(file);
                }
            }
        }

        /// <summary>
        /// Appends every page of each input file, in list order, to OutFile through PdfCopy, which
        /// copies pages as they are. The nested using blocks dispose the copier, then the document,
        /// then the stream.
        /// </summary>
        private static void MergeFilesPdf(List<string> ElencoFiles, string OutFile)
        {

            using (FileStream stream = new FileStream(OutFile, FileMode.Create))
            {
                using (Document doc = new Document())
                {
                    using (PdfCopy pdf = new PdfCopy(doc, stream))
                    {
                        doc.Open();

                        PdfReader reader = null;
                        PdfImportedPage page = null;

                        //for each file to be merged
                        ElencoFiles.ForEach(delegate(String file)
                        {

                            //create a reader for a certain document
                            reader = new PdfReader(file);
                            // PdfReader numbers pages from 1, hence i + 1.
                            for (int i = 0; i < reader.NumberOfPages; i++)
                            {
                                page = pdf.GetImportedPage(reader, i + 1);
                                pdf.AddPage(page);
                            }
                            // Releases the reader from the copier before the reader is closed and
                            // the next file is opened.
                            pdf.FreeReader(reader);
                            reader.Close();
                        });

                    }
                }
            }
        }

        private void SetProgressBar()
        {
            // Maximum counts one step for the report before the loop, one per full batch and one
            // for a remainder: 25 pages in batches of 10 give a Maximum of 4.
            this.pBar.Minimum = 1;

            if (PagineEccesso > 0)
            {
                this.pBar.Maximum = NumeroCicli + 2;
            }
            else { this.pBar.Maximum = NumeroCicli + 1; }

            this.pBar.Step = 1;
        }


        private void SetValoriPagineReport()
        {
            // Integer division gives the number of full batches and the modulo gives the leftover
            // pages; for example, 25 and 10 give 2 and 5.
            NumeroCicli = (NumeroPagineReport / m_Segmento);
            PagineEccesso = NumeroPagineReport % m_Segmento;

        }

        private void frmWait_FormClosing(object sender, FormClosingEventArgs e)
        {
            // Only requests the stop; the worker loop sees it at the next batch boundary.
            bgw.CancelAsync();
        }

    }


}
