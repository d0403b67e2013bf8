/*
 * Rebuilds the yearly cost, revenue and pricing data and then regenerates the OLAP cube files, all
 * driven from a WinForms dialog. A run starts in btnAggiorna_Click, RigeneraSilent or
 * backgroundWorker1_DoWork and goes through _RigeneraRevenues. That method connects through
 * Initialize, clears the stored update date, lets CreaCosti rewrite cost rows per summary and
 * accounting site, asks COlapClass to rebuild revenues and OLAP tables, and ends with CreaCubi,
 * which runs one script per cube and copies the resulting files. The radio group decides the year:
 * index 0 is the previous year, anything else the current one. The work runs on the UI thread,
 * which Application.DoEvents and timerDoEvent keep repainting.
 */
namespace TorreTo
{
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Data;
    using System.Drawing;
    using System.Windows.Forms;
    using System.IO;
    using System.Xml;
    using System.ComponentModel;
    using System.Text;

    using WKSystem;
    using WKSystem.WKUI;
    using WKSystem.WKUI.WKControls;

    using WKSystem.WKData;

    using WKSystem.WKXML;
    using WKSystem.WKServicesLibrary;

    using SuiteNotaro.Olap;

    using DevComponents.DotNetBar;

    /// <summary>
    /// Classe che genera la form di analisi per le statistiche Notaro.
    /// </summary>
    public partial class frmCDGDBAnalisiCubi : WKFlatForm
    {
        /// <summary>
        /// Window class style bit ORed into CreateParams.ClassStyle below; as its name says, it
        /// removes the title-bar close button, so the dialog is closed through btnEsci or by code.
        /// </summary>
        private const int CP_NOCLOSE_BUTTON = 0x200;

        /// <summary>
        /// Overridden so that every window handle created for this form carries the no-close class
        /// style. The base parameters are fetched first, so all styles set by WKFlatForm are kept
        /// and only this bit is added.
        /// </summary>
        protected override CreateParams CreateParams
        {
            get
            {
                CreateParams myCp = base.CreateParams;
                // Bitwise OR keeps the existing class style bits, e.g. a base value of 0x8 becomes
                // 0x208.
                myCp.ClassStyle = myCp.ClassStyle | CP_NOCLOSE_BUTTON;
                return myCp;
            }
        }

        /// <summary>
        /// When set, backgroundWorker1_DoWork builds the cubes through CreaSoloCubi
        /// (COlapClass.CreateCubes) instead of the full _RigeneraRevenues pipeline.
        /// </summary>
        public bool SoloCubi;
        /// <summary>
        /// When set, _RigeneraRevenues returns right after CreaCosti, so only the cost summaries
        /// are rewritten and the OLAP tables and cube files stay as they were.
        /// </summary>
        public bool SoloRiepiloghi;

        /// <summary>
        /// Set to SQLServer by _ReadRegistryEntriesFile, together with the internal* values it
        /// reads from the registry.
        /// </summary>
        private eWKDataProvider internalProvider;
        /// <summary>
        /// Set to SQLServer by _ReadRegistryEntries, together with the CDG* values it reads from
        /// the registry.
        /// </summary>
        private eWKDataProvider CDGProvider;
 
        public frmCDGDBAnalisiCubi()
        {
            // Registers the button color scheme under the same name that InitializeComponent
            // assigns as CustomColorName to btnAggiorna and btnEsci, so it exists before the
            // designer code runs. It is built from white and the orange also used for label2 and
            // the form header.
            WKSystemUIInfo.CreateButtonTableSchemaOffice("ColoreBottoneAggiornamentoArchivi",
                                                               Color.White,
                                                               Color.FromArgb(255, 128, 0),
                                                               Color.White,
                                                               Color.FromArgb(255, 128, 0),
                                                               Color.White);
            // Creates the controls and wires the click, timer and worker handlers to the methods
            // below.
            InitializeComponent();
            // Starts enabled. The run methods disable it while they work, and btnEsci_Click treats
            // a disabled btnAggiorna as a run in progress.
            this.btnAggiorna.Enabled = true;
        }

        #region utility functions
        #region per inizializzare la form come la vecchia form di login
        /// <summary>
        /// Connection to the eWKProduct.suite_notaro_temporary database, opened by Initialize.
        /// PopolaDBIntermedio reuses its connection string for an OleDb connection. It is null when
        /// Initialize failed and after Dispose.
        /// </summary>
        private WKConnection Conn;
        /// <summary>
        /// Connection to the eWKProduct.suite_notaro database, opened by Initialize only after Conn
        /// has connected. It is used to delete and write the update-date configuration entry, and
        /// is null when Initialize failed and after Dispose.
        /// </summary>
        private WKConnection ManagedConnection;

        /// <summary>
        /// Unattended variant of btnAggiorna_Click: it runs the same regeneration, writes the
        /// update date and then closes the form itself. The configuration key always uses the
        /// current year, while _RigeneraRevenues still picks its year from rdButtons.SelectedIndex.
        /// The two agree only when index 1 is selected, which InitializeContent sets.
        /// </summary>
        public void RigeneraSilent()
        {

            // Items[1].Description contains the year text only after InitializeContent has run;
            // before that it holds the plain designer caption.
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->RigeneraSilent()", " Anno scelto per l'elaborazione: " + rdButtons.Properties.Items[1].Description);

            string ricalcola_anno = "";

            string data = "";
            // The timestamp is taken before the work starts, so the stored value marks when the
            // regeneration began, not when it ended.
            DateTime dataoraaggiornamento = System.DateTime.Now;

            // In the format, ':' is replaced by the culture's time separator, and Replace turns
            // every '.' back into ':'. For example, a time printed as 14.30 is stored as 14:30. A
            // '.' used as a date separator is replaced as well.
            data = dataoraaggiornamento.ToString("dd/MM/yyyy HH:mm").Replace(".", ":");

            // Always the current year, whatever the radio selection. With current year Y the key
            // becomes DATA_ABACO_ followed by Y.
            ricalcola_anno = System.DateTime.Now.Year.ToString();

            // The same text goes to the status label and to the marquee bar; _RigeneraRevenues
            // overwrites both as its phases change.
            label1.Text = marqueeProgressBarControl1.Text = "Creazione Costi Revenues e Pricing";
            // Both controls start hidden in InitializeComponent and are shown only for the
            // duration of the run.
            label1.Visible = marqueeProgressBarControl1.Visible = true;
            this.btnAggiorna.Enabled = false;
           
            // timerDoEvent is a WinForms timer, so its Tick fires only while messages are pumped.
            // The DoEvents calls inside the work let it repaint the form every 1500 ms during the
            // long synchronous run.
            timerDoEvent.Enabled = true;
            timerDoEvent.Start();

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->RigeneraSilent()", " INIZIO _RigeneraRevenues(): Creazione Costi Revenues e Pricing");

            // Runs synchronously on the UI thread and returns only after costs, revenues, OLAP
            // tables and cube files are rebuilt, or after the costs alone when SoloRiepiloghi is
            // set.
            _RigeneraRevenues();
            
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->RigeneraSilent()", " FINE _RigeneraRevenues(): Creazione Costi Revenues e Pricing");

            // The bar is hidden and the form repainted before the completion text appears in
            // label1, which stays visible.
            marqueeProgressBarControl1.Visible = false;
            this.Refresh();
            label1.Text = "Operazione completata!";

            // Stopped only after the work has returned, so ticks can happen during every DoEvents
            // call of the run.
            timerDoEvent.Stop();
            timerDoEvent.Enabled = false;

            // ManagedConnection is null when Initialize failed, so the date is written only when
            // the main database connection exists. _RigeneraRevenues deleted the same key at its
            // start, so when this write is skipped or fails, the key stays absent.
            if (ManagedConnection != null)
            {
                //aggiorno query di salvataggio della data/ora:
                try
                {
                    // The last argument is the configuration key and data is the stored value; a
                    // failure is only logged, and the form still closes.
                    WKSN_Library.WKSN_LibQuery.InsertInConfigurazione(ManagedConnection, 0, 0, 0, data, "DATA_ABACO_" + ricalcola_anno);
                }
                catch (Exception Ex)
                {
                    WKLogService.WriteLog("frmCDGDBAnalisiCubi-->RigeneraSilent()", "Errore di cancellazione della data di aggiornamento: " + Ex.Message.ToString());

                }
            }

            // Closing here ends the silent run; nothing reports success or failure back to the
            // caller.
            this.Close();
        }

        /// <summary>
        /// Opens the two connections in a fixed order: Conn first, and ManagedConnection only when
        /// Conn succeeded. Each failure shows an error box, disposes the failed connection and
        /// leaves its field null. The outcome goes into _Initailized. Callers check that flag, so
        /// they call Initialize again on their next run, showing the boxes again, until both
        /// connections succeed.
        /// </summary>
        private bool Initialize()
        {
            WKLogService.WriteLog("frmCDGDBAnalisiCubi", "Initialize INIZIO");

            // The initial true only lets the first block run; result is recomputed from the
            // Connect calls.
            bool result = true;

            //Apro la connessione per l'OLAP
            if (result)
            {
                result = false;
                // A Connect that returns false without throwing is handled like an exception, only
                // without the message box.
                Conn = new WKConnection(eWKProduct.suite_notaro_temporary);
                WKLogService.WriteLog("frmCDGDBAnalisiCubi", "Initialize - Conn = " + Conn.DataSource + " " + Conn.Server);
                try
                {
                    // The exception is caught so the form can show its own message and continue
                    // with result false.
                    result = Conn.Connect();
                }
                catch (Exception Ex)
                {
                    result = false;
                    MessageBox.Show(this, "Errore di accesso al database OLAP: " + Ex.Message.ToString(), m_Prodotto, MessageBoxButtons.OK, MessageBoxIcon.Error);
                }

                // When Conn fails, ManagedConnection is not attempted at all and keeps its current
                // value.
                if (!result)
                {
                    Conn.Dispose();
                    Conn = null;
                }
                else
                {
                    result = true;

                    if (result)
                    {
                        result = false;

                        // Opened only after Conn connected; its Connect result alone becomes the
                        // final value of result.
                        ManagedConnection = new WKConnection(eWKProduct.suite_notaro);
                        try
                        {
                            result = ManagedConnection.Connect();
                        }
                        catch (Exception Ex)
                        {
                            result = false;
                            MessageBox.Show(this, "Errore di accesso al database di Suite Notaro: " + Ex.Message.ToString(), m_Prodotto, MessageBoxButtons.OK, MessageBoxIcon.Error);
                        }

                        if (!result)
                        {
                            // Disposed and cleared so that later null checks on ManagedConnection
                            // skip the configuration writes.
                            ManagedConnection.Dispose();
                            ManagedConnection = null;
                        }
                    }
                }
            }

            // True only when both Connect calls returned true.
            _Initailized = result;

            WKLogService.WriteLog("frmCDGDBAnalisiCubi", "Initialize FINE");

            return result;
        }

        /// <summary>
        /// Writes the year into both radio captions and selects index 1, the current year. With
        /// current year Y the captions read STORICO (anno Y-1) and PROIEZIONE (anno corrente Y).
        /// The leading spaces pad the text away from the radio circle.
        /// </summary>
        public void InitializeContent()
        {
            rdButtons.Properties.Items[0].Description = ("   STORICO (anno " + (System.DateTime.Now.Year - 1).ToString() + ")");
            rdButtons.Properties.Items[1].Description = ("   PROIEZIONE (anno corrente " + System.DateTime.Now.Year.ToString() + ")");
            // Selecting index 1 makes every run default to the current year with a period ending
            // now.
            rdButtons.SelectedIndex = 1;
        }

