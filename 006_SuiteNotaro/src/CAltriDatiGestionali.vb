' Holds one extra management-data entry as plain public fields with no behaviour, compared
' case-insensitively under Option Compare Text.
Option Compare Text

Public Class CAltriDatiGestionali
    Public TipoDato As String
    Public RiferimentoTesto As String
    Public RiferimentoNumero As Double
    Public RiferimentoData As String
    Public DescrizioneAggregato As String
    Public DescrizioneDettaglio As String
    Public IDVoceAggregata As Long
    Public IDVoceDettaglio As Long


End Class
