using System;
using System.IO;
using System.Text;
using UglyToad.PdfPig;
using UglyToad.PdfPig.Content;

namespace WKSystem.WKAdapters
{
    /// <summary>The text of a plain file, of a PDF (through PdfPig) and of a web archive (.mht, a MIME message).</summary>
    public class WKFileAdapter
    {
        public WKAdapterProperties Properties { get; } = new WKAdapterProperties();

        /// <summary>The text of the file Properties name, in the encoding its byte order mark gives, else the system's.</summary>
        public string GetRawText()
        {
            using (StreamReader reader = new StreamReader(Properties.FullName, Encoding.Default, true))
                return reader.ReadToEnd();
        }

        /// <summary>The words of each page of the PDF, page after page.</summary>
        public string GetRawTextFromPDF(string path)
        {
            StringBuilder sb = new StringBuilder();
            using (PdfDocument documento = PdfDocument.Open(path))
            {
                foreach (Page pagina in documento.GetPages())
                {
                    foreach (Word parola in pagina.GetWords())
                        sb.Append(parola.Text).Append(' ');
                    sb.AppendLine();
                }
            }
            return sb.ToString();
        }

        /// <summary>The text of the archive's page: its plain part, else its HTML part without the markup.</summary>
        public string GetRawTextFromMHT(string path)
        {
            MsgReader.Mime.Message archivio = MsgReader.Mime.Message.Load(new FileInfo(path));
            if (archivio.TextBody != null)
                return archivio.TextBody.GetBodyAsText();
            if (archivio.HtmlBody != null)
                return WKAdapterProperties.TestoDaHtml(archivio.HtmlBody.GetBodyAsText());
            return "";
        }
    }
}
