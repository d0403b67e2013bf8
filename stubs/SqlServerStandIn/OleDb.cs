/*
 * STAND-IN for the OleDb provider (SQLOLEDB and Access), which Mono does not implement: the same
 * MariaDB-backed classes as the SqlClient stand-in, under OleDb's names; `?` marks positional
 * parameters.
 */
using System.Data;
using System.Data.OleDb;

namespace SqlServerStandIn
{
    public class OleDbConnection : SqlConnection
    {
        public OleDbConnection(string connectionString) : base(connectionString) { }
    }

    public class OleDbParameter : SqlParameter
    {
        public OleDbParameter() { }
        public OleDbParameter(string name, object value) : base(name, value) { }
        public OleDbParameter(string name, OleDbType dataType) { ParameterName = name; OleDbType = dataType; }
        /// <summary>
        /// OleDbType here only stores the value and, within this class, never feeds the parameter's
        /// DbType, unlike System.Data.OleDb, where setting OleDbType also changes DbType.
        /// </summary>
        public OleDbType OleDbType { get; set; }
    }

    public class OleDbParameterCollection : SqlParameterCollection
    {
        public OleDbParameter Add(OleDbParameter value) { Lista.Add(value); return value; }
        public OleDbParameter Add(string name, OleDbType dataType) { return Add(new OleDbParameter(name, dataType)); }
        public new OleDbParameter AddWithValue(string name, object value) { return Add(new OleDbParameter(name, value)); }
    }

    public class OleDbCommand : SqlCommand
    {
        public OleDbCommand(string cmdText) : this(cmdText, null) { }
        public OleDbCommand(string cmdText, SqlConnection connection) : base(cmdText, connection, new OleDbParameterCollection()) { }
        public OleDbCommand(string cmdText, SqlConnection connection, SqlTransaction transaction) : this(cmdText, connection) { Transaction = transaction; }
        public new OleDbParameterCollection Parameters { get { return (OleDbParameterCollection)base.Parameters; } }
        public new OleDbDataReader ExecuteReader() { return ExecuteReader(CommandBehavior.Default); }
        public new OleDbDataReader ExecuteReader(CommandBehavior behavior)
        {
            var cmd = Prepara();
            return new OleDbDataReader(cmd.ExecuteReader(behavior), cmd);
        }
        protected override System.Data.Common.DbDataReader ExecuteDbDataReader(CommandBehavior behavior) { return ExecuteReader(behavior); }
    }

    public class OleDbDataReader : SqlDataReader
    {
        internal OleDbDataReader(MySqlConnector.MySqlDataReader interno, MySqlConnector.MySqlCommand comando) : base(interno, comando) { }
    }

    public class OleDbDataAdapter : SqlDataAdapter
    {
        public OleDbDataAdapter(OleDbCommand selectCommand) : base(selectCommand) { }
        public OleDbDataAdapter(string selectCommandText, SqlConnection selectConnection) : base(new OleDbCommand(selectCommandText, selectConnection)) { }
    }
}
