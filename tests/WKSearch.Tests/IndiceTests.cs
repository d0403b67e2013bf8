/*
 * Drives LuceneUI.exe and the indexing and search classes against a live database. The constructor
 * snapshots everything it changes (LocPathMain, registry keys it will create,
 * BusinessPortalConfig.xml, the trigger definitions and the FileToIndex rows), then drops the
 * triggers and the tests' rows; Dispose restores each of them. Tests write files with Documenti,
 * add gdoDocumentHeader rows with Riga, run the program with Avvia and read hits through Cerca,
 * which keeps only this instance's documents. Because the triggers are gone at setup, rows added
 * before Avvia("I") are not queued; that run recreates the triggers, so rows added afterwards are.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Diagnostics;
using System.Linq;
using Microsoft.Win32;
using SqlServerStandIn;
using WKSN_Library;
using WKSystem.WKData;
using WKSystem.WKDataApplicationDiagram;
using WKSystem.WKSearch;
using WKSystem.WKSearch.Index;
using WKSystem.WKSearch.Search;
using Xunit;

namespace WKSearch.Tests
{
    /// <summary>
    /// The search's jobs on the MariaDB that setup/setup.sh prepares: full re-index, stop, the change queue
    /// and search. The installation's local folder (LocPathMain) points, for the user, at a folder of the test's own;
    /// BusinessPortalConfig.xml beside the program is the one 003_LuceneUI ships. Each test puts back the triggers,
    /// the queue, the registry value and the file as it found them.
    /// </summary>
    public class IndiceTests : IDisposable
    {
        private const string ChiaveUtente = @"SOFTWARE\PelsaFen\Notaro98";
        /// <summary>
        /// The constructor's snapshot SELECT and the INSERT in Dispose share this list, so the
        /// saved values go back in the same column order.
        /// </summary>
        private const string CampiCoda = "IDFile, PathFile, PathOld, GuidDoc, Operation, typeDoc, Instance, IDStudio, DBName, DBServer, Description";
        private const string GuidPratica = "bbbbbbbb-0000-0000-0000-000000000077";
        private static readonly string[] NomiTrigger = { "TestIns", "TestUpd", "TestDel" };
        /// <summary>
        /// Lists the three queue triggers by name; a count of 3 means all of them exist.
        /// </summary>
        private static readonly string MostraTrigger = "SHOW TRIGGERS WHERE `Trigger` IN ('" + string.Join("', '", NomiTrigger) + "')";
        /// <summary>
        /// A fresh folder per test instance; its name also marks this test's queue rows and search
        /// results in InCoda and Cerca.
        /// </summary>
        private readonly string _locale = Path.Combine(Path.GetTempPath(), "wksearch-" + Guid.NewGuid().ToString("N"));
        private readonly string _documenti;
        private readonly WKConnection _conn = new WKConnection(eWKProduct.SuiteNotaro);
        private readonly string _config = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BusinessPortalConfig.xml");
        /// <summary>
        /// Read once from the machine-wide key, with an empty string as the default when the value
        /// is missing.
        /// </summary>
        private static readonly string PathPratiche = (string)Registry.GetValue(@"HKEY_LOCAL_MACHINE\" + ChiaveUtente, "PathPratiche", "");
        private readonly string _pratiche;
        private readonly byte[] _configTrovato;
        /// <summary>
        /// Field initializers run before the constructor body, so this field and _chiaviNuove
        /// capture the registry as it was before CreateSubKey writes LocPathMain.
        /// </summary>
        private readonly object _locPathMainTrovato = Registry.GetValue(@"HKEY_CURRENT_USER\" + ChiaveUtente, "LocPathMain", null);
        /// <summary>
        /// Only keys absent at the start are kept, deepest first, so Dispose deletes a child key
        /// before its parent; DeleteSubKey throws on a key that still has subkeys.
        /// </summary>
        private readonly string[] _chiaviNuove = new[] { ChiaveUtente, @"SOFTWARE\PelsaFen", "SOFTWARE" }.Where(c => Registry.CurrentUser.OpenSubKey(c) == null).ToArray();
        private readonly List<string> _trigger = new List<string>();
        /// <summary>
        /// Each row is an object[] in CampiCoda order, inserted again with parameters in Dispose.
        /// </summary>
        private readonly List<object[]> _coda = new List<object[]>();

        public IndiceTests()
        {
            _documenti = Path.Combine(_locale, "Pratiche");
            // A folder under PathPratiche named like _locale, for documents whose path is stored
            // relative to PathPratiche; Dispose removes it.
            _pratiche = Path.Combine(PathPratiche, Path.GetFileName(_locale));
            Directory.CreateDirectory(Path.Combine(_locale, "Dati", "Indice"));
            Directory.CreateDirectory(_documenti);
            string temp = Directory.CreateDirectory(Path.Combine(_locale, "Dati", "Temp")).FullName;
            // Copies every file from 003_LuceneUI/Dati/Temp into the test's own Dati/Temp, under
            // the folder LocPathMain is about to point at.
            foreach (string script in Directory.GetFiles(Path.Combine(Radice(), "003_LuceneUI", "Dati", "Temp")))
                File.Copy(script, Path.Combine(temp, Path.GetFileName(script)));
            using (RegistryKey k = Registry.CurrentUser.CreateSubKey(ChiaveUtente)) k.SetValue("LocPathMain", _locale);
            // The original is saved before the copy below overwrites it; null tells Dispose to
            // delete the file instead of rewriting it.
            _configTrovato = File.Exists(_config) ? File.ReadAllBytes(_config) : null;
            File.Copy(Path.Combine(Radice(), "003_LuceneUI", "src", "BusinessPortalConfig.xml"), _config, true);
            _conn.Connect();
            // eof() advances by itself, as EofDaSoloEConNextVedonoOgniRiga asserts, so the loop
            // reads each trigger's full CREATE statement once.
            WKDR trigger = _conn.OpenDR(MostraTrigger);
            while (!trigger.eof()) _trigger.Add(_conn.OpenDR("SHOW CREATE TRIGGER " + trigger.Field("Trigger")).Field("SQL Original Statement").ToString());
            // The queue is read through OleDb so each value keeps its type for the parameterised
            // INSERT in Dispose.
            using (OleDbCommand cmd = new OleDbCommand("SELECT " + CampiCoda + " FROM FileToIndex", _conn.OleDbConnection))
            using (OleDbDataReader dr = cmd.ExecuteReader())
                while (dr.Read()) { object[] riga = new object[dr.FieldCount]; dr.GetValues(riga); _coda.Add(riga); }
            // Dropping the triggers first keeps the rows that tests add from being queued until a
            // LuceneUI run recreates them.
            TogliTriggerERighe();
            // pra_ID 77 is the number that the filter in RicercaConIQuattroCriteriEIlFiltroSulNome
            // is tested against.
            Esegui("INSERT INTO prPratiche (oasreGUID, pra_ID) VALUES ('" + GuidPratica + "', 77)");
        }

        public void Dispose()
        {
            // Teardown runs in reverse of the constructor: file, registry value, new keys,
            // folders, then the database.
            if (_configTrovato != null) File.WriteAllBytes(_config, _configTrovato); else File.Delete(_config);
            using (RegistryKey k = Registry.CurrentUser.OpenSubKey(ChiaveUtente, true))
                if (_locPathMainTrovato != null) k.SetValue("LocPathMain", _locPathMainTrovato); else k.DeleteValue("LocPathMain", false);
            foreach (string chiave in _chiaviNuove) Registry.CurrentUser.DeleteSubKey(chiave, false);
            // An IOException while deleting leaves the folder behind instead of failing teardown.
            try { Directory.Delete(_locale, true); } catch (IOException) { }
            if (Directory.Exists(_pratiche)) Directory.Delete(_pratiche, true);
            // Triggers the run may have recreated are dropped first, since re-executing a saved
            // definition fails on a name that already exists.
            TogliTriggerERighe();
            foreach (string definizione in _trigger) Esegui(definizione);
            // The queue is emptied and refilled from the snapshot, so rows the tests left are
            // removed and the original rows return with their own IDFile.
            Esegui("DELETE FROM FileToIndex");
            foreach (object[] riga in _coda) Esegui("INSERT INTO FileToIndex (" + CampiCoda + ") VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", riga);
            _conn.Dispose();
        }

        private static string Radice()
        {
            DirectoryInfo d = new DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory);
            while (!File.Exists(Path.Combine(d.FullName, "NotaroSuite.sln"))) d = d.Parent;
            return d.FullName;
        }

        private void Esegui(string sql, params object[] valori)
        {
            using (OleDbCommand cmd = new OleDbCommand(sql, _conn.OleDbConnection))
            {
                // Parameters are positional: each ? takes the next value in order.
                foreach (object v in valori) cmd.Parameters.AddWithValue("?", v);
                cmd.ExecuteNonQuery();
            }
        }

        /// <summary>Drops the queue's triggers and the rows of the tests' documents and pratica.</summary>
        private void TogliTriggerERighe()
        {
            foreach (string nome in NomiTrigger) Esegui("DROP TRIGGER IF EXISTS " + nome);
            // doc_IDs 99100 to 99199 are the range every test row uses.
            Esegui("DELETE FROM gdoDocumentHeader WHERE doc_ID BETWEEN 99100 AND 99199");
            Esegui("DELETE FROM prPratiche WHERE oasreGUID = '" + GuidPratica + "'");
        }

        /// <summary>
        /// 99101 gives 99100000-0000-0000-0000-000000099101; InCoda and Cerca match on the shared
        /// prefix.
        /// </summary>
        private static string GuidDoc(int id) { return "99100000-0000-0000-0000-" + id.ToString("D12"); }

        /// <summary>A row of gdoDocumentHeader for the file name in the test's folder.</summary>
        private void Riga(int id, string nome, string descrizione, string pratica = null, string dbDocGuid = null)
        {
            // Values follow the column order: pratica goes into doc_InstanceGUID, GuidDoc(id) into
            // oasreGUID and the test folder into doc_Path; a null pratica or dbDocGuid is stored
            // as DBNull.
            Esegui("INSERT INTO gdoDocumentHeader (doc_ID, doc_InstanceGUID, oasreGUID, doc_IDTypology, doc_Path, doc_Name, doc_Description, doc_DBDOCGUID) VALUES (?, ?, ?, 1, ?, ?, ?, ?)",
                id, (object)pratica ?? DBNull.Value, GuidDoc(id), _documenti, nome, descrizione, (object)dbDocGuid ?? DBNull.Value);
        }

        private void QuattroDocumenti()
        {
            // Each file holds words that no other test document has, so a search names a single
            // file. nota.txt and rogito.pdf belong to the pratica; verbale.rtf and procura.docx
            // belong to none.
            Documenti.Txt(Path.Combine(_documenti, "nota.txt"), "Promemoria mutuo ipotecario famiglia Bianchi");
            Documenti.Pdf(Path.Combine(_documenti, "rogito.pdf"), "Atto di compravendita immobile in Milano");
            Documenti.Rtf(Path.Combine(_documenti, "verbale.rtf"), "Verbale di assemblea condominiale straordinaria");
            Documenti.Docx(Path.Combine(_documenti, "procura.docx"), "Procura speciale a vendere il terreno agricolo");
            Riga(99101, "nota.txt", "Promemoria mutuo", GuidPratica);
            Riga(99102, "rogito.pdf", "Rogito compravendita", GuidPratica);
            Riga(99103, "verbale.rtf", "Verbale assemblea");
            Riga(99104, "procura.docx", "Procura speciale");
        }

        /// <summary>Runs LuceneUI.exe with arg, as the README starts it: "I" until it ends, "R" until the queue of the test's rows is applied (or while finché holds).</summary>
        private void Avvia(string arg, Func<bool> finché = null)
        {
            // MONO_IOMAP=all makes Mono match paths regardless of letter case and of backslash or
            // slash separators.
            ProcessStartInfo psi = new ProcessStartInfo("mono", "LuceneUI.exe " + arg) { WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory, UseShellExecute = false };
            psi.EnvironmentVariables["MONO_IOMAP"] = "all";
            using (Process p = Process.Start(psi))
            {
                // The full re-index must exit on its own within 120 000 ms.
                if (arg == "I") { Assert.True(p.WaitForExit(120000)); return; }
                // Other arguments leave the program running. The loop checks every 500 ms for at
                // most 120 rounds (60 s) while the condition holds, by default while this test's
                // rows are still queued, and then kills the process.
                for (int i = 0; i < 120 && (finché ?? (() => InCoda() > 0))(); i++) System.Threading.Thread.Sleep(500);
                p.Kill();
            }
        }

        private int InCoda()
        {
            // Counts the queue rows that belong to this test, matched either by the GUID prefix or
            // by the folder name in PathFile.
            using (OleDbCommand cmd = new OleDbCommand("SELECT COUNT(*) FROM FileToIndex WHERE GuidDoc LIKE '99100000-%' OR PathFile LIKE ?", _conn.OleDbConnection))
            {
                cmd.Parameters.AddWithValue("?", "%" + Path.GetFileName(_locale) + "%");
                return Convert.ToInt32(cmd.ExecuteScalar());
            }
        }

        private static IndexFiles Indicizzatore()
        {
            IndexFiles indice = new IndexFiles();
            // Both values come from the first WK configuration, as in Cerca, so direct indexing
            // writes where searches read.
            indice.IndexLocation = new InfoIndice().GetPathIndice();
            indice.IdStudio = new InfoIndice().getAllWKConfig()[0].GUID;
            return indice;
        }

        private List<WKSearchResult> Cerca(enSearchCriteria criterio, string testo, string filtro = "")
        {
            WKSearchResultCollection coll = new WKSearchResultCollection();
            new SearchFiles { AdvancedFilter = filtro }.StartSearch(criterio, testo, new InfoIndice().getAllWKConfig()[0].GUID, coll);
            // Hits on other documents in the shared index are dropped, so assertions see only this
            // test's files.
            return coll.Where(r => r.GUID.StartsWith("99100000-") || r.Path.Contains(Path.GetFileName(_locale))).ToList();
        }

        /// <summary>
        /// Sorting makes the comparison independent of ranking. In results, Description holds the
        /// file name and Code holds the row's doc_Description, as the tests assert.
        /// </summary>
        private static string[] Nomi(List<WKSearchResult> risultati) { return risultati.Select(r => r.Description).OrderBy(n => n).ToArray(); }

        [Fact]
        public void CreaIndiceIndicizzaLaDocumentHeaderSvuotaLaCodaERicreaITrigger()
        {
            QuattroDocumenti();
            Documenti.Txt(Path.Combine(_documenti, "altrove.txt"), "Documento ippogrifo di un altro archivio");
            // This row also sets doc_DBDOCGUID; the last assertion expects its word not to be
            // found.
            Riga(99105, "altrove.txt", "Altrove", null, "cccccccc-0000-0000-0000-000000000001");
            // A queue row left over from before, which the re-index is expected to clear.
            new GestioneFileToIndex().InserisciFTI("vecchio.txt", "", GuidDoc(99199), "1", "1", "", "", "", "", "Vecchia");
            // Emptying the config lets the test check that the run writes the InfoIndice entry
            // back.
            File.WriteAllText(_config, "<WKExplorer></WKExplorer>");

            Avvia("I");

            Assert.Contains("WKSN_Base;WKSN_Library.InfoIndice", File.ReadAllText(_config));
            Assert.Equal(0, InCoda());
            Assert.Equal(3, _conn.OpenDR(MostraTrigger).Count());
            Assert.Equal(new[] { "nota.txt" }, Nomi(Cerca(enSearchCriteria.AllWords, "mutuo ipotecario")));
            Assert.Equal(new[] { "rogito.pdf" }, Nomi(Cerca(enSearchCriteria.AllWords, "compravendita Milano")));
            Assert.Equal(new[] { "verbale.rtf" }, Nomi(Cerca(enSearchCriteria.AllWords, "condominiale")));
            WKSearchResult procura = Assert.Single(Cerca(enSearchCriteria.AllWords, "terreno agricolo"));
            Assert.Equal("Procura speciale", procura.Code);
            Assert.Empty(Cerca(enSearchCriteria.AnyWord, "ippogrifo"));
        }

        [Fact]
        public void StopInterrompeLIndicizzazione()
        {
            QuattroDocumenti();
            IndexFiles indice = Indicizzatore();
            // StopProcessing is set as soon as one document is reported, so indexing stops after
            // that document while StartIndexing still returns true.
            indice.OnPercentCompleteChanged += (s, e, pc, n, msg) => { if (n > 0) indice.StopProcessing = true; };

            Assert.True(indice.StartIndexing());

            Assert.Equal(1, indice.NumDocsIndexed);
        }

        [Fact]
        public void IndicizzaAncheSenzaChiSeguaLAvanzamento()
        {
            QuattroDocumenti();
            // No handler is attached to OnPercentCompleteChanged, and all four documents must
            // still be indexed.
            IndexFiles indice = Indicizzatore();

            Assert.True(indice.StartIndexing());

            Assert.Equal(4, indice.NumDocsIndexed);
        }

        [Fact]
        public void LaCodaPortaNellIndiceInserimentiModificheECancellazioni()
        {
            QuattroDocumenti();
            // This run recreates the triggers, so the insert, update and delete below are queued.
            Avvia("I");
            Documenti.Eml(Path.Combine(_documenti, "mail.eml"), "Visura catastale", "In allegato la visura del fabbricato di Pavia");

            Riga(99106, "mail.eml", "Mail visura");
            Esegui("UPDATE gdoDocumentHeader SET doc_Description = 'Verbale straordinario' WHERE doc_ID = 99103");
            Esegui("DELETE FROM gdoDocumentHeader WHERE doc_ID = 99101");
            WKDR coda = _conn.OpenDR("SELECT GuidDoc, Operation FROM FileToIndex WHERE GuidDoc LIKE '99100000-%' ORDER BY IDFile");
            List<string> operazioni = new List<string>();
            while (!coda.eof()) operazioni.Add(coda.Field("GuidDoc") + " " + coda.Field("Operation"));
            // The triggers queue in IDFile order, with code 1 for the insert, 3 for the update and
            // 2 for the delete.
            Assert.Equal(new[] { GuidDoc(99106) + " 1", GuidDoc(99103) + " 3", GuidDoc(99101) + " 2" }, operazioni);

            Avvia("R");

            Assert.Equal(0, InCoda());
            Assert.Equal(new[] { "mail.eml" }, Nomi(Cerca(enSearchCriteria.AllWords, "fabbricato Pavia")));
            Assert.Equal("Verbale straordinario", Assert.Single(Cerca(enSearchCriteria.AllWords, "condominiale")).Code);
            // mutuo appeared only in the deleted nota.txt.
            Assert.Empty(Cerca(enSearchCriteria.AllWords, "mutuo"));
        }

        [Fact]
        public void LaCodaLeggeLaRigaCheInserisciFTIScrive()
        {
            GestioneFileToIndex coda = new GestioneFileToIndex();
            coda.InserisciFTI(Path.Combine(_documenti, "nota.txt"), "", GuidDoc(99107), "3", "2", GuidPratica, "", "", "", "Nota");

            FileToIndex riga = Assert.Single(coda.getFTI(), f => f.GuidDoc.ToString() == GuidDoc(99107));

            // Operation code 3 reads back as TipoOperazione.Modifica.
            Assert.Equal(TipoOperazione.Modifica, riga.Operation);
            Assert.Equal(2, riga.typeDoc);
            Assert.Equal("Nota", riga.Description);
            Assert.Equal(new Guid(GuidPratica), riga.Instance);
            // CancellaFTI reports one deleted row, which also removes this test's row.
            Assert.Equal(1, coda.CancellaFTI(riga.IDFile));
        }

        [Fact]
        public void LaCodaPortaNellIndiceIDocumentiCheIntesta001()
        {
            // The re-index runs first so that its triggers queue the row inserted below.
            Avvia("I");
            string cartella = Directory.CreateDirectory(Path.Combine(_pratiche, "Notaio", "Rossi")).FullName;
            // With PathPratiche /p and this folder at /p/wksearch-x/Notaio/Rossi, the Substring
            // below stores wksearch-x/Notaio/Rossi, dropping the prefix and one separator.
            Documenti.Txt(Path.Combine(cartella, "lettera.txt"), "Lettera al catasto di Bergamo");
            // As 001 inserts it: no oasreGUID, doc_Path relative to PathPratiche.
            Esegui("INSERT INTO gdoDocumentHeader (doc_ID, doc_Description, doc_InstanceGUID, doc_IDTypology, doc_Name, doc_Path) VALUES (99110, '', ?, 2, 'lettera.txt', ?)",
                GuidPratica, cartella.Substring(PathPratiche.Length + 1));

            Avvia("R");

            Assert.Equal(0, InCoda());
            // IDInstance carries the row's doc_ID.
            Assert.Equal(99110, Assert.Single(Cerca(enSearchCriteria.AllWords, "catasto Bergamo")).IDInstance);
        }

        [Fact]
        public void LaCodaTieneLInserimentoDiUnFileNonAncoraPresenteEAccettaUnSoloNome()
        {
            Avvia("I");
            // A bare file name that is resolved under PathPratiche and does not exist yet; it
            // contains the folder name, so InCoda counts the row.
            string nome = Path.GetFileName(_locale) + ".txt";
            string log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "logIndex.txt");
            new GestioneFileToIndex().InserisciFTI(nome, "", GuidDoc(99111), "1", "2", "", "", "", "", "Lettera");
            try
            {
                // The wait ends once logIndex.txt records the missing file for this GUID, not when
                // the queue empties, because the row must stay queued.
                Avvia("R", () => !File.ReadAllText(log).Contains(nome + " .Guid:" + GuidDoc(99111) + " . File non trovato"));
                Assert.Equal(1, InCoda());

                // Creating the file lets the next run index the same queued row.
                Documenti.Txt(Path.Combine(PathPratiche, nome), "Lettera al catasto di Bergamo");
                Avvia("R");
                Assert.Equal(0, InCoda());
                Assert.Equal(nome, Assert.Single(Cerca(enSearchCriteria.AllWords, "catasto Bergamo")).Description);
            }
            finally { File.Delete(Path.Combine(PathPratiche, nome)); }
        }

        [Fact]
        public void UnaReindicizzazioneSaaSSenzaDatabaseLasciaLIndiceComEra()
        {
            QuattroDocumenti();
            Avvia("I");
            IndexFiles indice = Indicizzatore();
            string server = new InfoIndice().getAllWKConfig()[0].DBServerOIS;

            // Neither SaaS re-index succeeds against a database that does not exist.
            Assert.False(indice.StartIndexingSaaS(indice.IndexLocation, server, "indice_inesistente", "", "", indice.IdStudio, _documenti));
            Assert.False(indice.StartIndexingSaaSDS(indice.IndexLocation, server, "indice_inesistente", "", "", indice.IdStudio, _documenti));

            Assert.Contains("indice_inesistente", indice.Error);
            // The existing index still answers as before.
            Assert.Equal(new[] { "nota.txt" }, Nomi(Cerca(enSearchCriteria.AllWords, "mutuo ipotecario")));
        }

        [Fact]
        public void UnaRigaSenzaGuidNonFermaLaCodaDietroDiLei()
        {
            GestioneFileToIndex coda = new GestioneFileToIndex();
            // A row with an empty GuidDoc sits ahead of a valid one; getFTI must still return the
            // valid row.
            coda.InserisciFTI(Path.Combine(_documenti, "nota.txt"), "", "", "1", "2", "", "", "", "", "Senza GUID");
            coda.InserisciFTI(Path.Combine(_documenti, "nota.txt"), "", GuidDoc(99107), "1", "2", "", "", "", "", "Nota");

            Assert.Single(coda.getFTI(), f => f.GuidDoc.ToString() == GuidDoc(99107));
        }

        [Fact]
        public void RicercaConIQuattroCriteriEIlFiltroSulNome()
        {
            QuattroDocumenti();
            Avvia("I");

            Assert.Equal(new[] { "procura.docx" }, Nomi(Cerca(enSearchCriteria.AllWords, "procura terreno")));
            // Repeated and trailing spaces in the query give the same result.
            Assert.Equal(new[] { "procura.docx" }, Nomi(Cerca(enSearchCriteria.AllWords, "procura  terreno ")));
            Assert.Equal(new[] { "procura.docx", "rogito.pdf" }, Nomi(Cerca(enSearchCriteria.AnyWord, "Milano  terreno ")));
            // NoneOfWords returns the documents that contain none of the words.
            Assert.Equal(new[] { "nota.txt", "verbale.rtf" }, Nomi(Cerca(enSearchCriteria.NoneOfWords, "Milano  terreno ")));
            Assert.Empty(Cerca(enSearchCriteria.AllWords, "procura Milano"));
            Assert.Equal(new[] { "rogito.pdf" }, Nomi(Cerca(enSearchCriteria.ExactPhrase, "compravendita immobile")));
            // ExactPhrase respects word order.
            Assert.Empty(Cerca(enSearchCriteria.ExactPhrase, "immobile compravendita"));
            Assert.Equal(new[] { "procura.docx", "rogito.pdf" }, Nomi(Cerca(enSearchCriteria.AnyWord, "Milano terreno")));
            Assert.Equal(new[] { "nota.txt", "verbale.rtf" }, Nomi(Cerca(enSearchCriteria.NoneOfWords, "Milano terreno")));
            // The filter line procura, with or without trailing empty lines, keeps only
            // procura.docx of the two AnyWord hits.
            Assert.Equal(new[] { "procura.docx" }, Nomi(Cerca(enSearchCriteria.AnyWord, "Milano terreno", "procura\n\n")));
            Assert.Equal(new[] { "procura.docx" }, Nomi(Cerca(enSearchCriteria.AnyWord, "Milano terreno", "procura")));
            // With 78, only verbale.rtf, which has no pratica, is kept; with 77, the constructor's
            // pra_ID, nota.txt and rogito.pdf are kept too.
            Assert.Equal(new[] { "verbale.rtf" }, Nomi(Cerca(enSearchCriteria.NoneOfWords, "terreno", "\n78\n")));
            Assert.Equal(new[] { "nota.txt", "rogito.pdf", "verbale.rtf" }, Nomi(Cerca(enSearchCriteria.NoneOfWords, "terreno", "\n77\n")));
        }

        [Fact]
        public void IlTestoDiOgniTipoDiDocumentoEntraNellIndice()
        {
            QuattroDocumenti();
            // After this run, each new row below is queued by the recreated triggers and read by
            // the R run.
            Avvia("I");
            Documenti.Eml(Path.Combine(_documenti, "mail.eml"), "Visura", "Visura del fabbricato di Pavia");
            // The HTML entities must be decoded, so the phrase is found with its accented letter.
            Documenti.Mht(Path.Combine(_documenti, "pagina.mht"), "Costituzione di usufrutto &amp; nuda propriet&agrave;");
            Documenti.Txt(Path.Combine(_locale, "successione.txt"), "Dichiarazione di successione del signor Neri");
            // The shortcut's target lies outside the documents folder, yet a search on the
            // target's words must return the shortcut.
            Collegamento.Scrivi(Path.Combine(_documenti, "collegamento.lnk"), Path.Combine(_locale, "successione.txt"));
            // RTF content saved under a .doc name; an assertion below expects no vecchio.rtf to be
            // left beside it.
            Documenti.Rtf(Path.Combine(_documenti, "vecchio.doc"), "Atto di donazione");
            Riga(99106, "mail.eml", "Mail");
            Riga(99107, "pagina.mht", "Pagina");
            Riga(99108, "collegamento.lnk", "Collegamento");
            Riga(99109, "vecchio.doc", "Vecchio");

            Avvia("R");

            Assert.Equal(new[] { "mail.eml" }, Nomi(Cerca(enSearchCriteria.AnyWord, "fabbricato")));
            Assert.Equal(new[] { "pagina.mht" }, Nomi(Cerca(enSearchCriteria.ExactPhrase, "usufrutto nuda proprietà")));
            Assert.Equal(new[] { "collegamento.lnk" }, Nomi(Cerca(enSearchCriteria.AnyWord, "successione")));
            Assert.Equal(new[] { "vecchio.doc" }, Nomi(Cerca(enSearchCriteria.AnyWord, "donazione")));
            Assert.False(File.Exists(Path.Combine(_documenti, "vecchio.rtf")));
            // The four earlier documents are still found after the queue run.
            Assert.Equal(new[] { "rogito.pdf" }, Nomi(Cerca(enSearchCriteria.AnyWord, "compravendita")));
            Assert.Equal(new[] { "procura.docx" }, Nomi(Cerca(enSearchCriteria.AnyWord, "agricolo")));
            Assert.Equal(new[] { "verbale.rtf" }, Nomi(Cerca(enSearchCriteria.AnyWord, "straordinaria")));
            Assert.Equal(new[] { "nota.txt" }, Nomi(Cerca(enSearchCriteria.AnyWord, "ipotecario")));
        }
    }
}
