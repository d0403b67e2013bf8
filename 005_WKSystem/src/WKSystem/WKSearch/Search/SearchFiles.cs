/*
 * Runs full-text searches against a file-system Lucene index and fills a result collection with
 * one entry per matching document. A public StartSearch overload goes through _StartSearch, which
 * asks a configured type for the index folder. Only when that folder exists does it store the
 * criterion, text and location in fields and call the private StartSearch. That method builds a
 * boolean query over the "name" and "contents" fields according to the criterion, collects every
 * hit, reads stored fields from each document and applies the optional AdvancedFilter before
 * adding results. Errors are logged and kept in mstrError rather than propagated.
 */
using System;
using System.IO;
using Lucene.Net.Analysis.Standard;
using Lucene.Net.Index;
using Lucene.Net.QueryParsers.Classic;
using Lucene.Net.Search;
using System.Text.RegularExpressions;

using Lucene.Net.Store;
using Lucene.Net.Util;
using Lucene.Net.Documents;
using Lucene.Net.Analysis;
using WKSystem.WKServicesLibrary;
using WKSystem.WKDataApplicationDiagram;
using System.Windows.Forms;
using System.Linq;

namespace WKSystem.WKSearch.Search
{
	/// <summary>
    /// Classe che realizza una ricerca su indice Lucene
	/// </summary>
    public class SearchFiles : IWKSearchEngine
	{
		/// <summary>
		/// Holds the raw number of index hits, counted before AdvancedFilter removes any, so the
		/// number of entries added to the collection can be lower.
		/// </summary>
		private long mlngNumHitsFound = 0;
		private long mlngTotalTime = 0;

        #region Variabili globali
        private string mstrIndexLocation = "";
        private string mstrSearchFor = "";
        
        private int mintNumHitsRequested = 10;

        /// <summary>
        /// Segnala la motivazione negli errori avvenuti nella classe
        /// </summary>
        private string mstrError = "";
        #endregion

        /// <summary>
        /// Line-separated filter text read by StartSearch. The first line is a substring required
        /// in document names. The second is a comma-separated list of CustomID values for "Pratica"
        /// documents, and the third is the same for "ArchivioStorico" documents. An empty string
        /// turns all filtering off.
        /// </summary>
        private string m_AdvancedFilter = "";

        /// <summary>
        /// Costruttore della classe
        /// </summary>
        public SearchFiles()
        {

        }
	
		/// <summary>
		/// Registra il percorso in cui avviene la ricerca, percorso Indice
		/// </summary>
        public string IndexLocation
        {
            get
            {
                return mstrIndexLocation;
            }
            set
            {
                mstrIndexLocation = value;
            }
        }

		/// <summary>
		/// Registra la stringa da cercare
		/// </summary>
        private string SearchFor
        {
            get
            {
                return mstrSearchFor;
            }
            set
            {
                mstrSearchFor = value;
            }
        }
		
        public int NumHitsRequested
        {
            get
            {
                return mintNumHitsRequested;
            }
            set
            {
                mintNumHitsRequested = value;
            }
        }

        /// <summary>
        /// Restituisce il numero di documenti trovati per la ricerca
        /// </summary>
        public long NumHitsFound
        {
            get
            {
                return mlngNumHitsFound;
            }
        }

		/// <summary>
		/// Restituisce il tempo impiegato per effettuare la ricerca
		/// </summary>
		public long TotalTime
		{
			get
			{
				return mlngTotalTime;
			}
		}
        /// <summary>
        /// Restituisce un messaggio di errore
        /// </summary>
        private string Error
		{
			get
			{
				return mstrError;
			}
		}

        public string AdvancedFilter
        {
            get { return m_AdvancedFilter; }
            set { m_AdvancedFilter = value; }
        }


       /// <summary>
       /// Selects the query shape in StartSearch; _StartSearch sets it just before each search.
       /// </summary>
       private enSearchCriteria SearchCriteria { get; set; }

        //Split('\n') is not sufficient - it may leave '\r' at the end
        
        private string[] SplitStringByLineFeed(string inpString)
        {
            // A run of carriage returns and line feeds counts as one separator, so "a\r\n\r\nb"
            // gives ["a","b"] and blank lines produce no empty entries.
            return Regex.Split(inpString, @"[\r\n]+");
        }

