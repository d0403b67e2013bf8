/*
 * STAND-IN for the COM library Shell32 (Shell, Folder, FolderItem): a folder of the file system and the
 * details of its files, as the suite reads them (GetDetailsOf column 2, the file's type description).
 */
using System.IO;

namespace Shell32
{
    public class Shell
    {
        /// <summary>The folder at path; null when there is none.</summary>
        public Folder NameSpace(object path)
        {
            string cartella = path as string;
            return cartella != null && Directory.Exists(cartella) ? new Folder(cartella) : null;
        }
    }

    public class Folder
    {
        private readonly string _percorso;

        internal Folder(string percorso) { _percorso = percorso; }

        /// <summary>The item called name in this folder; null when there is none.</summary>
        public FolderItem ParseName(string name)
        {
            string file = Path.Combine(_percorso, name);
            return File.Exists(file) ? new FolderItem(file) : null;
        }

        /// <summary>Column 2 of the folder's details view: the type of the file ("File PDF"); "" for the other columns.</summary>
        public string GetDetailsOf(object item, int column)
        {
            FolderItem elemento = item as FolderItem;
            if (elemento == null || column != 2) return "";
            string estensione = Path.GetExtension(elemento.Path).TrimStart('.').ToUpperInvariant();
            return estensione == "" ? "File" : "File " + estensione;
        }
    }

    public class FolderItem
    {
        internal FolderItem(string path) { Path = path; }

        public string Path { get; private set; }
    }
}
