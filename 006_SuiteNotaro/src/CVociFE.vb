' Carries one invoice line's values as public fields: amounts, period dates kept as strings, rate
' and tax values, aggregated and detail item identifiers, and optional extra management data.
Option Compare Text

Public Class CVociFE

    Public IDVoceAggregata As Long
    Public IDVoceDettaglio As Long
    Public ImportoImponibile As Double
    Public ImportoNonImponibile As Double
    Public ImportoAntImpo As Double
    Public ImportoCassaNN As Double
    Public DataInizioPeriodo As String
    Public DataFinePeriodo As String
    Public RiferimentoAmministrativo As String
    Public NroLinea As Long
    Public RiferimentoNormativo As String
    Public ImportoImponibileAggregato As Double
    Public ImportoNonImponibileAggregato As Double
    Public DescrizioneAggregato As String
    Public DescrizioneDettaglio As String
    ''' <summary>
    ''' Not created here, so it is Nothing until a caller assigns a list.
    ''' </summary>
    Public ListaAltriDatiGestionali As List(Of CAltriDatiGestionali)
    Public AliquotaIva As Double
    Public Natura As String
    Public Imposta As Double
    Public CodiceAliquota As String
    Public TipoDocumento As String


End Class
