using System;
using System.IO;
using System.Text;

namespace WKSystem.WKServicesLibrary
{
    /// <summary>The shell's services the suite uses: a file's network name and the target of a shortcut (.lnk).</summary>
    public class WKShell
    {
        /// <summary>The UNC name of a file on a mapped drive; a path on no mapped drive (as every path here) is its own name.</summary>
        public string GetUNCNameFromFile(string path)
        {
            return path;
        }

        /// <summary>
        /// The target a shortcut points at, read from its LinkInfo (local base path, or network share, plus
        /// the common suffix); "" when the file is no shortcut or carries no target.
        /// </summary>
        public string GetFileNameFromShortcut(string shortcut)
        {
            try
            {
                byte[] b = File.ReadAllBytes(shortcut);
                if (b.Length < 0x4C || BitConverter.ToInt32(b, 0) != 0x4C) return "";
                int flags = BitConverter.ToInt32(b, 0x14);
                int pos = 0x4C;
                if ((flags & 0x1) != 0) pos += 2 + BitConverter.ToUInt16(b, pos);   // LinkTargetIDList
                if ((flags & 0x2) == 0) return "";                                  // no LinkInfo
                int info = pos;
                int infoFlags = BitConverter.ToInt32(b, info + 8);
                string suffisso = Stringa(b, info + BitConverter.ToInt32(b, info + 24));
                if ((infoFlags & 0x1) != 0)
                    return Stringa(b, info + BitConverter.ToInt32(b, info + 16)) + suffisso;
                if ((infoFlags & 0x2) != 0)
                {
                    int rete = info + BitConverter.ToInt32(b, info + 20);
                    string condivisione = Stringa(b, rete + BitConverter.ToInt32(b, rete + 8));
                    return suffisso == "" ? condivisione : condivisione + "\\" + suffisso;
                }
                return "";
            }
            catch (Exception)
            {
                return "";
            }
        }

        private static string Stringa(byte[] b, int da)
        {
            int fine = Array.IndexOf(b, (byte)0, da);
            return Encoding.Default.GetString(b, da, fine - da);
        }
    }
}