        /// <summary>
        /// Set only by Initialize. It stays false until both connections have opened, and the run
        /// methods call Initialize again each time it is false.
        /// </summary>
        private bool _Initailized = false;

        /// <summary>
        /// Empties and disposes RegistryEntries; Dispose(bool) calls it before it clears the
        /// connections. Items are removed from the last index down, so RemoveAt never shifts an
        /// entry that has not been visited yet; with three entries, indexes 2, 1 and 0 are handled
        /// in turn. The field ends up null in every case, so a second call does nothing.
        /// </summary>
        private void _DestroyRegistryEntries()
        {
            //distrugge il contenuto del database
            if (RegistryEntries != null)
            {
                for (int i = RegistryEntries.Count - 1; i >= 0; i--)
                {
                    WKRegistryEntry entry = RegistryEntries[i];
                    // Removed from the collection before it is disposed, so the collection never
                    // holds a disposed entry.
                    RegistryEntries.RemoveAt(i);
                    entry.Dispose();
                    entry = null;
                }
                RegistryEntries.Dispose();
            }
            RegistryEntries = null;
        }

        /// <summary>
        /// Filled by _ReadRegistryEntriesFile from an XML file and torn down by
        /// _DestroyRegistryEntries; _ReadRegistryEntriesFile needs it to be non-null.
        /// </summary>
        private WKRegistryEntryCollection RegistryEntries;
        /// <summary>
        /// Reads the CDG_DATABASE, CDG_SERVER, PWD and WSID values of a fixed key under
        /// HKEY_LOCAL_MACHINE into a temporary entry and the CDG* fields. Any exception during the
        /// reads returns false without a message box, and values read before the failure stay in
        /// the fields.
        /// </summary>
        private bool _ReadRegistryEntries()
        {
            bool result = true;

            WKRegistryEntry entry = new WKRegistryEntry();
            entry.SubSQLKey = @"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\sWinLEG\SQL";

            try
            {
                entry.Provider = (int)eWKDataProvider.SQLServer;
                // The provider is fixed to SQL Server whatever the registry holds.
                CDGProvider = eWKDataProvider.SQLServer;
                // Each assignment chain writes the value both to the entry and to the matching
                // CDG* field, so the fields outlive the entry discarded below.
                CDGDataBase = entry.Database = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, entry.SubSQLKey, @"CDG_DATABASE");
                CDGServer = entry.Server = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, entry.SubSQLKey, @"CDG_SERVER");
                CDGPWD = entry.PWD = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, entry.SubSQLKey, @"PWD");
                CDGWSID = entry.WSID = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, entry.SubSQLKey, @"WSID");
            }
            catch
            {
                string msg = "Impossibile accedere alla chiave di registro " + entry.Name;
                result = false;
            }
            entry = null;
            
            return result;
        }

        /// <summary>
        /// Loads the entry list from TorreTo.xml in the application folder. If the list has an
        /// internalDataSource entry with a non-empty SubSQLKey, it reads the DATABASE, SERVER, PWD
        /// and WSID values of that key into the entry and the internal* fields. It returns false
        /// with a warning box when the entry is missing or a registry read throws.
        /// </summary>
        private bool _ReadRegistryEntriesFile()
        {
            bool result = true;

            // RegistryEntries must already exist when this runs, since the file is loaded into it.
            RegistryEntries.LoadFromFileXML(Application.StartupPath, "TorreTo.xml");

            // Message text built only on the missing-entry path and shown after the if/else.
            string errors = @"Non trovo ";
            bool mancanti = false;

            if (RegistryEntries.GetRegistryEntry(enRegistryEntryTags.internalDataSource) == null)
            {
                mancanti = true;
                errors += @"la key ManagedDataSource";
            }
            else
            {
                // The entry is looked up a second time here, now to be used.
                WKRegistryEntry entry1 = RegistryEntries.GetRegistryEntry(enRegistryEntryTags.internalDataSource);
                // An empty subkey means no registry reads: the internal* fields keep their
                // previous values, empty strings by default, and the result stays true.
                if (entry1.SubSQLKey != "")
                {
                    try
                    {
                        entry1.Provider = (int)eWKDataProvider.SQLServer;
                        internalProvider = eWKDataProvider.SQLServer;
                        internalDataBase = entry1.Database = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, entry1.SubSQLKey, @"DATABASE");
                        internalServer = entry1.Server = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, entry1.SubSQLKey, @"SERVER");
                        internalPWD = entry1.PWD = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, entry1.SubSQLKey, @"PWD");
                        internalWSID = entry1.WSID = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, entry1.SubSQLKey, @"WSID");
                    }
                    catch
                    {
                        string msg = "Impossibile accedere alla chiave di registro " + entry1.Name;
                        MessageBox.Show(this, msg, "Aggiornamento Archivi", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                        result = false;
                    }
                }
                entry1 = null;
            }
            if (mancanti)
            {
                // A missing entry is reported only here, after the lookup, with a single warning
                // box.
                MessageBox.Show(this, errors, "Aggiornamento Archivi", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                result = false;
            }

            return result;
        }

        /// <summary>
        /// Sets label1 to the orange of label2, shows the phase text and runs CreaCubi. CreaCubi
        /// replaces label1.Text at once, so the phase caption shows only until that first update.
        /// </summary>
        private void RigeneraCubi()
        {
            label1.ForeColor = label2.BackColor;

            label1.Text = "Fase 1/2: Creazione Cubi";
            marqueeProgressBarControl1.Text = "Creazione Cubi";

            CreaCubi();
        }

        /// <summary>
        /// Runs the stored procedure sp_PopolaDBIntermedio on the Conn database through a new OleDb
        /// connection built from Conn.ConnectionString. It returns true only when both connections
        /// exist and the call completes. Otherwise it returns false; any exception is shown in a
        /// message box and written to the console.
        /// </summary>
        private bool PopolaDBIntermedio()
        {
            bool result = false;

            if (ManagedConnection != null)
            {
                // OleDb binds '?' placeholders by position, so the parameters must be added in
                // this order: ManagedConnection's data source first, then CDGDataBase. The '@'
                // names play no part in binding.
                string strSql = "EXEC dbo.sp_PopolaDBIntermedio ?, ?";

                if (Conn != null)
                {
                    using (System.Data.OleDb.OleDbConnection oleConn = new System.Data.OleDb.OleDbConnection(Conn.ConnectionString))
                    {
                        System.Data.OleDb.OleDbCommand cmd = new System.Data.OleDb.OleDbCommand(strSql, oleConn);
                        // Null values are sent as empty strings rather than as database nulls.
                        cmd.Parameters.AddWithValue("@DataSource", ManagedConnection.DataSource ?? "");
                        cmd.Parameters.AddWithValue("@DataBase", CDGDataBase ?? "");
                        try
                        {
                            oleConn.Open();
                            cmd.Connection = oleConn;
                            // CommandTimeout is in seconds, so 10800 allows the procedure to run
                            // for three hours before the command gives up.
                            cmd.CommandTimeout = 10800;
                            cmd.ExecuteNonQuery();
                            // The using block also closes the connection when ExecuteNonQuery
                            // throws.
                            oleConn.Close();
                            result = true;
                        }
                        catch (Exception Ex)
                        {
                            MessageBox.Show(Ex.Message);
                            Console.WriteLine(Ex.Message);
                        }
                        cmd = null;
                    }
                }
            }

            return result;
        }

        #endregion
        #endregion

        /// <summary>
        /// Runs the whole regeneration synchronously from the button, then writes its start time to
        /// the configuration. Index 0 means the previous year (storico 'S'). Index 1, and any other
        /// value such as no selection, keeps 'C' and the current year. With current year Y and
        /// index 0, the key becomes DATA_ABACO_ followed by Y-1.
        /// </summary>
        private void btnAggiorna_Click(object sender, EventArgs e)
        {
            // Disabled first so that a second click cannot start another run while this one
            // blocks; btnEsci_Click uses this state to log close attempts during processing.
            this.btnAggiorna.Enabled = false;

            string storico = "C";
            if (rdButtons.SelectedIndex == 0)
            {
                
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->btnAggiorna_Click", " Anno scelto per l'elaborazione: " + rdButtons.Properties.Items[0].Description);
                // 'S' selects the previous year below; this must match the year that
                // _RigeneraRevenues derives from the same selection.
                storico = "S";
            }
            else if (rdButtons.SelectedIndex == 1)
            {
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->btnAggiorna_Click", " Anno scelto per l'elaborazione: " + rdButtons.Properties.Items[1].Description);
                storico = "C";
            } 
            
            string ricalcola_anno = "";
            string data = "";
            DateTime dataoraaggiornamento = System.DateTime.Now;

            // The same normalisation as in RigeneraSilent: the culture time separator comes back
            // as ':' through the '.' replacement.
            data = dataoraaggiornamento.ToString("dd/MM/yyyy HH:mm").Replace(".", ":");

            // The year computed here has to match the one _RigeneraRevenues computes, because that
            // method deletes the same DATA_ABACO_ key that this method writes back afterwards.
            if (storico == "S")
                ricalcola_anno = (System.DateTime.Now.Year - 1).ToString();
            else
                ricalcola_anno = System.DateTime.Now.Year.ToString();

            // Status texts for the first phase; _RigeneraRevenues and CreaCubi replace them as
            // they go.
            label1.Text = marqueeProgressBarControl1.Text = "Creazione Costi Revenues e Pricing";
            label1.Visible = marqueeProgressBarControl1.Visible = true;
            this.btnAggiorna.Enabled = false;
           
            timerDoEvent.Enabled = true;
            // The timer ticks only during the DoEvents calls made by the work, which keeps the
            // form repainting in between.
            timerDoEvent.Start();

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->btnAggiorna_Click", " INIZIO _RigeneraRevenues(): Creazione Costi Revenues e Pricing");

            WKLogService.WriteLog("frmCDGDBAnalisiCubi -->btnAggiorna_Click", " INIZIO _RigeneraRevenues(): Creazione Costi Revenues e Pricing");
            // Blocks the UI thread until everything, CreaCubi included, has finished.
            _RigeneraRevenues();
            
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->btnAggiorna_Click", " FINE _RigeneraRevenues(): Creazione Costi Revenues e Pricing");
            WKLogService.WriteLog("frmCDGDBAnalisiCubi -->btnAggiorna_Click", " FINE _RigeneraRevenues(): Creazione Costi Revenues e Pricing");

            marqueeProgressBarControl1.Visible = false;
            this.Refresh();
            // Set after Refresh, so the message appears with the next repaint.
            label1.Text = "Operazione completata!";

            WKLogService.WriteLog("frmCDGDBAnalisiCubi -->btnAggiorna_Click", " _RigeneraRevenues(): OPERAZIONE COMPLETATA!!");

            // Stopped after the work, so no tick fires once the run has ended.
            timerDoEvent.Stop();
            timerDoEvent.Enabled = false;

            // Skipped when ManagedConnection is null; the key deleted by _RigeneraRevenues then
            // stays absent.
            if (ManagedConnection != null)
            {
                //aggiorno query di salvataggio della data/ora:
                try
                {
                    // Stores the start time taken before the run under the year-specific key;
                    // unlike RigeneraSilent, the form stays open afterwards.
                    WKSN_Library.WKSN_LibQuery.InsertInConfigurazione(ManagedConnection, 0, 0, 0, data, "DATA_ABACO_" + ricalcola_anno);
                }
                catch (Exception Ex)
                {
                    WKLogService.WriteLog("frmCDGDBAnalisiCubi-->btnAggiorna_Click()", "Errore di cancellazione della data di aggiornamento: " + Ex.Message.ToString());

                }
            }
        }

        private void btnEsci_Click(object sender, EventArgs e)
        {
            // Closing is still allowed while btnAggiorna is disabled, that is during a run; the
            // attempt is only logged.
            if (!this.btnAggiorna.Enabled)
            {
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->btnEsci_Click()", "Tentativo di chiusura form durante l'elaborazione.");
            }

            // CancelAsync is requested only when backgroundWorker1 is busy. Any exception from it
            // or from stopping the timer is swallowed, so Close always runs.
            try
            {
                if (backgroundWorker1.IsBusy)
                    backgroundWorker1.CancelAsync();
                timerDoEvent.Stop();
            }
            catch
            { }

            this.Close();
        }

        #region execution functions
        /// <summary>
        /// Inserire i codici per attributi e misure.
        /// Controllare la corrispondenza delle configurazioni con le colonne della tabella CDG_OLAP nel file CDGOLAP.sql.
        /// </summary>
        public void CreaCubi()
        {
            // Backs up the current cubes, runs every .vbs script of the Script folder under
            // PathCDG one after another, and compares the new cubes with the backup through
            // Program.ConfrontaCubi. It then copies all .cub files to PathCubi. An exception stops
            // the remaining steps and is logged to both logs, and the method still finishes its UI
            // updates and closes the process object.
            label1.Text = "Creazione Cubi OLAP";
            this.Refresh();

            // DoEvents lets the label change paint, since this method runs on the UI thread.
            Application.DoEvents();

            // One Process instance is reused for every script: each pass sets StartInfo again and
            // waits for the exit before the next Start.
            System.Diagnostics.Process myProcess = new System.Diagnostics.Process();
            try
            {
                WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", "Copia backup Cubi OLAP");

                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCubi()", "INIZIO Copia backup Cubi OLAP");
                // The backup is taken before any script runs, so ConfrontaCubi can compare the new
                // cubes with it afterwards.
                Program.CreaCopiaBackup();
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCubi()", "FINE Copia backup Cubi OLAP");

                WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", "Creazione Cubi OLAP");
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi()", "Creazione Cubi OLAP");

                // A missing Script folder makes GetFiles throw; the outer catch then skips both
                // the comparison and the copy.
                DirectoryInfo myDir = new DirectoryInfo(PathCDG + "Script\\");
                // Scripts run in the order GetFiles returns them, which is not guaranteed to be
                // sorted; an empty folder goes straight to the comparison step.
                FileInfo[] myVbsFiles = myDir.GetFiles("*.vbs");
                foreach (FileInfo file in myVbsFiles)
                {
                    // Replace removes every '.vbs' in the name, so Ricavi.vbs is shown as Ricavi.
                    label1.Text = "Creazione Cubo OLAP: " + file.Name.Replace(".vbs", "");

                    WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", label1.Text);
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi()", label1.Text);

                    this.Refresh();
                    Application.DoEvents();

                    // On a 32-bit system, cscript found on the path runs the script; on a 64-bit
                    // one, the 32-bit wscript.exe from SysWOW64 runs it. Both get //B and
                    // //nologo, which run the script in batch mode without the banner.
                    bool is64bit = WKOperatingSystemInfo.Is64Bit();
                    //verifica se so 32 0 64 bit x eseguire il comando
                    if (is64bit == false)
                    {
                        myProcess.StartInfo.FileName = @"cscript";
                        // The script path is quoted so that folders containing spaces reach the
                        // host as a single argument.
                        myProcess.StartInfo.Arguments = "//B //nologo \"" + PathCDG + "Script\\" + file.Name + "\"";
                        myProcess.StartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden;
                        // UseShellExecute must be false for the host to start directly with
                        // CreateNoWindow honoured.
                        myProcess.StartInfo.UseShellExecute = false;
                        myProcess.StartInfo.CreateNoWindow = true;

                        WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI x86 --> ", myProcess.StartInfo.Arguments);
                        WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi() x86 --> ", myProcess.StartInfo.Arguments);

                        myProcess.Start();
                        // WaitForExit blocks the UI thread until the script ends, so the cubes are
                        // created one at a time.
                        myProcess.WaitForExit();
                    }
                    else
                    {
                        // SysWOW64 holds the 32-bit script hosts on 64-bit Windows, so the script
                        // runs as a 32-bit process.
                        myProcess.StartInfo.FileName = "C:\\WINDOWS\\SysWOW64\\wscript.exe";
                        myProcess.StartInfo.Arguments = "//B //nologo \"" + PathCDG + "Script\\" + file.Name + "\"";
                        myProcess.StartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden;
                        myProcess.StartInfo.UseShellExecute = false;
                        myProcess.StartInfo.CreateNoWindow = true;

                        WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI x64 --> ", myProcess.StartInfo.Arguments);
                        WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi() x64 --> ", myProcess.StartInfo.Arguments);

                        myProcess.Start();
                        myProcess.WaitForExit();
                    }

                    // Looks for @<name>.cub in the CDG\Cubi folder directly under sn_PathMain;
                    // Ricavi.vbs, for example, is checked as @Ricavi.cub. When the file is absent,
                    // only the CREATO log line is left out; no error is raised.
                    if (File.Exists(Path.Combine(WKSN_Library.WKSN_Reg.sn_PathMain, "CDG") + "\\Cubi\\@" + file.Name.Replace(".vbs", "") + ".cub"))
                    {
                        WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", label1.Text + " CREATO");
                        WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi", label1.Text + " CREATO");
                    }
                }

                WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", "INIZIO: Confronta nuovi Cubi OLAP con copia bkp");
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi()", "INIZIO: Confronta nuovi Cubi OLAP con copia bkp");
                // Runs after all scripts have finished and compares the new cubes with the backup
                // made at the start.
                Program.ConfrontaCubi();
                WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", "FINE: Confronta nuovi Cubi OLAP con copia bkp");
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi()", "FINE: Confronta nuovi Cubi OLAP con copia bkp");

                #region copia i cubi sulla cartella condivisa

                try
                {
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi()", "INIZIO - Copia da: " + Path.Combine(WKSN_Library.WKSN_Reg.sn_PathMain, "CDG") + "\\Cubi a: " + PathCubi);
                    // The source is the CDG\Cubi folder directly under sn_PathMain, while PathCubi
                    // lies under a subfolder of sn_PathMain, so the files move between two
                    // different folder trees.
                    string[] filesInUse = System.IO.Directory.GetFiles(Path.Combine(WKSN_Library.WKSN_Reg.sn_PathMain, "CDG") + "\\Cubi", "*.cub");
                    if (filesInUse != null && filesInUse.Length > 0)
                        foreach (string file in filesInUse)
                        {
                            try
                            {
                                FileInfo file_info = new FileInfo(file);
                                // The target folder is created on the first file if needed, with
                                // the same path expression as PathCubi.
                                if (!Directory.Exists(PathCubi))
                                    Directory.CreateDirectory(Path.Combine(WKSN_Library.WKSN_Reg.sn_PathMain + "\\Suite Notaro", "CDG") + "\\Cubi");
                                // Overwrite is true, so existing cubes in PathCubi are replaced; a
                                // failure on one file is logged and the loop goes on with the
                                // next.
                                File.Copy(file, PathCubi + "\\" + file_info.Name, true);
                            }
                            catch (Exception Ex)
                            {
                                WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", label1.Text + " errore foreach= " + Ex.Message);
                                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi()", label1.Text + " errore foreach= " + Ex.Message);
                            }
                        }
                }
                catch (Exception Ex)
                {
                    // Catches failures of the folder listing itself, e.g. a missing source Cubi
                    // folder; no file is copied then.
                    WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", label1.Text + " errore = " + Ex.Message);
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi", label1.Text + " errore = " + Ex.Message);
                }
                #endregion
            }
            catch (Exception Ex)
            {
                // Catches failures of the backup, the scripts or the comparison, logged with
                // whatever label1 showed at that moment.
                WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", label1.Text + " errore = " + Ex.Message);
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi", label1.Text + " errore = " + Ex.Message);

            }

            Application.DoEvents();
            this.Refresh();

            // Close releases the process resources; it runs after an exception as well, even when
            // no script was started.
            myProcess.Close();
            myProcess = null;
          
            label1.Text = "Creazione Cubi OLAP terminata";
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaCubi", label1.Text);

            // Repaints only the label and pumps messages once more, so the final text appears
            // before control returns.
            label1.Refresh();
            Application.DoEvents();
        }

        /// <summary>
        /// Reports a file as locked when opening it for append fails for any reason, including a
        /// missing folder or missing rights, so true does not always mean another process holds it.
        /// FileMode.Append creates a file that does not exist, so a missing file returns false and
        /// is left behind empty.
        /// </summary>
        private bool IsLocked(string MyFile)
        {
            try
            {
                Stream s = File.Open(MyFile, FileMode.Append);
                s.Close();
                return false;
            }
            catch
            { return true; }
        }

        #endregion


        #region BackGround Worker

        private void CreaSoloCubi()
        {
            // Connects if needed, although this method then opens its own pair of connections for
            // the work.
            if (!_Initailized)
                Initialize();

            // Uses the orange of label2 for the status text, as the other run methods do.
            label1.ForeColor = label2.BackColor;

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaSoloCubi()", "INIZIO CreaSoloCubi()");

            label1.Text = "Fase: Creazione Cubi";
            marqueeProgressBarControl1.Text = "Creazione Cubi";

            // Connect is not wrapped in a try, so a connection failure here aborts the whole
            // method.
            WKConnection oconn = new WKConnection(eWKProduct.suite_notaro);
            oconn.Connect();

            WKConnection oconnCdG = new WKConnection(eWKProduct.suite_notaro_temporary);
            oconnCdG.Connect();

            // The list from GetLista_Riferimenti is passed through CtrVisRiferimenti, and the
            // returned list replaces it.
            ArrayList aRif = WKSN_Library.WKSN_LibFunctions.GetLista_Riferimenti(oconn);
            aRif = WKSN_Library.WKSN_LibFunctions.CtrVisRiferimenti(oconn, aRif);

            // The progress event sends COlapClass messages to label1 through
            // olap_WorkingProgressEventHandler.
            COlapClass olap = new COlapClass(oconn, oconnCdG);
            olap.WorkingProgressEventHandler += new EventHandler(olap_WorkingProgressEventHandler);

            int anno = System.DateTime.Now.Year;

            // Index 0 moves to the previous year; any other selection keeps the current year.
            if (rdButtons.SelectedIndex == 0)
                anno--;

            int actualRif = 0;

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaSoloCubi()", "INIZIO CreaCosti()");
            // The last argument is true only for index 1, which makes CreaCosti end its period at
            // the current moment instead of on 31 December.
            CreaCosti(actualRif, actualRif, oconn, anno, rdButtons.SelectedIndex == 1);
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaSoloCubi()", "FINE CreaCosti()");

            // actualRif holds the last reference processed, so consecutive duplicates and a
            // leading ID 0 are skipped: IDs 0, 3, 3, 5, 3 lead to CreateCubes calls for 3, 5 and
            // 3.
            for (int r = 0; r < aRif.Count; r++)
            {
                WKSN_Library.WKSN_ItemCombo item = aRif[r] as WKSN_Library.WKSN_ItemCombo;
                if (item.ID != actualRif)
                {
                    actualRif = item.ID;

                    label1.Text = "Fase: Creazione Ricavi & Pricing";
                    marqueeProgressBarControl1.Text = "Creazione Ricavi & Pricing";

                    WKLogService.WriteLog("frmCDGDBAnalisiCubi->CreaSoloCubi()", "_INIZIO: riferimento = " + actualRif.ToString() + " - anno = " + anno.ToString());
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaSoloCubi()", "_INIZIO CreateCubes: riferimento = " + actualRif.ToString() + " - anno = " + anno.ToString());
                    // Builds the cubes of one reference for the chosen year.
                    olap.CreateCubes(actualRif, anno);
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaSoloCubi()", "_FINE CreateCubes");
                    WKLogService.WriteLog("frmCDGDBAnalisiCubi->CreaSoloCubi()", "_FINE");
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->CreaSoloCubi()", "_FINE ");
                }
            }

            // Both connections are closed and disposed once all references are done.
            oconn.Close();
            oconn.Dispose();
            oconn = null;

            oconnCdG.Close();
            oconnCdG.Dispose();
            oconnCdG = null;
        }

        /// <summary>
        /// Marshals itself back to the UI thread with a synchronous Invoke when called from the
        /// worker thread, so the body always runs on the UI thread while the worker thread waits
        /// for it. It then runs either the full pipeline or the cube-only path, runs CreaCubi,
        /// enables btnEsci and swaps the lock.dat marker for update.dat.
        /// </summary>
        private void backgroundWorker1_DoWork(object sender, DoWorkEventArgs e)
        {            
            // Invoke passes the same sender and arguments; the return keeps the worker-thread call
            // from running the body a second time.
            if (InvokeRequired) { Invoke(new DoWorkEventHandler(backgroundWorker1_DoWork), sender, e); return; }
            
            // SoloCubi false selects the full cost, revenue and OLAP pipeline; true selects the
            // cube-only path.
            if (!this.SoloCubi)
            {//azioni da eseguire se modulo totale attivo
                _RigeneraRevenues();
            }
            else
            {//solo per il modulo di cdg attivo!
                this.CreaSoloCubi();
            }

            WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", "INIZIO");

            // Runs the cube scripts and the copy after the chosen data step.
            CreaCubi();

            WKLogService.WriteLog("frmCDGDBAnalisiCubi->CREA CUBI", "FINE");


            // Enables btnEsci once all the work is done.
            btnEsci.Enabled = true;

            marqueeProgressBarControl1.Visible = false;
            this.Refresh();
            // Shown after the bar is hidden and the form repainted.
            label1.Text = "Operazione completata!";

            try
            {
                // Under PathCDG, the Tmp\lock.dat marker is deleted and an update.dat file is
                // created in Cubi. If either call throws, the rest of the block, including
                // timerDoEvent.Stop, is skipped and the error ignored.
                File.Delete(PathCDG + "Tmp\\lock.dat");
                File.Create(PathCDG + "Cubi\\update.dat");
                timerDoEvent.Stop();
            }
            catch { }


            // Activate the form.
            this.Activate();

        }

        private void backgroundWorker1_ProgressChanged(object sender, ProgressChangedEventArgs e)
        {
        }

        private void backgroundWorker1_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
        }

        private void bckWorkerPricing_DoWork(object sender, DoWorkEventArgs e)
        {
        }

        private void _RigeneraPricing()
        {
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->_RigeneraPricing()", "INIZIO");

            if (!_Initailized)
                Initialize();

            label1.ForeColor = label2.BackColor;

            label1.Text = "Fase: Creazione Pricing";
            marqueeProgressBarControl1.Text = "Creazione Pricing";

            using (COlapClass olap = new COlapClass())
            {
            }
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->_RigeneraPricing()", "FINE");
        }


        /// <summary>
        /// Full regeneration for the selected year, in this order: Initialize, two new connections,
        /// removal of the stored update date, and CreaCosti. Unless SoloRiepiloghi is set, it goes
        /// on with olap.DeleteTabelle, CreateRevenues for each reference, CreaRecord and
        /// CreaINSOLAP. Finally it closes the connections and runs CreaCubi, so the cube scripts
        /// run only after all tables for the year have been rewritten.
        /// </summary>
        private void _RigeneraRevenues()
        {
            if (!_Initailized)
                Initialize();

            // Uses the orange of label2 for the status text during the run.
            label1.ForeColor = label2.BackColor;

            label1.Text = "Fase: Creazione Costi Ricavi & Pricing";
            marqueeProgressBarControl1.Text = "Creazione Costi";

            //CONNESSIONE SUITENOTAROOLD
            WKConnection oconn = new WKConnection(eWKProduct.suite_notaro);
            // Connect is not wrapped in a try, so a connection failure aborts the run, and the
            // callers then skip writing the date.
            oconn.Connect();

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->_RigeneraRevenues", " DOPO .Connect() al Database Notaro98");

            //CONNESSIONE CDG
            WKConnection oconnCdG = new WKConnection(eWKProduct.suite_notaro_temporary);
            oconnCdG.Connect();

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->_RigeneraRevenues", " DOPO .Connect() al Database CDG");

            // storico and ricalcola_anno follow the same rules as in btnAggiorna_Click, so both
            // compute the same configuration key.
            string storico = "C";
            if (rdButtons.SelectedIndex == 0)
            {
                storico = "S";
            }
            else if (rdButtons.SelectedIndex == 1)
            {
                storico = "C";
            }


            string ricalcola_anno = "";
            string data = "";
            DateTime dataoraaggiornamento = System.DateTime.Now;

            data = dataoraaggiornamento.ToString("dd/MM/yyyy HH:mm").Replace(".", ":");

            if (storico == "S")
                ricalcola_anno = (System.DateTime.Now.Year - 1).ToString();
            else
                ricalcola_anno = System.DateTime.Now.Year.ToString();

            // The update-date key is deleted before any data is rebuilt, and the callers write it
            // back only after this method returns, so a run that throws leaves no date. Any
            // exception raised here is only logged, and the run continues.
            try
            {
                //aggiorno query:
                WKSN_Library.WKSN_LibQuery.DeleteInConfigurazione(ManagedConnection, 0, 0, 0, data, "DATA_ABACO_" + ricalcola_anno);

            }
            catch (Exception Ex)
            {
                WKLogService.WriteLog("frmCDGDBAnalisiCubi-->_RigeneraRevenues()", "Errore di salvataggio della data di aggiornamento: " + Ex.Message.ToString());
                
            }

            ArrayList aRif = WKSN_Library.WKSN_LibFunctions.GetLista_Riferimenti(oconn);
            aRif = WKSN_Library.WKSN_LibFunctions.CtrVisRiferimenti(oconn, aRif);

            // The progress event sends COlapClass messages to label1 through
            // olap_WorkingProgressEventHandler.
            COlapClass olap = new COlapClass(oconn, oconnCdG);
            olap.WorkingProgressEventHandler += new EventHandler(olap_WorkingProgressEventHandler);

            int anno = System.DateTime.Now.Year;

            // Index 0 moves to the previous year; any other selection keeps the current year.
            if (rdButtons.SelectedIndex == 0)
                anno--;

            // Starting from 0 means a reference with ID 0 at the head of the list is never
            // processed below.
            int actualRif = 0;

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->_RigeneraRevenues", " PRIMA della CreaCosti con parametri: iRifPrec=" + actualRif.ToString() + "; iAnno=" + anno.ToString() + "; param booleano=" + (rdButtons.SelectedIndex == 1).ToString());
            WKLogService.WriteLog("frmCDGDBAnalisiCubi -->_RigeneraRevenues", " PRIMA della CreaCosti con parametri: iRifPrec=" + actualRif.ToString() + "; iAnno=" + anno.ToString() + "; param booleano=" + (rdButtons.SelectedIndex == 1).ToString());

            // actualRif is 0 here and is passed twice; the last argument is true for the
            // current-year selection, which makes the cost periods end now.
            CreaCosti(actualRif, actualRif, oconn, anno, rdButtons.SelectedIndex == 1);


            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->_RigeneraRevenues", "DOPO CreaCosti");
            WKLogService.WriteLog("frmCDGDBAnalisiCubi -->_RigeneraRevenues", "DOPO CreaCosti");

            // With only the summaries requested, all remaining steps are skipped, CreaCubi
            // included.
            if (SoloRiepiloghi)
                return;

            //ricavi
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->_RigeneraRevenues", "INIZIO olap.DeleteTabelle con parametro anno = " + anno.ToString());
            WKLogService.WriteLog("frmCDGDBAnalisiCubi -->_RigeneraRevenues", "INIZIO olap.DeleteTabelle con parametro anno = " + anno.ToString());
            // Clears the year's OLAP tables before revenues and records are rebuilt for it.
            olap.DeleteTabelle(anno);
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->_RigeneraRevenues", "FINE   olap.DeleteTabelle");
            WKLogService.WriteLog("frmCDGDBAnalisiCubi -->_RigeneraRevenues", "FINE   olap.DeleteTabelle");
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->_RigeneraRevenues", "FINE olap.CreaRecord");

            // The same de-duplication as in CreaSoloCubi: a reference is processed only when its
            // ID differs from the previous one, so IDs 2, 2, 4 lead to CreateRevenues for 2 and 4.
            for (int r = 0; r < aRif.Count; r++)
            {
                WKSN_Library.WKSN_ItemCombo item = aRif[r] as WKSN_Library.WKSN_ItemCombo;
                if (item.ID != actualRif)
                {
                    actualRif = item.ID;

                    label1.Text = "Fase: Creazione Ricavi & Pricing";
                    marqueeProgressBarControl1.Text = "Creazione Ricavi & Pricing";

                    WKLogService.WriteLog("frmCDGDBAnalisiCubi->RigeneraRevenues()", "_INIZIO: riferimento = " + actualRif.ToString() + " - anno = " + anno.ToString());
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->_RigeneraRevenues()", "_INIZIO  olap.CreateRevenues con parametri: riferimento = " + actualRif.ToString() + " - anno = " + anno.ToString());
                    // The reference ID is passed as both of the first two arguments.
                    olap.CreateRevenues(actualRif, actualRif, anno);
                    WKLogService.WriteLog("frmCDGDBAnalisiCubi->RigeneraRevenues()", "_FINE");
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->_RigeneraRevenues()", "_FINE  olap.CreateRevenues con parametri: riferimento = " + actualRif.ToString() + " - anno = " + anno.ToString());

                }
            }

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->_RigeneraRevenues", "INIZIO  olap.CreaRecord con parametro anno = " + anno.ToString());
            WKLogService.WriteLog("frmCDGDBAnalisiCubi -->_RigeneraRevenues", "INIZIO olap.CreaRecord con parametro anno = " + anno.ToString());
            // Runs once for the whole year, after every reference has its revenues.
            olap.CreaRecord(anno);

            WKLogService.WriteLog("frmCDGDBAnalisiCubi --> _RigeneraRevenues()", "FINE  olap.CreaRecord");

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> _RigeneraRevenues()", "INIZIO  olap.CreaINSOLAP con parametro: " + anno.ToString());
            WKLogService.WriteLog("frmCDGDBAnalisiCubi --> _RigeneraRevenues()", "INIZIO  olap.CreaINSOLAP con parametro: " + anno.ToString());
            // Follows CreaRecord for the same year, as in RiempiCdgOlap.
            olap.CreaINSOLAP(anno);
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> _RigeneraRevenues()", "FINE  olap.CreaINSOLAP con parametro: " + anno.ToString());

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> _RigeneraRevenues()", "FINE  olap.CreaINSOLAP");

            // Both connections are closed before CreaCubi; the cube step does not use these two
            // objects directly.
            oconn.Close();
            oconn.Dispose();
            oconn = null;

            oconnCdG.Close();
            oconnCdG.Dispose();
            oconnCdG = null;

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> _RigeneraRevenues()", "INIZIO  CreaCubi() ");
            // The cube scripts run last, after every table step above.
            CreaCubi();
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> _RigeneraRevenues()", "FINE  CreaCubi() ");
        }


        /// <summary>
        /// Handles COlapClass.WorkingProgressEventHandler: the sender's ToString is the progress
        /// text shown in label1 and written to the log. DoEvents repaints the label at once, since
        /// the caller is blocking the UI thread.
        /// </summary>
        private void olap_WorkingProgressEventHandler(object sender, EventArgs e)
        {
            //il file aggiorna le label sul file UI poiche ha il controllo
            label1.Text = sender.ToString();
            //usato poiche l'app ha avuto problemi di prestazione mi accertero che tutto venga aggiornato
            Application.DoEvents();
            WKLogService.WriteLog("frmCDGBAnalisiCubi->WorkingProgress", sender.ToString());
        }

        /// <summary>
        /// Rewrites the stored yearly and monthly cost rows for every automatic summary. For each
        /// reference/notary pair, it reads the counter type and the summary text from the
        /// configuration. For each summary, it deletes the existing rows for the year, has the
        /// accounting proxy value the summary per accounting site, and saves one whole-year row
        /// (Mese 0) plus one row per monthly amount. The flag ora decides whether the period ends
        /// now or on 31 December of ianno.
        /// </summary>
        private void CreaCosti(int idRiferimento, int idnotaio, WKConnection oconn, int ianno, bool ora)
        {
            SNControlloDiGestione.WKCdGDataModelObjects.WKCDAOpzioniABACO oOpzioni_ABACO = new
                                           SNControlloDiGestione.WKCdGDataModelObjects.WKCDAOpzioniABACO();

            // Each item is a WKSN_ItemComboEx that carries the reference ID, notary ID and
            // description used below.
            ArrayList ordinriferimenti = WKSN_Library.WKSN_LibFunctions.GetLista_RifAssNotai(oconn, true, true, true, true);
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", "DOPO caricamento elenco riferimenti (GetLista_RifAssNotai). Count Result: " + ordinriferimenti.Count);
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", "INIZIO valorizzazione riepiloghi ");

            for (int i = 0; i < ordinriferimenti.Count; i++)
            {
                WKSN_Library.WKSN_ItemComboEx rifNotaio = ordinriferimenti[i] as WKSN_Library.WKSN_ItemComboEx;
                int tipo_contatore = 0;
                // Starts as automatic; only a configuration value of 1 changes it.
                string tipocontab = "A";

                // A missing or non-numeric ABACO_TIPOCONT_<ID> value fails TryParse and keeps 'A'.
                // The value 0 gives 'A', 1 gives 'M' and any other number 'A', so '1' leaves the
                // pair out while '2' or '' keeps it.
                if (int.TryParse(WKSN_Library.WKSN_LibQuery.GetValoreConfigurazione(oconn, 0, 0, 0, "ABACO_TIPOCONT_" + rifNotaio.ID.ToString()), out tipo_contatore)) // controlla se il contatore non e' nullo
                {
                    switch (tipo_contatore)
                    {
                        case 0: tipocontab = "A"; //automatico
                            break;
                        case 1: tipocontab = "M"; //manuale
                            break;
                        default: tipocontab = "A"; //automatico
                            break;
                    }

                }

                // Only automatic pairs get a summary. Its text comes from
                // RIEPILOGO_<ID>_<IDNotaio>, e.g. RIEPILOGO_5_12 for reference 5 and notary 12.
                if (tipocontab == "A") // prende solo i riepiloghi automatici
                {
                    string riepilogo = WKSN_Library.WKSN_LibQuery.GetValoreConfigurazione(oconn, 0, 0, 0, "RIEPILOGO_" + rifNotaio.ID.ToString() + "_" + rifNotaio.IDNotaio.ToString());
                    oOpzioni_ABACO.Riepiloghi.Add(new SNControlloDiGestione.WKCdGDataModelObjects.WKCDARiepiloghiOpzioniABACO(rifNotaio.Descrizione, riepilogo, rifNotaio.ID, rifNotaio.IDNotaio));
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " aggiunto ai riepiloghi (mod Auto): " + rifNotaio.Descrizione.ToString());

                }
            }

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", "FINE valorizzazione riepiloghi. Count Result: " + oOpzioni_ABACO.Riepiloghi.Count);
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", "INIZIO elaborazione riepiloghi (ciclo su ogni riepilogo ottenuto)");

            foreach (SNControlloDiGestione.WKCdGDataModelObjects.WKCDARiepiloghiOpzioniABACO infoRiep in
                                  oOpzioni_ABACO.Riepiloghi)
            {
                if (infoRiep.Riepilogo.ToLower() != null)
                {
                    // A new accounting proxy is created for each summary; it provides both the
                    // site list and the valuation below.
                    SuiteNotaro.WKContabilizzazione.WKContabProxy oContab = new SuiteNotaro.WKContabilizzazione.WKContabProxy();
                    SuiteNotaro.WKContabilizzazione.WKCRipilogoCollection vociRiepilogo = null;
                    // Filled below. When the notary and association IDs are equal and positive,
                    // the accounting code is looked up by notary, otherwise by association. So
                    // (7,7) uses notary 7, (7,3) association 3 and (0,0) association 0.
                    string strDCAreaContabile = "";

                    //carico i "prezzi storici" in base al tipo di riepilogo e relativo notaio

                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " INIZIO Elaborazione riepilogo con ID: " + infoRiep.ID.ToString() + "; IDAssociazione: " + infoRiep.IDAssociazione.ToString() + "; IDNotaio: " + infoRiep.IDNotaio.ToString());

                    //se calcoli su notaio = riferimento --> deve calcolare il riferimento
                    if (infoRiep.IDNotaio == infoRiep.IDAssociazione && infoRiep.IDNotaio > 0) //a: solo notaio ; b: riferimento+notaio; bisogna inserirne solo uno nel caso a
                        strDCAreaContabile = WKSN_Library.WKSN_LibFunctions.GetCodiceContab(oconn, infoRiep.IDNotaio, 0);
                    else
                        strDCAreaContabile = WKSN_Library.WKSN_LibFunctions.GetCodiceContab(oconn, 0, infoRiep.IDAssociazione);

                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " strDCAreaContabile etratta per  riepilogo elaborato: " + strDCAreaContabile);

                    // An empty accounting code skips the summary altogether, and its earlier rows
                    // stay in place.
                    if (strDCAreaContabile != "")
                    {

                        //elimina i record preesistenti nella tabella del riepilogo specifico
                        SNControlloDiGestione.WKCdGDataModelObjects.WKPRSCostoAnno oPrs = new
                            SNControlloDiGestione.WKCdGDataModelObjects.WKPRSCostoAnno(oconn);

                        List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno> oListaDaCancellare =
                                new List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno>();

                        WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " INIZIO carica dati da cdaCostiAnno con parametri: Anno =" + ianno.ToString() + "; IDAssociazione =" + infoRiep.IDAssociazione.ToString() + "; IDNotaio =" + infoRiep.IDNotaio.ToString());
                        // Loads this year's rows for the association and notary so that they can
                        // be deleted and the summary rebuilt from scratch. The deletion happens
                        // before the valuation, so a failure further on leaves the summary with no
                        // rows.
                        oPrs.Load(oListaDaCancellare, ianno, infoRiep.IDAssociazione, infoRiep.IDNotaio);
                        WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " FINE carica dati da cdaCostiAnno. Count Result: " + oListaDaCancellare.Count);

                        WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " INIZIO DeleteAll risultati caricati ");

                        oPrs.DeleteAll(oListaDaCancellare);

                        WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " FINE DeleteAll risultati caricati ");

                        oListaDaCancellare = null;

                        // toInsert records whether there is a real split by site, which takes more
                        // than one accounting site. With one site or none, the list is emptied and
                        // only the pseudo-site added below remains.
                        bool toInsert = false;
                        ArrayList sedi = new ArrayList();
                        // Sites are loaded again for every summary.
                        sedi = oContab.CaricaSediContabDC();
                        if (sedi.Count > 1)
                        {
                            for (int j = 0; j < sedi.Count; j++)
                            {
                                WKSN_Library.WKSN_ItemComboDescr itm_sede = (WKSN_Library.WKSN_ItemComboDescr)sedi[j];
                                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " Sede Trovata: " + itm_sede.Codice.ToString());
                            }
                            toInsert = true;
                        }
                        else
                        {
                            sedi = new ArrayList();
                            toInsert = false;
                        }

                        // Pseudo-site with code SEDE_ND, always appended last. With three real
                        // sites the loop runs four times, and the fourth pass values the part of
                        // the summary that belongs to no site.
                        WKSN_Library.WKSN_ItemComboDescr nosede = new WKSN_Library.WKSN_ItemComboDescr("Nessuna sede", "SEDE_ND", 0);

                        sedi.Add(nosede);// aggiungo sempre una sede ND! questo poiche sul riparto manca l'impostazione e dobbiamo cmq fare il riparto
                        String CurSede = "";

                        // Without a split the list holds only the pseudo-site, so the loop runs
                        // once.
                        for (int nsede = 0; nsede < sedi.Count; nsede++)
                        {
                            WKSN_Library.WKSN_ItemComboDescr itm_sede = (WKSN_Library.WKSN_ItemComboDescr)sedi[nsede];
                            CurSede = itm_sede.Codice.ToString();

                            // The pseudo-site is passed to ValorizzaRiepilogo as an empty code.
                            if (CurSede == "SEDE_ND")
                            {
                                CurSede = ""; // x convenzione nel parametro oContab.ValorizzaRiepilogo vuol dire sede non ripartita
                            }

                            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " INIZIO oContab.ValorizzaRiepilogo() con periodo Tutto l'anno");
                            // With a split, each pass values the summary for CurSede with the flag
                            // true. Without one, CurSede is set back to SEDE_ND for storage and
                            // the summary is valued once with an empty site and false. The period
                            // starts on 1 January of ianno and ends now when ora is true,
                            // otherwise on 31 December.
                            if (toInsert)
                                vociRiepilogo = oContab.ValorizzaRiepilogo(strDCAreaContabile, infoRiep.Riepilogo, new DateTime(ianno, 1, 1), (ora == true) ? System.DateTime.Now : new DateTime(ianno, 12, 31), CurSede, true);
                            else
                            {
                                CurSede = "SEDE_ND";
                                vociRiepilogo = oContab.ValorizzaRiepilogo(strDCAreaContabile, infoRiep.Riepilogo, new DateTime(ianno, 1, 1), (ora == true) ? System.DateTime.Now : new DateTime(ianno, 12, 31), "", false);
                            }

                            if (vociRiepilogo != null)
                            {
                                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " FINE oContab.ValorizzaRiepilogo() con periodo Tutto l'anno e sede:" + CurSede + ". Count Result: " + vociRiepilogo.Count);
                            }
                            else
                                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " FINE oContab.ValorizzaRiepilogo() con periodo Tutto l'anno e sede:" + CurSede + ". Count Result: non ci sono risultati (oash nullo!)");




                            // A null collection skips saving and the Dispose below for this site.
                            if (vociRiepilogo != null)
                            {
                                // A new persister is created only when there are results; with an
                                // empty collection the loop below does not run.
                                if (vociRiepilogo.Count > 0) // se non ci sono risultati non ricrea pcr
                                {
                                    oPrs = new SNControlloDiGestione.WKCdGDataModelObjects.WKPRSCostoAnno(oconn);

                                    // Stored rows use SEDE_ND instead of the empty code used for
                                    // the valuation.
                                    if (CurSede == "")
                                        CurSede = "SEDE_ND";
                                }

                                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " INIZIO elaborazione risultati di oContab.ValorizzaRiepilogo  e salvataggio dati in cdaCostiAnno ");

                                foreach (SuiteNotaro.WKContabilizzazione.WKCRiepilogo rp in vociRiepilogo) // se non ci sono risultati di vociRiepilogo l'iterazione non viene mai eseguita
                                {
                                    // salvataggio per mesi
                                    SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno oCostoAnno = new SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno();

                                    oCostoAnno.Anno = ianno;
                                    oCostoAnno.CodiceContab = strDCAreaContabile;
                                    oCostoAnno.CodSede = CurSede;
                                    oCostoAnno.CodVoceCosto = "";
                                    // DescrSede comes from the site item, so pseudo-site rows get
                                    // the description Nessuna sede while their code is SEDE_ND.
                                    oCostoAnno.DescrSede = itm_sede.Descrizione.ToString();
                                    oCostoAnno.DescrVoceCosto = "";
                                    oCostoAnno.IDNotaio = infoRiep.IDNotaio;
                                    oCostoAnno.IDRiferimento = infoRiep.IDAssociazione;
                                    oCostoAnno.Percentuale = rp.Percentuale;
                                    oCostoAnno.Valore = rp.Valore;
                                    // Mese 0 marks the whole-year row; the monthly rows below use
                                    // 1 upward, in list order.
                                    oCostoAnno.Mese = 0; // salvo i valori nei mesi da 1 a 12, 0 sta x anno intero
                                    // Known summary codes map to cost items C.1 to C.5 with fixed
                                    // descriptions. Any other code leaves CodVoceCosto and
                                    // DescrVoceCosto empty and does not assign CodCostoASA.
                                    switch (rp.Codice)
                                    {
                                        case "1 PL":
                                            oCostoAnno.CodVoceCosto = oCostoAnno.CodCostoASA = "C.1";
                                            oCostoAnno.DescrVoceCosto = oCostoAnno.DescrCostoASA = "Prestazioni di lavoro";
                                            break;
                                        case "2 CT":
                                            oCostoAnno.CodVoceCosto = oCostoAnno.CodCostoASA = "C.2";
                                            oCostoAnno.DescrVoceCosto = oCostoAnno.DescrCostoASA = "Servizi di terzi";
                                            break;
                                        case "3 ALSA":
                                            oCostoAnno.CodVoceCosto = oCostoAnno.CodCostoASA = "C.3";
                                            oCostoAnno.DescrVoceCosto = oCostoAnno.DescrCostoASA = "Costi di struttura";
                                            break;
                                        case "4 NOT":
                                            oCostoAnno.CodVoceCosto = oCostoAnno.CodCostoASA = "C.4";
                                            oCostoAnno.DescrVoceCosto = oCostoAnno.DescrCostoASA = "Contributo Notariato";
                                            break;
                                        case "5 AST":
                                            oCostoAnno.CodVoceCosto = oCostoAnno.CodCostoASA = "C.5";
                                            oCostoAnno.DescrVoceCosto = oCostoAnno.DescrCostoASA = "Altri costi di studio";
                                            break;
                                    }
                                    // Saved before the monthly rows, so each summary line gives 1
                                    // + N rows, e.g. 13 when ListaImportiMese holds 12 amounts.
                                    oPrs.Save(oCostoAnno);

                                    int mese = 1;

                                    // Monthly rows carry no Percentuale; compared with the yearly
                                    // row, only Valore and the month number change.
                                    foreach (double Valoremensile in rp.ListaImportiMese) // se rp.ListImportiMese è vuoto l'iterazione non viene effettuata
                                    {
                                        oCostoAnno = new SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno();

                                        oCostoAnno.Anno = ianno;
                                        oCostoAnno.CodiceContab = strDCAreaContabile;
                                        oCostoAnno.CodSede = CurSede;
                                        oCostoAnno.CodVoceCosto = "";
                                        oCostoAnno.DescrSede = itm_sede.Descrizione.ToString();
                                        oCostoAnno.DescrVoceCosto = "";
                                        oCostoAnno.IDNotaio = infoRiep.IDNotaio;
                                        oCostoAnno.IDRiferimento = infoRiep.IDAssociazione;
                                        oCostoAnno.Valore = Valoremensile;
                                        oCostoAnno.Mese = mese;
                                        switch (rp.Codice)
                                        {
                                            case "1 PL":
                                                oCostoAnno.CodVoceCosto = oCostoAnno.CodCostoASA = "C.1";
                                                oCostoAnno.DescrVoceCosto = oCostoAnno.DescrCostoASA = "Prestazioni di lavoro";
                                                break;
                                            case "2 CT":
                                                oCostoAnno.CodVoceCosto = oCostoAnno.CodCostoASA = "C.2";
                                                oCostoAnno.DescrVoceCosto = oCostoAnno.DescrCostoASA = "Servizi di terzi";
                                                break;
                                            case "3 ALSA":
                                                oCostoAnno.CodVoceCosto = oCostoAnno.CodCostoASA = "C.3";
                                                oCostoAnno.DescrVoceCosto = oCostoAnno.DescrCostoASA = "Costi di struttura";
                                                break;
                                            case "4 NOT":
                                                oCostoAnno.CodVoceCosto = oCostoAnno.CodCostoASA = "C.4";
                                                oCostoAnno.DescrVoceCosto = oCostoAnno.DescrCostoASA = "Contributo Notariato";
                                                break;
                                            case "5 AST":
                                                oCostoAnno.CodVoceCosto = oCostoAnno.CodCostoASA = "C.5";
                                                oCostoAnno.DescrVoceCosto = oCostoAnno.DescrCostoASA = "Altri costi di studio";
                                                break;
                                        }

                                        oPrs.Save(oCostoAnno);

                                        // Months follow list position, so the first amount is
                                        // month 1 and a list of fewer than 12 amounts ends before
                                        // December.
                                        mese++;
                                    }




                                }
                                try
                                {
                                    // oPrs is null here when this site had no results and an
                                    // earlier site already cleared it; the resulting exception is
                                    // logged and the loop goes on.
                                    oPrs.Dispose();
                                }
                                catch (Exception Ex)
                                {
                                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", "Riepilogo non elaborato. Prs non inizializzato" + Ex.Message);
                                }

                                // Cleared so that the next site starts without a persister unless
                                // it has results.
                                oPrs = null;

                                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", " FINE elaborazione risultati di oContab.ValorizzaRiepilogo  e salvataggio dati in cdaCostiAnno ");


                            }

                            // Without a split the list holds only the pseudo-site, so this break
                            // ends the loop after its first pass.
                            if (!toInsert)
                                break;

                        }//ciclo sedi
                    } // se strDCAreaContabile !=""
                }
            }

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> CreaCosti", "FINE elaborazione riepiloghi");

        }

        #endregion

        private void bckWorkerPricing_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
        }

        /// <summary>
        /// Moves focus to btnAggiorna after a year is chosen, so Enter or Space then presses it.
        /// </summary>
        private void rdButtons_SelectedIndexChanged(object sender, EventArgs e)
        {
            this.btnAggiorna.Focus();
            return;
        }

        #region TIMER HELPERS
        /// <summary>
        /// Runs only when the message loop is pumped, which during a synchronous run means inside
        /// the DoEvents calls. It pumps once more, repaints and resumes layout, carrying out any
        /// pending layout.
        /// </summary>
        private void timerDoEvent_Tick(object sender, EventArgs e)
        {
            Application.DoEvents();
            this.Refresh();
            base.ResumeLayout(true);
        }
        #endregion

        #region CONVERSIONE XML PER TOGLIERE NRO ATTI E NRO INCASSATI
        /// <summary>
        /// Converte que xml presenti nella locazione passata in parametro sostituendo il nro atti e nro atti incassati con nro atti incassati e nro atti fatturati
        /// </summary>
        /// <param name="path">directory da elaborare contenente tutri i file xml</param>
        public void RimodellaXMLCubi(string path)
        {
            // Rewrites every .xml file in the chosen folder, except those whose lower-cased name
            // starts with standard, so that measure names point to collected amounts. Nro Atti
            // becomes Nro Atti Incassati, Compensi and Compensi fatturati become Compensi
            // Incassati, and Onorari di repertorio becomes Onorari Incassati. Any error ends the
            // loop and is logged with its stack trace.
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RimodellaXMLCubi()", "INIZIO");
            try
            {

                // With an empty path the folder is PathCDG\Xml; otherwise it is built under the
                // given root with the fixed subfolders in the literal.
                DirectoryInfo myDir = new DirectoryInfo(PathCDG + "Xml\\");
                if (path == "") { myDir = new DirectoryInfo(PathCDG + "Xml\\"); }
                else
                {
                    myDir = new DirectoryInfo(Path.Combine(path + "\\Notaro98\\Suite Notaro", "CDG") + Path.DirectorySeparatorChar + "Xml\\");
                }
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RimodellaXMLCubi()", "Path:" + myDir.ToString());


                // Only the top folder is searched; subfolders are not processed.
                FileInfo[] myXmlFiles = myDir.GetFiles("*.xml");

                foreach (FileInfo file in myXmlFiles)
                {
                    string nomefile = file.Name.ToLower();
                    // The check runs on the lower-cased name, so Standard.xml and STANDARD_x.xml
                    // are both skipped.
                    if (!nomefile.StartsWith("standard"))
                    {
                        WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RimodellaXMLCubi()", "File Elaborato: " + nomefile.ToString());
                        // Stays true unless the file turns out to be converted already; only then
                        // is nothing written back.
                        bool valido = true;

                        string text = string.Empty;
                        // The whole file is read as UTF-8 into memory before anything changes.
                        using (FileStream fs = file.OpenRead())
                        using (StreamReader reader = new StreamReader(fs, Encoding.UTF8))
                            text = reader.ReadToEnd();

                        // Each measure has three exact strings to replace: its Caption, its
                        // FieldName inside [Measures] and its Name. A property written with
                        // different spacing or quoting is left as it is.
                        string vecchio = "<property name=\"Caption\">Nro Atti</property>";
                        string nuovo = "<property name=\"Caption\">Nro Atti Incassati</property>";

                        string vecchio1 = "<property name=\"FieldName\">[Measures].[Nro Atti]</property>";
                        string nuovo1 = "<property name=\"FieldName\">[Measures].[Nro Atti Incassati]</property>";

                        string vecchio2 = "<property name=\"Name\">Nro Atti</property>";
                        string nuovo2 = "<property name=\"Name\">Nro Atti Incassati</property>";

                        string vecchioComp = "<property name=\"Caption\">Compensi</property>";
                        // The new caption ends with trailing spaces, which go into the file as
                        // part of the text.
                        string nuovoComp = "<property name=\"Caption\">Compensi Incassati</property>     ";

                        string vecchioComp1 = "<property name=\"FieldName\">[Measures].[Compensi]</property>";
                        string nuovoComp1 = "<property name=\"FieldName\">[Measures].[Compensi Incassati]</property>";

                        string vecchioComp2 = "<property name=\"Name\">Compensi</property>";
                        string nuovoComp2 = "<property name=\"Name\">Compensi Incassati</property>";


                        string vecchioOnor = "<property name=\"Caption\">Onorari di repertorio</property>";
                        string nuovoOnor = "<property name=\"Caption\">Onorari Incassati</property>";

                        string vecchioOnor1 = "<property name=\"FieldName\">[Measures].[Onorari di repertorio]</property>";
                        string nuovoOnor1 = "<property name=\"FieldName\">[Measures].[Onorari Incassati]</property>";

                        string vecchioOnor2 = "<property name=\"Name\">Onorari di repertorio</property>";
                        string nuovoOnor2 = "<property name=\"Name\">Onorari Incassati</property>";

                        // The Compensi fatturati strings map to the same new values as Compensi,
                        // so both old measures end up with one name.
                        string vecchioComp21 = "<property name=\"Name\">Compensi fatturati</property>";
                        string vecchioComp11 = "<property name=\"Caption\">Compensi fatturati</property>";
                        string vecchioComp12 = "<property name=\"FieldName\">[Measures].[Compensi fatturati]</property>";

                        //mi accerto che il file non sia stato gia modificato
                        if (!text.Contains(nuovo2) && !text.Contains(nuovoComp2))
                        {
                            // A file that already contains either new Name string counts as
                            // converted and is skipped entirely, so running the method twice
                            // changes nothing. A file with only one of the two new names gets none
                            // of the replacements.
                            text = text.Replace(vecchio, nuovo);
                            text = text.Replace(vecchio1, nuovo1);
                            text = text.Replace(vecchio2, nuovo2);

                            // Replacements match whole property elements, closing tag included, so
                            // replacing the Compensi caption cannot touch a Compensi fatturati
                            // caption.
                            text = text.Replace(vecchioComp, nuovoComp);
                            text = text.Replace(vecchioComp1, nuovoComp1);
                            text = text.Replace(vecchioComp2, nuovoComp2);


                            text = text.Replace(vecchioComp11, nuovoComp);
                            text = text.Replace(vecchioComp12, nuovoComp1);
                            text = text.Replace(vecchioComp21, nuovoComp2);

                            text = text.Replace(vecchioOnor, nuovoOnor);
                            text = text.Replace(vecchioOnor1, nuovoOnor1);
                            text = text.Replace(vecchioOnor2, nuovoOnor2);
                        }
                        else
                        {
                            // Skipped files are only logged; their content stays untouched.
                            valido = false;
                            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RimodellaXMLCubi()", "File NON modificato: " + nomefile.ToString());
                        }

                        //salvo solo se necessario
                        if (valido)
                        {

                            // OpenWrite does not truncate, so SetLength cuts off leftover bytes
                            // whenever the new content is shorter than the old file.
                            using (FileStream fs = file.OpenWrite())
                            {
                                // GetBytes never adds a byte-order mark, even with the
                                // UTF8Encoding(true) flag, so the rewritten file has none. An
                                // original that started with a three-byte mark therefore loses
                                // those bytes, and SetLength handles the shorter length.
                                Byte[] info = new UTF8Encoding(true).GetBytes(text);
                                fs.Write(info, 0, info.Length);
                                fs.SetLength(info.Length);

                                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RimodellaXMLCubi()", "File Modificato: " + nomefile.ToString());

                            }
                        }
                    }
                }

                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RimodellaXMLCubi()", "FINE");
            }
            catch (Exception e)
            {
                // A failure on one file stops the loop, and later files stay unconverted.
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RimodellaXMLCubi()", "Errore Elaborazione: " + e.ToString());
            }
        }
        #endregion

        #region RICALCOLO PREZZO ATTO
        /// <summary>
        /// Imposta e salva i prezzi storici prendendo in input le tabelle Cdg e importa massivo e anti da abaco
        /// </summary>
        public void RicalcolaCostoAtto()
        {
            // For every configured year and every reference/notary pair, deletes the stored
            // historical prices for months 0 to 12. It then recomputes them per accounting site,
            // plus a pseudo-site TUTTE, from the yearly cost and revenue rows already in the
            // database. Missing costs or revenues are replaced by zero-valued rows, so the
            // calculator gets one row per ASA item.
            List<string> anni = new List<string>();

            WKConnection oconn = new WKConnection(eWKProduct.suite_notaro);
            // Connect is not wrapped in a try, so a connection failure aborts the whole
            // recalculation.
            oconn.Connect();

            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi -->RicalcolaCostoAtto", " DOPO .Connect() al Database Notaro98");


            ArrayList ordinriferimenti = new ArrayList();

            // Called with three flags, against four in CreaCosti, so the pair list can differ from
            // the one used to write the costs.
            ordinriferimenti = WKSN_Library.WKSN_LibFunctions.GetLista_RifAssNotai(oconn, false, true, true);
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> RicalcolaCostoAtto", "DOPO caricamento elenco riferimenti (GetLista_RifAssNotai). Count Result: " + ordinriferimenti.Count);

            ArrayList sedi = new ArrayList();
            // Pseudo-site appended after the real sites; below, its code is compared in lower case
            // as tutte.
            WKSN_Library.WKSN_ItemComboDescr nosede = new WKSN_Library.WKSN_ItemComboDescr();
            nosede.ID = 0;
            nosede.Codice = "TUTTE";
            nosede.Descrizione = "<Tutte>";

            sedi = SuiteNotaro.Olap.CCDGIndicatoriProvider.CaricaSediContab();
            sedi.Add(nosede);

            // Number of history years configured; it sets how far back the year list reaches.
            int num_imp = WKSN_Library.WKSN_LibFunctions.GetABACOStoricoNumAnniConfig(oconn);

            int first_year_from;

            // The year list holds the current year, the previous year, then current-i for i from 2
            // up to num_imp. With num_imp 4 and current year Y it is Y, Y-1, Y-2, Y-3, Y-4; with
            // num_imp 0 or 1 it holds only Y and Y-1.
            anni.Add(System.DateTime.Now.Year.ToString()); // anno corrente
            anni.Add((System.DateTime.Now.Year - 1).ToString()); // anno corrente -1

            first_year_from = 2;

            for (int i = first_year_from; i <= num_imp; i++)
            {
                anni.Add((System.DateTime.Now.Year - i).ToString()); // da 3 a i
            }

            foreach (string anno in anni)
            {
                // A four-digit year fits in Int16.
                int ianno = System.Convert.ToInt16(anno);

                for (int i = 0; i < ordinriferimenti.Count; i++)
                {
                    WKSN_Library.WKSN_ItemComboEx rifNotaio = ordinriferimenti[i] as WKSN_Library.WKSN_ItemComboEx;
                    int idRiferimento = rifNotaio.ID;
                    int idnotaio = rifNotaio.IDNotaio;

                    SNControlloDiGestione.WKCdGDataModelObjects.WKPRSPrezzoAttoStorico oPrSt = new SNControlloDiGestione.WKCdGDataModelObjects.WKPRSPrezzoAttoStorico(oconn);
                    // Deletes every stored price for months 0 (whole year) to 12 of this reference
                    // and year, once per pair and before the site loop.
                    for (int j = 0; j <= 12; j++)
                    {
                        List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGPrezzoAttoStorico> DaEliminare = new List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGPrezzoAttoStorico>();
                        oPrSt.Load(DaEliminare, idRiferimento, ianno, j);
                        if (DaEliminare.Count > 0)
                        {
                            oPrSt.DeleteAll(DaEliminare);
                        }
                    }

                    // Each site and the TUTTE pseudo-site get 13 computations, months 0 to 12;
                    // with two real sites that makes 3 × 13 = 39 saves per pair and year.
                    for (int cs = 0; cs < sedi.Count; cs++)
                    {
                        WKSN_Library.WKSN_ItemComboDescr itm_sede = (WKSN_Library.WKSN_ItemComboDescr)sedi[cs];
                        for (int mese = 0; mese <= 12; mese++)
                        {
                            List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGPrezzoAttoStorico> lista_prezzostorico = new List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGPrezzoAttoStorico>();

                            string codsede = "";
                            // The lower-cased code is what both Load calls and the TUTTE check
                            // below receive.
                            codsede = itm_sede.Codice.ToLower();

                            List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno> ElencoCosti = new List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno>();
                            List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGRicavoAnno> ElencoRicavi = new List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGRicavoAnno>();

                            SNControlloDiGestione.WKCdGDataModelObjects.WKPRSCostoAnno pCosti = new SNControlloDiGestione.WKCdGDataModelObjects.WKPRSCostoAnno(oconn);

                            SNControlloDiGestione.WKCdGDataModelObjects.WKPRSRicavoAnno pRicavi = new SNControlloDiGestione.WKCdGDataModelObjects.WKPRSRicavoAnno(oconn);

                            //richiama i dati pre presenti nel DB Abaco, in modo da non eseguire le query salvate nel prezzostorico per costi e ricavi
                            pCosti.Load(ElencoCosti, ianno, idRiferimento, idnotaio, mese, codsede);

                            //richiama i dati pre presenti nel DB Abaco, in modo da non eseguire le query salvate nel prezzostorico per costi e ricavi
                            pRicavi.Load(ElencoRicavi, ianno, idRiferimento, idnotaio, mese, codsede);

                            // No stored rows: zero-valued rows for every ASA cost item take their
                            // place, so the calculation still runs and saves zeros.
                            if (ElencoCosti.Count == 0)
                            {
                                ElencoCosti = setElencoCostiVuoto(ianno, mese, idRiferimento, idnotaio, codsede);
                            }
                            if (ElencoRicavi.Count == 0)
                            {
                                ElencoRicavi = setElencoRicaviVuoto(ianno, mese, idRiferimento, idnotaio, codsede);
                            }

                            //effettua il corretto accorpamento per i costi del riferimento dell'anno: se rif azienda ma notaio no accorpa
                            if (ElencoCosti.Count > 6)
                            {
                                // Merging runs only above six cost rows or ten revenue rows; at or
                                // below these counts the lists go to the percentage step
                                // unchanged.
                                SuiteNotaro.Olap.CCDGIndicatoriProvider.accorpaListaCosti(ref ElencoCosti);
                            }

                            //effettua il corretto accorpamento per i ricavi del riferimento dell'anno: se rif azienda ma notaio no accorpa
                            if (ElencoRicavi.Count > 10)
                            {
                                SuiteNotaro.Olap.CCDGIndicatoriProvider.accorpaListaRicavi(ref ElencoRicavi);
                            }

                            // Percentages are computed after any merge, so they refer to the final
                            // lists.
                            SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno.CalcolaPercentuali(ElencoCosti);
                            SNControlloDiGestione.WKCdGDataModelObjects.WKCdGRicavoAnno.CalcolaPercentuali(ElencoRicavi);

                            // The calculator gets 0 as its fourth argument and produces
                            // CostiStorici, the list saved below.
                            SNControlloDiGestione.WKCdGDataModelObjects.WKCalcolatoreCostoAtto ccat = new SNControlloDiGestione.WKCdGDataModelObjects.WKCalcolatoreCostoAtto(ianno, ElencoCosti, ElencoRicavi, (double)0, mese);
                            //effettua il calcolo percentuale e il calcolo su tutti i mesi anche quelli null che rimarranno a zero

                            lista_prezzostorico = ccat.CostiStorici;

                            SNControlloDiGestione.WKCdGDataModelObjects.WKPRSPrezzoAttoStorico sac = new SNControlloDiGestione.WKCdGDataModelObjects.WKPRSPrezzoAttoStorico(oconn);


                            try
                            {
                                //serve per inizializzare le stesse proprietà ed astrarre una chiave univoca fra curMeseStorico e tutto il resto
                                foreach (SNControlloDiGestione.WKCdGDataModelObjects.WKCdGPrezzoAttoStorico curMeseStorico in lista_prezzostorico)
                                {
                                    // For the pseudo-site, the code and description are written in
                                    // their display form, TUTTE and Tutte.
                                    if (codsede == "tutte")
                                    {
                                        curMeseStorico.CodSede = "TUTTE";
                                        curMeseStorico.DescrSede = "Tutte";
                                    }
                                    // The IDs of each record and of its details are reset to 0,
                                    // and each detail's IDPrezzoStorico is cleared, before Save is
                                    // called with -1.
                                    curMeseStorico.ID = 0;
                                    foreach (SNControlloDiGestione.WKCdGDataModelObjects.WKCdGDettaglioPrezzoAttoStorico curDet in curMeseStorico.Dettagli)
                                    {
                                        curDet.ID = 0;
                                        curDet.IDPrezzoStorico = 0;
                                    }
                                }

                                sac.Save(lista_prezzostorico, -1);
                            }
                            finally
                            {

                                // Dispose runs in finally, so the persister is released even when
                                // Save throws; the exception itself still leaves the method.
                                if (sac != null)
                                {
                                    sac.Dispose();
                                }
                            }

                        }

                    }

                    // Released after all sites and months of the pair, once its deletions are no
                    // longer needed.
                    oPrSt.Dispose();
                    oPrSt = null;

                }
            }
        }
        #endregion
        #region RIENPIE COSTI E RICAVI OLAP
        /// <summary>
        /// Fills the OLAP tables for years that have parcel data but no OLAP rows yet, then
        /// rebuilds the cubes. Years already in cdgOlapCommittenti or cdgOlapRicavi are collected
        /// first. Every year of stsRepParcIncassati or stsRepParcSospesi not among them then gets
        /// DeleteTabelle, CreaRecord and CreaINSOLAP. Any exception stops the rest and is logged
        /// with its stack trace.
        /// </summary>
        public void RiempiCdgOlap()
        {
            WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RiempiCdgOlap()", "INIZIO");

            try
            {
                List<string> anni = new List<string>();
                List<string> annidaaggiungere = new List<string>();

                WKConnection oconn = new WKConnection(eWKProduct.suite_notaro);
                oconn.Connect();

                WKConnection oconnCdG = new WKConnection(eWKProduct.suite_notaro_temporary);
                oconnCdG.Connect();

                // The progress event sends COlapClass messages to label1 through
                // olap_WorkingProgressEventHandler.
                COlapClass olap = new COlapClass(oconn, oconnCdG);
                olap.WorkingProgressEventHandler += new EventHandler(olap_WorkingProgressEventHandler);

                //ottengo la lista degli anni presenti in cdgOlaprCommittenti e cdgOlapRicavi
                string strSql = "SELECT DISTINCT anno FROM cdgOlapCommittenti UNION SELECT DISTINCT anno FROM cdgOlapRicavi";

                // A null reader skips the first list, so every parcel year is then treated as
                // missing.
                WKDR dr = oconnCdG.OpenDR(strSql);
                if (dr != null)
                {
                    try
                    {
                        try
                        {
                            while (!dr.eof())
                            {
                                // A row that fails is logged and skipped. An error in eof or Next
                                // leaves the loop through the outer catch and keeps the years read
                                // so far.
                                try
                                {
                                    string anno = dr.Field("anno").ToString();
                                    anni.Add(anno);
                                }
                                catch (Exception Ex) { WKLogService.WriteLog("Suite Notaro", "frmCDGDBAnalisiCubi->RiempiCdgOlap(): errore in fase di caricamento dei dati: " + Ex.ToString()); }

                                dr.Next();
                            }
                        }
                        catch (Exception Ex) { WKLogService.WriteLog("Suite Notaro", "frmCDGDBAnalisiCubi->RiempiCdgOlap(): errore in fase di caricamento dei dati: " + Ex.ToString()); }
                    }
                    finally
                    {
                        // The reader is closed and disposed in finally, whether or not reading
                        // failed.
                        dr.Close();
                        dr.Dispose();
                        dr = null;
                    }
                }

                //recupero la lista degli anni in StsRepParcIncassati e StsRepParcSospesi

                strSql = "SELECT DISTINCT pcr_Anno FROM stsRepParcIncassati UNION SELECT DISTINCT pcr_Anno FROM stsRepParcSospesi";

                // UNION removes duplicate years, so each missing year appears once in the second
                // list.
                dr = oconnCdG.OpenDR(strSql);
                if (dr != null)
                {
                    try
                    {
                        try
                        {
                            while (!dr.eof())
                            {
                                try
                                {
                                    bool giaPresente = false;

                                    string anno = dr.Field("pcr_Anno").ToString();
                                    // Years are compared as the text of the field values. OLAP
                                    // years Y-1 and Y against parcel years Y-2 and Y give only
                                    // Y-2.
                                    foreach (string item in anni)
                                    {
                                        if (anno == item)
                                            giaPresente = true;
                                    }
                                    if (!giaPresente)
                                    {
                                        annidaaggiungere.Add(anno);
                                    }
                                }
                                catch (Exception Ex) { WKLogService.WriteLog("Suite Notaro", "frmCDGDBAnalisiCubi->RiempiCdgOlap(): errore in fase di caricamento dei dati: " + Ex.ToString()); }
                                dr.Next();
                            }
                        }
                        catch (Exception Ex) { WKLogService.WriteLog("Suite Notaro", "frmCDGDBAnalisiCubi->RiempiCdgOlap(): errore in fase di caricamento dei dati: " + Ex.ToString()); }
                    }
                    finally
                    {
                        dr.Close();
                        dr.Dispose();
                        dr = null;
                    }
                }

                // Processes only the missing years; years that already have OLAP rows are not
                // rebuilt here.
                foreach (string anno in annidaaggiungere)
                {
                    int ianno = System.Convert.ToInt16(anno);

                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RiempiCdgOlap()", "INIZIO    olap.DeleteTabelle()");
                    // Clears the year's tables before its records and OLAP rows are created,
                    // following the same order as _RigeneraRevenues.
                    olap.DeleteTabelle(ianno);
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RiempiCdgOlap()", "FINE    olap.DeleteTabelle()");

                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RiempiCdgOlap()", "INIZIO    olap.CreaRecord() con parametro anno= " + ianno.ToString());
                    olap.CreaRecord(ianno);
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RiempiCdgOlap()", "FINE    olap.CreaRecord() con parametro anno= " + ianno.ToString());

                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RiempiCdgOlap()", "INIZIO    olap.CreaINSOLAP() con parametro anno= " + ianno.ToString());
                    olap.CreaINSOLAP(ianno);
                    WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RiempiCdgOlap()", "FINE    olap.CreaINSOLAP()");

                }


                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> RiempiCdgOlap()", "INIZIO  CreaCubi() ");
                // CreaCubi runs even when no year was missing.
                CreaCubi();
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi --> RiempiCdgOlap()", "FINE  CreaCubi() ");

                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RiempiCdgOlap()", "FINE");
            }
            catch (Exception e)
            {
                WKLogService.WriteLog(PathLog, "frmCDGDBAnalisiCubi->RiempiCdgOlap()", "Errore Elaborazione: " + e.ToString());
            }
        }

        #endregion

        #region FUNZIONI APPOGGIO X RICALCOLO PREZZI DA PR STORICO
        /// <summary>
        /// Builds one zero-valued cost row per ASA cost item from GetCostiASA(0, true), tagged with
        /// the given year, month, reference, notary and site. RicalcolaCostoAtto uses it when
        /// nothing is stored, so the calculator still sees every item.
        /// </summary>
        private List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno> setElencoCostiVuoto(int anno, int mese, int idRif, int idNot, string CodSede)
        {

            List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno> ElCosti = new List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno>();

            using (SuiteNotaro.WKContabilizzazione.WKContabProxy contab = new SuiteNotaro.WKContabilizzazione.WKContabProxy())
            {
                List<SuiteNotaro.WKContabilizzazione.WKContabCostoASA> ocostiasa = new List<SuiteNotaro.WKContabilizzazione.WKContabCostoASA>();
                ocostiasa = contab.GetCostiASA(0, true);
                SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno oCostoAnno = null;

                foreach (SuiteNotaro.WKContabilizzazione.WKContabCostoASA s in ocostiasa)
                {
                    oCostoAnno = new SNControlloDiGestione.WKCdGDataModelObjects.WKCdGCostoAnno();

                    oCostoAnno.CodCostoASA = s.CodASACosto;
                    oCostoAnno.DescrCostoASA = s.DescrCosto;
                    oCostoAnno.CodVoceCosto = s.CodASACosto;
                    oCostoAnno.DescrVoceCosto = s.DescrCosto;
                    oCostoAnno.CodSede = CodSede;
                    // The site code is also used as the site description, since no description is
                    // passed in.
                    oCostoAnno.DescrSede = CodSede;
                    oCostoAnno.IDRiferimento = idRif;
                    oCostoAnno.IDNotaio = idNot;
                    oCostoAnno.Anno = anno;
                    oCostoAnno.Valore = 0;
                    oCostoAnno.Mese = mese;

                    ElCosti.Add(oCostoAnno);
                }
            }
            return ElCosti;
        }


        /// <summary>
        /// Builds one revenue row per ASA area from GetAreeASA(0), with zero value and zero
        /// NroAtti, tagged with the given year, month, reference, notary and site.
        /// RicalcolaCostoAtto uses it when no revenue rows are stored.
        /// </summary>
        private List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGRicavoAnno> setElencoRicaviVuoto(int anno, int mese, int idRif, int idNot, string CodSede)
        {

            List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGRicavoAnno> ElRicavi = new List<SNControlloDiGestione.WKCdGDataModelObjects.WKCdGRicavoAnno>();
            using (SuiteNotaro.WKContabilizzazione.WKContabProxy contab = new SuiteNotaro.WKContabilizzazione.WKContabProxy())
            {
                List<SuiteNotaro.WKContabilizzazione.WKContabAreaASA> oareeasa = new List<SuiteNotaro.WKContabilizzazione.WKContabAreaASA>();
                oareeasa = contab.GetAreeASA(0);
                SNControlloDiGestione.WKCdGDataModelObjects.WKCdGRicavoAnno areaasa = null;

                foreach (SuiteNotaro.WKContabilizzazione.WKContabAreaASA area in oareeasa)
                {
                    areaasa = new SNControlloDiGestione.WKCdGDataModelObjects.WKCdGRicavoAnno();

                    areaasa.CodASA = area.CodASAArea;
                    areaasa.CodSede = CodSede;
                    areaasa.DescrASA = area.DescrArea;
                    // The site code is also used as the site description, as in
                    // setElencoCostiVuoto.
                    areaasa.DescrSede = CodSede;
                    areaasa.IDRiferimento = idRif;
                    areaasa.IDNotaio = idNot;
                    areaasa.Anno = anno;
                    areaasa.NroAtti = 0;
                    areaasa.Valore = 0;
                    areaasa.Mese = mese;

                    ElRicavi.Add(areaasa);
                }
            }
            return ElRicavi;
        }
        #endregion
    }

}
