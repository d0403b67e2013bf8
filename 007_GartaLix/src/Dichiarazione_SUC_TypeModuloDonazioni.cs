namespace GartaLix
{
    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType = true, Namespace = "urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    public class Dichiarazione_SUC_TypeModuloDonazioni
    {
        private OggettoDonazione_Type oggettoDonazioneField;

        private bool oggettoDonazioneFieldSpecified;

        private string descrizioneField;

        private string codiceDiritto_PField;

        private Dichiarazione_SUC_TypeModuloDonazioniEstremiRegistrazione estremiRegistrazioneField;

        private Attribuzione_Type attribuzioneESField;

        private bool descrizioneFieldSpecified;

        private bool codiceDiritto_PFieldSpecified;

        private bool estremiRegistrazioneFieldSpecified;

        private bool attribuzioneESFieldSpecified;

        public Dichiarazione_SUC_TypeModuloDonazioni()
        {
            this.attribuzioneESField = new Attribuzione_Type();
            this.estremiRegistrazioneField = new Dichiarazione_SUC_TypeModuloDonazioniEstremiRegistrazione();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 0)]
        public OggettoDonazione_Type OggettoDonazione
        {
            get
            {
                return this.oggettoDonazioneField;
            }
            set
            {
                this.oggettoDonazioneField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool OggettoDonazioneSpecified
        {
            get
            {
                return this.oggettoDonazioneFieldSpecified;
            }
            set
            {
                this.oggettoDonazioneFieldSpecified = value;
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
        public string CodiceDiritto_P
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
        [System.Xml.Serialization.XmlElementAttribute(Order = 3)]
        public Dichiarazione_SUC_TypeModuloDonazioniEstremiRegistrazione EstremiRegistrazione
        {
            get
            {
                return this.estremiRegistrazioneField;
            }
            set
            {
                this.estremiRegistrazioneField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 4)]
        public Attribuzione_Type AttribuzioneES
        {
            get
            {
                return this.attribuzioneESField;
            }
            set
            {
                this.attribuzioneESField = value;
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
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool EstremiRegistrazioneSpecified
        {
            get
            {
                return this.estremiRegistrazioneFieldSpecified;
            }
            set
            {
                this.estremiRegistrazioneFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AttribuzioneESSpecified
        {
            get
            {
                return this.attribuzioneESFieldSpecified;
            }
            set
            {
                this.attribuzioneESFieldSpecified = value;
            }
        }
    }
}
