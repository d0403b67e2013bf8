using System;
using System.IO;
using System.Text;
using DocumentFormat.OpenXml.Packaging;
using DocumentFormat.OpenXml.Wordprocessing;

namespace WKSystem.WKAdapters
{
    /// <summary>
    /// The text of a Word document: an Office Open XML one (.docx, or a .doc/.oad saved so) through the
    /// Open XML SDK. A document that is RTF under a Word name is handed on as RTF by ConvertToRTF; the
    /// binary Word format (Word itself) can't be read here.
    /// </summary>
    public class WKDocAdapter : IDisposable
    {
        public WKAdapterProperties Properties { get; } = new WKAdapterProperties();

        /// <summary>The paragraphs of the document, one a line; "" when it is no Open XML document.</summary>
        public string GetRawText()
        {
            if (!Inizia(Properties.FullName, "PK")) return "";
            StringBuilder sb = new StringBuilder();
            using (WordprocessingDocument documento = WordprocessingDocument.Open(Properties.FullName, false))
            {
                Body corpo = documento.MainDocumentPart.Document.Body;
                foreach (Paragraph paragrafo in corpo.Descendants<Paragraph>())
                    sb.AppendLine(paragrafo.InnerText);
            }
            return sb.ToString();
        }

        /// <summary>Writes the document beside itself as name.rtf when it is RTF inside; false otherwise.</summary>
        public bool ConvertToRTF()
        {
            if (!Inizia(Properties.FullName, "{\\rtf")) return false;
            string destinazione = Path.Combine(Properties.Path, Properties.Name.ToLower().Replace(".doc", ".rtf"));
            File.Copy(Properties.FullName, destinazione, true);
            return true;
        }

        private static bool Inizia(string file, string firma)
        {
            byte[] testa = new byte[firma.Length];
            using (FileStream fs = File.OpenRead(file))
                if (fs.Read(testa, 0, testa.Length) < testa.Length) return false;
            return Encoding.ASCII.GetString(testa) == firma;
        }

        public void Dispose()
        {
        }
    }
}
