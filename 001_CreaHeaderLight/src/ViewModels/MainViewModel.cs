/*
 * Reconciles document rows in the database with the files found on disk for every case folder
 * ("pratica"), then runs an external executable for a second phase. Start reads connection and
 * path settings through RegistryManager, creates a DBManager, loads all cases and runs CreaHeader
 * on each of them in parallel. CreaHeader scans the case folder, classifies each file against that
 * case's rows with GetStatusFile, and then inserts, updates or detaches rows. Progress, timings
 * and per-case results go to the EventAggregator singleton and to Serilog. Stop cancels the single
 * CancellationTokenSource, which both the parallel loop and the per-file loops observe.
 */
using System;
using System.Collections.Generic;
using System.Configuration;
using System.IO;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using IWshRuntimeLibrary;
using CreaHeader_Light.Models;
using CreaHeader_Light.EventAggregator;
using CreaHeader_Light.Extensions;
using CreaHeader_Light.Tools;
using CreaHeader_Light.EventAggregator.Messages;
using System.Diagnostics;

namespace CreaHeader_Light.ViewModels
{
    /// <summary>
    /// Run state and progress are exposed as properties that raise OnPropertyChanged from
    /// BaseViewModel on every set.
    /// </summary>
    public class MainViewModel : BaseViewModel
    {       
        /*** CONST FOR Folder and File ***/
        private const string _CARTELLA_EMAIL = "EMAIL";
        private const string _CARTELLA_ALLEGATI_DA_INVIARE = "ALLEGATI DA INVIARE";
        /// <summary>
        /// GetTypology compares this constant with the uppercased parent folder name, so it must
        /// stay uppercase to match.
        /// </summary>
        private const string _CARTELLA_RICEVUTE = "RICEVUTE";
        private const string _CARTELLA_IMMAGINI = "IMMAGINI";
        /// <summary>
        /// Matched as a substring of the uppercased file name without its extension, so
        /// "Atto_2.pdf" becomes "ATTO_2", which contains it and yields DocTypologies.ATTO.
        /// </summary>
        private const string _NOME_ATTO = "ATTO";
        /// <summary>
        /// Compared with the whole uppercased file name, extension included, so "allegato.tif"
        /// matches but "allegato1.tif" does not.
        /// </summary>
        private const string _NOME_ALLEGATO_TIF = "ALLEGATO.TIF";
        /*** CONST ***/

        public string MyProperty { get { return _myProperty; } set { _myProperty = value; OnPropertyChanged(nameof(MyProperty)); } }
        /// <summary>
        /// Start sets this to true at its beginning and to false at its end, whatever the outcome
        /// of either phase.
        /// </summary>
        public bool IsRunning { get { return _isRunning; } set { _isRunning = value; OnPropertyChanged(nameof(IsRunning)); } }
        /// <summary>
        /// Only Start sets this, at its very end, and nothing here resets it.
        /// </summary>
        public bool IsFinished { get { return _isFinished; } set { _isFinished = value; OnPropertyChanged(nameof(IsFinished)); } }
        public string DBServer { get { return _dBServer; } set { _dBServer = value; OnPropertyChanged(nameof(DBServer)); } }
        /// <summary>
        /// Start sets this to the number of cases before the loop begins, because the ProgValue
        /// setter reads it to build the text.
        /// </summary>
        public int ProgMax { get { return _progMax; }  set { _progMax = value; OnPropertyChanged(nameof(ProgMax)); } }
        /// <summary>
        /// Every set also rebuilds ProgStringValue from the current ProgMax: a value of 3 with
        /// ProgMax 10 gives "3/10". The parallel loop increments this property under _progressLock
        /// because ++ is a read-modify-write.
        /// </summary>
        public int ProgValue { get { return _progValue; } set { _progValue = value; ProgStringValue = $"{value}/{ProgMax}"; OnPropertyChanged(nameof(ProgValue)); } }
        public string ProgStringValue { get { return _progStringValue; } set { _progStringValue = value; OnPropertyChanged(nameof(ProgStringValue)); } }

