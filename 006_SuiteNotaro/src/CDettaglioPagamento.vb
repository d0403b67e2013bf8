' Holds the details of a single payment as private fields behind read-write properties, with no
' validation or conversion in any accessor. Apart from the amount, which is a Double, and the two
' flags, which are Booleans, every value is kept as a string exactly as assigned, including dates
' and the payment-terms day count. Each Specified flag is stored apart from its date string, so
' setting a date never changes its flag and callers must set both.
Option Compare Text

Friend Class CDettaglioPagamento

    Private m_Modalita As String
    Private m_Beneficiario As String
    ''' <summary>
    ''' Bank coordinates are separate strings; nothing here derives ABI or CAB from the IBAN or
    ''' checks one against another.
    ''' </summary>
    Private m_IBAN As String
    Private m_ABI As String
    Private m_CAB As String
    ''' <summary>
    ''' Held as a binary Double, so decimal amounts such as 0.1 are not stored exactly and sums may
    ''' show tiny rounding differences; it is 0 until assigned.
    ''' </summary>
    Private m_Importo As Double
    ''' <summary>
    ''' The four quietanzante fields (surname, name, tax code, title) describe one person but are
    ''' set independently, and any of them may stay Nothing.
    ''' </summary>
    Private m_CognomeQuietanzante As String
    Private m_NomeQuietanzante As String
    Private m_CFQuietanzante As String
    Private m_TitoloQuietanzante As String
    Private m_IstitutoFinanziario As String
    ''' <summary>
    ''' A string, so a day count such as 30 is neither parsed nor range-checked here.
    ''' </summary>
    Private m_GiorniTerminiPagamento As String
    Private m_DataScadenzaPagamento As String
    Private m_DataRiferimentoTerminiPagamento As String
    ''' <summary>
    ''' Both flags start False and change only through their own properties, never as a side effect
    ''' of setting the matching date.
    ''' </summary>
    Private m_DataScadenzaPagamentoSpecified As Boolean
    Private m_DataRiferimentoTerminiPagamentoSpecified As Boolean

    Public Overrides Function ToString() As String

    End Function

#Region "Proprietà"

    Public Property Modalita() As String
        Get
            ' Getters return by assigning to the property name, the Visual Basic equivalent of
            ' Return m_Modalita; every other getter here uses the same form.
            Modalita = m_Modalita
        End Get
        Set(ByVal val As String)
            m_Modalita = val
        End Set
    End Property
    Public Property IBAN() As String
        Get
            IBAN = m_IBAN
        End Get
        Set(ByVal val As String)
            m_IBAN = val
        End Set
    End Property
    Public Property ABI() As String
        Get
            ABI = m_ABI
        End Get
        Set(ByVal val As String)
            m_ABI = val
        End Set
    End Property
    Public Property CAB() As String
        Get
            CAB = m_CAB
        End Get
        Set(ByVal val As String)
            m_CAB = val
        End Set
    End Property
    Public Property Importo() As Double
        Get
            Importo = m_Importo
        End Get
        Set(ByVal val As Double)
            m_Importo = val
        End Set
    End Property
    Public Property CognomeQuietanzante() As String
        Get
            CognomeQuietanzante = m_CognomeQuietanzante
        End Get
        Set(ByVal val As String)
            m_CognomeQuietanzante = val
        End Set
    End Property
    Public Property NomeQuietanzante() As String
        Get
            NomeQuietanzante = m_NomeQuietanzante
        End Get
        Set(ByVal val As String)
            m_NomeQuietanzante = val
        End Set
    End Property
    Public Property CFQuietanzante() As String
        Get
            CFQuietanzante = m_CFQuietanzante
        End Get
        Set(ByVal val As String)
            m_CFQuietanzante = val
        End Set
    End Property
    Public Property TitoloQuietanzante() As String
        Get
            TitoloQuietanzante = m_TitoloQuietanzante
        End Get
        Set(ByVal val As String)
            m_TitoloQuietanzante = val
        End Set
    End Property
    Public Property Beneficiario() As String
        Get
            Beneficiario = m_Beneficiario
        End Get
        Set(ByVal val As String)
            m_Beneficiario = val
        End Set
    End Property
    Public Property IstitutoFinanziario() As String
        Get
            IstitutoFinanziario = m_IstitutoFinanziario
        End Get
        Set(ByVal val As String)
            m_IstitutoFinanziario = val
        End Set
    End Property
    Public Property GiorniTerminiPagamento() As String
        Get
            GiorniTerminiPagamento = m_GiorniTerminiPagamento
        End Get
        Set(ByVal val As String)
            m_GiorniTerminiPagamento = val
        End Set
    End Property
    Public Property DataScadenzaPagamento() As String
        Get
            DataScadenzaPagamento = m_DataScadenzaPagamento
        End Get
        Set(ByVal val As String)
            m_DataScadenzaPagamento = val
        End Set
    End Property
    Public Property DataRiferimentoTerminiPagamento() As String
        Get
            DataRiferimentoTerminiPagamento = m_DataRiferimentoTerminiPagamento
        End Get
        Set(ByVal val As String)
            m_DataRiferimentoTerminiPagamento = val
        End Set
    End Property
    ''' <summary>
    ''' Set this together with DataScadenzaPagamento, because the date setter does not touch it.
    ''' </summary>
    Public Property DataScadenzaPagamentoSpecified() As Boolean
        Get
            DataScadenzaPagamentoSpecified = m_DataScadenzaPagamentoSpecified
        End Get
        Set(ByVal val As Boolean)
            m_DataScadenzaPagamentoSpecified = val
        End Set
    End Property
    ''' <summary>
    ''' Likewise independent of DataRiferimentoTerminiPagamento and must be set by the caller.
    ''' </summary>
    Public Property DataRiferimentoTerminiPagamentoSpecified() As Boolean
        Get
            DataRiferimentoTerminiPagamentoSpecified = m_DataRiferimentoTerminiPagamentoSpecified
        End Get
        Set(ByVal val As Boolean)
            m_DataRiferimentoTerminiPagamentoSpecified = val
        End Set
    End Property
#End Region

End Class
