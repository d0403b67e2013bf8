namespace GartaLix {
    using System.Xml.Serialization;


    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduz {
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessione esenzioneImpostaSuccessioneField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzAgevolazioni agevolazioniField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioni riduzioniField;
        
        private bool esenzioneImpostaSuccessioneFieldSpecified;
        
        private bool agevolazioniFieldSpecified;
        
        private bool riduzioniFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduz() {
            this.riduzioniField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioni();
            this.agevolazioniField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzAgevolazioni();
            this.esenzioneImpostaSuccessioneField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessione();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessione EsenzioneImpostaSuccessione {
            get {
                return this.esenzioneImpostaSuccessioneField;
            }
            set {
                this.esenzioneImpostaSuccessioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzAgevolazioni Agevolazioni {
            get {
                return this.agevolazioniField;
            }
            set {
                this.agevolazioniField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioni Riduzioni {
            get {
                return this.riduzioniField;
            }
            set {
                this.riduzioniField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool EsenzioneImpostaSuccessioneSpecified {
            get {
                return this.esenzioneImpostaSuccessioneFieldSpecified;
            }
            set {
                this.esenzioneImpostaSuccessioneFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioniSpecified {
            get {
                return this.agevolazioniFieldSpecified;
            }
            set {
                this.agevolazioniFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RiduzioniSpecified {
            get {
                return this.riduzioniFieldSpecified;
            }
            set {
                this.riduzioniFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessione {
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessioneAgevolazTipoA agevolazTipoAField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessioneAgevolazTipoL agevolazTipoLField;
        
        private sbyte firmaDichiaranteField;
        
        private bool agevolazTipoAFieldSpecified;
        
        private bool agevolazTipoLFieldSpecified;
        
        private bool firmaDichiaranteFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessione() {
            this.agevolazTipoLField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessioneAgevolazTipoL();
            this.agevolazTipoAField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessioneAgevolazTipoA();
            this.firmaDichiaranteField = ((sbyte)(1));
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessioneAgevolazTipoA AgevolazTipoA {
            get {
                return this.agevolazTipoAField;
            }
            set {
                this.agevolazTipoAField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessioneAgevolazTipoL AgevolazTipoL {
            get {
                return this.agevolazTipoLField;
            }
            set {
                this.agevolazTipoLField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public sbyte FirmaDichiarante {
            get {
                return this.firmaDichiaranteField;
            }
            set {
                this.firmaDichiaranteField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazTipoASpecified {
            get {
                return this.agevolazTipoAFieldSpecified;
            }
            set {
                this.agevolazTipoAFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazTipoLSpecified {
            get {
                return this.agevolazTipoLFieldSpecified;
            }
            set {
                this.agevolazTipoLFieldSpecified = value;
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
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessioneAgevolazTipoA {
        
        private sbyte flagAField;
        
        private string numProtocolloField;
        
        private string dataField;
        
        private bool flagAFieldSpecified;
        
        private bool numProtocolloFieldSpecified;

        private bool dataFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessioneAgevolazTipoA() {
            this.flagAField = ((sbyte)(1));
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public sbyte FlagA {
            get {
                return this.flagAField;
            }
            set {
                this.flagAField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string NumProtocollo {
            get {
                return this.numProtocolloField;
            }
            set {
                this.numProtocolloField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Data {
            get {
                return this.dataField;
            }
            set {
                this.dataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagASpecified {
            get {
                return this.flagAFieldSpecified;
            }
            set {
                this.flagAFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NumProtocolloSpecified {
            get {
                return this.numProtocolloFieldSpecified;
            }
            set {
                this.numProtocolloFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataSpecified {
            get {
                return this.dataFieldSpecified;
            }
            set {
                this.dataFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessioneAgevolazTipoL {
        
        private sbyte flagLField;
        
        private string numProtocolloField;
        
        private string dataField;
        
        private bool flagLFieldSpecified;
        
        private bool numProtocolloFieldSpecified;

        private bool dataFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzEsenzioneImpostaSuccessioneAgevolazTipoL() {
            this.flagLField = ((sbyte)(1));
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public sbyte FlagL {
            get {
                return this.flagLField;
            }
            set {
                this.flagLField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string NumProtocollo {
            get {
                return this.numProtocolloField;
            }
            set {
                this.numProtocolloField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Data {
            get {
                return this.dataField;
            }
            set {
                this.dataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagLSpecified {
            get {
                return this.flagLFieldSpecified;
            }
            set {
                this.flagLFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NumProtocolloSpecified {
            get {
                return this.numProtocolloFieldSpecified;
            }
            set {
                this.numProtocolloFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataSpecified {
            get {
                return this.dataFieldSpecified;
            }
            set {
                this.dataFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzAgevolazioni {
        
        private sbyte flagCField;
        
        private bool flagCFieldSpecified;
        
        private sbyte flagDField;
        
        private bool flagDFieldSpecified;
        
        private sbyte flagEField;
        
        private bool flagEFieldSpecified;
        
        private sbyte flagQField;
        
        private bool flagQFieldSpecified;
        
        private sbyte firmaDichiaranteField;
        
        private bool firmaDichiaranteFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzAgevolazioni() {
            this.firmaDichiaranteField = ((sbyte)(1));
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public sbyte FlagC {
            get {
                return this.flagCField;
            }
            set {
                this.flagCField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagCSpecified {
            get {
                return this.flagCFieldSpecified;
            }
            set {
                this.flagCFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public sbyte FlagD {
            get {
                return this.flagDField;
            }
            set {
                this.flagDField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagDSpecified {
            get {
                return this.flagDFieldSpecified;
            }
            set {
                this.flagDFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public sbyte FlagE {
            get {
                return this.flagEField;
            }
            set {
                this.flagEField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagESpecified {
            get {
                return this.flagEFieldSpecified;
            }
            set {
                this.flagEFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public sbyte FlagQ {
            get {
                return this.flagQField;
            }
            set {
                this.flagQField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FlagQSpecified {
            get {
                return this.flagQFieldSpecified;
            }
            set {
                this.flagQFieldSpecified = value;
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
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioni {
        
        private string ufficioTerritorialeField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioniEstremiDichiarazionePrecedente estremiDichiarazionePrecedenteField;
        
        private Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioniEstremiDonazionePrecedente estremiDonazionePrecedenteField;
        
        private sbyte firmaDichiaranteField;
        
        private bool ufficioTerritorialeFieldSpecified;
        
        private bool estremiDichiarazionePrecedenteFieldSpecified;
        
        private bool estremiDonazionePrecedenteFieldSpecified;
        
        private bool firmaDichiaranteFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioni() {
            this.estremiDonazionePrecedenteField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioniEstremiDonazionePrecedente();
            this.estremiDichiarazionePrecedenteField = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioniEstremiDichiarazionePrecedente();
            this.firmaDichiaranteField = ((sbyte)(1));
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string UfficioTerritoriale {
            get {
                return this.ufficioTerritorialeField;
            }
            set {
                this.ufficioTerritorialeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioniEstremiDichiarazionePrecedente EstremiDichiarazionePrecedente {
            get {
                return this.estremiDichiarazionePrecedenteField;
            }
            set {
                this.estremiDichiarazionePrecedenteField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioniEstremiDonazionePrecedente EstremiDonazionePrecedente {
            get {
                return this.estremiDonazionePrecedenteField;
            }
            set {
                this.estremiDonazionePrecedenteField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public sbyte FirmaDichiarante {
            get {
                return this.firmaDichiaranteField;
            }
            set {
                this.firmaDichiaranteField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool UfficioTerritorialeSpecified {
            get {
                return this.ufficioTerritorialeFieldSpecified;
            }
            set {
                this.ufficioTerritorialeFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool EstremiDichiarazionePrecedenteSpecified {
            get {
                return this.estremiDichiarazionePrecedenteFieldSpecified;
            }
            set {
                this.estremiDichiarazionePrecedenteFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool EstremiDonazionePrecedenteSpecified {
            get {
                return this.estremiDonazionePrecedenteFieldSpecified;
            }
            set {
                this.estremiDonazionePrecedenteFieldSpecified = value;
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
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioniEstremiDichiarazionePrecedente {
        
        private string annoField;
        
        private string volumeField;
        
        private string numeroField;
        
        private bool annoFieldSpecified;
        
        private bool volumeFieldSpecified;

        private bool numeroFieldSpecified;

        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Anno {
            get {
                return this.annoField;
            }
            set {
                this.annoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Volume {
            get {
                return this.volumeField;
            }
            set {
                this.volumeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Numero {
            get {
                return this.numeroField;
            }
            set {
                this.numeroField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AnnoSpecified {
            get {
                return this.annoFieldSpecified;
            }
            set {
                this.annoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool VolumeSpecified {
            get {
                return this.volumeFieldSpecified;
            }
            set {
                this.volumeFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NumeroSpecified {
            get {
                return this.numeroFieldSpecified;
            }
            set {
                this.numeroFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduzRiduzioniEstremiDonazionePrecedente {
        
        private string ufficioDiRegistrazioneField;
        
        private string serieField;
        
        private string numeroRegistrazioneField;
        
        private string sottonumeroRegistrazioneField;
        
        private bool ufficioDiRegistrazioneFieldSpecified;
        
        private bool serieFieldSpecified;
        
        private bool numeroRegistrazioneFieldSpecified;

        private bool sottonumeroRegistrazioneFieldSpecified;

        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string UfficioDiRegistrazione {
            get {
                return this.ufficioDiRegistrazioneField;
            }
            set {
                this.ufficioDiRegistrazioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Serie {
            get {
                return this.serieField;
            }
            set {
                this.serieField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string NumeroRegistrazione {
            get {
                return this.numeroRegistrazioneField;
            }
            set {
                this.numeroRegistrazioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string SottonumeroRegistrazione {
            get {
                return this.sottonumeroRegistrazioneField;
            }
            set {
                this.sottonumeroRegistrazioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool UfficioDiRegistrazioneFieldSpecified {
            get {
                return this.ufficioDiRegistrazioneFieldSpecified;
            }
            set {
                this.ufficioDiRegistrazioneFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SerieFieldSpecified {
            get {
                return this.serieFieldSpecified;
            }
            set {
                this.serieFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NumeroRegistrazioneFieldSpecified {
            get {
                return this.numeroRegistrazioneFieldSpecified;
            }
            set {
                this.numeroRegistrazioneFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SottonumeroRegistrazioneFieldSpecified {
            get {
                return this.sottonumeroRegistrazioneFieldSpecified;
            }
            set {
                this.sottonumeroRegistrazioneFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Dichiarazione_SUC_TypeQuadroEHModulo {
        
        private Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSost sezioneI_DichSostField;
        
        private System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHModuloImmobilePrincipale> sezioneII_AgevPrimaCasaField;
        
        private Dichiarazione_SUC_TypeQuadroEHModuloSezioneIII_CreditoImposta sezioneIII_CreditoImpostaField;
        
        private bool sezioneI_DichSostFieldSpecified;
        
        private bool sezioneII_AgevPrimaCasaFieldSpecified;

        private bool sezioneIII_CreditoImpostaFieldSpecified;

        public Dichiarazione_SUC_TypeQuadroEHModulo() {
            this.sezioneIII_CreditoImpostaField = new Dichiarazione_SUC_TypeQuadroEHModuloSezioneIII_CreditoImposta();
            this.sezioneII_AgevPrimaCasaField = new System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHModuloImmobilePrincipale>();
            this.sezioneI_DichSostField = new Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSost();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSost SezioneI_DichSost {
            get {
                return this.sezioneI_DichSostField;
            }
            set {
                this.sezioneI_DichSostField = value;
            }
        }
        
        [System.Xml.Serialization.XmlArrayAttribute(Order=1)]
        [System.Xml.Serialization.XmlArrayItemAttribute("ImmobilePrincipale", IsNullable=false)]
        public System.Collections.Generic.List<Dichiarazione_SUC_TypeQuadroEHModuloImmobilePrincipale> SezioneII_AgevPrimaCasa {
            get {
                return this.sezioneII_AgevPrimaCasaField;
            }
            set {
                this.sezioneII_AgevPrimaCasaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Dichiarazione_SUC_TypeQuadroEHModuloSezioneIII_CreditoImposta SezioneIII_CreditoImposta {
            get {
                return this.sezioneIII_CreditoImpostaField;
            }
            set {
                this.sezioneIII_CreditoImpostaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneI_DichSostSpecified {
            get {
                return this.sezioneI_DichSostFieldSpecified;
            }
            set {
                this.sezioneI_DichSostFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneII_AgevPrimaCasaSpecified {
            get {
                return this.sezioneII_AgevPrimaCasaFieldSpecified;
            }
            set {
                this.sezioneII_AgevPrimaCasaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SezioneIII_CreditoImpostaSpecified {
            get {
                return this.sezioneIII_CreditoImpostaFieldSpecified;
            }
            set {
                this.sezioneIII_CreditoImpostaFieldSpecified = value;
            }
        }
    }
}
