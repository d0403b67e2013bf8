using System;
using System.Xml.Serialization;

namespace GartaLix {
[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoMortePresunta {
    
    private sbyte flagAssenzaField;
    
    private string tribunaleField;
    
    private string dataDepositoField;
    
    private string sentenzaField;

	private bool flagAssenzaFieldSpecified;
    
	private bool tribunaleFieldSpecified;
    
	private bool dataDepositoFieldSpecified;
    
	private bool sentenzaFieldSpecified;
    
    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public sbyte FlagAssenza {
        get {
            return this.flagAssenzaField;
        }
        set {
            this.flagAssenzaField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    public string Tribunale {
        get {
            return this.tribunaleField;
        }
        set {
            this.tribunaleField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=2)]
    public string DataDeposito {
        get {
            return this.dataDepositoField;
        }
        set {
            this.dataDepositoField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=3)]
    public string Sentenza {
        get {
            return this.sentenzaField;
        }
        set {
            this.sentenzaField = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool FlagAssenzaSpecified {
        get {
            return this.flagAssenzaFieldSpecified;
        }
        set {
            this.flagAssenzaFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool TribunaleSpecified {
        get {
            return this.tribunaleFieldSpecified;
        }
        set {
            this.tribunaleFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool DataDepositoSpecified {
        get {
            return this.dataDepositoFieldSpecified;
        }
        set {
            this.dataDepositoFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool SentenzaSpecified {
        get {
            return this.sentenzaFieldSpecified;
        }
        set {
            this.sentenzaFieldSpecified = value;
        }
    }
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDichiarante {
    
    private sbyte itemField;
    
    private ItemChoiceType itemElementNameField;

	private bool itemFieldSpecified;
    
	private bool itemElementNameFieldSpecified;
    
    [System.Xml.Serialization.XmlElementAttribute("PresenzaDichiarante", typeof(sbyte), Order=0)]
    [System.Xml.Serialization.XmlElementAttribute("FlagAssenzaDichiarante", typeof(sbyte), Order=0)]
    [System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")]
    public sbyte Item {
        get {
            return this.itemField;
        }
        set {
            this.itemField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public ItemChoiceType ItemElementName {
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
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamento {
    
    private object itemField;

	private bool itemFieldSpecified;
    
    [System.Xml.Serialization.XmlElementAttribute("PresenzaTestamento", typeof(Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamentoPresenzaTestamento), Order=0)]
    [System.Xml.Serialization.XmlElementAttribute("FlagAssenzaTestamento", typeof(sbyte), Order=0)]
    public object Item {
        get {
            return this.itemField;
        }
        set {
            this.itemField = value;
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
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamentoPresenzaTestamento {
    
    private sbyte flagTestamentoField;
    
    private System.Collections.Generic.List<EstremiRegistrazione_Type> registrazioneTestamentoField;

	private bool flagTestamentoFieldSpecified;
    
	private bool registrazioneTestamentoFieldSpecified;

	public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamentoPresenzaTestamento() {
		this.registrazioneTestamentoField = new System.Collections.Generic.List<EstremiRegistrazione_Type>();
        this.flagTestamentoField = ((sbyte)(1));
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public sbyte FlagTestamento {
        get {
            return this.flagTestamentoField;
        }
        set {
            this.flagTestamentoField = value;
        }
    }

    [System.Xml.Serialization.XmlElementAttribute("RegistrazioneTestamento", Order=1)]
    public System.Collections.Generic.List<EstremiRegistrazione_Type> RegistrazioneTestamento {
        get {
            return this.registrazioneTestamentoField;
        }
        set {
            this.registrazioneTestamentoField = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool FlagTestamentoSpecified {
        get {
            return this.flagTestamentoFieldSpecified;
        }
        set {
            this.flagTestamentoFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool RegistrazioneTestamentoSpecified {
        get {
            return this.registrazioneTestamentoFieldSpecified;
        }
        set {
            this.registrazioneTestamentoFieldSpecified = value;
        }
    }
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostReintegroDiritti {
    
    private sbyte flagReintegroField;
    
    private EstremiRegistrazione_Type registrazioneReintegroDirittiField;

	private bool flagReintegroFieldSpecified;
    
	private bool registrazioneReintegroDirittiFieldSpecified;

	public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostReintegroDiritti() {
		this.registrazioneReintegroDirittiField = new EstremiRegistrazione_Type();
        this.flagReintegroField = ((sbyte)(1));
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public sbyte FlagReintegro {
        get {
            return this.flagReintegroField;
        }
        set {
            this.flagReintegroField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    public EstremiRegistrazione_Type RegistrazioneReintegroDiritti {
        get {
            return this.registrazioneReintegroDirittiField;
        }
        set {
            this.registrazioneReintegroDirittiField = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool FlagReintegroSpecified {
        get {
            return this.flagReintegroFieldSpecified;
        }
        set {
            this.flagReintegroFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool RegistrazioneReintegroDirittiSpecified {
        get {
            return this.registrazioneReintegroDirittiFieldSpecified;
        }
        set {
            this.registrazioneReintegroDirittiFieldSpecified = value;
        }
    }
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostInterdetti {
    
    private object itemField;

	private bool itemFieldSpecified;
    
    [System.Xml.Serialization.XmlElementAttribute("PresenzaInterdetti", typeof(Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostInterdettiPresenzaInterdetti), Order=0)]
    [System.Xml.Serialization.XmlElementAttribute("FlagAssenzaInterdetti", typeof(sbyte), Order=0)]
    public object Item {
        get {
            return this.itemField;
        }
        set {
            this.itemField = value;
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
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostInterdettiPresenzaInterdetti {
    
    private sbyte flagInterdettiField;
    
    private IdentificazioneRigo_Type identificazioneSoggettoField;
    
    private string certificatoreField;

	private bool flagInterdettiFieldSpecified;
    
	private bool identificazioneSoggettoFieldSpecified;
    
	private bool certificatoreFieldSpecified;

	public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostInterdettiPresenzaInterdetti() {
		this.identificazioneSoggettoField = new IdentificazioneRigo_Type();
        this.flagInterdettiField = ((sbyte)(1));
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public sbyte FlagInterdetti {
        get {
            return this.flagInterdettiField;
        }
        set {
            this.flagInterdettiField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    public IdentificazioneRigo_Type IdentificazioneSoggetto {
        get {
            return this.identificazioneSoggettoField;
        }
        set {
            this.identificazioneSoggettoField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=2)]
    public string Certificatore {
        get {
            return this.certificatoreField;
        }
        set {
            this.certificatoreField = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool FlagInterdettiSpecified {
        get {
            return this.flagInterdettiFieldSpecified;
        }
        set {
            this.flagInterdettiFieldSpecified = value;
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
    public bool CertificatoreSpecified {
        get {
            return this.certificatoreFieldSpecified;
        }
        set {
            this.certificatoreFieldSpecified = value;
        }
    }
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostRinuncia {
    
    private object itemField;

	private bool itemFieldSpecified;
    
    [System.Xml.Serialization.XmlElementAttribute("PresenzaRinuncia", typeof(Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostRinunciaPresenzaRinuncia), Order=0)]
    [System.Xml.Serialization.XmlElementAttribute("FlagAssenzaRinuncia", typeof(sbyte), Order=0)]
    public object Item {
        get {
            return this.itemField;
        }
        set {
            this.itemField = value;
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
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostRinunciaPresenzaRinuncia {
    
    private sbyte flagRinunciaField;
    
    private IdentificazioneRigo_Type identificazioneSoggettoField;
    
    private EstremiRegistrazione_Type registrazioneRinunciaField;

	private bool flagRinunciaFieldSpecified;
    
	private bool identificazioneSoggettoFieldSpecified;
    
	private bool registrazioneRinunciaFieldSpecified;

	public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostRinunciaPresenzaRinuncia() {
		this.registrazioneRinunciaField = new EstremiRegistrazione_Type();
		this.identificazioneSoggettoField = new IdentificazioneRigo_Type();
        this.flagRinunciaField = ((sbyte)(1));
    }

    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public sbyte FlagRinuncia {
        get {
            return this.flagRinunciaField;
        }
        set {
            this.flagRinunciaField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    public IdentificazioneRigo_Type IdentificazioneSoggetto {
        get {
            return this.identificazioneSoggettoField;
        }
        set {
            this.identificazioneSoggettoField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=2)]
    public EstremiRegistrazione_Type RegistrazioneRinuncia {
        get {
            return this.registrazioneRinunciaField;
        }
        set {
            this.registrazioneRinunciaField = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool FlagRinunciaSpecified {
        get {
            return this.flagRinunciaFieldSpecified;
        }
        set {
            this.flagRinunciaFieldSpecified = value;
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
    public bool RegistrazioneRinunciaSpecified {
        get {
            return this.registrazioneRinunciaFieldSpecified;
        }
        set {
            this.registrazioneRinunciaFieldSpecified = value;
        }
    }
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostSeparazione {
    
    private sbyte itemField;
    
    private ItemChoiceType1 itemElementNameField;

	private bool itemFieldSpecified;
    
	private bool itemElementNameFieldSpecified;
    
    [System.Xml.Serialization.XmlElementAttribute("FlagSeparazione", typeof(sbyte), Order=0)]
    [System.Xml.Serialization.XmlElementAttribute("FlagAssenzaSeparazione", typeof(sbyte), Order=0)]
    [System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")]
    public sbyte Item {
        get {
            return this.itemField;
        }
        set {
            this.itemField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public ItemChoiceType1 ItemElementName {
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
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostAziende {
    
    private sbyte flagAziendaField;
    
    private string dataDepositoField;
    
    private string cameraCommercioField;

	private bool flagAziendaFieldSpecified;
    
	private bool dataDepositoFieldSpecified;
    
	private bool cameraCommercioFieldSpecified;

	public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostAziende() {
        this.flagAziendaField = ((sbyte)(1));
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public sbyte FlagAzienda {
        get {
            return this.flagAziendaField;
        }
        set {
            this.flagAziendaField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    public string DataDeposito {
        get {
            return this.dataDepositoField;
        }
        set {
            this.dataDepositoField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=2)]
    public string CameraCommercio {
        get {
            return this.cameraCommercioField;
        }
        set {
            this.cameraCommercioField = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool FlagAziendaSpecified {
        get {
            return this.flagAziendaFieldSpecified;
        }
        set {
            this.flagAziendaFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool DataDepositoSpecified {
        get {
            return this.dataDepositoFieldSpecified;
        }
        set {
            this.dataDepositoFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool CameraCommercioSpecified {
        get {
            return this.cameraCommercioFieldSpecified;
        }
        set {
            this.cameraCommercioFieldSpecified = value;
        }
    }
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostNavi {
    
    private sbyte flagNaviField;
    
    private string siglaUfficioIscrizioneField;
    
    private string annoIscrizioneField;
    
    private string numeroIscrizioneField;

	private bool flagNaviFieldSpecified;
    
	private bool siglaUfficioIscrizioneFieldSpecified;
    
	private bool annoIscrizioneFieldSpecified;
    
	private bool numeroIscrizioneFieldSpecified;

	public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostNavi() {
        this.flagNaviField = ((sbyte)(1));
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public sbyte FlagNavi {
        get {
            return this.flagNaviField;
        }
        set {
            this.flagNaviField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    public string SiglaUfficioIscrizione {
        get {
            return this.siglaUfficioIscrizioneField;
        }
        set {
            this.siglaUfficioIscrizioneField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=2)]
    public string AnnoIscrizione {
        get {
            return this.annoIscrizioneField;
        }
        set {
            this.annoIscrizioneField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=3)]
    public string NumeroIscrizione {
        get {
            return this.numeroIscrizioneField;
        }
        set {
            this.numeroIscrizioneField = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool FlagNaviSpecified {
        get {
            return this.flagNaviFieldSpecified;
        }
        set {
            this.flagNaviFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool SiglaUfficioIscrizioneSpecified {
        get {
            return this.siglaUfficioIscrizioneFieldSpecified;
        }
        set {
            this.siglaUfficioIscrizioneFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool AnnoIscrizioneSpecified {
        get {
            return this.annoIscrizioneFieldSpecified;
        }
        set {
            this.annoIscrizioneFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool NumeroIscrizioneSpecified {
        get {
            return this.numeroIscrizioneFieldSpecified;
        }
        set {
            this.numeroIscrizioneFieldSpecified = value;
        }
    }
}

[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
[System.SerializableAttribute()]
[System.ComponentModel.DesignerCategoryAttribute("code")]
[System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
public partial class Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostAeromobili {
    
    private sbyte flagAeromobiliField;
    
    private string nazionalitaField;
    
    private string annoImmatricolazioneField;
    
    private string numeroImmatricolazioneField;

	private bool flagAeromobiliFieldSpecified;
    
	private bool nazionalitaFieldSpecified;
    
	private bool annoImmatricolazioneFieldSpecified;
    
	private bool numeroImmatricolazioneFieldSpecified;

	public Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostAeromobili() {
        this.flagAeromobiliField = ((sbyte)(1));
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=0)]
    public sbyte FlagAeromobili {
        get {
            return this.flagAeromobiliField;
        }
        set {
            this.flagAeromobiliField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=1)]
    public string Nazionalita {
        get {
            return this.nazionalitaField;
        }
        set {
            this.nazionalitaField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=2)]
    public string AnnoImmatricolazione {
        get {
            return this.annoImmatricolazioneField;
        }
        set {
            this.annoImmatricolazioneField = value;
        }
    }
    
    [System.Xml.Serialization.XmlElementAttribute(Order=3)]
    public string NumeroImmatricolazione {
        get {
            return this.numeroImmatricolazioneField;
        }
        set {
            this.numeroImmatricolazioneField = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool FlagAeromobiliSpecified {
        get {
            return this.flagAeromobiliFieldSpecified;
        }
        set {
            this.flagAeromobiliFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool NazionalitaSpecified {
        get {
            return this.nazionalitaFieldSpecified;
        }
        set {
            this.nazionalitaFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool AnnoImmatricolazioneSpecified {
        get {
            return this.annoImmatricolazioneFieldSpecified;
        }
        set {
            this.annoImmatricolazioneFieldSpecified = value;
        }
    }
    
    [System.Xml.Serialization.XmlIgnoreAttribute()]
    public bool NumeroImmatricolazioneSpecified {
        get {
            return this.numeroImmatricolazioneFieldSpecified;
        }
        set {
            this.numeroImmatricolazioneFieldSpecified = value;
        }
    }
}

}
