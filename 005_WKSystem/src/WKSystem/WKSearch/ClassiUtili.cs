/*
 * Keeps a queue of files waiting to be indexed in a FileToIndex table on SQL Server. The server,
 * database and credentials come from the first WKSearchConfig returned by an IWKGetInfoIndice
 * object. The constructor creates that object from a type string, taken from an application
 * parameter or, when that parameter is empty, from BusinessPortalConfig.xml in the startup folder.
 * getFTI reads the queue into FileToIndex objects and resolves each document GUID to a document id
 * through a separate OleDb query. InserisciFTI adds a row, CancellaFTI removes one row by IDFile
 * and CancellaTuttoFTI empties the table. Each of these four methods opens and closes its own
 * connection; a failed open or a failed command gives an empty list or a count of 0 instead of an
 * exception.
 */
using System;
using System.Collections.Generic;
using SqlServerStandIn;
using System.Xml;
using System.Windows.Forms;
using System.Data;
using WKSystem.WKServicesLibrary;
using WKSystem.WKData;

namespace WKSystem.WKSearch
{
    /// <summary>
    /// One queued row, filled by Mapper. Strings default to empty, GUIDs to Guid.Empty, Operation
    /// to Modifica and typeDoc to 0, so a field whose column can't be read keeps these values.
    /// </summary>
    public class FileToIndex
    {
        public FileToIndex()
        { }


        /// <summary>
        /// Row key of the queue table; CancellaFTI deletes by this value.
        /// </summary>
        private int m_IDFile;
        public int IDFile
        {
            get { return m_IDFile;}
            set { m_IDFile = value; }
        }
        /// <summary>
        /// Document id looked up from GuidDoc by GetIDDocFromGUID; it is 0 when no header row
        /// matches or the lookup query fails.
        /// </summary>
        private int m_iddoc;
        public int iddoc
        {
            get { return m_iddoc; }
            set { m_iddoc = value; }
        }

        private string m_PathFile = "";
        public string PathFile
        {
            get { return m_PathFile; }
            set { m_PathFile = value; }
        }

        private string m_PathOld = "";
        public string PathOld
        {
            get { return m_PathOld; }
            set { m_PathOld = value; }
        }

        private Guid m_GuidDoc = Guid.Empty;
        public Guid GuidDoc
        {
            get { return m_GuidDoc; }
            set { m_GuidDoc = value; }
        }

        private TipoOperazione m_Operation = TipoOperazione.Modifica;
        public TipoOperazione Operation
        {
            get { return m_Operation; }
            set { m_Operation = value; }
        }

        private int m_typeDoc = 0;
        public int typeDoc
        {
            get { return m_typeDoc; }
            set { m_typeDoc = value; }
        }

        /// <summary>
        /// Stays Guid.Empty when the Instance column is NULL, because Mapper only sets it for
        /// non-null values.
        /// </summary>
        private Guid m_Instance = Guid.Empty;
        public Guid Instance
        {
            get { return m_Instance; }
            set { m_Instance = value; }
        }

        private string m_IdStudio = "";
        public string IdStudio
        {
            get { return m_IdStudio; }
            set { m_IdStudio = value; }
        }

        private string m_Description = "";
        public string Description
        {
            get { return m_Description; }
            set { m_Description = value; }
        }
    }
        // read file to index table
    public class GestioneFileToIndex
    {
        /// <summary>
        /// Source of the search configuration. It stays null when no type string is found or when
        /// the created object does not implement IWKGetInfoIndice.
        /// </summary>
        private IWKGetInfoIndice InfoIndice;
        /// <summary>
        /// Returns the first configuration, or null when InfoIndice was never set. Only CancellaFTI
        /// goes through this helper; the other methods index InfoIndice directly.
        /// </summary>
        private WKSearchConfig GetConfig()
        {
            if (InfoIndice != null)
                return InfoIndice.getAllWKConfig()[0];
            return null;
        }

