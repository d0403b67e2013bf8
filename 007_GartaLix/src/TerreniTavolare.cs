namespace GartaLix {
    using System.Xml.Serialization;


    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeModuloTerreniTavolare {
        
        private LuogoTavolareType luogoTavolareField;
        
        private DatiTerreniTavolare_Type datiTerreniTavolareField;
        
        private Possesso_Type possessoField;
        
        private string codiceDiritto_PField;
        
        private sbyte beneAziendaleField;
        
        private bool beneAziendaleFieldSpecified;
        
        private TerrenoEdificabile_Type tipologiaTerrenoField;
        
        private bool tipologiaTerrenoFieldSpecified;
        
        private string valoreField;
        
        private string valorePrecSuccField;
        
        private DevoluzioneImmobili_Type devoluzioneELField;
        
        private bool luogoTavolareFieldSpecified;
        
        private bool datiTerreniTavolareFieldSpecified;
        
        private bool possessoFieldSpecified;
        
        private bool codiceDiritto_PFieldSpecified;
        
        private bool valoreFieldSpecified;
        
        private bool valorePrecSuccFieldSpecified;
        
        private bool devoluzioneELFieldSpecified;
        
        public Dichiarazione_SUC_TypeModuloTerreniTavolare() {
			this.devoluzioneELField = new DevoluzioneImmobili_Type();
			this.possessoField = new Possesso_Type();
			this.datiTerreniTavolareField = new DatiTerreniTavolare_Type();
			this.luogoTavolareField = new LuogoTavolareType();
		}
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public LuogoTavolareType LuogoTavolare {
            get {
                return this.luogoTavolareField;
            }
            set {
                this.luogoTavolareField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public DatiTerreniTavolare_Type DatiTerreniTavolare {
            get {
                return this.datiTerreniTavolareField;
            }
            set {
                this.datiTerreniTavolareField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Possesso_Type Possesso {
            get {
                return this.possessoField;
            }
            set {
                this.possessoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string CodiceDiritto_P {
            get {
                return this.codiceDiritto_PField;
            }
            set {
                this.codiceDiritto_PField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public sbyte BeneAziendale {
            get {
                return this.beneAziendaleField;
            }
            set {
                this.beneAziendaleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool BeneAziendaleSpecified {
            get {
                return this.beneAziendaleFieldSpecified;
            }
            set {
                this.beneAziendaleFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public TerrenoEdificabile_Type TipologiaTerreno {
            get {
                return this.tipologiaTerrenoField;
            }
            set {
                this.tipologiaTerrenoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipologiaTerrenoSpecified {
            get {
                return this.tipologiaTerrenoFieldSpecified;
            }
            set {
                this.tipologiaTerrenoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string Valore {
            get {
                return this.valoreField;
            }
            set {
                this.valoreField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string ValorePrecSucc {
            get {
                return this.valorePrecSuccField;
            }
            set {
                this.valorePrecSuccField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public DevoluzioneImmobili_Type DevoluzioneEL {
            get {
                return this.devoluzioneELField;
            }
            set {
                this.devoluzioneELField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool LuogoTavolareSpecified {
            get {
                return this.luogoTavolareFieldSpecified;
            }
            set {
                this.luogoTavolareFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiTerreniTavolareSpecified {
            get {
                return this.datiTerreniTavolareFieldSpecified;
            }
            set {
                this.datiTerreniTavolareFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PossessoSpecified {
            get {
                return this.possessoFieldSpecified;
            }
            set {
                this.possessoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceDiritto_PSpecified {
            get {
                return this.codiceDiritto_PFieldSpecified;
            }
            set {
                this.codiceDiritto_PFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValoreSpecified {
            get {
                return this.valoreFieldSpecified;
            }
            set {
                this.valoreFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValorePrecSuccSpecified {
            get {
                return this.valorePrecSuccFieldSpecified;
            }
            set {
                this.valorePrecSuccFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DevoluzioneELSpecified {
            get {
                return this.devoluzioneELFieldSpecified;
            }
            set {
                this.devoluzioneELFieldSpecified = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeModulo5 {
        
        private Dichiarazione_SUC_TypeModuloFabbricatiTavolare fabbricatiTavolareField;
        
        private bool fabbricatiTavolareFieldSpecified;
        
        public Dichiarazione_SUC_TypeModulo5() {
			this.fabbricatiTavolareField = new Dichiarazione_SUC_TypeModuloFabbricatiTavolare();
		}
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeModuloFabbricatiTavolare FabbricatiTavolare {
            get {
                return this.fabbricatiTavolareField;
            }
            set {
                this.fabbricatiTavolareField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FabbricatiTavolareSpecified {
            get {
                return this.fabbricatiTavolareFieldSpecified;
            }
            set {
                this.fabbricatiTavolareFieldSpecified = value;
            }
        }
    }
}
