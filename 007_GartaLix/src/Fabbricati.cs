namespace GartaLix {
    using System.Xml.Serialization;


    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEHModuloImmobilePrincipale {
        
        private Dichiarazione_SUC_TypeQuadroEHModuloImmobilePrincipaleLuogo luogoField;
        
        private string sezioneUrbanaField;
        
        private DatiCatastali_Type datiCatastaliField;
        
        private bool luogoFieldSpecified;
        
        private bool sezioneUrbanaFieldSpecified;
        
        private bool datiCatastaliFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEHModuloImmobilePrincipale() {
			this.datiCatastaliField = new DatiCatastali_Type();
			this.luogoField = new Dichiarazione_SUC_TypeQuadroEHModuloImmobilePrincipaleLuogo();
		}
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHModuloImmobilePrincipaleLuogo Luogo {
            get {
                return this.luogoField;
            }
            set {
                this.luogoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string SezioneUrbana {
            get {
                return this.sezioneUrbanaField;
            }
            set {
                this.sezioneUrbanaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public DatiCatastali_Type DatiCatastali {
            get {
                return this.datiCatastaliField;
            }
            set {
                this.datiCatastaliField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool LuogoSpecified {
            get {
                return this.luogoFieldSpecified;
            }
            set {
                this.luogoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneUrbanaSpecified {
            get {
                return this.sezioneUrbanaFieldSpecified;
            }
            set {
                this.sezioneUrbanaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiCatastaliSpecified {
            get {
                return this.datiCatastaliFieldSpecified;
            }
            set {
                this.datiCatastaliFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEHModuloImmobilePrincipaleLuogo {
        
        private string provinciaField;
        
        private string comuneField;
        
        private string codiceComuneField;
        
        private string indirizzoField;
        
        private bool provinciaFieldSpecified;
        
        private bool comuneFieldSpecified;
        
        private bool codiceComuneFieldSpecified;
        
        private bool indirizzoFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Provincia {
            get {
                return this.provinciaField;
            }
            set {
                this.provinciaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Comune {
            get {
                return this.comuneField;
            }
            set {
                this.comuneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string CodiceComune {
            get {
                return this.codiceComuneField;
            }
            set {
                this.codiceComuneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string Indirizzo {
            get {
                return this.indirizzoField;
            }
            set {
                this.indirizzoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ProvinciaSpecified {
            get {
                return this.provinciaFieldSpecified;
            }
            set {
                this.provinciaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ComuneSpecified {
            get {
                return this.comuneFieldSpecified;
            }
            set {
                this.comuneFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceComuneSpecified {
            get {
                return this.codiceComuneFieldSpecified;
            }
            set {
                this.codiceComuneFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IndirizzoSpecified {
            get {
                return this.indirizzoFieldSpecified;
            }
            set {
                this.indirizzoFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEHModuloSezioneIII_CreditoImposta {
        
        private TipoImposta_Type tipologiaImpostaField;
        
        private string impostaField;
        
        private EstremiRegistrazione_Type registrazioneAcquistoField;
        
        private EstremiRegistrazione_Type registrazioneVenditaField;
        
        private bool tipologiaImpostaFieldSpecified;
        
        private bool impostaFieldSpecified;
        
        private bool registrazioneAcquistoFieldSpecified;
        
        private bool registrazioneVenditaFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneIII_CreditoImposta() {
			this.registrazioneVenditaField = new EstremiRegistrazione_Type();
			this.registrazioneAcquistoField = new EstremiRegistrazione_Type();
		}
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public TipoImposta_Type TipologiaImposta {
            get {
                return this.tipologiaImpostaField;
            }
            set {
                this.tipologiaImpostaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Imposta {
            get {
                return this.impostaField;
            }
            set {
                this.impostaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public EstremiRegistrazione_Type RegistrazioneAcquisto {
            get {
                return this.registrazioneAcquistoField;
            }
            set {
                this.registrazioneAcquistoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public EstremiRegistrazione_Type RegistrazioneVendita {
            get {
                return this.registrazioneVenditaField;
            }
            set {
                this.registrazioneVenditaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipologiaImpostaSpecified {
            get {
                return this.tipologiaImpostaFieldSpecified;
            }
            set {
                this.tipologiaImpostaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaSpecified {
            get {
                return this.impostaFieldSpecified;
            }
            set {
                this.impostaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RegistrazioneAcquistoSpecified {
            get {
                return this.registrazioneAcquistoFieldSpecified;
            }
            set {
                this.registrazioneAcquistoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RegistrazioneVenditaSpecified {
            get {
                return this.registrazioneVenditaFieldSpecified;
            }
            set {
                this.registrazioneVenditaFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeModulo3 {
        
        private string datiPerVolturaCatastaleField;
        
        private bool datiPerVolturaCatastaleFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string DatiPerVolturaCatastale {
            get {
                return this.datiPerVolturaCatastaleField;
            }
            set {
                this.datiPerVolturaCatastaleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiPerVolturaCatastaleSpecified {
            get {
                return this.datiPerVolturaCatastaleFieldSpecified;
            }
            set {
                this.datiPerVolturaCatastaleFieldSpecified = value;
            }
        }
    }
}
