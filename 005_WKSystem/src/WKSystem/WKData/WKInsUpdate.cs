using System;
using System.Collections.Generic;
using System.Text;
using WKSystem.WKServicesLibrary;
using SqlServerStandIn;

namespace WKSystem.WKData
{
    /// <summary>
    /// Writes one row of Table through the connection, inside its open transaction if there is one:
    /// InsUpdate(0) inserts the fields set, any other id updates them in the row whose key (AddKey) is id.
    /// </summary>
    public class WKInsUpdate
    {
        private readonly WKConnection _connessione;
        private readonly List<KeyValuePair<string, object>> _campi = new List<KeyValuePair<string, object>>();
        private string _chiave;

        public WKInsUpdate(WKConnection connection) { _connessione = connection; }

        public string Table { get; set; }

        public void AddKey(string name, object value) { _chiave = name; }

        public void SetField(string name, object value)
        {
            _campi.RemoveAll(c => string.Equals(c.Key, name, StringComparison.OrdinalIgnoreCase));
            _campi.Add(new KeyValuePair<string, object>(name, value));
        }

        /// <summary>True when the row was written; a failure is logged and gives false.</summary>
        public bool InsUpdate(long id)
        {
            try
            {
                StringBuilder sql = new StringBuilder();
                if (id == 0)
                {
                    sql.Append("INSERT INTO [").Append(Table).Append("] (");
                    for (int i = 0; i < _campi.Count; i++) sql.Append(i > 0 ? ", [" : "[").Append(_campi[i].Key).Append("]");
                    sql.Append(") VALUES (");
                    for (int i = 0; i < _campi.Count; i++) sql.Append(i > 0 ? ", ?" : "?");
                    sql.Append(")");
                }
                else
                {
                    sql.Append("UPDATE [").Append(Table).Append("] SET ");
                    for (int i = 0; i < _campi.Count; i++) sql.Append(i > 0 ? ", [" : "[").Append(_campi[i].Key).Append("] = ?");
                    sql.Append(" WHERE [").Append(_chiave).Append("] = ?");
                }
                using (OleDbCommand cmd = new OleDbCommand(sql.ToString()))
                {
                    foreach (var campo in _campi) cmd.Parameters.AddWithValue("@" + campo.Key, campo.Value ?? DBNull.Value);
                    if (id != 0) cmd.Parameters.AddWithValue("@" + _chiave, id);
                    return _connessione.Execute(cmd) > 0;
                }
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("WKInsUpdate->InsUpdate", Table + ": " + ex.Message);
                return false;
            }
        }
    }
}
