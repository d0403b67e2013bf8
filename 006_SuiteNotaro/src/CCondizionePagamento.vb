' Pairs a payment condition text, stored through the Condizione property by the constructor, with
' a list of payment details that callers fill directly.
Option Compare Text

Friend Class CCondizionePagamento

    ''' <summary>
    ''' Created empty with each instance, so callers can add details without a null check.
    ''' </summary>
    Public ListaPagamenti As New List(Of CDettaglioPagamento)
    Private m_Condizione As String

    Private m_oDettaglio As CDettaglioPagamento

    Public Sub New(ByVal Descrizione As String)
        Condizione = Descrizione
    End Sub

    Public Overrides Function ToString() As String

    End Function

#Region "Proprietà"

    Public Property Condizione() As String
        Get
            Condizione = m_Condizione
        End Get
        Set(ByVal val As String)
            m_Condizione = val
        End Set
    End Property

#End Region

End Class
