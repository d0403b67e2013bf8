namespace GartaLix {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEGAgevolazioniImposteIpocatastali {
        
        private string agevolazioniImposteIpocatastaliNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> agevolazioniImposteIpocatastaliAllField;
        
        private bool agevolazioniImposteIpocatastaliNumFieldSpecified;
        
        private bool agevolazioniImposteIpocatastaliAllFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEGAgevolazioniImposteIpocatastali() {
            this.agevolazioniImposteIpocatastaliAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string AgevolazioniImposteIpocatastaliNum {
            get {
                return this.agevolazioniImposteIpocatastaliNumField;
            }
            set {
                this.agevolazioniImposteIpocatastaliNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("AgevolazioniImposteIpocatastaliAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> AgevolazioniImposteIpocatastaliAll {
            get {
                return this.agevolazioniImposteIpocatastaliAllField;
            }
            set {
                this.agevolazioniImposteIpocatastaliAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioniImposteIpocatastaliNumSpecified {
            get {
                return this.agevolazioniImposteIpocatastaliNumFieldSpecified;
            }
            set {
                this.agevolazioniImposteIpocatastaliNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioniImposteIpocatastaliAllSpecified {
            get {
                return this.agevolazioniImposteIpocatastaliAllFieldSpecified;
            }
            set {
                this.agevolazioniImposteIpocatastaliAllFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEGRiduzioniImposteSuccessione {
        
        private string riduzioniImposteSuccessioneNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> riduzioniImposteSuccessioneAllField;
        
        private bool riduzioniImposteSuccessioneNumFieldSpecified;
        
        private bool riduzioniImposteSuccessioneAllFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEGRiduzioniImposteSuccessione() {
            this.riduzioniImposteSuccessioneAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string RiduzioniImposteSuccessioneNum {
            get {
                return this.riduzioniImposteSuccessioneNumField;
            }
            set {
                this.riduzioniImposteSuccessioneNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("RiduzioniImposteSuccessioneAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> RiduzioniImposteSuccessioneAll {
            get {
                return this.riduzioniImposteSuccessioneAllField;
            }
            set {
                this.riduzioniImposteSuccessioneAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RiduzioniImposteSuccessioneNumSpecified {
            get {
                return this.riduzioniImposteSuccessioneNumFieldSpecified;
            }
            set {
                this.riduzioniImposteSuccessioneNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RiduzioniImposteSuccessioneAllSpecified {
            get {
                return this.riduzioniImposteSuccessioneAllFieldSpecified;
            }
            set {
                this.riduzioniImposteSuccessioneAllFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEH {
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModulo primoModuloField;

        private System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHModulo> moduloField;
        
        private bool primoModuloFieldSpecified;
        
        private bool moduloFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEH() {
            this.moduloField = new System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHModulo>();
            this.primoModuloField = new Dichiarazione_SUC_TypeQuadroEHPrimoModulo();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModulo PrimoModulo {
            get {
                return this.primoModuloField;
            }
            set {
                this.primoModuloField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Modulo", Order=1)]
        public System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHModulo> Modulo {
            get {
                return this.moduloField;
            }
            set {
                this.moduloField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PrimoModuloSpecified {
            get {
                return this.primoModuloFieldSpecified;
            }
            set {
                this.primoModuloFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ModuloSpecified {
            get {
                return this.moduloFieldSpecified;
            }
            set {
                this.moduloFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModulo {
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSost sezioneI_DichSostField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasa sezioneII_AgevPrimaCasaField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIII_CreditoImposta sezioneIII_CreditoImpostaField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduz sezioneIV_AltreAgevRiduzField;
        
        private bool sezioneI_DichSostFieldSpecified;
        
        private bool sezioneII_AgevPrimaCasaFieldSpecified;
        
        private bool sezioneIII_CreditoImpostaFieldSpecified;
        
        private bool sezioneIV_AltreAgevRiduzFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEHPrimoModulo() {
            this.sezioneIV_AltreAgevRiduzField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduz();
            this.sezioneIII_CreditoImpostaField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIII_CreditoImposta();
            this.sezioneII_AgevPrimaCasaField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasa();
            this.sezioneI_DichSostField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSost();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSost SezioneI_DichSost {
            get {
                return this.sezioneI_DichSostField;
            }
            set {
                this.sezioneI_DichSostField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasa SezioneII_AgevPrimaCasa {
            get {
                return this.sezioneII_AgevPrimaCasaField;
            }
            set {
                this.sezioneII_AgevPrimaCasaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIII_CreditoImposta SezioneIII_CreditoImposta {
            get {
                return this.sezioneIII_CreditoImpostaField;
            }
            set {
                this.sezioneIII_CreditoImpostaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduz SezioneIV_AltreAgevRiduz {
            get {
                return this.sezioneIV_AltreAgevRiduzField;
            }
            set {
                this.sezioneIV_AltreAgevRiduzField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneI_DichSostSpecified {
            get {
                return this.sezioneI_DichSostFieldSpecified;
            }
            set {
                this.sezioneI_DichSostFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneII_AgevPrimaCasaSpecified {
            get {
                return this.sezioneII_AgevPrimaCasaFieldSpecified;
            }
            set {
                this.sezioneII_AgevPrimaCasaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneIII_CreditoImpostaSpecified {
            get {
                return this.sezioneIII_CreditoImpostaFieldSpecified;
            }
            set {
                this.sezioneIII_CreditoImpostaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneIV_AltreAgevRiduzSpecified {
            get {
                return this.sezioneIV_AltreAgevRiduzFieldSpecified;
            }
            set {
                this.sezioneIV_AltreAgevRiduzFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSost {
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostPresentatore presentatoreField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefunto datiDefuntoField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDichiarante dichiaranteField;
        
        private System.Collections.Generic.List<Soggetto2_Type> erediField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamento testamentoField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostReintegroDiritti reintegroDirittiField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostInterdetti interdettiField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostRinuncia rinunciaField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostSeparazione separazioneField;
        
        private sbyte flagNoScioglimentoUnioneCivileField;
        
        private bool flagNoScioglimentoUnioneCivileFieldSpecified;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostAziende aziendeField;
        
        private sbyte flagProspettoField;
        
        private bool flagProspettoFieldSpecified;
        
        private sbyte flagInventariField;
        
        private bool flagInventariFieldSpecified;
        
        private sbyte flagPassivitaField;
        
        private bool flagPassivitaFieldSpecified;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostNavi naviField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostAeromobili aeromobiliField;
        
        private sbyte firmaDichiaranteField;
        
        private bool presentatoreFieldSpecified;
        
        private bool datiDefuntoFieldSpecified;
        
        private bool dichiaranteFieldSpecified;
        
        private bool erediFieldSpecified;
        
        private bool testamentoFieldSpecified;
        
        private bool unioneCivileFieldSpecified;
        
        private bool reintegroDirittiFieldSpecified;
        
        private bool interdettiFieldSpecified;
        
        private bool rinunciaFieldSpecified;
        
        private bool separazioneFieldSpecified;
        
        private bool aziendeFieldSpecified;
        
        private bool naviFieldSpecified;
        
        private bool aeromobiliFieldSpecified;
        
        private bool firmaDichiaranteFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSost() {
            this.aeromobiliField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostAeromobili();
            this.naviField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostNavi();
            this.aziendeField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostAziende();
            this.separazioneField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostSeparazione();
            this.rinunciaField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostRinuncia();
            this.interdettiField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostInterdetti();
            this.reintegroDirittiField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostReintegroDiritti();
            this.testamentoField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamento();
            this.erediField = new System.Collections.Generic.List<Soggetto2_Type>();
            this.dichiaranteField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDichiarante();
            this.datiDefuntoField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefunto();
            this.presentatoreField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostPresentatore();
            this.flagNoScioglimentoUnioneCivileField = ((sbyte)(1));
            this.flagProspettoField = ((sbyte)(1));
            this.flagInventariField = ((sbyte)(1));
            this.flagPassivitaField = ((sbyte)(1));
            this.firmaDichiaranteField = ((sbyte)(1));
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostPresentatore Presentatore {
            get {
                return this.presentatoreField;
            }
            set {
                this.presentatoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefunto DatiDefunto {
            get {
                return this.datiDefuntoField;
            }
            set {
                this.datiDefuntoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDichiarante Dichiarante {
            get {
                return this.dichiaranteField;
            }
            set {
                this.dichiaranteField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Eredi", Order=3)]
        public System.Collections.Generic.List<Soggetto2_Type> Eredi {
            get {
                return this.erediField;
            }
            set {
                this.erediField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamento Testamento {
            get {
                return this.testamentoField;
            }
            set {
                this.testamentoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostReintegroDiritti ReintegroDiritti {
            get {
                return this.reintegroDirittiField;
            }
            set {
                this.reintegroDirittiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostInterdetti Interdetti {
            get {
                return this.interdettiField;
            }
            set {
                this.interdettiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostRinuncia Rinuncia {
            get {
                return this.rinunciaField;
            }
            set {
                this.rinunciaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostSeparazione Separazione {
            get {
                return this.separazioneField;
            }
            set {
                this.separazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public sbyte FlagNoScioglimentoUnioneCivile {
            get {
                return this.flagNoScioglimentoUnioneCivileField;
            }
            set {
                this.flagNoScioglimentoUnioneCivileField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagNoScioglimentoUnioneCivileSpecified {
            get {
                return this.flagNoScioglimentoUnioneCivileFieldSpecified;
            }
            set {
                this.flagNoScioglimentoUnioneCivileFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostAziende Aziende {
            get {
                return this.aziendeField;
            }
            set {
                this.aziendeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public sbyte FlagProspetto {
            get {
                return this.flagProspettoField;
            }
            set {
                this.flagProspettoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagProspettoSpecified {
            get {
                return this.flagProspettoFieldSpecified;
            }
            set {
                this.flagProspettoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public sbyte FlagInventari {
            get {
                return this.flagInventariField;
            }
            set {
                this.flagInventariField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagInventariSpecified {
            get {
                return this.flagInventariFieldSpecified;
            }
            set {
                this.flagInventariFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public sbyte FlagPassivita {
            get {
                return this.flagPassivitaField;
            }
            set {
                this.flagPassivitaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagPassivitaSpecified {
            get {
                return this.flagPassivitaFieldSpecified;
            }
            set {
                this.flagPassivitaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostNavi Navi {
            get {
                return this.naviField;
            }
            set {
                this.naviField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostAeromobili Aeromobili {
            get {
                return this.aeromobiliField;
            }
            set {
                this.aeromobiliField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public sbyte FirmaDichiarante {
            get {
                return this.firmaDichiaranteField;
            }
            set {
                this.firmaDichiaranteField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PresentatoreSpecified {
            get {
                return this.presentatoreFieldSpecified;
            }
            set {
                this.presentatoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiDefuntoSpecified {
            get {
                return this.datiDefuntoFieldSpecified;
            }
            set {
                this.datiDefuntoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DichiaranteSpecified {
            get {
                return this.dichiaranteFieldSpecified;
            }
            set {
                this.dichiaranteFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ErediSpecified {
            get {
                return this.erediFieldSpecified;
            }
            set {
                this.erediFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TestamentoSpecified {
            get {
                return this.testamentoFieldSpecified;
            }
            set {
                this.testamentoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool UnioneCivileSpecified {
            get {
                return this.unioneCivileFieldSpecified;
            }
            set {
                this.unioneCivileFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ReintegroDirittiSpecified {
            get {
                return this.reintegroDirittiFieldSpecified;
            }
            set {
                this.reintegroDirittiFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool InterdettiSpecified {
            get {
                return this.interdettiFieldSpecified;
            }
            set {
                this.interdettiFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RinunciaSpecified {
            get {
                return this.rinunciaFieldSpecified;
            }
            set {
                this.rinunciaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SeparazioneSpecified {
            get {
                return this.separazioneFieldSpecified;
            }
            set {
                this.separazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AziendeSpecified {
            get {
                return this.aziendeFieldSpecified;
            }
            set {
                this.aziendeFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NaviSpecified {
            get {
                return this.naviFieldSpecified;
            }
            set {
                this.naviFieldSpecified = value;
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
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FirmaDichiaranteSpecified {
            get {
                return this.firmaDichiaranteFieldSpecified;
            }
            set {
                this.firmaDichiaranteFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostPresentatore : Dati_Anagrafici_Type {
        
        private string codiceFiscaleField;
        
        private bool codiceFiscaleFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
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
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefunto {
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoDatiAnagrafici datiAnagraficiField;
        
        private object itemField;
        
        private bool datiAnagraficiFieldSpecified;
        
        private bool itemFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefunto() {
            this.datiAnagraficiField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoDatiAnagrafici();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoDatiAnagrafici DatiAnagrafici {
            get {
                return this.datiAnagraficiField;
            }
            set {
                this.datiAnagraficiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Decesso", typeof(Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoDecesso), Order=1)]
        [System.Xml.Serialization.XmlElementAttribute("MortePresunta", typeof(Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoMortePresunta), Order=1)]
        public object Item {
            get {
                return this.itemField;
            }
            set {
                this.itemField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiAnagraficiSpecified {
            get {
                return this.datiAnagraficiFieldSpecified;
            }
            set {
                this.datiAnagraficiFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ItemSpecified {
            get {
                return this.itemFieldSpecified;
            }
            set {
                this.itemFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoDatiAnagrafici : Dati_Anagrafici_Type {
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoDecesso {
        
        private sbyte flagDecedutoField;
        
        private string dataDecessoField;
        
        private string comuneField;
        
        private string provinciaField;
        
        private bool flagDecedutoFieldSpecified;
        
        private bool dataDecessoFieldSpecified;
        
        private bool comuneFieldSpecified;
        
        private bool provinciaFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public sbyte FlagDeceduto {
            get {
                return this.flagDecedutoField;
            }
            set {
                this.flagDecedutoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string DataDecesso {
            get {
                return this.dataDecessoField;
            }
            set {
                this.dataDecessoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Comune {
            get {
                return this.comuneField;
            }
            set {
                this.comuneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string Provincia {
            get {
                return this.provinciaField;
            }
            set {
                this.provinciaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagDecedutoSpecified {
            get {
                return this.flagDecedutoFieldSpecified;
            }
            set {
                this.flagDecedutoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataDecessoSpecified {
            get {
                return this.dataDecessoFieldSpecified;
            }
            set {
                this.dataDecessoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ComuneSpecified {
            get {
                return this.comuneFieldSpecified;
            }
            set {
                this.comuneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ProvinciaSpecified {
            get {
                return this.provinciaFieldSpecified;
            }
            set {
                this.provinciaFieldSpecified = value;
            }
        }
    }
}
