using System.Collections.Generic;

namespace WKSystem.WKServicesLibrary
{
    /// <summary>
    /// What the search engine asks of the installation it indexes: each studio's settings (WKSearchConfig),
    /// the index folder to search and a document's own description. The host names its implementation in
    /// BusinessPortalConfig.xml (CustomRetrieveSearchEngineString, "Assembly;Namespace.Type").
    /// </summary>
    public interface IWKGetInfoIndice
    {
        List<WKSearchConfig> getAllWKConfig();
        WKSearchConfig getWKConfig(string idStudio);
        string GetPathIndice();
        bool ExtendSearchInGestDoc();
        WKCustomInfo GetDescrizioneDOC(string guidDoc, string idStudio);
    }

    /// <summary>One studio: its GUID, its index folder, the root of its documents and the database of its change queue (FileToIndex).</summary>
    public class WKSearchConfig
    {
        public string GUID { get; set; } = "";
        public string CartellaIndice { get; set; } = "";
        public string Path { get; set; } = "";
        public bool m_Saas { get; set; }
        public string DBServerOIS { get; set; } = "";
        public string DBDatabaseOIS { get; set; } = "";
        public string WSIDOIS { get; set; } = "";
        public string PWDOIS { get; set; } = "";
    }

    /// <summary>A document's description and what it belongs to: Tag "Pratica" or "ArchivioStorico", with that one's ID.</summary>
    public class WKCustomInfo
    {
        public string Descrizione { get; set; } = "";
        public string Tag { get; set; } = "";
        public int ID { get; set; }
    }
}
