namespace GartaLix
{
    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType = true, Namespace = "urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    public class Dichiarazione_SUC_TypeModuloNaviTipo
    {
        private TipoUnita_Type tipoUnitaField;

        private string nazionalitaField;

        private string siglaUfficioIscrizioneField;

        private string annoIscrizioneField;

        private string numeroIscrizioneField;

        private string annoCostruzioneField;

        private Dichiarazione_SUC_TypeModuloNaviTipoDimensione dimensioneField;

        private bool tipoUnitaFieldSpecified;

        private bool nazionalitaFieldSpecified;

        private bool siglaUfficioIscrizioneFieldSpecified;

        private bool annoIscrizioneFieldSpecified;

        private bool numeroIscrizioneFieldSpecified;

        private bool annoCostruzioneFieldSpecified;

        private bool dimensioneFieldSpecified;

        public Dichiarazione_SUC_TypeModuloNaviTipo()
        {
            this.dimensioneField = new Dichiarazione_SUC_TypeModuloNaviTipoDimensione();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 0)]
        public TipoUnita_Type TipoUnita
        {
            get
            {
                return this.tipoUnitaField;
            }
            set
            {
                this.tipoUnitaField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 1)]
        public string Nazionalita
        {
            get
            {
                return this.nazionalitaField;
            }
            set
            {
                this.nazionalitaField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 2)]
        public string SiglaUfficioIscrizione
        {
            get
            {
                return this.siglaUfficioIscrizioneField;
            }
            set
            {
                this.siglaUfficioIscrizioneField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 3)]
        public string AnnoIscrizione
        {
            get
            {
                return this.annoIscrizioneField;
            }
            set
            {
                this.annoIscrizioneField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 4)]
        public string NumeroIscrizione
        {
            get
            {
                return this.numeroIscrizioneField;
            }
            set
            {
                this.numeroIscrizioneField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 5)]
        public string AnnoCostruzione
        {
            get
            {
                return this.annoCostruzioneField;
            }
            set
            {
                this.annoCostruzioneField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 6)]
        public Dichiarazione_SUC_TypeModuloNaviTipoDimensione Dimensione
        {
            get
            {
                return this.dimensioneField;
            }
            set
            {
                this.dimensioneField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipoUnitaSpecified
        {
            get
            {
                return this.tipoUnitaFieldSpecified;
            }
            set
            {
                this.tipoUnitaFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NazionalitaSpecified
        {
            get
            {
                return this.nazionalitaFieldSpecified;
            }
            set
            {
                this.nazionalitaFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SiglaUfficioIscrizioneSpecified
        {
            get
            {
                return this.siglaUfficioIscrizioneFieldSpecified;
            }
            set
            {
                this.siglaUfficioIscrizioneFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AnnoIscrizioneSpecified
        {
            get
            {
                return this.annoIscrizioneFieldSpecified;
            }
            set
            {
                this.annoIscrizioneFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NumeroIscrizioneSpecified
        {
            get
            {
                return this.numeroIscrizioneFieldSpecified;
            }
            set
            {
                this.numeroIscrizioneFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AnnoCostruzioneSpecified
        {
            get
            {
                return this.annoCostruzioneFieldSpecified;
            }
            set
            {
                this.annoCostruzioneFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DimensioneSpecified
        {
            get
            {
                return this.dimensioneFieldSpecified;
            }
            set
            {
                this.dimensioneFieldSpecified = value;
            }
        }
    }
}
