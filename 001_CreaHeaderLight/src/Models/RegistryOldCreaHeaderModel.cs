/*
 * Holds one stored main path, which starts as an empty string rather than null until assigned.
 */
using CreaHeader_Light.Models;

namespace CreaHeader_Light.Models
{
    public class RegistryOldCreaHeaderModel
    {
        public string PathMain
        {
            get => _pathMain;
            set { _pathMain = value; }
        }
        private string _pathMain = string.Empty;
    }
}