        /// <summary>
        /// The application parameter takes precedence. The XML file is read only when that
        /// parameter is empty, so a parameter naming a type that doesn't implement the interface
        /// leaves InfoIndice null with no fallback to the file.
        /// </summary>
        public GestioneFileToIndex()
        {
            string strCustomRetrieveString = WKGlobalInfo.GetApplicationParameterValue("CustomRetrieveSearchEngineString");

            if (strCustomRetrieveString != "")
            {
                object obj = WKServicesLibrary.WKSharedTools.CreateInstanceObject(strCustomRetrieveString);
                if (obj is IWKGetInfoIndice)
                {
                    this.InfoIndice = obj as IWKGetInfoIndice;
                    return;
                }
                
            }
            else
            {
                string Path = Application.StartupPath;
                XmlDocument xmlDoc = new XmlDocument();
                // With no resolver, external DTDs or entities referenced by the config file are
                // not fetched while it loads.
                xmlDoc.XmlResolver = null;
                xmlDoc.Load(Path + "\\BusinessPortalConfig.xml");
                XmlElement xmlNode = (XmlElement)xmlDoc.SelectSingleNode("/WKExplorer/CustomRetrieveSearchEngineString");

                if (xmlNode != null)
                {
                    strCustomRetrieveString = xmlNode.Attributes["value"].InnerText;

                    if (strCustomRetrieveString != "")
                    {
                        object obj = WKServicesLibrary.WKSharedTools.CreateInstanceObject(strCustomRetrieveString);
                        if (obj is IWKGetInfoIndice)
                        {
                            this.InfoIndice = obj as IWKGetInfoIndice;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Converts the reader's current row. GuidDoc is read twice: once as text for the document
        /// id lookup and once to build the Guid. A non-GUID GuidDoc or a non-integer IDFile throws
        /// here, and getFTI then skips the row.
        /// </summary>
        private FileToIndex Mapper(SqlDataReader dr)
        {
            FileToIndex oFti = new FileToIndex();
            oFti.iddoc = GetIDDocFromGUID(dr["GuidDoc"].ToString());
            oFti.IDFile = int.Parse(dr["IDFile"].ToString());
            oFti.PathFile = dr["PathFile"].ToString();
            oFti.PathOld = dr["PathOld"].ToString();
            oFti.Description = dr["Description"].ToString();
            oFti.GuidDoc = new Guid(dr["GuidDoc"].ToString());
            // The column value is unboxed straight to the enum, so a NULL Operation (DBNull)
            // throws an InvalidCastException and the row is skipped.
            oFti.Operation = (TipoOperazione)dr["Operation"];
            try 
            {
                oFti.typeDoc = int.Parse(dr["typeDoc"].ToString());
            }
            catch
            {
            }
            // Checked by ordinal for DBNull first, because new Guid("") would throw on a NULL
            // column.
            int index = dr.GetOrdinal("Instance");
            if (!dr.IsDBNull(index))
            {
                oFti.Instance = new Guid(dr[index].ToString());
            }
            oFti.IdStudio = dr["IDStudio"].ToString();
            return oFti;
        }

        /// <summary>
        /// The command only carries the positional "?" parameter; qryExecuteReader copies it onto a
        /// command bound to its own connection. Only the first row's doc_id is used, and an empty
        /// table (no match or a failed query) yields 0.
        /// </summary>
        private int GetIDDocFromGUID(string pGUID)
        {
            int iRes = 0;
            DataTable dt = new DataTable();
            string pQry = "SELECT doc_id FROM gdoDocumentHeader WHERE oasreGUID = ? ";
            OleDbCommand oComm = new OleDbCommand(pQry);
            oComm.Parameters.AddWithValue("?", pGUID);
            dt = qryExecuteReader(pQry, oComm);
            oComm.Dispose();
            oComm = null;
            if (dt.Rows.Count > 0)
            {
                iRes = System.Convert.ToInt32(dt.Rows[0]["doc_id"]);
            }
            return iRes;
        }

        /// <summary>
        /// Builds a fresh command on a new DocsPaWeb connection and copies name, type and value of
        /// each parameter from pCommand, whose own connection is never used. With OleDb "?"
        /// placeholders, parameters bind by position, so the copy keeps their order. Any exception
        /// is swallowed and an empty, or partly loaded, table is returned.
        /// </summary>
        internal DataTable qryExecuteReader(string pQry, OleDbCommand pCommand)
        {
            DataTable dtTable = new DataTable();
            try
            {
                WKConnection objCnn;
                objCnn = new WKConnection(eWKProduct.DocsPaWeb);
                objCnn.Connect();
                using (objCnn)
                using (OleDbCommand cmd = new OleDbCommand(pQry, objCnn.OleDbConnection))
                {
                    foreach (OleDbParameter p in pCommand.Parameters)
                    {
                        cmd.Parameters.Add(p.ParameterName, p.OleDbType).Value = p.Value;
                    }
                    OleDbDataReader dr;
                    dr = cmd.ExecuteReader();
                    dtTable.Load(dr);
                }
            }
            catch (Exception)
            {
            }
            return dtTable;
        }

        /// <summary>
        /// The connection string uses SQL Server login when WSIDOIS is non-empty and integrated
        /// security otherwise. For example, server "srv", database "ois" and an empty WSIDOIS give
        /// "Server=srv;Database=ois;Trusted_Connection=True;".
        /// </summary>
        public List<FileToIndex> getFTI()
        {
            List<FileToIndex> lstTmp = new List<FileToIndex>();

            WKSearchConfig cfg = InfoIndice.getAllWKConfig()[0];

            string connectionString;
            connectionString = "Server=" + cfg.DBServerOIS +
                ";Database=" + cfg.DBDatabaseOIS +
                ";";
            if (cfg.WSIDOIS != string.Empty)
            {
                connectionString += "User Id=" + cfg.WSIDOIS + ";Password=" + cfg.PWDOIS + ";";
            }
            else
                connectionString += "Trusted_Connection=True;";

            string queryString = "Select * from FileToIndex";
            SqlConnection con = new SqlConnection(connectionString);
            bool flgConn = true;
            try
            {
                con.Open();

            }
            catch
            {
                flgConn = false;
            }
            // If the connection could not be opened, the method returns the empty list.
            if (flgConn)
            {
                SqlCommand command = new SqlCommand(queryString, con);
                // An exception part way through reading is swallowed, so the rows mapped before it
                // are still returned.
                try
                {
                    SqlDataReader dr = command.ExecuteReader();
                    if (dr != null)
                    {
                        while (dr.Read())
                        {
                            FileToIndex oFti;
                            try { oFti = Mapper(dr); }
                            catch { continue; } // a row that can't be read (no GuidDoc) stays in the queue; the rows behind it are read

                            lstTmp.Add(oFti);
                        }
                        dr.Close();
                        dr.Dispose();
                    }
                    dr = null;
                }
                catch
                {
                }

                con.Close();
            }
            con.Dispose();
            con = null;
            return lstTmp;
        }


        /// <summary>
        /// Returns the number of rows deleted: 1 for an existing IDFile, and 0 when nothing
        /// matches, the connection fails or the command fails.
        /// </summary>
        public int CancellaFTI(int IDFile)
        {
            int iret = 0;

            WKSearchConfig cfg = GetConfig();

            string connectionString;
            connectionString = "Server=" + cfg.DBServerOIS +
                ";Database=" + cfg.DBDatabaseOIS +
                ";";
            if (cfg.WSIDOIS != string.Empty)
            {
                connectionString += "User Id=" + cfg.WSIDOIS + ";Password=" + cfg.PWDOIS + ";";
            }
            else
                connectionString += "Trusted_Connection=True;";

            string queryString = "Delete from FileToIndex where IDFile=@IDFile";
            SqlConnection con = new SqlConnection(connectionString);
            bool flgConn = true;
            try
            {
                con.Open();
            }
            catch
            {
                flgConn = false;
            }
            if (flgConn)
            {


                SqlCommand command = new SqlCommand(queryString, con);
                command.Parameters.AddWithValue("@IDFile", IDFile);

                try
                {
                    iret = command.ExecuteNonQuery();
                }
                catch
                {
                }
                command.Dispose();
                command = null;
                con.Close();
            }
            con.Dispose();
            con = null;
            return iret;
        }

        /// <summary>
        /// Deletes every queued row with no filter and returns how many were removed, or 0 on any
        /// connection or command failure.
        /// </summary>
        public int CancellaTuttoFTI()
        {
            int iret = 0;

            WKSearchConfig cfg = InfoIndice.getAllWKConfig()[0];

            string connectionString;
            connectionString = "Server=" + cfg.DBServerOIS +
                ";Database=" + cfg.DBDatabaseOIS +
                ";";
            if (cfg.WSIDOIS != string.Empty)
            {
                connectionString += "User Id=" + cfg.WSIDOIS + ";Password=" + cfg.PWDOIS + ";";
            }
            else
                connectionString += "Trusted_Connection=True;";

            string queryString = "Delete from FileToIndex ";
            SqlConnection con = new SqlConnection(connectionString);
            bool flgConn = true;
            try
            {
                con.Open();
            }
            catch
            {
                flgConn = false;
            }
            if (flgConn)
            {


                SqlCommand command = new SqlCommand(queryString, con);

                try
                {
                    iret = command.ExecuteNonQuery();
                }
                catch
                {
                }

                command.Dispose();
                command = null;

                con.Close();
            }
            con.Dispose();
            con = null;
            return iret;
        }

        /// <summary>
        /// The insert names no columns, so the ten values are matched to the table's columns by
        /// position in exactly this order. operation must be integer text, and guidDoc and istance
        /// must be GUID text or empty. These are parsed outside the try, so bad text throws out of
        /// the method instead of returning 0.
        /// </summary>
        public int InserisciFTI(string path, string pathold, string guidDoc, string operation, string typedoc, string istance, string IdStudio, string dbname, string dbserver, string description)
        {
            int iret = 0;
            WKSearchConfig cfg = InfoIndice.getAllWKConfig()[0];

            string connectionString;
            connectionString = "Server=" + cfg.DBServerOIS +
                ";Database=" + cfg.DBDatabaseOIS +
                ";";
            if (cfg.WSIDOIS != string.Empty)
            {
                connectionString += "User Id=" + cfg.WSIDOIS + ";Password=" + cfg.PWDOIS + ";";
            }
            else
                connectionString += "Trusted_Connection=True;";

            // inserimento
            string queryString = "Insert FileToIndex values( @PathFile,@PathOld,@GUIDDoc,@Operation,@typeDoc,@Instance,@IdStudio,@DBName,@DBServer,@Description)";
            SqlConnection con = new SqlConnection(connectionString);

            bool flgConn = true;
            try
            {
                con.Open();
            }
            catch
            {
                flgConn = false;
            }
            if (flgConn)
            {

                SqlCommand command = new SqlCommand(queryString, con);
                // Both branches store the same value, so an empty path is kept as an empty string.
                // The optional fields below turn an empty string into NULL instead.
                SqlParameter paramPathFile = new SqlParameter("@PathFile", SqlDbType.NVarChar);
                if (path != string.Empty)
                    paramPathFile.Value = path;
                else
                    paramPathFile.Value = string.Empty;
                command.Parameters.Add(paramPathFile);

                SqlParameter paramPathOld = new SqlParameter("@PathOld", SqlDbType.NVarChar);
                if (pathold != string.Empty)
                    paramPathOld.Value = pathold;
                else
                    paramPathOld.Value = string.Empty;
                command.Parameters.Add(paramPathOld);

                // An empty guidDoc is stored as NULL. Such a row later makes Mapper throw on new
                // Guid, so getFTI skips it.
                SqlParameter paramGUIDDoc = new SqlParameter("@GUIDDoc", SqlDbType.UniqueIdentifier);

                if (guidDoc != string.Empty)
                    paramGUIDDoc.Value = new Guid(guidDoc);
                else
                    paramGUIDDoc.Value = DBNull.Value;

                command.Parameters.Add(paramGUIDDoc);

                // Parsed with no fallback; for example "2" is stored as 2, while "" throws a
                // FormatException.
                SqlParameter paramOperation = new SqlParameter("@Operation", SqlDbType.Int);
                paramOperation.Value = int.Parse(operation);
                command.Parameters.Add(paramOperation);

                SqlParameter paramtypedoc = new SqlParameter("@typeDoc", SqlDbType.Int);

                if (typedoc != string.Empty)
                    paramtypedoc.Value = int.Parse(typedoc);
                else
                    paramtypedoc.Value = DBNull.Value;
                command.Parameters.Add(paramtypedoc);

                SqlParameter paramInstance = new SqlParameter("@Instance", SqlDbType.UniqueIdentifier);

                if (istance != string.Empty)
                    paramInstance.Value = new Guid(istance);
                else
                    paramInstance.Value = DBNull.Value;
                command.Parameters.Add(paramInstance);
                                
                SqlParameter paramIDStudio = new SqlParameter("@IDStudio", SqlDbType.NVarChar);

                if (IdStudio != string.Empty)
                    paramIDStudio.Value = IdStudio;
                else
                    paramIDStudio.Value = DBNull.Value;
                command.Parameters.Add(paramIDStudio);

                SqlParameter paramDBName = new SqlParameter("@DBName", SqlDbType.NVarChar);
                if (dbname != string.Empty)
                    paramDBName.Value = dbname;
                else
                    paramDBName.Value = DBNull.Value;
                command.Parameters.Add(paramDBName);

                SqlParameter paramDBServer = new SqlParameter("@DBServer", SqlDbType.NVarChar);
                if (dbserver != string.Empty)
                    paramDBServer.Value = dbserver;
                else
                    paramDBServer.Value = DBNull.Value;
                command.Parameters.Add(paramDBServer);

                SqlParameter paramDescription = new SqlParameter("@Description", SqlDbType.NVarChar);
                if (description != string.Empty)
                    paramDescription.Value = description;
                else
                    paramDescription.Value = DBNull.Value;
                command.Parameters.Add(paramDescription);


                // Returns 1 when the row is inserted, and 0 if the command fails, for example
                // because of a column count or type mismatch.
                try
                {
                    iret = command.ExecuteNonQuery();
                }
                catch
                {
                }
                command.Dispose();
                command = null;
                con.Close();
            }
            con.Dispose();
            con = null;
            return iret;
        }

    }
}