        /// <summary>
        /// Opens the index read-only at mstrIndexLocation, builds the query, runs it and appends
        /// results to res. It returns true only when the result loop is reached and finishes. The
        /// directory, reader and searcher are opened before the try, so a missing or unreadable
        /// index throws to the caller instead of being logged here.
        /// </summary>
        private bool StartSearch(WKSearchResultCollection res)
        {
            bool blnRit = false;

            Lucene.Net.Store.Directory directory = Lucene.Net.Store.FSDirectory.Open(new DirectoryInfo(mstrIndexLocation));
            IndexReader reader = DirectoryReader.Open(directory); // only searching, so read-only=true
            IndexSearcher searcher = new IndexSearcher(reader);
            WKAnalizer analyzer = new WKAnalizer(Lucene.Net.Util.LuceneVersion.LUCENE_30);

            try
            {
                BooleanQuery bQueryMain;

                bQueryMain = new BooleanQuery();



                // The text is split on spaces (no empty pieces), and each piece is parsed on its own by the
                // analyzer. Criteria values not handled below leave the boolean query with no
                // clauses, so nothing is found.
                switch (SearchCriteria)
                {
                    case enSearchCriteria.ALL_WORDS:        //SearchAll
                        QueryParser queryParser = new QueryParser(Lucene.Net.Util.LuceneVersion.LUCENE_30, "contents", analyzer);
                        QueryParser queryParserName = new QueryParser(Lucene.Net.Util.LuceneVersion.LUCENE_30, "name", analyzer);
                        BooleanQuery bQueryContent = new BooleanQuery();
                        BooleanQuery bQueryName = new BooleanQuery();
                        // For ALL_WORDS, a document matches when every word is in its contents, or
                        // every word is in its name. For "verbale consiglio", one group requires
                        // both terms in contents and the other both in name, and either group is
                        // enough.
                        string[] strs = mstrSearchFor.Split(new char[] { ' ' }, StringSplitOptions.RemoveEmptyEntries);
                        foreach (string str in strs)
                        {
                            bQueryContent.Add(queryParser.Parse(str), Occur.MUST);
                            bQueryName.Add(queryParserName.Parse(str), Occur.MUST);
                        }
                        bQueryMain.Add(bQueryContent, Occur.SHOULD);
                        bQueryMain.Add(bQueryName, Occur.SHOULD);
                        break;
                    case enSearchCriteria.ALL_PHASE:        //SearchPhrase
                        QueryParser queryParser1 = new QueryParser(Lucene.Net.Util.LuceneVersion.LUCENE_30, "contents", analyzer);
                        // For ALL_PHASE, the whole text is quoted into a phrase query, so the
                        // words must appear adjacent and in order, in either the contents or the
                        // name field.
                        Lucene.Net.Search.Query query1 = queryParser1.Parse("\"" + mstrSearchFor + "\"");

                        QueryParser queryParserName1 = new QueryParser(Lucene.Net.Util.LuceneVersion.LUCENE_30, "name", analyzer);
                        Lucene.Net.Search.Query queryName1 = queryParserName1.Parse("\"" + mstrSearchFor + "\"");

                        bQueryMain.Add(query1, Occur.SHOULD);
                        bQueryMain.Add(queryName1, Occur.SHOULD);
                        break;
                    case enSearchCriteria.ONE_WORD:         //SearchSomeOperators
                        string[] aSearchSplit;

                        aSearchSplit = mstrSearchFor.Split(new char[] { ' ' }, StringSplitOptions.RemoveEmptyEntries);


                        MultiFieldQueryParser parser = new MultiFieldQueryParser
                            (Lucene.Net.Util.LuceneVersion.LUCENE_30, new string[] { "contents", "name" }, analyzer);
                        // For ONE_WORD, each word is parsed against both fields at once and added
                        // as an optional clause. Any single word in either field is enough, and
                        // documents matching more words score higher.
                        parser.DefaultOperator = Operator.OR;

                        foreach (string value in aSearchSplit)
                        {
                            bQueryMain.Add(parser.Parse(value), Occur.SHOULD);
                        }
                        break;
                    case enSearchCriteria.NO_WORDS:         //SearchNone
                        QueryParser queryParserNameNo = new QueryParser(Lucene.Net.Util.LuceneVersion.LUCENE_30, "name", analyzer);
                        QueryParser queryParserContentNo = new QueryParser(Lucene.Net.Util.LuceneVersion.LUCENE_30, "contents", analyzer);

                        // For NO_WORDS, this wildcard on name supplies the positive clause,
                        // matching any document that has a name term, because a Lucene query made
                        // only of prohibited clauses matches nothing.
                        WildcardQuery wildcardQuery = new WildcardQuery(new Term("name", "*"));

                        bQueryMain.Add(wildcardQuery, Occur.SHOULD);

                        string[] strssn = mstrSearchFor.Split(new char[] { ' ' }, StringSplitOptions.RemoveEmptyEntries);
                        foreach (string str in strssn)
                        {
                            // Each word is excluded from both name and contents, so "bozza"
                            // removes every document containing it in either field.
                            bQueryMain.Add(queryParserNameNo.Parse(str), Occur.MUST_NOT);
                            bQueryMain.Add(queryParserContentNo.Parse(str), Occur.MUST_NOT);
                        }
                        break;
                }

                DateTime lDate = DateTime.Now;
                
                {
                    // This first search asks for a single top hit only to read TotalHits. That
                    // total then sizes the collector, so the second search returns every match
                    // rather than a fixed number.
                    TopDocs hitsTopDocs = searcher.Search(bQueryMain, 1);

                    int hitsLength = hitsTopDocs.TotalHits;
                    {
                        TopScoreDocCollector collector = TopScoreDocCollector.Create(hitsLength, true);
                        WKLogService.WriteLog(WKGlobalInfo.ApplicationDescription, "Terminata ricerca in Indice");
                        // Exec Query
                        searcher.Search(bQueryMain, collector);
                        DateTime nowTime = DateTime.Now;

                        ScoreDoc[] aHits = collector.GetTopDocs().ScoreDocs;

                        mlngNumHitsFound = aHits.Length;
                        {
                            {
                                string descrTipoRicercaDataAvanzata = "";
                                string descrTipoRicercaDocAvanzata = "";

                                string descrFiltroAvanzato = "";
                                // The filter lines are parsed once per search, before the hit
                                // loop. With exactly three lines, the second and third fill the
                                // practice and archive lists; otherwise only the second line is
                                // read, when there is one.
                                if (AdvancedFilter != string.Empty)
                                {
                                    string[] dataAdvancedFilters = this.SplitStringByLineFeed(this.AdvancedFilter);
                                    descrFiltroAvanzato = dataAdvancedFilters[0];
                                    if (dataAdvancedFilters.Length == 3)
                                    {
                                        if (dataAdvancedFilters[1] != string.Empty)
                                        {
                                            descrTipoRicercaDataAvanzata = dataAdvancedFilters[1];
                                        }
                                        descrTipoRicercaDocAvanzata = dataAdvancedFilters[2];
                                    }
                                    else if (dataAdvancedFilters.Length > 1)
                                    {
                                        if (dataAdvancedFilters[1] != string.Empty)
                                        {
                                            descrTipoRicercaDataAvanzata = dataAdvancedFilters[1];
                                        }
                                    }
                                }

                                if (mlngNumHitsFound > 0)
                                {
                                    for (int i = 0; i < aHits.Length; i++)
                                    {
                                        try
                                        {
                                            int docId = aHits[i].Doc;
                                            float score = aHits[i].Score;

                                            // Doc restituisce solo i campi STORED dell'index 
                                            Document doc = searcher.Doc(docId);
                                            string strPath = doc.Get("path");
                                            string strName = doc.Get("name");

                                            string strGUIDDoc = doc.Get("GuidDoc");
                                            string strFileFullName = doc.Get("filename");
                                            string strCode = doc.Get("Descrizione");
                                            string strDescrDocumento = doc.Get("pathDescrizione");
                                            string strPathDB = doc.Get("pathDB");
                                            string strCustomID = doc.Get("CustomID");
                                            string strType = doc.Get("Type");

                                            // Fix x l'icona
                                            if (strPath == null)
                                                strPath = "";

                                            string strLastWriteTime = doc.Get("last_write_time");

                                            // A missing or non-numeric creation_time throws here.
                                            // The exception lands in the per-hit catch below and
                                            // ends the loop, so later hits are not added either.
                                            string creationDate = DateTime.FromFileTimeUtc(Int64.Parse(doc.Get("creation_time"))).ToString();

                                            if (strLastWriteTime == null)
                                                strLastWriteTime = "unavailable";
                                            else
                                                strLastWriteTime = DateTime.FromFileTime(Int64.Parse(strLastWriteTime)).ToShortDateString();




                                            double d = score * 100.0;

                                            string.Format("{0:00.00}", d);


                                            WKSearchResult aRes = new WKSearchResult();
                                            // A null stored path has already become "", so a
                                            // document without one gets a Path of "\" followed by
                                            // its name.
                                            aRes.Path = strPath + "\\" + strName;
                                            aRes.Icon = "FILE=" + aRes.Path;

                                            try
                                            {
                                                // A missing or non-numeric IDInstance is ignored,
                                                // and the result keeps its default value.
                                                aRes.IDInstance = int.Parse(doc.Get("IDInstance"));
                                            }
                                            catch
                                            {

                                            }
                                            aRes.GUID = strGUIDDoc;
                                            aRes.Description = strName;
                                            aRes.DescrDocumento = strDescrDocumento;
                                            aRes.PathDB = strPathDB;
                                            aRes.Code = strCode;
                                            aRes.FileFullName = strFileFullName;

                                            if (AdvancedFilter != string.Empty)
                                            {
                                                bool IsInFilterList = true;

                                                // A document stays only if its name contains the
                                                // first filter line as an ordinal, case-sensitive
                                                // substring. An empty first line skips this test.
                                                if (descrFiltroAvanzato != string.Empty && !strName.Contains(descrFiltroAvanzato))
                                                    IsInFilterList = false;

                                                if (descrTipoRicercaDataAvanzata != string.Empty)
                                                {
                                                    // The practice list restricts only documents whose
                                                    // Type is "Pratica"; other types pass this step
                                                    // unchanged. With the list "12,15", a Pratica whose
                                                    // CustomID is "15" stays and one with "9" is
                                                    // dropped.
                                                    if (IsInFilterList && strType == "Pratica")
                                                    {
                                                        // Entries are not trimmed, so "12, 15" yields " 15",
                                                        // which does not equal "15".
                                                        string[] Pratiche=descrTipoRicercaDataAvanzata.Split(',');
                                                        IsInFilterList = Pratiche.Contains(strCustomID);
                                                    }
                                                }

                                                if (descrTipoRicercaDocAvanzata != string.Empty)
                                                {
                                                    // The same rule applies to "ArchivioStorico"
                                                    // documents, using the third filter line.
                                                    if (IsInFilterList && strType == "ArchivioStorico")
                                                    {
                                                        string[] ArchiviStorici=descrTipoRicercaDocAvanzata.Split(',');
                                                        IsInFilterList = ArchiviStorici.Contains(strCustomID);
                                                    }
                                                }

                                                if (IsInFilterList)
                                                {
                                                    res.Add(aRes);
                                                }
                                            }
                                            else
                                            {
                                                res.Add(aRes);

                                            }
                                        }
                                        catch (Exception ex)
                                        {
                                            // Any failure on one hit is logged and ends the loop,
                                            // so the remaining hits are skipped while results
                                            // already added stay in res.
                                            WKLogService.WriteLog(Application.StartupPath, "StartSearch exc = " + ex.Message);
                                            break;
                                        }
                                    }
                                }

                                reader.Dispose();

                                // This is reached after the loop whether or not it broke early, so
                                // the method reports true even when a hit failed.
                                blnRit = true;
                            }
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                // Errors from query parsing or from either search end up here. res keeps whatever
                // was already added, and the method returns false.
                mstrError = "Exception: " + ex.Message;
                WKLogService.WriteLog(Application.StartupPath + @"\logIndex.txt", "StartSearch exc = " + ex.Message);
            }
            finally
            {
                searcher = null;
                analyzer = null;
            }
            return blnRit;
        }

        public void StartSearch(enSearchCriteria crSearch, string strSearch, WKSearchResultCollection res)
        {
            // Passes an empty ID through the same path as the other overload.
            _StartSearch(crSearch, strSearch, "", res);
        }

        public void StartSearch(enSearchCriteria crSearch, string strSearch, string strID, WKSearchResultCollection res)
        {
            _StartSearch(crSearch, strSearch, strID, res);

        }
        /// <summary>
        /// The index folder comes from the type named by the CustomRetrieveSearchEngineString
        /// application parameter, through IWKGetInfoIndice.GetPathIndice. If no type is configured,
        /// the object lacks that interface, or the folder does not exist, nothing is searched and
        /// res is left unchanged, with no log entry.
        /// </summary>
        private void _StartSearch(enSearchCriteria crSearch, string strSearch, string strID, WKSearchResultCollection res)
        {
            string customRetrieveSearchEngine = WKGlobalInfo.GetApplicationParameterValue("CustomRetrieveSearchEngineString");
            string pathIndice = "";
            if (customRetrieveSearchEngine != "")
            {
                object obj = WKSharedTools.CreateInstanceObject(customRetrieveSearchEngine);
                if (obj is IWKGetInfoIndice)
                {
                    pathIndice = (obj as IWKGetInfoIndice).GetPathIndice();

                }
            }
            

            if (pathIndice != "" && System.IO.Directory.Exists(pathIndice))
            {
                // State is written to instance fields before the private StartSearch reads them,
                // so searches on one instance must not overlap.
                SearchCriteria = crSearch;
                WKLogService.WriteLog(Application.StartupPath, "_StartSearch 1");
                SearchFor = strSearch;
                WKLogService.WriteLog(Application.StartupPath, "_StartSearch 2 + " + strSearch);
                WKLogService.WriteLog(Application.StartupPath, "_StartSearch 3");



                IndexLocation = pathIndice;
               

                // Riempie ds
                WKLogService.WriteLog(Application.StartupPath, "_StartSearch 4 (Path Indice) = " + IndexLocation);
                StartSearch(res);
                WKLogService.WriteLog(Application.StartupPath, "_StartSearch 5");
            }
        }
        /// <summary>
        /// Returns the configured IWKGetInfoIndice object's ExtendSearchInGestDoc answer. It
        /// returns false when no type is configured, when the object lacks that interface, or when
        /// anything throws.
        /// </summary>
        public bool ExtendSearchInGestDoc()
        {
            try
            {
                string customRetrieveSearchEngine = WKGlobalInfo.GetApplicationParameterValue("CustomRetrieveSearchEngineString");
                if (customRetrieveSearchEngine != "")
                {
                    object obj = WKSharedTools.CreateInstanceObject(customRetrieveSearchEngine);
                    if (obj is IWKGetInfoIndice)
                    {
                        return (obj as IWKGetInfoIndice).ExtendSearchInGestDoc();

                    }
                }
                else
                {
                    // When the application parameter is empty, the type name is read instead from
                    // the value attribute of /WKExplorer/CustomRetrieveSearchEngineString in
                    // BusinessPortalConfig.xml in the startup folder. A missing file or a node
                    // without that attribute throws, and the method then returns false.
                    System.Xml.XmlDocument xmlDoc = new System.Xml.XmlDocument();
                    // With no resolver, loading does not fetch external resources that the file
                    // refers to.
                    xmlDoc.XmlResolver = null;
                    xmlDoc.Load(Application.StartupPath + "\\BusinessPortalConfig.xml");

                    System.Xml.XmlNode xmlNode = xmlDoc.SelectSingleNode("/WKExplorer/CustomRetrieveSearchEngineString");
                    if (xmlNode != null)
                    {
                        customRetrieveSearchEngine = xmlNode.Attributes["value"].InnerText;

                        if (customRetrieveSearchEngine != "")
                        {
                            object obj = WKSharedTools.CreateInstanceObject(customRetrieveSearchEngine);
                            if (obj is IWKGetInfoIndice)
                            {
                                return (obj as IWKGetInfoIndice).ExtendSearchInGestDoc();

                            }
                        }
                    }
                }
            }
            catch (Exception)
            {
                return false;
            }
            return false;
        }
	}


 }
