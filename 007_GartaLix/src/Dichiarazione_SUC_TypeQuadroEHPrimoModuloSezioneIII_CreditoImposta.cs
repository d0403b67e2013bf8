using System.Xml.Serialization;

namespace GartaLix {

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIII_CreditoImposta {
        
        private TipoImposta_Type tipologiaImpostaField;
        
        private string impostaField;
        
        private EstremiRegistrazione_Type registrazioneAcquistoField;
        
        private EstremiRegistrazione_Type registrazioneVenditaField;
        
        private sbyte firmaDichiaranteField;
        
        private bool tipologiaImpostaFieldSpecified;
        
        private bool impostaFieldSpecified;
        
        private bool registrazioneAcquistoFieldSpecified;
        
        private bool registrazioneVenditaFieldSpecified;
        
        private bool firmaDichiaranteFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIII_CreditoImposta() {
            this.registrazioneVenditaField = new EstremiRegistrazione_Type();
            this.registrazioneAcquistoField = new EstremiRegistrazione_Type();
            this.firmaDichiaranteField = 1;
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
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public sbyte FirmaDichiarante {
            get {
                return this.firmaDichiaranteField;
            }
            set {
                this.firmaDichiaranteField = value;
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
}
