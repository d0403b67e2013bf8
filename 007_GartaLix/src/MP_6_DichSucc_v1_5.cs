namespace GartaLix {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiTassaIpotecaria {
        
        private string tassaIpotecaria_SanzioniField;
        
        private string tassaIpotecaria_InteressiField;
        
        private bool tassaIpotecaria_SanzioniFieldSpecified;
        
        private bool tassaIpotecaria_InteressiFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string TassaIpotecaria_Sanzioni {
            get {
                return this.tassaIpotecaria_SanzioniField;
            }
            set {
                this.tassaIpotecaria_SanzioniField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string TassaIpotecaria_Interessi {
            get {
                return this.tassaIpotecaria_InteressiField;
            }
            set {
                this.tassaIpotecaria_InteressiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TassaIpotecaria_SanzioniSpecified {
            get {
                return this.tassaIpotecaria_SanzioniFieldSpecified;
            }
            set {
                this.tassaIpotecaria_SanzioniFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TassaIpotecaria_InteressiSpecified {
            get {
                return this.tassaIpotecaria_InteressiFieldSpecified;
            }
            set {
                this.tassaIpotecaria_InteressiFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiImpostaBollo {
        
        private string impostaBollo_SanzioniField;
        
        private string impostaBollo_InteressiField;
        
        private bool impostaBollo_SanzioniFieldSpecified;
        
        private bool impostaBollo_InteressiFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string ImpostaBollo_Sanzioni {
            get {
                return this.impostaBollo_SanzioniField;
            }
            set {
                this.impostaBollo_SanzioniField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string ImpostaBollo_Interessi {
            get {
                return this.impostaBollo_InteressiField;
            }
            set {
                this.impostaBollo_InteressiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaBollo_SanzioniSpecified {
            get {
                return this.impostaBollo_SanzioniFieldSpecified;
            }
            set {
                this.impostaBollo_SanzioniFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ImpostaBollo_InteressiSpecified {
            get {
                return this.impostaBollo_InteressiFieldSpecified;
            }
            set {
                this.impostaBollo_InteressiFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEFSezioneVI_SanzioniInteressiTotaleDaVersare {
        
        private string totaleDaVersare_SanzioniField;
        
        private string totaleDaVersare_InteressiField;
        
        private bool totaleDaVersare_SanzioniFieldSpecified;
        
        private bool totaleDaVersare_InteressiFieldSpecified;
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string TotaleDaVersare_Sanzioni {
            get {
                return this.totaleDaVersare_SanzioniField;
            }
            set {
                this.totaleDaVersare_SanzioniField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string TotaleDaVersare_Interessi {
            get {
                return this.totaleDaVersare_InteressiField;
            }
            set {
                this.totaleDaVersare_InteressiField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleDaVersare_SanzioniSpecified {
            get {
                return this.totaleDaVersare_SanzioniFieldSpecified;
            }
            set {
                this.totaleDaVersare_SanzioniFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TotaleDaVersare_InteressiSpecified {
            get {
                return this.totaleDaVersare_InteressiFieldSpecified;
            }
            set {
                this.totaleDaVersare_InteressiFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEG {
        
        private Dichiarazione_SUC_TypeQuadroEGDichSost dichSostField;
        
        private Dichiarazione_SUC_TypeQuadroEGTestamento testamentoField;
        
        private Dichiarazione_SUC_TypeQuadroEGInventario inventarioField;
        
        private Dichiarazione_SUC_TypeQuadroEGCertificazioneImpostaVersataEstero certificazioneImpostaVersataEsteroField;
        
        private Dichiarazione_SUC_TypeQuadroEGDocumentiPassivita documentiPassivitaField;
        
        private Dichiarazione_SUC_TypeQuadroEGAlberoGenealogico alberoGenealogicoField;
        
        private Dichiarazione_SUC_TypeQuadroEGDocumentiIdentita documentiIdentitaField;
        
        private Dichiarazione_SUC_TypeQuadroEGAltro altroField;
        
        private Dichiarazione_SUC_TypeQuadroEGPrimaCasa primaCasaField;
        
        private Dichiarazione_SUC_TypeQuadroEGAgevolazioniImposteIpocatastali agevolazioniImposteIpocatastaliField;
        
        private Dichiarazione_SUC_TypeQuadroEGRiduzioniImposteSuccessione riduzioniImposteSuccessioneField;
        
        private bool dichSostFieldSpecified;
        
        private bool testamentoFieldSpecified;
        
        private bool inventarioFieldSpecified;
        
        private bool certificazioneImpostaVersataEsteroFieldSpecified;
        
        private bool documentiPassivitaFieldSpecified;
        
        private bool alberoGenealogicoFieldSpecified;
        
        private bool documentiIdentitaFieldSpecified;
        
        private bool altroFieldSpecified;
        
        private bool primaCasaFieldSpecified;
        
        private bool agevolazioniImposteIpocatastaliFieldSpecified;
        
        private bool riduzioniImposteSuccessioneFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEG() {
            this.riduzioniImposteSuccessioneField = new Dichiarazione_SUC_TypeQuadroEGRiduzioniImposteSuccessione();
            this.agevolazioniImposteIpocatastaliField = new Dichiarazione_SUC_TypeQuadroEGAgevolazioniImposteIpocatastali();
            this.primaCasaField = new Dichiarazione_SUC_TypeQuadroEGPrimaCasa();
            this.altroField = new Dichiarazione_SUC_TypeQuadroEGAltro();
            this.documentiIdentitaField = new Dichiarazione_SUC_TypeQuadroEGDocumentiIdentita();
            this.alberoGenealogicoField = new Dichiarazione_SUC_TypeQuadroEGAlberoGenealogico();
            this.documentiPassivitaField = new Dichiarazione_SUC_TypeQuadroEGDocumentiPassivita();
            this.certificazioneImpostaVersataEsteroField = new Dichiarazione_SUC_TypeQuadroEGCertificazioneImpostaVersataEstero();
            this.inventarioField = new Dichiarazione_SUC_TypeQuadroEGInventario();
            this.testamentoField = new Dichiarazione_SUC_TypeQuadroEGTestamento();
            this.dichSostField = new Dichiarazione_SUC_TypeQuadroEGDichSost();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public Dichiarazione_SUC_TypeQuadroEGDichSost DichSost {
            get {
                return this.dichSostField;
            }
            set {
                this.dichSostField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public Dichiarazione_SUC_TypeQuadroEGTestamento Testamento {
            get {
                return this.testamentoField;
            }
            set {
                this.testamentoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public Dichiarazione_SUC_TypeQuadroEGInventario Inventario {
            get {
                return this.inventarioField;
            }
            set {
                this.inventarioField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public Dichiarazione_SUC_TypeQuadroEGCertificazioneImpostaVersataEstero CertificazioneImpostaVersataEstero {
            get {
                return this.certificazioneImpostaVersataEsteroField;
            }
            set {
                this.certificazioneImpostaVersataEsteroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public Dichiarazione_SUC_TypeQuadroEGDocumentiPassivita DocumentiPassivita {
            get {
                return this.documentiPassivitaField;
            }
            set {
                this.documentiPassivitaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public Dichiarazione_SUC_TypeQuadroEGAlberoGenealogico AlberoGenealogico {
            get {
                return this.alberoGenealogicoField;
            }
            set {
                this.alberoGenealogicoField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public Dichiarazione_SUC_TypeQuadroEGDocumentiIdentita DocumentiIdentita {
            get {
                return this.documentiIdentitaField;
            }
            set {
                this.documentiIdentitaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public Dichiarazione_SUC_TypeQuadroEGAltro Altro {
            get {
                return this.altroField;
            }
            set {
                this.altroField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public Dichiarazione_SUC_TypeQuadroEGPrimaCasa PrimaCasa {
            get {
                return this.primaCasaField;
            }
            set {
                this.primaCasaField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public Dichiarazione_SUC_TypeQuadroEGAgevolazioniImposteIpocatastali AgevolazioniImposteIpocatastali {
            get {
                return this.agevolazioniImposteIpocatastaliField;
            }
            set {
                this.agevolazioniImposteIpocatastaliField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public Dichiarazione_SUC_TypeQuadroEGRiduzioniImposteSuccessione RiduzioniImposteSuccessione {
            get {
                return this.riduzioniImposteSuccessioneField;
            }
            set {
                this.riduzioniImposteSuccessioneField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DichSostSpecified {
            get {
                return this.dichSostFieldSpecified;
            }
            set {
                this.dichSostFieldSpecified = value;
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
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool InventarioSpecified {
            get {
                return this.inventarioFieldSpecified;
            }
            set {
                this.inventarioFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CertificazioneImpostaVersataEsteroSpecified {
            get {
                return this.certificazioneImpostaVersataEsteroFieldSpecified;
            }
            set {
                this.certificazioneImpostaVersataEsteroFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DocumentiPassivitaSpecified {
            get {
                return this.documentiPassivitaFieldSpecified;
            }
            set {
                this.documentiPassivitaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AlberoGenealogicoSpecified {
            get {
                return this.alberoGenealogicoFieldSpecified;
            }
            set {
                this.alberoGenealogicoFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DocumentiIdentitaSpecified {
            get {
                return this.documentiIdentitaFieldSpecified;
            }
            set {
                this.documentiIdentitaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AltroSpecified {
            get {
                return this.altroFieldSpecified;
            }
            set {
                this.altroFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PrimaCasaSpecified {
            get {
                return this.primaCasaFieldSpecified;
            }
            set {
                this.primaCasaFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AgevolazioniImposteIpocatastaliSpecified {
            get {
                return this.agevolazioniImposteIpocatastaliFieldSpecified;
            }
            set {
                this.agevolazioniImposteIpocatastaliFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool RiduzioniImposteSuccessioneSpecified {
            get {
                return this.riduzioniImposteSuccessioneFieldSpecified;
            }
            set {
                this.riduzioniImposteSuccessioneFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEGDichSost {
        
        private string dichSostNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> dichSostAllField;
        
        private bool dichSostNumFieldSpecified;
        
        private bool dichSostAllFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEGDichSost() {
            this.dichSostAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string DichSostNum {
            get {
                return this.dichSostNumField;
            }
            set {
                this.dichSostNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("DichSostAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> DichSostAll {
            get {
                return this.dichSostAllField;
            }
            set {
                this.dichSostAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DichSostNumSpecified {
            get {
                return this.dichSostNumFieldSpecified;
            }
            set {
                this.dichSostNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DichSostAllSpecified {
            get {
                return this.dichSostAllFieldSpecified;
            }
            set {
                this.dichSostAllFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEGTestamento {
        
        private string testamentoNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> testamentoAllField;
        
        private bool testamentoNumFieldSpecified;
        
        private bool testamentoAllFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEGTestamento() {
            this.testamentoAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string TestamentoNum {
            get {
                return this.testamentoNumField;
            }
            set {
                this.testamentoNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("TestamentoAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> TestamentoAll {
            get {
                return this.testamentoAllField;
            }
            set {
                this.testamentoAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TestamentoNumSpecified {
            get {
                return this.testamentoNumFieldSpecified;
            }
            set {
                this.testamentoNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool TestamentoAllSpecified {
            get {
                return this.testamentoAllFieldSpecified;
            }
            set {
                this.testamentoAllFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEGInventario {
        
        private string inventarioNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> inventarioAllField;
        
        private bool inventarioNumFieldSpecified;
        
        private bool inventarioAllFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEGInventario() {
            this.inventarioAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string InventarioNum {
            get {
                return this.inventarioNumField;
            }
            set {
                this.inventarioNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("InventarioAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> InventarioAll {
            get {
                return this.inventarioAllField;
            }
            set {
                this.inventarioAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool InventarioNumSpecified {
            get {
                return this.inventarioNumFieldSpecified;
            }
            set {
                this.inventarioNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool InventarioAllSpecified {
            get {
                return this.inventarioAllFieldSpecified;
            }
            set {
                this.inventarioAllFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEGCertificazioneImpostaVersataEstero {
        
        private string certificazioneImpostaVersataEsteroNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> certificazioneImpostaVersataEsteroAllField;
        
        private bool certificazioneImpostaVersataEsteroNumFieldSpecified;
        
        private bool certificazioneImpostaVersataEsteroAllFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEGCertificazioneImpostaVersataEstero() {
            this.certificazioneImpostaVersataEsteroAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string CertificazioneImpostaVersataEsteroNum {
            get {
                return this.certificazioneImpostaVersataEsteroNumField;
            }
            set {
                this.certificazioneImpostaVersataEsteroNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("CertificazioneImpostaVersataEsteroAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> CertificazioneImpostaVersataEsteroAll {
            get {
                return this.certificazioneImpostaVersataEsteroAllField;
            }
            set {
                this.certificazioneImpostaVersataEsteroAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CertificazioneImpostaVersataEsteroNumSpecified {
            get {
                return this.certificazioneImpostaVersataEsteroNumFieldSpecified;
            }
            set {
                this.certificazioneImpostaVersataEsteroNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CertificazioneImpostaVersataEsteroAllSpecified {
            get {
                return this.certificazioneImpostaVersataEsteroAllFieldSpecified;
            }
            set {
                this.certificazioneImpostaVersataEsteroAllFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEGDocumentiPassivita {
        
        private string documentiPassivitaNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> documentiPassivitaAllField;
        
        private bool documentiPassivitaNumFieldSpecified;
        
        private bool documentiPassivitaAllFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEGDocumentiPassivita() {
            this.documentiPassivitaAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string DocumentiPassivitaNum {
            get {
                return this.documentiPassivitaNumField;
            }
            set {
                this.documentiPassivitaNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("DocumentiPassivitaAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> DocumentiPassivitaAll {
            get {
                return this.documentiPassivitaAllField;
            }
            set {
                this.documentiPassivitaAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DocumentiPassivitaNumSpecified {
            get {
                return this.documentiPassivitaNumFieldSpecified;
            }
            set {
                this.documentiPassivitaNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DocumentiPassivitaAllSpecified {
            get {
                return this.documentiPassivitaAllFieldSpecified;
            }
            set {
                this.documentiPassivitaAllFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEGAlberoGenealogico {
        
        private string alberoGenealogicoNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> alberoGenealogicoAllField;
        
        private bool alberoGenealogicoNumFieldSpecified;
        
        private bool alberoGenealogicoAllFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEGAlberoGenealogico() {
            this.alberoGenealogicoAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string AlberoGenealogicoNum {
            get {
                return this.alberoGenealogicoNumField;
            }
            set {
                this.alberoGenealogicoNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("AlberoGenealogicoAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> AlberoGenealogicoAll {
            get {
                return this.alberoGenealogicoAllField;
            }
            set {
                this.alberoGenealogicoAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AlberoGenealogicoNumSpecified {
            get {
                return this.alberoGenealogicoNumFieldSpecified;
            }
            set {
                this.alberoGenealogicoNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AlberoGenealogicoAllSpecified {
            get {
                return this.alberoGenealogicoAllFieldSpecified;
            }
            set {
                this.alberoGenealogicoAllFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEGDocumentiIdentita {
        
        private string documentiIdentitaNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> documentiIdentitaAllField;
        
        private bool documentiIdentitaNumFieldSpecified;
        
        private bool documentiIdentitaAllFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEGDocumentiIdentita() {
            this.documentiIdentitaAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string DocumentiIdentitaNum {
            get {
                return this.documentiIdentitaNumField;
            }
            set {
                this.documentiIdentitaNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("DocumentiIdentitaAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> DocumentiIdentitaAll {
            get {
                return this.documentiIdentitaAllField;
            }
            set {
                this.documentiIdentitaAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DocumentiIdentitaNumSpecified {
            get {
                return this.documentiIdentitaNumFieldSpecified;
            }
            set {
                this.documentiIdentitaNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DocumentiIdentitaAllSpecified {
            get {
                return this.documentiIdentitaAllFieldSpecified;
            }
            set {
                this.documentiIdentitaAllFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEGAltro {
        
        private string altroNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> altroAllField;
        
        private bool altroNumFieldSpecified;
        
        private bool altroAllFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEGAltro() {
            this.altroAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string AltroNum {
            get {
                return this.altroNumField;
            }
            set {
                this.altroNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("AltroAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> AltroAll {
            get {
                return this.altroAllField;
            }
            set {
                this.altroAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AltroNumSpecified {
            get {
                return this.altroNumFieldSpecified;
            }
            set {
                this.altroNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool AltroAllSpecified {
            get {
                return this.altroAllFieldSpecified;
            }
            set {
                this.altroAllFieldSpecified = value;
            }
        }
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public partial class Dichiarazione_SUC_TypeQuadroEGPrimaCasa {
        
        private string primaCasaNumField;
        
        private System.Collections.Generic.List<FileAttachment_Type> primaCasaAllField;
        
        private bool primaCasaNumFieldSpecified;
        
        private bool primaCasaAllFieldSpecified;
        
        public Dichiarazione_SUC_TypeQuadroEGPrimaCasa() {
            this.primaCasaAllField = new System.Collections.Generic.List<FileAttachment_Type>();
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string PrimaCasaNum {
            get {
                return this.primaCasaNumField;
            }
            set {
                this.primaCasaNumField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("PrimaCasaAll", Order=1)]
        public System.Collections.Generic.List<FileAttachment_Type> PrimaCasaAll {
            get {
                return this.primaCasaAllField;
            }
            set {
                this.primaCasaAllField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PrimaCasaNumSpecified {
            get {
                return this.primaCasaNumFieldSpecified;
            }
            set {
                this.primaCasaNumFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool PrimaCasaAllSpecified {
            get {
                return this.primaCasaAllFieldSpecified;
            }
            set {
                this.primaCasaAllFieldSpecified = value;
            }
        }
    }
}
