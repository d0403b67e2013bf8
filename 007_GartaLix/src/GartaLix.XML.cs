#pragma warning disable 1591

namespace GartaLix {
    using System.Xml.Serialization;


    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class GraffatiType {
        
        private System.Collections.Generic.List<GraffatiTypeImmobiliGraffati> immobiliGraffatiField;

        private sbyte continuazioneGraffatiField;

        private bool continuazioneGraffatiFieldSpecified;

        private bool immobiliGraffatiFieldSpecified;
        
        public GraffatiType() {
            this.immobiliGraffatiField = new System.Collections.Generic.List<GraffatiTypeImmobiliGraffati>();
        }
        
        [System.Xml.Serialization.XmlElementAttribute("ImmobiliGraffati", Order=0)]
        public System.Collections.Generic.List<GraffatiTypeImmobiliGraffati> ImmobiliGraffati {
            get {
                return this.immobiliGraffatiField;
            }
            set {
                this.immobiliGraffatiField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public sbyte ContinuazioneGraffati {
            get {
                return this.continuazioneGraffatiField;
            }
            set {
                this.continuazioneGraffatiField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ContinuazioneGraffatiSpecified {
            get {
                return this.continuazioneGraffatiFieldSpecified;
            }
            set {
                this.continuazioneGraffatiFieldSpecified = value;
            }
        }
        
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class GraffatiTypeImmobiliGraffati {
        
        private GraffatiTypeImmobiliGraffatiDatiCatastali datiCatastaliField;

        private bool datiCatastaliFieldSpecified;
        
        public GraffatiTypeImmobiliGraffati() {
            this.datiCatastaliField = new GraffatiTypeImmobiliGraffatiDatiCatastali();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public GraffatiTypeImmobiliGraffatiDatiCatastali DatiCatastali {
            get {
                return this.datiCatastaliField;
            }
            set {
                this.datiCatastaliField = value;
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
    public class GraffatiTypeImmobiliGraffatiDatiCatastali : DatiCatastali_Type {
        
        private string sezioneUrbanaField;
        
        private bool sezioneUrbanaFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string SezioneUrbana {
            get {
                return this.sezioneUrbanaField;
            }
            set {
                this.sezioneUrbanaField = value;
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
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DatiCatastali_Type {
        
        private string foglioField;
        
        private string particellaField;
        
        private string subalternoField;
        
        private bool foglioFieldSpecified;
        
        private bool particellaFieldSpecified;
        
        private bool subalternoFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Foglio {
            get {
                return this.foglioField;
            }
            set {
                this.foglioField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Particella {
            get {
                return this.particellaField;
            }
            set {
                this.particellaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Subalterno {
            get {
                return this.subalternoField;
            }
            set {
                this.subalternoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FoglioSpecified {
            get {
                return this.foglioFieldSpecified;
            }
            set {
                this.foglioFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ParticellaSpecified {
            get {
                return this.particellaFieldSpecified;
            }
            set {
                this.particellaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SubalternoSpecified {
            get {
                return this.subalternoFieldSpecified;
            }
            set {
                this.subalternoFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DatiCatastaliFabbricati_Type {
        
        private string sezioneUrbanaField;
        
        private string zonaCensuariaField;
        
        private string categoriaCatastaleField;
        
        private string classeField;
        
        private string consistenzaField;
        
        private string renditaCatastaleField;
        
        private DeterminazioneRendita_Type determinazioneRenditaField;
        
        private bool determinazioneRenditaFieldSpecified;
        
        private bool sezioneUrbanaFieldSpecified;
        
        private bool zonaCensuariaFieldSpecified;
        
        private bool categoriaCatastaleFieldSpecified;
        
        private bool classeFieldSpecified;
        
        private bool consistenzaFieldSpecified;
        
        private bool renditaCatastaleFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string SezioneUrbana {
            get {
                return this.sezioneUrbanaField;
            }
            set {
                this.sezioneUrbanaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ZonaCensuaria {
            get {
                return this.zonaCensuariaField;
            }
            set {
                this.zonaCensuariaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string CategoriaCatastale {
            get {
                return this.categoriaCatastaleField;
            }
            set {
                this.categoriaCatastaleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string Classe {
            get {
                return this.classeField;
            }
            set {
                this.classeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string Consistenza {
            get {
                return this.consistenzaField;
            }
            set {
                this.consistenzaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string RenditaCatastale {
            get {
                return this.renditaCatastaleField;
            }
            set {
                this.renditaCatastaleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public DeterminazioneRendita_Type DeterminazioneRendita {
            get {
                return this.determinazioneRenditaField;
            }
            set {
                this.determinazioneRenditaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DeterminazioneRenditaSpecified {
            get {
                return this.determinazioneRenditaFieldSpecified;
            }
            set {
                this.determinazioneRenditaFieldSpecified = value;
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
        public bool ZonaCensuariaSpecified {
            get {
                return this.zonaCensuariaFieldSpecified;
            }
            set {
                this.zonaCensuariaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CategoriaCatastaleSpecified {
            get {
                return this.categoriaCatastaleFieldSpecified;
            }
            set {
                this.categoriaCatastaleFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ClasseSpecified {
            get {
                return this.classeFieldSpecified;
            }
            set {
                this.classeFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ConsistenzaSpecified {
            get {
                return this.consistenzaFieldSpecified;
            }
            set {
                this.consistenzaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RenditaCatastaleSpecified {
            get {
                return this.renditaCatastaleFieldSpecified;
            }
            set {
                this.renditaCatastaleFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DatiFabbricati_Type {
        
        private DatiCatastali_Type datiCatastaliField;
        
        private DatiCatastaliFabbricati_Type datiFabbricatiField;

        private bool datiCatastaliFieldSpecified;

        private bool datiFabbricatiFieldSpecified;
        
        public DatiFabbricati_Type() {
            this.datiFabbricatiField = new DatiCatastaliFabbricati_Type();
            this.datiCatastaliField = new DatiCatastali_Type();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public DatiCatastali_Type DatiCatastali {
            get {
                return this.datiCatastaliField;
            }
            set {
                this.datiCatastaliField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public DatiCatastaliFabbricati_Type DatiFabbricati {
            get {
                return this.datiFabbricatiField;
            }
            set {
                this.datiFabbricatiField = value;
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
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiFabbricatiSpecified {
            get {
                return this.datiFabbricatiFieldSpecified;
            }
            set {
                this.datiFabbricatiFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DevoluzioneSingolaImmobili_Type {
        
        private IdentificazioneRigo_Type identificazioneSoggettoField;
        
        private Quota_Type quotaField;
        
        private string codiceDiritto_RipField;

        private bool identificazioneSoggettoFieldSpecified;

        private bool quotaFieldSpecified;

        private bool codiceDiritto_RipFieldSpecified;
        
        public DevoluzioneSingolaImmobili_Type() {
            this.quotaField = new Quota_Type();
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
        public Quota_Type Quota {
            get {
                return this.quotaField;
            }
            set {
                this.quotaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string CodiceDiritto_Rip {
            get {
                return this.codiceDiritto_RipField;
            }
            set {
                this.codiceDiritto_RipField = value;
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
        public bool QuotaSpecified {
            get {
                return this.quotaFieldSpecified;
            }
            set {
                this.quotaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceDiritto_RipSpecified {
            get {
                return this.codiceDiritto_RipFieldSpecified;
            }
            set {
                this.codiceDiritto_RipFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DevoluzioneImmobili_Type {
        
        private System.Collections.Generic.List<DevoluzioneImmobili_TypeDevoluzione> devoluzioneField;
        
        private sbyte continuazioneField;

        private bool continuazioneFieldSpecified;

        private bool devoluzioneFieldSpecified;
        
        public DevoluzioneImmobili_Type() {
            this.devoluzioneField = new System.Collections.Generic.List<DevoluzioneImmobili_TypeDevoluzione>();
        }
        
        [System.Xml.Serialization.XmlElementAttribute("Devoluzione", Order=0)]
        public System.Collections.Generic.List<DevoluzioneImmobili_TypeDevoluzione> Devoluzione {
            get {
                return this.devoluzioneField;
            }
            set {
                this.devoluzioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public sbyte Continuazione {
            get {
                return this.continuazioneField;
            }
            set {
                this.continuazioneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ContinuazioneSpecified {
            get {
                return this.continuazioneFieldSpecified;
            }
            set {
                this.continuazioneFieldSpecified = value;
            }
        }
        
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DevoluzioneImmobili_TypeDevoluzione : DevoluzioneSingolaImmobili_Type {
        
        private string agevolazioniField;
        
        private CodiciRiduzioni25comma1_Type riduzioniField;

        private bool riduzioniFieldSpecified;

        private bool agevolazioniFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Agevolazioni {
            get {
                return this.agevolazioniField;
            }
            set {
                this.agevolazioniField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public CodiciRiduzioni25comma1_Type Riduzioni {
            get {
                return this.riduzioniField;
            }
            set {
                this.riduzioniField = value;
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

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Possesso_Type {
        
        private string possessoNumeratoreField;
        
        private string possessoDenominatoreField;
        
        private bool possessoNumeratoreFieldSpecified;
        
        private bool possessoDenominatoreFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string PossessoNumeratore {
            get {
                return this.possessoNumeratoreField;
            }
            set {
                this.possessoNumeratoreField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string PossessoDenominatore {
            get {
                return this.possessoDenominatoreField;
            }
            set {
                this.possessoDenominatoreField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PossessoNumeratoreSpecified {
            get {
                return this.possessoNumeratoreFieldSpecified;
            }
            set {
                this.possessoNumeratoreFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PossessoDenominatoreSpecified {
            get {
                return this.possessoDenominatoreFieldSpecified;
            }
            set {
                this.possessoDenominatoreFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DatiCatastaliTerreni_Type {
        
        private DatiCatastaliTerreni_TypeSuperficie superficieField;
        
        private string naturaField;
        
        private string redditoDominicaleField;

        private bool superficieFieldSpecified;

        private bool naturaFieldSpecified;

        private bool redditoDominicaleFieldSpecified;
        
        public DatiCatastaliTerreni_Type() {
            this.superficieField = new DatiCatastaliTerreni_TypeSuperficie();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public DatiCatastaliTerreni_TypeSuperficie Superficie {
            get {
                return this.superficieField;
            }
            set {
                this.superficieField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Natura {
            get {
                return this.naturaField;
            }
            set {
                this.naturaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string RedditoDominicale {
            get {
                return this.redditoDominicaleField;
            }
            set {
                this.redditoDominicaleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SuperficieSpecified {
            get {
                return this.superficieFieldSpecified;
            }
            set {
                this.superficieFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NaturaSpecified {
            get {
                return this.naturaFieldSpecified;
            }
            set {
                this.naturaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RedditoDominicaleSpecified {
            get {
                return this.redditoDominicaleFieldSpecified;
            }
            set {
                this.redditoDominicaleFieldSpecified = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DatiCatastaliTerreni_TypeSuperficie {
        
        private string superficieEttariField;
        
        private string superficieAreField;
        
        private string superficieCentiareField;

        private bool superficieEttariFieldSpecified;

        private bool superficieAreFieldSpecified;

        private bool superficieCentiareFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string SuperficieEttari {
            get {
                return this.superficieEttariField;
            }
            set {
                this.superficieEttariField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string SuperficieAre {
            get {
                return this.superficieAreField;
            }
            set {
                this.superficieAreField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string SuperficieCentiare {
            get {
                return this.superficieCentiareField;
            }
            set {
                this.superficieCentiareField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SuperficieEttariSpecified {
            get {
                return this.superficieEttariFieldSpecified;
            }
            set {
                this.superficieEttariFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SuperficieAreSpecified {
            get {
                return this.superficieAreFieldSpecified;
            }
            set {
                this.superficieAreFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SuperficieCentiareSpecified {
            get {
                return this.superficieCentiareFieldSpecified;
            }
            set {
                this.superficieCentiareFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class DatiTerreni_Type {
        
        private DatiCatastali_Type datiCatastaliField;
        
        private DatiCatastaliTerreni_Type datiTerreniField;

        private bool datiCatastaliFieldSpecified;

        private bool datiTerreniFieldSpecified;
        
        public DatiTerreni_Type() {
            this.datiTerreniField = new DatiCatastaliTerreni_Type();
            this.datiCatastaliField = new DatiCatastali_Type();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public DatiCatastali_Type DatiCatastali {
            get {
                return this.datiCatastaliField;
            }
            set {
                this.datiCatastaliField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public DatiCatastaliTerreni_Type DatiTerreni {
            get {
                return this.datiTerreniField;
            }
            set {
                this.datiTerreniField = value;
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
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiTerreniSpecified {
            get {
                return this.datiTerreniFieldSpecified;
            }
            set {
                this.datiTerreniFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    [System.Xml.Serialization.XmlInclude(typeof(LuogoTavolareType))]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ItaliaType {
        
        private string comuneAmministrativoField;
        
        private string codiceComuneField;
        
        private string indirizzoField;
        
        private string codiceComuneAmministrativoField;

        private bool comuneAmministrativoFieldSpecified;

        private bool codiceComuneFieldSpecified;

        private bool indirizzoFieldSpecified;

        private bool codiceComuneAmministrativoFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ComuneAmministrativo {
            get {
                return this.comuneAmministrativoField;
            }
            set {
                this.comuneAmministrativoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string CodiceComune {
            get {
                return this.codiceComuneField;
            }
            set {
                this.codiceComuneField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Indirizzo {
            get {
                return this.indirizzoField;
            }
            set {
                this.indirizzoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string CodiceComuneAmministrativo {
            get {
                return this.codiceComuneAmministrativoField;
            }
            set {
                this.codiceComuneAmministrativoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ComuneAmministrativoSpecified {
            get {
                return this.comuneAmministrativoFieldSpecified;
            }
            set {
                this.comuneAmministrativoFieldSpecified = value;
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
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceComuneAmministrativoSpecified {
            get {
                return this.codiceComuneAmministrativoFieldSpecified;
            }
            set {
                this.codiceComuneAmministrativoFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class LuogoTavolareType : ItaliaType {
        
        private string provinciaField;
        
        private string comuneCatastaleField;
        
        private string codiceComuneCatastaleField;

        private bool provinciaFieldSpecified;

        private bool comuneCatastaleFieldSpecified;

        private bool codiceComuneCatastaleFieldSpecified;
        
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
        public string ComuneCatastale {
            get {
                return this.comuneCatastaleField;
            }
            set {
                this.comuneCatastaleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string CodiceComuneCatastale {
            get {
                return this.codiceComuneCatastaleField;
            }
            set {
                this.codiceComuneCatastaleField = value;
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
        public bool ComuneCatastaleSpecified {
            get {
                return this.comuneCatastaleFieldSpecified;
            }
            set {
                this.comuneCatastaleFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceComuneCatastaleSpecified {
            get {
                return this.codiceComuneCatastaleFieldSpecified;
            }
            set {
                this.codiceComuneCatastaleFieldSpecified = value;
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Luogo_Type {
        
        private string provinciaField;
        
        private object itemField;

        private bool provinciaFieldSpecified;

        private bool itemFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Provincia {
            get {
                return this.provinciaField;
            }
            set {
                this.provinciaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("Italia", typeof(ItaliaType), Order=1)]
        [System.Xml.Serialization.XmlElementAttribute("Estero", typeof(Luogo_TypeEstero), Order=1)]
        public object Item {
            get {
                return this.itemField;
            }
            set {
                this.itemField = value;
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
        public bool ItemSpecified {
            get {
                return this.itemFieldSpecified;
            }
            set {
                this.itemFieldSpecified = value;
            }
        }
    }
}

#pragma warning restore 1591
