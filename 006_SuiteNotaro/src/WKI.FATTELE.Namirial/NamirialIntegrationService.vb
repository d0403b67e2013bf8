Option Strict Off

Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports WKSystem.WKServicesLibrary

Namespace Global.WKI.FATTELE.Namirial

	''' <summary>
	''' Le operazioni dell'hub di fatturazione elettronica (solutiondoc_hub.asmx).
	''' </summary>
	<ServiceContract(Namespace:=NamirialIntegrationService.NamespaceHub)>
	Public Interface INamirialIntegrationService
		<OperationContract()> Function SendInvoice(input As SendInvoiceInputArgs) As SendInvoiceOutputArgs
		<OperationContract()> Function CheckInvoiceElaborationStatus(input As CheckInvoiceElaborationStatusInputArgs) As CheckInvoiceElaborationStatusOuputArgs
		<OperationContract()> Function CheckConservationStatus(input As CheckConservationStatusInputArgs) As CheckConservationStatusOuputArgs
	End Interface

	''' <summary>
	''' Client dell'hub: ogni chiamata va, con il Binding e l'EndpointAddress dell'EndpointConfiguration
	''' della richiesta, all'hub, che risponde con ResponseStatus, Log ed i dati dell'operazione.
	''' Un host dell'indirizzo può essere reindirizzato (es. verso un hub di prova su questa macchina)
	''' dal valore omonimo sotto ChiaveHost, che ne dà l'indirizzo base (es. http://127.0.0.1:8089).
	''' </summary>
	Public Class NamirialIntegrationService
		Implements INamirialIntegrationService

		Public Const NamespaceHub As String = "urn:solutiondoc_hub"
		Public Const ChiaveHost As String = "HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Namirial\Host"

		Public Function SendInvoice(input As SendInvoiceInputArgs) As SendInvoiceOutputArgs Implements INamirialIntegrationService.SendInvoice
			Return Chiama(input, Function(hub) hub.SendInvoice(input))
		End Function

		Public Function CheckInvoiceElaborationStatus(input As CheckInvoiceElaborationStatusInputArgs) As CheckInvoiceElaborationStatusOuputArgs Implements INamirialIntegrationService.CheckInvoiceElaborationStatus
			Return Chiama(input, Function(hub) hub.CheckInvoiceElaborationStatus(input))
		End Function

		Public Function CheckConservationStatus(input As CheckConservationStatusInputArgs) As CheckConservationStatusOuputArgs Implements INamirialIntegrationService.CheckConservationStatus
			Return Chiama(input, Function(hub) hub.CheckConservationStatus(input))
		End Function

		''' <summary>
		''' Apre il canale verso l'hub, esegue l'operazione e lo chiude.
		''' </summary>
		Private Function Chiama(Of T)(input As InputArgs, operazione As Func(Of INamirialIntegrationService, T)) As T
			Dim config As EndpointConfiguration = input.EndpointConfiguration
			If config Is Nothing OrElse config.Binding Is Nothing OrElse config.EndpointAddress Is Nothing Then
				Throw New ArgumentException("EndpointConfiguration senza Binding o EndpointAddress.")
			End If

			Dim binding As Binding = config.Binding
			Dim indirizzo As EndpointAddress = config.EndpointAddress
			Dim redirezione As String = WKRegistry.GetKeyValue(ChiaveHost, indirizzo.Uri.Host)
			If redirezione <> "" Then
				indirizzo = New EndpointAddress(New Uri(New Uri(redirezione), indirizzo.Uri.PathAndQuery))
				Dim basic As BasicHttpBinding = TryCast(binding, BasicHttpBinding)
				If basic IsNot Nothing AndAlso indirizzo.Uri.Scheme = Uri.UriSchemeHttp AndAlso basic.Security.Mode = BasicHttpSecurityMode.Transport Then
					Dim semplice As New BasicHttpBinding(BasicHttpSecurityMode.None)
					semplice.MaxReceivedMessageSize = basic.MaxReceivedMessageSize
					semplice.ReaderQuotas = basic.ReaderQuotas
					binding = semplice
				End If
			End If

			Dim factory As New ChannelFactory(Of INamirialIntegrationService)(binding, indirizzo)
			Try
				Dim hub As INamirialIntegrationService = factory.CreateChannel()
				Dim risposta As T = operazione(hub)
				CType(hub, IClientChannel).Close()
				factory.Close()
				Return risposta
			Catch
				factory.Abort()
				Throw
			End Try
		End Function

	End Class

End Namespace
