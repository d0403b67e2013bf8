/*
 * Reads and writes rows of prPratiche, gdoDocumentHeader, ntrConfigurazioni and Contatori on SQL
 * Server. Each T-SQL statement is built as text and run through the BaseManager helpers that take
 * an open connection. The constructor builds the connection string once and also hands it to the
 * base class. Each method that talks to the database then opens its own connection, runs one
 * statement and closes it, so no connection or transaction is shared between calls. Reads return
 * lists that ExecuteReader has already filled, or 0 or null from ExecuteScalar when no row comes
 * back. Every date written is sent as dd-MM-yyyy HH:mm:ss text after SET DATEFORMAT dmy, so the
 * server reads it day first.
 */
using CreaHeader_Light.Extensions;
using CreaHeader_Light.Models;
using System;
using System.Collections.Generic;
using SqlServerStandIn;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;
using System.Text;
using System.Xml.Serialization;

namespace CreaHeader_Light.Tools
{
    /// <summary>
    /// Inherits from BaseManager for its connection-taking helpers and GetConnectionString. The
    /// base overloads that open their own connection also work, because the constructor passes the
    /// same string down.
    /// </summary>
    public class DBManager : BaseManager
    {
        #region Fields

        /// <summary>
        /// Holds the same string that is set in the base class; the methods below read this copy
        /// when they open their own connections.
        /// </summary>
        private string _connectionString;

        #endregion

        #region Constructor

        public DBManager(string serverName, string databaseName, string username, string password)
        {
            // With a null or empty username the base builds a trusted (Windows) connection string;
            // otherwise it builds a SQL login over TCP port 1433 with the given password.
            this._connectionString = GetConnectionString(serverName, databaseName, username, password);
            // Passing the string down lets base members without a connection argument, such as
            // DropColumn, reach the same database.
            base.SetConnectionString(this._connectionString);
            // string.Replace throws on an empty old value, so masking is done only when a password
            // is set; every occurrence of the password text in the string becomes ***.
            Serilog.Log.Information("Connectionstring='" + (string.IsNullOrEmpty(password) ? this._connectionString : this._connectionString.Replace(password, "***")) + "'");
        }

        #endregion

        #region Pratiche

        /// <summary>
        /// Ritorna tutte le pratiche, non ancora cancellate.
        /// </summary>
        /// <returns></returns>
        public IEnumerable<PraticaModel> GetAllPratiche()
        {
            IEnumerable<PraticaModel> result = null;
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                var sb = new StringBuilder();
                sb.AppendLine("SET DATEFORMAT dmy");
                // The AS aliases are the column names handed to MapToObject<PraticaModel>, so they
                // must stay in step with what that mapping expects.
                sb.AppendLine("SELECT prPratiche.pra_Nome AS Nome, prPratiche.oasreGUID AS GUIDPrat, prPratiche.pra_Tipo AS ISContatto,");
                sb.AppendLine("opNotai.not_Directory AS DirNotaio, prPratiche.pra_IDNotaio AS NotaioId, prTipiPratica.tpr_Directory AS DirTipoPratica");
                sb.AppendLine("FROM prPratiche");
                // Both joins are LEFT OUTER, so a row with no matching type or notaio still comes
                // back, with DirTipoPratica or DirNotaio as NULL.
                sb.AppendLine("LEFT OUTER JOIN prTipiPratica ON prPratiche.pra_IDTipoAtto = prTipiPratica.tpr_ID");
                sb.AppendLine("LEFT OUTER JOIN opNotai ON prPratiche.pra_IDNotaio = opNotai.not_ID");
                // This is the only filter: rows whose pra_nome is empty are dropped, and under
                // standard NULL comparison so are rows where it is NULL.
                sb.AppendLine("WHERE pra_nome <> ''");
                string sql = sb.ToString();
                // ExecuteReader fills a List before returning, so the result is still readable
                // after the connection is closed below.
                result = ExecuteReader<PraticaModel>(connection, sql);
                connection.Close();
            }

            return result;
        }

