using System.Xml.Serialization;

namespace GartaLix {

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:common:v2")]
[System.Xml.Serialization.XmlIncludeAttribute(typeof(Dichiarazione_SUC_Type))]
public class Documento_Type {
    
    private string identificativoField;
    
    private bool identificativoFieldSpecified;
    
    [System.Xml.Serialization.XmlAttributeAttribute()]
    public string identificativo {
        get {
            return this.identificativoField;
        }
        set {
            this.identificativoField = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool identificativoSpecified {
        get {
            return this.identificativoFieldSpecified;
        }
        set {
            this.identificativoFieldSpecified = value;
        }
    }
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public class FrontespizioSUC_TypePresentatore {
    
    private string codiceFiscaleField;
    
    private CodiciCarica_Type codiceCaricaField;
    
    private string decorrenzaTerminePresentazioneField;

    private Dati_Anagrafici_Type datiAnagraficiField;

    private string telefonoField;
    
    private string emailField;

    private FrontespizioSUC_TypePresentatoreResidenteEstero residenteEsteroField;

    private string codiceFiscaleRappresentatoField;

    private bool codiceFiscaleFieldSpecified;

    private bool codiceCaricaFieldSpecified;

    private bool decorrenzaTerminePresentazioneFieldSpecified;

    private bool datiAnagraficiFieldSpecified;

    private bool telefonoFieldSpecified;

    private bool emailFieldSpecified;

    private bool residenteEsteroFieldSpecified;

    private bool codiceFiscaleRappresentatoFieldSpecified;
    
    public FrontespizioSUC_TypePresentatore() {
        this.residenteEsteroField = new FrontespizioSUC_TypePresentatoreResidenteEstero();
        this.datiAnagraficiField = new Dati_Anagrafici_Type();
    }
    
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
    public CodiciCarica_Type CodiceCarica {
        get {
            return this.codiceCaricaField;
        }
        set {
            this.codiceCaricaField = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=2)]
    public string DecorrenzaTerminePresentazione {
        get {
            return this.decorrenzaTerminePresentazioneField;
        }
        set {
            this.decorrenzaTerminePresentazioneField = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=3)]
    public Dati_Anagrafici_Type DatiAnagrafici {
        get {
            return this.datiAnagraficiField;
        }
        set {
            this.datiAnagraficiField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=4)]
    public string Telefono {
        get {
            return this.telefonoField;
        }
        set {
            this.telefonoField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=5)]
    public string Email {
        get {
            return this.emailField;
        }
        set {
            this.emailField = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=6)]
    public FrontespizioSUC_TypePresentatoreResidenteEstero ResidenteEstero {
        get {
            return this.residenteEsteroField;
        }
        set {
            this.residenteEsteroField = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=7)]
    public string CodiceFiscaleRappresentato {
        get {
            return this.codiceFiscaleRappresentatoField;
        }
        set {
            this.codiceFiscaleRappresentatoField = value;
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
    public bool CodiceCaricaSpecified {
        get {
            return this.codiceCaricaFieldSpecified;
        }
        set {
            this.codiceCaricaFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool DecorrenzaTerminePresentazioneSpecified {
        get {
            return this.decorrenzaTerminePresentazioneFieldSpecified;
        }
        set {
            this.decorrenzaTerminePresentazioneFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool DatiAnagraficiSpecified {
        get {
            return this.datiAnagraficiFieldSpecified;
        }
        set {
            this.datiAnagraficiFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool TelefonoSpecified {
        get {
            return this.telefonoFieldSpecified;
        }
        set {
            this.telefonoFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool EmailSpecified {
        get {
            return this.emailFieldSpecified;
        }
        set {
            this.emailFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool ResidenteEsteroSpecified {
        get {
            return this.residenteEsteroFieldSpecified;
        }
        set {
            this.residenteEsteroFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool CodiceFiscaleRappresentatoSpecified {
        get {
            return this.codiceFiscaleRappresentatoFieldSpecified;
        }
        set {
            this.codiceFiscaleRappresentatoFieldSpecified = value;
        }
    }
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public class FrontespizioSUC_TypePresentatoreResidenteEstero : Residenza_Estera_Type {
    
    private string statoEsteroField;

    private bool statoEsteroFieldSpecified;
    
    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public string StatoEstero {
        get {
            return this.statoEsteroField;
        }
        set {
            this.statoEsteroField = value;
        }
    }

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

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public class FrontespizioSUC_TypeCasiParticolari {
    
    private sbyte casiParticolariField;

    private bool casiParticolariFieldSpecified;
    
    private sbyte copiaConformeField;

    private bool copiaConformeFieldSpecified;
    
    private sbyte firmaDichiaranteField;

    private bool firmaDichiaranteFieldSpecified;
    
    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public sbyte CasiParticolari {
        get {
            return this.casiParticolariField;
        }
        set {
            this.casiParticolariField = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool CasiParticolariSpecified {
        get {
            return this.casiParticolariFieldSpecified;
        }
        set {
            this.casiParticolariFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    public sbyte CopiaConforme {
        get {
            return this.copiaConformeField;
        }
        set {
            this.copiaConformeField = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool CopiaConformeSpecified {
        get {
            return this.copiaConformeFieldSpecified;
        }
        set {
            this.copiaConformeFieldSpecified = value;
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
public class FrontespizioSUC_TypeImpegnoATrasmettere : ImpegnoATrasmettere_Type {
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public class FrontespizioSUC_TypeF24 {
    
    private string comuneField;
    
    private string provinciaField;
    
    private string codiceComuneField;

    private string indirizzoField;

    private bool comuneFieldSpecified;

    private bool provinciaFieldSpecified;

    private bool codiceComuneFieldSpecified;

    private bool indirizzoFieldSpecified;
    
    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public string Comune {
        get {
            return this.comuneField;
        }
        set {
            this.comuneField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    public string Provincia {
        get {
            return this.provinciaField;
        }
        set {
            this.provinciaField = value;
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
            return this.comuneFieldSpecified;
        }
        set {
            this.comuneFieldSpecified = value;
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
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public class FrontespizioSUC_TypeCampiServizio {
    
    private sbyte flagField;
    
    private bool flagFieldSpecified;
    
    private string dataField;

    private sbyte flag2Field;

    private bool flag2FieldSpecified;

    private sbyte flag3Field;

    private bool flag3FieldSpecified;

    private bool dataFieldSpecified;
    
    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public sbyte Flag {
        get {
            return this.flagField;
        }
        set {
            this.flagField = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool FlagSpecified {
        get {
            return this.flagFieldSpecified;
        }
        set {
            this.flagFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    public string Data {
        get {
            return this.dataField;
        }
        set {
            this.dataField = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=2)]
    public sbyte Flag2 {
        get {
            return this.flag2Field;
        }
        set {
            this.flag2Field = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool Flag2Specified {
        get {
            return this.flag2FieldSpecified;
        }
        set {
            this.flag2FieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=3)]
    public sbyte Flag3 {
        get {
            return this.flag3Field;
        }
        set {
            this.flag3Field = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool Flag3Specified {
        get {
            return this.flag3FieldSpecified;
        }
        set {
            this.flag3FieldSpecified = value;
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
[System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
[System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
public class Dichiarazione_SUC_Type : Documento_Type {
    
    private Dichiarazione_SUC_TypeFrontespizio frontespizioField;
    
    private Soggetto_Type[][] quadroEAField;
    
    private Dichiarazione_SUC_TypeModuloTerreni[][] quadroEBField;
    
    private Dichiarazione_SUC_TypeModuloFabbricati[][] quadroECField;
    
    private Dichiarazione_SUC_TypeModuloPassivita[][] quadroEDField;
    
    private Dichiarazione_SUC_TypeQuadroEE quadroEEField;

    private Dichiarazione_SUC_TypeQuadroEF quadroEFField;

    private Dichiarazione_SUC_TypeQuadroEG quadroEGField;

    private Dichiarazione_SUC_TypeQuadroEH quadroEHField;

    private System.Collections.Generic.List<Dichiarazione_SUC_TypeModulo3> quadroEIField;

    private Dichiarazione_SUC_TypeModuloTerreniTavolare[][] quadroELField;

    private System.Collections.Generic.List<Dichiarazione_SUC_TypeModulo5> quadroEMField;

    private Dichiarazione_SUC_TypeModuloAziende[][] quadroENField;

    private Dichiarazione_SUC_TypeModuloTitoli[][] quadroEOField;

    private System.Collections.Generic.List<Dichiarazione_SUC_TypeModulo8> quadroEPField;

    private Dichiarazione_SUC_TypeModuloNavi[][] quadroEQField;

    private Dichiarazione_SUC_TypeModuloRendite[][] quadroERField;

    private Dichiarazione_SUC_TypeModuloDonazioni[][] quadroESField;

    private bool frontespizioFieldSpecified;

    private bool quadroEAFieldSpecified;

    private bool quadroEBFieldSpecified;

    private bool quadroECFieldSpecified;

    private bool quadroEDFieldSpecified;

    private bool quadroEEFieldSpecified;

    private bool quadroEFFieldSpecified;

    private bool quadroEGFieldSpecified;

    private bool quadroEHFieldSpecified;

    private bool quadroEIFieldSpecified;

    private bool quadroELFieldSpecified;

    private bool quadroEMFieldSpecified;

    private bool quadroENFieldSpecified;

    private bool quadroEOFieldSpecified;

    private bool quadroEPFieldSpecified;

    private bool quadroEQFieldSpecified;

    private bool quadroERFieldSpecified;

    private bool quadroESFieldSpecified;
    
    public Dichiarazione_SUC_Type() {
        this.quadroEPField = new System.Collections.Generic.List<Dichiarazione_SUC_TypeModulo8>();
        this.quadroEMField = new System.Collections.Generic.List<Dichiarazione_SUC_TypeModulo5>();
        this.quadroEIField = new System.Collections.Generic.List<Dichiarazione_SUC_TypeModulo3>();
        this.quadroEHField = new Dichiarazione_SUC_TypeQuadroEH();
        this.quadroEGField = new Dichiarazione_SUC_TypeQuadroEG();
        this.quadroEFField = new Dichiarazione_SUC_TypeQuadroEF();
        this.quadroEEField = new Dichiarazione_SUC_TypeQuadroEE();
        this.frontespizioField = new Dichiarazione_SUC_TypeFrontespizio();
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public Dichiarazione_SUC_TypeFrontespizio Frontespizio {
        get {
            return this.frontespizioField;
        }
        set {
            this.frontespizioField = value;
        }
    }
    
    [System.Xml.Serialization.XmlArrayAttribute(Order=1)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Soggetto", IsNullable=false, NestingLevel=1)]
    public Soggetto_Type[][] QuadroEA {
        get {
            return this.quadroEAField;
        }
        set {
            this.quadroEAField = value;
        }
    }

    [System.Xml.Serialization.XmlArrayAttribute(Order=2)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Terreni", IsNullable=false, NestingLevel=1)]
    public Dichiarazione_SUC_TypeModuloTerreni[][] QuadroEB {
        get {
            return this.quadroEBField;
        }
        set {
            this.quadroEBField = value;
        }
    }

    [System.Xml.Serialization.XmlArrayAttribute(Order=3)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Fabbricati", IsNullable=false, NestingLevel=1)]
    public Dichiarazione_SUC_TypeModuloFabbricati[][] QuadroEC {
        get {
            return this.quadroECField;
        }
        set {
            this.quadroECField = value;
        }
    }
    
    [System.Xml.Serialization.XmlArrayAttribute(Order=4)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Passivita", IsNullable=false, NestingLevel=1)]
    public Dichiarazione_SUC_TypeModuloPassivita[][] QuadroED {
        get {
            return this.quadroEDField;
        }
        set {
            this.quadroEDField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=5)]
    public Dichiarazione_SUC_TypeQuadroEE QuadroEE {
        get {
            return this.quadroEEField;
        }
        set {
            this.quadroEEField = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=6)]
    public Dichiarazione_SUC_TypeQuadroEF QuadroEF {
        get {
            return this.quadroEFField;
        }
        set {
            this.quadroEFField = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=7)]
    public Dichiarazione_SUC_TypeQuadroEG QuadroEG {
        get {
            return this.quadroEGField;
        }
        set {
            this.quadroEGField = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=8)]
    public Dichiarazione_SUC_TypeQuadroEH QuadroEH {
        get {
            return this.quadroEHField;
        }
        set {
            this.quadroEHField = value;
        }
    }

    [System.Xml.Serialization.XmlArrayAttribute(Order=9)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    public System.Collections.Generic.List<Dichiarazione_SUC_TypeModulo3> QuadroEI {
        get {
            return this.quadroEIField;
        }
        set {
            this.quadroEIField = value;
        }
    }
    
    [System.Xml.Serialization.XmlArrayAttribute(Order=10)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    [System.Xml.Serialization.XmlArrayItemAttribute("TerreniTavolare", IsNullable=false, NestingLevel=1)]
    public Dichiarazione_SUC_TypeModuloTerreniTavolare[][] QuadroEL {
        get {
            return this.quadroELField;
        }
        set {
            this.quadroELField = value;
        }
    }

    [System.Xml.Serialization.XmlArrayAttribute(Order=11)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    public System.Collections.Generic.List<Dichiarazione_SUC_TypeModulo5> QuadroEM {
        get {
            return this.quadroEMField;
        }
        set {
            this.quadroEMField = value;
        }
    }

    [System.Xml.Serialization.XmlArrayAttribute(Order=12)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Aziende", IsNullable=false, NestingLevel=1)]
    public Dichiarazione_SUC_TypeModuloAziende[][] QuadroEN {
        get {
            return this.quadroENField;
        }
        set {
            this.quadroENField = value;
        }
    }

    [System.Xml.Serialization.XmlArrayAttribute(Order=13)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Titoli", IsNullable=false, NestingLevel=1)]
    public Dichiarazione_SUC_TypeModuloTitoli[][] QuadroEO {
        get {
            return this.quadroEOField;
        }
        set {
            this.quadroEOField = value;
        }
    }
    
    [System.Xml.Serialization.XmlArrayAttribute(Order=14)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    public System.Collections.Generic.List<Dichiarazione_SUC_TypeModulo8> QuadroEP {
        get {
            return this.quadroEPField;
        }
        set {
            this.quadroEPField = value;
        }
    }

    [System.Xml.Serialization.XmlArrayAttribute(Order=15)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Navi", IsNullable=false, NestingLevel=1)]
    public Dichiarazione_SUC_TypeModuloNavi[][] QuadroEQ {
        get {
            return this.quadroEQField;
        }
        set {
            this.quadroEQField = value;
        }
    }
    
    [System.Xml.Serialization.XmlArrayAttribute(Order=16)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Rendite", IsNullable=false, NestingLevel=1)]
    public Dichiarazione_SUC_TypeModuloRendite[][] QuadroER {
        get {
            return this.quadroERField;
        }
        set {
            this.quadroERField = value;
        }
    }
    
    [System.Xml.Serialization.XmlArrayAttribute(Order=17)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Modulo", IsNullable=false)]
    [System.Xml.Serialization.XmlArrayItemAttribute("Donazioni", IsNullable=false, NestingLevel=1)]
    public Dichiarazione_SUC_TypeModuloDonazioni[][] QuadroES {
        get {
            return this.quadroESField;
        }
        set {
            this.quadroESField = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool FrontespizioSpecified {
        get {
            return this.frontespizioFieldSpecified;
        }
        set {
            this.frontespizioFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEASpecified {
        get {
            return this.quadroEAFieldSpecified;
        }
        set {
            this.quadroEAFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEBSpecified {
        get {
            return this.quadroEBFieldSpecified;
        }
        set {
            this.quadroEBFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroECSpecified {
        get {
            return this.quadroECFieldSpecified;
        }
        set {
            this.quadroECFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEDSpecified {
        get {
            return this.quadroEDFieldSpecified;
        }
        set {
            this.quadroEDFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEESpecified {
        get {
            return this.quadroEEFieldSpecified;
        }
        set {
            this.quadroEEFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEFSpecified {
        get {
            return this.quadroEFFieldSpecified;
        }
        set {
            this.quadroEFFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEGSpecified {
        get {
            return this.quadroEGFieldSpecified;
        }
        set {
            this.quadroEGFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEHSpecified {
        get {
            return this.quadroEHFieldSpecified;
        }
        set {
            this.quadroEHFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEISpecified {
        get {
            return this.quadroEIFieldSpecified;
        }
        set {
            this.quadroEIFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroELSpecified {
        get {
            return this.quadroELFieldSpecified;
        }
        set {
            this.quadroELFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEMSpecified {
        get {
            return this.quadroEMFieldSpecified;
        }
        set {
            this.quadroEMFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroENSpecified {
        get {
            return this.quadroENFieldSpecified;
        }
        set {
            this.quadroENFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEOSpecified {
        get {
            return this.quadroEOFieldSpecified;
        }
        set {
            this.quadroEOFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEPSpecified {
        get {
            return this.quadroEPFieldSpecified;
        }
        set {
            this.quadroEPFieldSpecified = value;
        }
    }

    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroEQSpecified {
        get {
            return this.quadroEQFieldSpecified;
        }
        set {
            this.quadroEQFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroERSpecified {
        get {
            return this.quadroERFieldSpecified;
        }
        set {
            this.quadroERFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool QuadroESSpecified {
        get {
            return this.quadroESFieldSpecified;
        }
        set {
            this.quadroESFieldSpecified = value;
        }
    }
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public class Dichiarazione_SUC_TypeFrontespizio : FrontespizioSUC_Type {
}

}
