namespace GartaLix
{
    using System.Xml.Serialization;


    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=false)]
    public class Fornitura {
        
        private FornituraIntestazione intestazioneField;
        
        private Dichiarazione_SUC_Type dichiarazioneField;
        
        private bool intestazioneFieldSpecified;
        
        private bool dichiarazioneFieldSpecified;
        
        private static System.Xml.Serialization.XmlSerializer serializer;
        
        public Fornitura() {
            this.dichiarazioneField = new Dichiarazione_SUC_Type();
            this.intestazioneField = new FornituraIntestazione();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public FornituraIntestazione Intestazione {
            get {
                return this.intestazioneField;
            }
            set {
                this.intestazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_Type Dichiarazione {
            get {
                return this.dichiarazioneField;
            }
            set {
                this.dichiarazioneField = value;
            }
        }
        
        private static System.Xml.Serialization.XmlSerializer Serializer {
            get {
                if ((serializer == null)) {
                    serializer = new System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(typeof(Fornitura));
                }
                return serializer;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IntestazioneSpecified {
            get {
                return this.intestazioneFieldSpecified;
            }
            set {
                this.intestazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DichiarazioneSpecified {
            get {
                return this.dichiarazioneFieldSpecified;
            }
            set {
                this.dichiarazioneFieldSpecified = value;
            }
        }
        
        /// <summary>
        /// Serializes current Fornitura object into an XML string
        /// </summary>
        public virtual string Serialize() {
            System.IO.StreamReader streamReader = null;
            System.IO.MemoryStream memoryStream = null;
            try {
                memoryStream = new System.IO.MemoryStream();
                System.Xml.XmlWriterSettings xmlWriterSettings = new System.Xml.XmlWriterSettings();
                xmlWriterSettings.Indent = true;
                xmlWriterSettings.IndentChars = "  ";
                System.Xml.XmlWriter xmlWriter = System.Xml.XmlWriter.Create(memoryStream, xmlWriterSettings);
                Serializer.Serialize(xmlWriter, this);
                memoryStream.Seek(0, System.IO.SeekOrigin.Begin);
                streamReader = new System.IO.StreamReader(memoryStream);
                return streamReader.ReadToEnd();
            }
            finally {
                if ((streamReader != null)) {
                    streamReader.Dispose();
                }
                if ((memoryStream != null)) {
                    memoryStream.Dispose();
                }
            }
        }
        
        /// <summary>
        /// Deserializes an XML string into a Fornitura object
        /// </summary>
        public static bool Deserialize(string input, out Fornitura obj, out System.Exception exception) {
            exception = null;
            obj = null;
            try {
                obj = Deserialize(input);
                return true;
            }
            catch (System.Exception ex) {
                exception = ex;
                return false;
            }
        }
        
        public static bool Deserialize(string input, out Fornitura obj) {
            System.Exception exception = null;
            return Deserialize(input, out obj, out exception);
        }
        
        public static Fornitura Deserialize(string input) {
            System.IO.StringReader stringReader = null;
            try {
                stringReader = new System.IO.StringReader(input);
                return ((Fornitura)(Serializer.Deserialize(System.Xml.XmlReader.Create(stringReader))));
            }
            finally {
                if ((stringReader != null)) {
                    stringReader.Dispose();
                }
            }
        }
        
        public static Fornitura Deserialize(System.IO.Stream s) {
            System.Xml.XmlReaderSettings xmlReaderSettings = new System.Xml.XmlReaderSettings();
            xmlReaderSettings.DtdProcessing = System.Xml.DtdProcessing.Prohibit;
            xmlReaderSettings.XmlResolver = null;
            return ((Fornitura)(Serializer.Deserialize(System.Xml.XmlReader.Create(s, xmlReaderSettings))));
        }
    }


    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Intestazione_Type {
        
        private string tipoFornitoreField;
        
        private string spazioUtenteField;
        
        private bool tipoFornitoreFieldSpecified;
        
        private bool spazioUtenteFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string TipoFornitore {
            get {
                return this.tipoFornitoreField;
            }
            set {
                this.tipoFornitoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string SpazioUtente {
            get {
                return this.spazioUtenteField;
            }
            set {
                this.spazioUtenteField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipoFornitoreSpecified {
            get {
                return this.tipoFornitoreFieldSpecified;
            }
            set {
                this.tipoFornitoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SpazioUtenteSpecified {
            get {
                return this.spazioUtenteFieldSpecified;
            }
            set {
                this.spazioUtenteFieldSpecified = value;
            }
        }
    }


    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class FornituraIntestazione : Intestazione_Type {
    }
}
