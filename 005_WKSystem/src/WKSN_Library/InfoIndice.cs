using System;
using System.Collections.Generic;
using System.IO;
using SqlServerStandIn;
using WKSystem.WKData;
using WKSystem.WKServicesLibrary;

namespace WKSN_Library
{
    /// <summary>
    /// The installation's studio for the search engine (loaded as "WKSN_Base;WKSN_Library.InfoIndice"):
    /// its GUID (IDStudio), its index (LocPathMain\Dati\Indice), its documents' root (PathPratiche) and the
    /// database of its change queue (Notaro98\SQL), all from the registry; a document's description from gdoDocumentHeader.
    /// </summary>
    public class InfoIndice : IWKGetInfoIndice
    {
        private const string ChiaveSQL = WKRegistry.HLM_RegBaseN98 + "\\SQL";

        public List<WKSearchConfig> getAllWKConfig()
        {
            WKSearchConfig config = new WKSearchConfig();
            config.GUID = WKRegistry.GetKeyValue(WKRegistry.HLM_RegBaseN98, "IDStudio");
            config.CartellaIndice = Path.Combine(Path.Combine(WKSN_Reg.sn_LocPathMain, "Dati"), "Indice");
            config.Path = WKRegistry.GetKeyValue(WKRegistry.HLM_RegBaseN98, "PathPratiche");
            config.m_Saas = false;
            config.DBServerOIS = WKRegistry.GetKeyValue(ChiaveSQL, "SERVER");
            config.DBDatabaseOIS = WKRegistry.GetKeyValue(ChiaveSQL, "DATABASE");
            config.WSIDOIS = WKRegistry.GetKeyValue(ChiaveSQL, "WSID");
            config.PWDOIS = WKRegistry.GetKeyValue(ChiaveSQL, "PWD");
            return new List<WKSearchConfig> { config };
        }

        /// <summary>The studio with that GUID; the installation's own when the queue row names none.</summary>
        public WKSearchConfig getWKConfig(string idStudio)
        {
            List<WKSearchConfig> configurazioni = getAllWKConfig();
            return configurazioni.Find(c => string.Equals(c.GUID, idStudio, StringComparison.OrdinalIgnoreCase)) ?? configurazioni[0];
        }

        public string GetPathIndice()
        {
            return getAllWKConfig()[0].CartellaIndice;
        }

        public bool ExtendSearchInGestDoc()
        {
            string valore = WKRegistry.GetKeyValue(WKRegistry.HLM_RegBaseN98, "ExtendSearchInGestDoc");
            return valore == "1" || valore.Equals("true", StringComparison.OrdinalIgnoreCase);
        }

        /// <summary>The document's description, and the practice it belongs to (Tag "Pratica", its pra_ID) when it belongs to one.</summary>
        public WKCustomInfo GetDescrizioneDOC(string guidDoc, string idStudio)
        {
            WKCustomInfo info = new WKCustomInfo { Tag = "Non Definito" };
            using (WKConnection cnn = new WKConnection(eWKProduct.SuiteNotaro))
            {
                cnn.Connect();
                using (OleDbCommand cmd = new OleDbCommand("SELECT d.doc_Description, p.pra_ID FROM gdoDocumentHeader d " +
                    "LEFT JOIN prPratiche p ON p.oasreGUID = d.doc_InstanceGUID WHERE d.oasreGUID = ?", cnn.OleDbConnection))
                {
                    cmd.Parameters.AddWithValue("?", guidDoc);
                    using (OleDbDataReader dr = cmd.ExecuteReader())
                    {
                        if (dr.Read())
                        {
                            info.Descrizione = dr.IsDBNull(0) ? "" : dr.GetString(0);
                            if (!dr.IsDBNull(1))
                            {
                                info.Tag = "Pratica";
                                info.ID = dr.GetInt32(1);
                            }
                        }
                    }
                }
            }
            return info;
        }
    }
}
