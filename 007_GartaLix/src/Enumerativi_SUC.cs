namespace GartaLix
{
    using System.Xml.Serialization;

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum CodiciDirittoNonImmobili {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("4")]
        Item4,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum CodiciDirittoNonImmobiliDevoluzione {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("4")]
        Item4,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum CodiciRiduzioni25comma1_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("A")]
        A,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("B")]
        B,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("C")]
        C,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum CodiciCarica_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("4")]
        Item4,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("5")]
        Item5,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("6")]
        Item6,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("7")]
        Item7,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("8")]
        Item8,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("9")]
        Item9,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("10")]
        Item10,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("11")]
        Item11,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("12")]
        Item12,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("13")]
        Item13,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("14")]
        Item14,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("15")]
        Item15,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum CodiciPassivita_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("4")]
        Item4,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("5")]
        Item5,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("6")]
        Item6,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum TipoImposta_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("4")]
        Item4,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum TerrenoEdificabile_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum GradoParentela_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("CO")]
        CO,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("LR")]
        LR,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("FS")]
        FS,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("PC")]
        PC,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("AR")]
        AR,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("AC")]
        AC,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("AS")]
        AS,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum GradoParentela2_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("CO")]
        CO,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("LR")]
        LR,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("FS")]
        FS,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("PC")]
        PC,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("AR")]
        AR,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("AC")]
        AC,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("AS")]
        AS,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum DirittoAbitazione_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum DeterminazioneRendita_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum Titoli_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("4")]
        Item4,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("5")]
        Item5,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("6")]
        Item6,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("7")]
        Item7,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("8")]
        Item8,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("9")]
        Item9,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum TipoUnita_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum TipoSoggetto_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum TipoDocumento_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum TipoCespite_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum StatoCivile_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("4")]
        Item4,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("5")]
        Item5,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("6")]
        Item6,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum Sesso_Type {
        
        /// <remarks/>
        M,
        
        /// <remarks/>
        F,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum ResidenzaEstera_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum OggettoDonazione_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum ImpegnoPresentazione_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum IdentificazioneBene_TypeQuadro {
        
        /// <remarks/>
        EB,
        
        /// <remarks/>
        EC,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2")]
    public enum FileType_Type {
        
        /// <remarks/>
        PDF,
        
        /// <remarks/>
        TIF,
        
        /// <remarks/>
        JPG,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum DichiarazioneSostitutiva_Type {
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("1")]
        Item1,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("2")]
        Item2,
        
        /// <remarks/>
        [System.Xml.Serialization.XmlEnumAttribute("3")]
        Item3,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum FrontespizioSUC_TypeTipoDichiarazioneEventiEccezionali {
        
        /// <remarks/>
        NUOVAISTANZA,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    public enum Dichiarazione_SUC_TypeModuloPassivitaProgressivoCespiteQuadro {
        
        /// <remarks/>
        EB,
        
        /// <remarks/>
        EC,
        
        /// <remarks/>
        EL,
        
        /// <remarks/>
        EM,
        
        /// <remarks/>
        EN,
        
        /// <remarks/>
        EO,
        
        /// <remarks/>
        EP,
        
        /// <remarks/>
        EQ,
        
        /// <remarks/>
        ER,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IncludeInSchema=false)]
    public enum ItemChoiceType {
        
        /// <remarks/>
        PresenzaDichiarante,
        
        /// <remarks/>
        FlagAssenzaDichiarante,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IncludeInSchema=false)]
    public enum ItemChoiceType1 {
        
        /// <remarks/>
        FlagSeparazione,
        
        /// <remarks/>
        FlagAssenzaSeparazione,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IncludeInSchema=false)]
    public enum ItemChoiceType2 {
        
        /// <remarks/>
        FlagComuneResidenza,
        
        /// <remarks/>
        FlagCambioResidenza,
        
        /// <remarks/>
        FlagComuneAttivita,
        
        /// <remarks/>
        FlagForzeArmate,
        
        /// <remarks/>
        FlagResidenteEstero,
        
        /// <remarks/>
        FlagTrasferitoEstero,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IncludeInSchema=false)]
    public enum ItemChoiceType3 {
        
        /// <remarks/>
        FlagNessunaAltraCasa,
        
        /// <remarks/>
        FlagVenditaAltraCasa,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IncludeInSchema=false)]
    public enum ItemChoiceType4 {
        
        /// <remarks/>
        Stazza,
        
        /// <remarks/>
        Lunghezza,
    }

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:reg:v2", IncludeInSchema=false)]
    public enum ItemsChoiceType {
        
        /// <remarks/>
        NumeroContoCorrente,
        
        /// <remarks/>
        CodiceABI,
        
        /// <remarks/>
        IBAN,
        
        /// <remarks/>
        CIN,
        
        /// <remarks/>
        CodiceCAB,
    }
}
