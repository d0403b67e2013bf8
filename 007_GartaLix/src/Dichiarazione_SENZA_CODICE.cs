namespace GartaLix {
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeModuloTerreni {
        
        private Luogo_Type luogoField;
        
        private DatiTerreni_Type datiTerreniField;
        
        private Possesso_Type possessoField;
        
        private string codiceDiritto_PField;
        
        private sbyte beneAziendaleField;
        
        private bool beneAziendaleFieldSpecified;
        
        private sbyte discordanzaDatiIntestatarioField;
        
        private bool discordanzaDatiIntestatarioFieldSpecified;
        
        private sbyte passaggiSenzaAttiLegaliField;
        
        private bool passaggiSenzaAttiLegaliFieldSpecified;
        
        private string impostaVersataEsteroField;
        
        private TerrenoEdificabile_Type tipologiaTerrenoField;
        
        private bool tipologiaTerrenoFieldSpecified;
        
        private string valoreField;
        
        private string valorePrecSuccField;
        
        private DevoluzioneImmobili_Type devoluzioneEBField;
        
        private bool luogoFieldSpecified;
        
        private bool datiTerreniFieldSpecified;
        
        private bool possessoFieldSpecified;
        
        private bool codiceDiritto_PFieldSpecified;
        
        private bool impostaVersataEsteroFieldSpecified;
        
        private bool valoreFieldSpecified;
        
        private bool valorePrecSuccFieldSpecified;
        
        private bool devoluzioneEBFieldSpecified;
        
        public Dichiarazione_SUC_TypeModuloTerreni() {
            this.devoluzioneEBField = new DevoluzioneImmobili_Type();
            this.possessoField = new Possesso_Type();
            this.datiTerreniField = new DatiTerreni_Type();
            this.luogoField = new Luogo_Type();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Luogo_Type Luogo {
            get {
                return this.luogoField;
            }
            set {
                this.luogoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public DatiTerreni_Type DatiTerreni {
            get {
                return this.datiTerreniField;
            }
            set {
                this.datiTerreniField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Possesso_Type Possesso {
            get {
                return this.possessoField;
            }
            set {
                this.possessoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string CodiceDiritto_P {
            get {
                return this.codiceDiritto_PField;
            }
            set {
                this.codiceDiritto_PField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public sbyte BeneAziendale {
            get {
                return this.beneAziendaleField;
            }
            set {
                this.beneAziendaleField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool BeneAziendaleSpecified {
            get {
                return this.beneAziendaleFieldSpecified;
            }
            set {
                this.beneAziendaleFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public sbyte DiscordanzaDatiIntestatario {
            get {
                return this.discordanzaDatiIntestatarioField;
            }
            set {
                this.discordanzaDatiIntestatarioField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DiscordanzaDatiIntestatarioSpecified {
            get {
                return this.discordanzaDatiIntestatarioFieldSpecified;
            }
            set {
                this.discordanzaDatiIntestatarioFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public sbyte PassaggiSenzaAttiLegali {
            get {
                return this.passaggiSenzaAttiLegaliField;
            }
            set {
                this.passaggiSenzaAttiLegaliField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PassaggiSenzaAttiLegaliSpecified {
            get {
                return this.passaggiSenzaAttiLegaliFieldSpecified;
            }
            set {
                this.passaggiSenzaAttiLegaliFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string ImpostaVersataEstero {
            get {
                return this.impostaVersataEsteroField;
            }
            set {
                this.impostaVersataEsteroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public TerrenoEdificabile_Type TipologiaTerreno {
            get {
                return this.tipologiaTerrenoField;
            }
            set {
                this.tipologiaTerrenoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipologiaTerrenoSpecified {
            get {
                return this.tipologiaTerrenoFieldSpecified;
            }
            set {
                this.tipologiaTerrenoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string Valore {
            get {
                return this.valoreField;
            }
            set {
                this.valoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public string ValorePrecSucc {
            get {
                return this.valorePrecSuccField;
            }
            set {
                this.valorePrecSuccField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public DevoluzioneImmobili_Type DevoluzioneEB {
            get {
                return this.devoluzioneEBField;
            }
            set {
                this.devoluzioneEBField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool LuogoSpecified {
            get {
                return this.luogoFieldSpecified;
            }
            set {
                this.luogoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiTerreniSpecified {
            get {
                return this.datiTerreniFieldSpecified;
            }
            set {
                this.datiTerreniFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PossessoSpecified {
            get {
                return this.possessoFieldSpecified;
            }
            set {
                this.possessoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceDiritto_PSpecified {
            get {
                return this.codiceDiritto_PFieldSpecified;
            }
            set {
                this.codiceDiritto_PFieldSpecified = value;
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
        public bool ValorePrecSuccSpecified {
            get {
                return this.valorePrecSuccFieldSpecified;
            }
            set {
                this.valorePrecSuccFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DevoluzioneEBSpecified {
            get {
                return this.devoluzioneEBFieldSpecified;
            }
            set {
                this.devoluzioneEBFieldSpecified = value;
            }
        }
    }
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeModuloFabbricati {
        
        private Luogo_Type luogoField;
        
        private DatiFabbricati_Type datiFabbricatiField;
        
        private Possesso_Type possessoField;
        
        private string codiceDiritto_PField;
        
        private sbyte beneAziendaleField;
        
        private bool beneAziendaleFieldSpecified;
        
        private string impostaVersataEsteroField;
        
        private string valoreField;
        
        private string valorePrecSuccField;
        
        private sbyte discordanzaDatiIntestatarioField;
        
        private bool discordanzaDatiIntestatarioFieldSpecified;
        
        private sbyte pazzaggiSenzaAttiLegaliField;
        
        private bool pazzaggiSenzaAttiLegaliFieldSpecified;
        
        private DirittoAbitazione_Type dirittoAbitazioneField;
        
        private bool dirittoAbitazioneFieldSpecified;
        
        private GraffatiType graffatiField;
        
        private DevoluzioneImmobili_Type devoluzioneECField;
        
        private bool luogoFieldSpecified;
        
        private bool datiFabbricatiFieldSpecified;
        
        private bool possessoFieldSpecified;
        
        private bool codiceDiritto_PFieldSpecified;
        
        private bool impostaVersataEsteroFieldSpecified;
        
        private bool valoreFieldSpecified;
        
        private bool valorePrecSuccFieldSpecified;
        
        private bool graffatiFieldSpecified;
        
        private bool devoluzioneECFieldSpecified;
        
        public Dichiarazione_SUC_TypeModuloFabbricati() {
            this.devoluzioneECField = new DevoluzioneImmobili_Type();
            this.graffatiField = new GraffatiType();
            this.possessoField = new Possesso_Type();
            this.datiFabbricatiField = new DatiFabbricati_Type();
            this.luogoField = new Luogo_Type();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Luogo_Type Luogo {
            get {
                return this.luogoField;
            }
            set {
                this.luogoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public DatiFabbricati_Type DatiFabbricati {
            get {
                return this.datiFabbricatiField;
            }
            set {
                this.datiFabbricatiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Possesso_Type Possesso {
            get {
                return this.possessoField;
            }
            set {
                this.possessoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string CodiceDiritto_P {
            get {
                return this.codiceDiritto_PField;
            }
            set {
                this.codiceDiritto_PField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public sbyte BeneAziendale {
            get {
                return this.beneAziendaleField;
            }
            set {
                this.beneAziendaleField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool BeneAziendaleSpecified {
            get {
                return this.beneAziendaleFieldSpecified;
            }
            set {
                this.beneAziendaleFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string ImpostaVersataEstero {
            get {
                return this.impostaVersataEsteroField;
            }
            set {
                this.impostaVersataEsteroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string Valore {
            get {
                return this.valoreField;
            }
            set {
                this.valoreField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string ValorePrecSucc {
            get {
                return this.valorePrecSuccField;
            }
            set {
                this.valorePrecSuccField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public sbyte DiscordanzaDatiIntestatario {
            get {
                return this.discordanzaDatiIntestatarioField;
            }
            set {
                this.discordanzaDatiIntestatarioField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DiscordanzaDatiIntestatarioSpecified {
            get {
                return this.discordanzaDatiIntestatarioFieldSpecified;
            }
            set {
                this.discordanzaDatiIntestatarioFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public sbyte PassaggiSenzaAttiLegali {
            get {
                return this.pazzaggiSenzaAttiLegaliField;
            }
            set {
                this.pazzaggiSenzaAttiLegaliField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PassaggiSenzaAttiLegaliSpecified {
            get {
                return this.pazzaggiSenzaAttiLegaliFieldSpecified;
            }
            set {
                this.pazzaggiSenzaAttiLegaliFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public DirittoAbitazione_Type DirittoAbitazione {
            get {
                return this.dirittoAbitazioneField;
            }
            set {
                this.dirittoAbitazioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DirittoAbitazioneSpecified {
            get {
                return this.dirittoAbitazioneFieldSpecified;
            }
            set {
                this.dirittoAbitazioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public GraffatiType Graffati {
            get {
                return this.graffatiField;
            }
            set {
                this.graffatiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public DevoluzioneImmobili_Type DevoluzioneEC {
            get {
                return this.devoluzioneECField;
            }
            set {
                this.devoluzioneECField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool LuogoSpecified {
            get {
                return this.luogoFieldSpecified;
            }
            set {
                this.luogoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DatiFabbricatiSpecified {
            get {
                return this.datiFabbricatiFieldSpecified;
            }
            set {
                this.datiFabbricatiFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PossessoSpecified {
            get {
                return this.possessoFieldSpecified;
            }
            set {
                this.possessoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CodiceDiritto_PSpecified {
            get {
                return this.codiceDiritto_PFieldSpecified;
            }
            set {
                this.codiceDiritto_PFieldSpecified = value;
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
        public bool ValorePrecSuccSpecified {
            get {
                return this.valorePrecSuccFieldSpecified;
            }
            set {
                this.valorePrecSuccFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool GraffatiSpecified {
            get {
                return this.graffatiFieldSpecified;
            }
            set {
                this.graffatiFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DevoluzioneECSpecified {
            get {
                return this.devoluzioneECFieldSpecified;
            }
            set {
                this.devoluzioneECFieldSpecified = value;
            }
        }
    }
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeModuloPassivita {
        
        private CodiciPassivita_Type tipoField;
        
        private bool tipoFieldSpecified;
        
        private string descrizioneField;
        
        private string estremiDocumentoField;
        
        private string dataDocumentoField;
        
        private Possesso2_Type possessoField;
        
        private Dichiarazione_SUC_TypeModuloPassivitaProgressivoCespite progressivoCespiteField;
        
        private Ripartizione_Type ripartizioneEDField;
        
        private bool descrizioneFieldSpecified;
        
        private bool estremiDocumentoFieldSpecified;
        
        private bool dataDocumentoFieldSpecified;
        
        private bool possessoFieldSpecified;
        
        private bool progressivoCespiteFieldSpecified;
        
        private bool ripartizioneEDFieldSpecified;
        
        public Dichiarazione_SUC_TypeModuloPassivita() {
            this.ripartizioneEDField = new Ripartizione_Type();
            this.progressivoCespiteField = new Dichiarazione_SUC_TypeModuloPassivitaProgressivoCespite();
            this.possessoField = new Possesso2_Type();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public CodiciPassivita_Type Tipo {
            get {
                return this.tipoField;
            }
            set {
                this.tipoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TipoSpecified {
            get {
                return this.tipoFieldSpecified;
            }
            set {
                this.tipoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Descrizione {
            get {
                return this.descrizioneField;
            }
            set {
                this.descrizioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string EstremiDocumento {
            get {
                return this.estremiDocumentoField;
            }
            set {
                this.estremiDocumentoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string DataDocumento {
            get {
                return this.dataDocumentoField;
            }
            set {
                this.dataDocumentoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public Possesso2_Type Possesso {
            get {
                return this.possessoField;
            }
            set {
                this.possessoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public Dichiarazione_SUC_TypeModuloPassivitaProgressivoCespite ProgressivoCespite {
            get {
                return this.progressivoCespiteField;
            }
            set {
                this.progressivoCespiteField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public Ripartizione_Type RipartizioneED {
            get {
                return this.ripartizioneEDField;
            }
            set {
                this.ripartizioneEDField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DescrizioneSpecified {
            get {
                return this.descrizioneFieldSpecified;
            }
            set {
                this.descrizioneFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool EstremiDocumentoSpecified {
            get {
                return this.estremiDocumentoFieldSpecified;
            }
            set {
                this.estremiDocumentoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataDocumentoSpecified {
            get {
                return this.dataDocumentoFieldSpecified;
            }
            set {
                this.dataDocumentoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PossessoSpecified {
            get {
                return this.possessoFieldSpecified;
            }
            set {
                this.possessoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ProgressivoCespiteSpecified {
            get {
                return this.progressivoCespiteFieldSpecified;
            }
            set {
                this.progressivoCespiteFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RipartizioneEDSpecified {
            get {
                return this.ripartizioneEDFieldSpecified;
            }
            set {
                this.ripartizioneEDFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeModuloPassivitaProgressivoCespite {
        
        private Dichiarazione_SUC_TypeModuloPassivitaProgressivoCespiteQuadro quadroField;
        
        private string rigoField;
        
        private string modField;
        
        private bool quadroFieldSpecified;
        
        private bool rigoFieldSpecified;
        
        private bool modFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeModuloPassivitaProgressivoCespiteQuadro Quadro {
            get {
                return this.quadroField;
            }
            set {
                this.quadroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string Rigo {
            get {
                return this.rigoField;
            }
            set {
                this.rigoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string Mod {
            get {
                return this.modField;
            }
            set {
                this.modField = value;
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
        public bool ModSpecified {
            get {
                return this.modFieldSpecified;
            }
            set {
                this.modFieldSpecified = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class Dichiarazione_SUC_TypeQuadroEE {
        
        private string totaleValoreImmobiliField;
        
        private string totaleValoreAziendeField;
        
        private string totaleValoreTitoliField;
        
        private string totaleValoreAereiNaviField;
        
        private string totaleValoreAltriBeniField;
        
        private string totaleAttivoField;
        
        private string totalePassivoField;
        
        private string totaleValoreAsseEreditarioNettoField;
        
        private bool totaleValoreImmobiliFieldSpecified;
        
        private bool totaleValoreAziendeFieldSpecified;
        
        private bool totaleValoreTitoliFieldSpecified;
        
        private bool totaleValoreAereiNaviFieldSpecified;
        
        private bool totaleValoreAltriBeniFieldSpecified;
        
        private bool totaleAttivoFieldSpecified;
        
        private bool totalePassivoFieldSpecified;
        
        private bool totaleValoreAsseEreditarioNettoFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string TotaleValoreImmobili {
            get {
                return this.totaleValoreImmobiliField;
            }
            set {
                this.totaleValoreImmobiliField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string TotaleValoreAziende {
            get {
                return this.totaleValoreAziendeField;
            }
            set {
                this.totaleValoreAziendeField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string TotaleValoreTitoli {
            get {
                return this.totaleValoreTitoliField;
            }
            set {
                this.totaleValoreTitoliField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string TotaleValoreAereiNavi {
            get {
                return this.totaleValoreAereiNaviField;
            }
            set {
                this.totaleValoreAereiNaviField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string TotaleValoreAltriBeni {
            get {
                return this.totaleValoreAltriBeniField;
            }
            set {
                this.totaleValoreAltriBeniField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string TotaleAttivo {
            get {
                return this.totaleAttivoField;
            }
            set {
                this.totaleAttivoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string TotalePassivo {
            get {
                return this.totalePassivoField;
            }
            set {
                this.totalePassivoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string TotaleValoreAsseEreditarioNetto {
            get {
                return this.totaleValoreAsseEreditarioNettoField;
            }
            set {
                this.totaleValoreAsseEreditarioNettoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleValoreImmobiliSpecified {
            get {
                return this.totaleValoreImmobiliFieldSpecified;
            }
            set {
                this.totaleValoreImmobiliFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleValoreAziendeSpecified {
            get {
                return this.totaleValoreAziendeFieldSpecified;
            }
            set {
                this.totaleValoreAziendeFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleValoreTitoliSpecified {
            get {
                return this.totaleValoreTitoliFieldSpecified;
            }
            set {
                this.totaleValoreTitoliFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleValoreAereiNaviSpecified {
            get {
                return this.totaleValoreAereiNaviFieldSpecified;
            }
            set {
                this.totaleValoreAereiNaviFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleValoreAltriBeniSpecified {
            get {
                return this.totaleValoreAltriBeniFieldSpecified;
            }
            set {
                this.totaleValoreAltriBeniFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleAttivoSpecified {
            get {
                return this.totaleAttivoFieldSpecified;
            }
            set {
                this.totaleAttivoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotalePassivoSpecified {
            get {
                return this.totalePassivoFieldSpecified;
            }
            set {
                this.totalePassivoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleValoreAsseEreditarioNettoSpecified {
            get {
                return this.totaleValoreAsseEreditarioNettoFieldSpecified;
            }
            set {
                this.totaleValoreAsseEreditarioNettoFieldSpecified = value;
            }
        }
    }
}
