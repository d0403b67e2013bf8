using CreaHeader_Light.Extensions;
using System.Collections.Generic;
using SqlServerStandIn;
using System.IO;
using System.Linq;
using System.Xml.Serialization;

namespace CreaHeader_Light.Tools
{
    public class BaseManager
    {
        #region Protected methods

        protected const int timeoutInSeconds = 3600; // se il server SQL e' occupato, per vari motivi, la sua esecuzione la si mette a coda, ma puo' volerci un po' di tempo, se NON e' in timeout!!!
        private string _connectionString;

        public BaseManager()
        {
        }

        /// <summary>
        /// Imposta (sovrascrive) la connection string a quella che gli passi come argomento.
        /// </summary>
        /// <param name="connetionString">La string di connessione che verrà usata DA OGGI in poi.</param>
        protected void SetConnectionString(string connetionString)
        {
            _connectionString = connetionString;
        }

        /// <summary>
        /// ExecuteNonQuery eseguo transact SQL statement (cioè insert, update, delete) agendo su "connection"
        /// </summary>
        /// <param name="connection">Connessione al database sul quale applicare la query quando arriverete lì.</param>
        /// <param name="command">The transact-sql che si vuole eseguire.</param>
        /// <param name="parameters">I parametri della query SQL.</param>
        /// <returns>This statement returns the number of rows affected.</returns>
        protected int ExecuteNonQuery(SqlConnection connection, string command, Dictionary<string, object> parameters = null)
        {
            int result;
            using (SqlCommand cmd = new SqlCommand(command, connection))
            {
                cmd.CommandTimeout = BaseManager.timeoutInSeconds;
                foreach (var pair in parameters ?? Enumerable.Empty<KeyValuePair<string, object>>())
                {
                    cmd.Parameters.AddWithValue(pair.Key, pair.Value);
                }

                result = cmd.ExecuteNonQuery();
            }

            return result;
        }

        
        /// <summary>
        /// ExecuteNonQuery eseguo transact SQL statement (cioè insert, update, delete) apre un connessione sul db
        /// </summary>
        /// <param name="command">The transact-sql.</param>
        /// <param name="parameters">I parametri della query SQL.</param>
        /// <returns>This statement returns the number of rows affected.</returns>
        protected int ExecuteNonQuery(string command, Dictionary<string, object> parameters = null)
        {
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                int result;
                using (SqlCommand cmd = new SqlCommand(command, connection))
                {
                    cmd.CommandTimeout = BaseManager.timeoutInSeconds;
                    foreach (var pair in parameters ?? Enumerable.Empty<KeyValuePair<string, object>>())
                    {
                        cmd.Parameters.AddWithValue(pair.Key, pair.Value);
                    }

                    result = cmd.ExecuteNonQuery();
                }
                return result;
            }
        }

        /// <summary>
        /// ExecuteScalar, ritorna 1 singolo valore e prende il primo valore ritornato
        /// </summary>
        /// <typeparam name="T">Tipo del valore</typeparam>
        /// <param name="command">comando SQL</param>
        /// <param name="parameters">I parametri della query SQL.</param>
        /// <returns></returns>
        protected T ExecuteScalar<T>(string command, Dictionary<string, object> parameters = null)
        {
            T result;

            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                using (SqlCommand cmd = new SqlCommand(command, connection))
                {
                    cmd.CommandTimeout = BaseManager.timeoutInSeconds;
                    foreach (var pair in parameters ?? Enumerable.Empty<KeyValuePair<string, object>>())
                    {
                        cmd.Parameters.AddWithValue(pair.Key, pair.Value);
                    }

                    var res = cmd.ExecuteScalar();
                    result = res == null || res == System.DBNull.Value ? default : (T)res;
                }
            }

