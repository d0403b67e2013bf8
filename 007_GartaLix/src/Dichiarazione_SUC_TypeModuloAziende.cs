namespace GartaLix {
    using System.Xml.Serialization;
    using System.Collections.Generic;

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public partial class Dichiarazione_SUC_TypeModuloAziende {
        
        private Dichiarazione_SUC_TypeModuloAziendeDescrizione descrizioneField;
        
        private Dichiarazione_SUC_TypeModuloAziendeInventario inventarioField;
        
        private CodiciDirittoNonImmobili codiceDiritto_PField;
        
        private bool codiceDiritto_PFieldSpecified;
        
        private string valoreField;
        
        private string valorePrecSuccField;
        
        private BeniEsteri_Type beniEsteriField;
        
        private List<Dichiarazione_SUC_TypeModuloAziendeImmobiliAziendali> immobiliAziendaliField;
        
        private sbyte continuazioneImmobiliAziendaliField;
        
        private bool continuazioneImmobiliAziendaliFieldSpecified;
        
        private DevoluzioneNonImmobili_Type devoluzioneENField;
        
        private bool descrizioneFieldSpecified;

        private bool inventarioFieldSpecified;
        
        private bool valoreFieldSpecified;
        
        private bool valorePrecSuccFieldSpecified;
        
        private bool beniEsteriFieldSpecified;
        
        private bool immobiliAziendaliFieldSpecified;
        
        private bool devoluzioneENFieldSpecified;
        
        public Dichiarazione_SUC_TypeModuloAziende() {
            this.devoluzioneENField = new DevoluzioneNonImmobili_Type();
            this.immobiliAziendaliField = new List<Dichiarazione_SUC_TypeModuloAziendeImmobiliAziendali>();
            this.beniEsteriField = new BeniEsteri_Type();
            this.inventarioField = new Dichiarazione_SUC_TypeModuloAziendeInventario();
            this.descrizioneField = new Dichiarazione_SUC_TypeModuloAziendeDescrizione();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeModuloAziendeDescrizione Descrizione {
            get {
                return this.descrizioneField;
            }
            set {
                this.descrizioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeModuloAziendeInventario Inventario {
            get {
                return this.inventarioField;
            }
            set {
                this.inventarioField = value;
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
        public string Valore {
            get {
                return this.valoreField;
            }
            set {
                this.valoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string ValorePrecSucc {
            get {
                return this.valorePrecSuccField;
            }
            set {
                this.valorePrecSuccField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public BeniEsteri_Type BeniEsteri {
            get {
                return this.beniEsteriField;
            }
            set {
                this.beniEsteriField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("ImmobiliAziendali", Order=6)]
        public List<Dichiarazione_SUC_TypeModuloAziendeImmobiliAziendali> ImmobiliAziendali {
            get {
                return this.immobiliAziendaliField;
            }
            set {
                this.immobiliAziendaliField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public sbyte ContinuazioneImmobiliAziendali {
            get {
                return this.continuazioneImmobiliAziendaliField;
            }
            set {
                this.continuazioneImmobiliAziendaliField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ContinuazioneImmobiliAziendaliSpecified {
            get {
                return this.continuazioneImmobiliAziendaliFieldSpecified;
            }
            set {
                this.continuazioneImmobiliAziendaliFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public DevoluzioneNonImmobili_Type DevoluzioneEN {
            get {
                return this.devoluzioneENField;
            }
            set {
                this.devoluzioneENField = value;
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
        public bool InventarioSpecified {
            get {
                return this.inventarioFieldSpecified;
            }
            set {
                this.inventarioFieldSpecified = value;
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
        public bool ImmobiliAziendaliSpecified {
            get {
                return this.immobiliAziendaliFieldSpecified;
            }
            set {
                this.immobiliAziendaliFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DevoluzioneENSpecified {
            get {
                return this.devoluzioneENFieldSpecified;
            }
            set {
                this.devoluzioneENFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public partial class Dichiarazione_SUC_TypeModuloAziendeDescrizione {
        
        private string denominazioneField;
        
        private string codiceFiscaleField;
        
        private bool denominazioneFieldSpecified;
        
        private bool codiceFiscaleFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Denominazione {
            get {
                return this.denominazioneField;
            }
            set {
                this.denominazioneField = value;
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
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DenominazioneSpecified {
            get {
                return this.denominazioneFieldSpecified;
            }
            set {
                this.denominazioneFieldSpecified = value;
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
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public partial class Dichiarazione_SUC_TypeModuloAziendeInventario {
        
        private sbyte inventarioField;
        
        private string dataRedazioneInventarioField;
        
        private bool inventarioFieldSpecified;
        
        private bool dataRedazioneInventarioFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public sbyte Inventario {
            get {
                return this.inventarioField;
            }
            set {
                this.inventarioField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string DataRedazioneInventario {
            get {
                return this.dataRedazioneInventarioField;
            }
            set {
                this.dataRedazioneInventarioField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool InventarioSpecified {
            get {
                return this.inventarioFieldSpecified;
            }
            set {
                this.inventarioFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataRedazioneInventarioSpecified {
            get {
                return this.dataRedazioneInventarioFieldSpecified;
            }
            set {
                this.dataRedazioneInventarioFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public partial class Dichiarazione_SUC_TypeModuloAziendeImmobiliAziendali : IdentificazioneBene_Type {
    }
}
