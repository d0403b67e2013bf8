/*
 * Runs MainViewModel.Start end to end against the database and the pratiche folder named in the
 * registry, then checks the header rows, configuration dates, report and logs it leaves. Each test
 * builds its own rows with Pratica and Riga, tagged by the per-instance suffix _sfx and numbered
 * from _id. Avvia then starts the view model on a task, collects every TextLoggerMessage through
 * the event aggregator, and waits for the run to end. The static _suLog hook is fed by the
 * GancioLog sink and lets a test call Stop at a chosen log line. Field initializers snapshot what
 * a run changes outside the test's rows, and Dispose deletes the suffixed rows and folders and
 * puts those snapshots back.
 */
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using CreaHeader_Light.EventAggregator.Messages;
using CreaHeader_Light.Tools;
using CreaHeader_Light.ViewModels;
using Microsoft.Win32;
using Serilog;
using Serilog.Core;
using Serilog.Events;
using SqlServerStandIn;
using WKSearch.Tests;
using Xunit;

namespace CreaHeaderLight.Tests
{
    /// <summary>
    /// 001's jobs as MainWindow joins them: Serilog set up as the window does, handlers on the event
    /// aggregator, MainViewModel.Start on a task, Stop from outside; on the MariaDB and the registry
    /// settings of setup/setup.sh, over pratiche each test makes under PathPratiche and removes.
    /// </summary>
    public class MainViewModelTests : IDisposable
    {
        /// <summary>
        /// Static because the single sink built in the static constructor reads it: a test sets it
        /// before the run, each rendered log message is passed to it, and Avvia clears it in its
        /// finally block.
        /// </summary>
        private static Action<string> _suLog;
        /// <summary>
        /// The first 8 hex digits of a new Guid, appended to every notary, type and pratica name
        /// and so to every folder and doc_Path the test creates; Dispose finds its own data only
        /// through this suffix.
        /// </summary>
        private readonly string _sfx = Guid.NewGuid().ToString("N").Substring(0, 8);
        /// <summary>
        /// Base id for the test's rows: Pratica uses _id + 10 × count + 1 and + 2 (the second
        /// pratica gets _id + 11 and _id + 12), and the tests use _id to _id + 2 for header rows;
        /// even the top of the range plus a few tens still fits in an int.
        /// </summary>
        private readonly int _id = new Random().Next(100000, 2000000000);
        /// <summary>
        /// Read once for the class; Pratica and Dispose build every folder under it.
        /// </summary>
        private static readonly string _pathPratiche = RegistryManager.GetFileSystemValues("Notaro98").PathPratiche;
        private readonly List<Guid> _pratiche = new List<Guid>();
        // What a run changes outside the test's own rows, put back by Dispose.
        private readonly Dictionary<string, object> _dateHeader = new[] { "DataHeader_Pratiche", "DataHeader_Persone" }
            .ToDictionary(c => c, c => Scalare("SELECT cfg_Valore FROM ntrConfigurazioni WHERE cfg_CodConfig = @p0", c));
        /// <summary>
        /// The old CreaHeader's log, which the Persone test expects one new line in.
        /// </summary>
        private static readonly string _logVecchio = Path.Combine(RegistryManager.GetOldCreaHeaderValues("Notaro98").PathMain, "EXE", "CreaHeader.log");
        /// <summary>
        /// Null when the log did not exist, so Dispose deletes the file instead of rewriting its
        /// old lines.
        /// </summary>
        private readonly string[] _righeLogVecchio = File.Exists(_logVecchio) ? File.ReadAllLines(_logVecchio) : null;
        /// <summary>
        /// Pratica with type "C" creates Contatti, so Dispose removes that folder only when it was
        /// absent before.
        /// </summary>
        private readonly bool _contattiCera = Directory.Exists(Path.Combine(_pathPratiche, "Contatti"));
        /// <summary>
        /// Counter for gdoDocumentHeader, read before the run inserts header rows and written back
        /// by Dispose.
        /// </summary>
        private readonly object _contatore = Scalare("SELECT Contatore FROM Contatori WHERE Tabella = 'gdoDocumentHeader'");

