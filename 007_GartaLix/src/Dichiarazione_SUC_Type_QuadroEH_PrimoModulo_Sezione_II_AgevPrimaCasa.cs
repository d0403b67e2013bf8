using System.Xml.Serialization;

namespace GartaLix {

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasa {
        
        private System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobilePrincipale> immobilePrincipaleField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobileContiguo immobileContiguoField;
        
        private System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaPertinenza> pertinenzaField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaOpzioni opzioniField;
        
        private sbyte flagNessunaAltraCasaComuneField;
        
        private bool flagNessunaAltraCasaComuneFieldSpecified;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaAltraCasa altraCasaField;
        
        private sbyte flagContiguiField;
        
        private bool flagContiguiFieldSpecified;
        
        private sbyte firmaDichiaranteField;
        
        private bool immobilePrincipaleFieldSpecified;
        
        private bool immobileContiguoFieldSpecified;
        
        private bool pertinenzaFieldSpecified;
        
        private bool opzioniFieldSpecified;
        
        private bool altraCasaFieldSpecified;
        
        private bool firmaDichiaranteFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasa() {
            this.altraCasaField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaAltraCasa();
            this.opzioniField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaOpzioni();
            this.pertinenzaField = new System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaPertinenza>();
            this.immobileContiguoField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobileContiguo();
            this.immobilePrincipaleField = new System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobilePrincipale>();
            this.firmaDichiaranteField = 1;
        }
        
        [System.Xml.Serialization.XmlElementAttribute("ImmobilePrincipale", Order=0)]
        public System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobilePrincipale> ImmobilePrincipale {
            get {
                return this.immobilePrincipaleField;
            }
            set {
                this.immobilePrincipaleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobileContiguo ImmobileContiguo {
            get {
                return this.immobileContiguoField;
            }
            set {
                this.immobileContiguoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("Pertinenza", Order=2)]
        public System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaPertinenza> Pertinenza {
            get {
                return this.pertinenzaField;
            }
            set {
                this.pertinenzaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaOpzioni Opzioni {
            get {
                return this.opzioniField;
            }
            set {
                this.opzioniField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public sbyte FlagNessunaAltraCasaComune {
            get {
                return this.flagNessunaAltraCasaComuneField;
            }
            set {
                this.flagNessunaAltraCasaComuneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagNessunaAltraCasaComuneSpecified {
            get {
                return this.flagNessunaAltraCasaComuneFieldSpecified;
            }
            set {
                this.flagNessunaAltraCasaComuneFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaAltraCasa AltraCasa {
            get {
                return this.altraCasaField;
            }
            set {
                this.altraCasaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public sbyte FlagContigui {
            get {
                return this.flagContiguiField;
            }
            set {
                this.flagContiguiField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagContiguiSpecified {
            get {
                return this.flagContiguiFieldSpecified;
            }
            set {
                this.flagContiguiFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public sbyte FirmaDichiarante {
            get {
                return this.firmaDichiaranteField;
            }
            set {
                this.firmaDichiaranteField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImmobilePrincipaleSpecified {
            get {
                return this.immobilePrincipaleFieldSpecified;
            }
            set {
                this.immobilePrincipaleFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImmobileContiguoSpecified {
            get {
                return this.immobileContiguoFieldSpecified;
            }
            set {
                this.immobileContiguoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PertinenzaSpecified {
            get {
                return this.pertinenzaFieldSpecified;
            }
            set {
                this.pertinenzaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool OpzioniSpecified {
            get {
                return this.opzioniFieldSpecified;
            }
            set {
                this.opzioniFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AltraCasaSpecified {
            get {
                return this.altraCasaFieldSpecified;
            }
            set {
                this.altraCasaFieldSpecified = value;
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

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobilePrincipale {
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobilePrincipaleLuogo luogoField;
        
        private string sezioneUrbanaField;
        
        private DatiCatastali_Type datiCatastaliField;
        
        private bool luogoFieldSpecified;
        
        private bool sezioneUrbanaFieldSpecified;
        
        private bool datiCatastaliFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobilePrincipale() {
            this.datiCatastaliField = new DatiCatastali_Type();
            this.luogoField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobilePrincipaleLuogo();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobilePrincipaleLuogo Luogo {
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
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobilePrincipaleLuogo {
        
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

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobileContiguo {
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobileContiguoLuogo luogoField;
        
        private string sezioneUrbanaField;
        
        private DatiCatastali_Type datiCatastaliField;
        
        private bool datiCatastaliSpecified;
        
        private bool sezioneUrbanaSpecified;
        
        private bool luogoSpecified;
        
        private static System.Xml.Serialization.XmlSerializer serializer;
        
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobileContiguo() {
            this.datiCatastaliField = new DatiCatastali_Type();
            this.luogoField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobileContiguoLuogo();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobileContiguoLuogo Luogo {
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
                return this.luogoSpecified;
            }
            set {
                this.luogoSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneUrbanaSpecified {
            get {
                return this.sezioneUrbanaSpecified;
            }
            set {
                this.sezioneUrbanaSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiCatastaliSpecified {
            get {
                return this.datiCatastaliSpecified;
            }
            set {
                this.datiCatastaliSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3190.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobileContiguoLuogo {
        
        private string provinciaField;
        
        private string comuneField;
        
        private string codiceComuneField;
        
        private string indirizzoField;
        
        private bool provinciaSpecified;
        
        private bool comuneSpecified;
        
        private bool codiceComuneSpecified;
        
        private bool indirizzoSpecified;
        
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
        public bool ComuneSpecified {
            get {
                return this.comuneSpecified;
            }
            set {
                this.comuneSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ProvinciaSpecified {
            get {
                return this.provinciaSpecified;
            }
            set {
                this.provinciaSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IndirizzoSpecified {
            get {
                return this.indirizzoSpecified;
            }
            set {
                this.indirizzoSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceComuneSpecified {
            get {
                return this.codiceComuneSpecified;
            }
            set {
                this.codiceComuneSpecified = value;
            }
        }
        
        private static System.Xml.Serialization.XmlSerializer serializer;
        
        private static System.Xml.Serialization.XmlSerializer Serializer {
            get {
                if ((serializer == null)) {
                    serializer = new System.Xml.Serialization.XmlSerializer(typeof(Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaImmobileContiguoLuogo));
                }
                return serializer;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaPertinenza {
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaPertinenzaLuogo luogoField;
        
        private string sezioneUrbanaField;
        
        private DatiCatastali_Type datiCatastaliField;
        
        private bool luogoFieldSpecified;
        
        private bool sezioneUrbanaFieldSpecified;
        
        private bool datiCatastaliFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaPertinenza() {
            this.datiCatastaliField = new DatiCatastali_Type();
            this.luogoField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaPertinenzaLuogo();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaPertinenzaLuogo Luogo {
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
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaPertinenzaLuogo {
        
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
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaOpzioni {
        
        private sbyte itemField;

        private ItemChoiceType2 itemElementNameField;
        
        private bool itemFieldSpecified;
        
        private bool itemElementNameFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute("FlagComuneResidenza", typeof(sbyte), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("FlagCambioResidenza", typeof(sbyte), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("FlagComuneAttivita", typeof(sbyte), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("FlagForzeArmate", typeof(sbyte), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("FlagResidenteEstero", typeof(sbyte), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("FlagTrasferitoEstero", typeof(sbyte), Order=0)]
        [System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")]
        public sbyte Item {
            get {
                return this.itemField;
            }
            set {
                this.itemField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public ItemChoiceType2 ItemElementName {
            get {
                return this.itemElementNameField;
            }
            set {
                this.itemElementNameField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ItemSpecified {
            get {
                return this.itemFieldSpecified;
            }
            set {
                this.itemFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ItemElementNameSpecified {
            get {
                return this.itemElementNameFieldSpecified;
            }
            set {
                this.itemElementNameFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasaAltraCasa {
        
        private sbyte itemField;
        
        private ItemChoiceType3 itemElementNameField;

        private bool itemFieldSpecified;
        
        private bool itemElementNameFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute("FlagNessunaAltraCasa", typeof(sbyte), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("FlagVenditaAltraCasa", typeof(sbyte), Order=0)]
        [System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")]
        public sbyte Item {
            get {
                return this.itemField;
            }
            set {
                this.itemField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public ItemChoiceType3 ItemElementName {
            get {
                return this.itemElementNameField;
            }
            set {
                this.itemElementNameField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ItemSpecified {
            get {
                return this.itemFieldSpecified;
            }
            set {
                this.itemFieldSpecified = value;
            }
        }

        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ItemElementNameSpecified {
            get {
                return this.itemElementNameFieldSpecified;
            }
            set {
                this.itemElementNameFieldSpecified = value;
            }
        }
    }
}
