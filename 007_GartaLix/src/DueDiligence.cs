namespace GartaLix {
    using System;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public partial class EstremiRegistrazione_Type {
        
        private string ufficioDiRegistrazioneField;
        
        private string serieField;
        
        private string numeroRegistrazioneField;
        
        private string sottonumeroRegistrazioneField;
        
        private string dataRegistrazioneField;

        private bool ufficioDiRegistrazioneFieldSpecified;

        private bool serieFieldSpecified;

        private bool numeroRegistrazioneFieldSpecified;

        private bool sottonumeroRegistrazioneFieldSpecified;

        private bool dataRegistrazioneFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string UfficioDiRegistrazione {
            get {
                return this.ufficioDiRegistrazioneField;
            }
            set {
                this.ufficioDiRegistrazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Serie {
            get {
                return this.serieField;
            }
            set {
                this.serieField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string NumeroRegistrazione {
            get {
                return this.numeroRegistrazioneField;
            }
            set {
                this.numeroRegistrazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string SottonumeroRegistrazione {
            get {
                return this.sottonumeroRegistrazioneField;
            }
            set {
                this.sottonumeroRegistrazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string DataRegistrazione {
            get {
                return this.dataRegistrazioneField;
            }
            set {
                this.dataRegistrazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool UfficioDiRegistrazioneSpecified {
            get {
                return this.ufficioDiRegistrazioneFieldSpecified;
            }
            set {
                this.ufficioDiRegistrazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SerieSpecified {
            get {
                return this.serieFieldSpecified;
            }
            set {
                this.serieFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NumeroRegistrazioneSpecified {
            get {
                return this.numeroRegistrazioneFieldSpecified;
            }
            set {
                this.numeroRegistrazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SottonumeroRegistrazioneSpecified {
            get {
                return this.sottonumeroRegistrazioneFieldSpecified;
            }
            set {
                this.sottonumeroRegistrazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataRegistrazioneSpecified {
            get {
                return this.dataRegistrazioneFieldSpecified;
            }
            set {
                this.dataRegistrazioneFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    public partial class EstremiPrimaDichiarazione_Type {
        
        private string annoField;
        
        private string volumeField;
        
        private string numeroField;

        private bool annoFieldSpecified;

        private bool volumeFieldSpecified;

        private bool numeroFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Anno {
            get {
                return this.annoField;
            }
            set {
                this.annoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Volume {
            get {
                return this.volumeField;
            }
            set {
                this.volumeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Numero {
            get {
                return this.numeroField;
            }
            set {
                this.numeroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AnnoSpecified {
            get {
                return this.annoFieldSpecified;
            }
            set {
                this.annoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool VolumeSpecified {
            get {
                return this.volumeFieldSpecified;
            }
            set {
                this.volumeFieldSpecified = value;
            }
        }
        
        /// <remarks/>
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
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    public partial class FrontespizioSUC_Type {
        
        private string codiceFiscaleDefuntoField;
        
        private FrontespizioSUC_TypeTipoDichiarazione tipoDichiarazioneField;
        
        private FrontespizioSUC_TypeBeneficiari beneficiariField;
        
        private FrontespizioSUC_TypeDatiDefunto datiDefuntoField;
        
        private FrontespizioSUC_TypePresentatore presentatoreField;
        
        private Firma_ModelloSuc_Type firmaModelloField;
        
        private FrontespizioSUC_TypeCasiParticolari casiParticolariField;
        
        private FrontespizioSUC_TypeImpegnoATrasmettere impegnoATrasmettereField;
        
        private string identificativoProdSoftwareField;
        
        private object itemField;
        
        private string importoDaVersareField;
        
        private FrontespizioSUC_TypeCampiServizio campiServizioField;

        private bool codiceFiscaleDefuntoFieldSpecified;

        private bool tipoDichiarazioneFieldSpecified;

        private bool beneficiariFieldSpecified;

        private bool datiDefuntoFieldSpecified;

        private bool presentatoreFieldSpecified;

        private bool firmaModelloFieldSpecified;

        private bool casiParticolariFieldSpecified;

        private bool impegnoATrasmettereFieldSpecified;

        private bool identificativoProdSoftwareFieldSpecified;

        private bool itemFieldSpecified;

        private bool importoDaVersareFieldSpecified;

        private bool campiServizioFieldSpecified;
        
        public FrontespizioSUC_Type() {
            this.campiServizioField = new FrontespizioSUC_TypeCampiServizio();
            this.impegnoATrasmettereField = new FrontespizioSUC_TypeImpegnoATrasmettere();
            this.casiParticolariField = new FrontespizioSUC_TypeCasiParticolari();
            this.firmaModelloField = new Firma_ModelloSuc_Type();
            this.presentatoreField = new FrontespizioSUC_TypePresentatore();
            this.datiDefuntoField = new FrontespizioSUC_TypeDatiDefunto();
            this.beneficiariField = new FrontespizioSUC_TypeBeneficiari();
            this.tipoDichiarazioneField = new FrontespizioSUC_TypeTipoDichiarazione();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string CodiceFiscaleDefunto {
            get {
                return this.codiceFiscaleDefuntoField;
            }
            set {
                this.codiceFiscaleDefuntoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public FrontespizioSUC_TypeTipoDichiarazione TipoDichiarazione {
            get {
                return this.tipoDichiarazioneField;
            }
            set {
                this.tipoDichiarazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public FrontespizioSUC_TypeBeneficiari Beneficiari {
            get {
                return this.beneficiariField;
            }
            set {
                this.beneficiariField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public FrontespizioSUC_TypeDatiDefunto DatiDefunto {
            get {
                return this.datiDefuntoField;
            }
            set {
                this.datiDefuntoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public FrontespizioSUC_TypePresentatore Presentatore {
            get {
                return this.presentatoreField;
            }
            set {
                this.presentatoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public Firma_ModelloSuc_Type FirmaModello {
            get {
                return this.firmaModelloField;
            }
            set {
                this.firmaModelloField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public FrontespizioSUC_TypeCasiParticolari CasiParticolari {
            get {
                return this.casiParticolariField;
            }
            set {
                this.casiParticolariField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public FrontespizioSUC_TypeImpegnoATrasmettere ImpegnoATrasmettere {
            get {
                return this.impegnoATrasmettereField;
            }
            set {
                this.impegnoATrasmettereField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string IdentificativoProdSoftware {
            get {
                return this.identificativoProdSoftwareField;
            }
            set {
                this.identificativoProdSoftwareField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("F24", typeof(FrontespizioSUC_TypeF24), Order=9)]
        [System.Xml.Serialization.XmlElementAttribute("Versamento", typeof(Versamento_Type), Order=9)]
        public object Item {
            get {
                return this.itemField;
            }
            set {
                this.itemField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public string ImportoDaVersare {
            get {
                return this.importoDaVersareField;
            }
            set {
                this.importoDaVersareField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public FrontespizioSUC_TypeCampiServizio CampiServizio {
            get {
                return this.campiServizioField;
            }
            set {
                this.campiServizioField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceFiscaleDefuntoSpecified {
            get {
                return this.codiceFiscaleDefuntoFieldSpecified;
            }
            set {
                this.codiceFiscaleDefuntoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipoDichiarazioneSpecified {
            get {
                return this.tipoDichiarazioneFieldSpecified;
            }
            set {
                this.tipoDichiarazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool BeneficiariSpecified {
            get {
                return this.beneficiariFieldSpecified;
            }
            set {
                this.beneficiariFieldSpecified = value;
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
        public bool FirmaModelloSpecified {
            get {
                return this.firmaModelloFieldSpecified;
            }
            set {
                this.firmaModelloFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasiParticolariSpecified {
            get {
                return this.casiParticolariFieldSpecified;
            }
            set {
                this.casiParticolariFieldSpecified = value;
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
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IdentificativoProdSoftwareSpecified {
            get {
                return this.identificativoProdSoftwareFieldSpecified;
            }
            set {
                this.identificativoProdSoftwareFieldSpecified = value;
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
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImportoDaVersareSpecified {
            get {
                return this.importoDaVersareFieldSpecified;
            }
            set {
                this.importoDaVersareFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CampiServizioSpecified {
            get {
                return this.campiServizioFieldSpecified;
            }
            set {
                this.campiServizioFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class FrontespizioSUC_TypeTipoDichiarazione {
        
        private System.Collections.Generic.List<object> itemsField;
        
        private FrontespizioSUC_TypeTipoDichiarazioneDevoluzione devoluzioneField;
        
        private FrontespizioSUC_TypeTipoDichiarazioneEventiEccezionali eventiEccezionaliField;
        
        private string dataOpzioneField;

        private bool itemsFieldSpecified;

        private bool devoluzioneFieldSpecified;

        private bool eventiEccezionaliFieldSpecified;

        private bool dataOpzioneFieldSpecified;
        
        public FrontespizioSUC_TypeTipoDichiarazione() {
            this.devoluzioneField = new FrontespizioSUC_TypeTipoDichiarazioneDevoluzione();
            this.itemsField = new System.Collections.Generic.List<object>();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("DichiarazioneSostitutiva", typeof(DichiarazioneSostitutiva_Type), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("EstremiPrimaDichiarazione", typeof(EstremiPrimaDichiarazione_Type), Order=0)]
        [System.Xml.Serialization.XmlElementAttribute("PrimaDichiarazione", typeof(sbyte), Order=0)]
        public System.Collections.Generic.List<object> Items {
            get {
                return this.itemsField;
            }
            set {
                this.itemsField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public FrontespizioSUC_TypeTipoDichiarazioneDevoluzione Devoluzione {
            get {
                return this.devoluzioneField;
            }
            set {
                this.devoluzioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public FrontespizioSUC_TypeTipoDichiarazioneEventiEccezionali EventiEccezionali {
            get {
                return this.eventiEccezionaliField;
            }
            set {
                this.eventiEccezionaliField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool EventiEccezionaliSpecified {
            get {
                return this.eventiEccezionaliFieldSpecified;
            }
            set {
                this.eventiEccezionaliFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string DataOpzione {
            get {
                return this.dataOpzioneField;
            }
            set {
                this.dataOpzioneField = value;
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
        public bool DevoluzioneSpecified {
            get {
                return this.devoluzioneFieldSpecified;
            }
            set {
                this.devoluzioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataOpzioneSpecified {
            get {
                return this.dataOpzioneFieldSpecified;
            }
            set {
                this.dataOpzioneFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class FrontespizioSUC_TypeTipoDichiarazioneDevoluzione {
        
        private sbyte devoluzionePerLeggeField;

        private bool devoluzionePerLeggeFieldSpecified;

        private sbyte devoluzionePerTestamentoField;

        private bool devoluzionePerTestamentoFieldSpecified;

        private FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamento testamentoField;
        
        private sbyte leggeEsteraField;

        private bool leggeEsteraFieldSpecified;

        private bool testamentoFieldSpecified;
        
        public FrontespizioSUC_TypeTipoDichiarazioneDevoluzione() {
            this.testamentoField = new FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamento();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public sbyte DevoluzionePerLegge {
            get {
                return this.devoluzionePerLeggeField;
            }
            set {
                this.devoluzionePerLeggeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DevoluzionePerLeggeSpecified {
            get {
                return this.devoluzionePerLeggeFieldSpecified;
            }
            set {
                this.devoluzionePerLeggeFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public sbyte DevoluzionePerTestamento {
            get {
                return this.devoluzionePerTestamentoField;
            }
            set {
                this.devoluzionePerTestamentoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DevoluzionePerTestamentoSpecified {
            get {
                return this.devoluzionePerTestamentoFieldSpecified;
            }
            set {
                this.devoluzionePerTestamentoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamento Testamento {
            get {
                return this.testamentoField;
            }
            set {
                this.testamentoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public sbyte LeggeEstera {
            get {
                return this.leggeEsteraField;
            }
            set {
                this.leggeEsteraField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool LeggeEsteraSpecified {
            get {
                return this.leggeEsteraFieldSpecified;
            }
            set {
                this.leggeEsteraFieldSpecified = value;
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
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamento {
        
        private FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamentoPubblicazione pubblicazioneField;
        
        private FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamentoRegistrazione registrazioneField;
        
        private sbyte testamentoEsteroField;

        private bool testamentoEsteroFieldSpecified;

        private bool pubblicazioneFieldSpecified;

        private bool registrazioneFieldSpecified;
        
        public FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamento() {
            this.registrazioneField = new FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamentoRegistrazione();
            this.pubblicazioneField = new FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamentoPubblicazione();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamentoPubblicazione Pubblicazione {
            get {
                return this.pubblicazioneField;
            }
            set {
                this.pubblicazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamentoRegistrazione Registrazione {
            get {
                return this.registrazioneField;
            }
            set {
                this.registrazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public sbyte TestamentoEstero {
            get {
                return this.testamentoEsteroField;
            }
            set {
                this.testamentoEsteroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TestamentoEsteroSpecified {
            get {
                return this.testamentoEsteroFieldSpecified;
            }
            set {
                this.testamentoEsteroFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PubblicazioneSpecified {
            get {
                return this.pubblicazioneFieldSpecified;
            }
            set {
                this.pubblicazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RegistrazioneSpecified {
            get {
                return this.registrazioneFieldSpecified;
            }
            set {
                this.registrazioneFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamentoPubblicazione {
        
        private string pubblicoUfficialeField;
        
        private string dataPubblicazioneTestamentoField;

        private bool pubblicoUfficialeFieldSpecified;

        private bool dataPubblicazioneTestamentoFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string PubblicoUfficiale {
            get {
                return this.pubblicoUfficialeField;
            }
            set {
                this.pubblicoUfficialeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string DataPubblicazioneTestamento {
            get {
                return this.dataPubblicazioneTestamentoField;
            }
            set {
                this.dataPubblicazioneTestamentoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PubblicoUfficialeSpecified {
            get {
                return this.pubblicoUfficialeFieldSpecified;
            }
            set {
                this.pubblicoUfficialeFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataPubblicazioneTestamentoSpecified {
            get {
                return this.dataPubblicazioneTestamentoFieldSpecified;
            }
            set {
                this.dataPubblicazioneTestamentoFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class FrontespizioSUC_TypeTipoDichiarazioneDevoluzioneTestamentoRegistrazione : EstremiRegistrazione_Type {
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class FrontespizioSUC_TypeBeneficiari {
        
        private string numeroErediField;
        
        private string numeroLegatariField;
        
        private sbyte accettazioneConBeneficioInventarioField;

        private bool accettazioneConBeneficioInventarioFieldSpecified;

        private bool numeroErediFieldSpecified;

        private bool numeroLegatariFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string NumeroEredi {
            get {
                return this.numeroErediField;
            }
            set {
                this.numeroErediField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string NumeroLegatari {
            get {
                return this.numeroLegatariField;
            }
            set {
                this.numeroLegatariField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public sbyte AccettazioneConBeneficioInventario {
            get {
                return this.accettazioneConBeneficioInventarioField;
            }
            set {
                this.accettazioneConBeneficioInventarioField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AccettazioneConBeneficioInventarioSpecified {
            get {
                return this.accettazioneConBeneficioInventarioFieldSpecified;
            }
            set {
                this.accettazioneConBeneficioInventarioFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NumeroErediSpecified {
            get {
                return this.numeroErediFieldSpecified;
            }
            set {
                this.numeroErediFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NumeroLegatariSpecified {
            get {
                return this.numeroLegatariFieldSpecified;
            }
            set {
                this.numeroLegatariFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class FrontespizioSUC_TypeDatiDefunto {
        
        private Dati_Anagrafici_Type datiAnagraficiField;
        
        private FrontespizioSUC_TypeDatiDefuntoUlterioriDati ulterioriDatiField;

        private bool datiAnagraficiFieldSpecified;

        private bool ulterioriDatiFieldSpecified;
        
        public FrontespizioSUC_TypeDatiDefunto() {
            this.ulterioriDatiField = new FrontespizioSUC_TypeDatiDefuntoUlterioriDati();
            this.datiAnagraficiField = new Dati_Anagrafici_Type();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dati_Anagrafici_Type DatiAnagrafici {
            get {
                return this.datiAnagraficiField;
            }
            set {
                this.datiAnagraficiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public FrontespizioSUC_TypeDatiDefuntoUlterioriDati UlterioriDati {
            get {
                return this.ulterioriDatiField;
            }
            set {
                this.ulterioriDatiField = value;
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
        public bool UlterioriDatiSpecified {
            get {
                return this.ulterioriDatiFieldSpecified;
            }
            set {
                this.ulterioriDatiFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class FrontespizioSUC_TypeDatiDefuntoUlterioriDati {
        
        private string dataDecessoField;
        
        private StatoCivile_Type statoCivileField;
        
        private ResidenzaEstera_Type residenzaEsteraField;

        private bool residenzaEsteraFieldSpecified;

        private bool dataDecessoFieldSpecified;

        private bool statoCivileFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string DataDecesso {
            get {
                return this.dataDecessoField;
            }
            set {
                this.dataDecessoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public StatoCivile_Type StatoCivile {
            get {
                return this.statoCivileField;
            }
            set {
                this.statoCivileField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public ResidenzaEstera_Type ResidenzaEstera {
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
        public bool StatoCivileSpecified {
            get {
                return this.statoCivileFieldSpecified;
            }
            set {
                this.statoCivileFieldSpecified = value;
            }
        }
    }
}
