using System;
using System.Data;
using System.Data.Common;

namespace WKSystem.WKData
{
    /// <summary>
    /// The rows of a query, read whole when it is opened and positioned on the first row. eof() says
    /// whether no row is left; a second eof() on the same row first moves to the next one, so a loop
    /// of eof() alone and one of eof() ... Next() both see every row once.
    /// </summary>
    public class WKDR : IDisposable
    {
        private readonly DataTable _righe = new DataTable();
        private DataTableReader _reader;
        private bool _haRiga;
        private bool _avanzaAlProssimoEof;

        internal WKDR(DbDataReader reader)
        {
            for (int i = 0; i < reader.FieldCount; i++)
            {
                string nome = reader.GetName(i);
                while (_righe.Columns.Contains(nome)) nome += "_";
                _righe.Columns.Add(nome, reader.GetFieldType(i));
            }
            object[] valori = new object[reader.FieldCount];
            while (reader.Read())
            {
                reader.GetValues(valori);
                _righe.Rows.Add(valori);
            }
            _reader = _righe.CreateDataReader();
            _haRiga = _reader.Read();
        }

        /// <summary>The reader on the current row.</summary>
        public DbDataReader DR { get { return _reader; } }

        public int Count() { return _righe.Rows.Count; }

        public bool eof()
        {
            if (_avanzaAlProssimoEof && _haRiga) _haRiga = _reader.Read();
            _avanzaAlProssimoEof = true;
            return !_haRiga;
        }

        public bool Next()
        {
            if (_haRiga) _haRiga = _reader.Read();
            _avanzaAlProssimoEof = false;
            return _haRiga;
        }

        /// <summary>The current row's value as read; a NULL is 0 in a numeric column and "" in any other.</summary>
        public object Field(string name)
        {
            if (!_haRiga) throw new InvalidOperationException("Nessuna riga corrente.");
            int i = _reader.GetOrdinal(name);
            if (!_reader.IsDBNull(i)) return _reader.GetValue(i);
            Type tipo = _reader.GetFieldType(i);
            if (tipo.IsPrimitive || tipo == typeof(decimal)) return Convert.ChangeType(0, tipo);
            return "";
        }

        public void Close()
        {
            if (_reader != null) { _reader.Close(); _reader = null; }
            _haRiga = false;
        }

        public void Dispose() { Close(); _righe.Dispose(); }
    }
}
