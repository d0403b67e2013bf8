/*
 * Runs a data-update procedure from a small dialog. The update rebuilds yearly cost and revenue
 * data for each reference, and unless SoloRiepiloghi is set it then regenerates OLAP cube files. A
 * click on btnAggiorna creates anniStorici and picks the single-year path (_RigeneraRevenuesAnno)
 * or the multi-year path (_RigeneraRevenues). Both paths fill anniStorici, clear each year's
 * stored update date, and call CreaCosti and COlapClass for every reference. CreaCubi then runs
 * the cube scripts and copies the resulting files, and the click handler finally writes a fresh
 * update date for each processed year. The work runs synchronously, and progress stays visible
 * through label1, Application.DoEvents and timerDoEvent.
 */
using System;
using System.ComponentModel;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using System.IO;
using System.Data.OleDb;
using DevExpress.XtraEditors;
using DevExpress.LookAndFeel;
using DevComponents;
using DevComponents.DotNetBar;
using System.Diagnostics;

using WKSystem;
using WKSystem.WKUI.WKControls;
using WKSystem.WKServicesLibrary;
using WKSystem.WKXML;
using WKSystem.WKData;
using WKSystem.WKUI;
using System.Data;
using SNControlloDiGestione.WKCdGDataModelObjects;
using WKSN_Library;
using SuiteNotaro.Olap;
using SuiteNotaro.WKContabilizzazione;


namespace TorreTo
{
    /// <summary>
    /// The click path does all its work on the UI thread, so every long step is followed by Refresh
    /// or DoEvents calls to keep the labels repainting. Fields set by Initialize and by the two
    /// registry readers are shared by the other methods.
    /// </summary>
    public class frmCDGDBAnalisi: WKFlatForm
    {
        /// <summary>
        /// This is the Win32 CS_NOCLOSE class style, which disables the Close command of the window
        /// menu when it is ORed into CreateParams.ClassStyle.
        /// </summary>
        private const int CP_NOCLOSE_BUTTON = 0x200;
        /// <summary>
        /// Filled from an XML file by _ReadRegistryEntriesFile, which expects the collection to
        /// exist already. Each entry is disposed by _DestroyRegistryEntries.
        /// </summary>
        private WKRegistryEntryCollection RegistryEntries;
        /// <summary>
        /// The internal* fields are copied from the registry subkey named by the source-database
        /// entry in _ReadRegistryEntriesFile, and they stay empty strings until that read succeeds.
        /// </summary>
        private eWKDataProvider internalProvider;
        /// <summary>
        /// Set together with the CDG* fields in _ReadRegistryEntries. CDGDataBase is later passed
        /// as the second parameter of the stored procedure in PopolaDBIntermedio.
        /// </summary>
        private eWKDataProvider CDGProvider;
        /// <summary>
        /// Opened in Initialize only after the OLAP connection succeeds, and set to null when its
        /// own connect fails. A null value makes btnAggiorna_Click skip writing the update dates.
        /// </summary>
        private WKConnection ManagedConnection;
        /// <summary>
        /// The OLAP connection. PopolaDBIntermedio does not use it directly but opens a separate
        /// OleDb connection from its ConnectionString.
        /// </summary>
        private WKConnection Conn;
        private string internalDataBase = "" ;
        private string internalServer = "" ;
        private string internalPWD = "" ;
        private string internalWSID = "" ;
        private string CDGDataBase = "" ;
        private string CDGServer = "" ;
        private string CDGPWD = "" ;
        private string CDGWSID = "" ;

        /// <summary>
        /// Per-user log file. For a user named X the file is &lt;main path&gt;\CDG\Logs\X_CDG.log.
        /// Most log calls in this form pass this path, and a few write through the two-argument
        /// WriteLog overload instead.
        /// </summary>
        String pathLog = Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + @"\Logs\" + Environment.UserName + "_CDG.log" ;
     
        /// <summary>
        /// Ends with a directory separator so callers can append relative pieces such as
        /// "Tmp\lock.dat" or "Script\" directly.
        /// </summary>
        String PathCDG = Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + Path.DirectorySeparatorChar;
        /// <summary>
        /// Destination folder for copied cube files. It has no trailing separator, so CreaCubi
        /// inserts "\\" before each file name.
        /// </summary>
        String PathCubi = Path.Combine(WKSN_Reg.sn_PathMain + @"\Suite Notaro", "CDG") + Path.DirectorySeparatorChar + "Cubi";
        /// <summary>
        /// Years, as strings, handled by the current run. btnAggiorna_Click creates a new list and
        /// the regeneration methods add to it, so it must exist before either of them runs. It is
        /// read at the end of the click to write one update date per year.
        /// </summary>
        private List<String> anniStorici;
        public bool SoloCubi;
        /// <summary>
        /// When true, only CreaCosti runs. Table deletion, revenue creation, OLAP record creation
        /// and cube creation are all skipped, and _RigeneraRevenues starts from the current year
        /// instead of two years back.
        /// </summary>
        public bool SoloRiepiloghi;
        /// <summary>
        /// Only a value greater than zero selects the single-year path, so a negative value also
        /// takes the all-years path.
        /// </summary>
        public int iAnno; // 0 indica nessun anno in specifico
        /// <summary>
        /// Mirrors the last Initialize result. Both regeneration methods call Initialize only while
        /// this is false, so a failed connect is tried again on the next call.
        /// </summary>
        private bool _Initailized;

        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.Label label2;
        private System.ComponentModel.BackgroundWorker backgroundWorker1;
        private DevExpress.XtraEditors.MarqueeProgressBarControl marqueeProgressBarControl1;
        private DevComponents.DotNetBar.ButtonX btnAggiorna;
        private DevComponents.DotNetBar.ButtonX btnEsci;
        private System.ComponentModel.BackgroundWorker bckWorkerPricing;
        private System.Windows.Forms.Timer timerDoEvent;
        private System.Windows.Forms.Label labelRiep;

        /// <summary>
        /// Used as the caption of the connection-error message boxes in Initialize.
        /// </summary>
        private string m_Prodotto = "ABACO";

        /// <summary>
        /// Runs the all-years regeneration and then CreaCubi, and afterwards removes the lock file
        /// and creates the update marker under Cubi. backgroundWorker1_DoWork calls it. It relies
        /// on anniStorici already existing, because _RigeneraRevenues adds years to that list.
        /// </summary>
        private void RigeneraCubi()
        {
            // Gives the status text the background colour of the banner label2, so progress
            // appears in the banner's orange.
            label1.ForeColor = label2.BackColor;

            WKLogService.WriteLog(pathLog, "frmCDGDBAnalisi --> RigeneraCubi()", " INIZIO RigeneraCubi()");
            label1.Text = "Creazione Cubi OLAP";
            marqueeProgressBarControl1.Text = "Creazione Cubi OLAP";

            WKLogService.WriteLog(pathLog, "frmCDGDBAnalisi --> RigeneraCubi()", " INIZIO _RigeneraRevenues()");
            this._RigeneraRevenues();
            WKLogService.WriteLog(pathLog, "frmCDGDBAnalisi --> RigeneraCubi()", " FINE _RigeneraRevenues()");

            label1.Text = "Creazione File Cubi";
            marqueeProgressBarControl1.Text = "Creazione File Cubi";

            WKLogService.WriteLog(pathLog, "frmCDGDBAnalisi --> RigeneraCubi()", " INIZIO CreaCubi()");
            //Creazione file Cubi
            this.CreaCubi();
            WKLogService.WriteLog(pathLog, "frmCDGDBAnalisi --> RigeneraCubi()", " FINE CreaCubi()");

            marqueeProgressBarControl1.Visible = false;
            this.Refresh();

           
            this.label1.Text = "Operazione completata!";

            // Both file operations share one try with an empty catch, so a missing lock file or
            // Cubi folder does not stop the method from finishing.
            try
            {
                File.Delete(this.PathCDG + @"Tmp\lock.dat");
                File.Create(this.PathCDG + @"Cubi\update.dat");
            }
            catch
            {
            }
            // Brings the dialog back to the front after the external script processes launched by
            // CreaCubi.
            this.Activate();
            WKLogService.WriteLog(pathLog, "frmCDGDBAnalisi --> RigeneraCubi()", " FINE RigeneraCubi()");
        }

