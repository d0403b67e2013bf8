namespace GartaLix
{
    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType = true, Namespace = "urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    public class Dichiarazione_SUC_TypeModuloNavi
    {
        private Dichiarazione_SUC_TypeModuloNaviTipo tipoField;

        private Possesso_Type possessoField;

        private CodiciDirittoNonImmobili codiceDiritto_PField;

        private bool codiceDiritto_PFieldSpecified;

        private BeniEsteri_Type beniEsteriField;

        private string valoreField;

        private string valorePrecSuccField;

        private DevoluzioneNonImmobili_Type devoluzioneEQField;

        private bool tipoFieldSpecified;

        private bool possessoFieldSpecified;

        private bool beniEsteriFieldSpecified;

        private bool valoreFieldSpecified;

        private bool valorePrecSuccFieldSpecified;

        private bool devoluzioneEQFieldSpecified;

        public Dichiarazione_SUC_TypeModuloNavi()
        {
            this.devoluzioneEQField = new DevoluzioneNonImmobili_Type();
            this.beniEsteriField = new BeniEsteri_Type();
            this.possessoField = new Possesso_Type();
            this.tipoField = new Dichiarazione_SUC_TypeModuloNaviTipo();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 0)]
        public Dichiarazione_SUC_TypeModuloNaviTipo Tipo
        {
            get
            {
                return this.tipoField;
            }
            set
            {
                this.tipoField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 1)]
        public Possesso_Type Possesso
        {
            get
            {
                return this.possessoField;
            }
            set
            {
                this.possessoField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 2)]
        public CodiciDirittoNonImmobili CodiceDiritto_P
        {
            get
            {
                return this.codiceDiritto_PField;
            }
            set
            {
                this.codiceDiritto_PField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceDiritto_PSpecified
        {
            get
            {
                return this.codiceDiritto_PFieldSpecified;
            }
            set
            {
                this.codiceDiritto_PFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 3)]
        public BeniEsteri_Type BeniEsteri
        {
            get
            {
                return this.beniEsteriField;
            }
            set
            {
                this.beniEsteriField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 4)]
        public string Valore
        {
            get
            {
                return this.valoreField;
            }
            set
            {
                this.valoreField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 5)]
        public string ValorePrecSucc
        {
            get
            {
                return this.valorePrecSuccField;
            }
            set
            {
                this.valorePrecSuccField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 6)]
        public DevoluzioneNonImmobili_Type DevoluzioneEQ
        {
            get
            {
                return this.devoluzioneEQField;
            }
            set
            {
                this.devoluzioneEQField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipoSpecified
        {
            get
            {
                return this.tipoFieldSpecified;
            }
            set
            {
                this.tipoFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PossessoSpecified
        {
            get
            {
                return this.possessoFieldSpecified;
            }
            set
            {
                this.possessoFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool BeniEsteriSpecified
        {
            get
            {
                return this.beniEsteriFieldSpecified;
            }
            set
            {
                this.beniEsteriFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValoreSpecified
        {
            get
            {
                return this.valoreFieldSpecified;
            }
            set
            {
                this.valoreFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValorePrecSuccSpecified
        {
            get
            {
                return this.valorePrecSuccFieldSpecified;
            }
            set
            {
                this.valorePrecSuccFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DevoluzioneEQSpecified
        {
            get
            {
                return this.devoluzioneEQFieldSpecified;
            }
            set
            {
                this.devoluzioneEQFieldSpecified = value;
            }
        }
    }
}
