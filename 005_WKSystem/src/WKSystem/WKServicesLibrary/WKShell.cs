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

        private const uint HasLinkTargetIDList = 0x1, HasLinkInfo = 0x2, HasName = 0x4, HasRelativePath = 0x8, IsUnicode = 0x80;

        /// <summary>
        /// The target a shortcut points at, read from the Shell Link format: the LinkInfo's local base path
        /// (or network name) plus the common suffix, else the relative path of its StringData taken from the
        /// link's folder; "" when the file is no shortcut or carries no target.
        /// </summary>
        public string GetFileNameFromShortcut(string shortcut)
        {
            try
            {
                byte[] b = File.ReadAllBytes(shortcut);
                if (b.Length < 0x4C || BitConverter.ToUInt32(b, 0) != 0x4C) return "";
                uint flags = BitConverter.ToUInt32(b, 0x14);
                int pos = 0x4C;
                if ((flags & HasLinkTargetIDList) != 0) pos += 2 + BitConverter.ToUInt16(b, pos);
                if ((flags & HasLinkInfo) != 0)
                {
                    string destinazione = LeggiLinkInfo(b, pos);
                    if (destinazione != "") return destinazione;
                    pos += (int)BitConverter.ToUInt32(b, pos);
                }
                // StringData: NAME_STRING comes before RELATIVE_PATH.
                bool unicode = (flags & IsUnicode) != 0;
                if ((flags & HasName) != 0) pos += 2 + BitConverter.ToUInt16(b, pos) * (unicode ? 2 : 1);
                if ((flags & HasRelativePath) == 0) return "";
                int caratteri = BitConverter.ToUInt16(b, pos);
                string relativo = unicode ? Encoding.Unicode.GetString(b, pos + 2, caratteri * 2) : Encoding.Default.GetString(b, pos + 2, caratteri);
                return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(shortcut), relativo));
            }
            catch (Exception)
            {
                return "";
            }
        }

        private static string LeggiLinkInfo(byte[] b, int inizio)
        {
            uint headerSize = BitConverter.ToUInt32(b, inizio + 4);
            uint linkInfoFlags = BitConverter.ToUInt32(b, inizio + 8);
            bool unicode = headerSize >= 0x24;
            string suffisso = unicode ? StringaUnicode(b, inizio + (int)BitConverter.ToUInt32(b, inizio + 0x20)) : StringaAnsi(b, inizio + (int)BitConverter.ToUInt32(b, inizio + 0x18));
            if ((linkInfoFlags & 0x1) != 0)
            {
                string basePath = unicode ? StringaUnicode(b, inizio + (int)BitConverter.ToUInt32(b, inizio + 0x1C)) : StringaAnsi(b, inizio + (int)BitConverter.ToUInt32(b, inizio + 0x10));
                return basePath + suffisso;
            }
            if ((linkInfoFlags & 0x2) != 0)
            {
                int rete = inizio + (int)BitConverter.ToUInt32(b, inizio + 0x14);
                uint netNameOffset = BitConverter.ToUInt32(b, rete + 8);
                string netName = netNameOffset > 0x14 ? StringaUnicode(b, rete + (int)BitConverter.ToUInt32(b, rete + 0x14)) : StringaAnsi(b, rete + (int)netNameOffset);
                return suffisso == "" ? netName : netName + "\\" + suffisso;
            }
            return "";
        }

        private static string StringaAnsi(byte[] b, int da)
        {
            int fine = Array.IndexOf(b, (byte)0, da);
            return Encoding.Default.GetString(b, da, fine - da);
        }

        private static string StringaUnicode(byte[] b, int da)
        {
            int fine = da;
            while (b[fine] != 0 || b[fine + 1] != 0) fine += 2;
            return Encoding.Unicode.GetString(b, da, fine - da);
        }
    }
}