        /// <summary>
        /// Ritorna tutte le pratiche di un notaio, non ancora cancellate.
        /// </summary>
        /// <param name="notaioId"></param>
        /// <returns></returns>
        public IEnumerable<PraticaModel> GetPraticheByNotaio(int notaioId)
        {
            IEnumerable<PraticaModel> result = null;
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                var sb = new StringBuilder();
                sb.AppendLine("SET DATEFORMAT dmy");
                sb.AppendLine("SELECT prPratiche.pra_Nome AS Nome, prPratiche.oasreGUID AS GUIDPrat, prPratiche.pra_Tipo AS ISContatto,");
                sb.AppendLine("opNotai.not_Directory AS DirNotaio, prPratiche.pra_IDNotaio AS NotaioId, prTipiPratica.tpr_Directory AS DirTipoPratica");
                sb.AppendLine("FROM prPratiche");
                sb.AppendLine("LEFT OUTER JOIN prTipiPratica ON prPratiche.pra_IDTipoAtto = prTipiPratica.tpr_ID");
                sb.AppendLine("LEFT OUTER JOIN opNotai ON prPratiche.pra_IDNotaio = opNotai.not_ID");
                // notaioId is written as a plain integer, so for 7 the clause reads WHERE pra_nome
                // <> '' AND pra_IDNotaio = 7; otherwise the query is the same as in
                // GetAllPratiche.
                sb.AppendLine(string.Format("WHERE pra_nome <> '' AND pra_IDNotaio = {0}", notaioId));
                string sql = sb.ToString();
                result = ExecuteReader<PraticaModel>(connection, sql);
                connection.Close();
            }

