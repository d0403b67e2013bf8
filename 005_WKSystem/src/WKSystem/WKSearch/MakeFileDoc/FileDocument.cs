/*
 * Extracts plain text from a file and turns the file into a Lucene.Net Document. _RetrieveContent
 * follows .lnk shortcuts, then picks a text adapter by extension for mail, Word, RTF, MHT, plain
 * text and PDF files, and uses the file name itself as the text for other extensions.
 * RetrieveContent writes the extracted text to a second file in the same folder. Document stores
 * identity, path, size and timestamp fields together with the extracted contents and, when an
 * IWKGetInfoIndice is supplied, custom description fields from it.
 */
using System;
using System.Windows.Forms;
using System.Data.OleDb;
using System.Data.SqlClient;
using System.IO;
using Lucene.Net.Analysis;
using Lucene.Net.Index;
using Lucene.Net.Documents;
using Lucene.Net.QueryParsers;
using WKSystem.WKServicesLibrary;
using WKS = WKSystem.WKServicesLibrary.WKShell;
using WKSystem.WKAdapters;
using System.Xml;

namespace WKSystem.WKSearch.MakeFileDoc
{
    public class FileDocument
    {
        /// <summary>
        /// The private constructor prevents instances; every member is static.
        /// </summary>
        private FileDocument()
        {
        } 

        /// <summary>
        /// Returns false when the folder or source file is missing or when extraction or writing
        /// throws. An empty extraction still returns true and leaves an empty destination. The
        /// destination is overwritten, not appended to.
        /// </summary>
        public static bool RetrieveContent(string Path, string fileNameSource, string fileNameDestination)
        {
            bool bRetVal = true;
            try
            {
                if (Directory.Exists(Path))
                {
                    if (File.Exists(Path + "\\" + fileNameSource))
                    {
                        string strRetrieve = _RetrieveContent(Path + "\\" + fileNameSource);
                        StreamWriter SW = new StreamWriter(Path + "\\" + fileNameDestination, false);
                        SW.Write(strRetrieve);
                        SW.Flush();
                        SW.Dispose();
                        SW = null;
                    }
                    else
                        bRetVal = false;
                }
                else
                    bRetVal = false;

            }
            catch
            {
                bRetVal = false;
            }

            return bRetVal;
        }

