' Tests the /INVIO, /EMAILCONINVIO and /CHECK paths of CFatturaElettronica against an HTTP hub
' reached at the address in the host setting. The class fixture HubInProva starts HubSdi.Hub on
' that port only when nothing answers there, and removes only the files the tests added. Each test
' calls Prepara to insert two parcels with their invoice rows and files, runs one command, then
' reads state back through Valore and the hub's folder. Dispose deletes the rows and folders after
' every test, and Esegui is shared with FatturaElettronicaTests.
Imports System.Net
Imports System.Net.Sockets
Imports SqlServerStandIn
Imports SuiteNotaro
Imports WKI.FATTELE.Namirial
Imports WKSystem.WKData
Imports WKSystem.WKServicesLibrary
Imports Xunit

''' <summary>
''' 006's /INVIO, /EMAILCONINVIO and /CHECK through CFatturaElettronica as CMain.Main calls it, on the MariaDB
''' that setup/setup.sh prepares (MONO_IOMAP=all) and the hub stand-in (stubs/HubSdi) at the address that the
''' setting Namirial\Host gives the production host; the stand-in is started here when nothing listens there.
''' </summary>
<Collection("SuiteNotaro")>
Public Class InvioFattureTests
	Implements IClassFixture(Of InvioFattureTests.HubInProva), IDisposable

	''' <summary>
	''' The hub writes each received invoice here as &lt;id&gt;.zip and its extra data as
	''' &lt;id&gt;.txt.
	''' </summary>
	Public Const CartellaHub As String = "/opt/suite-notaro/HubSdi"
	Private Shared ReadOnly Parcelle As Integer() = {9201, 9202}
	Private ReadOnly _hub As HubInProva

	Public Class HubInProva
		Implements IDisposable
		Public ReadOnly Indirizzo As New Uri(WKRegistry.GetKeyValue(NamirialIntegrationService.ChiaveHost, "hubfe.solutiondocondemand.com"))
		Private ReadOnly _hub As HubSdi.Hub
		''' <summary>
		''' Snapshot of the files present before the run, or Nothing if the folder is missing;
		''' Dispose uses it to tell old files from new ones.
		''' </summary>
		Private ReadOnly _fileHub As String() = If(Directory.Exists(CartellaHub), Directory.GetFiles(CartellaHub), Nothing)

		Public Sub New()
			Try
				' A TCP connect probes the host and port. A SocketException means nothing listens,
				' so the local hub is started; otherwise _hub stays Nothing and the existing
				' server is used.
				Using c As New TcpClient(Indirizzo.Host, Indirizzo.Port)
				End Using
			Catch ex As SocketException
				_hub = New HubSdi.Hub(Indirizzo.Port, CartellaHub)
				_hub.Start()
			End Try
		End Sub

		''' <summary>Stops the hub started here and takes away the invoices the tests sent it.</summary>
		Public Sub Dispose() Implements IDisposable.Dispose
			If _hub IsNot Nothing Then _hub.Stop()
			If _fileHub Is Nothing Then
				Directory.Delete(CartellaHub, True)
			Else
				For Each f In Directory.GetFiles(CartellaHub).Except(_fileHub)
					File.Delete(f)
				Next
			End If
		End Sub
	End Class

	Private Shared ReadOnly CartellaParcelle As String = Path.Combine(WKRegistry.GetKeyValue("HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Contab98", "PathDati"), "Parcelle XML")
	''' <summary>
	''' Captured per test instance, so each test's Dispose deletes the folder only if that test
	''' created it.
	''' </summary>
	Private ReadOnly _cartellaParcelleEsisteva As Boolean = Directory.Exists(CartellaParcelle)

	Public Sub New(hub As HubInProva)
		_hub = hub
	End Sub

	''' <summary>Each test leaves the rows and the invoices' folders as it found them.</summary>
	Public Sub Dispose() Implements IDisposable.Dispose
		Pulisci()
		For Each id In Parcelle
			Dim cartella As String = Path.GetDirectoryName(FileFattura(id))
			If Directory.Exists(cartella) Then Directory.Delete(cartella, True)
		Next
		If Not _cartellaParcelleEsisteva AndAlso Directory.Exists(CartellaParcelle) Then Directory.Delete(CartellaParcelle, True)
	End Sub

	Friend Shared Sub Esegui(sql As String, ParamArray valori As Object())
		Using conn As New WKConnection(eWKProduct.Protesti)
			conn.Connect()
			Using cmd As New OleDbCommand(sql, conn.OleDbConnection)
				For i As Integer = 0 To valori.Length - 1
					cmd.Parameters.AddWithValue("@p" & i, valori(i))
				Next
				cmd.ExecuteNonQuery()
			End Using
		End Using
	End Sub

	Private Shared Function Valore(sql As String) As Object
		Using conn As New WKConnection(eWKProduct.Protesti)
			Dim dr As WKDR = conn.OpenDR(sql)
			' Returns the first column of the first row, or Nothing when the query returns no
			' rows.
			Return If(dr.eof(), Nothing, dr.DR.GetValue(0))
		End Using
	End Function

	Private Shared Function StatoParcella(id As Integer) As Integer
		Return Valore("SELECT par_StatoFatturaElettronica FROM paParcelle WHERE par_ID = " & id)
	End Function

	Private Shared Function NomeFile(parcella As Integer) As String
		Return Valore("SELECT fae_NomeFile FROM FattureElettroniche WHERE fae_IDParcella = " & parcella)
	End Function

	Private Shared Function IdSdi(parcella As Integer) As Long
		Dim nome As String = NomeFile(parcella)
		Return CLng(Mid(nome, InStr(nome, "$$$") + 3))
	End Function

	Private Shared Function FileFattura(parcella As Integer) As String
		Return Path.Combine(CartellaParcelle, "AutoFattureElettroniche/2026_F_V" & parcella, "IT09876543210_" & parcella & ".xml")
	End Function

	''' <summary>The rows of the parcelle 9201, 9202, their client and the notary 2's credentials.</summary>
	Private Shared Sub Pulisci()
		' State rows are deleted first, because the subquery finds them through
		' FattureElettroniche and would match nothing once those rows are gone.
		Esegui("DELETE FROM FattureElettronicheStati WHERE fst_IDFatturaElettronica IN (SELECT fae_ID FROM FattureElettroniche WHERE fae_IDParcella IN (9201, 9202))")
		For Each tabella In {"FattureElettroniche WHERE fae_IDParcella", "paParcPers WHERE ppe_IDParcella", "paParcelle WHERE par_ID",
							 "DatiFatturaXML WHERE dfx_IDPrimaNota", "PrimaNota WHERE pri_ID"}
			Esegui("DELETE FROM " & tabella & " IN (9201, 9202)")
		Next
		Esegui("DELETE FROM Anagrafe WHERE ana_ID = 9002")
		Esegui("DELETE FROM Persone WHERE per_ID = 9002")
		Esegui("DELETE FROM ntrConfigurazioni WHERE cfg_IDRiferimento = 2 AND cfg_CodConfig IN ('CPARC_INVIO_UTENTE', 'CPARC_INVIO_PWD')")
	End Sub

	''' <summary>Two parcelle of the notary 2, with their invoice's row, file and accounting record; the credentials if asked.</summary>
	Private Shared Sub Prepara(conCredenziali As Boolean)
		' Calling Pulisci first removes rows left by an interrupted run, which would otherwise
		' clash with the fixed IDs.
		Pulisci()
		Esegui("INSERT INTO Persone (per_ID, per_Cognome, per_Email) VALUES (9002, 'Bianchi', 'bianchi@esempio.it')")
		Esegui("INSERT INTO Anagrafe (ana_ID, ana_Tipo, ana_IDPersona) VALUES (9002, 'P', 9002)")
		For Each id In Parcelle
			' Both parcels start in state 3. The tests show that a successful send moves a parcel
			' to 4 and a failed one leaves it at 3.
			Esegui("INSERT INTO paParcelle (par_ID, par_IDRiferimento, par_Numero, par_Lettera, par_Data, par_StatoFatturaElettronica) VALUES (?, 2, ?, '', '2026-11-30', 3)", id, id)
			Esegui("INSERT INTO paParcPers (ppe_IDParcella, ppe_IDAnagrafe, ppe_Intestatario) VALUES (?, 9002, 1)", id)
			Esegui("INSERT INTO FattureElettroniche (fae_IDParcella, fae_NomeFile) VALUES (?, ?)", id, "IT09876543210_" & id & ".xml")
			Esegui("INSERT INTO PrimaNota (pri_ID, pri_DataRegistrazione, pri_NumDocumento, pri_TipoDocumento, pri_TipoRegistro) VALUES (?, '2026-11-30', ?, 'F', 'V')", id, id)
			Esegui("INSERT INTO DatiFatturaXML (dfx_IDPrimaNota, dfx_NomeFileXML, dfx_Progressivo) VALUES (?, ?, ?)", id, "IT09876543210_" & id & ".xml", CStr(id))
			Directory.CreateDirectory(Path.GetDirectoryName(FileFattura(id)))
			' The file only needs to exist with distinct content; the send test compares the
			' stored bytes with it.
			File.WriteAllText(FileFattura(id), "<FatturaElettronica versione=""FPR12""><Numero>" & id & "</Numero></FatturaElettronica>")
		Next
		If conCredenziali Then
			' Without these two rows the hub answers Ko, which
			' SenzaCredenzialiLHubRispondeKoEIlProgrammaLoScriveNelLog relies on.
			Esegui("INSERT INTO ntrConfigurazioni (cfg_CodConfig, cfg_Valore, cfg_IDRiferimento) VALUES ('CPARC_INVIO_UTENTE', 'STUDIO02', 2), ('CPARC_INVIO_PWD', 'segreta', 2)")
		End If
	End Sub

	''' <summary>The object CMain.Main makes for /INVIO and /EMAILCONINVIO, with the licence counts it reads.</summary>
	Private Shared Function FatturaDaInviare() As CFatturaElettronica
		Dim fattura As New CFatturaElettronica()
		fattura.NroLicenzeFattureConfigurate = 1
		fattura.nInvioPDF = 1
		Return fattura
	End Function

	''' <summary>What the SDI says of an invoice reaches the hub.</summary>
	Private Sub Notifica(id As Long, righe As String)
		Using client As New WebClient()
			' POSTs key=value lines for an id; the hub returns them when /CHECK asks about that
			' invoice.
			client.UploadString(New Uri(_hub.Indirizzo, "/notifica/" & id), righe)
		End Using
	End Sub

	<Fact>
	Public Sub InvioSpedisceOgniFatturaERegistraLoStato4()
		Prepara(True)
		' The ids arrive as a pipe-separated list after a leading space, as the switch text does.
		FatturaDaInviare().SendInvoices(" 9201|9202")

		For Each id In Parcelle
			Assert.Equal(4, StatoParcella(id))
			Assert.Matches("^IT09876543210_" & id & "\.xml\$\$\$\d+$", NomeFile(id))
			Dim contenuto As String = Valore("SELECT fae_XMLZip FROM FattureElettroniche WHERE fae_IDParcella = " & id)
			' fae_XMLZip holds Base64 text whose decoded bytes must equal the invoice file.
			Assert.Equal(File.ReadAllBytes(FileFattura(id)), Convert.FromBase64String(contenuto))
			' Exactly one state row with state 4 per parcel, so each send is recorded once.
			Assert.Equal(1L, CLng(Valore("SELECT COUNT(*) FROM FattureElettronicheStati JOIN FattureElettroniche ON fae_ID = fst_IDFatturaElettronica WHERE fst_Stato = 4 AND fae_IDParcella = " & id)))
			Assert.True(File.Exists(Path.Combine(CartellaHub, IdSdi(id) & ".zip")))
		Next
		' Distinct hub IDs show that each parcel was sent in its own request.
		Assert.NotEqual(IdSdi(9201), IdSdi(9202))
	End Sub

	<Fact>
	Public Sub EmailConInvioPortaLIndirizzoAllHub()
		Prepara(True)
		' The form is "<id>*<email>". Only 9201 is sent, so 9202 stays at 3, and the address
		' reaches the hub as a Mail= line.
		FatturaDaInviare().SendInvoicesEmail(" 9201*amministrazione@cliente.it")

		Assert.Equal(4, StatoParcella(9201))
		Assert.Equal(3, StatoParcella(9202))
		Assert.Contains("Mail=amministrazione@cliente.it", File.ReadAllLines(Path.Combine(CartellaHub, IdSdi(9201) & ".txt")))
	End Sub

	<Fact>
	Public Sub CheckRegistraLoStatoCheLHubRisponde()
		Prepara(True)
		FatturaDaInviare().SendInvoices(" 9201|9202")
		Notifica(IdSdi(9201), "Stato=SdIAccettata")
		' Three lines give the state, error code and description; the check should store the code
		' and combine the last two as "code - description".
		Notifica(IdSdi(9202), "Stato=SdIRifiutataPA" & vbLf & "Codice=00300" & vbLf & "Descrizione=Rifiutata dal destinatario")

		Call New CFatturaElettronica().CheckInvoicesElaborazione(" 9201|9202")

		Assert.Equal(7, StatoParcella(9201))
		Assert.Equal(5, StatoParcella(9202))
		' Template for the newest state row of 9202, used to read one column at a time.
		Dim ultimo As String = "SELECT {0} FROM FattureElettronicheStati JOIN FattureElettroniche ON fae_ID = fst_IDFatturaElettronica WHERE fae_IDParcella = 9202 ORDER BY fst_ID DESC LIMIT 1"
		Assert.Equal("SdIRifiutataPA", Valore(String.Format(ultimo, "fst_CodErrore")))
		Assert.Equal("00300 - Rifiutata dal destinatario", Valore(String.Format(ultimo, "fst_MsgErrore")))
		' The rejection date is expected to be the day the check runs.
		Assert.Equal(Date.Today, CDate(Valore(String.Format(ultimo, "fst_DataScarto"))))
	End Sub

	''' <summary>A mapped state, one that takes the state of the case it is grouped with (SdIConsegnatoPA as SdIAccettata) and the system error (0).</summary>
	<Theory>
	<InlineData("ElaborataPreliminareDaConvalidare", 9)>
	<InlineData("SdIConsegnatoPA", 7)>
	<InlineData("ErroreSistema", 0)>
	Public Sub CheckMappaGliStatiDellHub(stato As String, atteso As Integer)
		Prepara(True)
		FatturaDaInviare().SendInvoices(" 9201")
		Notifica(IdSdi(9201), "Stato=" & stato)

		Call New CFatturaElettronica().CheckInvoicesElaborazione(" 9201")

		Assert.Equal(atteso, StatoParcella(9201))
		' One state row from the send and one from the check, for a mapped, a grouped or an error
		' state alike.
		Assert.Equal(2L, CLng(Valore("SELECT COUNT(*) FROM FattureElettronicheStati JOIN FattureElettroniche ON fae_ID = fst_IDFatturaElettronica WHERE fae_IDParcella = 9201")))
	End Sub

	''' <summary>The hub answers Ko to a request without credentials; the program logs it and shows it (the message is closed here).</summary>
	<Fact>
	Public Sub SenzaCredenzialiLHubRispondeKoEIlProgrammaLoScriveNelLog()
		Prepara(False)
		Dim log As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, WKLogService.NomeFileLog)
		' Counts the existing log lines so the search below looks only at lines this test writes.
		Dim righeLog As Integer = If(File.Exists(log), File.ReadAllLines(log).Length, 0)
		Using chiudi As New System.Windows.Forms.Timer With {.Interval = 300}
			' Closes every open form, including the error message, so SendInvoices can return.
			AddHandler chiudi.Tick, Sub() System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().ToList().ForEach(Sub(f) f.Close())
			chiudi.Start()
			FatturaDaInviare().SendInvoices(" 9201")
		End Using

		Assert.Equal(3, StatoParcella(9201))
		' A Ko answer leaves the state at 3 and the file name without the $$$ suffix.
		Assert.Equal("IT09876543210_9201.xml", NomeFile(9201))
		Assert.Contains(File.ReadAllLines(log).Skip(righeLog), Function(riga) riga.Contains("Sendinvoice: Result KO :Fattura 9201, del ") AndAlso riga.EndsWith(":Credenziali mancanti: CodiceCliente e PasswordServizi sono obbligatori."))
	End Sub

End Class
