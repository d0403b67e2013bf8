namespace GartaLix
{
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class DatiCatastaliTavolare_Type {
        
        private string foglioField;
        
        private string particellaField;
        
        private string particella_DenominatoreField;
        
        private string subalternoField;
        
        private bool foglioFieldSpecified;
        
        private bool particellaFieldSpecified;
        
        private bool particella_DenominatoreFieldSpecified;
        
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
        public string Particella_Denominatore {
            get {
                return this.particella_DenominatoreField;
            }
            set {
                this.particella_DenominatoreField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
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
        public bool Particella_DenominatoreSpecified {
            get {
                return this.particella_DenominatoreFieldSpecified;
            }
            set {
                this.particella_DenominatoreFieldSpecified = value;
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
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class GraffatiTavolareTypeImmobiliGraffatiDatiCatastaliTavolare : DatiCatastaliTavolare_Type {
        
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
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class DatiCatastaliFabbricatiTavolare_Type {
        
        private string sezioneUrbanaField;
        
        private string zonaCensuariaField;
        
        private string categoriaCatastaleField;
        
        private string classeField;
        
        private string consistenzaField;
        
        private string renditaCatastaleField;
        
        private DeterminazioneRendita_Type determinazioneRenditaField;
        
        private string partitaTavolareField;
        
        private string corpoTavolareField;
        
        private string porzioneMaterialeField;
        
        private bool sezioneUrbanaFieldSpecified;
        
        private bool zonaCensuariaFieldSpecified;
        
        private bool categoriaCatastaleFieldSpecified;
        
        private bool classeFieldSpecified;
        
        private bool consistenzaFieldSpecified;
        
        private bool renditaCatastaleFieldSpecified;
        
        private bool determinazioneRenditaFieldSpecified;
        
        private bool partitaTavolareFieldSpecified;
        
        private bool corpoTavolareFieldSpecified;
        
        private bool porzioneMaterialeFieldSpecified;
        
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
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string PartitaTavolare {
            get {
                return this.partitaTavolareField;
            }
            set {
                this.partitaTavolareField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string CorpoTavolare {
            get {
                return this.corpoTavolareField;
            }
            set {
                this.corpoTavolareField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string PorzioneMateriale {
            get {
                return this.porzioneMaterialeField;
            }
            set {
                this.porzioneMaterialeField = value;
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
        public bool PartitaTavolareSpecified {
            get {
                return this.partitaTavolareFieldSpecified;
            }
            set {
                this.partitaTavolareFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CorpoTavolareSpecified {
            get {
                return this.corpoTavolareFieldSpecified;
            }
            set {
                this.corpoTavolareFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PorzioneMaterialeSpecified {
            get {
                return this.porzioneMaterialeFieldSpecified;
            }
            set {
                this.porzioneMaterialeFieldSpecified = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class DatiFabbricatiTavolare_Type {
        
        private DatiCatastaliTavolare_Type datiCatastaliField;
        
        private DatiCatastaliFabbricatiTavolare_Type datiFabbricatiField;
        
        private bool datiCatastaliFieldSpecified;
        
        private bool datiFabbricatiFieldSpecified;
        
        public DatiFabbricatiTavolare_Type() {
            this.datiFabbricatiField = new DatiCatastaliFabbricatiTavolare_Type();
            this.datiCatastaliField = new DatiCatastaliTavolare_Type();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public DatiCatastaliTavolare_Type DatiCatastali {
            get {
                return this.datiCatastaliField;
            }
            set {
                this.datiCatastaliField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public DatiCatastaliFabbricatiTavolare_Type DatiFabbricati {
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
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class DatiCatastaliTerreniTavolare_Type {
        
        private DatiCatastaliTerreniTavolare_TypeSuperficie superficieField;
        
        private string naturaField;
        
        private string redditoDominicaleField;
        
        private string partitaTavolareField;
        
        private string corpoTavolareField;
        
        private bool superficieFieldSpecified;
        
        private bool naturaFieldSpecified;
        
        private bool redditoDominicaleFieldSpecified;
        
        private bool partitaTavolareFieldSpecified;
        
        private bool corpoTavolareFieldSpecified;
        
        public DatiCatastaliTerreniTavolare_Type() {
            this.superficieField = new DatiCatastaliTerreniTavolare_TypeSuperficie();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public DatiCatastaliTerreniTavolare_TypeSuperficie Superficie {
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
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string PartitaTavolare {
            get {
                return this.partitaTavolareField;
            }
            set {
                this.partitaTavolareField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string CorpoTavolare {
            get {
                return this.corpoTavolareField;
            }
            set {
                this.corpoTavolareField = value;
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
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PartitaTavolareSpecified {
            get {
                return this.partitaTavolareFieldSpecified;
            }
            set {
                this.partitaTavolareFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CorpoTavolareSpecified {
            get {
                return this.corpoTavolareFieldSpecified;
            }
            set {
                this.corpoTavolareFieldSpecified = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class DatiCatastaliTerreniTavolare_TypeSuperficie {
        
        private string superficieEttariField;
        
        private string superficieAreField;
        
        private string superficieCentiareField;
        
        private string superficieMetriQuadriField;
        
        private bool superficieEttariFieldSpecified;
        
        private bool superficieAreFieldSpecified;
        
        private bool superficieCentiareFieldSpecified;
        
        private bool superficieMetriQuadriFieldSpecified;
        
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
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string SuperficieMetriQuadri {
            get {
                return this.superficieMetriQuadriField;
            }
            set {
                this.superficieMetriQuadriField = value;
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
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SuperficieMetriQuadriSpecified {
            get {
                return this.superficieMetriQuadriFieldSpecified;
            }
            set {
                this.superficieMetriQuadriFieldSpecified = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class DatiTerreniTavolare_Type {
        
        private DatiCatastaliTavolare_Type datiCatastaliField;
        
        private DatiCatastaliTerreniTavolare_Type datiTerreniField;
        
        private bool datiCatastaliFieldSpecified;
        
        private bool datiTerreniFieldSpecified;
        
        public DatiTerreniTavolare_Type() {
            this.datiTerreniField = new DatiCatastaliTerreniTavolare_Type();
            this.datiCatastaliField = new DatiCatastaliTavolare_Type();
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public DatiCatastaliTavolare_Type DatiCatastali {
            get {
                return this.datiCatastaliField;
            }
            set {
                this.datiCatastaliField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public DatiCatastaliTerreniTavolare_Type DatiTerreni {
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
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    public class Soggetto2_Type {
        
        private string codiceFiscaleField;
        
        private GradoParentela_Type gradoParentelaField;
        
        private object itemField;
        
        private bool codiceFiscaleFieldSpecified;
        
        private bool gradoParentelaFieldSpecified;
        
        private bool itemFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string CodiceFiscale {
            get {
                return this.codiceFiscaleField;
            }
            set {
                this.codiceFiscaleField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public GradoParentela_Type GradoParentela {
            get {
                return this.gradoParentelaField;
            }
            set {
                this.gradoParentelaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("DatiAnagrafici", typeof(Dati_Anagrafici_Type), Order=2)]
        [System.Xml.Serialization.XmlElementAttribute("Denominazione", typeof(string), Order=2)]
        public object Item {
            get {
                return this.itemField;
            }
            set {
                this.itemField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceFiscaleSpecified {
            get {
                return this.codiceFiscaleFieldSpecified;
            }
            set {
                this.codiceFiscaleFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool GradoParentelaSpecified {
            get {
                return this.gradoParentelaFieldSpecified;
            }
            set {
                this.gradoParentelaFieldSpecified = value;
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class Dati_Anagrafici_Type {
        
        private string cognomeField;
        
        private string nomeField;
        
        private Sesso_Type sessoField;
        
        private string dataNascitaField;
        
        private string comuneNascitaField;
        
        private string provinciaNascitaField;
        
        private bool cognomeFieldSpecified;
        
        private bool nomeFieldSpecified;
        
        private bool sessoFieldSpecified;
        
        private bool dataNascitaFieldSpecified;
        
        private bool comuneNascitaFieldSpecified;
        
        private bool provinciaNascitaFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string Cognome {
            get {
                return this.cognomeField;
            }
            set {
                this.cognomeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Nome {
            get {
                return this.nomeField;
            }
            set {
                this.nomeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Sesso_Type Sesso {
            get {
                return this.sessoField;
            }
            set {
                this.sessoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string DataNascita {
            get {
                return this.dataNascitaField;
            }
            set {
                this.dataNascitaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string ComuneNascita {
            get {
                return this.comuneNascitaField;
            }
            set {
                this.comuneNascitaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string ProvinciaNascita {
            get {
                return this.provinciaNascitaField;
            }
            set {
                this.provinciaNascitaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CognomeSpecified {
            get {
                return this.cognomeFieldSpecified;
            }
            set {
                this.cognomeFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool NomeSpecified {
            get {
                return this.nomeFieldSpecified;
            }
            set {
                this.nomeFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SessoSpecified {
            get {
                return this.sessoFieldSpecified;
            }
            set {
                this.sessoFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataNascitaSpecified {
            get {
                return this.dataNascitaFieldSpecified;
            }
            set {
                this.dataNascitaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ComuneNascitaSpecified {
            get {
                return this.comuneNascitaFieldSpecified;
            }
            set {
                this.comuneNascitaFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ProvinciaNascitaSpecified {
            get {
                return this.provinciaNascitaFieldSpecified;
            }
            set {
                this.provinciaNascitaFieldSpecified = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public class FileAttachment_Type {
        
        private FileType_Type fileTypeField;
        
        private string fileNameField;
        
        private string fileDescriptionField;
        
        private byte[] imageDataField;
        
        private bool fileTypeFieldSpecified;
        
        private bool fileNameFieldSpecified;
        
        private bool fileDescriptionFieldSpecified;
        
        private bool imageDataFieldSpecified;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public FileType_Type FileType {
            get {
                return this.fileTypeField;
            }
            set {
                this.fileTypeField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string FileName {
            get {
                return this.fileNameField;
            }
            set {
                this.fileNameField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string FileDescription {
            get {
                return this.fileDescriptionField;
            }
            set {
                this.fileDescriptionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary", Order=3)]
        public byte[] ImageData {
            get {
                return this.imageDataField;
            }
            set {
                this.imageDataField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FileTypeSpecified {
            get {
                return this.fileTypeFieldSpecified;
            }
            set {
                this.fileTypeFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FileNameSpecified {
            get {
                return this.fileNameFieldSpecified;
            }
            set {
                this.fileNameFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FileDescriptionSpecified {
            get {
                return this.fileDescriptionFieldSpecified;
            }
            set {
                this.fileDescriptionFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImageDataSpecified {
            get {
                return this.imageDataFieldSpecified;
            }
            set {
                this.imageDataFieldSpecified = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    public class RipartizioneSingola_Type {
        
        private IdentificazioneRigo_Type identificazioneSoggettoField;
        
        private Quota_Type quotaField;
        
        private bool identificazioneSoggettoFieldSpecified;
        
        private bool quotaFieldSpecified;
        
        public RipartizioneSingola_Type() {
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
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    public class Ripartizione_Type {
        
        private System.Collections.Generic.List<Ripartizione_TypeRipartizione> ripartizioneField;
        
        private sbyte continuazioneField;
        
        private bool continuazioneFieldSpecified;
        
        private bool ripartizioneFieldSpecified;
        
        public Ripartizione_Type() {
            this.ripartizioneField = new System.Collections.Generic.List<Ripartizione_TypeRipartizione>();
        }
        
        [System.Xml.Serialization.XmlElementAttribute("Ripartizione", Order=0)]
        public System.Collections.Generic.List<Ripartizione_TypeRipartizione> Ripartizione {
            get {
                return this.ripartizioneField;
            }
            set {
                this.ripartizioneField = value;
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
        public bool RipartizioneSpecified {
            get {
                return this.ripartizioneFieldSpecified;
            }
            set {
                this.ripartizioneFieldSpecified = value;
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public class Ripartizione_TypeRipartizione : RipartizioneSingola_Type {
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    public class Possesso2_Type {
        
        private string possessoNumeratoreField;
        
        private string possessoDenominatoreField;
        
        private string valoreField;
        
        private bool possessoNumeratoreFieldSpecified;
        
        private bool possessoDenominatoreFieldSpecified;
        
        private bool valoreFieldSpecified;
        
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
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Valore {
            get {
                return this.valoreField;
            }
            set {
                this.valoreField = value;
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
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValoreSpecified {
            get {
                return this.valoreFieldSpecified;
            }
            set {
                this.valoreFieldSpecified = value;
            }
        }
    }
}
