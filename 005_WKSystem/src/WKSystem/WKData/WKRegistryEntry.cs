using System;
using System.IO;
using System.Xml;

namespace WKSystem.WKData
{
    /// <summary>The data sources an application lists in its XML file of registry entries.</summary>
    public enum enRegistryEntryTags
    {
        internalDataSource,
        IOBJ_SOURCEDB
    }

    /// <summary>A data source: the registry key that holds its settings and the settings read from it.</summary>
    public class WKRegistryEntry : WKBaseClass
    {
        public string Name { get; set; } = "";
        public enRegistryEntryTags Tag { get; set; }
        public string SubSQLKey { get; set; } = "";
        public int Provider { get; set; }
        public string Database { get; set; } = "";
        public string Server { get; set; } = "";
        public string PWD { get; set; } = "";
        public string WSID { get; set; } = "";
    }

    public class WKRegistryEntryCollection : WKBaseCollection
    {
        public WKRegistryEntry this[int index] { get { return (WKRegistryEntry)List[index]; } }

        public WKRegistryEntry GetRegistryEntry(enRegistryEntryTags tag)
        {
            foreach (WKRegistryEntry entry in List)
                if (entry.Tag == tag) return entry;
            return null;
        }

        /// <summary>Adds the &lt;entry Tag="..." Name="..." SubSQLKey="..."/&gt; elements of folder\fileName; a missing file adds none.</summary>
        public void LoadFromFileXML(string folder, string fileName)
        {
            string percorso = Path.Combine(folder, fileName);
            if (!File.Exists(percorso)) return;
            XmlDocument doc = new XmlDocument();
            doc.Load(percorso);
            foreach (XmlElement nodo in doc.GetElementsByTagName("entry"))
            {
                WKRegistryEntry entry = new WKRegistryEntry();
                entry.Tag = (enRegistryEntryTags)Enum.Parse(typeof(enRegistryEntryTags), nodo.GetAttribute("Tag"));
                entry.Name = nodo.GetAttribute("Name");
                entry.SubSQLKey = nodo.GetAttribute("SubSQLKey");
                List.Add(entry);
            }
        }
    }
}
