using System;
using System.IO;
using System.Windows.Forms;
using System.Xml;

namespace WKSystem.WKServicesLibrary
{
    /// <summary>What the running application shares with its plug-ins: its main window and its BusinessPortalConfig.xml.</summary>
    public static class WKGlobalInfo
    {
        public const string NomeFileConfigurazione = "BusinessPortalConfig.xml";

        /// <summary>The explorer window the dialogs open over; null when none is set.</summary>
        public static Form ExplorerForm { get; set; }

        public static string ApplicationDescription
        {
            get
            {
                string descrizione = GetApplicationParameterValue("ApplicationDescription");
                return descrizione != "" ? descrizione : AppDomain.CurrentDomain.FriendlyName;
            }
        }

        /// <summary>/WKExplorer/&lt;name&gt;/@value of the application's BusinessPortalConfig.xml; "" when the file or the value is missing.</summary>
        public static string GetApplicationParameterValue(string name)
        {
            try
            {
                string percorso = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, NomeFileConfigurazione);
                if (!File.Exists(percorso)) return "";
                XmlDocument doc = new XmlDocument();
                doc.Load(percorso);
                XmlNode nodo = doc.SelectSingleNode("/WKExplorer/" + name + "/@value");
                return nodo != null ? nodo.Value : "";
            }
            catch (Exception ex)
            {
                WKLogService.WriteLog("WKGlobalInfo->GetApplicationParameterValue", name + ": " + ex.Message);
                return "";
            }
        }
    }
}
