/*
 * STAND-IN for SQL Server (SqlClient) and for the OleDb provider the suite opens SQL Server and
 * Access with. Neither can be had here: these classes take the statements the suite sends, as they
 * are written, and run them on MariaDB through MySqlConnector. TraduttoreSql rewrites only what
 * MariaDB does not take; values come back with the types SQL Server gives.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Linq;
using System.Text.RegularExpressions;
using MySqlConnector;

namespace SqlServerStandIn
{
    public class SqlConnection : DbConnection
    {
        private string _connectionString = "";
        internal MySqlConnection Interna;
        /// <summary>SET DATEFORMAT dmy seen on this connection: dd-MM-yyyy literals are day first.</summary>
        internal bool DateFormatDmy;
        internal SqlTransaction TransazioneAttiva;

        public SqlConnection(string connectionString) { _connectionString = connectionString ?? ""; }

        public override string ConnectionString { get { return _connectionString; } set { _connectionString = value ?? ""; } }
        public override string Database { get { return Interna != null ? Interna.Database : Valore("Initial Catalog", "Database"); } }
        public override string DataSource { get { return Valore("Data Source", "Server"); } }
        /// <summary>
        /// On a closed connection this stub gives an empty string, unlike SqlClient, whose
        /// SqlConnection throws InvalidOperationException when ServerVersion is read while closed.
        /// </summary>
        public override string ServerVersion { get { return Interna != null ? Interna.ServerVersion : ""; } }
        public override ConnectionState State { get { return Interna == null ? ConnectionState.Closed : Interna.State; } }

        private string Valore(params string[] chiavi)
        {
            foreach (string parte in _connectionString.Split(';'))
            {
                int i = parte.IndexOf('=');
                if (i > 0 && chiavi.Any(k => string.Equals(k, parte.Substring(0, i).Trim(), StringComparison.OrdinalIgnoreCase)))
                    return parte.Substring(i + 1).Trim();
            }
            return "";
        }

        /// <summary>The SQL Server or OleDb connection string in MariaDB's terms; the provider and security options fall away.</summary>
        internal string StringaMariaDB()
        {
            string server = Valore("Data Source", "Server", "Address", "Addr");
            string database = Valore("Initial Catalog", "Database");
            string provider = Valore("Provider");
            if (provider.IndexOf("Jet", StringComparison.OrdinalIgnoreCase) >= 0 || provider.IndexOf("ACE", StringComparison.OrdinalIgnoreCase) >= 0)
            {
                // An Access file: its name, without folder and extension, is the MariaDB database.
                database = System.IO.Path.GetFileNameWithoutExtension(server.Replace('\\', '/'));
                server = "";
            }
            // tcp:server,port: the protocol falls away, and SQL Server's own port 1433 is MariaDB's default.
            if (server.StartsWith("tcp:", StringComparison.OrdinalIgnoreCase)) server = server.Substring(4);
            int virgola = server.IndexOf(',');
            string porta = "";
            if (virgola > 0) { porta = server.Substring(virgola + 1).Trim(); server = server.Substring(0, virgola); }
            if (porta == "1433") porta = "";
            int barra = server.IndexOf('\\');
            if (barra > 0) server = server.Substring(0, barra);
            if (server == "" || server == "." || server.Equals("(local)", StringComparison.OrdinalIgnoreCase)) server = "127.0.0.1";
            var b = new MySqlConnectionStringBuilder
            {
                Server = server,
                Database = database,
                UserID = Valore("User ID", "UID", "User"),
                Password = Valore("Password", "PWD"),
                AllowUserVariables = true,
                IgnoreCommandTransaction = true,
                ConvertZeroDateTime = true,
                SslMode = MySqlSslMode.None,
                CharacterSet = "utf8mb4",
            };
            if (porta != "") b.Port = uint.Parse(porta);
            if (b.UserID == "") b.UserID = "root";
            return b.ConnectionString;
        }

        public override void Open()
        {
            Interna = new MySqlConnection(StringaMariaDB());
            Interna.Open();
            using (var cmd = new MySqlCommand("SET SESSION sql_mode='MSSQL'", Interna)) cmd.ExecuteNonQuery();
        }

        public override void Close()
        {
            if (Interna != null) { Interna.Dispose(); Interna = null; }
            TransazioneAttiva = null;
            DateFormatDmy = false;
        }

        protected override void Dispose(bool disposing) { if (disposing) Close(); base.Dispose(disposing); }

        public override void ChangeDatabase(string databaseName) { Interna.ChangeDatabase(databaseName); }

        /// <summary>
        /// The isolation level asked for is ignored here, so the transaction runs at MariaDB's
        /// default level, unlike SqlClient, which begins the transaction at the level given.
        /// </summary>
        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel) { return BeginTransaction(); }
        public new SqlTransaction BeginTransaction()
        {
            TransazioneAttiva = new SqlTransaction(this, Interna.BeginTransaction());
            return TransazioneAttiva;
        }

        protected override DbCommand CreateDbCommand() { return new SqlCommand("", this); }
    }

    public class SqlTransaction : DbTransaction
    {
        private readonly SqlConnection _connessione;
        internal readonly MySqlTransaction Interna;
        internal SqlTransaction(SqlConnection connessione, MySqlTransaction interna) { _connessione = connessione; Interna = interna; }
        protected override DbConnection DbConnection { get { return _connessione; } }
        public override IsolationLevel IsolationLevel { get { return Interna.IsolationLevel; } }
        public override void Commit() { Interna.Commit(); _connessione.TransazioneAttiva = null; }
        public override void Rollback() { Interna.Rollback(); _connessione.TransazioneAttiva = null; }
    }

    public class SqlParameter : DbParameter
    {
        public SqlParameter() { }
        public SqlParameter(string parameterName, object value) { ParameterName = parameterName; Value = value; }
        public SqlParameter(string parameterName, SqlDbType dbType) { ParameterName = parameterName; SqlDbType = dbType; }

        /// <summary>
        /// In this stub SqlDbType and DbType are two independent values, and neither is inferred
        /// from Value, unlike SqlClient, where setting one changes the other and an unset type
        /// follows the value.
        /// </summary>
        public SqlDbType SqlDbType { get; set; }
        public override DbType DbType { get; set; }
        public override ParameterDirection Direction { get; set; } = ParameterDirection.Input;
        public override bool IsNullable { get; set; }
        public override string ParameterName { get; set; } = "";
        public override int Size { get; set; }
        public override string SourceColumn { get; set; } = "";
        public override bool SourceColumnNullMapping { get; set; }
        public override object Value { get; set; }
        /// <summary>
        /// This stub leaves the type as it is, unlike SqlClient, where ResetDbType makes the
        /// parameter's type follow its value again.
        /// </summary>
        public override void ResetDbType() { }
    }

    public class SqlParameterCollection : DbParameterCollection
    {
        protected readonly List<DbParameter> Lista = new List<DbParameter>();

        public SqlParameter Add(SqlParameter value) { Lista.Add(value); return value; }
        public SqlParameter AddWithValue(string parameterName, object value) { return Add(new SqlParameter(parameterName, value)); }
        public new SqlParameter this[int index] { get { return (SqlParameter)Lista[index]; } set { Lista[index] = value; } }
        /// <summary>
        /// An unknown name gives IndexOf -1 and so an ArgumentOutOfRangeException from the list,
        /// where SqlClient throws IndexOutOfRangeException naming the missing parameter.
        /// </summary>
        public new SqlParameter this[string parameterName] { get { return (SqlParameter)Lista[IndexOf(parameterName)]; } set { Lista[IndexOf(parameterName)] = value; } }

        public override int Count { get { return Lista.Count; } }
        public override object SyncRoot { get { return ((ICollection)Lista).SyncRoot; } }
        public override int Add(object value) { Lista.Add((DbParameter)value); return Lista.Count - 1; }
        public override void AddRange(Array values) { foreach (object v in values) Add(v); }
        public override void Clear() { Lista.Clear(); }
        public override bool Contains(object value) { return Lista.Contains((DbParameter)value); }
        public override bool Contains(string value) { return IndexOf(value) >= 0; }
        public override void CopyTo(Array array, int index) { ((ICollection)Lista).CopyTo(array, index); }
        public override IEnumerator GetEnumerator() { return Lista.GetEnumerator(); }
        public override int IndexOf(object value) { return Lista.IndexOf((DbParameter)value); }
        public override int IndexOf(string parameterName) { return Lista.FindIndex(p => string.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase)); }
        public override void Insert(int index, object value) { Lista.Insert(index, (DbParameter)value); }
        public override void Remove(object value) { Lista.Remove((DbParameter)value); }
        public override void RemoveAt(int index) { Lista.RemoveAt(index); }
        public override void RemoveAt(string parameterName) { Lista.RemoveAt(IndexOf(parameterName)); }
        protected override DbParameter GetParameter(int index) { return Lista[index]; }
        protected override DbParameter GetParameter(string parameterName) { return Lista[IndexOf(parameterName)]; }
        protected override void SetParameter(int index, DbParameter value) { Lista[index] = value; }
        protected override void SetParameter(string parameterName, DbParameter value) { Lista[IndexOf(parameterName)] = value; }
    }

    public class SqlCommand : DbCommand
    {
        private SqlConnection _connessione;
        private readonly SqlParameterCollection _parametri;

        public SqlCommand(string cmdText, SqlConnection connection) : this(cmdText, connection, new SqlParameterCollection()) { }
        protected SqlCommand(string cmdText, SqlConnection connection, SqlParameterCollection parametri)
        {
            CommandText = cmdText ?? "";
            _connessione = connection;
            _parametri = parametri;
        }

        public override string CommandText { get; set; }
        public override int CommandTimeout { get; set; } = 30;
        public override CommandType CommandType { get; set; } = CommandType.Text;
        public override bool DesignTimeVisible { get; set; }
        public override UpdateRowSource UpdatedRowSource { get; set; }
        public new SqlConnection Connection { get { return _connessione; } set { _connessione = value; } }
        public new SqlTransaction Transaction { get; set; }
        public new SqlParameterCollection Parameters { get { return _parametri; } }
        protected override DbConnection DbConnection { get { return _connessione; } set { _connessione = (SqlConnection)value; } }
        protected override DbParameterCollection DbParameterCollection { get { return _parametri; } }
        protected override DbTransaction DbTransaction { get { return Transaction; } set { Transaction = (SqlTransaction)value; } }

        /// <summary>
        /// Cancel does nothing in this stub, while SqlClient tries to stop the command that is
        /// running.
        /// </summary>
        public override void Cancel() { }
        /// <summary>
        /// Prepare does nothing here, unlike SqlClient, which makes a prepared version of the
        /// command on the server.
        /// </summary>
        public override void Prepare() { }
        protected override DbParameter CreateDbParameter() { return new SqlParameter(); }

        /// <summary>The MariaDB command for the statement as written, or null when the whole batch was only settings.</summary>
        internal MySqlCommand Prepara()
        {
            if (_connessione == null || _connessione.Interna == null)
                throw new InvalidOperationException("La connessione non è aperta.");
            string sql = TraduttoreSql.ColonneInsert(TraduttoreSql.Traduci(CommandText, _connessione), _connessione.Interna);
            if (sql.Trim() == "") return null;
            var cmd = new MySqlCommand(sql, _connessione.Interna);
            cmd.CommandTimeout = CommandTimeout;
            if (CommandType == CommandType.StoredProcedure) cmd.CommandType = CommandType.StoredProcedure;
            // A command with no Transaction of its own joins the connection's open transaction
            // here. SqlClient instead throws InvalidOperationException when a connection with a
            // pending local transaction runs a command whose Transaction is unset.
            var tx = Transaction ?? _connessione.TransazioneAttiva;
            if (tx != null) cmd.Transaction = tx.Interna;
            bool posizionali = TraduttoreSql.HaParametriPosizionali(sql);
            foreach (DbParameter p in _parametri)
            {
                object valore = p.Value ?? DBNull.Value;
                if (posizionali) valore = TraduttoreSql.ValoreParametro(sql, cmd.Parameters.Count, valore, _connessione.Interna);
                var mp = new MySqlParameter { Value = valore };
                if (!posizionali) mp.ParameterName = p.ParameterName.StartsWith("@") ? p.ParameterName : "@" + p.ParameterName;
                cmd.Parameters.Add(mp);
            }
            return cmd;
        }

        public override int ExecuteNonQuery()
        {
            using (var cmd = Prepara()) return cmd == null ? -1 : cmd.ExecuteNonQuery();
        }

        public override object ExecuteScalar()
        {
            using (var cmd = Prepara())
            {
                if (cmd == null) return null;
                using (var r = new SqlDataReader(cmd.ExecuteReader(), cmd))
                    return r.Read() ? r.GetValue(0) : null;
            }
        }

        public new SqlDataReader ExecuteReader() { return ExecuteReader(CommandBehavior.Default); }
        public new SqlDataReader ExecuteReader(CommandBehavior behavior)
        {
            var cmd = Prepara();
            // A batch made only of settings throws here, while SqlClient returns a reader that has
            // no result set.
            if (cmd == null) throw new InvalidOperationException("Nessuna istruzione da eseguire.");
            return new SqlDataReader(cmd.ExecuteReader(behavior), cmd);
        }
        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior) { return ExecuteReader(behavior); }
    }

    /// <summary>MariaDB's reader with SQL Server's types: a BIGINT that fits (COUNT, COUNT_BIG aside) is an int.</summary>
    public class SqlDataReader : DbDataReader
    {
        private readonly MySqlDataReader _interno;
        private readonly MySqlCommand _comando;

        protected internal SqlDataReader(MySqlDataReader interno, MySqlCommand comando) { _interno = interno; _comando = comando; }

        private static object Converti(object valore)
        {
            // Any long or ulong within int range becomes int, so a value from a bigint column
            // reads as int here, unlike SqlClient, which gives long for bigint.
            if (valore is long l && l >= int.MinValue && l <= int.MaxValue) return (int)l;
            if (valore is ulong u && u <= int.MaxValue) return (int)u;
            if (valore is sbyte sb) return (byte)sb;
            return valore;
        }

        public override object GetValue(int ordinal) { return Converti(_interno.GetValue(ordinal)); }
        public override int GetValues(object[] values)
        {
            int n = Math.Min(values.Length, FieldCount);
            for (int i = 0; i < n; i++) values[i] = GetValue(i);
            return n;
        }
        public override Type GetFieldType(int ordinal)
        {
            Type t = _interno.GetFieldType(ordinal);
            return t == typeof(long) || t == typeof(ulong) ? typeof(int) : t == typeof(sbyte) ? typeof(byte) : t;
        }
        public override object this[int ordinal] { get { return GetValue(ordinal); } }
        public override object this[string name] { get { return GetValue(GetOrdinal(name)); } }
        public override int FieldCount { get { return _interno.FieldCount; } }
        public override bool HasRows { get { return _interno.HasRows; } }
        public override bool IsClosed { get { return _interno.IsClosed; } }
        public override int RecordsAffected { get { return _interno.RecordsAffected; } }
        public override int Depth { get { return 0; } }
        public override bool Read() { return _interno.Read(); }
        public override bool NextResult() { return _interno.NextResult(); }
        public override string GetName(int ordinal) { return _interno.GetName(ordinal); }
        public override int GetOrdinal(string name) { return _interno.GetOrdinal(name); }
        public override string GetDataTypeName(int ordinal) { return _interno.GetDataTypeName(ordinal); }
        public override bool IsDBNull(int ordinal) { return _interno.IsDBNull(ordinal); }
        /// <summary>
        /// These typed getters convert the value with Convert, so GetInt32 on a decimal or text
        /// column can succeed here, where SqlClient throws InvalidCastException unless the column
        /// already holds that type.
        /// </summary>
        public override bool GetBoolean(int ordinal) { return Convert.ToBoolean(GetValue(ordinal)); }
        public override byte GetByte(int ordinal) { return Convert.ToByte(GetValue(ordinal)); }
        public override char GetChar(int ordinal) { return Convert.ToChar(GetValue(ordinal)); }
        public override DateTime GetDateTime(int ordinal) { return Convert.ToDateTime(GetValue(ordinal)); }
        public override decimal GetDecimal(int ordinal) { return Convert.ToDecimal(GetValue(ordinal)); }
        public override double GetDouble(int ordinal) { return Convert.ToDouble(GetValue(ordinal)); }
        public override float GetFloat(int ordinal) { return Convert.ToSingle(GetValue(ordinal)); }
        public override Guid GetGuid(int ordinal) { object v = GetValue(ordinal); return v is Guid g ? g : new Guid(v.ToString()); }
        public override short GetInt16(int ordinal) { return Convert.ToInt16(GetValue(ordinal)); }
        public override int GetInt32(int ordinal) { return Convert.ToInt32(GetValue(ordinal)); }
        public override long GetInt64(int ordinal) { return Convert.ToInt64(GetValue(ordinal)); }
        public override string GetString(int ordinal) { return Convert.ToString(GetValue(ordinal)); }
        public override long GetBytes(int ordinal, long dataOffset, byte[] buffer, int bufferOffset, int length) { return _interno.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length); }
        public override long GetChars(int ordinal, long dataOffset, char[] buffer, int bufferOffset, int length) { return _interno.GetChars(ordinal, dataOffset, buffer, bufferOffset, length); }
        public override IEnumerator GetEnumerator() { return new DbEnumerator(this); }
        public override DataTable GetSchemaTable() { return _interno.GetSchemaTable(); }
        public override void Close() { _interno.Close(); _comando.Dispose(); }
        protected override void Dispose(bool disposing) { if (disposing) Close(); base.Dispose(disposing); }
    }

    public class SqlDataAdapter : DbDataAdapter
    {
        public SqlDataAdapter(SqlCommand selectCommand) { SelectCommand = selectCommand; }
        public new SqlCommand SelectCommand { get { return (SqlCommand)base.SelectCommand; } set { base.SelectCommand = value; } }
    }
}
