' Object model that XmlSerializer writes to and reads from the FatturaPA XML. The root
' FatturaElettronicaType holds one header and an array of bodies, and each body holds general
' data, goods and services lines, VAT summaries and attachments. Repeating sections are arrays
' that callers size with a CreaX(n) method and then fill through the matching GetX() array,
' because Crea builds every element in advance. Amount setters pass through Importo so values
' carry two decimals. Each XSpecified flag decides whether its optional member is written at all.
Option Compare Text

Imports System.Globalization
Imports System.Xml.Serialization

' Il modello della fattura elettronica FatturaPA 1.2 (formato FPR12, versioni 1.2.1 e 1.2.2): le classi,
' le coppie CreaX(n)/GetX(), i setter e le enumerazioni che usa la fatturazione elettronica, serializzati
' nell'XML del formato.
Namespace Global.WKEInvoiceEN

    Public Module CostantiFatturaPA
        ''' <summary>
        ''' Only the root element is placed in this namespace; the manager also binds it to the
        ''' prefix p when serializing.
        ''' </summary>
        Public Const NamespaceFatturaPA As String = "http://ivaservizi.agenziaentrate.gov.it/docs/xsd/fatture/v1.2"

        ' Importi e aliquote: sempre con due decimali, come vuole il formato
        Friend Function Importo(ByVal Valore As Double) As Decimal
            ' Rounds to two places, formats with the invariant culture and parses the text back,
            ' so the Decimal keeps a scale of two and is written with both decimals. For example,
            ' 22 becomes 22.00 and 10.456 becomes 10.46, whereas CDec(22) would be written as 22.
            Return Decimal.Parse(Math.Round(Valore, 2).ToString("0.00", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Returns an array of n distinct new instances, so after CreaX(n) every slot can be filled
        ''' at once through GetX()(i); n = 0 gives an empty array. Each call builds a fresh array,
        ''' so calling CreaX again drops whatever was filled before.
        ''' </summary>
        Friend Function Crea(Of T As New)(ByVal n As Integer) As T()
            Dim Lista(n - 1) As T
            For i As Integer = 0 To n - 1
                Lista(i) = New T
            Next
            Return Lista
        End Function
    End Module

    ''' <summary>
    ''' The root element is in the FatturaPA namespace; versione is written as an attribute holding
    ''' the enum name, FPR12 or FPA12.
    ''' </summary>
    <XmlRoot("FatturaElettronica", [Namespace]:=NamespaceFatturaPA)>
    Public Class FatturaElettronicaType
        ''' <summary>
        ''' The empty namespace makes the header and body elements unqualified children of the
        ''' qualified root.
        ''' </summary>
        <XmlElement([Namespace]:="")> Public FatturaElettronicaHeader As FatturaElettronicaHeaderType
        ''' <summary>
        ''' Each array entry becomes its own FatturaElettronicaBody element, with no wrapper element
        ''' around them.
        ''' </summary>
        <XmlElement("FatturaElettronicaBody", [Namespace]:="")> Public FatturaElettronicaBody As FatturaElettronicaBodyType()
        <XmlAttribute()> Public versione As FormatoTrasmissioneType

        Public Sub CreaBody(ByVal n As Integer)
            FatturaElettronicaBody = Crea(Of FatturaElettronicaBodyType)(n)
        End Sub
        Public Function GetBody() As FatturaElettronicaBodyType()
            Return FatturaElettronicaBody
        End Function
    End Class

    Public Class FatturaElettronicaHeaderType
        Public DatiTrasmissione As DatiTrasmissioneType
        Public CedentePrestatore As CedentePrestatoreType
        Public CessionarioCommittente As CessionarioCommittenteType
        Public SoggettoEmittente As SoggettoEmittenteType
        ''' <summary>
        ''' By XmlSerializer convention, SoggettoEmittente is written only when this flag is True.
        ''' Without the flag the enum would always appear, holding its default CC.
        ''' </summary>
        <XmlIgnore()> Public SoggettoEmittenteSpecified As Boolean
    End Class

    Public Class DatiTrasmissioneType
        Public IdTrasmittente As IdFiscaleType
        Public ProgressivoInvio As String
        Public FormatoTrasmissione As FormatoTrasmissioneType
        Public CodiceDestinatario As String
        Public ContattiTrasmittente As ContattiTrasmittenteType
        Public PECDestinatario As String
    End Class

    Public Class IdFiscaleType
        Public IdPaese As String
        Public IdCodice As String
    End Class

    Public Class ContattiTrasmittenteType
        Public Telefono As String
        Public Email As String
    End Class

    Public Class AnagraficaType
        ''' <summary>
        ''' Items and ItemsElementName are parallel arrays: ItemsElementName(i) decides whether
        ''' Items(i) is written as Denominazione, Nome or Cognome. Both arrays must therefore have
        ''' the same length and order, e.g. Items = {x, y} with ItemsElementName = {Nome, Cognome}.
        ''' </summary>
        <XmlElement("Denominazione", GetType(String)), XmlElement("Nome", GetType(String)), XmlElement("Cognome", GetType(String)), XmlChoiceIdentifier("ItemsElementName")>
        Public Items As String()
        <XmlIgnore()> Public ItemsElementName As ItemsChoiceType()
    End Class

    Public Class DatiAnagraficiCedenteType
        Public IdFiscaleIVA As IdFiscaleType
        Public CodiceFiscale As String
        Public Anagrafica As AnagraficaType
        Public RegimeFiscale As String

        ' Il codice del regime fiscale (RF01 ...), come lo danno le tabelle ministeriali: lo schema ne controlla i valori
        Public Sub SetDescrizioneRegime(ByVal Codice As String)
            RegimeFiscale = Codice
        End Sub
        Public Function GetDescrizioneRegime() As String
            Return RegimeFiscale
        End Function
    End Class

    Public Class IndirizzoType
        Public Indirizzo As String
        Public CAP As String
        Public Comune As String
        Public Provincia As String
        Public Nazione As String
    End Class

    Public Class CedentePrestatoreType
        Public DatiAnagrafici As DatiAnagraficiCedenteType
        Public Sede As IndirizzoType
    End Class

    Public Class DatiAnagraficiCessionarioType
        Public IdFiscaleIVA As IdFiscaleType
        Public CodiceFiscale As String
        Public Anagrafica As AnagraficaType
    End Class

    Public Class RappresentanteFiscaleCessionarioType
        Public IdFiscaleIVA As IdFiscaleType
        ''' <summary>
        ''' This follows the same parallel-array rule as AnagraficaType, but with its own enum,
        ''' ItemsChoiceType1.
        ''' </summary>
        <XmlElement("Denominazione", GetType(String)), XmlElement("Nome", GetType(String)), XmlElement("Cognome", GetType(String)), XmlChoiceIdentifier("ItemsElementName")>
        Public Items As String()
        <XmlIgnore()> Public ItemsElementName As ItemsChoiceType1()
    End Class

    Public Class CessionarioCommittenteType
        Public DatiAnagrafici As DatiAnagraficiCessionarioType
        Public Sede As IndirizzoType
        Public RappresentanteFiscale As RappresentanteFiscaleCessionarioType
    End Class

    Public Class FatturaElettronicaBodyType
        ''' <summary>
        ''' These two members are created eagerly, so a new body already has DatiGenerali and
        ''' DatiBeniServizi objects, though their inner members still start as Nothing.
        ''' </summary>
        Public DatiGenerali As New DatiGeneraliType
        Public DatiBeniServizi As New DatiBeniServiziType
        ''' <summary>
        ''' Each entry becomes a separate Allegati element; leaving the array as Nothing writes no
        ''' Allegati element at all.
        ''' </summary>
        <XmlElement("Allegati")> Public Allegati As AllegatiType()

        Public Sub CreaAllegati(ByVal n As Integer)
            Allegati = Crea(Of AllegatiType)(n)
        End Sub
        Public Function GetAllegati() As AllegatiType()
            Return Allegati
        End Function
    End Class

    Public Class DatiGeneraliType
        Public DatiGeneraliDocumento As DatiGeneraliDocumentoType
        ''' <summary>
        ''' Each related-document array is written as repeated elements of its own name with no
        ''' wrapper, and an array left as Nothing emits nothing.
        ''' </summary>
        <XmlElement("DatiOrdineAcquisto")> Public DatiOrdineAcquisto As DatiDocumentiCorrelatiType()
        <XmlElement("DatiContratto")> Public DatiContratto As DatiDocumentiCorrelatiType()
        <XmlElement("DatiConvenzione")> Public DatiConvenzione As DatiDocumentiCorrelatiType()
        <XmlElement("DatiRicezione")> Public DatiRicezione As DatiDocumentiCorrelatiType()
        <XmlElement("DatiFattureCollegate")> Public DatiFattureCollegate As DatiDocumentiCorrelatiType()
        <XmlElement("DatiDDT")> Public DatiDDT As DatiDDTType()

        Public Sub CreaDatiOrdineAcquisto(ByVal n As Integer)
            DatiOrdineAcquisto = Crea(Of DatiDocumentiCorrelatiType)(n)
        End Sub
        Public Function GetDatiOrdineAcquisto() As DatiDocumentiCorrelatiType()
            Return DatiOrdineAcquisto
        End Function
        Public Sub CreaDatiContratto(ByVal n As Integer)
            DatiContratto = Crea(Of DatiDocumentiCorrelatiType)(n)
        End Sub
        Public Function GetDatiContratto() As DatiDocumentiCorrelatiType()
            Return DatiContratto
        End Function
        Public Sub CreaDatiConvenzioni(ByVal n As Integer)
            DatiConvenzione = Crea(Of DatiDocumentiCorrelatiType)(n)
        End Sub
        Public Function GetDatiConvenzione() As DatiDocumentiCorrelatiType()
            Return DatiConvenzione
        End Function
        Public Sub CreaDatiRicezione(ByVal n As Integer)
            DatiRicezione = Crea(Of DatiDocumentiCorrelatiType)(n)
        End Sub
        Public Function GetDatiRicezione() As DatiDocumentiCorrelatiType()
            Return DatiRicezione
        End Function
        Public Sub CreaDatiFattureCollegate(ByVal n As Integer)
            DatiFattureCollegate = Crea(Of DatiDocumentiCorrelatiType)(n)
        End Sub
        Public Function GetDatiFattureCollegate() As DatiDocumentiCorrelatiType()
            Return DatiFattureCollegate
        End Function
        Public Sub CreaDatiDDT(ByVal n As Integer)
            DatiDDT = Crea(Of DatiDDTType)(n)
        End Sub
        Public Function GetDatiDDT() As DatiDDTType()
            Return DatiDDT
        End Function
    End Class

    Public Class DatiGeneraliDocumentoType
        Public TipoDocumento As TipoDocumentoType
        Public Divisa As String
        ''' <summary>
        ''' The xs:date data type writes only the date part of the value.
        ''' </summary>
        <XmlElement(DataType:="date")> Public Data As Date
        Public Numero As String
        Public ImportoTotaleDocumento As Decimal
        ''' <summary>
        ''' When this flag is False, ImportoTotaleDocumento is left out of the XML even if it holds
        ''' a value.
        ''' </summary>
        <XmlIgnore()> Public ImportoTotaleDocumentoSpecified As Boolean
        <XmlElement("Causale")> Public Causale As String()

        Public Sub CreaCausali(ByVal n As Integer)
            ' Unlike Crea, ReDim leaves every entry as Nothing, so the caller must assign each
            ' string; n = 0 gives an empty array.
            ReDim Causale(n - 1)
        End Sub
    End Class

    Public Class DatiDocumentiCorrelatiType
        ''' <summary>
        ''' Line numbers are held as text and written as one xs:integer element per entry.
        ''' </summary>
        <XmlElement("RiferimentoNumeroLinea", DataType:="integer")> Public RiferimentoNumeroLinea As String()
        Public IdDocumento As String
        <XmlElement(DataType:="date")> Public Data As Date
        ''' <summary>
        ''' This flag governs only Data; the string members are simply omitted while they are
        ''' Nothing.
        ''' </summary>
        <XmlIgnore()> Public DataSpecified As Boolean
        Public NumItem As String
        Public CodiceCommessaConvenzione As String
        Public CodiceCUP As String
        Public CodiceCIG As String

        ''' <summary>
        ''' ReDim leaves each entry as Nothing, to be filled with the line numbers as text.
        ''' </summary>
        Public Sub CreaRiferimentoNumeroLinea(ByVal n As Integer)
            ReDim RiferimentoNumeroLinea(n - 1)
        End Sub
        Public Function GetRiferimentoNumeroLinea() As String()
            Return RiferimentoNumeroLinea
        End Function
    End Class

    Public Class DatiDDTType
        Public NumeroDDT As String
        <XmlElement(DataType:="date")> Public DataDDT As Date
        <XmlElement("RiferimentoNumeroLinea", DataType:="integer")> Public RiferimentoNumeroLinea As String()

        Public Sub CreaRiferimentoNumeroLinea(ByVal n As Integer)
            ReDim RiferimentoNumeroLinea(n - 1)
        End Sub
        Public Function GetRiferimentoNumeroLinea() As String()
            Return RiferimentoNumeroLinea
        End Function
    End Class

    Public Class DatiBeniServiziType
        ''' <summary>
        ''' DettaglioLinee and DatiRiepilogo are each written as repeated elements directly under
        ''' DatiBeniServizi.
        ''' </summary>
        <XmlElement("DettaglioLinee")> Public DettaglioLinee As DettaglioLineeType()
        <XmlElement("DatiRiepilogo")> Public DatiRiepilogo As DatiRiepilogoType()

        Public Sub CreaDettaglio(ByVal n As Integer)
            DettaglioLinee = Crea(Of DettaglioLineeType)(n)
        End Sub
        Public Function GetDettaglioLinee() As DettaglioLineeType()
            Return DettaglioLinee
        End Function
        Public Sub CreaRiepilogo(ByVal n As Integer)
            DatiRiepilogo = Crea(Of DatiRiepilogoType)(n)
        End Sub
        Public Function GetDatiRiepilogo() As DatiRiepilogoType()
            Return DatiRiepilogo
        End Function
    End Class

    Public Class DettaglioLineeType
        ''' <summary>
        ''' NumeroLinea is text, written as an xs:integer element.
        ''' </summary>
        <XmlElement(DataType:="integer")> Public NumeroLinea As String
        Public Descrizione As String
        <XmlElement(DataType:="date")> Public DataInizioPeriodo As Date
        ''' <summary>
        ''' Each period date is written only when its own Specified flag is True.
        ''' </summary>
        <XmlIgnore()> Public DataInizioPeriodoSpecified As Boolean
        <XmlElement(DataType:="date")> Public DataFinePeriodo As Date
        <XmlIgnore()> Public DataFinePeriodoSpecified As Boolean
        Public PrezzoUnitario As Decimal
        Public PrezzoTotale As Decimal
        Public AliquotaIVA As Decimal
        Public Natura As String
        ''' <summary>
        ''' SetDescrizioneNatura only stores the code; NaturaSpecified must also be True for Natura
        ''' to be written.
        ''' </summary>
        <XmlIgnore()> Public NaturaSpecified As Boolean
        Public RiferimentoAmministrazione As String
        <XmlElement("AltriDatiGestionali")> Public AltriDatiGestionali As AltriDatiGestionaliType()

        ''' <summary>
        ''' These setters take a Double and store it through Importo, so an AliquotaIVA of 22 is
        ''' written as 22.00.
        ''' </summary>
        Public Sub SetAliquotaIVA(ByVal Valore As Double)
            AliquotaIVA = Importo(Valore)
        End Sub
        Public Sub SetPrezzoUnitario(ByVal Valore As Double)
            PrezzoUnitario = Importo(Valore)
        End Sub
        Public Sub SetPrezzoTotale(ByVal Valore As Double)
            PrezzoTotale = Importo(Valore)
        End Sub
        Public Sub SetDescrizioneNatura(ByVal Codice As String)
            Natura = Codice
        End Sub
        Public Function GetDescrizioneNatura() As String
            Return Natura
        End Function
        Public Sub CreaAltriDatiGestionali(ByVal n As Integer)
            AltriDatiGestionali = Crea(Of AltriDatiGestionaliType)(n)
        End Sub
        Public Function GetAltriDatiGestionali() As AltriDatiGestionaliType()
            Return AltriDatiGestionali
        End Function
    End Class

    Public Class AltriDatiGestionaliType
        Public TipoDato As String
        Public RiferimentoTesto As String
        Public RiferimentoNumero As Decimal
        ''' <summary>
        ''' RiferimentoNumero and RiferimentoData are written only when their flags are True;
        ''' SetRiferimentoNumero does not set RiferimentoNumeroSpecified.
        ''' </summary>
        <XmlIgnore()> Public RiferimentoNumeroSpecified As Boolean
        <XmlElement(DataType:="date")> Public RiferimentoData As Date
        <XmlIgnore()> Public RiferimentoDataSpecified As Boolean

        Public Sub SetRiferimentoNumero(ByVal Valore As Double)
            RiferimentoNumero = Importo(Valore)
        End Sub
    End Class

    Public Class DatiRiepilogoType
        Public AliquotaIVA As Decimal
        Public Natura As String
        <XmlIgnore()> Public NaturaSpecified As Boolean
        Public ImponibileImporto As Decimal
        Public Imposta As Decimal
        Public EsigibilitaIVA As EsigibilitaIVAType
        <XmlIgnore()> Public EsigibilitaIVASpecified As Boolean
        Public RiferimentoNormativo As String

        Public Sub SetAliquotaIVA(ByVal Valore As Double)
            AliquotaIVA = Importo(Valore)
        End Sub
        ''' <summary>
        ''' Imposta is stored as given, rounded to two decimals; it is not computed here from
        ''' ImponibileImporto and AliquotaIVA.
        ''' </summary>
        Public Sub SetImposta(ByVal Valore As Double)
            Imposta = Importo(Valore)
        End Sub
        Public Sub SetImponibileImporto(ByVal Valore As Double)
            ImponibileImporto = Importo(Valore)
        End Sub
        Public Sub SetDescrizioneNatura(ByVal Codice As String)
            Natura = Codice
        End Sub
        Public Function GetDescrizioneNatura() As String
            Return Natura
        End Function
    End Class

    Public Class AllegatiType
        Public NomeAttachment As String
        Public AlgoritmoCompressione As String
        Public FormatoAttachment As String
        Public DescrizioneAttachment As String
        ''' <summary>
        ''' The bytes are written as base64 text inside the Attachment element and decoded back into
        ''' bytes on load.
        ''' </summary>
        <XmlElement(DataType:="base64Binary")> Public Attachment As Byte()
    End Class

    Public Enum FormatoTrasmissioneType
        FPA12
        FPR12
    End Enum

    Public Enum SoggettoEmittenteType
        CC
        TZ
    End Enum

    Public Enum ItemsChoiceType
        Denominazione
        Nome
        Cognome
    End Enum

    Public Enum ItemsChoiceType1
        Denominazione
        Nome
        Cognome
    End Enum

    Public Enum TipoDocumentoType
        TD01
        TD08
        TD09
        TD16
        TD17
        TD18
        TD19
        TD28
        ''' <summary>
        ''' XmlEnum maps these two members to the literal values 1 and 7 in the XML, while the other
        ''' members are written by name.
        ''' </summary>
        <XmlEnum("1")> Item1
        <XmlEnum("7")> Item7
    End Enum

    Public Enum EsigibilitaIVAType
        D
        I
        S
    End Enum

End Namespace
