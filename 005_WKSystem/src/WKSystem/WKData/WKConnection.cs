using System;
using System.Data;
using WKSystem.WKServicesLibrary;
using SqlServerStandIn;

namespace WKSystem.WKData
{
    /// <summary>
    /// A connection to one product's database. ctor(eWKProduct) takes the server, database, user (WSID)
    /// and password from that product's registry key; ctor() leaves them to the caller. The open
    /// connection is the SQL Server stand-in's, under the name the callers use (OleDbConnection).
    /// </summary>
    public class WKConnection : WKBaseClass
    {
        private const string RadiceRegistro = "HKEY_LOCAL_MACHINE\\SOFTWARE\\PelsaFen\\";
        private string _connectionString = "";
        private OleDbConnection _connessione;
        private SqlTransaction _transazione;

        public eWKDataProvider Provider { get; set; } = eWKDataProvider.SQLServer;
        public string Server { get; set; } = "";
        public string DataSource { get; set; } = "";
        public WKAccount Account { get; } = new WKAccount();
        /// <summary>True: ConnectionString is built from Server, DataSource and Account; false: the caller's string is used.</summary>
        public bool AutomaticStringConnection { get; set; } = true;

        public WKConnection() { }

        public WKConnection(eWKProduct product)
        {
            string chiave, server = "SERVER", database = "DATABASE";
            switch (product)
            {
                case eWKProduct.Protesti: chiave = "Protesti"; break;
                case eWKProduct.DocsPaWeb: chiave = "DocsPaWeb"; break;
                case eWKProduct.CdG:
                case eWKProduct.suite_notaro_temporary:
                case eWKProduct.WKSuiteOLAP: chiave = "sWinLEG"; server = "CDG_SERVER"; database = "CDG_DATABASE"; break;
                default: chiave = "Notaro98"; break;
            }
            string percorso = RadiceRegistro + chiave + "\\SQL";
            Server = WKRegistry.GetKeyValue(percorso, server);
            DataSource = WKRegistry.GetKeyValue(percorso, database);
            Account.UserName = WKRegistry.GetKeyValue(percorso, "WSID");
            Account.Password = WKRegistry.GetKeyValue(percorso, "PWD");
        }

        public string ConnectionString
        {
            get
            {
                if (!AutomaticStringConnection) return _connectionString;
                if (Provider == eWKDataProvider.Access)
                    return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + DataSource;
                return "Provider=SQLOLEDB;Data Source=" + Server + ";Initial Catalog=" + DataSource +
                       ";User ID=" + Account.UserName + ";Password=" + Account.Password;
            }
            set { _connectionString = value ?? ""; }
        }

        public OleDbConnection OleDbConnection { get { return _connessione; } }

        public ConnectionState State { get { return _connessione == null ? ConnectionState.Closed : _connessione.State; } }

        /// <summary>Opens the connection; true when open, an exception when the database can't be reached.</summary>
        public bool Connect()
        {
            Close();
            _connessione = new OleDbConnection(ConnectionString);
            _connessione.Open();
            return true;
        }

        /// <summary>The rows of sql, read whole; null (and a log line) when the statement fails.</summary>
        public WKDR OpenDR(string sql)
        {
            try
            {
                if (State != ConnectionState.Open) Connect();
                using (OleDbCommand cmd = new OleDbCommand(sql, _connessione, _transazione))
                using (OleDbDataReader reader = cmd.ExecuteReader())
                    return new WKDR(reader);
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("WKConnection->OpenDR", sql + ": " + ex.Message);
                return null;
            }
        }

        /// <summary>Runs a statement that returns no rows, inside the open transaction if there is one.</summary>
        internal int Execute(OleDbCommand cmd)
        {
            if (State != ConnectionState.Open) Connect();
            cmd.Connection = _connessione;
            cmd.Transaction = _transazione;
            return cmd.ExecuteNonQuery();
        }

        public void BeginDataReaderTransaction()
        {
            if (State != ConnectionState.Open) Connect();
            _transazione = _connessione.BeginTransaction();
        }

        public void CommitDataReaderTransaction()
        {
            if (_transazione != null) _transazione.Commit();
            _transazione = null;
        }

        public void RollBackDataReaderTransaction()
        {
            if (_transazione != null) _transazione.Rollback();
            _transazione = null;
        }

        /// <summary>Ends the transaction: what was neither committed nor rolled back is rolled back.</summary>
        public void CloseDataReaderTransaction()
        {
            RollBackDataReaderTransaction();
        }

        public void Close()
        {
            _transazione = null;
            if (_connessione != null) { _connessione.Dispose(); _connessione = null; }
        }

        public override void Dispose() { Close(); }
    }
}