        /// <summary>
        /// Serilog sink that passes the rendered text of each event to _suLog; the null-conditional
        /// call makes it do nothing when no test has set a hook.
        /// </summary>
        private class GancioLog : ILogEventSink
        {
            public void Emit(LogEvent logEvent) { _suLog?.Invoke(logEvent.RenderMessage()); }
        }

        /// <summary>
        /// Replaces the global Log.Logger once per test process. The file name carries the 12-hour
        /// hhmmss of that moment, and TestoDeiFile finds it through the pattern
        /// CreaHeader_Light-*.log in the current directory. The Debug minimum level lets debug
        /// lines reach the hook as well.
        /// </summary>
        static MainViewModelTests()
        {
            // As MainWindow.InitializeSerilog, with a hook that lets a test act at a given log line.
            Log.Logger = new LoggerConfiguration()
                .WriteTo.RollingFile("CreaHeader_Light-{Date}-" + DateTime.Now.ToString("hhmmss") + ".log",
                    outputTemplate: "{Timestamp:yyyy-MM-dd HH:mm:ss.fff zzz} [{Level}] {Message}{NewLine}{Exception}",
                    fileSizeLimitBytes: 1073741824L,
                    retainedFileCountLimit: 31)
                .WriteTo.Sink(new GancioLog())
                .MinimumLevel.Debug()
                .CreateLogger();
        }

        /// <summary>
        /// Opens a new connection from the registry database values; every caller disposes it with
        /// using.
        /// </summary>
        private static SqlConnection Apri()
        {
            var db = RegistryManager.GetDBValues("Notaro98");
            var conn = new SqlConnection(string.Format("Server={0};Database={1};User ID={2};Password={3}", db.Server, db.Database, db.Username, db.Password));
            conn.Open();
            return conn;
        }

        private static object Scalare(string sql, params object[] valori)
        {
            using (var conn = Apri())
            using (var cmd = new SqlCommand(sql, conn))
            {
                for (int i = 0; i < valori.Length; i++) cmd.Parameters.AddWithValue("@p" + i, valori[i]);
                return cmd.ExecuteScalar();
            }
        }

        /// <summary>
        /// Same positional binding as Scalare, for statements that return nothing.
        /// </summary>
        private static void Esegui(string sql, params object[] valori)
        {
            using (var conn = Apri())
            using (var cmd = new SqlCommand(sql, conn))
            {
                for (int i = 0; i < valori.Length; i++) cmd.Parameters.AddWithValue("@p" + i, valori[i]);
                cmd.ExecuteNonQuery();
            }
        }

        /// <summary>A notaio, a type and a pratica in the database; gives the pratica's folder, created.</summary>
        private string Pratica(Guid guid, string notaio, string tipo, string nome, string praTipo = "P")
        {
            // Ids are spaced by 10 per pratica already made, so two pratiche in one test never
            // share a notary or type id.
            int n = _id + _pratiche.Count * 10;
            // The suffix ends the directory name, which is what Dispose's LIKE '%' + _sfx matches.
            Esegui("INSERT INTO opNotai (not_ID, not_Directory) VALUES (@p0, @p1)", n + 1, notaio + _sfx);
            Esegui("INSERT INTO prTipiPratica (tpr_ID, tpr_Directory) VALUES (@p0, @p1)", n + 2, tipo + _sfx);
            Esegui("INSERT INTO prPratiche (oasreGUID, pra_Nome, pra_Tipo, pra_IDNotaio, pra_IDTipoAtto) VALUES (@p0, @p1, @p2, @p3, @p4)",
                guid.ToString(), nome + _sfx, praTipo, n + 1, n + 2);
            _pratiche.Add(guid);
            // Path.Combine skips the empty segment, so a "P" pratica lands at
            // root/notary/type/name and a "C" pratica at root/Contatti/notary/type/name.
            string cartella = Path.Combine(_pathPratiche, praTipo == "C" ? "Contatti" : "", notaio + _sfx, tipo + _sfx, nome + _sfx);
            Directory.CreateDirectory(cartella);
            return cartella;
        }

