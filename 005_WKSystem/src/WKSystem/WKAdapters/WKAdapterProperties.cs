using System;
using System.Net;
using System.Text.RegularExpressions;

namespace WKSystem.WKAdapters
{
    /// <summary>The file an adapter reads: its folder (Path) and its name (Name).</summary>
    public class WKAdapterProperties : IDisposable
    {
        public string Path { get; set; } = "";
        public string Name { get; set; } = "";

        public string FullName { get { return System.IO.Path.Combine(Path, Name); } }

        public void Dispose()
        {
        }

        /// <summary>The text an HTML body shows: no scripts, styles or tags, entities decoded.</summary>
        internal static string TestoDaHtml(string html)
        {
            string testo = Regex.Replace(html ?? "", @"<(script|style|head)\b.*?</\1\s*>", " ", RegexOptions.IgnoreCase | RegexOptions.Singleline);
            testo = Regex.Replace(testo, @"<br\s*/?>|</p\s*>|</div\s*>|</tr\s*>|</li\s*>", "\n", RegexOptions.IgnoreCase);
            testo = Regex.Replace(testo, @"<[^>]*>", " ");
            testo = WebUtility.HtmlDecode(testo);
            return Regex.Replace(testo, @"[ \t\r\f\v]+", " ").Trim();
        }
    }
}
