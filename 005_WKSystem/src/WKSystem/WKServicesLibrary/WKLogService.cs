using System;
using System.IO;

namespace WKSystem.WKServicesLibrary
{
    /// <summary>The suite's log: one dated line a call, appended; a log that can't be written is let go.</summary>
    public static class WKLogService
    {
        public const string NomeFileLog = "WKSystem.log";

        public static void WriteLog(string source, string message)
        {
            WriteLog(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, NomeFileLog), source, message, true);
        }

        public static void WriteLog(string logFile, string source, string message)
        {
            WriteLog(logFile, source, message, true);
        }

        /// <summary>logFile is a file, or a folder that gets WKSystem.log. Every call writes: forzaScrittura keeps the callers' form.</summary>
        public static void WriteLog(string logFile, string source, string message, bool forzaScrittura)
        {
            try
            {
                string percorso = Directory.Exists(logFile) ? Path.Combine(logFile, NomeFileLog) : logFile;
                string riga = string.Format("{0:dd/MM/yyyy HH:mm:ss} [{1}] {2}{3}", DateTime.Now, source, message, Environment.NewLine);
                File.AppendAllText(percorso, riga);
            }
            catch
            {
            }
        }
    }
}