        /// <summary>
        /// Creates any missing parent folders, so a name like "RICEVUTE/ricevuta.pdf" also makes
        /// the subfolder; the default text "x" makes a one-byte file.
        /// </summary>
        private static string Scrivi(string cartella, string nome, string testo = "x")
        {
            string file = Path.Combine(cartella, nome);
            Directory.CreateDirectory(Path.GetDirectoryName(file));
            File.WriteAllText(file, testo);
            return file;
        }

        /// <summary>
        /// Inserts a header row as if from an earlier run, with doc_Size 1, so a test can see how
        /// Start treats changed, unchanged and vanished files.
        /// </summary>
        private static void Riga(int id, Guid pratica, string nome, string percorso, DateTime modifica)
        {
            Esegui("INSERT INTO gdoDocumentHeader (doc_ID, doc_InstanceGUID, doc_Name, doc_Path, doc_LastChangeDate, doc_Size) VALUES (@p0, @p1, @p2, @p3, @p4, 1)",
                id, pratica.ToString(), nome, percorso, modifica);
        }

        /// <summary>
        /// Returns the whole matching row as a dictionary with case-insensitive column names, or
        /// null when no row matches; with several matches only the first is read.
        /// </summary>
        private static Dictionary<string, object> Documento(Guid pratica, string nome)
        {
            using (var conn = Apri())
            using (var cmd = new SqlCommand("SELECT * FROM gdoDocumentHeader WHERE doc_InstanceGUID = @p0 AND doc_Name = @p1", conn))
            {
                cmd.Parameters.AddWithValue("@p0", pratica.ToString());
                cmd.Parameters.AddWithValue("@p1", nome);
                using (var r = cmd.ExecuteReader())
                {
                    if (!r.Read()) return null;
                    return Enumerable.Range(0, r.FieldCount).ToDictionary(r.GetName, r.GetValue, StringComparer.OrdinalIgnoreCase);
                }
            }
        }

        /// <summary>
        /// Parses the stored string as a date; returns null when the code has no row.
        /// </summary>
        private static DateTime? Configurazione(string codice)
        {
            object valore = Scalare("SELECT cfg_Valore FROM ntrConfigurazioni WHERE cfg_CodConfig = @p0", codice);
            return valore == null ? (DateTime?)null : DateTime.Parse((string)valore);
        }

        /// <summary>As btnStartCreaHeadrPratiche_Click: Start on a task; the messages sent meanwhile.</summary>
        private static List<TextLoggerMessage> Avvia(Action<MainViewModel> durante = null)
        {
            // Concurrent queue because the handler is called from the task running Start while
            // this thread waits.
            var messaggi = new ConcurrentQueue<TextLoggerMessage>();
            var aggregatore = CreaHeader_Light.EventAggregator.EventAggregator.GetInstance();
            // Registered before the view model exists so no early message is missed, and
            // unregistered in finally so later tests do not keep collecting.
            var gestore = aggregatore.RegisterHandler<TextLoggerMessage>(m => messaggi.Enqueue(m));
            var vm = new MainViewModel();
            // Runs before Start so a test can keep the view model or set _suLog with it.
            durante?.Invoke(vm);
            try
            {
                var task = new Task(() => vm.Start());
                task.Start();
                // Allows three minutes; a task that is still running fails the test instead of
                // hanging it.
                Assert.True(task.Wait(TimeSpan.FromMinutes(3)));
                Assert.Null(task.Exception);
                // Even a run stopped part way through must end with IsRunning false and IsFinished
                // true.
                Assert.False(vm.IsRunning);
                Assert.True(vm.IsFinished);
            }
            finally
            {
                aggregatore.UnregisterHandler(gestore);
                _suLog = null;
            }
            return messaggi.ToList();
        }