        private static string _filename = "";
        private static bool bEsci = false;
        /// <summary>
        /// A path ending in ".lnk" (case-sensitive check) is replaced by its shortcut target. An
        /// empty target fails File.Exists and yields "". Extensions are compared lowercased, so
        /// "Report.PDF" takes the PDF branch.
        /// </summary>
        private static string _RetrieveContent(string filename)
        {
            _filename = filename;
            bEsci = false;

            string strRetVal = "";
            string strPath = "";
            string strFileName = "";
            if (filename.EndsWith(".lnk"))
            {
                WKS tmpShell = new WKS();
                strPath = tmpShell.GetFileNameFromShortcut(filename);
                if (strPath != "")
                    strFileName = strPath.Substring(strPath.LastIndexOf("\\") + 1);
            }
            else
                strPath = filename;

            if (File.Exists(strPath))
            {
                FileInfo fileinfo = new FileInfo(strPath);
                strFileName = fileinfo.Name;

                WKFileAdapter objAdapter = null;
                WKDocAdapter objAdapterDoc = null;
                WKRTFAdapter objAdapterRTF = null;
                WKMailAdapter objAdapterMail = null;

                string strText = "";

                // A file with no extension matches no branch and yields "", not its file name.
                if (fileinfo.Extension != "" )
                {
                    if (fileinfo.Extension.ToLower().Equals(".msg") || 
                        fileinfo.Extension.ToLower().Equals(".eml"))
                    {
                        objAdapterMail = new WKMailAdapter();

                        WKAdapterProperties objProps = new WKAdapterProperties();
                        objProps.Path = fileinfo.DirectoryName;
                        objProps.Name = strFileName;
                        // Mail adapter errors are swallowed, so an unreadable .msg or .eml file
                        // contributes empty text.
                        try
                        {
                            strText = objAdapterMail.GetRawText(objProps);
                        }
                        catch
                        {
                        }
                        strRetVal = strText;

                        objProps.Dispose();
                        objProps = null;
                        objAdapterMail.Dispose();
                        objAdapterMail = null;
                    }
                    else if (fileinfo.Extension.ToLower().Equals(".oad"))
                    {
                        // This branch, like the .doc, .rtf and .txt branches, has no catch, so
                        // adapter errors propagate to the caller.
                        objAdapterDoc = new WKDocAdapter();
                        objAdapterDoc.Properties.Path = fileinfo.DirectoryName;
                        objAdapterDoc.Properties.Name = strFileName;
                        strText = objAdapterDoc.GetRawText();
                        strRetVal = strText;
                        objAdapterDoc.Dispose();
                        objAdapterDoc = null;
                    }
                    else if (fileinfo.Extension.ToLower().Equals(".doc") || fileinfo.Extension.ToLower().Equals(".docx"))
                    {
                        objAdapterDoc = new WKDocAdapter();
                        objAdapterDoc.Properties.Path = fileinfo.DirectoryName;
                        objAdapterDoc.Properties.Name = strFileName;

                        strText = objAdapterDoc.GetRawText();
                        // The RTF fallback is used only for .doc files that gave no text. The
                        // converted file's name is the lowercased name with ".doc" replaced, so
                        // "Letter.DOC" is read as "letter.rtf" in the same folder, and that file
                        // is deleted after reading.
                        if (strText == "" && fileinfo.Extension.ToLower().Equals(".doc"))
                        {
                            try
                            {
                                if (objAdapterDoc.ConvertToRTF())
                                {
                                    objAdapterRTF = new WKRTFAdapter();
                                    objAdapterRTF.Properties.Path = fileinfo.DirectoryName;
                                    objAdapterRTF.Properties.Name = strFileName.ToLower().Replace(".doc", ".rtf");
                                    strText = objAdapterRTF.GetRawText();
                                    File.Delete(objAdapterRTF.Properties.Path + "\\" + objAdapterRTF.Properties.Name);
                                }
                            }
                            catch
                            {
                            }
                        }
                        strRetVal = strText;
                        objAdapterDoc.Dispose();
                        objAdapterDoc = null;
                    }
                    else if (fileinfo.Extension.ToLower().Equals(".rtf") || fileinfo.Extension.ToLower().Equals(".oadx"))
                    {
                        objAdapterRTF = new WKRTFAdapter();
                        objAdapterRTF.Properties.Path = fileinfo.DirectoryName;
                        objAdapterRTF.Properties.Name = strFileName;
                        strText = objAdapterRTF.GetRawText();
                        strRetVal = strText;
                        objAdapterRTF.Dispose();
                        objAdapterRTF = null;
                    }
                    else if (fileinfo.Extension.ToLower().Equals(".mht"))
                    {
                        // Reads by full path rather than through Properties; any error leaves the
                        // text empty.
                        objAdapter = new WKFileAdapter();
                        strText = "";
                        try
                        {
                            strText = objAdapter.GetRawTextFromMHT(strPath);
                        }
                        catch
                        {
                        }
                        strRetVal = strText;
                    }
                    else if (fileinfo.Extension.ToLower().Equals(".txt"))
                    {
                        objAdapter = new WKFileAdapter();
                        objAdapter.Properties.Path = Path.GetDirectoryName(strPath);
                        objAdapter.Properties.Name = Path.GetFileName(strPath);
                        strText = objAdapter.GetRawText();
                        strRetVal = strText;
                    }
                    else if (fileinfo.Extension.ToLower().Equals(".pdf"))
                    {
                        // Any PDF extraction error gives empty text rather than an exception.
                        try
                        {

                            objAdapter = new WKFileAdapter();
                            objAdapter.Properties.Path = Path.GetDirectoryName(strPath);
                            objAdapter.Properties.Name = Path.GetFileName(strPath);
                            strText = objAdapter.GetRawTextFromPDF(strPath);
                            strRetVal = strText;
                        }
                        catch
                        {
                            strRetVal = "";
                        }
                    }
                    else
                    {
                        // For other extensions the file name becomes the text, so such files can
                        // still be found by their name.
                        strText = strFileName;
                        strRetVal = strText;
                    }
                }
                fileinfo = null;
            }

            return strRetVal;
        }