        private string _myProperty = "my property";
        private string _dBServer = "inserisci nome sqlserver";
        /// <summary>
        /// Serializes ProgValue++ across Parallel.ForEach workers, so no increment is lost.
        /// </summary>
        private object _progressLock = new object();
        private int _progMax = 100;
        private int _progValue;
        private string _progStringValue = string.Empty;
        private EventAggregator.EventAggregator _eventAggregator;
        /// <summary>
        /// Created in Start and then shared by all parallel workers and by the Persone phase.
        /// </summary>
        private DBManager _dbManager;
        private bool _isRunning;
        private bool _isFinished;
        /// <summary>
        /// Built once in the constructor with a ddMMyyyy-hhmmss stamp, so all runs of one instance
        /// use the same report file name.
        /// </summary>
        private string _pathReportFileName;
        private ReportManager _reportMgrSingleton;
        /// <summary>
        /// One source for the instance's whole lifetime. After Stop cancels it, its token stays
        /// cancelled.
        /// </summary>
        private CancellationTokenSource _cts;
        private object _docIdLock = new object();
        /// <summary>
        /// Seeded in Start from the database. GetNextDocId increments it under _docIdLock.
        /// </summary>
        private int _lastDocID;
        /// <summary>
        /// Read from the database in Start.
        /// </summary>
        private DateTime? _lastHeader;



        /*** Temporary classes for Pratiche ***/
        private class tmp_InfoPratica
        {
            /// <summary>
            /// Collects one case's timings and per-file outcomes while a single worker runs
            /// CreaHeader. SendMessage then sends them as one log entry.
            /// </summary>
            private EventAggregator.EventAggregator _eventAggregator;

            public PraticaModel Pratica { get; set; }
            public DateTime StartTime { get; set; }
            public DateTime StopTime { get; set; }
            /// <summary>
            /// Filled in processing order: first one entry per file scanned on disk, then one per
            /// row detached or failing to detach.
            /// </summary>
            public List<tmp_Result> ListDocExt { get; set; }

            public tmp_InfoPratica(EventAggregator.EventAggregator eventAggregator)
            {
                _eventAggregator = eventAggregator;
                ListDocExt = new List<tmp_Result>();
            }

            public void SendMessage()
            {
                // StartTime is formatted with "dd", which gives only the day of the month, and
                // StopTime with the general "G" pattern. The duration shows only the minutes,
                // seconds and milliseconds components, so a run of 1h 2m 3s reads "2min - 3sec -
                // 000mill".
                var result = "#Pratica: " + Pratica.DirTipoPratica + @"\" + Pratica.Nome + " (" + StartTime.ToString("dd") + " - " + StopTime.ToString("G") + " -> Tempo di esecuzione: " + string.Format("{0:%m}min - {0:%s}sec - {0:fff}mill", (StopTime - StartTime)) + ")" + "\n";
                foreach (var doc in ListDocExt)
                {
                    // Appends one line per collected document, with its status code from
                    // ConvertStatusFile.
                    result += "°°°°°" + doc.Doc.doc_Name + " [" + ConvertStatusFile(doc.Status) + "]" + "\n";
                }

                // The whole report goes in Description, and Header is left empty.
                _eventAggregator.SendMessage(new TextLoggerMessage { Header = string.Empty, Description = result });
            }

            private string ConvertStatusFile(StatusFile status)
            {
                // Nothing maps to "OK". Any value not listed falls through to "status undefined".
                switch (status)
                {
                    case StatusFile.Nothing:
                        return "OK";
                    case StatusFile.ToInsert:
                        return "I";
                    case StatusFile.ToUpdate:
                        return "U";
                    case StatusFile.ToDelete:
                        return "D";
                    case StatusFile.InError:
                        return "***ERROR***";
                    default:
                        return "status undefined";
                }
            }
        }

        /// <summary>
        /// Pairs a classification with its row. GetStatusFile leaves Doc null when the status is
        /// ToInsert.
        /// </summary>
        private class tmp_Result
        {
            public StatusFile Status { get; set; }
            public DocumentoExtModel Doc { get; set; }
        }
        /*** Temporary classes for Pratica ***/






        public MainViewModel()
        {
            InitializeEventAggregator();

            _cts = new CancellationTokenSource();

            // The run's report file name, for example
            // "Report_CreaHeaderLight_<ddMMyyyy-hhmmss>.txt", is fixed here and later passed to
            // ReportManager.GetInstance in Start.
            _pathReportFileName = "Report_CreaHeaderLight_" + DateTime.Now.ToString("ddMMyyyy-hhmmss") + ".txt";
        }


        private void InitializeEventAggregator()
        {
            _eventAggregator = EventAggregator.EventAggregator.GetInstance();
        }

