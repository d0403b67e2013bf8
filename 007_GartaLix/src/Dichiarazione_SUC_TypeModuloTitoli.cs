namespace GartaLix {
    using System.Xml.Serialization;

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public partial class Dichiarazione_SUC_TypeModuloTitoli {
        
        private Titoli_Type tipoTitoloField;
        
        private bool tipoTitoloFieldSpecified;
        
        private string codiceFiscaleField;
        
        private string quantitaField;
        
        private string codiceTitoloField;
        
        private string descrizioneField;
        
        private TipoDocumento_Type tipoDocumentoField;
        
        private bool tipoDocumentoFieldSpecified;
        
        private string dataDocumentoField;
        
        private PossessoEO_Type possessoField;
        
        private CodiciDirittoNonImmobili codiceDiritto_CField;
        
        private bool codiceDiritto_CFieldSpecified;
        
        private BeniEsteri_Type beniEsteriField;
        
        private DevoluzioneNonImmobili_Type devoluzioneEOField;
        
        private bool codiceFiscaleFieldSpecified;
        
        private bool quantitaFieldSpecified;
        
        private bool codiceTitoloFieldSpecified;
        
        private bool descrizioneFieldSpecified;
        
        private bool dataDocumentoFieldSpecified;
        
        private bool possessoFieldSpecified;
        
        private bool beniEsteriFieldSpecified;
        
        private bool devoluzioneEOFieldSpecified;
        
        public Dichiarazione_SUC_TypeModuloTitoli() {
            this.devoluzioneEOField = new DevoluzioneNonImmobili_Type();
            this.beniEsteriField = new BeniEsteri_Type();
            this.possessoField = new PossessoEO_Type();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Titoli_Type TipoTitolo {
            get {
                return this.tipoTitoloField;
            }
            set {
                this.tipoTitoloField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipoTitoloSpecified {
            get {
                return this.tipoTitoloFieldSpecified;
            }
            set {
                this.tipoTitoloFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string CodiceFiscale {
            get {
                return this.codiceFiscaleField;
            }
            set {
                this.codiceFiscaleField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Quantita {
            get {
                return this.quantitaField;
            }
            set {
                this.quantitaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string CodiceTitolo {
            get {
                return this.codiceTitoloField;
            }
            set {
                this.codiceTitoloField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string Descrizione {
            get {
                return this.descrizioneField;
            }
            set {
                this.descrizioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public TipoDocumento_Type TipoDocumento {
            get {
                return this.tipoDocumentoField;
            }
            set {
                this.tipoDocumentoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipoDocumentoSpecified {
            get {
                return this.tipoDocumentoFieldSpecified;
            }
            set {
                this.tipoDocumentoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string DataDocumento {
            get {
                return this.dataDocumentoField;
            }
            set {
                this.dataDocumentoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public PossessoEO_Type Possesso {
            get {
                return this.possessoField;
            }
            set {
                this.possessoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public CodiciDirittoNonImmobili CodiceDiritto_C {
            get {
                return this.codiceDiritto_CField;
            }
            set {
                this.codiceDiritto_CField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceDiritto_CSpecified {
            get {
                return this.codiceDiritto_CFieldSpecified;
            }
            set {
                this.codiceDiritto_CFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public BeniEsteri_Type BeniEsteri {
            get {
                return this.beniEsteriField;
            }
            set {
                this.beniEsteriField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public DevoluzioneNonImmobili_Type DevoluzioneEO {
            get {
                return this.devoluzioneEOField;
            }
            set {
                this.devoluzioneEOField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceFiscaleSpecified {
            get {
                return this.codiceFiscaleFieldSpecified;
            }
            set {
                this.codiceFiscaleFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool QuantitaSpecified {
            get {
                return this.quantitaFieldSpecified;
            }
            set {
                this.quantitaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceTitoloSpecified {
            get {
                return this.codiceTitoloFieldSpecified;
            }
            set {
                this.codiceTitoloFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DescrizioneSpecified {
            get {
                return this.descrizioneFieldSpecified;
            }
            set {
                this.descrizioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataDocumentoSpecified {
            get {
                return this.dataDocumentoFieldSpecified;
            }
            set {
                this.dataDocumentoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PossessoSpecified {
            get {
                return this.possessoFieldSpecified;
            }
            set {
                this.possessoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool BeniEsteriSpecified {
            get {
                return this.beniEsteriFieldSpecified;
            }
            set {
                this.beniEsteriFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DevoluzioneEOSpecified {
            get {
                return this.devoluzioneEOFieldSpecified;
            }
            set {
                this.devoluzioneEOFieldSpecified = value;
            }
        }
    }
}