        /// <summary>
        /// Polls up to 40 times, 250 ms apart (about 10 s), for a file in the current directory
        /// that matches the pattern and contains the text. FileShare.ReadWrite lets it read files
        /// the logger still holds open. It returns "" when nothing matches, so the caller's
        /// Contains assertion then fails.
        /// </summary>
        private static string TestoDeiFile(string modello, string cerca)
        {
            for (int i = 0; i < 40; i++)
            {
                foreach (string file in Directory.GetFiles(Directory.GetCurrentDirectory(), modello))
                {
                    using (var s = new FileStream(file, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
                    {
                        string testo = new StreamReader(s).ReadToEnd();
                        if (testo.Contains(cerca)) return testo;
                    }
                }
                System.Threading.Thread.Sleep(250);
            }
            return "";
        }

        public void Dispose()
        {
            // Pratiche go by their Guids, header rows by a path containing the suffix, notaries
            // and types by a name ending with it.
            foreach (var guid in _pratiche)
                Esegui("DELETE FROM prPratiche WHERE oasreGUID = @p0", guid.ToString());
            Esegui("DELETE FROM gdoDocumentHeader WHERE doc_Path LIKE @p0", "%" + _sfx + "%");
            Esegui("DELETE FROM opNotai WHERE not_Directory LIKE @p0", "%" + _sfx);
            Esegui("DELETE FROM prTipiPratica WHERE tpr_Directory LIKE @p0", "%" + _sfx);
            // Only top-level folders ending in the suffix are deleted, recursively: the notary
            // folders under the root and under Contatti, and the Archivio folder.
            foreach (string radice in new[] { _pathPratiche, Path.Combine(_pathPratiche, "Contatti") })
                foreach (string cartella in Directory.Exists(radice) ? Directory.GetDirectories(radice, "*" + _sfx) : new string[0])
                    Directory.Delete(cartella, true);
            if (!_contattiCera && Directory.Exists(Path.Combine(_pathPratiche, "Contatti")))
                Directory.Delete(Path.Combine(_pathPratiche, "Contatti"));
            // A configuration code that had no row before the run is deleted; otherwise its old
            // value is written back.
            foreach (var data in _dateHeader)
                if (data.Value == null) Esegui("DELETE FROM ntrConfigurazioni WHERE cfg_CodConfig = @p0", data.Key);
                else Esegui("UPDATE ntrConfigurazioni SET cfg_Valore = @p1 WHERE cfg_CodConfig = @p0", data.Key, data.Value);
            Esegui("UPDATE Contatori SET Contatore = @p0 WHERE Tabella = 'gdoDocumentHeader'", _contatore);
            if (_righeLogVecchio == null) File.Delete(_logVecchio);
            else File.WriteAllLines(_logVecchio, _righeLogVecchio);
        }

        [Fact]
        public void StartCreaGliHeaderDellePratiche()
        {
            var p1 = Guid.NewGuid(); var p2 = Guid.NewGuid(); var c3 = Guid.NewGuid();
            string cartella1 = Pratica(p1, "NotaioA", "Compravendite", "Rossi");
            string cartella2 = Pratica(p2, "NotaioB", "Mutui", "Bianchi");
            string cartella3 = Pratica(c3, "NotaioA", "Mutui", "Verdi", "C");
            // The doc_Path the run is expected to store: relative to PathPratiche, with forward
            // slashes.
            string percorso1 = "NotaioA" + _sfx + "/Compravendite" + _sfx + "/Rossi" + _sfx;
            string percorso2 = "NotaioB" + _sfx + "/Mutui" + _sfx + "/Bianchi" + _sfx;

            // Eight entries go into the first pratica: a file in a subfolder, a document with its
            // .p7m, a TIF, a text file with a .BU twin, a dot file and a shortcut. Six rows are
            // expected, so two of them must get no header.
            Scrivi(cartella1, "RICEVUTE/ricevuta.pdf");
            Scrivi(cartella1, "Atto_vendita.doc");
            Scrivi(cartella1, "Atto_vendita.doc.p7m");
            Scrivi(cartella1, "ALLEGATO.TIF");
            Scrivi(cartella1, "lettera.txt");
            Scrivi(cartella1, "lettera.BU");
            Scrivi(cartella1, ".nascosto");
            // The shortcut's target lies outside the pratica, in a RICEVUTE folder, and the link
            // row is expected to take typology 7 from it.
            string destinazione = Scrivi(Path.Combine(_pathPratiche, "Archivio" + _sfx), "RICEVUTE/bonifico.pdf");
            Collegamento.Scrivi(Path.Combine(cartella1, "bonifico.lnk"), destinazione);

            // "nuovo testo" is 11 bytes, matching the doc_Size asserted later; its old row is
            // three days older, so the file counts as changed.
            var cambiato = File.GetLastWriteTime(Scrivi(cartella2, "cambiato.txt", "nuovo testo"));
            var uguale = File.GetLastWriteTime(Scrivi(cartella2, "uguale.txt"));
            Riga(_id, p2, "cambiato.txt", percorso2, cambiato.AddDays(-3));
            // The stored date is the file time with the sub-second ticks removed (12:00:05.437
            // becomes 12:00:05), so it should match the file and the report should show [OK].
            Riga(_id + 1, p2, "uguale.txt", percorso2, uguale.AddTicks(-(uguale.Ticks % TimeSpan.TicksPerSecond)));
            // A row whose file does not exist; the run is expected to mark it [D] and set its
            // instance Guid to Guid.Empty.
            Riga(_id + 2, p2, "sparito.txt", percorso2, cambiato.AddDays(-3));
            Scrivi(cartella3, "nota.txt");
            // One second back, because the dates written by the run may be truncated to whole
            // seconds.
            var inizio = DateTime.Now.AddSeconds(-1);

            var messaggi = Avvia();

            Assert.DoesNotContain(messaggi, m => m.IsError);
            Assert.Equal(6, (int)Scalare("SELECT COUNT(*) FROM gdoDocumentHeader WHERE doc_InstanceGUID = @p0", p1.ToString()));
            Assert.Equal(7, Documento(p1, "ricevuta.pdf")["doc_IDTypology"]); // RICEVUTE
            Assert.Equal(percorso1 + "/RICEVUTE", Documento(p1, "ricevuta.pdf")["doc_Path"]);
            Assert.Equal(1, Documento(p1, "ALLEGATO.TIF")["doc_IDTypology"]); // ATTO
            Assert.Equal(2, Documento(p1, "lettera.txt")["doc_IDTypology"]); // ALTRO_DOC
            var atto = Documento(p1, "Atto_vendita.doc");
            var firmato = Documento(p1, "Atto_vendita.doc.p7m");
            Assert.Equal(1, atto["doc_IDTypology"]);
            Assert.Equal(true, atto["doc_Signed"]);
            // The .doc is expected to point to the header row of its .p7m through
            // doc_IDSignedFile.
            Assert.Equal(firmato["doc_ID"], atto["doc_IDSignedFile"]);
            var lnk = Documento(p1, "bonifico.lnk");
            Assert.Equal(2, lnk["doc_Type"]);
            Assert.Equal(destinazione, lnk["doc_ShortcutFilePath"]);
            Assert.Equal(7, lnk["doc_IDTypology"]);
            Assert.Equal(cambiato.AddTicks(-(cambiato.Ticks % TimeSpan.TicksPerSecond)), Documento(p2, "cambiato.txt")["doc_LastChangeDate"]);
            Assert.Equal(11L, Convert.ToInt64(Documento(p2, "cambiato.txt")["doc_Size"]));
            Assert.Equal(Guid.Empty.ToString(), Scalare("SELECT doc_InstanceGUID FROM gdoDocumentHeader WHERE doc_ID = @p0", _id + 2).ToString());
            Assert.NotNull(Documento(c3, "nota.txt"));
            foreach (var guid in _pratiche)
                Assert.True((DateTime)Scalare("SELECT pra_LastHeader FROM prPratiche WHERE oasreGUID = @p0", guid.ToString()) >= inizio);
            Assert.True(Configurazione("DataHeader_Pratiche") >= inizio);

            // The report is found by its pratica line, which uses type\name with a backslash.
            string report = TestoDeiFile("Report_CreaHeaderLight_*.txt", "#Pratica: Mutui" + _sfx + @"\Bianchi" + _sfx);
            Assert.Contains("°°°°°cambiato.txt [U]", report);
            Assert.Contains("°°°°°uguale.txt [OK]", report);
            Assert.Contains("°°°°°sparito.txt [D]", report);
            Assert.Contains("°°°°°lettera.txt [I]", report);
            Assert.Contains("CreaHeader (stop) pratica=Rossi" + _sfx, TestoDeiFile("CreaHeader_Light-*.log", "pratica=Rossi" + _sfx));
        }

        [Fact]
        public void PersoneLanciaIlVecchioCreaHeaderEScriveLaData()
        {
            // Old log lines before the run, so only the lines added by the run are checked.
            int righe = _righeLogVecchio?.Length ?? 0;
            var inizio = DateTime.Now.AddSeconds(-1);
            MainViewModel finestra = null;
            Exception errore = null;

            // Stop pressed while the old CreaHeader runs, and again once the run is over.
            var messaggi = Avvia(vm => { finestra = vm; _suLog = riga => { if (riga == "Start CreaHeader per Persone") try { vm.Stop(); } catch (Exception e) { errore = e; } }; });
            finestra.Stop();

            Assert.Null(errore);
            Assert.Contains(messaggi, m => m.Header == "Persone: operazione avviata");
            Assert.DoesNotContain(messaggi, m => m.IsError && m.Description.Contains("Persone"));
            // Exactly one line is expected to be added to the old log, ending with the command
            // line shown.
            Assert.EndsWith("CreaHeader /N", File.ReadAllLines(_logVecchio).Skip(righe).Single());
            Assert.True(Configurazione("DataHeader_Persone") >= inizio);
        }

        [Fact]
        public void StopDuranteLaCorsaLaInterrompe()
        {
            var guid = Guid.NewGuid();
            string cartella = Pratica(guid, "NotaioS", "Successioni", "Neri");
            Scrivi(cartella, "nuovo.txt");
            // A row for a file that does not exist; after the stop it must still be there, so no
            // deletion has happened.
            Riga(_id, guid, "sparito.txt", "NotaioS" + _sfx + "/Successioni" + _sfx + "/Neri" + _sfx, DateTime.Now.AddDays(-1));
            var prima = Configurazione("DataHeader_Pratiche");

            // Stops when this pratica's start line is logged; no header for nuovo.txt and an
            // unchanged DataHeader_Pratiche are expected.
            Avvia(vm => _suLog = riga => { if (riga == "CreaHeader (start) pratica=Neri" + _sfx) vm.Stop(); });

            Assert.Null(Documento(guid, "nuovo.txt"));
            Assert.NotNull(Documento(guid, "sparito.txt"));
            Assert.Equal(prima, Configurazione("DataHeader_Pratiche"));
        }

        [Fact]
        public void SenzaImpostazioniSqlDaErroreSenzaFermarsi()
        {
            // The key spelled as RegistryManager spells it (doubled backslashes): Mono keeps one key
            // object per spelling, and this process may have read it before. HKCU holds no settings.
            const string sottochiave = @"SOFTWARE\\PelsaFen\\Notaro98\\SQL";
            // false: no exception when the key does not exist.
            Registry.CurrentUser.DeleteSubKeyTree(sottochiave, false);
            List<TextLoggerMessage> messaggi;
            using (var sql = Registry.LocalMachine.CreateSubKey(sottochiave))
            {
                // The value exists only during the run: finally deletes it and flushes, so later
                // tests read the key without it.
                sql.SetValue("***GoToHKCU", "");
                try
                {
                    messaggi = Avvia();
                }
                finally
                {
                    sql.DeleteValue("***GoToHKCU");
                    sql.Flush();
                }
            }

            // The missing settings must appear as an error message while the Pratiche phase still
            // reports completion.
            Assert.Contains(messaggi, m => m.IsError && m.Description.StartsWith("Error: "));
            Assert.Contains(messaggi, m => m.Header != null && m.Header.StartsWith("Pratiche: operazione completata"));
        }
    }
}
