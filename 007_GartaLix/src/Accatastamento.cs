namespace GartaLix {
    using System.Xml.Serialization;


    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSost {
        
        private System.Collections.Generic.List<Soggetto2_Type> erediField;
        
        private System.Collections.Generic.List<EstremiRegistrazione_Type> registrazioneTestamentoField;
        
        private EstremiRegistrazione_Type reintegroDirittiField;
        
        private Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaInterdetti presenzaInterdettiField;
        
        private Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaRinuncia presenzaRinunciaField;
        
        private Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostAziende aziendeField;
        
        private Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostNavi naviField;
        
        private Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostAeromobili aeromobiliField;
        
        private bool erediFieldSpecified;
        
        private bool registrazioneTestamentoFieldSpecified;
        
        private bool reintegroDirittiFieldSpecified;
        
        private bool presenzaInterdettiFieldSpecified;
        
        private bool presenzaRinunciaFieldSpecified;
        
        private bool aziendeFieldSpecified;
        
        private bool naviFieldSpecified;
        
        private bool aeromobiliFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSost() {
			this.aeromobiliField = new Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostAeromobili();
			this.naviField = new Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostNavi();
			this.aziendeField = new Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostAziende();
			this.presenzaRinunciaField = new Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaRinuncia();
			this.presenzaInterdettiField = new Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaInterdetti();
			this.reintegroDirittiField = new EstremiRegistrazione_Type();
			this.registrazioneTestamentoField = new System.Collections.Generic.List<EstremiRegistrazione_Type>();
			this.erediField = new System.Collections.Generic.List<Soggetto2_Type>();
		}
        
        [System.Xml.Serialization.XmlElementAttribute("Eredi", Order=0)]
        public System.Collections.Generic.List<Soggetto2_Type> Eredi {
            get {
                return this.erediField;
            }
            set {
                this.erediField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("RegistrazioneTestamento", Order=1)]
        public System.Collections.Generic.List<EstremiRegistrazione_Type> RegistrazioneTestamento {
            get {
                return this.registrazioneTestamentoField;
            }
            set {
                this.registrazioneTestamentoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public EstremiRegistrazione_Type ReintegroDiritti {
            get {
                return this.reintegroDirittiField;
            }
            set {
                this.reintegroDirittiField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaInterdetti PresenzaInterdetti {
            get {
                return this.presenzaInterdettiField;
            }
            set {
                this.presenzaInterdettiField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaRinuncia PresenzaRinuncia {
            get {
                return this.presenzaRinunciaField;
            }
            set {
                this.presenzaRinunciaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostAziende Aziende {
            get {
                return this.aziendeField;
            }
            set {
                this.aziendeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostNavi Navi {
            get {
                return this.naviField;
            }
            set {
                this.naviField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostAeromobili Aeromobili {
            get {
                return this.aeromobiliField;
            }
            set {
                this.aeromobiliField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ErediSpecified {
            get {
                return this.erediFieldSpecified;
            }
            set {
                this.erediFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RegistrazioneTestamentoSpecified {
            get {
                return this.registrazioneTestamentoFieldSpecified;
            }
            set {
                this.registrazioneTestamentoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ReintegroDirittiSpecified {
            get {
                return this.reintegroDirittiFieldSpecified;
            }
            set {
                this.reintegroDirittiFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PresenzaInterdettiSpecified {
            get {
                return this.presenzaInterdettiFieldSpecified;
            }
            set {
                this.presenzaInterdettiFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PresenzaRinunciaSpecified {
            get {
                return this.presenzaRinunciaFieldSpecified;
            }
            set {
                this.presenzaRinunciaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AziendeSpecified {
            get {
                return this.aziendeFieldSpecified;
            }
            set {
                this.aziendeFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NaviSpecified {
            get {
                return this.naviFieldSpecified;
            }
            set {
                this.naviFieldSpecified = value;
            }
        }
        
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

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaInterdetti {
        
        private IdentificazioneRigo_Type identificazioneSoggettoField;
        
        private string certificatoreField;
        
        private bool identificazioneSoggettoFieldSpecified;
        
        private bool certificatoreFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaInterdetti() {
			this.identificazioneSoggettoField = new IdentificazioneRigo_Type();
		}
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public IdentificazioneRigo_Type IdentificazioneSoggetto {
            get {
                return this.identificazioneSoggettoField;
            }
            set {
                this.identificazioneSoggettoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Certificatore {
            get {
                return this.certificatoreField;
            }
            set {
                this.certificatoreField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IdentificazioneSoggettoSpecified {
            get {
                return this.identificazioneSoggettoFieldSpecified;
            }
            set {
                this.identificazioneSoggettoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CertificatoreSpecified {
            get {
                return this.certificatoreFieldSpecified;
            }
            set {
                this.certificatoreFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaRinuncia {
        
        private IdentificazioneRigo_Type identificazioneSoggettoField;
        
        private EstremiRegistrazione_Type registrazioneRinunciaField;
        
        private bool identificazioneSoggettoFieldSpecified;
        
        private bool registrazioneRinunciaFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaRinuncia() {
			this.registrazioneRinunciaField = new EstremiRegistrazione_Type();
			this.identificazioneSoggettoField = new IdentificazioneRigo_Type();
		}
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public IdentificazioneRigo_Type IdentificazioneSoggetto {
            get {
                return this.identificazioneSoggettoField;
            }
            set {
                this.identificazioneSoggettoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public EstremiRegistrazione_Type RegistrazioneRinuncia {
            get {
                return this.registrazioneRinunciaField;
            }
            set {
                this.registrazioneRinunciaField = value;      
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IdentificazioneSoggettoSpecified {
            get {
                return this.identificazioneSoggettoFieldSpecified;
            }
            set {
                this.identificazioneSoggettoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RegistrazioneRinunciaSpecified {
            get {
                return this.registrazioneRinunciaFieldSpecified;
            }
            set {
                this.registrazioneRinunciaFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostAziende {
        
        private string dataDepositoField;
        
        private string cameraCommercioField;
        
        private bool dataDepositoFieldSpecified;
        
        private bool cameraCommercioFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string DataDeposito {
            get {
                return this.dataDepositoField;
            }
            set {
                this.dataDepositoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string CameraCommercio {
            get {
                return this.cameraCommercioField;
            }
            set {
                this.cameraCommercioField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataDepositoSpecified {
            get {
                return this.dataDepositoFieldSpecified;
            }
            set {
                this.dataDepositoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CameraCommercioSpecified {
            get {
                return this.cameraCommercioFieldSpecified;
            }
            set {
                this.cameraCommercioFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostNavi {
        
        private string siglaUfficioIscrizioneField;
        
        private string annoIscrizioneField;
        
        private string numeroIscrizioneField;
        
        private bool siglaUfficioIscrizioneFieldSpecified;
        
        private bool annoIscrizioneFieldSpecified;
        
        private bool numeroIscrizioneFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string SiglaUfficioIscrizione {
            get {
                return this.siglaUfficioIscrizioneField;
            }
            set {
                this.siglaUfficioIscrizioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string AnnoIscrizione {
            get {
                return this.annoIscrizioneField;
            }
            set {
                this.annoIscrizioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string NumeroIscrizione {
            get {
                return this.numeroIscrizioneField;
            }
            set {
                this.numeroIscrizioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SiglaUfficioIscrizioneSpecified {
            get {
                return this.siglaUfficioIscrizioneFieldSpecified;
            }
            set {
                this.siglaUfficioIscrizioneFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AnnoIscrizioneSpecified {
            get {
                return this.annoIscrizioneFieldSpecified;
            }
            set {
                this.annoIscrizioneFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NumeroIscrizioneSpecified {
            get {
                return this.numeroIscrizioneFieldSpecified;
            }
            set {
                this.numeroIscrizioneFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostAeromobili {
        
        private string nazionalitaField;
        
        private string annoImmatricolazioneField;
        
        private string numeroImmatricolazioneField;
        
        private bool nazionalitaFieldSpecified;
        
        private bool annoImmatricolazioneFieldSpecified;
        
        private bool numeroImmatricolazioneFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Nazionalita {
            get {
                return this.nazionalitaField;
            }
            set {
                this.nazionalitaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string AnnoImmatricolazione {
            get {
                return this.annoImmatricolazioneField;
            }
            set {
                this.annoImmatricolazioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string NumeroImmatricolazione {
            get {
                return this.numeroImmatricolazioneField;
            }
            set {
                this.numeroImmatricolazioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NazionalitaSpecified {
            get {
                return this.nazionalitaFieldSpecified;
            }
            set {
                this.nazionalitaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AnnoImmatricolazioneSpecified {
            get {
                return this.annoImmatricolazioneFieldSpecified;
            }
            set {
                this.annoImmatricolazioneFieldSpecified = value;
            }
        }
        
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