        public void Start()
        {
            // Gets the report manager through GetInstance, using the file name built in the
            // constructor.
            _reportMgrSingleton = ReportManager.GetInstance(_pathReportFileName);

            IsRunning = true;
            var isErrorCreaHeaderPratiche = false;
            _eventAggregator.SendMessage(new StartMessage { Operation = "CreaHeaderPratiche" });

            var startGlobalTime = DateTime.Now;

            _eventAggregator.SendMessage(new TextLoggerMessage { Header = "Pratiche: operazione avviata", Description = "Pratiche: operazione avviata", IsDisplayDateTime = true });
            Serilog.Log.Information("Start CreaHeader");

            // Any exception thrown by the registry reads, DBManager setup, case loading or the
            // parallel loop ends the whole phase and sets the error flag. Failures inside a single
            // case are caught in CreaHeader and do not reach here.
            try
            {
                /**  get connection information from registry **/
                var regDb = GetDBInfo();

                /** create DBManager instance */
                _dbManager = new DBManager(regDb.Server, regDb.Database, regDb.Username, regDb.Password);

                // These three calls run before any case is processed. _lastDocID and _lastHeader
                // are loaded once and then shared by all workers.
                _dbManager.CreateLastHeaderColumn();
                _lastDocID = _dbManager.GetLastDocID();
                _lastHeader = _dbManager.GetLastHeader();

                var listPratiche = GetPraticheFromDB();
                // Count() enumerates the result again. The value sets the upper bound for the
                // progress display.
                ProgMax = listPratiche.Count();

                /*** get FileSystem Information ***/
                var regFilesys = GetFilesystemInfo();

                var parallelOptions = GetParallelOptions();

                // Cases run concurrently up to the configured degree of parallelism. When the
                // token is cancelled, Parallel.ForEach stops starting new cases and throws
                // OperationCanceledException, which the catch below handles.
                Parallel.ForEach(listPratiche, parallelOptions, pratica =>
                {
                    // A case gets its header timestamp only when CreaHeader returns true, which
                    // means every file and every detach succeeded.
                    if (CreaHeader(regFilesys.PathPratiche, pratica, _cts.Token))
                    {
                        try
                        {
                            // A failure here is logged for this case only. It does not set
                            // isErrorCreaHeaderPratiche, so the other cases and the
                            // NTRConfigurazioni save still go ahead.
                            _dbManager.UpdateLastHeader(pratica.GUIDPrat, DateTime.Now);
                        }
                        catch (Exception ex)
                        {
                            _eventAggregator.SendMessage(new TextLoggerMessage { IsError = true, Description = "Error: " + ex.Message, IsDisplayDateTime = true });
                            Serilog.Log.Error(ex.GetCallStackMessages());
                        }
                    }

                    // Progress counts each case, whether it succeeded or failed.
                    lock (_progressLock)
                    {
                        ProgValue++;
                    }
                });
            }
            catch (OperationCanceledException oce)
            {
                // Cancellation goes only to Serilog, with no UI message, but it still blocks the
                // "Pratiche" timestamp below.
                isErrorCreaHeaderPratiche = true;
                Serilog.Log.Error(oce.GetCallStackMessages());
            }
            catch (Exception ex)
            {
                isErrorCreaHeaderPratiche = true;
                _eventAggregator.SendMessage(new TextLoggerMessage { IsError = true, Description = "Error: " + ex.Message, IsDisplayDateTime = true });
                Serilog.Log.Error(ex.GetCallStackMessages());
            }


            Serilog.Log.Information("prima del controllo di esistenza in NTRConfigurazioni");
            /*** Inserisco/aggiorno il record nella tabella NTRConfigurazioni ***/
            try
            {
                var keyNTRConfigurazioni = "Pratiche";

                // The "Pratiche" record is written only when no exception escaped the setup or the
                // parallel loop.
                if (!isErrorCreaHeaderPratiche)
                {
                    Serilog.Log.Debug("dopo allok");
                    // An existence check followed by an update or an insert acts as an upsert
                    // keyed by "Pratiche".
                    if (_dbManager.IsExistsNRTConfigurazioni(keyNTRConfigurazioni))
                    {
                        Serilog.Log.Information("aggiorno NTRConfigurazioni");
                        _dbManager.UpdateNTRConfigurazioni(keyNTRConfigurazioni, DateTime.Now);
                        Serilog.Log.Information("dopo aggiorno NTRConfigurazioni");
                    }
                    else
                    {
                        Serilog.Log.Information("inserisco in NTRConfigurazioni");
                        _dbManager.InsertNTRConfigurazioni(keyNTRConfigurazioni, DateTime.Now);
                        Serilog.Log.Information("dopo inserisco in NTRConfigurazioni");
                    }
                }
            }
            catch (Exception ex)
            {
                _eventAggregator.SendMessage(new TextLoggerMessage { IsError = true, Description = "Error salvataggio tabella NTRConfigurazioni: " + ex.Message, IsDisplayDateTime = true });
                Serilog.Log.Error(ex.GetCallStackMessages());
                // Don't return. In case of exception User can decide what to do ...
            }


            // The measured time covers the whole Pratiche phase, including the NTRConfigurazioni
            // save.
            var stopGlobalTime = DateTime.Now;
            _eventAggregator.SendMessage(new TextLoggerMessage { Header = "Pratiche: operazione completata\n(Tempo di esecuzione totale: " + string.Format("{0:%h}ore - {0:%m}min - {0:%s}sec", (stopGlobalTime - startGlobalTime)) + ")", Description = "Pratiche: operazione completata (Tempo di esecuzione totale: " + string.Format("{0:%h}ore - {0:%m}min - {0:%s}sec", (stopGlobalTime - startGlobalTime)) + ")", IsDisplayDateTime = true });
            Serilog.Log.Information("******STOP CreaHeader******\n" + "(Tempo di esecuzione totale: " + string.Format("{0:%h}ore - {0:%m}min - {0:%s}sec", (stopGlobalTime - startGlobalTime)) + ")");




            /*** Launch old CreaHeader for "Persone" ***/
            /*** Inserisco/aggiorno il record nella tabella NTRConfigurazioni ***/
            if (CreaHeaderPersone())
            {
                // This block runs only when CreaHeaderPersone returns true. The Persone phase
                // itself runs whatever the Pratiche outcome, including after cancellation.
                try
                {
                    var keyNTRConfigurazioni = "Persone";

                    if (_dbManager.IsExistsNRTConfigurazioni(keyNTRConfigurazioni))
                    {
                        Serilog.Log.Information("aggiorno NTRConfigurazioni");
                        _dbManager.UpdateNTRConfigurazioni(keyNTRConfigurazioni, DateTime.Now);
                        Serilog.Log.Information("dopo aggiorno NTRConfigurazioni");
                    }
                    else
                    {
                        Serilog.Log.Information("inserisco in NTRConfigurazioni");
                        _dbManager.InsertNTRConfigurazioni(keyNTRConfigurazioni, DateTime.Now);
                        Serilog.Log.Information("dopo inserisco in NTRConfigurazioni");
                    }
                }
                catch (Exception ex)
                {
                    _eventAggregator.SendMessage(new TextLoggerMessage { IsError = true, Description = "Error salvataggio tabella NTRConfigurazioni: " + ex.Message, IsDisplayDateTime = true });
                    Serilog.Log.Error(ex.GetCallStackMessages());
                    // Don't return. In case of exception User can decide what to do ...
                }
                
            }




            // These flags are set only after both phases have returned.
            IsRunning = false;
            IsFinished = true;
        }