            return result;
        }

        #endregion

        #region Documenti

        /// <summary>
        /// Ritorna tutti i documenti che appartengono alla pratica, indicata da oasreGuid.
        /// </summary>
        /// <returns></returns>
        public IEnumerable<DocumentoModel> GetDocumentiByOasreGuid(Guid oasreGuid)
        {
            // Stays null only until the read succeeds; on failure the exception propagates, so
            // null is never returned.
            IEnumerable<DocumentoModel> result = null;
            using (var connection = new SqlConnection(this._connectionString))
            {
                try
                {
                    connection.Open();
                    var sb = new StringBuilder();
                    sb.AppendLine("SET DATEFORMAT dmy");
                    sb.AppendLine("SELECT doc_ID, doc_CreationDate, doc_Description, doc_InstanceGUID, doc_LastChangeDate, doc_Name, doc_Path, oasreGUID");
                    sb.AppendLine("FROM gdoDocumentHeader ");
                    // The Guid is written in its default hyphenated 36-character form inside
                    // quotes and compared as text with doc_InstanceGUID.
                    sb.AppendLine(string.Format("WHERE doc_InstanceGUID = '{0}'", oasreGuid));
                    string sql = sb.ToString();
                    result = ExecuteReader<DocumentoModel>(connection, sql);
                    connection.Close();
                }
                catch (Exception ex)
                {
                    // Failures are logged with the call-stack text from GetCallStackMessages and
                    // then thrown again, so callers still see the exception.
                    Serilog.Log.Error("GetDocumentiByOasreGuid " + ex.GetCallStackMessages());
                    throw ex;
                }
                finally
                {
                    // Runs on both the success and the exception path, so the connection is closed
                    // even when the query throws.
                    connection.Close();
                }
            }
            return result;
        }

        /// <summary>
        /// Ritorna tutti i documenti che appartengono alla pratica, indicata da oasreGuid.
        /// </summary>
        /// <returns></returns>
        public IEnumerable<DocumentoExtModel> GetDocumentiExtByOasreGuid(Guid oasreGuid)
        {
            // Select is deferred, but the query has already run, because GetDocumentiByOasreGuid
            // returns a filled list. Each enumeration of this result builds fresh
            // DocumentoExtModel wrappers with FLAG 0, so a FLAG set during one pass is lost on the
            // next.
            return GetDocumentiByOasreGuid(oasreGuid).Select(d => new DocumentoExtModel(d) { FLAG = 0 });
        }

        /// <summary>
        /// Aggiorna la data e dimensione del file, in base al docId.
        /// </summary>
        public void UpdateDocumento_LastChangeDateAndFileSize(int docId, DateTime newDate, long fileSize)
        {
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();

                var sb = new StringBuilder();
                // SET DATEFORMAT dmy makes the server read the dd-MM-yyyy HH:mm:ss literal below
                // day first, whatever the login language. The invariant culture keeps the
                // separators and digits fixed, whatever the machine locale.
                sb.AppendLine("SET DATEFORMAT dmy");
                sb.AppendLine("UPDATE gdoDocumentHeader");
                //l'update della data non si puo' fare a cane!
                sb.AppendLine("SET doc_LastChangeDate='" + newDate.ToString("dd-MM-yyyy HH:mm:ss", CultureInfo.InvariantCulture) + "', doc_size=" + fileSize);
                // doc_size takes fileSize as a plain integer. Only the row whose doc_ID equals
                // docId changes, and an unknown docId changes nothing, without an error.
                sb.AppendLine(string.Format("WHERE doc_ID = {0}", docId));
                string sql = sb.ToString();
                // The affected-row count that ExecuteNonQuery returns is discarded here and in the
                // other update methods.
                ExecuteNonQuery(connection, sql);
                connection.Close();
            }
        }

        /// <summary>
        /// Aggiorna il doc_InstanceGUID del documento, in base al docId.
        /// </summary>
        /// <param name="docId"></param>
        public void UpdateDocumento_DocInstanceGuid(int docId, Guid newGuid)
        {
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();

                var sb = new StringBuilder();
                sb.AppendLine("SET DATEFORMAT dmy");
                sb.AppendLine("UPDATE gdoDocumentHeader");
                // Rewriting doc_InstanceGUID moves the document into the set that
                // GetDocumentiByOasreGuid returns for newGuid.
                sb.AppendLine("SET doc_InstanceGUID='" + newGuid.ToString() + "'");
                sb.AppendLine(string.Format("WHERE doc_ID = {0}", docId));
                string sql = sb.ToString();
                ExecuteNonQuery(connection, sql);
                connection.Close();
            }
        }


        public void UpdateDocumento_DocSigned(int docId, int docSignedId)
        {
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();

                var sb = new StringBuilder();
                sb.AppendLine("SET DATEFORMAT dmy");
                sb.AppendLine("UPDATE gdoDocumentHeader");
                // Marks docId as signed and records docSignedId in doc_IDSignedFile; neither id is
                // checked to exist.
                sb.AppendLine(string.Format("SET doc_Signed=1, doc_IDSignedFile={0}", docSignedId));
                sb.AppendLine(string.Format("WHERE doc_ID = {0}", docId));
                string sql = sb.ToString();
                ExecuteNonQuery(connection, sql);
                connection.Close();
            }
        }

        /// <summary>
        /// Inserisce un documento in gdoDocumentHeader
        /// </summary>
        /// <param name="doc">Nuovo documento da inserire</param>
        public void InsertDocumento(DocumentoExtModel doc)
        {
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                var sb = new StringBuilder();
                sb.AppendLine("SET DATEFORMAT dmy");
                sb.AppendLine("INSERT INTO gdoDocumentHeader");
                // doc_ID is inserted as given and not generated by this statement, so the caller
                // chooses it; GetLastDocID and GetNewID are the methods here that yield id values.
                sb.AppendLine("(doc_ID, doc_CreationDate, doc_Description, doc_InstanceGUID,");
                sb.AppendLine("doc_IDTypology, doc_LastChangeDate,");
                sb.AppendLine("doc_Name, doc_Path, doc_ShortcutFilePath,");
                sb.AppendLine("doc_Size, doc_Type, doc_Signed)");
                sb.AppendLine("VALUES");
                // Numbers, the GUID and both dates are written straight into the text, while
                // description, name, path and shortcut go as @ parameters. The dictionary keys
                // below must match these placeholder names exactly.
                sb.AppendLine(string.Format("({0}, '{1}', @docDescription, '{2}',",
                    doc.doc_ID,
                    doc.doc_CreationDate.ToString("dd-MM-yyyy HH:mm:ss", CultureInfo.InvariantCulture),
                    doc.doc_InstanceGUID.ToString()));
                sb.AppendLine(string.Format("{0}, '{1}',",
                    doc.doc_IDTypology,
                    doc.doc_LastChangeDate.ToString("dd-MM-yyyy HH:mm:ss", CultureInfo.InvariantCulture)));
                sb.AppendLine("@docName, @docPath, @docShortcutFilePath,");
                sb.AppendLine(string.Format("{0}, {1}, {2})",
                    doc.doc_Size,
                    doc.doc_Type,
                    doc.doc_Signed));

                var parameters = new Dictionary<string, object>();
                parameters.Add("@docDescription", doc.doc_Description);
                parameters.Add("@docName", doc.doc_Name);
                parameters.Add("@docPath", doc.doc_Path);

                // A null or empty shortcut path is stored as NULL rather than as an empty string;
                // description, name and path are passed unchanged.
                if (string.IsNullOrEmpty(doc.doc_ShortcutFilePath) == true)
                    parameters.Add("@docShortcutFilePath", DBNull.Value);
                else
                    parameters.Add("@docShortcutFilePath", doc.doc_ShortcutFilePath);

                string sql = sb.ToString();
                ExecuteNonQuery(connection, sql, parameters);
                connection.Close();
            }
        }

        /// <summary>
        /// Ritorna il DOCid se esiste un documento il cui nome e path sono uguali a
        /// quelli passati come parametri.
        /// </summary>
        /// <param name="docName">Nome del documento (doc_Name) da cersare</param>
        /// <param name="docPath">Path del documento (doc_Path) da cercare</param>
        /// <returns></returns>
        public int GetDocIDByDocNameAndDocPath(string docName, string docPath)
        {
            int result = 0;
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                var sb = new StringBuilder();
                // TOP 1 has no ORDER BY, so when several rows share the same name and path, which
                // doc_ID comes back is not fixed.
                sb.AppendLine("SELECT TOP 1 doc_ID ");
                sb.AppendLine("FROM gdoDocumentHeader ");
                sb.AppendLine("WHERE doc_Name=@docName AND doc_Path=@docPath");
                var parameters = new Dictionary<string, object>();
                parameters.Add("@docName", docName);
                parameters.Add("@docPath", docPath);
                string sql = sb.ToString();
                // A result of 0 means not found, because ExecuteScalar turns no row, or a NULL
                // value, into default(int).
                result = ExecuteScalar<int>(connection, sql, parameters);
                connection.Close();
            }
            return result;
        }

        /// <summary>
        /// Ritorna il doc_ID piu' alto presente in gdoDocumentHeader.
        /// </summary>
        /// <returns></returns>
        public int GetLastDocID()
        {
            int result = 0;
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                var sb = new StringBuilder();
                sb.AppendLine("SELECT TOP 1 doc_ID ");
                sb.AppendLine("FROM gdoDocumentHeader ");
                sb.AppendLine("ORDER BY doc_ID desc ");
                string sql = sb.ToString();
                // The descending order puts the highest doc_ID first; an empty table gives 0
                // through ExecuteScalar's default.
                result = ExecuteScalar<int>(connection, sql);
                connection.Close();
            }
            return result;
        }

        #endregion

        #region DataBase Create/Update

        /// <summary>
        ///     Aggiunge la colonna "pra_LastHeader" a prPratiche !
        /// </summary>
        public void CreateLastHeaderColumn()
        {
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                StringBuilder strB = new StringBuilder();
                // COL_LENGTH returns NULL only when the column is absent, so the ALTER runs once
                // and later calls do nothing. The column must exist before UpdateLastHeader or
                // GetLastHeader can run.
                StringBuilder script = strB.AppendLine("if COL_LENGTH('prPratiche','pra_LastHeader') IS NULL ")
                                            .AppendLine("ALTER TABLE prPratiche ADD pra_LastHeader DATETIME NULL");
                ExecuteNonQuery(connection, script.ToString());
                connection.Close();
            }
        }

        public void UpdateLastHeader(Guid oasreGuid, DateTime newDate)
        {
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                StringBuilder strB = new StringBuilder();
                // Sets pra_LastHeader on the prPratiche row whose oasreGuid matches, using the
                // same day-first date text; if no row matches, nothing changes.
                StringBuilder script = strB.AppendLine("SET DATEFORMAT dmy")
                                            .AppendLine("UPDATE prPratiche")
                                            .AppendLine("SET pra_LastHeader='" + newDate.ToString("dd-MM-yyyy HH:mm:ss", CultureInfo.InvariantCulture) + "'")
                                            .AppendLine("WHERE oasreGuid = '" + oasreGuid.ToString() + "'");
                ExecuteNonQuery(connection, script.ToString());
                connection.Close();
            }
        }

        public DateTime? GetLastHeader()
        {
            DateTime? result = null;
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                StringBuilder strB = new StringBuilder();
                StringBuilder script = strB.AppendLine("SET DATEFORMAT dmy")
                                            .AppendLine("SELECT TOP 1 pra_LastHeader FROM prPratiche ")
                                            .AppendLine("WHERE pra_LastHeader is not null ")
                                            .AppendLine("ORDER BY pra_LastHeader desc ");

                // Returns the latest non-null pra_LastHeader across all rows, or null when none is
                // set, since ExecuteScalar maps no row to default(DateTime?).
                result = ExecuteScalar<DateTime?>(connection, script.ToString());
                connection.Close();
            }
            return result;
        }

        /// <summary>
        /// Controlla se esiste all'interno di ntrconfigurazioni il codice cartella passato in input.
        /// </summary>
        /// <param name="element"></param>
        /// <returns></returns>
        public bool IsExistsNRTConfigurazioni(string element)
        {
            bool result = false;
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                StringBuilder strB = new StringBuilder();
                StringBuilder script = strB.AppendLine("SET DATEFORMAT dmy")
                                           .AppendLine("SELECT count(*)")
                                           .AppendLine("FROM ntrConfigurazioni")
                                           .AppendLine("WHERE cfg_CodConfig = @codConfig");
                var parameters = new Dictionary<string, object>();
                // The stored key is the element with a DataHeader_ prefix, so element ABC is
                // looked up as DataHeader_ABC; the insert and update methods build it the same
                // way.
                parameters.Add("@codConfig", "DataHeader_" + element);

                // True only when exactly one row matches; zero rows and duplicate rows both give
                // false.
                result = ExecuteScalar<int>(connection, script.ToString(), parameters) == 1;
                connection.Close();
            }
            return result;
        }

        public void InsertNTRConfigurazioni(string element, DateTime newDate)
        {
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                StringBuilder strB = new StringBuilder();
                // The reference, module and submodule ids are fixed at 0, and the date goes into
                // cfg_Valore as dd-MM-yyyy HH:mm:ss text. The method does not check whether the
                // key already exists.
                StringBuilder script = strB.AppendLine("SET DATEFORMAT dmy")
                                            .AppendLine("INSERT ntrConfigurazioni")
                                            .AppendLine("(cfg_IDRiferimento, cfg_IDModulo, cfg_IDSottoModulo, cfg_CodConfig, cfg_Valore)")
                                            .AppendLine("VALUES")
                                            .AppendLine("(0, 0, 0, @codConfig, '" + newDate.ToString("dd-MM-yyyy HH:mm:ss", CultureInfo.InvariantCulture) + "')");
                var parameters = new Dictionary<string, object>();
                parameters.Add("@codConfig", "DataHeader_" + element);
                ExecuteNonQuery(connection, script.ToString(), parameters);
                connection.Close();
            }
        }

        public void UpdateNTRConfigurazioni(string element, DateTime newDate)
        {
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                StringBuilder strB = new StringBuilder();
                // Overwrites cfg_Valore on every row that has the key, not on just one; when no
                // row matches, nothing changes.
                StringBuilder script = strB.AppendLine("SET DATEFORMAT dmy")
                                            .AppendLine("UPDATE ntrConfigurazioni")
                                            .AppendLine("SET cfg_Valore='" + newDate.ToString("dd-MM-yyyy HH:mm:ss", CultureInfo.InvariantCulture) + "'")
                                            .AppendLine("WHERE cfg_CodConfig = @codConfig");
                var parameters = new Dictionary<string, object>();
                parameters.Add("@codConfig", "DataHeader_" + element);
                ExecuteNonQuery(connection, script.ToString(), parameters);
                connection.Close();
            }
        }

        #endregion

        public int GetNewID(string szTabella)
        {
            int result = 0;

            // Reserves the next number from the Contatori row whose Tabella equals szTabella, and
            // returns it.
            SqlConnection con = new SqlConnection(this._connectionString);
            con.Open();
            StringBuilder strB = new StringBuilder();
            strB.AppendLine("DECLARE @NuovoID int");
            // SET @NuovoID=Contatore=Contatore+1 increments the counter and copies the new value
            // into the variable in one UPDATE, with no separate read. For example, a counter at 41
            // becomes 42 and 42 is returned.
            strB.AppendLine("UPDATE Contatori SET @NuovoID=Contatore=Contatore+1 WHERE Tabella=@tabella");
            strB.AppendLine("SELECT @NuovoID");

            SqlCommand cmd = new SqlCommand(strB.ToString(), con);
            // A null table name is sent as DBNull. Like a name with no Contatori row, it matches
            // nothing, so @NuovoID stays NULL and the (int) cast below throws
            // InvalidCastException.
            cmd.Parameters.AddWithValue("@tabella", (object)szTabella ?? DBNull.Value);

            result = (int)cmd.ExecuteScalar();

            cmd.Dispose();
            con.Close();
            return result;
        }
    }
}