            return result;
        }


        /// <summary>
        /// ExecuteScalar, ritorna 1 singolo valore e prende il primo valore ritornato
        /// </summary>
        /// <typeparam name="T">Tipo del valore</typeparam>
        /// <param name="connection">il database da usare</param>
        /// <param name="command">comando SQL</param>
        /// <param name="parameters">I parametri della query SQL.</param>
        /// <returns></returns>
        protected T ExecuteScalar<T>(SqlConnection connection, string command, Dictionary<string, object> parameters = null)
        {
            T result;
            using (SqlCommand cmd = new SqlCommand(command, connection))
            {
                cmd.CommandTimeout = BaseManager.timeoutInSeconds;
                foreach (var pair in parameters ?? Enumerable.Empty<KeyValuePair<string, object>>())
                {
                    cmd.Parameters.AddWithValue(pair.Key, pair.Value);
                }

                var res = cmd.ExecuteScalar();
                result = res == null || res == System.DBNull.Value ? default : (T)res;
            }

            return result;
        }

        /// <summary>
        /// ExecuteReader, ritorna tutte righe e le mappa in <typeparamref name="T"/>
        /// </summary>
        /// <typeparam name="T">tipo del valore ritornato. Si occupa di mappare automaticamente</typeparam>
        /// <param name="connection">il database da usare</param>
        /// <param name="command">comando SQL</param>
        /// <param name="parameters">The command parameters.</param>
        /// <param name="parameters">I parametri della query SQL.</param>
        /// <returns></returns>
        protected IEnumerable<T> ExecuteReader<T>(SqlConnection connection, string command, Dictionary<string, object> parameters = null)
        {
            var result = new List<T>();
            using (SqlCommand cmd = new SqlCommand(command, connection))
            {
                cmd.CommandTimeout = BaseManager.timeoutInSeconds;
                foreach (var pair in parameters ?? Enumerable.Empty<KeyValuePair<string, object>>())
                {
                    cmd.Parameters.AddWithValue(pair.Key, pair.Value);
                }

                using (SqlDataReader reader = cmd.ExecuteReader())
                {
                    while (reader.Read())
                    {
                        var entity = reader.MapToObject<T>();
                        result.Add(entity);
                    }
                }
            }

            return result;
        }


        /// <summary>
        /// ExecuteReader, ritorna tutte righe e le mappa in <typeparamref name="T"/>
        /// </summary>
        /// <typeparam name="T">tipo del valore ritornato. Si occupa di mappare automaticamente</typeparam>
        /// <param name="command">comando SQL</param>
        /// <param name="parameters">The command parameters.</param>
        /// <param name="parameters">I parametri della query SQL.</param>
        /// <returns></returns>
        protected IEnumerable<T> ExecuteReader<T>(string command, Dictionary<string, object> parameters = null)
        {
            using (var connection = new SqlConnection(this._connectionString))
            {
                connection.Open();
                var result = new List<T>();
                using (SqlCommand cmd = new SqlCommand(command, connection))
                {
                    cmd.CommandTimeout = BaseManager.timeoutInSeconds;
                    foreach (var pair in parameters ?? Enumerable.Empty<KeyValuePair<string, object>>())
                    {
                        cmd.Parameters.AddWithValue(pair.Key, pair.Value);
                    }

                    using (SqlDataReader reader = cmd.ExecuteReader())
                    {
                        while (reader.Read())
                        {
                            var entity = reader.MapToObject<T>();
                            result.Add(entity);
                        }
                    }
                }

                return result;
            }

        }

        /// <summary>
        /// Ritorna la connection string in base ai parametri passati in input.
        /// </summary>
        /// <param name="server">Nome del server.</param>
        /// <param name="database">Nome del database.</param>
        /// <param name="username">UTENTE di windows (se credenziali da utente autenticato a sql) oppure UTENTE di sql. Se null o empty verra' considerato il caso "utente" di windows con accesso gia' approvato da impostare sql_server a TRUE e Intergration a false.</param>
        /// <param name="password">PASSWORD dell'utente sql server (Windows o Database)</param>
        /// <returns></returns>
        protected string GetConnectionString(string server, string database, string username = null, string password = null)
        {
            //  Utile per esempio per: https://www.connectionstrings.com/sql-server/
            if (string.IsNullOrEmpty(username) == true)
            {
                return string.Format("Server={0}; Database={1}; Trusted_Connection = True", server, database);
            }
            else
            {
                return string.Format("Data Source=tcp:{0},1433;Initial Catalog={1};Integrated Security=false;User ID={2};Password={3};Encrypt=true;TrustServerCertificate=true;", server, database, username, password);
            }
        }

        protected void SerializeXml<T>(T objectToSerialize, string path)
            where T : class
        {
            using (var stream = new FileStream(path, FileMode.Create))
            {
                var serializer = new XmlSerializer(typeof(T));
                serializer.Serialize(stream, objectToSerialize);
            }
        }

        protected void DropColumn(string table, string column)
        {
            var query = "ALTER TABLE " + table + " DROP COLUMN IF EXISTS " + column + ";";
            this.ExecuteNonQuery(query);
        }

        #endregion
    }
}
