using System;
using System.Collections.Generic;
using System.IO;
using System.Text;

namespace WKSearch.Tests
{
    /// <summary>The shortcut file both WKSearch's and 001's tests write (this file is linked into CreaHeaderLight.Tests).</summary>
    internal static class Collegamento
    {
        /// <summary>A shell link (MS-SHLLINK) whose LinkInfo holds the target as local base path.</summary>
        public static void Scrivi(string file, string destinazione)
        {
            byte[] basePath = Encoding.Default.GetBytes(destinazione + "\0");
            var volumeId = new byte[] { 0x11, 0, 0, 0, 3, 0, 0, 0, 0, 0, 0, 0, 0x10, 0, 0, 0, 0 };
            int linkInfoSize = 0x1C + volumeId.Length + basePath.Length + 1;
            var b = new List<byte>();
            b.AddRange(BitConverter.GetBytes(0x4C));
            b.AddRange(new Guid("00021401-0000-0000-C000-000000000046").ToByteArray());
            b.AddRange(BitConverter.GetBytes(0x2 | 0x80)); // HasLinkInfo, IsUnicode
            b.AddRange(new byte[0x4C - 0x18]);
            foreach (int v in new[] { linkInfoSize, 0x1C, 1, 0x1C, 0x1C + volumeId.Length, 0, linkInfoSize - 1 })
                b.AddRange(BitConverter.GetBytes(v));
            b.AddRange(volumeId);
            b.AddRange(basePath);
            b.Add(0); // CommonPathSuffix
            b.AddRange(new byte[4]); // TerminalBlock
            File.WriteAllBytes(file, b.ToArray());
        }
    }
}
