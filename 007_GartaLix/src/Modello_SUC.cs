using System;
using System.Xml.Serialization;
using System.Xml.Schema;
using System.ComponentModel;

namespace GartaLix {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    public class Soggetto_Type {
        
        private string codiceFiscaleField;
        
        private bool codiceFiscaleFieldSpecified;
        
        private TipoSoggetto_Type tipoSoggettoField;
        
        private bool tipoSoggettoFieldSpecified;
        
        private sbyte rinunciaField;
        
        private bool rinunciaFieldSpecified;
        
        private GradoParentela_Type gradoParentelaField;
        
        private bool gradoParentelaFieldSpecified;
        
        private sbyte portatoreHandicapField;
        
        private bool portatoreHandicapFieldSpecified;
        
        private object itemField;
        
        private bool itemFieldSpecified;
        
        private Soggetto_TypeResidenzaEstera residenzaEsteraField;
        
        private bool residenzaEsteraFieldSpecified;
        
        private Soggetto_TypeSuccessionePerRappresentazione successionePerRappresentazioneField;
        
        private bool successionePerRappresentazioneFieldSpecified;
        
        private Soggetto_TypeTrust trustField;
        
        private bool trustFieldSpecified;

        /// <remarks/>
        public Soggetto_Type() {
            this.trustField = new Soggetto_TypeTrust();
            this.successionePerRappresentazioneField = new Soggetto_TypeSuccessionePerRappresentazione();
            this.residenzaEsteraField = new Soggetto_TypeResidenzaEstera();
        }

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

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public TipoSoggetto_Type TipoSoggetto {
            get {
                return this.tipoSoggettoField;
            }
            set {
                this.tipoSoggettoField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipoSoggettoSpecified {
            get {
                return this.tipoSoggettoFieldSpecified;
            }
            set {
                this.tipoSoggettoFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public sbyte Rinuncia {
            get {
                return this.rinunciaField;
            }
            set {
                this.rinunciaField = value;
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
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public GradoParentela_Type GradoParentela {
            get {
                return this.gradoParentelaField;
            }
            set {
                this.gradoParentelaField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool GradoParentelaSpecified {
            get {
                return this.gradoParentelaFieldSpecified;
            }
            set {
                this.gradoParentelaFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public sbyte PortatoreHandicap {
            get {
                return this.portatoreHandicapField;
            }
            set {
                this.portatoreHandicapField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PortatoreHandicapSpecified {
            get {
                return this.portatoreHandicapFieldSpecified;
            }
            set {
                this.portatoreHandicapFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Denominazione", typeof(string), Order=5)]
        [System.Xml.Serialization.XmlElementAttribute("DatiAnagrafici", typeof(Dati_Anagrafici_Type), Order=5)]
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
        public bool ItemSpecified {
            get {
                return this.itemFieldSpecified;
            }
            set {
                this.itemFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public Soggetto_TypeResidenzaEstera ResidenzaEstera {
            get {
                return this.residenzaEsteraField;
            }
            set {
                this.residenzaEsteraField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ResidenzaEsteraSpecified {
            get {
                return this.residenzaEsteraFieldSpecified;
            }
            set {
                this.residenzaEsteraFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public Soggetto_TypeSuccessionePerRappresentazione SuccessionePerRappresentazione {
            get {
                return this.successionePerRappresentazioneField;
            }
            set {
                this.successionePerRappresentazioneField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SuccessionePerRappresentazioneSpecified {
            get {
                return this.successionePerRappresentazioneFieldSpecified;
            }
            set {
                this.successionePerRappresentazioneFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public Soggetto_TypeTrust Trust {
            get {
                return this.trustField;
            }
            set {
                this.trustField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TrustSpecified {
            get {
                return this.trustFieldSpecified;
            }
            set {
                this.trustFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:common:v3")]
    public class Residenza_Estera_Type {
        
        private string codiceStatoEsteroField;
        
        private bool codiceStatoEsteroFieldSpecified;
        
        private string statoFederatoField;
        
        private bool statoFederatoFieldSpecified;
        
        private string localitaEsteroField;
        
        private bool localitaEsteroFieldSpecified;
        
        private string indirizzoEsteroField;
        
        private bool indirizzoEsteroFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string CodiceStatoEstero {
            get {
                return this.codiceStatoEsteroField;
            }
            set {
                this.codiceStatoEsteroField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceStatoEsteroSpecified {
            get {
                return this.codiceStatoEsteroFieldSpecified;
            }
            set {
                this.codiceStatoEsteroFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string StatoFederato {
            get {
                return this.statoFederatoField;
            }
            set {
                this.statoFederatoField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool StatoFederatoSpecified {
            get {
                return this.statoFederatoFieldSpecified;
            }
            set {
                this.statoFederatoFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string LocalitaEstero {
            get {
                return this.localitaEsteroField;
            }
            set {
                this.localitaEsteroField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool LocalitaEsteroSpecified {
            get {
                return this.localitaEsteroFieldSpecified;
            }
            set {
                this.localitaEsteroFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string IndirizzoEstero {
            get {
                return this.indirizzoEsteroField;
            }
            set {
                this.indirizzoEsteroField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IndirizzoEsteroSpecified {
            get {
                return this.indirizzoEsteroFieldSpecified;
            }
            set {
                this.indirizzoEsteroFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Soggetto_TypeResidenzaEstera : Residenza_Estera_Type {
        
        private string statoEsteroField;
        
        private bool statoEsteroFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string StatoEstero {
            get {
                return this.statoEsteroField;
            }
            set {
                this.statoEsteroField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool StatoEsteroSpecified {
            get {
                return this.statoEsteroFieldSpecified;
            }
            set {
                this.statoEsteroFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Soggetto_TypeSuccessionePerRappresentazione {
        
        private string codiceFiscaleSoggettoRappresentatoField;
        
        private bool codiceFiscaleSoggettoRappresentatoFieldSpecified;
        
        private GradoParentela2_Type gradoParentelaField;
        
        private bool gradoParentelaFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string CodiceFiscaleSoggettoRappresentato {
            get {
                return this.codiceFiscaleSoggettoRappresentatoField;
            }
            set {
                this.codiceFiscaleSoggettoRappresentatoField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceFiscaleSoggettoRappresentatoSpecified {
            get {
                return this.codiceFiscaleSoggettoRappresentatoFieldSpecified;
            }
            set {
                this.codiceFiscaleSoggettoRappresentatoFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public GradoParentela2_Type GradoParentela {
            get {
                return this.gradoParentelaField;
            }
            set {
                this.gradoParentelaField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool GradoParentelaSpecified {
            get {
                return this.gradoParentelaFieldSpecified;
            }
            set {
                this.gradoParentelaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Soggetto_TypeTrust {
        
        private string codiceFiscaleTrustField;
        
        private bool codiceFiscaleTrustFieldSpecified;
        
        private string codiceFiscaleBeneficiarioField;
        
        private bool codiceFiscaleBeneficiarioFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string CodiceFiscaleTrust {
            get {
                return this.codiceFiscaleTrustField;
            }
            set {
                this.codiceFiscaleTrustField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceFiscaleTrustSpecified {
            get {
                return this.codiceFiscaleTrustFieldSpecified;
            }
            set {
                this.codiceFiscaleTrustFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string CodiceFiscaleBeneficiario {
            get {
                return this.codiceFiscaleBeneficiarioField;
            }
            set {
                this.codiceFiscaleBeneficiarioField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceFiscaleBeneficiarioSpecified {
            get {
                return this.codiceFiscaleBeneficiarioFieldSpecified;
            }
            set {
                this.codiceFiscaleBeneficiarioFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class Versamento_Type {
        
        private static System.Xml.Serialization.XmlSerializer serializer;
        
        private string[] itemsField;
        
        private ItemsChoiceType[] itemsElementNameField;
        
        private bool itemsFieldSpecified;
        
        private bool itemsElementNameFieldSpecified;
        
        private string codiceFiscaleTitolareCCField;
        
        private bool codiceFiscaleTitolareCCFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute("NumeroContoCorrente", typeof(string), Order=0)]
        [System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName")]
        [System.Xml.Serialization.XmlElementAttribute("CodiceABI", typeof(string), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("IBAN", typeof(string), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("CIN", typeof(string), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("CodiceCAB", typeof(string), Order=0)]
        public string[] Items {
            get {
                return this.itemsField;
            }
            set {
                this.itemsField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("ItemsElementName", Order=1)]
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public ItemsChoiceType[] ItemsElementName {
            get {
                return this.itemsElementNameField;
            }
            set {
                this.itemsElementNameField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ItemsSpecified {
            get {
                return this.itemsFieldSpecified;
            }
            set {
                this.itemsFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ItemsElementNameSpecified {
            get {
                return this.itemsElementNameFieldSpecified;
            }
            set {
                this.itemsElementNameFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string CodiceFiscaleTitolareCC {
            get {
                return this.codiceFiscaleTitolareCCField;
            }
            set {
                this.codiceFiscaleTitolareCCField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceFiscaleTitolareCCSpecified {
            get {
                return this.codiceFiscaleTitolareCCFieldSpecified;
            }
            set {
                this.codiceFiscaleTitolareCCFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        private static System.Xml.Serialization.XmlSerializer Serializer {
            get {
                if ((serializer == null)) {
                    serializer = new System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(typeof(Versamento_Type));
                }
                return serializer;
            }
        }
        
        /// <remarks/>
        public virtual string Serialize() {
            System.IO.StreamReader streamReader = null;
            System.IO.MemoryStream memoryStream = null;
            try {
                memoryStream = new System.IO.MemoryStream();
                System.Xml.XmlWriterSettings xmlWriterSettings = new System.Xml.XmlWriterSettings();
                xmlWriterSettings.Indent = true;
                xmlWriterSettings.IndentChars = "  ";
                System.Xml.XmlWriter xmlWriter = System.Xml.XmlWriter.Create(memoryStream, xmlWriterSettings);
                Serializer.Serialize(xmlWriter, this);
                memoryStream.Seek(0, System.IO.SeekOrigin.Begin);
                streamReader = new System.IO.StreamReader(memoryStream);
                return streamReader.ReadToEnd();
            }
            finally {
                if ((streamReader != null)) {
                    streamReader.Dispose();
                }
                if ((memoryStream != null)) {
                    memoryStream.Dispose();
                }
            }
        }
        
        /// <remarks/>
        public static bool Deserialize(string input, out Versamento_Type obj, out System.Exception exception) {
            exception = null;
            obj = null;
            try {
                obj = Deserialize(input);
                return true;
            }
            catch (System.Exception ex) {
                exception = ex;
                return false;
            }
        }
        
        /// <remarks/>
        public static bool Deserialize(string input, out Versamento_Type obj) {
            System.Exception exception = null;
            return Deserialize(input, out obj, out exception);
        }
        
        /// <remarks/>
        public static Versamento_Type Deserialize(string input) {
            System.IO.StringReader stringReader = null;
            try {
                stringReader = new System.IO.StringReader(input);
                return ((Versamento_Type)(Serializer.Deserialize(System.Xml.XmlReader.Create(stringReader))));
            }
            finally {
                if ((stringReader != null)) {
                    stringReader.Dispose();
                }
            }
        }
        
        /// <remarks/>
        public static Versamento_Type Deserialize(System.IO.Stream s) {
            return ((Versamento_Type)(Serializer.Deserialize(s)));
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class ImpegnoATrasmettere_Type {
        
        private string cFintermediarioField;
        
        private bool cFintermediarioFieldSpecified;
        
        private ImpegnoPresentazione_Type impegnoATrasmettereField;
        
        private bool impegnoATrasmettereFieldSpecified;
        
        private string dataImpegnoField;
        
        private bool dataImpegnoFieldSpecified;
        
        private sbyte firmaIntermediarioField;
        
        private bool firmaIntermediarioFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string CFintermediario {
            get {
                return this.cFintermediarioField;
            }
            set {
                this.cFintermediarioField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CFintermediarioSpecified {
            get {
                return this.cFintermediarioFieldSpecified;
            }
            set {
                this.cFintermediarioFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public ImpegnoPresentazione_Type ImpegnoATrasmettere {
            get {
                return this.impegnoATrasmettereField;
            }
            set {
                this.impegnoATrasmettereField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpegnoATrasmettereSpecified {
            get {
                return this.impegnoATrasmettereFieldSpecified;
            }
            set {
                this.impegnoATrasmettereFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string DataImpegno {
            get {
                return this.dataImpegnoField;
            }
            set {
                this.dataImpegnoField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataImpegnoSpecified {
            get {
                return this.dataImpegnoFieldSpecified;
            }
            set {
                this.dataImpegnoFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public sbyte FirmaIntermediario {
            get {
                return this.firmaIntermediarioField;
            }
            set {
                this.firmaIntermediarioField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FirmaIntermediarioSpecified {
            get {
                return this.firmaIntermediarioFieldSpecified;
            }
            set {
                this.firmaIntermediarioFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class Luogo_TypeEstero : Residenza_Estera_Type {
        
        private string statoEsteroField;
        
        private bool statoEsteroFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string StatoEstero {
            get {
                return this.statoEsteroField;
            }
            set {
                this.statoEsteroField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool StatoEsteroSpecified {
            get {
                return this.statoEsteroFieldSpecified;
            }
            set {
                this.statoEsteroFieldSpecified = value;
            }
        }
    }
}
