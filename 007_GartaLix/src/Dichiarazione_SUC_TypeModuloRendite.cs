namespace GartaLix
{
    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType = true, Namespace = "urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    public class Dichiarazione_SUC_TypeModuloRendite
    {
        private TipoCespite_Type tipoCespiteField;

        private bool tipoCespiteFieldSpecified;

        private string descrizioneField;

        private Possesso_Type possessoField;

        private CodiciDirittoNonImmobili codiceDiritto_PField;

        private bool codiceDiritto_PFieldSpecified;

        private BeniEsteri_Type beniEsteriField;

        private string valoreField;

        private string valorePrecSuccField;

        private DevoluzioneNonImmobili_Type devoluzioneERField;

        private bool descrizioneFieldSpecified;

        private bool possessoFieldSpecified;

        private bool beniEsteriFieldSpecified;

        private bool valoreFieldSpecified;

        private bool valorePrecSuccFieldSpecified;

        private bool devoluzioneERFieldSpecified;

        public Dichiarazione_SUC_TypeModuloRendite()
        {
            this.devoluzioneERField = new DevoluzioneNonImmobili_Type();
            this.beniEsteriField = new BeniEsteri_Type();
            this.possessoField = new Possesso_Type();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 0)]
        public TipoCespite_Type TipoCespite
        {
            get
            {
                return this.tipoCespiteField;
            }
            set
            {
                this.tipoCespiteField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipoCespiteSpecified
        {
            get
            {
                return this.tipoCespiteFieldSpecified;
            }
            set
            {
                this.tipoCespiteFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 1)]
        public string Descrizione
        {
            get
            {
                return this.descrizioneField;
            }
            set
            {
                this.descrizioneField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 2)]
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
        [System.Xml.Serialization.XmlElementAttribute(Order = 3)]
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
        [System.Xml.Serialization.XmlElementAttribute(Order = 4)]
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
        [System.Xml.Serialization.XmlElementAttribute(Order = 5)]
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
        [System.Xml.Serialization.XmlElementAttribute(Order = 6)]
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
        [System.Xml.Serialization.XmlElementAttribute(Order = 7)]
        public DevoluzioneNonImmobili_Type DevoluzioneER
        {
            get
            {
                return this.devoluzioneERField;
            }
            set
            {
                this.devoluzioneERField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DescrizioneSpecified
        {
            get
            {
                return this.descrizioneFieldSpecified;
            }
            set
            {
                this.descrizioneFieldSpecified = value;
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
        public bool DevoluzioneERSpecified
        {
            get
            {
                return this.devoluzioneERFieldSpecified;
            }
            set
            {
                this.devoluzioneERFieldSpecified = value;
            }
        }
    }
}
