/*
 * Writes small sample documents, one per format the indexer reads, each embedding the caller's
 * text so a test can search for it afterwards. Every method creates or overwrites the file at the
 * given path. Docx builds its zip parts through Voce, and Pdf lays out its objects and
 * cross-reference table by hand.
 */
using System.Collections.Generic;
using System.IO;
using System.IO.Compression;
using System.Text;

namespace WKSearch.Tests
{
    /// <summary>Test documents of every type the indexer reads, each with its own words.</summary>
    internal static class Documenti
    {
        public static void Txt(string file, string testo) { File.WriteAllText(file, testo); }

        /// <summary>
        /// The text sits in a minimal RTF group with one font entry and is followed by a bold
        /// closing word, so the file also holds a word that is not in testo.
        /// </summary>
        public static void Rtf(string file, string testo) { File.WriteAllText(file, @"{\rtf1\ansi{\fonttbl{\f0 Arial;}}\f0\fs24 " + testo + @" \b fine\b0\par}"); }

        public static void Eml(string file, string oggetto, string testo)
        {
            // The headers end at the first blank line, after which the plain UTF-8 body holds
            // testo; the subject is a second string that can be searched.
            File.WriteAllText(file, "From: Studio <studio@example.it>\r\nTo: notaio@example.it\r\nSubject: " + oggetto +
                "\r\nContent-Type: text/plain; charset=utf-8\r\n\r\n" + testo + "\r\n");
        }

        public static void Mht(string file, string testo)
        {
            // A multipart/related message with boundary b1 whose single HTML part carries testo in
            // a paragraph, beside a style element with no text.
            File.WriteAllText(file, "MIME-Version: 1.0\r\nContent-Type: multipart/related; boundary=\"b1\"\r\n\r\n--b1\r\n" +
                "Content-Type: text/html; charset=utf-8\r\n\r\n<html><head><style>p{}</style></head><body><p>" + testo + "</p></body></html>\r\n--b1--\r\n");
        }

        public static void Docx(string file, string testo)
        {
            // Only three parts are written: the content types, the package relationship to the
            // main part, and the main part with testo in one run.
            using (ZipArchive zip = ZipFile.Open(file, ZipArchiveMode.Create))
            {
                Voce(zip, "[Content_Types].xml", "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Types xmlns=\"http://schemas.openxmlformats.org/package/2006/content-types\"><Default Extension=\"rels\" ContentType=\"application/vnd.openxmlformats-package.relationships+xml\"/><Default Extension=\"xml\" ContentType=\"application/xml\"/><Override PartName=\"/word/document.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.wordprocessingml.document.main+xml\"/></Types>");
                Voce(zip, "_rels/.rels", "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument\" Target=\"word/document.xml\"/></Relationships>");
                Voce(zip, "word/document.xml", "<?xml version=\"1.0\" encoding=\"UTF-8\"?><w:document xmlns:w=\"http://schemas.openxmlformats.org/wordprocessingml/2006/main\"><w:body><w:p><w:r><w:t>" + testo + "</w:t></w:r></w:p></w:body></w:document>");
            }
        }

        private static void Voce(ZipArchive zip, string nome, string testo)
        {
            // Disposing the writer closes the entry stream before the next entry is created, which
            // ZipArchive in Create mode requires.
            using (StreamWriter w = new StreamWriter(zip.CreateEntry(nome).Open())) w.Write(testo);
        }

        /// <summary>A one-page PDF that shows testo in Helvetica.</summary>
        public static void Pdf(string file, string testo)
        {
            string contenuto = "BT /F1 18 Tf 72 720 Td (" + testo + ") Tj ET";
            string[] oggetti = {
                "<< /Type /Catalog /Pages 2 0 R >>", "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Contents 4 0 R /Resources << /Font << /F1 5 0 R >> >> >>",
                "<< /Length " + contenuto.Length + " >>\nstream\n" + contenuto + "\nendstream",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>" };
            StringBuilder pdf = new StringBuilder("%PDF-1.4\n");
            List<int> posizioni = new List<int>();
            for (int i = 0; i < oggetti.Length; i++)
            {
                // Each object's offset is recorded before it is appended; because the output is
                // ASCII, character counts equal byte offsets. Object 1 starts at 9, the length of
                // the header line.
                posizioni.Add(pdf.Length);
                pdf.Append(i + 1).Append(" 0 obj\n").Append(oggetti[i]).Append("\nendobj\n");
            }
            int xref = pdf.Length;
            pdf.Append("xref\n0 ").Append(oggetti.Length + 1).Append("\n0000000000 65535 f \n");
            // Each entry is exactly 20 bytes: ten-digit offset, space, five-digit generation,
            // space, n, space, newline. Entry 0 is the free head, so /Size is 6 for five objects.
            foreach (int p in posizioni) pdf.Append(p.ToString("D10")).Append(" 00000 n \n");
            pdf.Append("trailer\n<< /Size ").Append(oggetti.Length + 1).Append(" /Root 1 0 R >>\nstartxref\n").Append(xref).Append("\n%%EOF\n");
            File.WriteAllBytes(file, Encoding.ASCII.GetBytes(pdf.ToString()));
        }
    }
}
