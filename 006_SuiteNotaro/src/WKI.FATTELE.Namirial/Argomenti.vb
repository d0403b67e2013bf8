' Data contracts exchanged with the hub through NamirialIntegrationService. Each request derives
' from InputArgs: its Cliente credentials are serialized, while EndpointConfiguration stays on the
' client and only tells Chiama which binding and address to use. Each response derives from
' OutputArgs and carries the outcome in ResponseStatus and errors and messages in Log.
' Operation-specific fields, such as IdSdi or the processing and conservation states, come on top.
Option Strict Off

Imports System.Runtime.Serialization
Imports System.Security
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace Global.WKI.FATTELE.Namirial

	''' <summary>
	''' Credenziali del cliente presso l'hub (opzioni CPARC_INVIO_UTENTE / CPARC_INVIO_PWD).
	''' </summary>
	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public Class Identity
		<DataMember()> Public Property CodiceCliente As String
		<DataMember()> Public Property PasswordServizi As String
	End Class

	''' <summary>
	''' Custom is the only mode, so the caller must always supply both Binding and EndpointAddress.
	''' </summary>
	Public Enum ConfigurationMode
		Custom
	End Enum

	''' <summary>
	''' Binding e indirizzo con cui raggiungere l'hub, costruiti dal chiamante (ConfigurationMode.Custom).
	''' </summary>
	Public Class EndpointConfiguration
		Public Property ConfigurationMode As ConfigurationMode = ConfigurationMode.Custom
		Public Property Binding As Binding
		Public Property EndpointAddress As EndpointAddress
	End Class

	''' <summary>
	''' Parte comune delle richieste: il cliente viaggia verso l'hub, la configurazione resta al client.
	''' </summary>
	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public MustInherit Class InputArgs
		<DataMember()> Public Property Cliente As Identity
		''' <summary>
		''' This property has no DataMember, so it is never sent; Chiama throws an ArgumentException
		''' when it, its Binding or its EndpointAddress is Nothing.
		''' </summary>
		Public Property EndpointConfiguration As New EndpointConfiguration()
	End Class

	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public Class SendInvoiceInputArgs
		Inherits InputArgs
		<DataMember()> Public Property XmlCompressoFattura As Byte()
		<DataMember()> Public Property XmlFatturaGiaFirmato As Boolean
		<DataMember()> Public Property MailInvioFattura As List(Of String)
	End Class

	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public Class CheckInvoiceElaborationStatusInputArgs
		Inherits InputArgs
		<DataMember()> Public Property IdSdi As Long
	End Class

	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public Class CheckConservationStatusInputArgs
		Inherits InputArgs
		<DataMember()> Public Property IdSdi As Long
	End Class

	Public Enum Result
		Ok
		Ko
	End Enum

	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public Class ResponseStatus
		<DataMember()> Public Property Result As Result
	End Class

	''' <summary>
	''' Errori dell'hub; ToString li dà come elementi &lt;Message&gt;, la forma che il chiamante ne estrae.
	''' </summary>
	<CollectionDataContract(Namespace:=NamirialIntegrationService.NamespaceHub, ItemName:="Message")>
	Public Class LogErrors
		Inherits List(Of String)

		''' <summary>
		''' Each message is escaped with SecurityElement.Escape, so a message such as a&lt;b yields
		''' &lt;Message&gt;a&amp;lt;b&lt;/Message&gt;; an empty list yields the empty string.
		''' </summary>
		Public Overrides Function ToString() As String
			Dim testo As New Text.StringBuilder()
			For Each messaggio As String In Me
				testo.Append("<Message>").Append(SecurityElement.Escape(messaggio)).Append("</Message>")
			Next
			Return testo.ToString()
		End Function
	End Class

	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public Class Log
		''' <summary>
		''' Errors uses LogErrors so that its items are named Message in the contract and ToString
		''' can render them.
		''' </summary>
		<DataMember()> Public Property Errors As New LogErrors()
		<DataMember()> Public Property Messages As New List(Of String)
	End Class

	''' <summary>
	''' Parte comune delle risposte: esito e messaggi dell'hub.
	''' </summary>
	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public MustInherit Class OutputArgs
		''' <summary>
		''' These initializers give objects built in code a non-Nothing Log and ResponseStatus.
		''' DataContractSerializer does not run them when deserializing, so on a response both
		''' values come from the message.
		''' </summary>
		<DataMember()> Public Property Log As New Log()
		<DataMember()> Public Property ResponseStatus As New ResponseStatus()
	End Class

	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public Class SendInvoiceOutputArgs
		Inherits OutputArgs
		<DataMember()> Public Property IdSdi As Long
	End Class

	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public Class CheckInvoiceElaborationStatusOuputArgs
		Inherits OutputArgs
		<DataMember()> Public Property Codice As String
		<DataMember()> Public Property DataEsito As Date
		<DataMember()> Public Property Descrizione As String
		<DataMember()> Public Property Messaggio As String
		<DataMember()> Public Property StatoElaborazione As StatoElaborazione
	End Class

	<DataContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public Class CheckConservationStatusOuputArgs
		Inherits OutputArgs
		<DataMember()> Public Property StatoConservazione As StatoConservazione
	End Class

End Namespace