        /// <summary>
        /// Returns the value attribute of the CustomRetrieveSearchEngineString element, or "" when
        /// the element is absent, and writes the value to the log. Each call reloads the XML file,
        /// so Document pays this cost for every file.
        /// </summary>
        private static string getstrCustomRetrieveString()
        {
            string strCustomRetrieveString = "";
            XmlDocument xmlDoc = new XmlDocument();
            xmlDoc.XmlResolver = null;
            xmlDoc.Load(System.Windows.Forms.Application.StartupPath + "\\BusinessPortalConfig.xml");
            XmlElement xmlNode = (XmlElement)xmlDoc.SelectSingleNode("/WKExplorer/CustomRetrieveSearchEngineString");

            if (xmlNode != null)
            {
                strCustomRetrieveString = xmlNode.Attributes["value"].InnerText;
            }
            WKSystem.WKServicesLibrary.WKLogService.WriteLog(System.Windows.Forms.Application.StartupPath, "getstrCustomRetrieveString", strCustomRetrieveString, true);
            return strCustomRetrieveString;
        }


        // Adds a file to an index
        public static Document Document(FileInfo f, Guid GuidDoc, int typeDoc, Guid Instance, string IdStudio, string pathdb, int IDInstance, string Descrizione,bool bSaaS, IWKGetInfoIndice cust)
        {
            // Make a new, empty document
            Document doc = new Document();

            //add istance id
            Field fieldIDInstance = new Field("IDInstance", IDInstance.ToString(),
                        Field.Store.YES, Field.Index.NOT_ANALYZED);
            // NOT_ANALYZED fields such as this one are indexed as a single untokenized term and
            // can only be matched by their exact text. ANALYZED fields are split into terms by the
            // analyzer.
            doc.Add(fieldIDInstance);
		
            // Add the full path of the file as an analyzed field named "filename".
            Field filenameField = new Field("filename", f.FullName,
                /* Store */      Field.Store.YES,
                /* Index */      Field.Index.ANALYZED);
            doc.Add(filenameField);

            // Add the Guid of the file to a field named "GuidDoc". 
            Field guidDocField = new Field("GuidDoc", GuidDoc.ToString(),
                        Field.Store.YES, Field.Index.NOT_ANALYZED);
            // The GUID text is kept as one term so a document can be found by its exact GuidDoc
            // value.
            doc.Add(guidDocField);

            Field guidInstance = new Field("Instance", Instance.ToString(),
                /* Store */      Field.Store.YES,
                /* Index */      Field.Index.ANALYZED);
            // Unlike GuidDoc, the instance GUID is analyzed, so its text is tokenized. A caller
            // without an instance passes Guid.Empty, whose string form is indexed like any other
            // GUID.
            doc.Add(guidInstance);
            
            //add typedoc, tipologia del protocollo stampato
            Field tipologiaDoc = new Field("typeDoc", typeDoc.ToString(),
                /* Store */      Field.Store.YES,
                /* Index */      Field.Index.ANALYZED);
            doc.Add(tipologiaDoc);
            Field directoryField = new Field("path", f.DirectoryName,
                Field.Store.YES, Field.Index.ANALYZED);
            doc.Add(directoryField);

            Field namefield = new Field("name", f.Name,
                Field.Store.YES, Field.Index.ANALYZED);
            doc.Add(namefield);
            
            // The size in bytes is stored as decimal text, so term order is lexical: "900" sorts
            // after "1000".
            Field lenField = new Field("length", f.Length.ToString(),
                Field.Store.YES, Field.Index.NOT_ANALYZED);
            doc.Add(lenField);
            
            string strText = "";

            //create pathoriginal field
            Field pathOrg = new Field("pathDB", pathdb,
                Field.Store.YES, Field.Index.ANALYZED);
            doc.Add(pathOrg);

            Field pathDescr = new Field("pathDescrizione", Descrizione,
                Field.Store.YES, Field.Index.ANALYZED);
            doc.Add(pathDescr);

            //Add the contents of the file
            try
            {
                // An IOException here (for example, a file held open elsewhere) triggers one retry
                // on a copy. Other exceptions propagate out of Document.
                strText = _RetrieveContent(f.FullName);
            }
            catch (System.IO.IOException ioEx)
            {
                //-----------------------------------PROBLEMA NELLA LETTURA ED ESTRAZIONE DEL CONTENUTO-----------------------------
                string strTmpFile = System.IO.Path.GetRandomFileName();
                // GetRandomFileName returns a name like "abcd1234.xyz". The part before the dot
                // plus the original extension gives "abcd1234.pdf", a relative path that resolves
                // in the current working directory.
                strTmpFile = strTmpFile.Split('.')[0].Replace(".", "") + f.Extension;
                try
                {
                    System.IO.File.Copy(f.FullName, strTmpFile);
                    strText = _RetrieveContent(strTmpFile);
                    System.IO.File.Delete(strTmpFile);
                }
                catch
                {
                    try
                    {
                        System.IO.File.Delete(strTmpFile);
                    }
                    catch
                    { 
                    }
                }
            }

            Field contentField = new Field("contents", strText,
                            Field.Store.YES, Field.Index.ANALYZED);
            doc.Add(contentField);

            DateTime created = f.CreationTime;

			// Creation time is stored as a UTC FILETIME tick count (100-nanosecond units) in
			// decimal text, as one exact term.
			long fileTimeUtc = created.ToFileTimeUtc();
            Field createtime = new Field("creation_time", fileTimeUtc.ToString(),
                Field.Store.YES, Field.Index.NOT_ANALYZED);
            doc.Add(createtime);
			
			// Add the last modified time of the file a field named "last_write_time" 
            Field lastWriteTime = new Field("last_write_time",
                                f.LastWriteTime.ToFileTimeUtc().ToString(),
                Field.Store.YES, Field.Index.ANALYZED);
            doc.Add(lastWriteTime);

            string strCRSE = getstrCustomRetrieveString();
            // With a custom provider, Descrizione, Type and CustomID come from GetDescrizioneDOC.
            // If that throws, the error is logged to logIndex.txt and the document may lack some
            // or all of these fields. Without a provider, Type is always "Non Definito".
            if (cust != null)
            {
                try
                {
                    WKCustomInfo cinfo = cust.GetDescrizioneDOC(GuidDoc.ToString(), IdStudio);
                    Field fieldDescrizione = new Field("Descrizione", cinfo.Descrizione,
                        Field.Store.YES, Field.Index.ANALYZED);
                    doc.Add(fieldDescrizione);

                    Field Type = new Field("Type", cinfo.Tag,
                        Field.Store.YES, Field.Index.ANALYZED);
                    doc.Add(Type);

                    Field CustomID = new Field("CustomID", cinfo.ID.ToString(),
                       Field.Store.YES, Field.Index.ANALYZED);
                    doc.Add(CustomID);
                }
                catch (Exception ex)
                {
                    WKLogService.WriteLog(System.Windows.Forms.Application.StartupPath + @"\logIndex.txt", "Crea Indice", "Document(): " + ex.Message + " SRC=" + ex.StackTrace, false);
                }
            }
            else
            {
                Field fieldNonDefinito = new Field("Type", "Non Definito",
                  Field.Store.YES, Field.Index.ANALYZED);
                doc.Add(fieldNonDefinito);
            }
                // return the document
            return doc;
        }
    }
}
