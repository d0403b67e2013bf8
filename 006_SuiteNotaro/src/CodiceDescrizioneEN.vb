''' <summary>
''' Holds one bank account's ID, description, IBAN, ABI and CAB in plain read/write properties, and
''' its ToString returns only the description, so anything that formats the object as text shows
''' just the account name.
''' </summary>
Friend Class CodiceDescrizioneEN
    ''' <summary>
    ''' Backing fields for the properties below; no setter validates or trims its value, so empty or
    ''' malformed codes are stored exactly as given.
    ''' </summary>
    Private m_IDConto As Integer
    Private m_DescrizioneConto As String
    Private m_IBAN As String
    Private m_ABI As String
    Private m_CAB As String

    ''' <summary>
    ''' Inizializza la classe passando come parametri l'id ed il nome di un conto corrente
    ''' </summary>
    ''' <param name="ID">ID Del conto</param>
    ''' <param name="Descrizione">Descrizione del Conto</param>
    Public Sub New(ByVal ID As Integer, ByVal Descrizione As String, ByVal txIban As String, ByVal txCab As String, ByVal txAbi As String)
        ' The argument order is IBAN, CAB, ABI, so callers must pass CAB fourth and ABI fifth even
        ' though ABI is assigned first here.
        IDConto = ID
        DescrizioneConto = Descrizione
        IBAN = txIban
        ABI = txAbi
        CAB = txCab
    End Sub

    ''' <summary>
    ''' Restituisce sempre il nome del conto
    ''' </summary>
    ''' <returns>Stringa</returns>
    Public Overrides Function ToString() As String
        ' Returns Nothing when no description was set; it does not fall back to the ID or IBAN.
        Return DescrizioneConto
    End Function

    Public Property IDConto() As Integer
        Get
            Return m_IDConto
        End Get
        Set(ByVal value As Integer)
            m_IDConto = value
        End Set
    End Property

    Public Property DescrizioneConto() As String
        Get
            Return m_DescrizioneConto
        End Get
        Set(ByVal value As String)
            m_DescrizioneConto = value
        End Set
    End Property

    Public Property IBAN() As String
        Get
            Return m_IBAN
        End Get
        Set(ByVal value As String)
            m_IBAN = value
        End Set
    End Property

    ''' <summary>
    ''' ABI and CAB are stored separately from IBAN, and nothing keeps them consistent with it.
    ''' </summary>
    Public Property ABI() As String
        Get
            Return m_ABI
        End Get
        Set(ByVal value As String)
            m_ABI = value
        End Set
    End Property

    Public Property CAB() As String
        Get
            Return m_CAB
        End Get
        Set(ByVal value As String)
            m_CAB = value
        End Set
    End Property
End Class
