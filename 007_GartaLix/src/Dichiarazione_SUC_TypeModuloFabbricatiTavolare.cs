namespace GartaLix {
    using System.Xml.Serialization;

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public partial class Dichiarazione_SUC_TypeModuloFabbricatiTavolare {
        
        private LuogoTavolareType luogoTavolareField;
        
        private DatiFabbricatiTavolare_Type datiFabbricatiTavolareField;
        
        private Possesso_Type possessoField;
        
        private string codiceDiritto_PField;
        
        private sbyte beneAziendaleField;
        
        private bool beneAziendaleFieldSpecified;
        
        private string valoreField;
        
        private string valorePrecSuccField;
        
        private DirittoAbitazione_Type dirittoAbitazioneField;
        
        private bool dirittoAbitazioneFieldSpecified;
        
        private GraffatiTavolareType graffatiField;
        
        private DevoluzioneImmobili_Type devoluzioneEMField;
        
        private bool luogoTavolareFieldSpecified;
        
        private bool datiFabbricatiTavolareFieldSpecified;
        
        private bool possessoFieldSpecified;
        
        private bool codiceDiritto_PFieldSpecified;
        
        private bool valoreFieldSpecified;
        
        private bool valorePrecSuccFieldSpecified;
        
        private bool graffatiFieldSpecified;
        
        private bool devoluzioneEMFieldSpecified;
        
        public Dichiarazione_SUC_TypeModuloFabbricatiTavolare() {
            this.devoluzioneEMField = new DevoluzioneImmobili_Type();
            this.graffatiField = new GraffatiTavolareType();
            this.possessoField = new Possesso_Type();
            this.datiFabbricatiTavolareField = new DatiFabbricatiTavolare_Type();
            this.luogoTavolareField = new LuogoTavolareType();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public LuogoTavolareType LuogoTavolare {
            get {
                return this.luogoTavolareField;
            }
            set {
                this.luogoTavolareField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public DatiFabbricatiTavolare_Type DatiFabbricatiTavolare {
            get {
                return this.datiFabbricatiTavolareField;
            }
            set {
                this.datiFabbricatiTavolareField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Possesso_Type Possesso {
            get {
                return this.possessoField;
            }
            set {
                this.possessoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string CodiceDiritto_P {
            get {
                return this.codiceDiritto_PField;
            }
            set {
                this.codiceDiritto_PField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public sbyte BeneAziendale {
            get {
                return this.beneAziendaleField;
            }
            set {
                this.beneAziendaleField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool BeneAziendaleSpecified {
            get {
                return this.beneAziendaleFieldSpecified;
            }
            set {
                this.beneAziendaleFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string Valore {
            get {
                return this.valoreField;
            }
            set {
                this.valoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string ValorePrecSucc {
            get {
                return this.valorePrecSuccField;
            }
            set {
                this.valorePrecSuccField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public DirittoAbitazione_Type DirittoAbitazione {
            get {
                return this.dirittoAbitazioneField;
            }
            set {
                this.dirittoAbitazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DirittoAbitazioneSpecified {
            get {
                return this.dirittoAbitazioneFieldSpecified;
            }
            set {
                this.dirittoAbitazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public GraffatiTavolareType Graffati {
            get {
                return this.graffatiField;
            }
            set {
                this.graffatiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public DevoluzioneImmobili_Type DevoluzioneEM {
            get {
                return this.devoluzioneEMField;
            }
            set {
                this.devoluzioneEMField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool LuogoTavolareSpecified {
            get {
                return this.luogoTavolareFieldSpecified;
            }
            set {
                this.luogoTavolareFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiFabbricatiTavolareSpecified {
            get {
                return this.datiFabbricatiTavolareFieldSpecified;
            }
            set {
                this.datiFabbricatiTavolareFieldSpecified = value;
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
        public bool CodiceDiritto_PSpecified {
            get {
                return this.codiceDiritto_PFieldSpecified;
            }
            set {
                this.codiceDiritto_PFieldSpecified = value;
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
        public bool GraffatiSpecified {
            get {
                return this.graffatiFieldSpecified;
            }
            set {
                this.graffatiFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DevoluzioneEMSpecified {
            get {
                return this.devoluzioneEMFieldSpecified;
            }
            set {
                this.devoluzioneEMFieldSpecified = value;
            }
        }
    }
}
