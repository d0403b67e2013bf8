namespace GartaLix {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEF {
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecaria sezioneI_ImpostaIpotecariaField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastale sezioneII_ImpostaCatastaleField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneIII_TassaIpotecaria sezioneIII_TassaIpotecariaField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneIV_ImpostaBollo sezioneIV_ImpostaBolloField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpeciali sezioneV_TributiSpecialiField;
        
        private string totaleDaVersareField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressi sezioneVI_SanzioniInteressiField;
        
        private bool sezioneI_ImpostaIpotecariaFieldSpecified;
        
        private bool sezioneII_ImpostaCatastaleFieldSpecified;
        
        private bool sezioneIII_TassaIpotecariaFieldSpecified;
        
        private bool sezioneIV_ImpostaBolloFieldSpecified;
        
        private bool sezioneV_TributiSpecialiFieldSpecified;
        
        private bool totaleDaVersareFieldSpecified;
        
        private bool sezioneVI_SanzioniInteressiFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEF() {
            this.sezioneVI_SanzioniInteressiField = new Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressi();
            this.sezioneV_TributiSpecialiField = new Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpeciali();
            this.sezioneIV_ImpostaBolloField = new Dichiarazione_SUC_TypeQuadroEFSezioneIV_ImpostaBollo();
            this.sezioneIII_TassaIpotecariaField = new Dichiarazione_SUC_TypeQuadroEFSezioneIII_TassaIpotecaria();
            this.sezioneII_ImpostaCatastaleField = new Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastale();
            this.sezioneI_ImpostaIpotecariaField = new Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecaria();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecaria SezioneI_ImpostaIpotecaria {
            get {
                return this.sezioneI_ImpostaIpotecariaField;
            }
            set {
                this.sezioneI_ImpostaIpotecariaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastale SezioneII_ImpostaCatastale {
            get {
                return this.sezioneII_ImpostaCatastaleField;
            }
            set {
                this.sezioneII_ImpostaCatastaleField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneIII_TassaIpotecaria SezioneIII_TassaIpotecaria {
            get {
                return this.sezioneIII_TassaIpotecariaField;
            }
            set {
                this.sezioneIII_TassaIpotecariaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneIV_ImpostaBollo SezioneIV_ImpostaBollo {
            get {
                return this.sezioneIV_ImpostaBolloField;
            }
            set {
                this.sezioneIV_ImpostaBolloField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpeciali SezioneV_TributiSpeciali {
            get {
                return this.sezioneV_TributiSpecialiField;
            }
            set {
                this.sezioneV_TributiSpecialiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string TotaleDaVersare {
            get {
                return this.totaleDaVersareField;
            }
            set {
                this.totaleDaVersareField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressi SezioneVI_SanzioniInteressi {
            get {
                return this.sezioneVI_SanzioniInteressiField;
            }
            set {
                this.sezioneVI_SanzioniInteressiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneI_ImpostaIpotecariaSpecified {
            get {
                return this.sezioneI_ImpostaIpotecariaFieldSpecified;
            }
            set {
                this.sezioneI_ImpostaIpotecariaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneII_ImpostaCatastaleSpecified {
            get {
                return this.sezioneII_ImpostaCatastaleFieldSpecified;
            }
            set {
                this.sezioneII_ImpostaCatastaleFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneIII_TassaIpotecariaSpecified {
            get {
                return this.sezioneIII_TassaIpotecariaFieldSpecified;
            }
            set {
                this.sezioneIII_TassaIpotecariaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneIV_ImpostaBolloSpecified {
            get {
                return this.sezioneIV_ImpostaBolloFieldSpecified;
            }
            set {
                this.sezioneIV_ImpostaBolloFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneV_TributiSpecialiSpecified {
            get {
                return this.sezioneV_TributiSpecialiFieldSpecified;
            }
            set {
                this.sezioneV_TributiSpecialiFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleDaVersareSpecified {
            get {
                return this.totaleDaVersareFieldSpecified;
            }
            set {
                this.totaleDaVersareFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneVI_SanzioniInteressiSpecified {
            get {
                return this.sezioneVI_SanzioniInteressiFieldSpecified;
            }
            set {
                this.sezioneVI_SanzioniInteressiFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecaria {
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaImpostaProporzionale impostaProporzionaleField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaAgevolazioneG agevolazioneGField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaAgevolazioneM agevolazioneMField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaTrustDisab trustDisabField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaPrimaCasa primaCasaField;
        
        private string impostaIpotecariaDovutaField;
        
        private string impostaIpotecariaVersataField;
        
        private string creditoImpostaField;
        
        private string impostaIpotecariaDaVersareField;
        
        private bool impostaProporzionaleFieldSpecified;
        
        private bool agevolazioneGFieldSpecified;
        
        private bool agevolazioneMFieldSpecified;
        
        private bool trustDisabFieldSpecified;
        
        private bool primaCasaFieldSpecified;
        
        private bool impostaIpotecariaDovutaFieldSpecified;
        
        private bool impostaIpotecariaVersataFieldSpecified;
        
        private bool creditoImpostaFieldSpecified;
        
        private bool impostaIpotecariaDaVersareFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecaria() {
            this.primaCasaField = new Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaPrimaCasa();
            this.trustDisabField = new Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaTrustDisab();
            this.agevolazioneMField = new Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaAgevolazioneM();
            this.agevolazioneGField = new Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaAgevolazioneG();
            this.impostaProporzionaleField = new Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaImpostaProporzionale();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaImpostaProporzionale ImpostaProporzionale {
            get {
                return this.impostaProporzionaleField;
            }
            set {
                this.impostaProporzionaleField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaAgevolazioneG AgevolazioneG {
            get {
                return this.agevolazioneGField;
            }
            set {
                this.agevolazioneGField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaAgevolazioneM AgevolazioneM {
            get {
                return this.agevolazioneMField;
            }
            set {
                this.agevolazioneMField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaTrustDisab TrustDisab {
            get {
                return this.trustDisabField;
            }
            set {
                this.trustDisabField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaPrimaCasa PrimaCasa {
            get {
                return this.primaCasaField;
            }
            set {
                this.primaCasaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string ImpostaIpotecariaDovuta {
            get {
                return this.impostaIpotecariaDovutaField;
            }
            set {
                this.impostaIpotecariaDovutaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string ImpostaIpotecariaVersata {
            get {
                return this.impostaIpotecariaVersataField;
            }
            set {
                this.impostaIpotecariaVersataField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string CreditoImposta {
            get {
                return this.creditoImpostaField;
            }
            set {
                this.creditoImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string ImpostaIpotecariaDaVersare {
            get {
                return this.impostaIpotecariaDaVersareField;
            }
            set {
                this.impostaIpotecariaDaVersareField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaProporzionaleSpecified {
            get {
                return this.impostaProporzionaleFieldSpecified;
            }
            set {
                this.impostaProporzionaleFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioneGSpecified {
            get {
                return this.agevolazioneGFieldSpecified;
            }
            set {
                this.agevolazioneGFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioneMSpecified {
            get {
                return this.agevolazioneMFieldSpecified;
            }
            set {
                this.agevolazioneMFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TrustDisabSpecified {
            get {
                return this.trustDisabFieldSpecified;
            }
            set {
                this.trustDisabFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PrimaCasaSpecified {
            get {
                return this.primaCasaFieldSpecified;
            }
            set {
                this.primaCasaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaIpotecariaDovutaSpecified {
            get {
                return this.impostaIpotecariaDovutaFieldSpecified;
            }
            set {
                this.impostaIpotecariaDovutaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaIpotecariaVersataSpecified {
            get {
                return this.impostaIpotecariaVersataFieldSpecified;
            }
            set {
                this.impostaIpotecariaVersataFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CreditoImpostaSpecified {
            get {
                return this.creditoImpostaFieldSpecified;
            }
            set {
                this.creditoImpostaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaIpotecariaDaVersareSpecified {
            get {
                return this.impostaIpotecariaDaVersareFieldSpecified;
            }
            set {
                this.impostaIpotecariaDaVersareFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaImpostaProporzionale {
        
        private string impostaProporzionale_ImponibileField;
        
        private string impostaProporzionale_ImpostaField;
        
        private bool impostaProporzionale_ImponibileFieldSpecified;
        
        private bool impostaProporzionale_ImpostaFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ImpostaProporzionale_Imponibile {
            get {
                return this.impostaProporzionale_ImponibileField;
            }
            set {
                this.impostaProporzionale_ImponibileField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ImpostaProporzionale_Imposta {
            get {
                return this.impostaProporzionale_ImpostaField;
            }
            set {
                this.impostaProporzionale_ImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaProporzionale_ImponibileSpecified {
            get {
                return this.impostaProporzionale_ImponibileFieldSpecified;
            }
            set {
                this.impostaProporzionale_ImponibileFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaProporzionale_ImpostaSpecified {
            get {
                return this.impostaProporzionale_ImpostaFieldSpecified;
            }
            set {
                this.impostaProporzionale_ImpostaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaAgevolazioneG {
        
        private string agevolazioneG_ValoreField;
        
        private string agevolazioneG_ImpostaField;
        
        private bool agevolazioneG_ValoreFieldSpecified;
        
        private bool agevolazioneG_ImpostaFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string AgevolazioneG_Valore {
            get {
                return this.agevolazioneG_ValoreField;
            }
            set {
                this.agevolazioneG_ValoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string AgevolazioneG_Imposta {
            get {
                return this.agevolazioneG_ImpostaField;
            }
            set {
                this.agevolazioneG_ImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioneG_ValoreSpecified {
            get {
                return this.agevolazioneG_ValoreFieldSpecified;
            }
            set {
                this.agevolazioneG_ValoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioneG_ImpostaSpecified {
            get {
                return this.agevolazioneG_ImpostaFieldSpecified;
            }
            set {
                this.agevolazioneG_ImpostaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaAgevolazioneM {
        
        private string agevolazioneM_ValoreField;
        
        private string agevolazioneM_ImpostaField;
        
        private bool agevolazioneM_ValoreFieldSpecified;
        
        private bool agevolazioneM_ImpostaFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string AgevolazioneM_Valore {
            get {
                return this.agevolazioneM_ValoreField;
            }
            set {
                this.agevolazioneM_ValoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string AgevolazioneM_Imposta {
            get {
                return this.agevolazioneM_ImpostaField;
            }
            set {
                this.agevolazioneM_ImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioneM_ValoreSpecified {
            get {
                return this.agevolazioneM_ValoreFieldSpecified;
            }
            set {
                this.agevolazioneM_ValoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioneM_ImpostaSpecified {
            get {
                return this.agevolazioneM_ImpostaFieldSpecified;
            }
            set {
                this.agevolazioneM_ImpostaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaTrustDisab {
        
        private string trustDisab_ValoreField;
        
        private string trustDisab_ImpostaField;
        
        private bool trustDisab_ValoreFieldSpecified;
        
        private bool trustDisab_ImpostaFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string TrustDisab_Valore {
            get {
                return this.trustDisab_ValoreField;
            }
            set {
                this.trustDisab_ValoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string TrustDisab_Imposta {
            get {
                return this.trustDisab_ImpostaField;
            }
            set {
                this.trustDisab_ImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TrustDisab_ValoreSpecified {
            get {
                return this.trustDisab_ValoreFieldSpecified;
            }
            set {
                this.trustDisab_ValoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TrustDisab_ImpostaSpecified {
            get {
                return this.trustDisab_ImpostaFieldSpecified;
            }
            set {
                this.trustDisab_ImpostaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneI_ImpostaIpotecariaPrimaCasa {
        
        private string primaCasa_NumeroField;
        
        private string agevolazionePX_ValoreField;
        
        private string primaCasa_ImpostaField;
        
        private bool primaCasa_NumeroFieldSpecified;
        
        private bool agevolazionePX_ValoreFieldSpecified;
        
        private bool primaCasa_ImpostaFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string PrimaCasa_Numero {
            get {
                return this.primaCasa_NumeroField;
            }
            set {
                this.primaCasa_NumeroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string AgevolazionePX_Valore {
            get {
                return this.agevolazionePX_ValoreField;
            }
            set {
                this.agevolazionePX_ValoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string PrimaCasa_Imposta {
            get {
                return this.primaCasa_ImpostaField;
            }
            set {
                this.primaCasa_ImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PrimaCasa_NumeroSpecified {
            get {
                return this.primaCasa_NumeroFieldSpecified;
            }
            set {
                this.primaCasa_NumeroFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazionePX_ValoreSpecified {
            get {
                return this.agevolazionePX_ValoreFieldSpecified;
            }
            set {
                this.agevolazionePX_ValoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PrimaCasa_ImpostaSpecified {
            get {
                return this.primaCasa_ImpostaFieldSpecified;
            }
            set {
                this.primaCasa_ImpostaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastale {
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastaleImpostaProporzionale impostaProporzionaleField;
        
        private string impostaCatastaleFissaField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastaleImpostaCatastaleTrustDisab impostaCatastaleTrustDisabField;
        
        private string impostaCatastaleDovutaField;
        
        private string impostaCatastaleVersataField;
        
        private string creditoImpostaField;
        
        private string impostaCatastaleDaVersareField;
        
        private bool impostaProporzionaleFieldSpecified;
        
        private bool impostaCatastaleFissaFieldSpecified;
        
        private bool impostaCatastaleTrustDisabFieldSpecified;
        
        private bool impostaCatastaleDovutaFieldSpecified;
        
        private bool impostaCatastaleVersataFieldSpecified;
        
        private bool creditoImpostaFieldSpecified;
        
        private bool impostaCatastaleDaVersareFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastale() {
            this.impostaCatastaleTrustDisabField = new Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastaleImpostaCatastaleTrustDisab();
            this.impostaProporzionaleField = new Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastaleImpostaProporzionale();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastaleImpostaProporzionale ImpostaProporzionale {
            get {
                return this.impostaProporzionaleField;
            }
            set {
                this.impostaProporzionaleField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ImpostaCatastaleFissa {
            get {
                return this.impostaCatastaleFissaField;
            }
            set {
                this.impostaCatastaleFissaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastaleImpostaCatastaleTrustDisab ImpostaCatastaleTrustDisab {
            get {
                return this.impostaCatastaleTrustDisabField;
            }
            set {
                this.impostaCatastaleTrustDisabField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string ImpostaCatastaleDovuta {
            get {
                return this.impostaCatastaleDovutaField;
            }
            set {
                this.impostaCatastaleDovutaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string ImpostaCatastaleVersata {
            get {
                return this.impostaCatastaleVersataField;
            }
            set {
                this.impostaCatastaleVersataField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string CreditoImposta {
            get {
                return this.creditoImpostaField;
            }
            set {
                this.creditoImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string ImpostaCatastaleDaVersare {
            get {
                return this.impostaCatastaleDaVersareField;
            }
            set {
                this.impostaCatastaleDaVersareField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaProporzionaleSpecified {
            get {
                return this.impostaProporzionaleFieldSpecified;
            }
            set {
                this.impostaProporzionaleFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaCatastaleFissaSpecified {
            get {
                return this.impostaCatastaleFissaFieldSpecified;
            }
            set {
                this.impostaCatastaleFissaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaCatastaleTrustDisabSpecified {
            get {
                return this.impostaCatastaleTrustDisabFieldSpecified;
            }
            set {
                this.impostaCatastaleTrustDisabFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaCatastaleDovutaSpecified {
            get {
                return this.impostaCatastaleDovutaFieldSpecified;
            }
            set {
                this.impostaCatastaleDovutaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaCatastaleVersataSpecified {
            get {
                return this.impostaCatastaleVersataFieldSpecified;
            }
            set {
                this.impostaCatastaleVersataFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CreditoImpostaSpecified {
            get {
                return this.creditoImpostaFieldSpecified;
            }
            set {
                this.creditoImpostaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaCatastaleDaVersareSpecified {
            get {
                return this.impostaCatastaleDaVersareFieldSpecified;
            }
            set {
                this.impostaCatastaleDaVersareFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastaleImpostaProporzionale {
        
        private string impostaProporzionale_ImponibileField;
        
        private string impostaProporzionale_ImpostaField;
        
        private bool impostaProporzionale_ImponibileFieldSpecified;
        
        private bool impostaProporzionale_ImpostaFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ImpostaProporzionale_Imponibile {
            get {
                return this.impostaProporzionale_ImponibileField;
            }
            set {
                this.impostaProporzionale_ImponibileField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ImpostaProporzionale_Imposta {
            get {
                return this.impostaProporzionale_ImpostaField;
            }
            set {
                this.impostaProporzionale_ImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaProporzionale_ImponibileSpecified {
            get {
                return this.impostaProporzionale_ImponibileFieldSpecified;
            }
            set {
                this.impostaProporzionale_ImponibileFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaProporzionale_ImpostaSpecified {
            get {
                return this.impostaProporzionale_ImpostaFieldSpecified;
            }
            set {
                this.impostaProporzionale_ImpostaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneII_ImpostaCatastaleImpostaCatastaleTrustDisab {
        
        private string impostaCatastaleTrustDisab_ValoreField;
        
        private string impostaCatastaleTrustDisab_ImpostaField;
        
        private bool impostaCatastaleTrustDisab_ValoreFieldSpecified;
        
        private bool impostaCatastaleTrustDisab_ImpostaFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ImpostaCatastaleTrustDisab_Valore {
            get {
                return this.impostaCatastaleTrustDisab_ValoreField;
            }
            set {
                this.impostaCatastaleTrustDisab_ValoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ImpostaCatastaleTrustDisab_Imposta {
            get {
                return this.impostaCatastaleTrustDisab_ImpostaField;
            }
            set {
                this.impostaCatastaleTrustDisab_ImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaCatastaleTrustDisab_ValoreSpecified {
            get {
                return this.impostaCatastaleTrustDisab_ValoreFieldSpecified;
            }
            set {
                this.impostaCatastaleTrustDisab_ValoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaCatastaleTrustDisab_ImpostaSpecified {
            get {
                return this.impostaCatastaleTrustDisab_ImpostaFieldSpecified;
            }
            set {
                this.impostaCatastaleTrustDisab_ImpostaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneIII_TassaIpotecaria {
        
        private string circoscrizioni_NumeroField;
        
        private string circoscrizioni_ImpostaField;
        
        private bool circoscrizioni_NumeroFieldSpecified;
        
        private bool circoscrizioni_ImpostaFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Circoscrizioni_Numero {
            get {
                return this.circoscrizioni_NumeroField;
            }
            set {
                this.circoscrizioni_NumeroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Circoscrizioni_Imposta {
            get {
                return this.circoscrizioni_ImpostaField;
            }
            set {
                this.circoscrizioni_ImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool Circoscrizioni_NumeroSpecified {
            get {
                return this.circoscrizioni_NumeroFieldSpecified;
            }
            set {
                this.circoscrizioni_NumeroFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool Circoscrizioni_ImpostaSpecified {
            get {
                return this.circoscrizioni_ImpostaFieldSpecified;
            }
            set {
                this.circoscrizioni_ImpostaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneIV_ImpostaBollo {
        
        private string impostaBollo_CopiaConformeField;
        
        private string circoscrizioni_NumeroField;
        
        private string circoscrizioni_ImpostaField;
        
        private bool impostaBollo_CopiaConformeFieldSpecified;
        
        private bool circoscrizioni_NumeroFieldSpecified;
        
        private bool circoscrizioni_ImpostaFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ImpostaBollo_CopiaConforme {
            get {
                return this.impostaBollo_CopiaConformeField;
            }
            set {
                this.impostaBollo_CopiaConformeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Circoscrizioni_Numero {
            get {
                return this.circoscrizioni_NumeroField;
            }
            set {
                this.circoscrizioni_NumeroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Circoscrizioni_Imposta {
            get {
                return this.circoscrizioni_ImpostaField;
            }
            set {
                this.circoscrizioni_ImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaBollo_CopiaConformeSpecified {
            get {
                return this.impostaBollo_CopiaConformeFieldSpecified;
            }
            set {
                this.impostaBollo_CopiaConformeFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool Circoscrizioni_NumeroSpecified {
            get {
                return this.circoscrizioni_NumeroFieldSpecified;
            }
            set {
                this.circoscrizioni_NumeroFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool Circoscrizioni_ImpostaSpecified {
            get {
                return this.circoscrizioni_ImpostaFieldSpecified;
            }
            set {
                this.circoscrizioni_ImpostaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpeciali {
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpecialiFormalitaIpotecarie formalitaIpotecarieField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpecialiCopiaConforme copiaConformeField;
        
        private bool formalitaIpotecarieFieldSpecified;
        
        private bool copiaConformeFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpeciali() {
            this.copiaConformeField = new Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpecialiCopiaConforme();
            this.formalitaIpotecarieField = new Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpecialiFormalitaIpotecarie();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpecialiFormalitaIpotecarie FormalitaIpotecarie {
            get {
                return this.formalitaIpotecarieField;
            }
            set {
                this.formalitaIpotecarieField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpecialiCopiaConforme CopiaConforme {
            get {
                return this.copiaConformeField;
            }
            set {
                this.copiaConformeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FormalitaIpotecarieSpecified {
            get {
                return this.formalitaIpotecarieFieldSpecified;
            }
            set {
                this.formalitaIpotecarieFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CopiaConformeSpecified {
            get {
                return this.copiaConformeFieldSpecified;
            }
            set {
                this.copiaConformeFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpecialiFormalitaIpotecarie {
        
        private string circoscrizioni_NumeroField;
        
        private string circoscrizioni_ImportoField;
        
        private bool circoscrizioni_NumeroFieldSpecified;
        
        private bool circoscrizioni_ImportoFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Circoscrizioni_Numero {
            get {
                return this.circoscrizioni_NumeroField;
            }
            set {
                this.circoscrizioni_NumeroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Circoscrizioni_Importo {
            get {
                return this.circoscrizioni_ImportoField;
            }
            set {
                this.circoscrizioni_ImportoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool Circoscrizioni_NumeroSpecified {
            get {
                return this.circoscrizioni_NumeroFieldSpecified;
            }
            set {
                this.circoscrizioni_NumeroFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool Circoscrizioni_ImportoSpecified {
            get {
                return this.circoscrizioni_ImportoFieldSpecified;
            }
            set {
                this.circoscrizioni_ImportoFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneV_TributiSpecialiCopiaConforme {
        
        private string pagine_NumeroField;
        
        private string copiaConforme_ImportoField;
        
        private bool pagine_NumeroFieldSpecified;
        
        private bool copiaConforme_ImportoFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Pagine_Numero {
            get {
                return this.pagine_NumeroField;
            }
            set {
                this.pagine_NumeroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string CopiaConforme_Importo {
            get {
                return this.copiaConforme_ImportoField;
            }
            set {
                this.copiaConforme_ImportoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool Pagine_NumeroSpecified {
            get {
                return this.pagine_NumeroFieldSpecified;
            }
            set {
                this.pagine_NumeroFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CopiaConforme_ImportoSpecified {
            get {
                return this.copiaConforme_ImportoFieldSpecified;
            }
            set {
                this.copiaConforme_ImportoFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressi {
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaIpotecaria impostaIpotecariaField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaCatastale impostaCatastaleField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiTassaIpotecaria tassaIpotecariaField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaBollo impostaBolloField;
        
        private Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiTotaleDaVersare totaleDaVersareField;
        
        private bool impostaIpotecariaFieldSpecified;
        
        private bool impostaCatastaleFieldSpecified;
        
        private bool tassaIpotecariaFieldSpecified;
        
        private bool impostaBolloFieldSpecified;
        
        private bool totaleDaVersareFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressi() {
            this.totaleDaVersareField = new Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiTotaleDaVersare();
            this.impostaBolloField = new Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaBollo();
            this.tassaIpotecariaField = new Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiTassaIpotecaria();
            this.impostaCatastaleField = new Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaCatastale();
            this.impostaIpotecariaField = new Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaIpotecaria();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaIpotecaria ImpostaIpotecaria {
            get {
                return this.impostaIpotecariaField;
            }
            set {
                this.impostaIpotecariaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaCatastale ImpostaCatastale {
            get {
                return this.impostaCatastaleField;
            }
            set {
                this.impostaCatastaleField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiTassaIpotecaria TassaIpotecaria {
            get {
                return this.tassaIpotecariaField;
            }
            set {
                this.tassaIpotecariaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaBollo ImpostaBollo {
            get {
                return this.impostaBolloField;
            }
            set {
                this.impostaBolloField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiTotaleDaVersare TotaleDaVersare {
            get {
                return this.totaleDaVersareField;
            }
            set {
                this.totaleDaVersareField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaIpotecariaSpecified {
            get {
                return this.impostaIpotecariaFieldSpecified;
            }
            set {
                this.impostaIpotecariaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaCatastaleSpecified {
            get {
                return this.impostaCatastaleFieldSpecified;
            }
            set {
                this.impostaCatastaleFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TassaIpotecariaSpecified {
            get {
                return this.tassaIpotecariaFieldSpecified;
            }
            set {
                this.tassaIpotecariaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaBolloSpecified {
            get {
                return this.impostaBolloFieldSpecified;
            }
            set {
                this.impostaBolloFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleDaVersareSpecified {
            get {
                return this.totaleDaVersareFieldSpecified;
            }
            set {
                this.totaleDaVersareFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaIpotecaria {
        
        private string impostaIpotecaria_SanzioniField;
        
        private string impostaIpotecaria_InteressiField;
        
        private bool impostaIpotecaria_SanzioniFieldSpecified;
        
        private bool impostaIpotecaria_InteressiFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ImpostaIpotecaria_Sanzioni {
            get {
                return this.impostaIpotecaria_SanzioniField;
            }
            set {
                this.impostaIpotecaria_SanzioniField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ImpostaIpotecaria_Interessi {
            get {
                return this.impostaIpotecaria_InteressiField;
            }
            set {
                this.impostaIpotecaria_InteressiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaIpotecaria_SanzioniSpecified {
            get {
                return this.impostaIpotecaria_SanzioniFieldSpecified;
            }
            set {
                this.impostaIpotecaria_SanzioniFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaIpotecaria_InteressiSpecified {
            get {
                return this.impostaIpotecaria_InteressiFieldSpecified;
            }
            set {
                this.impostaIpotecaria_InteressiFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaCatastale {
        
        private string impostaCatastale_SanzioniField;
        
        private string impostaCatastale_InteressiField;
        
        private bool impostaCatastale_SanzioniFieldSpecified;
        
        private bool impostaCatastale_InteressiFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ImpostaCatastale_Sanzioni {
            get {
                return this.impostaCatastale_SanzioniField;
            }
            set {
                this.impostaCatastale_SanzioniField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ImpostaCatastale_Interessi {
            get {
                return this.impostaCatastale_InteressiField;
            }
            set {
                this.impostaCatastale_InteressiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaCatastale_SanzioniSpecified {
            get {
                return this.impostaCatastale_SanzioniFieldSpecified;
            }
            set {
                this.impostaCatastale_SanzioniFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaCatastale_InteressiSpecified {
            get {
                return this.impostaCatastale_InteressiFieldSpecified;
            }
            set {
                this.impostaCatastale_InteressiFieldSpecified = value;
            }
        }
    }
}
