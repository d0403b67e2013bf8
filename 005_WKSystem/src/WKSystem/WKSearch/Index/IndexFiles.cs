/*
 * Builds and maintains Lucene.Net full-text indexes over the files listed in the gdoDocumentHeader
 * table. The constructor resolves an IWKGetInfoIndice provider from a configured type name, and
 * every later step asks it for the per-IdStudio settings: the index folder, the base file path and
 * the SaaS flag. addDocument, removeDocument and updateDocument each make one change in APPEND
 * mode and then merge, commit and dispose the writer. GestisciLista drains the FilesToIndex queue
 * through those three methods, passing updatelist false so it is not re-entered. The four
 * StartIndexing variants rebuild an index in CREATE mode and send every header row through
 * IndexDocs, which filters by size and extension and updates the shared counters and progress
 * events.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Data;
using SqlServerStandIn;
using Lucene.Net.Index;
using Lucene.Net.Search;
using Lucene.Net.QueryParsers;
using Lucene.Net.Analysis;
using Lucene.Net.Analysis.Standard;
using Lucene.Net.Store;
using Lucene.Net.Documents;
using System.IO;
using WKSystem.WKData;
using WKSystem.WKServicesLibrary;
using WKSystem.WKSearch.MakeFileDoc;
using System.Xml;

namespace WKSystem.WKSearch.Index
{
    /// <summary>
    /// Holds the counters, the stop flag and the event delegates as instance state, so one instance
    /// should run one indexing job at a time if the counters are to mean anything.
    /// </summary>
    public class IndexFiles
    {

        #region Propriet Private
        /// <summary>
        /// Target folder for StartIndexing and StartIndexingDS, and the folder GetDirectories
        /// leaves out; the SaaS variants take their folder as a parameter, and the incremental
        /// methods use geTIndex instead.
        /// </summary>
        private string mstrIndexLocation = "";
        /// <summary>
        /// Written only when a SaaS variant fails to connect; it keeps the exception message of
        /// that failure.
        /// </summary>
        private string mstrError = "";
        /// <summary>
        /// Starts with one null slot; AddSubDirectory fills that slot first and only then grows the
        /// array by one each time.
        /// </summary>
        private string[] mstrSubDirectories = new string[1];
        /// <summary>
        /// Raised by IndexDocs for each file whose extension is accepted. Nothing here resets it,
        /// so totals add up across runs on the same instance unless the caller resets them through
        /// the setter.
        /// </summary>
        private long mlngNumDocsIndexed=0;
        /// <summary>
        /// Raised by IndexDocs when a file is rejected for its extension or because it is too
        /// large.
        /// </summary>
        private long mlngNumDocsSkipped=0;
        /// <summary>
        /// Raised by IndexDocs when checking or adding a file throws an exception that is not
        /// swallowed further in.
        /// </summary>
        private long mlngNumDocsErrored=0;
        /// <summary>
        /// Set only when a full rebuild reaches its end, as the time from just before the writer
        /// opens to just after it is disposed.
        /// </summary>
        private TimeSpan mtsTotalTime;
        /// <summary>
        /// Read only inside the row loop of StartIndexing, at the start of each row.
        /// </summary>
        private Boolean mbStopProcessing = false;
        /// <summary>
        /// Backing delegate for OnPercentCompleteChanged; every raise site checks it for null
        /// first.
        /// </summary>
        private OnPercentCompleteChangedHandler OnPercentCompleteChangedEvent;
        /// <summary>
        /// Backing delegate for OnErrorIndexing; raised only from the exception handler in
        /// IndexDocs.
        /// </summary>
        private OnErrorIndexingHandler OnErrorIndexingEvent;

        #endregion

        #region Costruttore
        /// <summary>
        /// Costruttore
        /// </summary>
        public IndexFiles()
        {
            
            // An empty result means the provider type is not set in the application parameters, so
            // the else branch looks for it in the XML file instead.
            String sTypeObj = WKGlobalInfo.GetApplicationParameterValue("CustomRetrieveSearchEngineString");
            if (sTypeObj != "")
            {
                // The object is kept only if it implements IWKGetInfoIndice; otherwise InfoIndice
                // stays null.
                object CustomRetrieveSearchEngine = WKSharedTools.CreateInstanceObject(sTypeObj);
                if (CustomRetrieveSearchEngine is IWKGetInfoIndice)
                {
                    InfoIndice = CustomRetrieveSearchEngine as IWKGetInfoIndice;

                }


            }
            else {
                //Caso in cui la proprietU CustomRetrieveString non U “ stata impostata in
                //OasisIndexerConfig ma nel file BusinessPortalConfig.xml

                XmlDocument xmlDoc = new XmlDocument();
                // The file is read from the executable's folder, and XmlDocument.Load throws if it
                // cannot be opened, so the constructor fails in that case.
                xmlDoc.Load(Application.StartupPath + "\\BusinessPortalConfig.xml");
                // The type name is taken from the value attribute of this node; if the node is
                // absent, InfoIndice stays null.
                XmlNode xnode = xmlDoc.SelectSingleNode("/WKExplorer/CustomRetrieveSearchEngineString");
                if (xnode != null)
                {
                    sTypeObj = xnode.Attributes["value"].InnerText;
                    if (sTypeObj != "")
                    {
                        // Same resolution as the parameter branch: create the object by type name
                        // and keep it only when it implements IWKGetInfoIndice.
                        object CustomRetrieveSearchEngine = WKSharedTools.CreateInstanceObject(sTypeObj);
                        if (CustomRetrieveSearchEngine is IWKGetInfoIndice)
                        {
                            InfoIndice = CustomRetrieveSearchEngine as IWKGetInfoIndice;

                        }

                    }

                }


            }

        }
        #endregion

        #region Propriet Pubbliche

        /// <summary>
        /// Restituisce o imposta il percorso dove salvare gli indici
        /// </summary>
        /// 
        
        public string IndexLocation
        {
            get { return mstrIndexLocation; }
            set { mstrIndexLocation = value; }
        }
        /// <summary>
        /// Restituisce eventuali errori
        /// </summary>
        public string Error
        {
            get { return mstrError; }
        }
        /// <summary>
        /// This counter and the next three are public read-write so a caller can reset them between
        /// runs or read them after one.
        /// </summary>
        public long NumDocsIndexed
        {
            get { return mlngNumDocsIndexed; }
            set { mlngNumDocsIndexed = value; }
        }
        public long NumDocsSkipped
        {
            get { return mlngNumDocsSkipped; }
            set { mlngNumDocsSkipped = value; }
        }
        public long NumDocsErrored
        {
            get { return mlngNumDocsErrored; }
            set { mlngNumDocsErrored = value; }
        }
        public TimeSpan TotalTime
        {
            get { return mtsTotalTime; }
            set { mtsTotalTime = value; }
        }
        /// <summary>
        /// The caller sets this to make StartIndexing leave its row loop before the next row; the
        /// other rebuild methods do not check it.
        /// </summary>
        public Boolean StopProcessing
        {
            get { return mbStopProcessing; }
            set { mbStopProcessing = value; }
        }

        /// <summary>
        /// StartIndexing and StartIndexingDS use this to choose the configuration and to tag each
        /// indexed document, so it must be set before calling them.
        /// </summary>
        public string IdStudio { get; set; }
        #endregion


        #region Eventi
        /// <summary>
        /// Delegato per lo stato di avanzamento
        /// </summary>
        public delegate void OnPercentCompleteChangedHandler(object sender, EventArgs e, int intPC, long lngNumDocs, string strMessage);
        /// <summary>
        /// Subscribers get the sender, empty EventArgs, a percentage, the indexed count so far and
        /// a status text; some calls pass 0 for both numbers and carry only a message.
        /// </summary>
        public event OnPercentCompleteChangedHandler OnPercentCompleteChanged
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] //Usa il lock a livello di classe per proteggere il delegato
            add
            {
                OnPercentCompleteChangedEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] //Usa il lock a livello di classe per proteggere il delegato
            remove
            {
                OnPercentCompleteChangedEvent -= value;
            }
        }
        /// <summary>
        /// Delegato per eventi di ERRORE
        /// </summary>
        public delegate void OnErrorIndexingHandler(object sender, EventArgs e, string strError);
        /// <summary>
        /// Subscribers get a message naming the file and the exception text; the event fires only
        /// for exceptions IndexDocs catches at its outer level.
        /// </summary>
        public event OnErrorIndexingHandler OnErrorIndexing
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] //Usa il lock a livello di classe per proteggere il delegato
            add
            {
                OnErrorIndexingEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] //Usa il lock a livello di classe per proteggere il delegato
            remove
            {
                OnErrorIndexingEvent -= value;
            }
        }
        #endregion


        /// <summary>
        /// Set only by the constructor; geTIndex, GestisciLista, the rebuilds and IndexDocs all
        /// read per-studio settings from it.
        /// </summary>
        private IWKGetInfoIndice InfoIndice;



        /// <summary>
        /// Returns the first configuration from the provider, or null when no provider was
        /// resolved.
        /// </summary>
        private WKSearchConfig GetConfig()
        {
            if (InfoIndice != null)
            {

                return InfoIndice.getAllWKConfig()[0];

            }
            else
                return null;

        }
        /// <summary>
        /// Aggiunta documento all ' indice
        /// </summary>
        /// <param name="newDocument"></param>
        /// <param name="guidDoc"></param>
        /// <param name="typeDoc"></param>
        /// <returns></returns>
        /// 
        public bool addDocument(String newDocument, Guid guidDoc, int typeDoc, System.Guid instanceGuid, string IdStudio, string path, int iddoc, string Descrizione, Boolean updatelist)
        {
            // Becomes true only after AddDocument returns without throwing; GestisciLista uses the
            // result to decide whether to remove the queue row.
            bool bOk = false;

            // Drains pending queue rows first; GestisciLista calls back here with updatelist
            // false, which prevents the two methods from recursing into each other.
            if (updatelist)
                GestisciLista();



            // The studio's own index folder from its configuration, rather than IndexLocation.
            string indice = geTIndex(IdStudio);


            // When the folder is missing the method only logs and returns false; it never creates
            // an index.
            if (System.IO.Directory.Exists(indice))
            {

                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Aggiunto un file", "NomeFile:" + newDocument + " .Guid:" + guidDoc);
                Lucene.Net.Store.Directory directory = Lucene.Net.Store.FSDirectory.Open(new DirectoryInfo(indice));
                IndexWriter writer = null;
                try
                {
                    // The analyzer is built with the LUCENE_30 setting while the writer
                    // configuration uses LUCENE_48; the same analyzer instance is also handed to
                    // AddDocument.
                    WKAnalizer analizer = new WKAnalizer(Lucene.Net.Util.LuceneVersion.LUCENE_30);
                    // APPEND opens the existing index and does not start a new one, so documents
                    // already in the folder are kept.
                    writer = new IndexWriter(directory, new IndexWriterConfig(Lucene.Net.Util.LuceneVersion.LUCENE_48, analizer) { OpenMode = OpenMode.APPEND });
                    System.IO.FileInfo file = new System.IO.FileInfo(newDocument);
                    // FileDocument.Document builds the Lucene document from the file and the
                    // metadata, with false in the slot where IndexDocs passes its bSaaS flag.
                    writer.AddDocument(WKSystem.WKSearch.MakeFileDoc.FileDocument.Document(file, guidDoc, typeDoc, instanceGuid, IdStudio, path, iddoc, Descrizione, false, InfoIndice), analizer);
                    bOk = true;
                }
                catch (LockObtainFailedException ex)
                {

                    WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Aggiunto un file--Errore", "NomeFile:" + newDocument + " .Guid:" + guidDoc + " . Indice in uso");
                    bOk = false;
                }
                catch (System.IO.FileNotFoundException ex1)
                {
                    WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Aggiunto un file--Errore", "NomeFile:" + newDocument + " .Guid:" + guidDoc + " . File non trovato");

                    bOk = false;

                }
                finally
                {
                    if (writer != null)
                    {
                        // Applies any merges the merge policy asks for, then Commit makes the
                        // change visible to new readers, and Dispose releases the write lock.
                        writer.MaybeMerge();
                        writer.Commit();
                        writer.Dispose();
                    }
                }
            }
            else
            {
                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Aggiunto un file--Errore", "NomeFile:" + newDocument + " .Guid:" + guidDoc + " . Indice non trovato");
                bOk = false;
            }


            return bOk;
        }


        /// <summary>
        /// Rimuovi documento dall'indice
        /// </summary>
        /// <param name="removedDocument"></param>

        public bool removeDocument(String removedDocument, string IdStudio,Boolean updatelist)
        {

            if (updatelist)
                GestisciLista();
            string indice = geTIndex(IdStudio);

            bool bOk = false;


            if (System.IO.Directory.Exists(indice))
            {
                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Rimuovo un file", " Guid:" + removedDocument);
                Lucene.Net.Store.Directory directory = Lucene.Net.Store.FSDirectory.Open(new DirectoryInfo(indice));
                IndexWriter writer = null;
                try
                {
                    WKAnalizer analizer = new WKAnalizer(Lucene.Net.Util.LuceneVersion.LUCENE_30);
                    writer = new IndexWriter(directory, new IndexWriterConfig(Lucene.Net.Util.LuceneVersion.LUCENE_48, analizer) { OpenMode = OpenMode.APPEND });
                    // Matches the GuidDoc field exactly; every document with that value is
                    // deleted, and a value that matches nothing is not an error, so the method
                    // still returns true.
                    Lucene.Net.Index.Term delTerm = new Lucene.Net.Index.Term("GuidDoc", removedDocument);
                    writer.DeleteDocuments(delTerm);
                    bOk = true;


                }
                catch (LockObtainFailedException ex)
                {

                    WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Rimuovo un file--Errore", "Guid:" + removedDocument + ". Indice in uso");
                    bOk = false;
                }
                catch (System.IO.FileNotFoundException ex1)
                {
                    WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Rimuovo un file--Errore", "Guid:" + removedDocument + ". File non trovato");
                    bOk = false;

                }
                finally
                {
                    if (writer != null)
                    {

                        writer.MaybeMerge();
                        writer.Commit();
                        writer.Dispose();
                    }
                }


            }
            else
            {
                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Rimuovo un file--Errore", "Guid:" + removedDocument + ". Indice non trovato");
                bOk = false;

            }

            return bOk;
        }

        /// <summary>
        /// Restituice la cartella in cui è situato l'indice sulla quale fare la ricerca
        /// </summary>
        /// <returns></returns>
        /// 
        public string geTIndex(string IdStudio)
        {
            WKSearchConfig Config = InfoIndice.getWKConfig(IdStudio);

            return Config.CartellaIndice;
        }


        /// <summary>
        /// The replacement is found by guidDoc and the new content is read from newname.
        /// </summary>
        public bool updateDocument(String oldname, String newname, Guid guidDoc, int typeDoc, System.Guid instanceGuid, string IdStudio, string path, int iddoc, string Description, Boolean updatelist)
        {

            if (updatelist)
                GestisciLista();

            string indice = geTIndex(IdStudio);
            bool bOk = false;
            if (System.IO.Directory.Exists(indice))
            {
                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Aggiorno un file", "NomeFile: " + newname + " .Guid:" + guidDoc);
                Lucene.Net.Store.Directory directory = Lucene.Net.Store.FSDirectory.Open(new DirectoryInfo(indice));
                IndexWriter writer = null;
                try
                {

                    WKAnalizer analizer = new WKAnalizer(Lucene.Net.Util.LuceneVersion.LUCENE_30);
                    writer = new IndexWriter(directory, new IndexWriterConfig(Lucene.Net.Util.LuceneVersion.LUCENE_48, analizer) { OpenMode = OpenMode.APPEND });
                    // Deleting by GuidDoc before adding means the document is replaced rather than
                    // duplicated; both changes are staged in the same writer and committed
                    // together in the finally block.
                    Lucene.Net.Index.Term delTerm = new Lucene.Net.Index.Term("GuidDoc", guidDoc.ToString());
                    writer.DeleteDocuments(delTerm);
                    System.IO.FileInfo file = new System.IO.FileInfo(newname);
                    writer.AddDocument(WKSystem.WKSearch.MakeFileDoc.FileDocument.Document(file, guidDoc, typeDoc, instanceGuid, IdStudio, path, iddoc, Description, false, InfoIndice), analizer);
                    bOk = true;


                }
                catch (LockObtainFailedException ex)
                {

                    WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Aggiorno un file--Errore", "NomeFile: " + newname + " .Guid:" + guidDoc + ". Indice bloccato");
                    bOk = false;
                }
                catch (System.IO.FileNotFoundException ex1)
                {
                    WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Aggiorno un file--Errore", "NomeFile: " + newname + " .Guid:" + guidDoc + ". File non trovato");
                    bOk = false;

                }
                finally
                {
                    if (writer != null)
                    {

                        writer.MaybeMerge();
                        writer.Commit();
                        writer.Dispose();
                    }
                }

                // Returns from inside the branch once the writer has been committed and disposed.
                return bOk;
            }
            else
            {
                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Aggiorno un file--Errore", "NomeFile: " + newname + " .Guid:" + guidDoc + ". Indice non trovato");
                bOk = false;
            }
            return bOk;
        }

        /// <summary>
        /// Se nella tabella FilesToIndex ci sono dei file 
        /// li indicizza o dereferenzia.
        /// </summary>
        public void GestisciLista()
        {

            // Reads the pending FilesToIndex rows; each one names an operation, a file path and
            // the document's identifiers.
            GestioneFileToIndex objGestisci = new GestioneFileToIndex();
            List<FileToIndex> objListaFTI = objGestisci.getFTI();
            string cartellaFile;
            string nomefile;
            foreach (FileToIndex objFTI in objListaFTI)
            {

                // Keeps the stored path as written, before it is resolved, because the folder
                // passed on is derived from this text.
                cartellaFile = objFTI.PathFile;
                try
                {
                    // A stored path that does not exist as written is treated as relative to the
                    // studio's base Path, for example "Sub\a.txt" becomes Path + "\Sub\a.txt".
                    if (!System.IO.File.Exists(objFTI.PathFile))
                    {

                        objFTI.PathFile = InfoIndice.getWKConfig(objFTI.IdStudio).Path + "\\" + objFTI.PathFile;
                        if (!System.IO.File.Exists(objFTI.PathFile))
                        {
                            // If the combined path still does not exist and is not rooted, the row
                            // is skipped and stays queued; a rooted path goes on to dispatch even
                            // when the file is missing.
                            if (!System.IO.Path.IsPathRooted(objFTI.PathFile))
                                continue;
                        }
                    }
                }
                catch (Exception ex)
                {

                    // Any exception while resolving the path, such as invalid path characters or
                    // an unknown studio, removes the row from the queue so it is not retried.
                    objGestisci.CancellaFTI(objFTI.IDFile);
                    continue;
                }
                // Example: PathFile "C:\Docs\a.txt" gives nomefile "a.txt"; removing it leaves
                // "C:\Docs\", and the Substring drops the trailing backslash to give "C:\Docs".
                // Math.Max keeps an empty string from producing a negative length.
                nomefile = System.IO.Path.GetFileName(objFTI.PathFile);
                cartellaFile = cartellaFile.Replace(nomefile, String.Empty);
                cartellaFile = cartellaFile.Substring(0, Math.Max(cartellaFile.Length - 1, 0));
                // Starts true, so an Operation value that matches no case counts as done and its
                // row is deleted.
                bool blnEseguita = true;
                try
                {

                    switch (objFTI.Operation)
                    {

                        case TipoOperazione.Inserimento:
                            blnEseguita = this.addDocument(objFTI.PathFile, objFTI.GuidDoc, objFTI.typeDoc, objFTI.Instance, objFTI.IdStudio, cartellaFile, objFTI.iddoc, objFTI.Description, false);
                            break;
                        case TipoOperazione.Modifica:
                            blnEseguita = this.updateDocument(objFTI.PathOld, objFTI.PathFile, objFTI.GuidDoc, objFTI.typeDoc, objFTI.Instance, objFTI.IdStudio, cartellaFile, objFTI.iddoc, objFTI.Description, false);
                            break;
                        case TipoOperazione.Cancella:
                            blnEseguita = this.removeDocument(objFTI.GuidDoc.ToString(), objFTI.IdStudio, false);
                            break;

                    }
                }
                catch (Exception ex)
                {
                    // A failure while logging is swallowed so one bad row cannot stop the drain;
                    // continue then leaves the failed row queued.
                    try
                    {
                        WKLogService.WriteLog(System.Windows.Forms.Application.StartupPath + "\\logIndex.txt", "Eccezione in " + objFTI.Operation, ex.Message, true);
                    }
                    catch (System.Exception innerEx)
                    {
                    }

                    continue;
                }

                // The row is deleted only when the operation reported success; a false result
                // leaves it for the next drain.
                if (blnEseguita)
                    objGestisci.CancellaFTI(objFTI.IDFile);
            }
        }

        /// <summary>
        /// Indexer
        /// </summary>
        /// 
        public bool StartIndexing()
        {
            WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Inizio Processo indicizzazione");




            // Opens IndexLocation, not the folder returned by geTIndex, so IndexLocation must be
            // set first.
            Lucene.Net.Store.Directory directory = Lucene.Net.Store.FSDirectory.Open(new DirectoryInfo(this.mstrIndexLocation));
            bool bOk = false;
            EventArgs args = new EventArgs();
            if (OnPercentCompleteChangedEvent != null)
                this.OnPercentCompleteChangedEvent(this, args, 0, 0, "Calcolo cartelle da indicizzare...");

            IndexWriter writer;

            // Chooses the configuration from the IdStudio property.
            WKSearchConfig Config = InfoIndice.getWKConfig(IdStudio);

            DateTime dtmStart = DateTime.Now;
            // Only non-SaaS installations are rebuilt here; for SaaS the index is not touched and
            // the method returns false.
            if (!Config.m_Saas)
            {
                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Installazione Client Server", true);
                // CREATE replaces the existing contents of the folder once the writer commits.
                writer = new IndexWriter(directory, new IndexWriterConfig(Lucene.Net.Util.LuceneVersion.LUCENE_48, new WKAnalizer(Lucene.Net.Util.LuceneVersion.LUCENE_30)) { OpenMode = OpenMode.CREATE });
                WKConnection oCnn = new WKConnection(eWKProduct.base_);
               
                oCnn.Connect();
                // Only header rows with a null doc_DBDOCGUID are indexed.
                WKDR dr = oCnn.OpenDR("Select doc_ID, doc_InstanceGuid,oasreGuid,doc_IDTypology,doc_Path,doc_Name,doc_Description from gdoDocumentHeader where doc_DBDOCGUID is null");

                // The count is taken up front and is the denominator of the progress percentage.
                int numDocumenti = dr.Count();
                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Trovati " + numDocumenti + " nella document header", true);

                int intPC = 0;
                int docCorrente = 0;
                if (dr != null)
                {
                    while (!dr.eof())
                    {

                        // Breaking out still closes the reader and then merges and disposes the
                        // writer, so the rows handled so far become the new index and the method
                        // returns true.
                        if (mbStopProcessing)
                        {
                            break;
                        }


                        // A null instance guid in the database becomes Guid.Empty instead of
                        // failing the row.
                        System.Guid doc_InstanceGuid = System.Guid.Empty;
                        int i = dr.DR.GetOrdinal("doc_InstanceGuid");
                        if (!dr.DR.IsDBNull(i))
                            doc_InstanceGuid = new System.Guid(dr.Field("doc_InstanceGuid").ToString());

                        string Descrizione = dr.Field("doc_Description").ToString();

                        System.Guid oasreguid = System.Guid.Empty;
                        i = dr.DR.GetOrdinal("oasreGuid");
                        if (!dr.DR.IsDBNull(i))
                            oasreguid = new System.Guid(dr.Field("oasreGuid").ToString());

                        // A typology that is missing or not an integer leaves typeDoc at 0; the
                        // parse exception is swallowed.
                        int typeDoc = 0;
                        try
                        {

                            typeDoc = int.Parse(dr.Field("doc_IDTypology").ToString());
                        }
                        catch
                        {
                        }
                        // The full path joins doc_Path and doc_Name with a backslash; IndexDocs
                        // resolves it further if the file does not exist as written.
                        string DatabasePath = dr.Field("doc_Path").ToString() + "\\" + dr.Field("doc_Name").ToString();

                        WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Trovato file in GdoDocumentHeader", "NomeFile: " + DatabasePath + " .Guid: " + oasreguid);

                        // Passes oasreGuid in the slot that IndexDocs hands on as the document
                        // guid, with bSaaS false and no SaaS base path.
                        this.IndexDocs(writer, DatabasePath, doc_InstanceGuid, oasreguid, typeDoc, IdStudio, dr.Field("doc_Path").ToString(), (int)dr.Field("doc_ID"), false, Descrizione, "");

                        // The percentage reported lags one row behind: with 4 rows the reports are
                        // 0, 0, 25, 50, and then 100 after the loop.
                        if (OnPercentCompleteChangedEvent != null)
                            this.OnPercentCompleteChangedEvent(this, args, intPC, mlngNumDocsIndexed, "Indexing " + DatabasePath);

                        int intTmpPC = 0;
                        if (numDocumenti > 0)
                        {
                            // Convert.ToInt32 rounds half to even, so 1 of 8 rows (12.5) gives 12.
                            intTmpPC = System.Convert.ToInt32(((double)docCorrente / (double)numDocumenti) * 100);
                        }
                        if (intPC != intTmpPC)
                        {
                            intPC = intTmpPC;
                        }
                        docCorrente += 1;
                    }
                    dr.Close();
                    dr.Dispose();
                }
                dr = null;
                oCnn.Close();
                oCnn.Dispose();
                oCnn = null;



                if (OnPercentCompleteChangedEvent != null)
                    this.OnPercentCompleteChangedEvent(this, args, 100, mlngNumDocsIndexed, "Finishing up...");
                // Merges everything into one segment before disposing; this can take a long time
                // on a large index.
                writer.ForceMerge(1);
                writer.Dispose();
                writer = null;
                DateTime dtmEnd = DateTime.Now;
                mtsTotalTime = dtmEnd.Subtract(dtmStart);

                bOk = true;
            }
            return bOk;
        }

        public bool StartIndexingDS()
        {
            WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Inizio Processo indicizzazione", true);
            Lucene.Net.Store.Directory directory = Lucene.Net.Store.FSDirectory.Open(new DirectoryInfo(this.mstrIndexLocation));
            bool bOk = false;
            EventArgs args = new EventArgs();
            if (OnPercentCompleteChangedEvent != null)
                this.OnPercentCompleteChangedEvent(this, args, 0, 0, "Calcolo cartelle da indicizzazre...");

            IndexWriter writer;
            WKSearchConfig Config = InfoIndice.getWKConfig(IdStudio);

            DateTime dtmStart = DateTime.Now;
            if (!Config.m_Saas)
            {
                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Installazione Client Server", true);
                writer = new IndexWriter(directory, new IndexWriterConfig(Lucene.Net.Util.LuceneVersion.LUCENE_48, new WKAnalizer(Lucene.Net.Util.LuceneVersion.LUCENE_30)) { OpenMode = OpenMode.CREATE });
                WKConnection oCnn = new WKConnection(eWKProduct.base_);
                
                oCnn.Connect();

                // Same query as StartIndexing, but all rows are loaded into a DataSet before
                // indexing starts.
                OleDbCommand ocmdGDODocum = new OleDbCommand("Select doc_ID, doc_InstanceGuid,oasreGuid,doc_IDTypology,doc_Path,doc_Name,doc_Description from gdoDocumentHeader where doc_DBDOCGUID is null", oCnn.OleDbConnection);

                OleDbDataAdapter objDataAdapter = new OleDbDataAdapter(ocmdGDODocum);
                DataSet objDataSet = new DataSet();
                objDataAdapter.Fill(objDataSet);
                // The row count comes from the filled table and is used as the denominator of the
                // percentage.
                int numDocumenti = objDataSet.Tables[0].Rows.Count;

                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Trovati " + numDocumenti + " nella document header", true);
                int intPC = 0;
                try
                {
                    int docCorrente = 0;
                    // This loop does not check StopProcessing, so a stop request has no effect
                    // here.
                    foreach (DataRow prow in objDataSet.Tables[0].Rows)
                    {




                        System.Guid doc_InstanceGuid = System.Guid.Empty;
                        if (!prow.IsNull("doc_InstanceGuid"))
                            doc_InstanceGuid = new System.Guid(prow["doc_InstanceGuid"].ToString());
                        System.Guid oasreguid = System.Guid.Empty;
                        if (!prow.IsNull("oasreGuid"))
                            oasreguid = new System.Guid(prow["oasreGuid"].ToString());
                        string Descrizione = prow["doc_Description"].ToString();

                        int typeDoc = 0;
                        try
                        {

                            typeDoc = int.Parse(prow["doc_IDTypology"].ToString());
                        }
                        catch
                        {
                        }
                        string DatabasePath = prow["doc_Path"].ToString() + "\\" + prow["doc_Name"].ToString();

                        // Rows whose path contains a question mark are not indexed and send no
                        // progress event, but they still count toward the percentage.
                        if (!DatabasePath.Contains("?"))
                        {
                            WKLogService.WriteLog(Application.StartupPath, "Crea Indice", "Trovato documento " + DatabasePath, true);
                            try
                            {

                                // Exceptions from IndexDocs are swallowed so one file cannot end
                                // the rebuild.
                                this.IndexDocs(writer, DatabasePath, doc_InstanceGuid, oasreguid, typeDoc, IdStudio, prow["doc_Path"].ToString(), (int)prow["doc_ID"], false, Descrizione, "");
                            }
                            catch
                            {
                            }

                            if (OnPercentCompleteChangedEvent != null)
                                this.OnPercentCompleteChangedEvent(this, args, intPC, mlngNumDocsIndexed, "Indexing " + DatabasePath);
                        }
                        int intTmpPC = 0;
                        if (numDocumenti > 0)
                            intTmpPC = System.Convert.ToInt32(((double)docCorrente / (double)numDocumenti) * 100);
                        if (intPC != intTmpPC)
                            intPC = intTmpPC;
                        docCorrente += 1;

                    }
                }
                catch
                {
                }
                finally
                {
                    writer.ForceMerge(1);
                    writer.Dispose();
                    writer = null;
                }

                objDataAdapter.Dispose();
                ocmdGDODocum.Dispose();
                oCnn.Close();
                oCnn.Dispose();
                oCnn = null;



                if (OnPercentCompleteChangedEvent != null)
                    this.OnPercentCompleteChangedEvent(this, args, 100, mlngNumDocsIndexed, "Fatto...");

                DateTime dtmEnd = DateTime.Now;
                mtsTotalTime = dtmEnd.Subtract(dtmStart);

                bOk = true;
            }


            return bOk;
        }
        /// <summary>
        /// Indicizzazione per i SaaS
        /// </summary>
        /// <param name="pathindice"></param>
        /// <param name="server"></param>
        /// <param name="database"></param>
        /// <param name="username"></param>
        /// <param name="password"></param>
        /// <param name="strIdStudio"></param>
        /// <param name="pathPratiche"></param>
        /// <returns></returns>
        public bool StartIndexingSaaS( string pathindice,string server, string database,string username ,string password, string  strIdStudio, string pathPratiche)
        {
            WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Inizio Processo indicizzazione", true);



            // Uses the pathindice parameter instead of IndexLocation, and takes the studio from
            // strIdStudio instead of the IdStudio property.
            Lucene.Net.Store.Directory directory = Lucene.Net.Store.FSDirectory.Open(new DirectoryInfo(pathindice));
            bool bOk = false;
            EventArgs args = new EventArgs();
            if (OnPercentCompleteChangedEvent != null)
                this.OnPercentCompleteChangedEvent(this, args, 0, 0, "Indexing " + pathindice);
            if (OnPercentCompleteChangedEvent != null)
                this.OnPercentCompleteChangedEvent(this, args, 0, 0, "Gathering list of directories to index...");

            IndexWriter writer = null;
            DateTime dtmStart = DateTime.Now;


            WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Installazione Client Server", true);
            // The writer opens in CREATE mode before the database is reached; the rollback further
            // down keeps that from replacing the old index when the connection fails.
            writer = new IndexWriter(directory, new IndexWriterConfig(Lucene.Net.Util.LuceneVersion.LUCENE_48, new WKAnalizer(Lucene.Net.Util.LuceneVersion.LUCENE_30)) { OpenMode = OpenMode.CREATE });

            
           

            // The connection is set up explicitly from the parameters rather than from application
            // defaults.
            WKConnection oCnn = new WKConnection();
            oCnn.Provider = eWKDataProvider.OLEDB;
            oCnn.Server = server;
            oCnn.DataSource = database;
            oCnn.Account.UserName = username;
            oCnn.Account.Password = password;
            // With automatic building off, the connection string assigned on the next line is the
            // one used.
            oCnn.AutomaticStringConnection= false;
            oCnn.ConnectionString = "Provider=SQLOLEDB;Data Source=" + oCnn.Server + ";Initial Catalog=" + oCnn.DataSource + ";Integrated Security=SSPI";

            bool bconnOk = true;
            try
            {
                oCnn.Connect();
            }
            catch (Exception ex)
            {
                // A failed connection is recorded in Error; the method skips the query and returns
                // false further down.
                bconnOk = false;
                mstrError = ex.Message;
            }

            if (bconnOk)
            {
                WKDR dr = oCnn.OpenDR("Select doc_ID, doc_InstanceGuid,oasreGuid,doc_IDTypology,doc_Path,doc_Name,doc_Description from gdoDocumentHeader where doc_DBDOCGUID is null");

                int numDocumenti = dr.Count();
                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Trovati " + numDocumenti + " nella document header", true);
                int intPC = 0;
                int docCorrente = 0;
                if (dr != null)
                {
                    while (!dr.eof())
                    {


                        System.Guid doc_InstanceGuid = System.Guid.Empty;
                        int i = dr.DR.GetOrdinal("doc_InstanceGuid");
                        if (!dr.DR.IsDBNull(i))
                            doc_InstanceGuid = new System.Guid(dr.Field("doc_InstanceGuid").ToString());

                        string Descrizione = dr.Field("doc_Description").ToString();

                        System.Guid oasreguid = System.Guid.Empty;
                        i = dr.DR.GetOrdinal("oasreGuid");
                        if (!dr.DR.IsDBNull(i))
                            oasreguid = new System.Guid(dr.Field("oasreGuid").ToString());

                        int typeDoc = 0;
                        try
                        {

                            typeDoc = int.Parse(dr.Field("doc_IDTypology").ToString());
                        }
                        catch
                        {
                        }
                        string DatabasePath = dr.Field("doc_Path").ToString() + "\\" + dr.Field("doc_Name").ToString();

                        // Logged before the question-mark check, so skipped paths also appear in
                        // the log.
                        WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Trovato documento " + DatabasePath, true);

                        if (!DatabasePath.Contains("?"))
                        {
                            // Passes true for bSaaS and pathPratiche as the base folder IndexDocs
                            // uses for paths that do not exist as written.
                            this.IndexDocs(writer, DatabasePath,  doc_InstanceGuid, oasreguid, typeDoc, strIdStudio, dr.Field("doc_Path").ToString(), (int)dr.Field("doc_ID"), true, Descrizione, pathPratiche);
                        }
                        // Progress is sent for every row, including rows skipped for a question
                        // mark.
                        if (OnPercentCompleteChangedEvent != null)
                            this.OnPercentCompleteChangedEvent(this, args, intPC, mlngNumDocsIndexed, "Indexing " + DatabasePath);

                        int intTmpPC = 0;
                        if (numDocumenti > 0)
                        {
                            intTmpPC = System.Convert.ToInt32(((double)docCorrente / (double)numDocumenti) * 100);
                        }
                        if (intPC != intTmpPC)
                        {
                            intPC = intTmpPC;
                        }
                        docCorrente += 1;
                    }
                    dr.Close();
                    dr.Dispose();
                }
                dr = null;
                oCnn.Close();
            }
            oCnn.Dispose();
            oCnn = null;
            // Rollback also closes the writer and releases its lock, so the method can return
            // without disposing it.
            if (!bconnOk)
            {
                // Senza database l'indice esistente resta com'era
                writer.Rollback();
                return false;
            }

            if (OnPercentCompleteChangedEvent != null)
                this.OnPercentCompleteChangedEvent(this, args, 100, mlngNumDocsIndexed, "Finishing up...");
            // On success the new index is merged to one segment and committed when the writer is
            // disposed.
            writer.ForceMerge(1);
            writer.Dispose();
            writer = null;
            DateTime dtmEnd = DateTime.Now;
            mtsTotalTime = dtmEnd.Subtract(dtmStart);

            bOk = true;


            return bOk;
        }


        /// <summary>
        /// Indicizzazione per i SaaS Con DataSet
        /// </summary>
        /// <param name="pathindice"></param>
        /// <param name="server"></param>
        /// <param name="database"></param>
        /// <param name="username"></param>
        /// <param name="password"></param>
        /// <param name="strIdStudio"></param>
        /// <param name="pathPratiche"></param>
        /// <returns></returns>
   
        public bool StartIndexingSaaSDS(string pathindice, string server, string database, string username, string password, string strIdStudio, string pathPratiche)
        {
            WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Inizio Processo indicizzazione", true);



            Lucene.Net.Store.Directory directory = Lucene.Net.Store.FSDirectory.Open(new DirectoryInfo(pathindice));
            bool bOk = false;
            EventArgs args = new EventArgs();
            if (OnPercentCompleteChangedEvent != null)
                this.OnPercentCompleteChangedEvent(this, args, 0, 0, "Indexing " + pathindice);
            if (OnPercentCompleteChangedEvent != null)
                this.OnPercentCompleteChangedEvent(this, args, 0, 0, "Gathering list of directories to index...");

            IndexWriter writer = null;
            DateTime dtmStart = DateTime.Now;


            WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Installazione SaaS", true);
            // CREATE mode again, before connecting; a failed connection is handled by the rollback
            // further down.
            writer = new IndexWriter(directory, new IndexWriterConfig(Lucene.Net.Util.LuceneVersion.LUCENE_48, new WKAnalizer(Lucene.Net.Util.LuceneVersion.LUCENE_30)) { OpenMode = OpenMode.CREATE });

           
            WKConnection oCnn = new WKConnection();
            oCnn.Provider = eWKDataProvider.OLEDB;
            oCnn.Server = server;
            oCnn.DataSource = database;
            oCnn.Account.UserName = username;
            oCnn.Account.Password = password;
            oCnn.AutomaticStringConnection= false;
            oCnn.ConnectionString = "Provider=SQLOLEDB;Data Source=" + oCnn.Server + ";Initial Catalog=" + oCnn.DataSource + ";Integrated Security=SSPI" ;
            bool bconnOk = true;
            try
            {
                oCnn.Connect();
            }
            catch (Exception ex)
            {
                bconnOk = false;
                mstrError = ex.Message;
            }
            if (bconnOk)
            {
                // Same header query as the other rebuilds, read through a data adapter into
                // memory.
                OleDbCommand ocmdGDODocum = new OleDbCommand("Select doc_ID, doc_InstanceGuid,oasreGuid,doc_IDTypology,doc_Path,doc_Name,doc_Description from gdoDocumentHeader where doc_DBDOCGUID is null", oCnn.OleDbConnection);
                
                OleDbDataAdapter objDataAdapter = new OleDbDataAdapter(ocmdGDODocum);
                DataSet objDataSet = new DataSet();
                objDataAdapter.Fill(objDataSet);
                int numDocumenti = objDataSet.Tables[0].Rows.Count;

                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Trovati " + numDocumenti + " nella document header",false);
                int intPC = 0;
                int docCorrente = 0;
                // No StopProcessing check and no try around IndexDocs here, so an exception that
                // escapes IndexDocs leaves this method.
                foreach (DataRow prow in objDataSet.Tables[0].Rows)
                {



                    System.Guid doc_InstanceGuid = System.Guid.Empty;
                    if(!prow.IsNull("doc_InstanceGuid"))
                         doc_InstanceGuid = new System.Guid(prow["doc_InstanceGuid"].ToString());

                    System.Guid oasreguid = System.Guid.Empty;
                    if (!prow.IsNull("oasreGuid"))
                        oasreguid = new System.Guid(prow["oasreGuid"].ToString());

                    string Descrizione = prow["doc_Description"].ToString();

                    int typeDoc = 0;
                    try
                    {

                        typeDoc = int.Parse(prow["doc_IDTypology"].ToString());
                    }
                    catch
                    {
                    }
                    string DatabasePath = prow["doc_Path"].ToString() + "\\" + prow["doc_Name"].ToString();

                    WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Trovato documento " + DatabasePath, false);
                    // Only paths without a question mark reach IndexDocs; the row still counts
                    // toward the percentage.
                    if (!DatabasePath.Contains("?"))
                    {
                        this.IndexDocs(writer,DatabasePath, doc_InstanceGuid, oasreguid, typeDoc, strIdStudio, prow["doc_Path"].ToString(), (int)prow["doc_ID"], true, Descrizione, pathPratiche);
                    }
                    if (OnPercentCompleteChangedEvent != null)
                        this.OnPercentCompleteChangedEvent(this, args, intPC, mlngNumDocsIndexed, "Indexing " + DatabasePath);

                    int intTmpPC = 0;
                    if (numDocumenti > 0)
                        intTmpPC = System.Convert.ToInt32(((double)docCorrente / (double)numDocumenti) * 100);
                    if (intPC != intTmpPC)
                        intPC = intTmpPC;
                    docCorrente += 1;

                }
                objDataAdapter.Dispose();
                ocmdGDODocum.Dispose();
                oCnn.Close();
            }
            oCnn.Dispose();
            oCnn = null;
            // A failed connection ends here with the writer rolled back and false returned.
            if (!bconnOk)
            {
                // Senza database l'indice esistente resta com'era
                writer.Rollback();
                return false;
            }
            if (OnPercentCompleteChangedEvent != null)
                this.OnPercentCompleteChangedEvent(this, args, 100, mlngNumDocsIndexed, "Finishing up...");
            writer.ForceMerge(1);
            writer.Dispose();
            writer = null;
            DateTime dtmEnd = DateTime.Now;
            mtsTotalTime = dtmEnd.Subtract(dtmStart);

            bOk = true;

            return bOk;
        }

        /// <summary>
        /// Indicizzazione degli  indexabili 
        /// </summary>
        /// <param name="objIndexWriter"></param>
        /// <param name="path"></param>
        private void IndexDocs(IndexWriter objIndexWriter, String path, Guid doc_InstanceGuid, Guid oasreGUID, int typeDoc, string IdStudio, string DBpath, int IDInstance, Boolean bSaaS, string Descrizione, string pathSaas)
        {


            // Created once and replaced in the catch block before the error event is raised.
            EventArgs args = new EventArgs();
            bool bOk = true;

            System.IO.FileInfo file = null;
            try
            {


                // A path the FileInfo constructor rejects, for example one with invalid
                // characters, is skipped without changing any counter.
                file = new FileInfo(path);
            }
            catch
            {
                bOk = false;
            }
            if (bOk)
            {

                try
                {
                    // A path that does not exist as written is treated as relative and resolved
                    // against a base folder chosen by bSaaS.
                    if (!System.IO.File.Exists(path))
                    {

                        if (!bSaaS)
                        {

                            // Non-SaaS resolves against the studio's configured Path and then
                            // converts the result to a UNC name through WKShell.
                            path = InfoIndice.getWKConfig(IdStudio).Path + "\\" + path;
                            WKShell oWKOasisShell = new WKShell();
                            path = oWKOasisShell.GetUNCNameFromFile(path);
                            oWKOasisShell = null;
                        }
                        else
                            path = pathSaas + "\\" + path;

                        try
                        {
                            file = new FileInfo(path);

                        }
                        catch
                        {
                            bOk = false;
                        }
                    }

                    // The limit is 10 × 1024 × 1024 bytes; files at or above it are skipped and
                    // counted as skipped.
                    long maxFileSize = 10485760;
                    // Reading Length throws if the file does not exist; the outer catch counts
                    // that file as errored.
                    if (file.Length < maxFileSize && bOk != false)
                    {
                        string nomeFile = file.Name;
                        // The extension is the text after the last dot, lowercased: "Report.PDF"
                        // gives "pdf". A name with no dot gives the whole name, which matches
                        // nothing in the list below.
                        int indexstart = nomeFile.LastIndexOf(".");
                        string esten = nomeFile.Substring(indexstart + 1).ToLower();
                        // Only these extensions are indexed; every other file is logged and
                        // counted as skipped.
                        if (esten == "doc" || esten == "xls" || esten == "txt" || esten == "asp" ||
                               esten == "aspx" || esten == "bat" || esten == "ini" || esten == "sys" ||
                               esten == "sln" || esten == "vbproj" || esten == "vb" || esten == "asmx" ||
                               esten == "csproj" || esten == "cs" || esten == "htm" || esten == "html" ||
                               esten == "asax" || esten == "css" || esten == "sql" || esten == "js" ||
                               esten == "rtf" || esten == "ascx" || esten == "wsdl" || esten == "config" || esten == "vsd" || esten == "pdf" || esten == "oad" || esten == "oadx" || esten == "docx")
                        {

                            try
                            {

                                // Uses the writer's own analyzer; an exception here is swallowed,
                                // so one file that cannot be read does not end the run.
                                objIndexWriter.AddDocument(WKSystem.WKSearch.MakeFileDoc.FileDocument.Document(file, oasreGUID, typeDoc, doc_InstanceGuid, IdStudio, DBpath, IDInstance, Descrizione, bSaaS, InfoIndice));
                                WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Documento " + nomeFile + " aggiunto");
                            }
                            catch
                            {
                            }
                            // The counter goes up whenever the extension is accepted, whether or
                            // not AddDocument succeeded above.
                            mlngNumDocsIndexed += 1;
                            if (OnPercentCompleteChangedEvent != null)
                                this.OnPercentCompleteChangedEvent(this, args, 0, 0, "# doc aggiunto = " + mlngNumDocsIndexed);

                        }
                        else
                        {
                            WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Trovato file in GdoDocumentHeader--Errore", "NomeFile:" + path + " .Guid: " + oasreGUID+ " .File scartato: estensione non valida");
                            mlngNumDocsSkipped += 1;
                        }
                    }
                    else
                    {
                        WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Trovato file in GdoDocumentHeader--Errore", "NomeFile:" + path + " .Guid: " + oasreGUID + " .File scartato: dimensione troppo grande");
                        mlngNumDocsSkipped += 1;

                    }
                }
                catch (System.Exception ex)
                {
                    // Counts the error, then raises OnErrorIndexing and writes the log, so
                    // subscribers and the log get the same failure.
                    mlngNumDocsErrored += 1;
                    args = new EventArgs();
                    if (this.OnErrorIndexingEvent != null)
                    {
                        OnErrorIndexingEvent(this, args, "Exception while adding " + file + ": " + ex.Message);
                    }
                    WKLogService.WriteLog(Application.StartupPath + "\\logIndex.txt", "Crea Indice", "Errore sul file: " + file.FullName + ". Eccezione: " + ex.Message + " " + ex.Source,true);


                }
            }
        }



        /// <summary>
        /// Sottocartelle del'indice
        /// </summary>
        /// <param name="strStartDir"></param>
        public void GetDirectories(String strStartDir)
        {

            // Walks the tree depth-first from strStartDir and adds every subfolder found to
            // mstrSubDirectories.
            string[] dirs = System.IO.Directory.GetDirectories(strStartDir);
            foreach (string dir in dirs)
            {
                // An exact string comparison: a folder equal to IndexLocation is not added, but
                // the walk still descends into it, so its subfolders are added.
                if (this.mstrIndexLocation != dir)
                {
                    this.AddSubDirectory(dir);
                }
                // Folders that are reparse points, such as junctions or symbolic links, are added
                // but not walked into, which prevents walking in circles.
                if ((System.IO.File.GetAttributes(dir) & System.IO.FileAttributes.ReparsePoint) != System.IO.FileAttributes.ReparsePoint)
                {
                    this.GetDirectories(dir);
                }
            }
        }

        /// <summary>
        /// Aggiungi cartella all'indice
        /// </summary>
        private void AddSubDirectory(string strDirectory)
        {
            // The first folder fills the initial null slot. For example, adding "A" gives ["A"];
            // adding "B" then grows the array to two slots and gives ["A","B"].
            if (this.mstrSubDirectories[0] == null)
            {
                this.mstrSubDirectories[0] = strDirectory;
                return;
            }
            // Upper bound + 2 equals the current length + 1, so the array grows by one slot for
            // each new folder.
            mstrSubDirectories = ReDimArray(mstrSubDirectories, mstrSubDirectories.GetUpperBound(0) + 2);
            mstrSubDirectories[mstrSubDirectories.GetUpperBound(0)] = strDirectory;
        }

        private static string[] ReDimArray(string[] OriginalArray, int DesiredSize)
        {
            string[] redimmedArray = new string[DesiredSize];

            // Copies DesiredSize - 1 elements, which equals the original length only when
            // DesiredSize is exactly one more than it; a larger size makes Array.Copy throw.
            Array.Copy(OriginalArray, redimmedArray, DesiredSize - 1);

            return redimmedArray;
        }


    }
}
