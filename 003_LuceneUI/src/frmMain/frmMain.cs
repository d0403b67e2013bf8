/*
 * Rebuilds full-text indexes from a list of configuration records and runs test searches against
 * the first one, all on the UI thread. Start and _Start first patch an XML configuration file and
 * drop three database triggers. They then run one IndexFiles indexer per record, sending its
 * progress and error events to the status bar and error list. Unless that indexer was stopped,
 * they call GestisciLista, execute three optional SQL script files and an sp_configure batch, hide
 * the form and set Inizia. The indexer field mobjIndexer is shared with the Stop button, and the
 * InfoIndice instance is shared with the search button.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Data;
using System.Drawing;
using System.IO;
using System.Text;
using System.Threading;
using System.Diagnostics;
using System.Drawing.Printing;

using WKSystem;
using WKSystem.WKServicesLibrary;
using WKSystem.WKData;
using WKSystem.WKDataApplicationDiagram;
using WKSystem.WKSearch;
using WKSystem.WKSearch.Index;
using WKSystem.WKSearch.Search;

using WKSN_Library;

using System.Xml;

namespace LuceneUI.frmMain
{
	/// <summary>
	/// Fixed-size dialog whose Start button drives the whole indexing sequence; the Search group is
	/// created hidden, and the only other visible work area is the error list.
	/// </summary>
	public class frmMain : System.Windows.Forms.Form
	{
        private const string APPTITLE = "Indexing/Search Engine";

        private System.Windows.Forms.Label lblTotalTime;
		private System.Windows.Forms.Button cmdStart;
		private System.Windows.Forms.GroupBox grpIndex;
        private System.Windows.Forms.GroupBox grpSearch;
        private System.Windows.Forms.Label lblSearchFor;
        private System.Windows.Forms.TextBox txtSearchFor;
        private System.Windows.Forms.Button cmdSearch;
        private System.Windows.Forms.StatusBar statAll;
		private System.Windows.Forms.Button cmdStop;
		private System.Windows.Forms.ListBox lstErrors;
		private System.Windows.Forms.FolderBrowserDialog fldbrwsdiag;
        private System.Windows.Forms.OpenFileDialog ofdFile;
        private System.Windows.Forms.ComboBox cbCriteri;
        private System.ComponentModel.IContainer components;
        private BindingSource wKSearchResultCollectionBindingSource;
        private TextBox txtResults;
        private Button btnattivaMonitor;
        private GroupBox grpErrors;
        /// <summary>
        /// Indexer for the record being processed. _Start replaces it for every record and sets it
        /// to null when finished; cmdStop_Click sets StopProcessing on whatever instance it holds
        /// at that moment.
        /// </summary>
        private IndexFiles mobjIndexer;
        private Thread ther;
        private Process proc;
        /// <summary>
        /// Opens a connection and, only if Connect succeeds, drops three triggers one statement at
        /// a time. Each drop has its own empty catch, so a trigger that is already gone does not
        /// stop the other two. The connection is closed only when it was opened, but it is disposed
        /// in every case.
        /// </summary>
        private void _EliminaTrigger()
        {
            WKConnection cnn = new WKConnection(eWKProduct.SuiteNotaro);
            bool connected = true;
            string strquery;
            try
            {
                cnn.Connect();
            }
            catch
            {
                // A failed connect is not reported; the flag alone skips all three drops.
                connected = false;
            }
            if (connected)
            {

                strquery = "DROP TRIGGER TestUpd";

                SqlServerStandIn.OleDbCommand cmd = new SqlServerStandIn.OleDbCommand(strquery, cnn.OleDbConnection);

                try
                {
                    cmd.ExecuteNonQuery();

                }
                catch
                { }



                cmd.Dispose();
                cmd = null;
                strquery = "DROP TRIGGER TestIns";

                cmd = new SqlServerStandIn.OleDbCommand(strquery, cnn.OleDbConnection);

                try
                {
                    cmd.ExecuteNonQuery();

                }
                catch
                { }



                cmd.Dispose();
                cmd = null;

                strquery = "DROP TRIGGER TestDel";

                cmd = new SqlServerStandIn.OleDbCommand(strquery, cnn.OleDbConnection);

                try
                {
                    cmd.ExecuteNonQuery();

                }
                catch
                { }



                cmd.Dispose();
                cmd = null;


                cnn.Close();

            }

            cnn.Dispose();
            cnn = null;

        }
        /// <summary>
        /// Set to true only as the last step of a _Start run that was not stopped; it stays false
        /// after a stopped run.
        /// </summary>
        public bool Inizia;
		public frmMain()
		{
			//
			// Required for Windows Form Designer support
			//
			InitializeComponent();

			// Start is active and Stop inactive until indexing begins; _Start and the click
			// handlers flip these two as a pair.
			cmdStart.Enabled = true;
			cmdStop.Enabled = false;
		}

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			base.Dispose( disposing );
		}

		#region Windows Form Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmMain));
            this.grpIndex = new System.Windows.Forms.GroupBox();
            this.btnattivaMonitor = new System.Windows.Forms.Button();
            this.cmdStop = new System.Windows.Forms.Button();
            this.cmdStart = new System.Windows.Forms.Button();
            this.lblTotalTime = new System.Windows.Forms.Label();
            this.lstErrors = new System.Windows.Forms.ListBox();
            this.grpSearch = new System.Windows.Forms.GroupBox();
            this.txtResults = new System.Windows.Forms.TextBox();
            this.cbCriteri = new System.Windows.Forms.ComboBox();
            this.txtSearchFor = new System.Windows.Forms.TextBox();
            this.lblSearchFor = new System.Windows.Forms.Label();
            this.cmdSearch = new System.Windows.Forms.Button();
            this.statAll = new System.Windows.Forms.StatusBar();
            this.grpErrors = new System.Windows.Forms.GroupBox();
            this.fldbrwsdiag = new System.Windows.Forms.FolderBrowserDialog();
            this.ofdFile = new System.Windows.Forms.OpenFileDialog();
            this.wKSearchResultCollectionBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.grpIndex.SuspendLayout();
            this.grpSearch.SuspendLayout();
            this.grpErrors.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.wKSearchResultCollectionBindingSource)).BeginInit();
            this.SuspendLayout();
            // 
            // grpIndex
            // 
            this.grpIndex.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.grpIndex.Controls.Add(this.btnattivaMonitor);
            this.grpIndex.Controls.Add(this.cmdStop);
            this.grpIndex.Controls.Add(this.cmdStart);
            this.grpIndex.Controls.Add(this.lblTotalTime);
            this.grpIndex.Location = new System.Drawing.Point(4, 5);
            this.grpIndex.Name = "grpIndex";
            this.grpIndex.Size = new System.Drawing.Size(927, 58);
            this.grpIndex.TabIndex = 0;
            this.grpIndex.TabStop = false;
            this.grpIndex.Text = "Operazioni";
            // 
            // btnattivaMonitor
            // 
            this.btnattivaMonitor.Location = new System.Drawing.Point(774, 20);
            this.btnattivaMonitor.Name = "btnattivaMonitor";
            this.btnattivaMonitor.Size = new System.Drawing.Size(138, 25);
            this.btnattivaMonitor.TabIndex = 6;
            this.btnattivaMonitor.Text = "Attiva monitor";
            this.btnattivaMonitor.Click += new System.EventHandler(this.btnattivaMonitor_Click);
            // 
            // cmdStop
            // 
            this.cmdStop.Enabled = false;
            this.cmdStop.Location = new System.Drawing.Point(154, 22);
            this.cmdStop.Name = "cmdStop";
            this.cmdStop.Size = new System.Drawing.Size(54, 25);
            this.cmdStop.TabIndex = 5;
            this.cmdStop.Text = "Stop";
            this.cmdStop.Click += new System.EventHandler(this.cmdStop_Click);
            // 
            // cmdStart
            // 
            this.cmdStart.Location = new System.Drawing.Point(10, 22);
            this.cmdStart.Name = "cmdStart";
            this.cmdStart.Size = new System.Drawing.Size(138, 25);
            this.cmdStart.TabIndex = 2;
            this.cmdStart.Text = "Crea Indice";
            this.cmdStart.Click += new System.EventHandler(this.cmdStart_Click);
            // 
            // lblTotalTime
            // 
            this.lblTotalTime.Location = new System.Drawing.Point(214, 20);
            this.lblTotalTime.Name = "lblTotalTime";
            this.lblTotalTime.Size = new System.Drawing.Size(554, 27);
            this.lblTotalTime.TabIndex = 4;
            this.lblTotalTime.Text = "Total Time...";
            // 
            // lstErrors
            // 
            this.lstErrors.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.lstErrors.ItemHeight = 18;
            this.lstErrors.Location = new System.Drawing.Point(10, 19);
            this.lstErrors.Name = "lstErrors";
            this.lstErrors.Size = new System.Drawing.Size(898, 94);
            this.lstErrors.TabIndex = 3;
            // 
            // grpSearch
            // 
            this.grpSearch.Controls.Add(this.txtResults);
            this.grpSearch.Controls.Add(this.cbCriteri);
            this.grpSearch.Controls.Add(this.txtSearchFor);
            this.grpSearch.Controls.Add(this.lblSearchFor);
            this.grpSearch.Controls.Add(this.cmdSearch);
            this.grpSearch.Location = new System.Drawing.Point(98, 180);
            this.grpSearch.Name = "grpSearch";
            this.grpSearch.Size = new System.Drawing.Size(586, 119);
            this.grpSearch.TabIndex = 1;
            this.grpSearch.TabStop = false;
            this.grpSearch.Text = "Search";
            this.grpSearch.Visible = false;
            // 
            // txtResults
            // 
            this.txtResults.Location = new System.Drawing.Point(12, 39);
            this.txtResults.Multiline = true;
            this.txtResults.Name = "txtResults";
            this.txtResults.Size = new System.Drawing.Size(656, 208);
            this.txtResults.TabIndex = 14;
            this.txtResults.Visible = false;
            // 
            // cbCriteri
            // 
            this.cbCriteri.FormattingEnabled = true;
            this.cbCriteri.Items.AddRange(new object[] {
            "Risultati che contengono tutte le parole",
            "Risultati che contengono l\'intera frase",
            "Risultati che contengono una qualsiasi delle parole",
            "Risultati che contengono nessuna delle parole",
            "Dalla data di ultimo accesso",
            "Fino alla data di ultimo accesso",
            "Nella data di ultimo accesso",
            "Dalla data di creazione",
            "Fino alla data di creazione",
            "Nella data di creazione",
            "Custom"});
            this.cbCriteri.Location = new System.Drawing.Point(386, 17);
            this.cbCriteri.Name = "cbCriteri";
            this.cbCriteri.Size = new System.Drawing.Size(214, 26);
            this.cbCriteri.TabIndex = 13;
            // 
            // txtSearchFor
            // 
            this.txtSearchFor.Location = new System.Drawing.Point(88, 17);
            this.txtSearchFor.Name = "txtSearchFor";
            this.txtSearchFor.Size = new System.Drawing.Size(292, 24);
            this.txtSearchFor.TabIndex = 4;
            this.txtSearchFor.Text = "C#";
            // 
            // lblSearchFor
            // 
            this.lblSearchFor.AutoSize = true;
            this.lblSearchFor.Location = new System.Drawing.Point(46, 19);
            this.lblSearchFor.Name = "lblSearchFor";
            this.lblSearchFor.Size = new System.Drawing.Size(59, 18);
            this.lblSearchFor.TabIndex = 1;
            this.lblSearchFor.Text = "Search:";
            // 
            // cmdSearch
            // 
            this.cmdSearch.Location = new System.Drawing.Point(606, 16);
            this.cmdSearch.Name = "cmdSearch";
            this.cmdSearch.Size = new System.Drawing.Size(62, 17);
            this.cmdSearch.TabIndex = 5;
            this.cmdSearch.Text = "Search";
            this.cmdSearch.Click += new System.EventHandler(this.cmdSearch_Click);
            // 
            // statAll
            // 
            this.statAll.Location = new System.Drawing.Point(0, 267);
            this.statAll.Name = "statAll";
            this.statAll.Size = new System.Drawing.Size(937, 19);
            this.statAll.SizingGrip = false;
            this.statAll.TabIndex = 2;
            // 
            // grpErrors
            // 
            this.grpErrors.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.grpErrors.Controls.Add(this.lstErrors);
            this.grpErrors.Location = new System.Drawing.Point(8, 111);
            this.grpErrors.Name = "grpErrors";
            this.grpErrors.Size = new System.Drawing.Size(923, 151);
            this.grpErrors.TabIndex = 3;
            this.grpErrors.TabStop = false;
            this.grpErrors.Text = "Errori";
            // 
            // wKSearchResultCollectionBindingSource
            // 
            this.wKSearchResultCollectionBindingSource.DataSource = typeof(WKSystem.WKDataApplicationDiagram.WKSearchResultCollection);
            // 
            // frmMain
            // 
            this.AutoScaleBaseSize = new System.Drawing.Size(7, 17);
            this.ClientSize = new System.Drawing.Size(937, 286);
            this.Controls.Add(this.grpErrors);
            this.Controls.Add(this.statAll);
            this.Controls.Add(this.grpSearch);
            this.Controls.Add(this.grpIndex);
            this.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.Name = "frmMain";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Indicizzatore Suite Notaro";
            this.Load += new System.EventHandler(this.frmMain_Load);
            this.grpIndex.ResumeLayout(false);
            this.grpSearch.ResumeLayout(false);
            this.grpSearch.PerformLayout();
            this.grpErrors.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.wKSearchResultCollectionBindingSource)).EndInit();
            this.ResumeLayout(false);

		}
		#endregion

		/// <summary>
		/// Index 1 is the exact-phrase entry, which MapperCriteria also uses as its fallback, so
		/// the default and unknown selections search the same way.
		/// </summary>
		private void frmMain_Load(object sender, System.EventArgs e)
		{
			lblTotalTime.Text = "";
			statAll.Text = "";
			cbCriteri.SelectedIndex = 1;
		}

        /// <summary>
        /// Public entry point that wraps _Start with begin and end log entries; cmdStart_Click
        /// calls it after the user confirms.
        /// </summary>
        public void Start()
        {
            WKLogService.WriteLog("LUCENEUI->Start() --> ", "INIZIO");
            _Start();
            WKLogService.WriteLog("LUCENEUI->Start() --> ", "FINE");
        
        }
        /// <summary>
        /// Ensures the XML file next to the executable has CustomSearchEngineString and
        /// CustomRetrieveSearchEngineString elements, each with a semicolon-separated value
        /// attribute. Existing elements are left as they are, so repeated runs add nothing. Returns
        /// false without writing when the file is missing; otherwise the file is saved, even if
        /// unchanged, and the result is true. _Start ignores the return value.
        /// </summary>
        private bool _InserisciTags()
        {
            bool bResult = true;

            string strConfig = Application.StartupPath + "\\" + "BusinessPortalConfig.xml";
            if (File.Exists(strConfig))
            {
                XmlDocument xmlDoc;
                XmlNode node;

                xmlDoc = new XmlDocument();
                xmlDoc.Load(strConfig);
                node = xmlDoc.SelectSingleNode(@"/WKExplorer/CustomSearchEngineString");

               

                if (node == null)
                {
                    // New elements are appended to whatever the root element is, at the end of its
                    // children.
                    node = xmlDoc.CreateNode(XmlNodeType.Element, @"CustomSearchEngineString", "");
                    
                    xmlDoc.DocumentElement.AppendChild(node);
                    XmlAttribute attr = xmlDoc.CreateAttribute("value");
                    attr.Value = @"WKNewSearchDocumentManager;WKSystem.WKSearch.Search.SearchFiles";
                    node.Attributes.Append(attr);
                }
                XmlNode node2 = xmlDoc.SelectSingleNode(@"/WKExplorer/CustomRetrieveSearchEngineString");


                if (node2 == null)
                {
                    node2 = xmlDoc.CreateNode(XmlNodeType.Element, @"CustomRetrieveSearchEngineString", "");

                    xmlDoc.DocumentElement.AppendChild(node2);
                    XmlAttribute attr = xmlDoc.CreateAttribute("value");
                    attr.Value = @"WKSN_Base;WKSN_Library.InfoIndice";
                    node2.Attributes.Append(attr);
                }
                // Saving writes the document back to the same path it was loaded from.
                xmlDoc.Save(strConfig);
                xmlDoc = null;

                return bResult;
            }
            else 
            {
                return false;
            
            }


        }

        /// <summary>
        /// Source of the configuration records; _Start and cmdSearch_Click each call getAllWKConfig
        /// on it, so each call reads the list afresh.
        /// </summary>
        InfoIndice info = new InfoIndice();
        /// <summary>
        /// Runs the full sequence in a fixed order: config tags, trigger drops, reading the
        /// records, clearing via CancellaTuttoFTI, then indexing each record. After the loop, and
        /// only if the last indexer was not stopped, it runs GestisciLista, the SQL scripts and the
        /// server options, then hides the form. Everything runs synchronously on the UI thread.
        /// </summary>
        private void _Start()
        {
            WKLogService.WriteLog("LuceneUI-> _Start ", "passo1");


            _InserisciTags();

            WKLogService.WriteLog("LuceneUI-> _Start ", "passo2");
       
             _EliminaTrigger();

             WKLogService.WriteLog("LuceneUI-> _Start ", "passo3");

             
             // Each record supplies the index folder (CartellaIndice) and the GUID handed to the
             // indexer as IdStudio.
             List<WKSearchConfig> col = info.getAllWKConfig();

             new GestioneFileToIndex().CancellaTuttoFTI();

            this.Cursor = Cursors.WaitCursor;
			cmdStart.Enabled = false;
			cmdStop.Enabled = true;
			grpSearch.Enabled = false;
            
			lstErrors.Items.Clear();
			lblTotalTime.Text = "";
			statAll.Text  = "Starting up...";
			statAll.Refresh();
            bool indicizzazioneFermata=false;
			
            // Records are processed in list order, and each gets its own indexer and its own
            // result line in lblTotalTime, which the next record overwrites.
            foreach (WKSearchConfig wk in col)
            {
                // The event handlers are attached before StartIndexing so that progress and errors
                // reach the form while indexing runs.
                mobjIndexer = new IndexFiles();



                try
                {
                    mobjIndexer.OnPercentCompleteChanged += new IndexFiles.OnPercentCompleteChangedHandler(this.IndexFiles_OnPercentCompleteChangedHandler);
                    mobjIndexer.OnErrorIndexing += new IndexFiles.OnErrorIndexingHandler(this.IndexFiles_OnErrorIndexingHandler);
                    mobjIndexer.IndexLocation = wk.CartellaIndice;
                    mobjIndexer.IdStudio = wk.GUID;

                    // Example: 120 indexed in 35 seconds with 3 skipped and 1 failed gives "120
                    // documenti indicizzati in 35 secondi. # doc. saltati: 3. # doc. con errori:
                    // 1.".
                    if (mobjIndexer.StartIndexing())
                    {
                        lblTotalTime.Text = mobjIndexer.NumDocsIndexed + " documenti indicizzati in " + mobjIndexer.TotalTime + " secondi. # doc. saltati: " + mobjIndexer.NumDocsSkipped + ". # doc. con errori: " + mobjIndexer.NumDocsErrored + ".";
                    }
                    else
                    {
                        // Rethrowing the indexer's Error text sends a false result down the same
                        // catch path as a real exception, so the failure is listed and the loop
                        // moves on to the next record.
                        throw (new Exception(mobjIndexer.Error));
                    }
                }
                catch (Exception exc)
                {
                    lstErrors.Items.Add("Exception: " + exc.Message);
                    lblTotalTime.Text = "An error interrupted processing...";
                }

                // This reset sits inside the loop, so the buttons and groups are restored after
                // every record, not only after the last.
                statAll.Text = "";
                cmdStart.Enabled = true;
                cmdStop.Enabled = false;
                grpSearch.Enabled = true;
                grpErrors.Enabled = true;

                this.Cursor = Cursors.Default;
            }

            // Only the indexer from the last record is checked. If the list was empty, mobjIndexer
            // is null and ?. yields null, so both comparisons are false: GestisciLista is skipped
            // but the run is not treated as stopped and goes on to the SQL step.
            indicizzazioneFermata =mobjIndexer?.StopProcessing == true;

            if (mobjIndexer?.StopProcessing == false)
            {
                mobjIndexer.GestisciLista();
            }
            // Cleared so that cmdStop_Click no longer reaches the finished indexer.
            mobjIndexer = null;
            if (indicizzazioneFermata)
            {
                return;
            }

            // A second, separate connection for the post-indexing SQL. If Connect fails, the SQL
            // is skipped silently, but the form is still hidden and Inizia is still set.
            WKConnection cnn = new WKConnection(eWKProduct.SuiteNotaro);
            bool connected = true;

            try
            {
                cnn.Connect();
            }
            catch
            {
                connected = false;
            }
            if (connected)
            {
                // Base folder used both to find the script files under Dati\Temp and to fill the
                // <LocPathMain> placeholder inside them.
                string LocPathMain = WKSN_Reg.sn_LocPathMain;

                string strquery = "";

                // Each of the three script files is optional and handled the same way: read as
                // ASCII, every <LocPathMain> replaced with the base folder (with base C:\Base the
                // placeholder becomes C:\Base), then executed with any error discarded.
                if (System.IO.File.Exists(LocPathMain + "\\Dati\\Temp" + "\\UPD_gdoDocumentHeader.txt"))
                {

                    System.IO.StreamReader objReader = new System.IO.StreamReader(LocPathMain + "\\Dati\\Temp" + "\\UPD_gdoDocumentHeader.txt", System.Text.Encoding.ASCII);
                    strquery = objReader.ReadToEnd();
                    objReader.Close();
                    objReader.Dispose();
                    objReader = null;
                    strquery = strquery.Replace("<LocPathMain>", LocPathMain);

                    SqlServerStandIn.OleDbCommand cmd = new SqlServerStandIn.OleDbCommand(strquery, cnn.OleDbConnection);

                    try
                    {
                        cmd.ExecuteNonQuery();

                    }
                    catch (Exception)
                    { }
                    cmd.Dispose();
                    cmd = null;
                }
                // Same read, substitute and execute steps as above, for the second script file.
                if (System.IO.File.Exists(LocPathMain + "\\Dati\\Temp" + "\\INS_gdoDocumentHeader.txt"))
                {

                    System.IO.StreamReader objReader = new System.IO.StreamReader(LocPathMain + "\\Dati\\Temp" + "\\INS_gdoDocumentHeader.txt", System.Text.Encoding.ASCII);
                    strquery = objReader.ReadToEnd();
                    objReader.Close();
                    objReader.Dispose();
                    objReader = null;
                    strquery = strquery.Replace("<LocPathMain>", LocPathMain);

                    SqlServerStandIn.OleDbCommand cmd = new SqlServerStandIn.OleDbCommand(strquery, cnn.OleDbConnection);

                    try
                    {
                        cmd.ExecuteNonQuery();

                    }
                    catch (Exception)
                    { }
                    cmd.Dispose();
                    cmd = null;
                }
                // Same steps again for the third script file; the three files run in this fixed
                // order.
                if (System.IO.File.Exists(LocPathMain + "\\Dati\\Temp" + "\\DEL_gdoDocumentHeader.txt"))
                {
                    System.IO.StreamReader objReader = new System.IO.StreamReader(LocPathMain + "\\Dati\\Temp" + "\\DEL_gdoDocumentHeader.txt", System.Text.Encoding.ASCII);
                    strquery = objReader.ReadToEnd();
                    objReader.Close();
                    objReader.Dispose();
                    objReader = null;
                    strquery = strquery.Replace("<LocPathMain>", LocPathMain);

                    SqlServerStandIn.OleDbCommand cmd = new SqlServerStandIn.OleDbCommand(strquery, cnn.OleDbConnection);

                    try
                    {
                        cmd.ExecuteNonQuery();

                    }
                    catch (Exception)
                    { }
                    cmd.Dispose();
                    cmd = null;
                }





                try
                {

                    // A single batch that switches to master and sets two server options through
                    // sp_configure, with a RECONFIGURE after each. A failure is only written to
                    // the log file and does not stop the run.
                    strquery = @"USE master " +

                     "EXEC sp_configure 'show advanced option', '1' " +

                     "RECONFIGURE " +

                     "EXEC sp_configure 'xp_cmdshell', 1 " +

                     "RECONFIGURE ";

                    
                    SqlServerStandIn.OleDbCommand cmd2 = new SqlServerStandIn.OleDbCommand(strquery, cnn.OleDbConnection);

                    try
                    {
                        cmd2.ExecuteNonQuery();

                    }
                    catch (Exception exc)
                    {

                        WKLogService.WriteLog(System.Windows.Forms.Application.StartupPath  + @"logIndex1.txt", "Indicizzazione", "XP_CMD FALLITO " + exc.Message , true);
                    }

                    cmd2.Dispose();
                    cmd2 = null;


                      
                }
                catch
                { }


                cnn.Close();
            }
            cnn.Dispose();
            cnn = null;


            // The form is hidden, not closed, before Inizia is set.
            this.Hide();

            Inizia = true;
        

		}

		/// <summary>
		/// Asks for confirmation, then runs the whole indexing sequence synchronously. The window
		/// stays responsive, and the Stop button can be clicked, only because the progress and
		/// error handlers call Application.DoEvents.
		/// </summary>
		private void cmdStart_Click(object sender, System.EventArgs e)
		{
			DialogResult dr;

			dr = MessageBox.Show(this, "L'operazione di indicizzazione potrebbe impiegare diverso tempo." + '\n' +
				"Continuare?", "Indicizzazione Suite Notaro", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk);
			if (dr == DialogResult.Yes)
			{
				cmdStart.Enabled = false;
				cmdStop.Enabled = true;
                btnattivaMonitor.Enabled = false;
                
                   
                    WKLogService.WriteLog("LUCENEUI->cmdStart_Click() --> ", "passo1");
                    // Returns only after _Start has finished or returned early because indexing
                    // was stopped.
                    Start();
                    WKLogService.WriteLog("LUCENEUI->cmdStart_Click() --> ", "passo2");
			}
		}

		/// <summary>
		/// Only sets the flag on the current indexer. The loop in _Start still creates a fresh
		/// indexer for each remaining record, and the flag that _Start reads after the loop is the
		/// last indexer's.
		/// </summary>
		private void cmdStop_Click(object sender, System.EventArgs e)
		{
			mobjIndexer.StopProcessing = true;
			cmdStop.Enabled = false;
			cmdStart.Enabled = true;
            btnattivaMonitor.Enabled = true;  
			
		}

		/// <summary>
		/// Example: intPC 45 with 300 documents gives "  45% fatto (300 documenti) - " followed by
		/// the message. Refresh forces the repaint and DoEvents pumps pending input, which is how
		/// Stop clicks get through during indexing.
		/// </summary>
		private void IndexFiles_OnPercentCompleteChangedHandler(object sender, System.EventArgs e, int intPC, long lngNumDocsIndexed, string strMessage)
		{
			statAll.Text = "  " + intPC.ToString() + "% fatto (" + lngNumDocsIndexed + " documenti) - " + strMessage;
			statAll.Refresh();
			Application.DoEvents();
		}

		/// <summary>
		/// Appends the indexer's message as is; DoEvents lets the list repaint while indexing
		/// continues.
		/// </summary>
		private void IndexFiles_OnErrorIndexingHandler(object sender, System.EventArgs e, string strError)
		{
			lstErrors.Items.Add(strError);
			Application.DoEvents();
		}
      
        /// <summary>
        /// Maps only the first four combo entries; indices 4 through 10 (the date and Custom
        /// entries) and -1 (nothing selected) all fall back to ExactPhrase.
        /// </summary>
        private enSearchCriteria MapperCriteria()
        {
            switch (cbCriteri.SelectedIndex)
            {
                case 0:
                    return enSearchCriteria.AllWords;



                case 1:
                    return enSearchCriteria.ExactPhrase;

                case 2:
                    return enSearchCriteria.AnyWord;

                case 3:
                    return enSearchCriteria.NoneOfWords;

                default:
                    return enSearchCriteria.ExactPhrase;
            }
        
        
        }
        /// <summary>
        /// Searches only the index of the first configuration record, using its folder and GUID. An
        /// empty phrase or a missing folder adds one message to the error list, and no search is
        /// run.
        /// </summary>
        private void cmdSearch_Click(object sender, System.EventArgs e)
        {
           

            List<WKSearchConfig> col = info.getAllWKConfig();

            this.Cursor = Cursors.WaitCursor;
            cmdStart.Enabled = false;
            cmdStop.Enabled = true;
            grpSearch.Enabled = false;
            grpErrors.Enabled = false;
            lstErrors.Items.Clear();
            txtResults.Visible = false;

            // The trimmed text is written back to the box, so the user sees exactly what was
            // searched.
            txtSearchFor.Text = txtSearchFor.Text.Trim();
            if (txtSearchFor.Text.Length == 0)
            {
                lstErrors.Items.Add("Missing search phrase.");
            }
            else if (System.IO.Directory.Exists(col[0].CartellaIndice)==false)
            {
                lstErrors.Items.Add("Index directory doesn't exist.");
            }
            else
            {
                SearchFiles search = new SearchFiles();

                try
                {
                    
                    WKSearchResultCollection coll = new WKSearchResultCollection();

                    // StartSearch fills the collection passed in; results are read from coll
                    // afterwards, not returned.
                    search.StartSearch(MapperCriteria(), txtSearchFor.Text, col[0].GUID, coll);
                     StringBuilder sb = new StringBuilder();
                        // Each hit becomes six labelled lines followed by a "---" separator line.
                        foreach (WKSearchResult wk in coll)
                        {
                            sb.AppendLine("Icon: " + wk.Icon);
                            sb.AppendLine("GUID: " + wk.GUID);
                            sb.AppendLine("Path: " + wk.Path);
                            sb.AppendLine("FullName: " + wk.FileFullName);
                            sb.AppendLine("Descrizione: " + wk.Code);
                            sb.AppendLine("ID: " + wk.IDInstance);
                            sb.AppendLine("---");
                        
                        }
                        txtResults.Text = sb.ToString();
                        txtResults.Visible = true;
                        
                    

                }
                catch (Exception exc)
                {
                    lstErrors.Items.Add("Exception: " + exc.Message);
                }
                finally
                {
                   search = null;

                }


            }

            // Runs on every path, including validation failures and exceptions, so the form is
            // always restored.
            statAll.Text = "";
            cmdStart.Enabled = true;
            cmdStop.Enabled = false;
            grpSearch.Enabled = true;
            grpErrors.Enabled = true;

            this.Cursor = Cursors.Default;
        }

        /// <summary>
        /// Parses with the current culture. A null argument makes ToString throw inside the try, so
        /// it returns false rather than failing.
        /// </summary>
        public static bool IsDate(Object dt)
        {
            try
            {
                DateTime.Parse(dt.ToString());
                return true;
            }
            catch
            {
                return false;
            }
        }

        /// <summary>
        /// Applies only when the grid's DataSource is a DataView; otherwise it returns, and finally
        /// still disposes the Graphics object. It builds one text column style per table column,
        /// named by position (0 Rank through 5 Score), and replaces any existing table styles.
        /// </summary>
        public void SizeColumnsToContent(System.Windows.Forms.DataGrid dataGrid)
        {

            Graphics g = dataGrid.CreateGraphics();

            DataGridTableStyle tablestyle = new DataGridTableStyle();

            try
            {


                if (!(dataGrid.DataSource is System.Data.DataView))
                {
                    return;
                }

                DataView dv = (DataView)dataGrid.DataSource;
                DataTable dt = dv.Table;
                int numrows = dt.Rows.Count;

                dataGrid.TableStyles.Clear();

                tablestyle.MappingName = dt.TableName;

                for (int ncol = 0; ncol < dt.Columns.Count; ncol++)
                {
                    DataColumn c = dt.Columns[ncol];
                    DataGridTextBoxColumn tbcolstyle = new DataGridTextBoxColumn();
                    tbcolstyle.MappingName = c.ColumnName;
                    switch (ncol)
                    {
                        case 0:
                            tbcolstyle.HeaderText = "Rank";
                            tbcolstyle.Alignment = HorizontalAlignment.Center;
                            break;
                        case 1:
                            tbcolstyle.HeaderText = "Path";
                            break;
                        case 2:
                            tbcolstyle.HeaderText = "Custom";
                            tbcolstyle.Alignment = HorizontalAlignment.Left;
                            break;
                        case 3:
                            tbcolstyle.HeaderText = "Last Modified";
                            tbcolstyle.Alignment = HorizontalAlignment.Center;
                            break;
                        case 4:
                            tbcolstyle.HeaderText = "Creazione";
                            tbcolstyle.Alignment = HorizontalAlignment.Center;
                            break;                        
                        case 5:
                            tbcolstyle.HeaderText = "Score";
                            tbcolstyle.Alignment = HorizontalAlignment.Center;
                            break;
                    }

                    //Found out wide column should be to accommodate header text
                    float maxwidth;
                    // Width starts at the header text width, so a column is never narrower than
                    // its caption.
                    maxwidth = g.MeasureString(tbcolstyle.HeaderText, dataGrid.Font).Width;

                    //Check each row and get the max width
                    for (int nrow = 0; nrow < numrows; nrow++)
                    {
                        DataRow dr = dt.Rows[nrow];
                        // DBNull values are not null, so they pass this check and are measured as
                        // empty text.
                        if (dr[c.ColumnName] != null)
                        {
                            float thiswidth;
                            thiswidth = g.MeasureString(dr.ItemArray[ncol].ToString(), dataGrid.Font).Width;
                            maxwidth = Math.Max(maxwidth, thiswidth);
                        }
                    }

                    //Update column width
                    tbcolstyle.Width = Convert.ToInt32(maxwidth + 4);
                    // Example: header 40.3 and widest cell 95.6 give Convert.ToInt32(99.6) = 100
                    // pixels.
                    tablestyle.GridColumnStyles.Add(tbcolstyle);

                }

                //Update the table
                dataGrid.TableStyles.Add(tablestyle);

            }
            catch (Exception ex)
            {
                // Any failure is shown to the user, and the grid keeps whatever styles it had
                // after the Clear.
                MessageBox.Show(ex.GetBaseException().ToString());
            }
            finally
            {
                g.Dispose();
            }

        }

        /// <summary>
        /// On OK, replaces mobjIndexer with a new IndexFiles that has no location, handlers or
        /// indexing started.
        /// </summary>
        private void button1_Click(object sender, System.EventArgs e)
        {
            if (this.ofdFile.ShowDialog() == DialogResult.OK)
            {
                string strFile = this.ofdFile.FileName;
                mobjIndexer = new IndexFiles();
                
                

                
            }
        }

        /// <summary>
        /// Same as button1_Click: the chosen file name is read, and mobjIndexer is replaced with a
        /// new, unconfigured indexer.
        /// </summary>
        private void button2_Click(object sender, System.EventArgs e)
        {
            if (this.ofdFile.ShowDialog() == DialogResult.OK)
            {
                string strFile = this.ofdFile.FileName;
                mobjIndexer = new IndexFiles();

            }
        }

        /// <summary>
        /// Same as button1_Click: mobjIndexer is replaced with a new, unconfigured indexer when a
        /// file is chosen.
        /// </summary>
        private void button3_Click(object sender, System.EventArgs e)
        {
            if (this.ofdFile.ShowDialog() == DialogResult.OK)
            {
                string strFile = this.ofdFile.FileName;
                mobjIndexer = new IndexFiles();

               
            }
        }

        private void dgResults_Navigate(object sender, NavigateEventArgs ne)
        {

        }

        private void dgResults_Sorted(object sender, EventArgs e)
        {

        }

        /// <summary>
        /// Creates the other form, calls its Start, and disposes it as soon as that call returns.
        /// </summary>
        private void btnattivaMonitor_Click(object sender, EventArgs e)
        {
            frmIndex frmInd = new frmIndex();
            frmInd.Start();

                 
            frmInd.Dispose();  
            frmInd = null;
        }
    }
}
