/*
 * Extracts text from a PDF by running a converter program that ships as an embedded resource. The
 * program is written next to the application on first use, and Dispose removes it again. A single
 * shared instance is reached through Instance. getContent checks the input file's size, makes sure
 * the converter exists, runs it hidden with the source and a temporary text destination, waits for
 * it, then reads and deletes the text file. Failures are reported through ErrorMessage rather than
 * thrown.
 */
using System;
using System.IO;
using System.Diagnostics;
using System.Windows.Forms;

namespace WKSystem.WKSearch
{
    public class WKPDFReader : IDisposable
    {
        /// <summary>
        /// Created lazily by Instance and never reset, so the same object, and whatever PathPDF it
        /// has cached, serves every later call.
        /// </summary>
        private static WKPDFReader _instance = null;
        /// <summary>
        /// Holds the path of the converter executable, not of a PDF. It stays null until a
        /// getContent call passes the size check and writes or finds the executable.
        /// </summary>
        public string PathPDF { get; set; }
        public string ErrorMessage { get; set; }
        private WKPDFReader()
        {
        }
        public static WKPDFReader Instance
        {
            get
            {
                if (_instance == null)
                {
                    _instance = new WKPDFReader();
                }
                return _instance;
            }
        }
        /// <summary>
        /// Returns "" when the file is missing or larger than 2024 bytes, and the extracted text on
        /// success. When any step throws, it returns the input path itself and keeps the message in
        /// ErrorMessage. For example, a 3000-byte file yields "" without starting the converter.
        /// </summary>
        public string getContent(string pathpdf)
        {
            string strContent;
            try
            {

                // Se il pdf supera i 2024 byte non effettua l'elaborazione
                if (File.Exists(@pathpdf))
                {
                    FileInfo tmpFile= new FileInfo(@pathpdf);
                    if (tmpFile.Length > 2024)
                    {
                        return "";
                    }
                }
                else
                    return "";


                #region Creazione Eseguibile
                
                if (PathPDF == null)
                {
                    string estres = Path.Combine(Application.StartupPath, "p2tagentNew.exe");
                    // An existing file is reused as it is. The resource bytes are written only
                    // when the file is missing, and CreateNew makes that write throw if the file
                    // already exists by then.
                    if (!File.Exists(estres))
                    {
                        using (var fs = new FileStream(estres, FileMode.CreateNew, FileAccess.Write))
                        {
                            byte[] tmp =  WKSytem.WKSearch.Properties.Resources.p2tagentNew;
                            fs.Write(tmp, 0, tmp.Length);
                        }
                    }
                    PathPDF = estres;
                }
                #endregion 
                FileInfo tmp2 = new FileInfo(pathpdf);
                // The text lands in the temp folder under the PDF's file name plus ".txt", so
                // "a.pdf" becomes "a.pdf.txt". Two PDFs with the same name in different folders
                // share this path.
                string FilePath = Path.Combine(Path.GetTempPath(), tmp2.Name + ".txt");


                string process_params =
                    " --src=\"" +
                    pathpdf +
                    "\" --dest=\"" +
                     FilePath +
                    "";


                ProcessStartInfo p =
                    new ProcessStartInfo(PathPDF, process_params);
                p.WindowStyle = ProcessWindowStyle.Hidden;
                p.UseShellExecute = false;
                p.CreateNoWindow = true;
                p.RedirectStandardOutput = true;
                Process process = Process.Start(p);
                // Redirected standard output is drained asynchronously so the converter cannot
                // stall on a full output pipe.
                process.BeginOutputReadLine();

                // Waits up to 300000 ms (five minutes). The code then reads whatever text file
                // exists; if there is none, ReadAllText throws into the catch below.
                process.WaitForExit(1000 * 300);
                process.Close();
                strContent = File.ReadAllText(FilePath);
                File.Delete(FilePath);
                return strContent;
            }
            catch (Exception exc)
            {
                ErrorMessage = exc.Message;
                return pathpdf;
            }
        }
        void p_OutputDataReceived(object sender, DataReceivedEventArgs e)
        {

        }

        /// <summary>
        /// Deletes the converter that getContent recorded in PathPDF, if any.
        /// </summary>
        public void Dispose()
        {
            if (!string.IsNullOrEmpty(PathPDF))
            {
              File.Delete(PathPDF);
            }
        }
    }
}
