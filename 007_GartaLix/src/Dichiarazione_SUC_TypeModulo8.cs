namespace GartaLix {
    using System.Xml.Serialization;

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public partial class Dichiarazione_SUC_TypeModulo8 {
        
        private Dichiarazione_SUC_TypeModuloAeromobili aeromobiliField;
        
        private bool aeromobiliFieldSpecified;
        
        public Dichiarazione_SUC_TypeModulo8() {
            this.aeromobiliField = new Dichiarazione_SUC_TypeModuloAeromobili();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeModuloAeromobili Aeromobili {
            get {
                return this.aeromobiliField;
            }
            set {
                this.aeromobiliField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AeromobiliSpecified {
            get {
                return this.aeromobiliFieldSpecified;
            }
            set {
                this.aeromobiliFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public partial class Dichiarazione_SUC_TypeModuloAeromobili {
        
        private Dichiarazione_SUC_TypeModuloAeromobiliTipo tipoField;
        
        private Possesso_Type possessoField;
        
        private CodiciDirittoNonImmobili codiceDiritto_PField;
        
        private bool codiceDiritto_PFieldSpecified;
        
        private BeniEsteri_Type beniEsteriField;
        
        private string valoreField;
        
        private string valorePrecSuccField;
        
        private DevoluzioneNonImmobili_Type devoluzioneEPField;
        
        private bool tipoFieldSpecified;
        
        private bool possessoFieldSpecified;
        
        private bool beniEsteriFieldSpecified;
        
        private bool valoreFieldSpecified;
        
        private bool valorePrecSuccFieldSpecified;
        
        private bool devoluzioneEPFieldSpecified;
        
        public Dichiarazione_SUC_TypeModuloAeromobili() {
            this.devoluzioneEPField = new DevoluzioneNonImmobili_Type();
            this.beniEsteriField = new BeniEsteri_Type();
            this.possessoField = new Possesso_Type();
            this.tipoField = new Dichiarazione_SUC_TypeModuloAeromobiliTipo();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeModuloAeromobiliTipo Tipo {
            get {
                return this.tipoField;
            }
            set {
                this.tipoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Possesso_Type Possesso {
            get {
                return this.possessoField;
            }
            set {
                this.possessoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public CodiciDirittoNonImmobili CodiceDiritto_P {
            get {
                return this.codiceDiritto_PField;
            }
            set {
                this.codiceDiritto_PField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceDiritto_PSpecified {
            get {
                return this.codiceDiritto_PFieldSpecified;
            }
            set {
                this.codiceDiritto_PFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public BeniEsteri_Type BeniEsteri {
            get {
                return this.beniEsteriField;
            }
            set {
                this.beniEsteriField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string Valore {
            get {
                return this.valoreField;
            }
            set {
                this.valoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string ValorePrecSucc {
            get {
                return this.valorePrecSuccField;
            }
            set {
                this.valorePrecSuccField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public DevoluzioneNonImmobili_Type DevoluzioneEP {
            get {
                return this.devoluzioneEPField;
            }
            set {
                this.devoluzioneEPField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipoSpecified {
            get {
                return this.tipoFieldSpecified;
            }
            set {
                this.tipoFieldSpecified = value;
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
        public bool ValoreSpecified {
            get {
                return this.valoreFieldSpecified;
            }
            set {
                this.valoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValorePrecSuccSpecified {
            get {
                return this.valorePrecSuccFieldSpecified;
            }
            set {
                this.valorePrecSuccFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DevoluzioneEPSpecified {
            get {
                return this.devoluzioneEPFieldSpecified;
            }
            set {
                this.devoluzioneEPFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public partial class Dichiarazione_SUC_TypeModuloAeromobiliTipo {
        
        private string marcaModelloField;
        
        private string annoCostruzioneField;
        
        private string nazionalitaField;
        
        private string annoImmatricolazioneField;
        
        private string numeroImmatricolazioneField;
        
        private bool marcaModelloFieldSpecified;
        
        private bool annoCostruzioneFieldSpecified;
        
        private bool nazionalitaFieldSpecified;
        
        private bool annoImmatricolazioneFieldSpecified;
        
        private bool numeroImmatricolazioneFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string MarcaModello {
            get {
                return this.marcaModelloField;
            }
            set {
                this.marcaModelloField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string AnnoCostruzione {
            get {
                return this.annoCostruzioneField;
            }
            set {
                this.annoCostruzioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Nazionalita {
            get {
                return this.nazionalitaField;
            }
            set {
                this.nazionalitaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string AnnoImmatricolazione {
            get {
                return this.annoImmatricolazioneField;
            }
            set {
                this.annoImmatricolazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string NumeroImmatricolazione {
            get {
                return this.numeroImmatricolazioneField;
            }
            set {
                this.numeroImmatricolazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool MarcaModelloSpecified {
            get {
                return this.marcaModelloFieldSpecified;
            }
            set {
                this.marcaModelloFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AnnoCostruzioneSpecified {
            get {
                return this.annoCostruzioneFieldSpecified;
            }
            set {
                this.annoCostruzioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NazionalitaSpecified {
            get {
                return this.nazionalitaFieldSpecified;
            }
            set {
                this.nazionalitaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AnnoImmatricolazioneSpecified {
            get {
                return this.annoImmatricolazioneFieldSpecified;
            }
            set {
                this.annoImmatricolazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NumeroImmatricolazioneSpecified {
            get {
                return this.numeroImmatricolazioneFieldSpecified;
            }
            set {
                this.numeroImmatricolazioneFieldSpecified = value;
            }
        }
    }
}