        public void Stop()
        {
            // Cancels the shared token. Workers already inside CreaHeader break out of their file
            // loop, and no new cases start. Start still goes on to the Persone phase.
            _cts.Cancel();
        }

        ParallelOptions GetParallelOptions()
        {
            // The token passed here is what lets Stop interrupt Parallel.ForEach between cases.
            var parallelOptions = new ParallelOptions { CancellationToken = _cts.Token };
            int maxDegreeOfParallelism;
            // A missing or non-numeric "MaxDegreeOfParallelism" setting falls back to the
            // processor count. For example, "4" limits the loop to four concurrent cases, and -1
            // means no limit. Per ParallelOptions, 0 or values below -1 throw
            // ArgumentOutOfRangeException when assigned.
            if (int.TryParse(ConfigurationManager.AppSettings["MaxDegreeOfParallelism"], out maxDegreeOfParallelism) == false)
            {
                maxDegreeOfParallelism = Environment.ProcessorCount;
            }
            parallelOptions.MaxDegreeOfParallelism = maxDegreeOfParallelism;

            return parallelOptions;
        }

        /// <summary>
        /// Returns false when any file fails, any detach fails or the case as a whole throws. Only
        /// a true result lets Start update the case's header timestamp.
        /// </summary>
        private bool CreaHeader(string rootPathPratiche, PraticaModel pratica, CancellationToken token)
        {
            Serilog.Log.Debug("CreaHeader (start) pratica=" + pratica.Nome);

            var isAllDoc_OK = true;
            var infoPratica = new tmp_InfoPratica(_eventAggregator);
            infoPratica.Pratica = pratica;

            try
            {
                infoPratica.StartTime = DateTime.Now;

                // After the scan, rows whose FLAG is still 0 were matched by no file and are
                // detached in the second loop.
                var docsDbList = _dbManager.GetDocumentiExtByOasreGuid(pratica.GUIDPrat).ToList();

                var completePath = GetCompletePathPratica(rootPathPratiche, pratica);
                // If the case folder does not exist, DirectoryInfo.GetFiles throws
                // DirectoryNotFoundException. The outer catch handles it and the case returns
                // false.
                var filesListFromFilesystem = GetFilesFromFilesystem(completePath);



                /*** Search into Filesystem ***/
                foreach (var fi in filesListFromFilesystem)
                {
                    // On cancellation the remaining files are skipped. The detach loop below
                    // checks the token too, so rows of unscanned files, which are still unflagged,
                    // are not detached by mistake.
                    if (token.IsCancellationRequested)
                    {
                        break;
                    }

                    
                    /*** check if exist document in Filesystem ***/
                    try
                    {
                        var result = GetStatusFile(fi, docsDbList, rootPathPratiche);
                        switch (result.Status)
                        {
                            // Setting FLAG to 1 marks the row as seen on disk, which keeps it out
                            // of the detach loop.
                            case StatusFile.Nothing:
                                result.Doc.FLAG = 1;
                                infoPratica.ListDocExt.Add(result);
                                break;
                            case StatusFile.ToInsert:
                                // There is no row to report for a new file, so the log entry uses
                                // a placeholder model that carries only the file name.
                                InsertDoc(fi, pratica.GUIDPrat, rootPathPratiche, filesListFromFilesystem);
                                infoPratica.ListDocExt.Add(new tmp_Result { Status = StatusFile.ToInsert, Doc = new DocumentoExtModel { doc_Name = fi.Name, FLAG = 1 } });
                                break;
                            case StatusFile.ToUpdate:
                                result.Doc.FLAG = 1;
                                // Stores the file's new modification time and size on the matched
                                // row.
                                UpdateDoc(result.Doc.doc_ID, fi.LastWriteTime, fi.Length);
                                infoPratica.ListDocExt.Add(result);
                                break;
                        }
                    }
                    catch (Exception ex)
                    {
                        // One bad file is recorded as an error and the scan goes on with the next
                        // file. The case then returns false.
                        isAllDoc_OK = false;
                        Serilog.Log.Error("Error File:" + fi.FullName + "\n" + ex.GetCallStackMessages());
                        infoPratica.ListDocExt.Add(new tmp_Result { Status = StatusFile.InError, Doc = new DocumentoExtModel { doc_Name = fi.Name, FLAG = 1 } });
                        continue;
                    }
                }





                /*** Check chi non sono stati flaggati durante la ricerca su FileSystem        
                 * IGNORO *.bu 
                 * */
                foreach (var docFlagged in docsDbList.Where(docExt => docExt.FLAG == 0 && !token.IsCancellationRequested))
                {
                    try
                    {
                        // "Deleting" sets the row's instance GUID to Guid.Empty, which unlinks it
                        // from the case but leaves the row in place. The Where filter is evaluated
                        // lazily, so cancellation during this loop stops further detaches.
                        DeleteDoc(docFlagged.doc_ID);
                        infoPratica.ListDocExt.Add(new tmp_Result { Status = StatusFile.ToDelete, Doc = docFlagged });
                    }
                    catch (Exception ex)
                    {
                        isAllDoc_OK = false;
                        Serilog.Log.Error(string.Format("Error impossible to un-hook {0} {1}({2})\n{3}", docFlagged.doc_Path, docFlagged.doc_Name, docFlagged.doc_ID, ex.GetCallStackMessages()));
                        infoPratica.ListDocExt.Add(new tmp_Result { Status = StatusFile.InError, Doc = docFlagged });
                        continue;
                    }
                }
















                // These lines run only if nothing escaped the loops above. On an outer exception,
                // the partial results are never sent.
                infoPratica.StopTime = DateTime.Now;
                infoPratica.SendMessage();
            }
            catch (Exception ex)
            {
                // A failure of the whole case, such as a missing folder or a failed row query, is
                // reported with the case path and the call stack.
                _eventAggregator.SendMessage(new TextLoggerMessage { IsError = true, Description = "Error: #" + pratica.DirTipoPratica + @"\" + pratica.Nome + "\n" + ex.GetCallStackMessages() + ": " + ex.Message, IsDisplayDateTime = true });
                Serilog.Log.Error(ex.GetCallStackMessages());
                isAllDoc_OK = false;
            }


            Serilog.Log.Debug("CreaHeader (stop) pratica=" + pratica.Nome);
            return isAllDoc_OK;
        }

        private bool CreaHeaderPersone()
        {
            var isNoError = true;
            _eventAggregator.SendMessage(new StartMessage { Operation = "CreaHeaderPersone" });

            var startLaunchCreaHeaderPersone = DateTime.Now;

            _eventAggregator.SendMessage(new TextLoggerMessage { Header = "Persone: operazione avviata", Description = "Persone: operazione avviata", IsDisplayDateTime = true });
            Serilog.Log.Information("Start CreaHeader per Persone");

            try
            {
                /** get Vecchio CreaHeader Information from registry **/
                var regOldCH = GetOldCreaHeaderInfo();

                /*** Launch  old CreaHeader.exe for Persone ***/
                String ch_path = Path.Combine(regOldCH.PathMain, "EXE", "CreaHeader.exe");
                // Runs CreaHeader.exe from the "EXE" subfolder of the configured main path with
                // argument "/N". UseShellExecute is true at start, because the second assignment
                // replaces the first.
                using (Process proc = new Process())
                {
                    proc.StartInfo.UseShellExecute = false;
                    proc.StartInfo.FileName = ch_path;
                    proc.StartInfo.Arguments = "/N";
                    proc.StartInfo.RedirectStandardError = false;
                    proc.StartInfo.RedirectStandardInput = false;
                    proc.StartInfo.RedirectStandardOutput = false;
                    proc.StartInfo.UseShellExecute = true;
                    proc.Start();
                    // Blocks this thread until the external program exits. Its exit code is not
                    // read, so only a failure to launch makes this method return false.
                    proc.WaitForExit();
                }
            }
            catch (Exception ex)
            {
                isNoError = false;
                _eventAggregator.SendMessage(new TextLoggerMessage { IsError = true, Description = "Errore lancio old CreaHeader per Persone: " + ex.Message, IsDisplayDateTime = true });
                Serilog.Log.Error(ex.GetCallStackMessages());
            }




            var endLaunchCreaHeaderPersone = DateTime.Now;
            _eventAggregator.SendMessage(new TextLoggerMessage { Header = "Persone: operazione completata\n(Tempo di esecuzione totale: " + string.Format("{0:%h}ore - {0:%m}min - {0:%s}sec", (endLaunchCreaHeaderPersone - startLaunchCreaHeaderPersone)) + ")", Description = "Persone: operazione completata (Tempo di esecuzione totale: " + string.Format("{0:%h}ore - {0:%m}min - {0:%s}sec", (endLaunchCreaHeaderPersone - startLaunchCreaHeaderPersone)) + ")", IsDisplayDateTime = true });
            Serilog.Log.Information("******STOP old CreaHeader per Persone******\n(Tempo di esecuzione totale: " + string.Format("{0:%h}ore - {0:%m}min - {0:%s}sec", (endLaunchCreaHeaderPersone - startLaunchCreaHeaderPersone)) + ")");



            return isNoError;
        }


        private RegistryDBModel GetDBInfo()
        {
            try
            {
                RegistryDBModel regDb = null;

                regDb = RegistryManager.GetDBValues("Notaro98");

                // Logs the connection values. The password itself is never written: "******"
                // appears when the username is non-empty, and nothing otherwise.
                Serilog.Log.Information("server=" + regDb.Server + " - database=" + regDb.Database + " - username=" + regDb.Username + " - password=" + (regDb.Username != "" ? "******" : ""));

                return regDb;
            }
            catch (Exception ex)
            {
                // Wraps the failure in a fixed message. In Start it reaches the general catch, so
                // the Pratiche phase stops before any case runs.
                throw new Exception("Error GetDBInfo", ex);
            }

        }

        private RegistryFileSystemModel GetFilesystemInfo()
        {
            try
            {
                // Supplies PathPratiche, the root that every case path and every stored doc_Path
                // is relative to.
                return RegistryManager.GetFileSystemValues("Notaro98");
            }
            catch (Exception ex)
            {
                throw new Exception("Error GetFilesystemInfo", ex);
            }
        }

        private RegistryOldCreaHeaderModel GetOldCreaHeaderInfo()
        {
            try
            {
                return RegistryManager.GetOldCreaHeaderValues("Notaro98");
            }
            catch (Exception ex)
            {
                throw new Exception("Error GetOldCreaHeaderInfo", ex);
            }
        }

        private List<FileInfo> GetFilesFromFilesystem(string path)
        {
            var listFileInfo = new List<FileInfo>();

            DirectoryInfo dInfo = new DirectoryInfo(path);
            // Searches all subfolders, so files in nested folders of a case also become document
            // rows.
            listFileInfo = dInfo.GetFiles("*.*", SearchOption.AllDirectories).ToList();

            return FilterFilesFromFilesystemANDOrderAscending(listFileInfo);
        }

        private List<FileInfo> FilterFilesFromFilesystemANDOrderAscending(List<FileInfo> listFileInfo)
        {
            // The extension test is case-sensitive, so only files with the exact extension ".BU"
            // are dropped. Hidden files are dropped too. Sorting by name puts "x.pdf" before
            // "x.pdf.p7m", so an unsigned file is inserted before its signed copy, which InsertDoc
            // relies on to link them.
            return listFileInfo.Where(f1 => f1.Extension != ".BU").Where(f2 => !f2.Attributes.HasFlag(FileAttributes.Hidden)).OrderBy(f4 => f4.Name).ToList();
        }

        private IEnumerable<PraticaModel> GetPraticheFromDB()
        {
            var praticheModel = _dbManager.GetAllPratiche();
            // Reports the number of cases found before processing starts.
            _eventAggregator.SendMessage(new TextLoggerMessage { Header = string.Format("Esistono {0} pratiche\n", praticheModel.Count()), Description = string.Format("Esistono {0} pratiche\n", praticheModel.Count()) });
            return praticheModel;
        }

        private string GetCompletePathPratica(string rootPathPratiche, PraticaModel pratica)
        {
            // Joins the optional parts in a fixed order and skips empty ones. With ISContatto "C",
            // notaio "N1", tipo "T" and nome "X", this gives root\Contatti\N1\T\X.
            var completePath = rootPathPratiche;
            if (pratica.ISContatto == "C")
            {
                completePath = Path.Combine(completePath, "Contatti");
            }
            if (!string.IsNullOrEmpty(pratica.DirNotaio))
            {
                completePath = Path.Combine(completePath, pratica.DirNotaio);
            }
            if (!string.IsNullOrEmpty(pratica.DirTipoPratica))
            {
                completePath = Path.Combine(completePath, pratica.DirTipoPratica);
            }
            if (!string.IsNullOrEmpty(pratica.Nome))
            {
                completePath = Path.Combine(completePath, pratica.Nome);
            }

            return completePath;
        }

        private tmp_Result GetStatusFile(FileInfo fi, List<DocumentoExtModel> listDocs, string rootPathPratiche)
        {
            var result = new tmp_Result();
            var status = StatusFile.Nothing;

            // Matches on name and directory, ignoring case. The stored doc_Path is relative, so it
            // is joined to the root before comparing. If several rows match, only the first one is
            // used.
            var doc = listDocs.Where(d => (d.doc_Name.ToUpper() == fi.Name.ToUpper() && (Path.Combine(rootPathPratiche, d.doc_Path).ToUpper() == fi.DirectoryName.ToUpper()))).FirstOrDefault();
            if (doc == null)
            {
                status = StatusFile.ToInsert;
            }
            else
            {
                // Drops the sub-second part of the file time before comparing. A file time of
                // 10:15:30.750 becomes 10:15:30, which equals a stored 10:15:30, so the status
                // stays Nothing. Only a strictly newer time gives ToUpdate.
                if (DateTime.Compare(fi.LastWriteTime.AddTicks(-(fi.LastWriteTime.Ticks % TimeSpan.TicksPerSecond)), doc.doc_LastChangeDate) > 0) // the stored date keeps whole seconds
                {
                    status = StatusFile.ToUpdate;
                }
            }

            return new tmp_Result { Status = status, Doc = doc };
        }

        private void InsertDoc(FileInfo fi, Guid praticaId, string rootPathPratiche, List<FileInfo> listFiles)
        {
            var isFirmaDigitale = false;

            var doc = new DocumentoExtModel();
            // The ID comes from the database's GetNewID for the header table, not from
            // GetNextDocId.
            doc.doc_ID = _dbManager.GetNewID("gdoDocumentHeader");
            doc.doc_CreationDate = fi.CreationTime;
            doc.doc_Description = "";
            doc.doc_InstanceGUID = praticaId;
            doc.doc_LastChangeDate = fi.LastWriteTime;
            doc.doc_Name = fi.Name;
            // Stores the path relative to the root by cutting the root and one separator. With
            // root "R" and directory "R\N1\T\X", this gives "N1\T\X", so the file must lie below
            // the root.
            doc.doc_Path = fi.DirectoryName.Substring(rootPathPratiche.Length + 1);
            // A ".lnk" shortcut gets its typology from its target path, keeps that target in
            // doc_ShortcutFilePath and has doc_Type 2. doc_Size is the size of the .lnk file
            // itself in both branches.
            if (!IsSymbolic(fi.FullName))
            {
                doc.doc_IDTypology = (int)GetTypology(fi.FullName);
                doc.doc_Size = fi.Length;
                doc.doc_Type = 0;
            }
            else
            {
                var sym = GetTargetPathFromSymbolicLink(fi.FullName);
                doc.doc_IDTypology = (int)GetTypology(sym);
                doc.doc_ShortcutFilePath = sym;
                doc.doc_Size = fi.Length;
                doc.doc_Type = 2;
            }
            if (fi.Extension.ToUpper() != ".P7M")
            {
                var signedFileName = fi.Name + ".p7m";
                // Marks an unsigned file as signed when a sibling "<name>.p7m" is in the scanned
                // list, comparing full paths without regard to case.
                if (listFiles.Exists(f => f.FullName.ToUpper() == Path.Combine(fi.DirectoryName, signedFileName).ToUpper()))
                {
                    doc.doc_Signed = 1;
                }
            }
            else
            {/**** GESTIONE FILE *.p7m ****/

                /** Inserisco il file firmato *.p7m **/
                _dbManager.InsertDocumento(doc);
                // Setting this flag prevents the final insert below from adding the .p7m row a
                // second time.
                isFirmaDigitale = true;

                /* Get Firmato's ID starting from *.p7m */
                var idDocFirmato = _dbManager.GetDocIDByDocNameAndDocPath(doc.doc_Name, doc.doc_Path);
                // Cutting the last four characters turns "x.pdf.p7m" into "x.pdf". The unsigned
                // row is then looked up in the same relative folder and linked to the signed row's
                // ID.
                if (idDocFirmato != 0)
                {
                    /** Aggiungo la referenza al file firmato nel file NON firmato e modifico doc_Signed in 1= Updated **/
                    var docNonFirmatoName = doc.doc_Name.Substring(0, doc.doc_Name.Length - 4); // remove ".p7m"
                    var docNonFirmatoID = _dbManager.GetDocIDByDocNameAndDocPath(docNonFirmatoName, doc.doc_Path);
                    _dbManager.UpdateDocumento_DocSigned(docNonFirmatoID, idDocFirmato);
                }
            }

            if (isFirmaDigitale == false)
            {
                _dbManager.InsertDocumento(doc);
            }
        }

        private DocTypologies GetTypology(string completeFilePath)
        {
            var paths = completeFilePath.Split(Path.DirectorySeparatorChar);
            // The second-to-last path segment is the parent folder. A parent named like
            // _CARTELLA_RICEVUTE overrides the file-name rules.
            var parent = paths[paths.Length - 2];
            var filename = paths[paths.Length - 1];
            var kind = DocTypologies.ALTRO_DOC;
            if (parent.ToUpper() == _CARTELLA_RICEVUTE)
            {
                kind = DocTypologies.RICEVUTE;
            }
            else
            {
                kind = GetTypologyByFileName(filename);
            }
            return kind;
        }

        private DocTypologies GetTypologyByFileName(string fileName)
        {
            var kind = DocTypologies.ALTRO_DOC;
            // A name containing the _NOME_ATTO text is checked first. The exact name
            // _NOME_ALLEGATO_TIF is checked only when that test fails, and both give
            // DocTypologies.ATTO.
            if (Path.GetFileNameWithoutExtension(fileName).ToUpper().Contains(_NOME_ATTO))
            {
                kind = DocTypologies.ATTO;
            }
            else if (fileName.ToUpper() == _NOME_ALLEGATO_TIF)
            {
                kind = DocTypologies.ATTO;
            }
            return kind;
        }

        private bool IsSymbolic(string completeFilePath)
        {
            var info = new FileInfo(completeFilePath);
            // The decision rests only on the ".lnk" extension, in any case. File-system symbolic
            // links are not detected here.
            return (info.Extension.ToUpper() == ".LNK") ? true : false;
        }

        private string GetTargetPathFromSymbolicLink(string shortcutAddress)
        {
            WshShell shell = new WshShell();
            // With the Windows Script Host COM object, CreateShortcut on an existing .lnk loads
            // it, so TargetPath returns the stored target.
            IWshShortcut link = (IWshShortcut)shell.CreateShortcut(shortcutAddress);
            return link.TargetPath;
        }

        private int GetNextDocId()
        {
            // The lock lets parallel callers get distinct, increasing IDs from the shared counter.
            lock (_docIdLock)
            {
                _lastDocID++;
                return _lastDocID;
            }
        }

        private void UpdateDoc(int docId, DateTime lastChange, long fileSize)
        {
            // Stores the full-precision file time, while GetStatusFile compares a value truncated
            // to whole seconds.
            _dbManager.UpdateDocumento_LastChangeDateAndFileSize(docId, lastChange, fileSize);
        }

        private void DeleteDoc(int docId)
        {
            // Clears the row's instance GUID to Guid.Empty, so the row no longer belongs to any
            // case.
            _dbManager.UpdateDocumento_DocInstanceGuid(docId, Guid.Empty);
        }
    }
}
