/*
 * Holds one stored folder path, which starts as an empty string rather than null until assigned.
 */
namespace CreaHeader_Light.Models
{
    public class RegistryFileSystemModel
    {
        public string PathPratiche
        {
            get => _pathParatiche;
            set { _pathParatiche = value; }
        }
        private string _pathParatiche = string.Empty;
    }
}
