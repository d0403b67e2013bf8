/*
 * Holds the database settings read from the registry: server, database, user and password.
 */
namespace CreaHeader_Light.Models
{
    public class RegistryDBModel
    {
        public string Server { get; set; }

        public string Database { get; set; }

        public string Username { get; set; }

        public string Password { get; set; }
    }
}