        /// <summary>
        /// Questa procedura inizializza le connessioni OLAP e Notaro.
        /// </summary>
        private bool Initialize()
        {
            // Connects the OLAP database first and the managed database only if that succeeds.
            // Each failure shows a message box with the exception text, disposes the failed
            // connection and sets its field to null. The final outcome is stored in _Initailized
            // and returned.
            bool result = true;
            if (result)
            {
                result = false;
                this.Conn = new WKConnection(eWKProduct.WKSuiteOLAP);
                try
                {
                    result = this.Conn.Connect();
                }
                catch (Exception errore)
                {
                    result = false;
                    MessageBox.Show(this, "Errore di accesso al database OLAP: " + errore.Message, m_Prodotto, MessageBoxButtons.OK, MessageBoxIcon.Error);
                }

                // A null Conn makes PopolaDBIntermedio return false without touching the database.
                if (!result)
                {
                    this.Conn.Dispose();
                    Conn = null;
                }
                else
                {
                    result = true;

                    if (result == true)
                    {
                        result = false;

                        // This branch is reached only after the OLAP connect succeeded. When OLAP
                        // fails, ManagedConnection keeps whatever value it had before.
                        this.ManagedConnection = new WKConnection(eWKProduct.ManagedNET);
                        try
                        {
                            result = this.ManagedConnection.Connect();
                        }
                        catch (Exception errore)
                        {
                            result = false;
                            MessageBox.Show(this, "Errore di accesso al database di Suite Notaro: " + errore.Message, m_Prodotto, MessageBoxButtons.OK, MessageBoxIcon.Error);
                        }

                        if (!result)
                        {
                            this.ManagedConnection.Dispose();
                            ManagedConnection = null;
                        }
                    }
                }
            }

            this._Initailized = result;
            return result;
        }
        // =============================================================================================================
        private void _DestroyRegistryEntries()
        {
            // Walks from the last index down so that RemoveAt(i) never shifts an entry that is
            // still waiting to be visited. Each entry is removed before it is disposed, then the
            // collection is disposed, and the field is cleared even when it was already null.
            if (this.RegistryEntries != null)
            {
                for (int i = this.RegistryEntries.Count - 1; i >= 0; i--)
                {
                    WKRegistryEntry item = this.RegistryEntries[i];
                    this.RegistryEntries.RemoveAt(i);
                    item.Dispose();
                    item = null;
                }
                this.RegistryEntries.Dispose();
            }
            this.RegistryEntries = null;
        }
        // =============================================================================================================
        private bool _ReadRegistryEntries()
        {

            // Reads the CDG database, server, PWD and WSID from a fixed HKLM subkey. Each value
            // goes both into a temporary WKRegistryEntry and into the CDG* fields. Any exception
            // during the reads makes the method return false, and the entry is discarded at the
            // end.
            bool result = true;

            WKRegistryEntry regEntry = new WKRegistryEntry();

            regEntry.SubSQLKey = "HKEY_LOCAL_MACHINE\\SOFTWARE\\PelsaFen\\sWinLEG\\SQL";

            try
            {
                regEntry.Provider = (int)eWKDataProvider.SQL;
                this.CDGProvider = eWKDataProvider.SQL;
                // The chained assignment stores each value twice, once in the temporary entry and
                // once in the field that outlives it.
                regEntry.Database = this.CDGDataBase = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, regEntry.SubSQLKey, "CDG_DATABASE");
                regEntry.Server = this.CDGServer = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, regEntry.SubSQLKey, "CDG_SERVER");
                regEntry.PWD = this.CDGPWD = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, regEntry.SubSQLKey, "PWD");
                regEntry.WSID = this.CDGWSID = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, regEntry.SubSQLKey, "WSID");
            }
            catch
            {
                string Messaggio = "Impossibile accedere alla chiave di registro " + regEntry.Name;
                result = false;
            }
            regEntry = null;
            return result;
        }


        /// <summary>
        ///  Legge la tabella xml in cui sono registrati i DB accedendo al registro
        /// </summary>
        private bool _ReadRegistryEntriesFile()
        {
            // Loads TorreTo.xml from the application start-up folder into the existing
            // RegistryEntries and looks up the source-database entry. If the entry is missing, a
            // warning is shown and false is returned. If the entry has a non-empty SubSQLKey, the
            // four internal* values are read from that key, and a read failure also warns and
            // returns false. An empty SubSQLKey returns true with nothing read.
            bool result = true;
            //Path del file XML in cui sono contenuti i path DB.
            this.RegistryEntries.LoadFromFileXML(Application.StartupPath, "TorreTo.xml");

            // The prefix is completed and shown only when the source-database entry is missing.
            string Message = "Non trovo ";

            bool isSetupDBMissing = false;

            if (this.RegistryEntries.GetRegistryEntry(enRegistryEntryTags.IOBJ_SOURCEDB) == null)
            {
                isSetupDBMissing = true;
                Message += "la key ManagedDataSource";
            }
            else
            {
                WKRegistryEntry regEntry = this.RegistryEntries.GetRegistryEntry(enRegistryEntryTags.IOBJ_SOURCEDB);

                if (regEntry.SubSQLKey != "")
                {
                    try
                    {
                        regEntry.Provider = (int)eWKDataProvider.SQL;
                        this.internalProvider = eWKDataProvider.SQL;

                        this.internalDataBase = regEntry.Database = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, regEntry.SubSQLKey, "DATABASE");
                        this.internalServer = regEntry.Server = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, regEntry.SubSQLKey, "SERVER");
                        this.internalPWD = regEntry.PWD = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, regEntry.SubSQLKey, "PWD");
                        this.internalWSID = regEntry.WSID = WKSharedTools.RegistryKeyRead(RegistryArea.LocalMachine, regEntry.SubSQLKey, "WSID");
                    }
                    catch
                    {
                        string Messaggio = "Impossibile accedere alla chiave di registro " + regEntry.Name;
                        MessageBox.Show(this, Messaggio, "Aggiornamento Archivi", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                        result = false;
                    }
                }
                regEntry = null;
            }

            if (isSetupDBMissing)
            {
                MessageBox.Show(this, Message, "Aggiornamento Archivi", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                result = false;
            }

            return result;
        }


        // =============================================================================================================
        protected override void Dispose(bool disposing)
        {
            // Cleanup runs only on an explicit dispose with a designer container. It destroys the
            // registry entries and clears the two connection fields before the base form disposes
            // its controls.
            if (disposing && (components != null))
            {
                this._DestroyRegistryEntries();
                this.Conn = null;
                this.ManagedConnection = null;
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Costruttori&C.
        /// <summary>
        /// The colour scheme is registered under the name that btnAggiorna and btnEsci use as
        /// CustomColorName, and this happens before InitializeComponent so the name exists when the
        /// buttons are built.
        /// </summary>
        public frmCDGDBAnalisi()
        {
            WKSystem.WKUI.WKControls.WKSystemUIInfo.CreateButtonTableSchemaOffice("ColoreBottoneAggiornamentoArchivi",
                                                                                Color.White,
                                                                                Color.FromArgb(255, 128, 0),
                                                                                Color.White,
                                                                                Color.FromArgb(255, 128, 0),
                                                                                Color.White);

            InitializeComponent();
            this.btnAggiorna.Enabled = true;
        }

        /// <summary>
        /// Only false changes anything: it hides labelRiep. Passing true leaves the current
        /// visibility as it is and does not show the label again.
        /// </summary>
        public void nascondiLabel(bool sRiep)
        {
            if (sRiep == false)
            {
                this.labelRiep.Visible = false;
            }
        }

        #endregion

        /// <summary>
        /// Adds CP_NOCLOSE_BUTTON to the window class style, so the title-bar close command is
        /// disabled and the dialog is left through btnEsci.
        /// </summary>
        protected override CreateParams CreateParams
        {
            get
            {
                CreateParams CP = base.CreateParams;
                CP.ClassStyle = CP.ClassStyle | CP_NOCLOSE_BUTTON;
                return CP;
            }
        }

        /// <summary>
        /// Runs a stored procedure on a new OleDb connection that uses the OLAP connection string.
        /// It needs both ManagedConnection and Conn to be non-null. It returns true only after
        /// ExecuteNonQuery completes. Any exception is shown in a message box, printed to the
        /// console, and leaves the result false.
        /// </summary>
        private bool PopolaDBIntermedio()
        {
            bool result = false;

            if (ManagedConnection != null)
            {
                string myQuery = "dbo.sp_PopolaDBIntermedio";

                if (this.Conn != null)
                {
                    using (OleDbConnection cn = new OleDbConnection(this.Conn.ConnectionString))
                    {
                        OleDbCommand myCommand = new OleDbCommand(myQuery, cn);
                        myCommand.CommandType = CommandType.StoredProcedure;
                        // OleDb binds "?" placeholders by position, so the managed DataSource must
                        // be added first and the CDG database name second. A null value for either
                        // is sent as an empty string.
                        myCommand.Parameters.AddWithValue("?", this.ManagedConnection.DataSource ?? "");
                        myCommand.Parameters.AddWithValue("?", this.CDGDataBase ?? "");
                        try
                        {
                            cn.Open();
                            myCommand.Connection = cn;
                            // 10800 seconds equals three hours, allowing a long-running procedure
                            // before the command times out.
                            myCommand.CommandTimeout = 10800;
                            myCommand.ExecuteNonQuery();
                            cn.Close();
                            result = true;
                        }
                        catch (Exception ex)
                        {
                            MessageBox.Show(ex.Message);
                            Console.WriteLine(ex.Message);
                        }


                        myCommand = null;
                    }
                }
            }
            return result;
        }


        /// <summary>
        /// Backs up the existing cubes, runs every .vbs script in PathCDG\Script one after another,
        /// compares the new cubes with the backup, and copies all .cub files to PathCubi. Any
        /// failure before the copy step is logged and skips the remaining steps. The label ends on
        /// the "terminata" text either way.
        /// </summary>
        private void CreaCubi()
        {
            label1.Text = "Creazione Cubi OLAP";
            this.Refresh();
            Application.DoEvents();
            // One Process object serves every script. Its StartInfo is set again on each pass, and
            // the object is closed once after the loop.
            Process shellScript = new Process();

            try
            {
                // COPIO PRIMA LA BACKUP
                WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI", "Copia backup Cubi OLAP");
                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCubi()", " INIZIO CreaCopiaBackup()");
                // The backup is taken before any script runs, matching the later step whose log
                // text says the new cubes are compared with the backup copy.
                Program.CreaCopiaBackup();
                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCubi()", " FINE CreaCopiaBackup()");
            
                //PROCESSO
                WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI", "Creazione Cubi OLAP");
                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCubi()", " INIZIO Creazione Cubi OLAP");

                DirectoryInfo Dir = new DirectoryInfo(PathCDG + @"Script\");
                // An empty Script folder runs no scripts, but the comparison and copy steps still
                // follow.
                FileInfo[] filesCube = Dir.GetFiles("*.vbs");
                foreach (FileInfo file in filesCube)
                {
                    // The shown name drops the extension, so "Sales.vbs" becomes "Creazione Cubo
                    // OLAP: Sales". Replace removes every ".vbs" occurrence in the name, not only
                    // the final one.
                    label1.Text = "Creazione Cubo OLAP: " + file.Name.Replace(".vbs", "");
                    
                    WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI", label1.Text);
                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCubi()", label1.Text);
                    this.Refresh();
                    Application.DoEvents();
                  
                    // On a 32-bit system the script runs through cscript found on the PATH. On a
                    // 64-bit system it runs through the 32-bit wscript.exe in SysWOW64. In both
                    // cases //B selects batch mode, which suppresses script error and prompt
                    // display, and //nologo suppresses the banner.
                    bool x64 = WKOperatingSystemInfo.Is64Bit();
                    if (!x64)
                    {
                        shellScript.StartInfo.FileName = "cscript";
                        // The script path is wrapped in quotes so that folders containing spaces
                        // reach the script host as a single argument.
                        shellScript.StartInfo.Arguments = "//B //nologo \"" + this.PathCDG + @"Script\" + file.Name + "\"";
                        shellScript.StartInfo.WindowStyle = ProcessWindowStyle.Hidden;
                        shellScript.StartInfo.UseShellExecute = false;
                        shellScript.StartInfo.CreateNoWindow = true;

                        WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI x86 --> ", shellScript.StartInfo.Arguments);
                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->CreaCubi x86 --> ", shellScript.StartInfo.Arguments);
                        
                        shellScript.Start();

                        // Waiting here makes the scripts run strictly one at a time. The exit code
                        // is not read.
                        shellScript.WaitForExit();

                        
                    } else {

                        shellScript.StartInfo.FileName = "C:\\WINDOWS\\SysWOW64\\wscript.exe";
                        shellScript.StartInfo.Arguments = "//B //nologo \"" + this.PathCDG + @"Script\" + file.Name + "\"";
                        shellScript.StartInfo.WindowStyle = ProcessWindowStyle.Hidden;
                        shellScript.StartInfo.UseShellExecute = false;
                        shellScript.StartInfo.CreateNoWindow = true;

                        WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI x64 --> ", shellScript.StartInfo.Arguments);
                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->CreaCubi x64 --> ", shellScript.StartInfo.Arguments);
                       
                        shellScript.Start();

                        shellScript.WaitForExit();
                     
                    }

                    // Success is logged only when <main>\CDG\Cubi\@<script name>.cub exists; for
                    // example Sales.vbs is checked against @Sales.cub. A missing file is simply
                    // not logged, and the loop continues.
                    if (File.Exists(Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + @"\Cubi\@" + file.Name.Replace(".vbs", "") + ".cub"))
                    {
                        WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI", label1.Text + " CREATO");
                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->CreaCubi()", label1.Text + " CREATO");
                    }
                }

                WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI", "INIZIO: Confronta nuovi Cubi OLAP con copia bkp");
                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->CreaCubi()", "INIZIO: Confronta nuovi Cubi OLAP con copia bkp");

                Program.ConfrontaCubi();

                WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI", "FINE: Confronta nuovi Cubi OLAP con copia bkp");
                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->CreaCubi()", "FINE: Confronta nuovi Cubi OLAP con copia bkp");

                try
                {
                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->CreaCubi()", "INIZIO - Copia da: " + Path.Combine(WKSN_Reg.sn_PathMain, "CDG") + @"\Cubi" + " a: " + PathCubi);
                    // Every .cub file in CDG\Cubi is copied over any existing file of the same
                    // name. Each file has its own try, so one failed copy is logged and the
                    // remaining files are still attempted.
                    string[] files = System.IO.Directory.GetFiles(Path.Combine(WKSN_Reg.sn_PathMain, "CDG\\Cubi"), "*.cub");
                    if (files != null && files.Length > 0)
                    {
                        foreach (string s in files)
                        {
                            try
                            {
                                System.IO.FileInfo fi = new System.IO.FileInfo(s);
                                // The target folder is created on demand, and the path built here
                                // is the same as PathCubi.
                                if (!System.IO.Directory.Exists(PathCubi))
                                {
                                    System.IO.Directory.CreateDirectory(Path.Combine(WKSN_Reg.sn_PathMain + @"\Suite Notaro", "CDG") + @"\Cubi");
                                }
                                File.Copy(s, this.PathCubi + "\\" + fi.Name, true);
                            }
                            catch (Exception ex)
                            {
                                WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI", label1.Text + " errore foreach= " + ex.Message);
                                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->CreaCubi()", label1.Text + " errore foreach= " + ex.Message);
                            }
                        }
                    }
                }
                catch (Exception ex)
                {
                    WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI", label1.Text + " errore = " + ex.Message);
                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->CreaCubi()", label1.Text + " errore = " + ex.Message);
                }
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("frmCDGDBAnalisi->CREA CUBI", label1.Text + " errore = " + ex.Message);
                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->CreaCubi()", label1.Text + " errore = " + ex.Message);
            }
            
            Application.DoEvents();
            this.Refresh();

            // Close releases the resources of the last started process.
            shellScript.Close();
            shellScript = null;

           
            this.label1.Text = "Creazione Cubi OLAP terminata";
            this.label1.Refresh();
            Application.DoEvents();
            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->CreaCubi()", "Creazione Cubi OLAP terminata");
        }

        /// <summary>
        /// Treats a file as locked when it cannot be opened for appending. FileMode.Append creates
        /// a missing file, so a non-existent path is created and reported as not locked. Any other
        /// exception, such as a denied share or access, returns true.
        /// </summary>
        private bool IsLocked(string MyFile)
        {
            try
            {
                System.IO.Stream s = System.IO.File.Open(MyFile, System.IO.FileMode.Append);
                s.Close();
                return false;
            }
            catch
            {
                return true;
            }
        }


        /// <summary>
        /// Runs the whole update synchronously. btnAggiorna is disabled at the start and is not
        /// enabled again anywhere in this form, and btnEsci_Click uses that disabled state to tell
        /// that work has begun.
        /// </summary>
        private void btnAggiorna_Click(object sender, System.EventArgs e)
        {
            this.btnAggiorna.Enabled = false;
            label1.Text = marqueeProgressBarControl1.Text = "Creazione Costi Revenues e Pricing";
            // Shows the status label and the marquee bar, which the designer creates hidden.
            this.label1.Visible = this.marqueeProgressBarControl1.Visible = true;

            this.btnAggiorna.Enabled = false;

            // A Windows Forms timer ticks only while messages are being pumped, which happens
            // during the Application.DoEvents calls made by the long steps. Every 1500 ms those
            // ticks repaint the form.
            this.timerDoEvent.Enabled = true;
            this.timerDoEvent.Start();

            // A fresh list per click makes the dates written at the end cover only the years
            // handled by this run.
            this.anniStorici = new List<String>();
           
            // A positive iAnno regenerates that year alone. Zero or a negative value regenerates
            // the configured range of past years.
            if (this.iAnno > 0)
            {
                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->btnAggiorna_Click()", "INIZIO  _RigeneraRevenuesAnno()");
                // aggiorna revenues dati anno selezionato
                this._RigeneraRevenuesAnno();
            }
            else
            {
                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->btnAggiorna_Click()", "INIZIO  _RigeneraRevenues()");
                // aggiorna revenues tutti gli anni
                this._RigeneraRevenues();
            }
            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->btnAggiorna_Click()", "FINE  _RigeneraRevenues()");

             // In summaries-only mode no cube files are produced, so the scripts and the copy step
             // are skipped.
             if (this.SoloRiepiloghi == false)
             {
                 WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->btnAggiorna_Click()", "INIZIO  CreaCubi()");
                 //Creazione file Cubi
                 CreaCubi();
                 WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->btnAggiorna_Click()", "FINE  CreaCubi()");
             }

            this.marqueeProgressBarControl1.Visible = false;
            this.Refresh();

            
            this.label1.Text = "Operazione completata!";

            this.timerDoEvent.Stop();
            this.timerDoEvent.Enabled = false;

            //''' SALVATAGGIO NUOVA DATA AGGIORNAMENTO IN TABELLA CONFIGURAZIONE

            if (ManagedConnection != null)
            {
                try
                {
                    // One date-time is written per processed year under a key made of a fixed
                    // prefix plus the year string. If no years were added, for example because the
                    // configured range was empty, nothing is written.
                    if (this.anniStorici != null && this.anniStorici.Count > 0)
                    {
                        // The ":" in a custom format is replaced by the culture's time separator.
                        // Replace turns a "." separator back into ":" so the stored text always
                        // has the form dd/MM/yyyy HH:mm.
                        string dataAggiornamento = DateTime.Now.ToString("dd/MM/yyyy HH:mm").Replace(".", ":");
                        foreach (String s in this.anniStorici)
                        {
                            WKSN_LibQuery.InsertInConfigurazione(ManagedConnection,0,0,0, dataAggiornamento, "DATA_ABACO_" + s);
                        }
                    }
                }
                catch (Exception ex)
                {
                    // A failed insert is only logged through the default log, so the dialog still
                    // reports completion.
                    WKLogService.WriteLog("frmCDGDBAnalisi-->btnAggiorna_Click()", "Errore di salvataggio della data di aggiornamento: " + ex.Message.ToString());
                }
            }
            
        }
       
        /// <summary>
        /// The single-year counterpart of _RigeneraRevenues, working on iAnno. It opens its own
        /// managed and OLAP connections for COlapClass and CreaCosti, but deletes the stored update
        /// date through the ManagedConnection field. Both local connections are closed and disposed
        /// at the end.
        /// </summary>
        private void _RigeneraRevenuesAnno()
        {
            if (!this._Initailized)
            {
                this.Initialize();
            }
            label1.ForeColor = label2.BackColor;
            this.label1.Text = "Fase: Creazione Costi Ricavi & Pricing";
            this.marqueeProgressBarControl1.Text = "Creazione Costi";

            WKLogService.WriteLog("frmCDGDBAnalisi", "_RigeneraRevenues INIZIO");

            WKConnection myConnMan = new WKConnection(eWKProduct.ManagedNET);
            // The return values of both Connect calls are not checked, so the following calls run
            // on whatever state the connections are in.
            myConnMan.Connect();

            WKConnection myConn = new WKConnection(eWKProduct.WKSuiteOLAP);
            myConn.Connect();

            ArrayList riferimenti = WKSN_LibFunctions.GetLista_Riferimenti(myConnMan);
            // The reference list is loaded and then passed through CtrVisRiferimenti, and only the
            // list it returns is processed.
            riferimenti = WKSN_LibFunctions.CtrVisRiferimenti(myConnMan, riferimenti);

            COlapClass olap = new COlapClass(myConnMan, myConn);
            // The OLAP object reports progress text through this event, and the handler copies
            // that text into label1.
            olap.WorkingProgressEventHandler += olap_WorkingProgressEventHandler;

            WKLogService.WriteLog("frmCDGDBAnalisi", "_RigeneraRevenues INIZIO");

            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "INIZIO");

            // Adds to the list created by btnAggiorna_Click, so this method must not run before
            // that list exists.
            this.anniStorici.Add(iAnno.ToString());
            try
            {
                if (this.anniStorici != null && this.anniStorici.Count > 0)
                {
                    string dataAggiornamento = DateTime.Now.ToString("dd/MM/yyyy HH:mm").Replace(".", ":");
                    foreach (String s in this.anniStorici)
                    {
                        // The stored update date for the year is removed before the data is
                        // rebuilt. If the run stops before the end of btnAggiorna_Click, the year
                        // is left without a date.
                        WKSN_LibQuery.DeleteInConfigurazione(ManagedConnection,0,0,0, dataAggiornamento, "DATA_ABACO_" + s);
                    }
                }
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("frmCDGDBAnalisi-->_RigeneraRevenues()()", "Errore di cancellazione della data di aggiornamento: " + ex.Message.ToString());
            }
            
            if (this.SoloRiepiloghi == false)
            {
                // The year's OLAP tables are cleared once before any reference is processed.
                olap.DeleteTabelle(iAnno);
            }

            // Holds the last processed ID, so consecutive entries with the same ID are handled
            // once. Because it starts at 0, an entry whose ID is 0 never triggers CreaCosti or
            // CreateRevenues.
            int idRiferimento = 0;
       
            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenuesAnno()", "ANNO: " + iAnno.ToString());
            WKLogService.WriteLog("frmCDGDBAnalisi", "_RigeneraRevenuesAnno ANNO: " + iAnno.ToString());

            for (int i = 0; i < riferimenti.Count; i++)
            {
                WKSN_ItemCombo Rifer = riferimenti[i] as WKSN_ItemCombo;
                if (Rifer.ID != idRiferimento)
                {
                    idRiferimento = Rifer.ID;
                    
                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenuesAnno()", "INIZIO CreaCosti()");
                    this.CreaCosti(idRiferimento, idRiferimento, myConnMan, iAnno, false);
                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenuesAnno()", "FINE CreaCosti()");

                    WKLogService.WriteLog("frmCDGDBAnalisi", "_RigeneraRevenues RIFERIMENTO: " + Rifer.Descrizione);
                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "Elaborato RIFERIMENTO: " + Rifer.Descrizione);

                    if (this.SoloRiepiloghi == false)
                    {
                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "INIZIO  olap.CreateRevenues()");
                        olap.CreateRevenues(idRiferimento, idRiferimento, iAnno);
                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "FINE  olap.CreateRevenues()");

                    }
                }

                // This block sits inside the reference loop, so CreaRecord and CreaINSOLAP run
                // once for every list entry, including entries skipped as repeats. In
                // _RigeneraRevenues they run once per year instead.
                if (this.SoloRiepiloghi == false)
                {
                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "INIZIO    olap.CreaRecord() con parametro anno= " + iAnno.ToString());
                    olap.CreaRecord(iAnno);
                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "INIZIO    olap.CreaINSOLAP() con parametro anno= " + iAnno.ToString());
                    olap.CreaINSOLAP(iAnno);
                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "FINE    olap.CreaINSOLAP()");
                }
            }

            WKLogService.WriteLog("frmCDGDBAnalisi", "_RigeneraRevenues FINE");

            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "FINE elaborazione");

            myConnMan.Close();
            myConnMan.Dispose();
            myConnMan = null;

            myConn.Close();
            myConn.Dispose();
            myConn = null;
        }

        /// <summary>
        /// If btnAggiorna is already disabled the attempt is logged, and the dialog is still
        /// closed. Cancellation of backgroundWorker1 is requested only when it is busy, and any
        /// exception from that request is ignored.
        /// </summary>
        private void btnEsci_Click(object sender, System.EventArgs e)
        {
            if (this.btnAggiorna.Enabled == false)
            {
                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisiCubi->btnEsci_Click()", "Tentativo di chiusura form durante l'elaborazione.");
            }

            try
            {
                if (this.backgroundWorker1.IsBusy)
                {
                    this.backgroundWorker1.CancelAsync();
                }
            }
            catch
            {
            }
            finally
            {
                // Close sits in finally, so the dialog closes whatever happens with the
                // cancellation request.
                this.Close();
            }
        }

        /// <summary>
        /// The worker runs the all-years regeneration and cube build through RigeneraCubi.
        /// </summary>
        private void backgroundWorker1_DoWork(object sender, DoWorkEventArgs e)
        {
            RigeneraCubi();
        }

        private void backgroundWorker1_ProgressChanged(object sender, ProgressChangedEventArgs e)
        {
        }

        private void backgroundWorker1_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
        }
        private void bckWorkerPricing_DoWork(object sender, System.ComponentModel.DoWorkEventArgs e)
        {
        }

        /// <summary>
        /// Connects if needed, sets the pricing phase texts and logs start and end. The COlapClass
        /// created here is disposed at once, with no calls made on it.
        /// </summary>
        private void _RigeneraPricing()
        {
            WKLogService.WriteLog(pathLog, "frmCDGDBAnalisi->_RigeneraPricing()", "INIZIO");

            if (!this._Initailized)
            {
                this.Initialize();
            }
            label1.ForeColor = label2.BackColor;
            this.label1.Text = "Fase: Creazione Pricing";
            this.marqueeProgressBarControl1.Text = "Creazione Pricing";
            using (COlapClass olap = new COlapClass())
            {
            }

            WKLogService.WriteLog(pathLog, "frmCDGDBAnalisi->_RigeneraPricing()", "FINE");
            
        }

        /// <summary>
        /// Regenerates several past years. For each year it optionally clears the OLAP tables, runs
        /// CreaCosti and optionally CreateRevenues for each distinct reference, then builds the
        /// OLAP records. Its own pair of connections is opened here and closed at the end.
        /// </summary>
        private void _RigeneraRevenues()
        {
           
            if (!this._Initailized)
            {
                this.Initialize();
            }

            label1.ForeColor = label2.BackColor;

            this.label1.Text = "Fase: Creazione Costi Ricavi & Pricing";
            this.marqueeProgressBarControl1.Text = "Creazione Costi";
            
            WKLogService.WriteLog("frmCDGDBAnalisi", "_RigeneraRevenues INIZIO");
            
            WKConnection myConnMan = new WKConnection(eWKProduct.ManagedNET);
            myConnMan.Connect();

            WKConnection myConn = new WKConnection(eWKProduct.WKSuiteOLAP);
            myConn.Connect();

            ArrayList riferimenti = WKSN_LibFunctions.GetLista_Riferimenti(myConnMan);
            riferimenti = WKSN_LibFunctions.CtrVisRiferimenti(myConnMan, riferimenti);

            COlapClass olap = new COlapClass(myConnMan, myConn);
            olap.WorkingProgressEventHandler += olap_WorkingProgressEventHandler;

            WKLogService.WriteLog("frmCDGDBAnalisi", "_RigeneraRevenues INIZIO");

            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "INIZIO");

            // The number of configured historical years sets the last year offset. Offsets run
            // from primoAnno to ultimiAnni inclusive, counted back from the current year Y. With
            // ultimiAnni = 4, the normal mode handles Y-2, Y-3 and Y-4, while summaries-only mode
            // handles Y down to Y-4, five years. If ultimiAnni is below primoAnno, no year is
            // processed.
            int ultimiAnni = WKSN_LibFunctions.GetABACOStoricoNumAnniConfig(myConnMan);
            int i = 2;
            if (this.SoloRiepiloghi == true)
            {
                i = 0;
            }
            int primoAnno = i;
            for (; i <= ultimiAnni; i++)
            {
                this.anniStorici.Add((DateTime.Now.Year - i).ToString());
            }
            try
            {
                if (this.anniStorici != null && this.anniStorici.Count > 0)
                {
                    string dataAggiornamento = DateTime.Now.ToString("dd/MM/yyyy HH:mm").Replace(".", ":");
                    foreach (String s in this.anniStorici)
                    {
                        // Each year's stored update date is cleared before regeneration, and the
                        // click handler writes it again only after all the work has finished.
                        WKSN_LibQuery.DeleteInConfigurazione(ManagedConnection, 0, 0, 0, dataAggiornamento, "DATA_ABACO_" + s);
                    }
                }
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("frmCDGDBAnalisi-->_RigeneraRevenues()()", "Errore di cancellazione della data di aggiornamento: " + ex.Message.ToString());
            }
            
            // Walks the same offsets that filled anniStorici, so every listed year is regenerated.
            for (i = primoAnno; i <= ultimiAnni; i++)
            { 
                
                    if (this.SoloRiepiloghi == false)
                    {
                        olap.DeleteTabelle(DateTime.Now.Year - i);
                    }
                    
                    int idRiferimento = 0;
                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "ANNO: " + (DateTime.Now.Year - i).ToString());
                    WKLogService.WriteLog("frmCDGDBAnalisi", "_RigeneraRevenues ANNO: " + (DateTime.Now.Year - i).ToString());

                    // Same repeat filtering as the single-year path: only an ID different from the
                    // previous entry starts new work, and ID 0 is never processed.
                    for (int j = 0; j < riferimenti.Count; j++)
                    {
                        WKSN_ItemCombo Rifer = riferimenti[j] as WKSN_ItemCombo;
                        if (Rifer.ID != idRiferimento)
                        {
                            idRiferimento = Rifer.ID;
                            
                            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "INIZIO CreaCosti()");
                            this.CreaCosti(idRiferimento, idRiferimento, myConnMan, (DateTime.Now.Year - i), false);
                            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "FINE CreaCosti()");
                            
                            WKLogService.WriteLog("frmCDGDBAnalisi", "_RigeneraRevenues RIFERIMENTO: " + Rifer.Descrizione);
                            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "Elaborato RIFERIMENTO: " + Rifer.Descrizione);

                            if (this.SoloRiepiloghi == false)
                            {
                                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "INIZIO  olap.CreateRevenues()");
                                olap.CreateRevenues(idRiferimento, idRiferimento, (DateTime.Now.Year - i));
                                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "FINE  olap.CreateRevenues()");
                            }
                        }
                    }

                    // Runs once per year, after every reference of that year has been processed.
                    if (this.SoloRiepiloghi == false)
                    {
                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "INIZIO    olap.CreaRecord() con parametro anno= " + (DateTime.Now.Year - i).ToString());
                        olap.CreaRecord((DateTime.Now.Year - i));
                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "INIZIO    olap.CreaINSOLAP() con parametro anno= " + (DateTime.Now.Year - i).ToString());
                        olap.CreaINSOLAP((DateTime.Now.Year - i));
                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "FINE    olap.CreaINSOLAP()");
                    }
            }
            WKLogService.WriteLog("frmCDGDBAnalisi", "_RigeneraRevenues FINE");

            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi->_RigeneraRevenues()", "FINE elaborazione");

            myConnMan.Close();
            myConnMan.Dispose();
            myConnMan = null;

            myConn.Close();
            myConn.Dispose();
            myConn = null;
        }
        
        /// <summary>
        /// Rebuilds the yearly and monthly cost rows for year ianno. Summary definitions are
        /// collected from configuration for each reference/notary pair. For each summary that
        /// resolves to an accounting area, the existing rows are deleted, each site's totals are
        /// valued, and one annual row (Mese 0) plus one row per monthly amount are saved. When ora
        /// is true, the valuation period ends now instead of on December 31.
        /// </summary>
        private void CreaCosti(int idRiferimento, int idnotaio, WKConnection oconn, int ianno, bool ora)
        {
            WKCDAOpzioniABACO opzioni = new WKCDAOpzioniABACO();

            #region inserimento costi in cdaCostiAnno

            ArrayList risultati = WKSN_LibFunctions.GetLista_RifAssNotai(oconn, true, true, true, true);

            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", "INIZIO valorizzazione riepiloghi ");
            for (int k = 0; k < risultati.Count; k++)
            {
                WKSN_ItemComboEx Rifer = risultati[k] as WKSN_ItemComboEx;
                string tipo = "A";


                int IndTipoCont;
                // The accounting type defaults to "A". A stored 1 gives "M" and a stored 0 keeps
                // "A". Any other number, or text that does not parse, leaves "A", and only type
                // "A" pairs get a summary.
                if (int.TryParse(WKSN_LibQuery.GetValoreConfigurazione(oconn, 0, 0, 0, "ABACO_TIPOCONT_" + Rifer.ID), out IndTipoCont))
                {
                    switch (IndTipoCont)
                    {
                        case 0:
                            tipo = "A";
                            break;
                        case 1:
                            tipo = "M";
                            break;
                    }
                }

                if (tipo == "A")
                {
                    string riepiloghi = "";
                    // The summary definition is read from a configuration key built from the
                    // reference ID and the notary ID joined by underscores.
                    riepiloghi = WKSN_LibQuery.GetValoreConfigurazione(oconn, 0, 0, 0, "RIEPILOGO_" + Rifer.ID.ToString() + "_" + Rifer.IDNotaio);
                    opzioni.Riepiloghi.Add(new WKCDARiepiloghiOpzioniABACO(Rifer.Descrizione, riepiloghi, Rifer.ID, Rifer.IDNotaio));
                }
            }
         
            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", "FINE valorizzazione riepiloghi. Count Result: " + opzioni.Riepiloghi.Count.ToString());

          
            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", "INIZIO elaborazione riepiloghi (ciclo su ogni riepilogo ottenuto)");

            foreach (WKCDARiepiloghiOpzioniABACO infoRiep in opzioni.Riepiloghi)
            {
                if (infoRiep.Riepilogo.ToLower() != null)
                {
                    WKContabProxy oContab = new WKContabProxy();
                    WKCRipilogoCollection vociRiepilogo = null;
                    string strAreaContabile = "";

                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi--> CreaCosti", " INIZIO Elaborazione riepilogo con ID: " + infoRiep.ID + "; IDAssociazione: " + infoRiep.IDAssociazione + "; IDNotaio: " + infoRiep.IDNotaio);

                    // When the notary ID equals the association ID and is positive, the notary's
                    // own accounting code is used. Otherwise the association's code is used.
                    if (infoRiep.IDNotaio == infoRiep.IDAssociazione && infoRiep.IDNotaio > 0)
                    {

                        strAreaContabile = WKSN_LibFunctions.GetCodiceContab(oconn, infoRiep.IDNotaio, 0);
                    }
                    else
                    {
                        strAreaContabile = WKSN_LibFunctions.GetCodiceContab(oconn, 0, infoRiep.IDAssociazione);
                    }

                    WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", " strDCAreaContabile etratta per  riepilogo elaborato: " + strAreaContabile);

                    // An empty accounting code skips the summary entirely, and its existing rows
                    // are not deleted either.
                    if (!(strAreaContabile == ""))
                    {
                        WKPRSCostoAnno myObj = new WKPRSCostoAnno(oconn);

                        List<WKCdGCostoAnno> ElementiTempCosti = new List<WKCdGCostoAnno>();

                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", " INIZIO carica dati da cdaCostiAnno con parametri: Anno =" + ianno + "; IDAssociazione =" + infoRiep.IDAssociazione + "; IDNotaio =" + infoRiep.IDNotaio);
                        // All existing rows for this year, association and notary are loaded and
                        // deleted before new ones are saved, so running the method again replaces
                        // the data instead of adding to it.
                        myObj.Load(ElementiTempCosti, ianno, infoRiep.IDAssociazione, infoRiep.IDNotaio);
                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", " FINE carica dati da cdaCostiAnno. Count Result: " + ElementiTempCosti.Count);

                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", " INIZIO DeleteAll risultati caricati ");
                        myObj.DeleteAll(ElementiTempCosti);
                        WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", " FINE DeleteAll risultati caricati ");


                        #region ciclo sulle sedi dello studio area contabile in esame

                        ElementiTempCosti = null;
                        bool haSediRiep = false;

                        ArrayList oareasediRiep = new ArrayList();


                        // Per-site valuation is used only when there are at least two sites. With
                        // one site or none the list is emptied, and just the placeholder below is
                        // processed.
                        oareasediRiep = oContab.CaricaSediContabDC();

                        if (oareasediRiep.Count > 1)
                        {
                            haSediRiep = true;
                        }
                        else
                        {
                            oareasediRiep = new ArrayList(); // se è solo uno svuotare la collection
                        }

                        // The placeholder entry gathers costs that have no site. Its code is
                        // swapped for an empty string when valuing, and its description becomes
                        // DescrSede.
                        WKSN_ItemComboDescr sedeNonAssegnata = new WKSN_ItemComboDescr("Nessuna sede", "SEDE_ND", 0); //per gestire sedi non assegnate ai costi anno
                        oareasediRiep.Add(sedeNonAssegnata);

                        string codiceSedeItem = "";

                        // With three sites the loop makes four passes: one per site code and a
                        // last pass with an empty code for unassigned costs. Without per-site mode
                        // the only entry is the placeholder, which is valued for all sites and
                        // stored as SEDE_ND, and the loop then breaks.
                        for (int i = 0; i < oareasediRiep.Count; i++)
                        {
                            WKSN_ItemComboDescr item = (WKSN_ItemComboDescr)oareasediRiep[i];
                            codiceSedeItem = item.Codice.ToString();



                            WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", " INIZIO oContab.ValorizzaRiepilogo() con periodo Tutto l'anno");

                            if (codiceSedeItem == "SEDE_ND")
                            {
                                codiceSedeItem = ""; //devono andare con valore sede vuoto, per poter aggiornare record che non hanno un codice sede assegnato
                            }
                            if (haSediRiep)
                            {
                                // The valuation period starts on January 1 of ianno and ends on
                                // December 31, or at the current moment when ora is true.
                                vociRiepilogo = oContab.ValorizzaRiepilogo(strAreaContabile, infoRiep.Riepilogo, new DateTime(ianno, 1, 1), ora ? DateTime.Now : new DateTime(ianno, 12, 31), codiceSedeItem, true);
                            }
                            else
                            {
                                codiceSedeItem = "SEDE_ND";
                                vociRiepilogo = oContab.ValorizzaRiepilogo(strAreaContabile, infoRiep.Riepilogo, new DateTime(ianno, 1, 1), ora ? DateTime.Now : new DateTime(ianno, 12, 31), "", false);
                            }
                            if (vociRiepilogo != null)
                            {
                                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi  --> CreaCosti", " FINE oContab.ValorizzaRiepilogo() con periodo Tutto l'anno e sede:" + codiceSedeItem + ". Count Result: " + vociRiepilogo.Count);
                            }
                            else
                            {
                                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi  --> CreaCosti", " FINE oContab.ValorizzaRiepilogo() con periodo Tutto l'anno e sede:" + codiceSedeItem + ". Count Result: non ci sono risultati (oash nullo!)");
                            }
                            // A null result saves nothing for this site. A fresh persistence
                            // object is created for each site's batch and disposed after it.
                            if (vociRiepilogo != null)
                            {
                                myObj = new WKPRSCostoAnno(oconn);

                                // Se ci sono risultati senza codice sede, imposto per forza SEDE_ND
                                if (vociRiepilogo.Count > 0 && codiceSedeItem == "")
                                {
                                    codiceSedeItem = "SEDE_ND";
                                }

                                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", " INIZIO elaborazione risultati di oContab.ValorizzaRiepilogo  e salvataggio dati in cdaCostiAnno ");
                                foreach (WKCRiepilogo Voce in vociRiepilogo)
                                {
                                    #region creazione voci e salvataggio dati costi
                                    WKCdGCostoAnno tempCosti = new WKCdGCostoAnno();

                                    tempCosti.Anno = ianno;
                                    tempCosti.CodiceContab = strAreaContabile;
                                    tempCosti.CodSede = codiceSedeItem; 
                                    tempCosti.CodVoceCosto = "";
                                    tempCosti.DescrSede = item.Descrizione.ToString();
                                    tempCosti.DescrVoceCosto = "";
                                    tempCosti.IDNotaio = infoRiep.IDNotaio;
                                    tempCosti.IDRiferimento = infoRiep.IDAssociazione;
                                    tempCosti.Percentuale = Voce.Percentuale;
                                    tempCosti.Valore = Voce.Valore;
                                    tempCosti.Mese = 0;

                                    // The five known item codes map to cost codes C.1 to C.5 with
                                    // matching descriptions. An unknown code is still saved, with
                                    // empty code and description fields and no CodCostoASA set.
                                    switch (Voce.Codice)
                                    {
                                        case "1 PL":
                                            tempCosti.CodVoceCosto = tempCosti.CodCostoASA = "C.1";
                                            tempCosti.DescrVoceCosto = tempCosti.DescrCostoASA = "Prestazioni di lavoro";
                                            break;
                                        case "2 CT":
                                            tempCosti.CodVoceCosto = tempCosti.CodCostoASA = "C.2";
                                            tempCosti.DescrVoceCosto = tempCosti.DescrCostoASA = "Servizi di terzi";
                                            break;
                                        case "3 ALSA":
                                            tempCosti.CodVoceCosto = tempCosti.CodCostoASA = "C.3";
                                            tempCosti.DescrVoceCosto = tempCosti.DescrCostoASA = "Costi di struttura";
                                            break;
                                        case "4 NOT":
                                            tempCosti.CodVoceCosto = tempCosti.CodCostoASA = "C.4";
                                            tempCosti.DescrVoceCosto = tempCosti.DescrCostoASA = "Contributo Notariato";
                                            break;
                                        case "5 AST":
                                            tempCosti.CodVoceCosto = tempCosti.CodCostoASA = "C.5";
                                            tempCosti.DescrVoceCosto = tempCosti.DescrCostoASA = "Altri costi di studio";
                                            break;
                                    }

                                    // The annual row uses Mese 0 and is the only one that carries
                                    // Percentuale.
                                    myObj.Save(tempCosti);

                                    // Monthly rows are numbered from 1 in list order, so a list of
                                    // 12 amounts produces months 1 to 12 with the same site and
                                    // cost code as the annual row.
                                    int mese = 1;
                                    foreach (Double importoDelMese in Voce.ListaImportiMese)
                                    {
                                        tempCosti = new WKCdGCostoAnno();
                                        tempCosti.Anno = ianno;
                                        tempCosti.CodiceContab = strAreaContabile;
                                        tempCosti.CodSede = codiceSedeItem;
                                        tempCosti.CodVoceCosto = "";
                                        tempCosti.DescrSede = item.Descrizione.ToString();
                                        tempCosti.DescrVoceCosto = "";
                                        tempCosti.IDNotaio = infoRiep.IDNotaio;
                                        tempCosti.IDRiferimento = infoRiep.IDAssociazione;
                                        tempCosti.Valore = importoDelMese;
                                        tempCosti.Mese = mese;
                                        switch (Voce.Codice)
                                        {
                                            case "1 PL":
                                                tempCosti.CodVoceCosto = tempCosti.CodCostoASA = "C.1";
                                                tempCosti.DescrVoceCosto = tempCosti.DescrCostoASA = "Prestazioni di lavoro";
                                                break;
                                            case "2 CT":
                                                tempCosti.CodVoceCosto = tempCosti.CodCostoASA = "C.2";
                                                tempCosti.DescrVoceCosto = tempCosti.DescrCostoASA = "Servizi di terzi";
                                                break;
                                            case "3 ALSA":
                                                tempCosti.CodVoceCosto = tempCosti.CodCostoASA = "C.3";
                                                tempCosti.DescrVoceCosto = tempCosti.DescrCostoASA = "Costi di struttura";
                                                break;
                                            case "4 NOT":
                                                tempCosti.CodVoceCosto = tempCosti.CodCostoASA = "C.4";
                                                tempCosti.DescrVoceCosto = tempCosti.DescrCostoASA = "Contributo Notariato";
                                                break;
                                            case "5 AST":
                                                tempCosti.CodVoceCosto = tempCosti.CodCostoASA = "C.5";
                                                tempCosti.DescrVoceCosto = tempCosti.DescrCostoASA = "Altri costi di studio";
                                                break;
                                        }
                                        myObj.Save(tempCosti);
                                        mese++;
                                    }
                                    #endregion
                                }
                                myObj.Dispose();
                                myObj = null;
                                WKLogService.WriteLog(this.pathLog, "frmCDGDBAnalisi --> CreaCosti", " FINE elaborazione risultati di oContab.ValorizzaRiepilogo  e salvataggio dati in cdaCostiAnno ");
                            }

                            // Without per-site mode, the single placeholder pass is the whole job.
                            if (!haSediRiep)
                            {
                                break;
                            }
                        }

                        #endregion
                    }
                }
                


            }

            #endregion
        }

       
        
        /// <summary>
        /// The sender object's text is used as the progress message. DoEvents lets label1 repaint
        /// while the long OLAP call is still running.
        /// </summary>
        private void olap_WorkingProgressEventHandler(object sender, EventArgs e)
        {
            label1.Text = sender.ToString();
            Application.DoEvents();
        }

        

        private void bckWorkerPricing_RunWorkerCompleted(object sender, System.ComponentModel.RunWorkerCompletedEventArgs e)
        {
            
        }

        /// <summary>
        /// Each tick processes pending messages, repaints the dialog and resumes any suspended
        /// layout, keeping the window responsive between steps.
        /// </summary>
        private void timerDoEvent_Tick(object sender, EventArgs e)
        {
            Application.DoEvents();
            this.Refresh();
            this.ResumeLayout(true);
        }

        /// <summary>
        /// Builds the controls inside the base form's panelcontrols. The status label and marquee
        /// bar start hidden until a click shows them. timerDoEvent is created disabled with a 1500
        /// ms interval. Both buttons use the custom colour name registered in the constructor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmCDGDBAnalisi));
            this.label1 = new System.Windows.Forms.Label();
            this.label2 = new System.Windows.Forms.Label();
            this.backgroundWorker1 = new System.ComponentModel.BackgroundWorker();
            this.timerDoEvent = new System.Windows.Forms.Timer(this.components);
            this.marqueeProgressBarControl1 = new DevExpress.XtraEditors.MarqueeProgressBarControl();
            this.btnAggiorna = new DevComponents.DotNetBar.ButtonX();
            this.btnEsci = new DevComponents.DotNetBar.ButtonX();
            this.bckWorkerPricing = new System.ComponentModel.BackgroundWorker();
            this.labelRiep = new System.Windows.Forms.Label();
            this.panelcontrols.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.marqueeProgressBarControl1.Properties)).BeginInit();
            this.SuspendLayout();
            // 
            // panelcontrols
            // 
            this.panelcontrols.BackColor = System.Drawing.Color.White;
            this.panelcontrols.Controls.Add(this.labelRiep);
            this.panelcontrols.Controls.Add(this.btnEsci);
            this.panelcontrols.Controls.Add(this.btnAggiorna);
            this.panelcontrols.Controls.Add(this.marqueeProgressBarControl1);
            this.panelcontrols.Controls.Add(this.label2);
            this.panelcontrols.Controls.Add(this.label1);
            this.panelcontrols.Location = new System.Drawing.Point(3, 36);
            this.panelcontrols.Size = new System.Drawing.Size(484, 360);
            // 
            // label1
            // 
            this.label1.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left)
                        | System.Windows.Forms.AnchorStyles.Right)));
            this.label1.Location = new System.Drawing.Point(14, 208);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(459, 24);
            this.label1.TabIndex = 3;
            this.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.label1.UseCompatibleTextRendering = true;
            this.label1.Visible = false;
            // 
            // label2
            // 
            this.label2.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left)
                        | System.Windows.Forms.AnchorStyles.Right)));
            this.label2.BackColor = System.Drawing.Color.FromArgb(255, 128, 0);
            this.label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label2.ForeColor = System.Drawing.Color.White;
            this.label2.Location = new System.Drawing.Point(12, 18);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(459, 176);
            this.label2.TabIndex = 4;
            this.label2.Text = resources.GetString("label2.Text");
            this.label2.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            this.label2.UseCompatibleTextRendering = true;
            // 
            // backgroundWorker1
            // 
            this.backgroundWorker1.DoWork += new System.ComponentModel.DoWorkEventHandler(this.backgroundWorker1_DoWork);
            this.backgroundWorker1.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.backgroundWorker1_RunWorkerCompleted);
            this.backgroundWorker1.ProgressChanged += new System.ComponentModel.ProgressChangedEventHandler(this.backgroundWorker1_ProgressChanged);
            // 
            // timerDoEvent
            // 
            this.timerDoEvent.Interval = 1500;
            this.timerDoEvent.Tick += new System.EventHandler(this.timerDoEvent_Tick);
            // 
            // marqueeProgressBarControl1
            // 
            this.marqueeProgressBarControl1.EditValue = "";
            this.marqueeProgressBarControl1.Location = new System.Drawing.Point(14, 238);
            this.marqueeProgressBarControl1.Name = "marqueeProgressBarControl1";
            this.marqueeProgressBarControl1.Properties.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.marqueeProgressBarControl1.Properties.Appearance.Options.UseFont = true;
            this.marqueeProgressBarControl1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple;
            this.marqueeProgressBarControl1.Properties.EndColor = System.Drawing.Color.FromArgb(255, 128, 0);
            this.marqueeProgressBarControl1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat;
            this.marqueeProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = false;
            this.marqueeProgressBarControl1.Properties.ShowTitle = true;
            this.marqueeProgressBarControl1.Properties.StartColor = System.Drawing.Color.FromArgb(255, 128, 0);
            this.marqueeProgressBarControl1.Size = new System.Drawing.Size(454, 20);
            this.marqueeProgressBarControl1.TabIndex = 5;
            this.marqueeProgressBarControl1.Visible = false;
            // 
            // btnAggiorna
            // 
            this.btnAggiorna.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.btnAggiorna.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)
                        | System.Windows.Forms.AnchorStyles.Right)));
            this.btnAggiorna.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.btnAggiorna.CustomColorName = "ColoreBottoneAggiornamentoArchivi";
            this.btnAggiorna.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnAggiorna.ForeColor = System.Drawing.Color.Black;
            this.btnAggiorna.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right;
            this.btnAggiorna.Location = new System.Drawing.Point(161, 308);
            this.btnAggiorna.Name = "btnAggiorna";
            this.btnAggiorna.Size = new System.Drawing.Size(160, 38);
            this.btnAggiorna.TabIndex = 16;
            this.btnAggiorna.Text = "Avanti";
            this.btnAggiorna.Click += new System.EventHandler(this.btnAggiorna_Click);
            // 
            // btnEsci
            // 
            this.btnEsci.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton;
            this.btnEsci.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.btnEsci.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground;
            this.btnEsci.CustomColorName = "ColoreBottoneAggiornamentoArchivi";
            this.btnEsci.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnEsci.ForeColor = System.Drawing.Color.Black;
            this.btnEsci.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right;
            this.btnEsci.Location = new System.Drawing.Point(338, 309);
            this.btnEsci.Name = "btnEsci";
            this.btnEsci.Size = new System.Drawing.Size(135, 38);
            this.btnEsci.TabIndex = 17;
            this.btnEsci.Text = "Chiudi";
            this.btnEsci.Click += new System.EventHandler(this.btnEsci_Click);
            // 
            // bckWorkerPricing
            // 
            this.bckWorkerPricing.DoWork += new System.ComponentModel.DoWorkEventHandler(this.bckWorkerPricing_DoWork);
            this.bckWorkerPricing.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.bckWorkerPricing_RunWorkerCompleted);
            // 
            // labelRiep
            // 
            this.labelRiep.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left)
                        | System.Windows.Forms.AnchorStyles.Right)));
            this.labelRiep.BackColor = System.Drawing.Color.FromArgb(255, 128, 0);
            this.labelRiep.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelRiep.ForeColor = System.Drawing.Color.White;
            this.labelRiep.Location = new System.Drawing.Point(12, 140);
            this.labelRiep.Name = "labelRiep";
            this.labelRiep.Size = new System.Drawing.Size(459, 51);
            this.labelRiep.TabIndex = 18;
            this.labelRiep.Text = "L'operazione genererà i riepiloghi per tutti gli anni e per tutti i riferimenti.\r\n";
            this.labelRiep.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            this.labelRiep.UseCompatibleTextRendering = true;
            // 
            // frmCDGDBAnalisi
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.ClientSize = new System.Drawing.Size(490, 400);
            this.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.HeaderBackColor = System.Drawing.Color.FromArgb(255, 128, 0);
            this.HeaderForeColor = System.Drawing.Color.White;
            this.HeaderIcon = TorreTo.Properties.Resources.positive_dynamic;
            this.Margin = new System.Windows.Forms.Padding(3, 5, 3, 5);
            this.MaximizeBox = false;
            this.MaximumSize = new System.Drawing.Size(1866, 1123);
            this.Name = "frmCDGDBAnalisi";
            this.Padding = new System.Windows.Forms.Padding(3, 4, 3, 4);
            this.ShowIcon = false;
            this.Text = "Aggiornamento Archivi";
            this.panelcontrols.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.marqueeProgressBarControl1.Properties)).EndInit();
            this.ResumeLayout(false);
        }

    }
}
