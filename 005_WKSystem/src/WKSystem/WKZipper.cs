using System;
using Ionic.Zip;
using WKSystem.WKServicesLibrary;

namespace WKSystem
{
    /// <summary>Zip archives of single files (the e-invoice attachments), over DotNetZip.</summary>
    public class WKZipper
    {
        /// <summary>Writes zipPath holding file, without its folders; false (and a log line) when it can't.</summary>
        public bool Zip(string zipPath, string file)
        {
            try
            {
                using (ZipFile zip = new ZipFile())
                {
                    zip.AddFile(file, "");
                    zip.Save(zipPath);
                }
                return true;
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("WKZipper->Zip", zipPath + ": " + ex.Message);
                return false;
            }
        }

        /// <summary>Extracts every entry of zipPath into folder, overwriting; false (and a log line) when it can't.</summary>
        public bool UnZip(string zipPath, string folder)
        {
            try
            {
                using (ZipFile zip = ZipFile.Read(zipPath))
                    zip.ExtractAll(folder, ExtractExistingFileAction.OverwriteSilently);
                return true;
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("WKZipper->UnZip", zipPath + ": " + ex.Message);
                return false;
            }
        }
    }
}
