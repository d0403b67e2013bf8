namespace GartaLix
{
    using System.Xml.Serialization;
    using System.Collections.Generic;

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    public class Attribuzione_Type {

        private List<Attribuzione_TypeAttribuzione> attribuzioneField;
        
        private sbyte continuazioneField;
        
        private bool continuazioneFieldSpecified;

        private bool attribuzioneFieldSpecified;
        
        public Attribuzione_Type() {
            this.attribuzioneField = new System.Collections.Generic.List<Attribuzione_TypeAttribuzione>();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Attribuzione", Order=0)]
        public System.Collections.Generic.List<Attribuzione_TypeAttribuzione> Attribuzione {
            get {
                return this.attribuzioneField;
            }
            set {
                this.attribuzioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public sbyte Continuazione {
            get {
                return this.continuazioneField;
            }
            set {
                this.continuazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ContinuazioneSpecified {
            get {
                return this.continuazioneFieldSpecified;
            }
            set {
                this.continuazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AttribuzioneSpecified {
            get {
                return this.attribuzioneFieldSpecified;
            }
            set {
                this.attribuzioneFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Attribuzione_TypeAttribuzione {
        
        private IdentificazioneRigo_Type identificazioneSoggettoField;
        
        private QuotaElementi_Type quotaElementiField;
        
        private bool identificazioneSoggettoFieldSpecified;
        
        private bool quotaElementiFieldSpecified;
        
        public Attribuzione_TypeAttribuzione() {
            this.quotaElementiField = new QuotaElementi_Type();
            this.identificazioneSoggettoField = new IdentificazioneRigo_Type();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public IdentificazioneRigo_Type IdentificazioneSoggetto {
            get {
                return this.identificazioneSoggettoField;
            }
            set {
                this.identificazioneSoggettoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public QuotaElementi_Type QuotaElementi {
            get {
                return this.quotaElementiField;
            }
            set {
                this.quotaElementiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IdentificazioneSoggettoSpecified {
            get {
                return this.identificazioneSoggettoFieldSpecified;
            }
            set {
                this.identificazioneSoggettoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool QuotaElementiSpecified {
            get {
                return this.quotaElementiFieldSpecified;
            }
            set {
                this.quotaElementiFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    public class IdentificazioneRigo_Type {
        
        private string rigoField;
        
        private string moduloField;
        
        private bool rigoFieldSpecified;
        
        private bool moduloFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Rigo {
            get {
                return this.rigoField;
            }
            set {
                this.rigoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Modulo {
            get {
                return this.moduloField;
            }
            set {
                this.moduloField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RigoSpecified {
            get {
                return this.rigoFieldSpecified;
            }
            set {
                this.rigoFieldSpecified = value;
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
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class QuotaElementi_Type {
        
        private string quotaNumeratoreField;
        
        private string quotaDenominatoreField;
        
        private bool quotaNumeratoreFieldSpecified;
        
        private bool quotaDenominatoreFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string QuotaNumeratore {
            get {
                return this.quotaNumeratoreField;
            }
            set {
                this.quotaNumeratoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string QuotaDenominatore {
            get {
                return this.quotaDenominatoreField;
            }
            set {
                this.quotaDenominatoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool QuotaNumeratoreSpecified {
            get {
                return this.quotaNumeratoreFieldSpecified;
            }
            set {
                this.quotaNumeratoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool QuotaDenominatoreSpecified {
            get {
                return this.quotaDenominatoreFieldSpecified;
            }
            set {
                this.quotaDenominatoreFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class PossessoEO_Type {
        
        private string possessoNumeratoreField;
        
        private string possessoDenominatoreField;
        
        private string valoreField;
        
        private string valoreEsenteField;
        
        private string valorePrecSuccField;
        
        private bool possessoNumeratoreFieldSpecified;
        
        private bool possessoDenominatoreFieldSpecified;
        
        private bool valoreFieldSpecified;
        
        private bool valoreEsenteFieldSpecified;
        
        private bool valorePrecSuccFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string PossessoNumeratore {
            get {
                return this.possessoNumeratoreField;
            }
            set {
                this.possessoNumeratoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string PossessoDenominatore {
            get {
                return this.possessoDenominatoreField;
            }
            set {
                this.possessoDenominatoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Valore {
            get {
                return this.valoreField;
            }
            set {
                this.valoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string ValoreEsente {
            get {
                return this.valoreEsenteField;
            }
            set {
                this.valoreEsenteField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string ValorePrecSucc {
            get {
                return this.valorePrecSuccField;
            }
            set {
                this.valorePrecSuccField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PossessoNumeratoreSpecified {
            get {
                return this.possessoNumeratoreFieldSpecified;
            }
            set {
                this.possessoNumeratoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PossessoDenominatoreSpecified {
            get {
                return this.possessoDenominatoreFieldSpecified;
            }
            set {
                this.possessoDenominatoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValoreSpecified {
            get {
                return this.valoreFieldSpecified;
            }
            set {
                this.valoreFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValoreEsenteSpecified {
            get {
                return this.valoreEsenteFieldSpecified;
            }
            set {
                this.valoreEsenteFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValorePrecSuccSpecified {
            get {
                return this.valorePrecSuccFieldSpecified;
            }
            set {
                this.valorePrecSuccFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DevoluzioneSingolaNonImmobili_Type {
        
        private IdentificazioneRigo_Type identificazioneSoggettoField;
        
        private Quota_Type quotaField;
        
        private CodiciDirittoNonImmobiliDevoluzione codiceDiritto_RipField;
        
        private bool codiceDiritto_RipFieldSpecified;
        
        private bool identificazioneSoggettoFieldSpecified;
        
        private bool quotaFieldSpecified;
        
        public DevoluzioneSingolaNonImmobili_Type() {
            this.quotaField = new Quota_Type();
            this.identificazioneSoggettoField = new IdentificazioneRigo_Type();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public IdentificazioneRigo_Type IdentificazioneSoggetto {
            get {
                return this.identificazioneSoggettoField;
            }
            set {
                this.identificazioneSoggettoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Quota_Type Quota {
            get {
                return this.quotaField;
            }
            set {
                this.quotaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public CodiciDirittoNonImmobiliDevoluzione CodiceDiritto_Rip {
            get {
                return this.codiceDiritto_RipField;
            }
            set {
                this.codiceDiritto_RipField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceDiritto_RipSpecified {
            get {
                return this.codiceDiritto_RipFieldSpecified;
            }
            set {
                this.codiceDiritto_RipFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IdentificazioneSoggettoSpecified {
            get {
                return this.identificazioneSoggettoFieldSpecified;
            }
            set {
                this.identificazioneSoggettoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool QuotaSpecified {
            get {
                return this.quotaFieldSpecified;
            }
            set {
                this.quotaFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Quota_Type {
        
        private QuotaElementi_Type quotaElementiField;
        
        private string quotaValoreField;
        
        private bool quotaElementiFieldSpecified;
        
        private bool quotaValoreFieldSpecified;
        
        public Quota_Type() {
            this.quotaElementiField = new QuotaElementi_Type();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public QuotaElementi_Type QuotaElementi {
            get {
                return this.quotaElementiField;
            }
            set {
                this.quotaElementiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string QuotaValore {
            get {
                return this.quotaValoreField;
            }
            set {
                this.quotaValoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool QuotaElementiSpecified {
            get {
                return this.quotaElementiFieldSpecified;
            }
            set {
                this.quotaElementiFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool QuotaValoreSpecified {
            get {
                return this.quotaValoreFieldSpecified;
            }
            set {
                this.quotaValoreFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DevoluzioneNonImmobili_Type {
        
        private List<DevoluzioneNonImmobili_TypeDevoluzione> devoluzioneField;
        
        private sbyte continuazioneField;
        
        private bool continuazioneFieldSpecified;

        private bool devoluzioneFieldSpecified;
        
        public DevoluzioneNonImmobili_Type() {
            this.devoluzioneField = new System.Collections.Generic.List<DevoluzioneNonImmobili_TypeDevoluzione>();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Devoluzione", Order=0)]
        public System.Collections.Generic.List<DevoluzioneNonImmobili_TypeDevoluzione> Devoluzione {
            get {
                return this.devoluzioneField;
            }
            set {
                this.devoluzioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public sbyte Continuazione {
            get {
                return this.continuazioneField;
            }
            set {
                this.continuazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ContinuazioneSpecified {
            get {
                return this.continuazioneFieldSpecified;
            }
            set {
                this.continuazioneFieldSpecified = value;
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
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class DevoluzioneNonImmobili_TypeDevoluzione : DevoluzioneSingolaNonImmobili_Type {
        
        private string agevolazioniField;
        
        private CodiciRiduzioni25comma1_Type riduzioniField;

        private bool riduzioniFieldSpecified;
        
        private bool agevolazioniFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Agevolazioni {
            get {
                return this.agevolazioniField;
            }
            set {
                this.agevolazioniField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public CodiciRiduzioni25comma1_Type Riduzioni {
            get {
                return this.riduzioniField;
            }
            set {
                this.riduzioniField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RiduzioniSpecified {
            get {
                return this.riduzioniFieldSpecified;
            }
            set {
                this.riduzioniFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioniSpecified {
            get {
                return this.agevolazioniFieldSpecified;
            }
            set {
                this.agevolazioniFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class IdentificazioneBene_Type {
        
        private IdentificazioneBene_TypeQuadro quadroField;
        
        private IdentificazioneRigo_Type identificativoField;
        
        private bool quadroFieldSpecified;

        private bool identificativoFieldSpecified;
        
        public IdentificazioneBene_Type() {
            this.identificativoField = new IdentificazioneRigo_Type();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public IdentificazioneBene_TypeQuadro Quadro {
            get {
                return this.quadroField;
            }
            set {
                this.quadroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public IdentificazioneRigo_Type Identificativo {
            get {
                return this.identificativoField;
            }
            set {
                this.identificativoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool QuadroSpecified {
            get {
                return this.quadroFieldSpecified;
            }
            set {
                this.quadroFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IdentificativoSpecified {
            get {
                return this.identificativoFieldSpecified;
            }
            set {
                this.identificativoFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class BeniEsteri_Type {
        
        private sbyte beneSitoEsteroField;
        
        private string impostaVersataEsteroField;
        
        private bool beneSitoEsteroFieldSpecified;

        private bool impostaVersataEsteroFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public sbyte BeneSitoEstero {
            get {
                return this.beneSitoEsteroField;
            }
            set {
                this.beneSitoEsteroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ImpostaVersataEstero {
            get {
                return this.impostaVersataEsteroField;
            }
            set {
                this.impostaVersataEsteroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool BeneSitoEsteroSpecified {
            get {
                return this.beneSitoEsteroFieldSpecified;
            }
            set {
                this.beneSitoEsteroFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaVersataEsteroSpecified {
            get {
                return this.impostaVersataEsteroFieldSpecified;
            }
            set {
                this.impostaVersataEsteroFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class GraffatiTavolareType {
        
        private List<GraffatiTavolareTypeImmobiliGraffati> immobiliGraffatiField;
        
        private sbyte continuazioneGraffatiField;
        
        private bool continuazioneGraffatiFieldSpecified;

        private bool immobiliGraffatiFieldSpecified;
        
        public GraffatiTavolareType() {
            this.immobiliGraffatiField = new System.Collections.Generic.List<GraffatiTavolareTypeImmobiliGraffati>();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("ImmobiliGraffati", Order=0)]
        public System.Collections.Generic.List<GraffatiTavolareTypeImmobiliGraffati> ImmobiliGraffati {
            get {
                return this.immobiliGraffatiField;
            }
            set {
                this.immobiliGraffatiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public sbyte ContinuazioneGraffati {
            get {
                return this.continuazioneGraffatiField;
            }
            set {
                this.continuazioneGraffatiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ContinuazioneGraffatiSpecified {
            get {
                return this.continuazioneGraffatiFieldSpecified;
            }
            set {
                this.continuazioneGraffatiFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImmobiliGraffatiSpecified {
            get {
                return this.immobiliGraffatiFieldSpecified;
            }
            set {
                this.immobiliGraffatiFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class GraffatiTavolareTypeImmobiliGraffati {
        
        private GraffatiTavolareTypeImmobiliGraffatiDatiCatastaliTavolare datiCatastaliTavolareField;

        private bool datiCatastaliTavolareFieldSpecified;
        
        public GraffatiTavolareTypeImmobiliGraffati() {
            this.datiCatastaliTavolareField = new GraffatiTavolareTypeImmobiliGraffatiDatiCatastaliTavolare();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public GraffatiTavolareTypeImmobiliGraffatiDatiCatastaliTavolare DatiCatastaliTavolare {
            get {
                return this.datiCatastaliTavolareField;
            }
            set {
                this.datiCatastaliTavolareField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiCatastaliTavolareSpecified {
            get {
                return this.datiCatastaliTavolareFieldSpecified;
            }
            set {
                this.datiCatastaliTavolareFieldSpecified = value;
            }
        }
    }
}
