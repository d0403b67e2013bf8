Option Compare Text

Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml
Imports System.Xml.XPath
Imports System.ServiceModel
Imports WKSystem
Imports WKSystem.WKData
Imports WKSystem.WKServicesLibrary
Imports WKSystem.WKServicesLibrary.WKRegistry
Imports WKSystem.WKServicesLibrary.WKLogService
Imports WKI.FATTELE.Namirial

''' <summary>
''' One instance holds the connection and the mode flags for a whole operation. CreaFattura creates
''' a second instance for sending and copies only the Protesti flag, the licence count and nInvioPDF
''' onto it, so any other setting on the first instance does not reach the send.
''' </summary>
Public Class CFatturaElettronica

	''' <summary>
	''' Shared connection used by the database helpers. CreaFattura replaces it with
	''' GetConnectionContabilita and sets it to Nothing at the end. The sending and checking methods
	''' replace it with GetConnectionProtesti when m_Protesti is True, and each query path connects
	''' it when it finds it closed.
	''' </summary>
	Private oConn As New WKConnection(eWKProduct.Protesti)

	Private PathCartellaParcelle As String
	''' <summary>
	''' Folder holding the FattureElettroniche.xml index that SalvaProgressivoXML appends to and
	''' GetMAXProgressivoInvio searches; both build the full path by appending the file name to this
	''' value.
	''' </summary>
	Private PathCartellaRiferimentoParcelle As String
	Private PathPDFParcella As String
	Private NomeParcellaPDF As String
	Private NAllegati As Collection
	''' <summary>
	''' Set to True at the start of every CreaFattura run, which makes the default '/DD' command
	''' resolve to '/EN' once the 2017 threshold has passed.
	''' </summary>
	Private b2021 As Boolean
	Private m_Protesti As Boolean = False
	''' <summary>
	''' Registry key of the Protesti installation, chosen by the Protesti setter and read by
	''' AggiornaFileXMLFatturaElettronica to find PathMain.
	''' </summary>
	Private gRegProtesti As String
	Private idPersona As Long
	Private m_NamirialConfigurato As Boolean = False
	Private m_ISAccess As Boolean = False
	Private m_NroLicenzeFattureConfigurate As Integer   ' Nro licenze acquistato in fatture
	''' <summary>
	''' Copied onto the sending instance by CreaFattura; SendInvoice only writes it to the log.
	''' </summary>
	Private m_nInvioPDF As Integer = 1
	Private m_DatiTrasmittente As Boolean = True
	Private m_OggettoParcella As String
	''' <summary>
	''' Cursor in effect when CreaFattura started. It is restored after each save attempt and again
	''' at the end, so the wait cursor set during generation does not stay on.
	''' </summary>
	Private tmpCursor As Cursor
	''' <summary>
	''' Reset before every dialog pass and read after the loop. It is True only when the last
	''' accepted pass asked to save and send and the save did not raise an exception.
	''' </summary>
	Private bSalvaEdInvia As Boolean = False
	''' <summary>
	''' Path of TabelleMinisteriali.xml chosen in CreaFattura, the same value handed to the form as
	''' PathTabella.
	''' </summary>
	Private PathTabellaMinisteriale As String
	''' <summary>
	''' Cedente name copied from the form by CaricaParametriTrasmissioneEN.
	''' </summary>
	Private TitoloCedente As String

	' Parametri di comunicazione con il database
	Private m_stServer As String
	''' <summary>
	''' stDatabase has two meanings. For Access it is the full .mdb path given to the provider.
	''' Otherwise it is the database name, and GetPathFile also uses it as a folder name under the
	''' accounting PathDati directory read from the registry.
	''' </summary>
	Private m_stDatabase As String
	Private m_stUtente As String
	Private m_stPassW As String

	Public CausalePagamento As String
	Public CodiceDestinatario As String
	Public RegimeFiscale As String
	Public CodiceFiscaleTrasmittente As String
	Public ProgressivoInvio As String
	Public Formato As String
	Public TelefonoTrasmittente As String
	Public EMailTrasmittente As String
	Public NazioneTrasmittente As String

	Friend Property stServer() As String
		Get
			Return m_stServer
		End Get
		Set(ByVal value As String)
			m_stServer = value
		End Set
	End Property

	Friend Property stDatabase() As String
		Get
			Return m_stDatabase
		End Get
		Set(ByVal value As String)
			m_stDatabase = value
		End Set
	End Property

	Friend Property stUtente() As String
		Get
			Return m_stUtente
		End Get
		Set(ByVal value As String)
			m_stUtente = value
		End Set
	End Property

	Friend Property stPassW() As String
		Get
			Return m_stPassW
		End Get
		Set(ByVal value As String)
			m_stPassW = value
		End Set
	End Property

	''' <summary>
	''' Setting True also picks the registry key used for PathMain. The Wow6432Node branch is tried
	''' first, and the plain branch is used when that branch has no PathMain value. Setting False
	''' leaves gRegProtesti as it was.
	''' </summary>
	Public Property Protesti() As Boolean
		Get
			Return m_Protesti
		End Get
		Set(ByVal value As Boolean)
			m_Protesti = value
			If m_Protesti Then
				gRegProtesti = "HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\PelsaFen\Protesti"
				If Not ExistKeyValue(gRegProtesti, "PathMain") Then
					gRegProtesti = "HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Protesti"
				End If
			End If
		End Set
	End Property

	''' <summary>
	''' Oggetto da applicare alla parcella
	''' </summary>
	Public Property OggettoParcella() As String
		Get
			Return m_OggettoParcella
		End Get
		Set(ByVal value As String)
			m_OggettoParcella = value
		End Set
	End Property

	''' <summary>
	''' Nro di licenze fatture elettroniche acquistate
	''' </summary>
	Public Property NroLicenzeFattureConfigurate() As Integer
		Get
			Return m_NroLicenzeFattureConfigurate
		End Get
		Set(ByVal value As Integer)
			m_NroLicenzeFattureConfigurate = value
		End Set
	End Property

	Public Property nInvioPDF() As Integer
		Get
			Return m_nInvioPDF
		End Get
		Set(ByVal value As Integer)
			m_nInvioPDF = value
		End Set
	End Property

	''' <summary>
	''' Indica se nella comunicazione PA devono essere trasferiti sempre i dati del trasmittente
	''' </summary>
	Public Property DatiTrasmittente() As Boolean
		Get
			Return m_DatiTrasmittente
		End Get
		Set(ByVal value As Boolean)
			m_DatiTrasmittente = value
		End Set
	End Property

	''' <summary>
	''' Indica se Namirial è configurato in "Utilità" => "Configurazione"
	''' </summary>
	Public Property NamirialConfigurato() As Boolean
		Get
			Return m_NamirialConfigurato
		End Get
		Set(ByVal value As Boolean)
			m_NamirialConfigurato = value
		End Set
	End Property

	''' <summary>
	''' Indica se il database in uso è in formato access
	''' </summary>
	Public Property ISAccess() As Boolean
		Get
			Return m_ISAccess
		End Get
		Set(ByVal value As Boolean)
			m_ISAccess = value
		End Set
	End Property

	''' <summary>
	''' Short form used when no format is forced: '/DD' lets CreaFattura pick the format from the
	''' current date and b2021.
	''' </summary>
	Public Sub CreaFattura(ByVal ID As Integer)
		Dim command As String = "/DD"
		CreaFattura(ID, command)
	End Sub

	''' <summary>
	''' Costruisco il file xml della parcella elettronica di ID relativo
	''' </summary>
	''' <param name="ID"></param>
	''' <param name="command"></param>
	''' <remarks></remarks>
	Public Sub CreaFattura(ByVal ID As Integer, ByVal command As String)

		' The run has five steps. It opens the accounting database and resolves the format
		' command, then loads any XML already saved for this entry. It shows the form in a loop
		' until the user cancels or the built invoice validates. It writes the file and records it
		' in DatiFatturaXML. Outside protest mode, it can send the file through a fresh instance.
		' Recognised commands are /DD, /EI, /EO, /ES, /EN and /XX.
		Dim bCaricato As Boolean
		Dim bNamirialConfigurato As Boolean
		Dim IDFatturaElettronica As Integer
		Dim IDRif As Long
		Dim idStatoFattura As Integer
		Dim CodiceDestinatario As String
		Dim email As String
		Dim stNomeFile As String
		Dim Pec As String
		Dim sPathFile As String
		Dim sTrasmittenteFile As String
		Dim bConnect As Boolean
		Dim oFatRic As Object = Nothing
		Dim oFormFile As frmFatturaElettronica
		Dim oFormConferma As frmConfermaInvio
		Dim oBOXprot As CFatturaElettronica
		Dim oFatt As WKEInvoice.WKEInvoiceManager
		Dim sPathFilePP As String
		Dim sErrori As String
		Dim stCartella As String
		Dim sProgFatt As String = String.Empty
		Dim stProgressivo As String
		Dim sFolder As String

		stCartella = String.Empty
		bConnect = True
		tmpCursor = Cursor.Current

		' Replaces the field connection. It is built from stServer, stDatabase, stUtente and
		' stPassW or, for Access, from the .mdb path, so ISAccess and those properties must be set
		' before calling.
		oConn = GetConnectionContabilita()
		Try
			' Apro la connessione con il database della contabilità
			oConn.AutomaticStringConnection = True

			WriteLog(Application.ProductName, "CreaFattura : Database = " & oConn.DataSource)
			WriteLog(Application.ProductName, "CreaFattura : Server = " & oConn.Server)
			WriteLog(Application.ProductName, "CreaFattura : User = " & oConn.Account.UserName)
			WriteLog(Application.ProductName, "CreaFattura : Pwd = ********")
			' The password is replaced by asterisks inside the logged connection string, so the
			' log never shows it next to the server and user.
			WriteLog(Application.ProductName, "CreaFattura : ConnectionString = " & Replace(oConn.ConnectionString, oConn.Account.Password, "********"))
			oConn.Connect()
		Catch ex As Exception

			' A failed connect skips the whole build; only the cleanup and the send check below
			' still run, and bSalvaEdInvia is not reset on this path.
			bConnect = False

			WriteLog(Application.ProductName, "CreaFattura - Errore di accesso al database : " & ex.Message)

		End Try

		If bConnect Then

			Dim bChiudi As Boolean
			' Threshold for the oldest format. Date.Parse reads it with the current culture, and
			' '01/01' gives the same date whether day or month comes first.
			Dim dataFormatoPA2017 As String = "01/01/2017"

			b2021 = True
			WriteLog(Application.ProductName, "b2021: " & Convert.ToString(b2021))
			WriteLog(Application.ProductName, "command passo1: " & command)

			' Example: any date after 2017 with b2021 True gives '/EN'; a date before 2017 would
			' give '/EI'. An explicit command other than '/DD' is kept as passed.
			If command = "/DD" Then
				If Date.Now < Date.Parse(dataFormatoPA2017) Then
					command = "/EI"
				ElseIf b2021 Then
					command = "/EN"
				Else
					command = "/EO"
				End If
			End If

			stProgressivo = ""
			' Returns the folder of the entry. It fills sProgFatt (document number, letter and
			' year, cut to 10 characters), stProgressivo and stNomeFile from the most recent
			' DatiFatturaXML row for this PrimaNota ID.
			sPathFilePP = GetPathFile(ID, sProgFatt, stProgressivo, stNomeFile)

			oFatt = New WKEInvoice.WKEInvoiceManager

			'<----  Carico parcella esistente se la parcella è configurata in fatture
			If stNomeFile <> "" Then
				sPathFile = sPathFilePP & "\" & stNomeFile
			End If

			WriteLog(Application.ProductName, "command passo2: " & command)
			' '/XX' skips loading and is rewritten as '/EN' with a non-empty error marker, so the
			' check below always starts from an empty invoice.
			If command <> "/XX" Then
				If command = "/EO" Then
					' <---- Carico fattura ordinaria
					If stNomeFile <> "" Then
						bCaricato = oFatt.CaricaFatturaEO(sPathFile)
					End If
				ElseIf command = "/EN" Then
					If stNomeFile <> "" Then
						bCaricato = oFatt.CaricaFatturaEN(sPathFile)
					End If
				End If
				' Error text from the load attempt; it is combined with bCaricato below to decide
				' whether to start over.
				sErrori = oFatt.GetErrori()
			Else

				' faccio il controllo della parcella nella versione EN e chiedo di ricostruire o continuare il lavoro di modifica
				command = "/EN"
				bCaricato = False
				sErrori = "XX"

			End If

			WriteLog(Application.ProductName, "sErrori: " & sErrori)
			WriteLog(Application.ProductName, "bCaricato: " & Convert.ToString(bCaricato))
			WriteLog(Application.ProductName, "command passo3: " & command)
			' Starts over only when there is error text and nothing was loaded. With no earlier
			' file name no load was attempted, so the outcome then depends only on what GetErrori
			' returns.
			If sErrori <> "" And bCaricato = False Then

				MsgBox("Esiste un file con una versione differente da quella corrente. E' necessario creare un nuovo file.", MsgBoxStyle.Information, "Crea XML")
				If command = "/EI" Then
					oFatt.CreaFattura()
				Else
					If command = "/EO" Then
						oFatt.CreaFatturaEO()
					Else
						If command = "/ES" Then

						Else
							If command = "/EN" Then
								oFatt.CreaFatturaEN()
							End If
						End If
					End If
				End If
			End If

			WriteLog(Application.ProductName, "command passo4: " & command)
			' The empty branches leave oFatRic as Nothing, and the assignments that follow
			' dereference it. By this point the command has to be '/EN', the only branch that
			' creates the form.
			If command = "/EI" Then

			Else
				If command = "/EO" Then

				ElseIf command = "/ES" Then

				ElseIf command = "/EN" Then

					oFormFile = New frmFatturaElettronica
					oFatRic = oFormFile

				End If
			End If

			' oFatRic is typed Object, so these members are resolved late-bound at run time; a
			' missing member fails here rather than at compile time.
			oFatRic.oFatt = oFatt
			oFatRic.bCaricato = bCaricato
			oFatRic.bNamirialConfigurato = NamirialConfigurato
			oFatRic.bDatiTrasmittente = DatiTrasmittente
			oFatRic.OggettoParcella = OggettoParcella

			WriteLog(Application.ProductName, "command passo5: " & command)
			If command = "/EI" Then

			ElseIf command = "/EO" Then

			ElseIf command = "/ES" Then

			End If

			WriteLog(Application.ProductName, "command passo6: " & command)
			If bCaricato Then

				If command = "/EI" Then

				ElseIf command = "/EO" Then

				ElseIf command = "/ES" Then

				End If
			Else

				' Only an invoice that was not loaded receives the progressive derived from the
				' document number in GetPathFile.
				oFatRic.ProgressivoInvio = sProgFatt

			End If

			' The ministerial table is looked up first in the data folder and otherwise in the
			' Schemi folder under another registry path's Locale value. The registry is read again
			' for each use.
			If IO.File.Exists(GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98", "PathDati") & "\TabelleMinisteriali.xml") Then
				oFatRic.PathTabella = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98", "PathDati") & "\TabelleMinisteriali.xml"
				PathTabellaMinisteriale = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98", "PathDati") & "\TabelleMinisteriali.xml"
			Else
				oFatRic.PathTabella = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\sWinLeg\Path", "Locale") & "\Schemi\TabelleMinisteriali.xml"
				PathTabellaMinisteriale = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\sWinLeg\Path", "Locale") & "\Schemi\TabelleMinisteriali.xml"
			End If
			oFatRic.IDParcella = ID

			oFatRic.Conn = oConn
			oFatRic.OggettoParcella = OggettoParcella

			' Called only after the invoice object, flags, progressive, table path, entry ID,
			' connection and subject have all been assigned.
			oFatRic.Inizializza()

			oFatRic.StartPosition = FormStartPosition.CenterScreen

			bChiudi = True

			' Each pass shows the form modally. The loop ends on cancel or on a pass whose XML
			' validates; a validation failure shows the errors and reopens the form with the same
			' invoice object.
			Do While bChiudi

				bSalvaEdInvia = False

				oFatRic.ShowDialog()

				If oFatRic.OK Then
					Cursor.Current = Cursors.WaitCursor

					WriteLog(Application.ProductName, "Inizio generazione XML")
					bSalvaEdInvia = oFatRic.bSalvaEdInvia

					WriteLog(Application.ProductName, "command passo7: " & command)
					' CreaFatturaEN is called again on every accepted pass before the object is
					' filled from the form and the database. Commands other than /EO and /EN take
					' the object back from the form instead.
					If command = "/EO" Then
						oFatt.CreaFatturaEO()
					Else
						If command = "/EN" Then
							oFatt.CreaFatturaEN()
						Else
							oFatt = oFatRic.oFatt
						End If
					End If

					WKGlobalInfo.ExplorerForm = CType(oFatRic, Form)
					WriteLog(Application.ProductName, "command passo8: " & command)
					If command = "/EI" Then

					ElseIf command = "/EO" Then

					ElseIf command = "/EN" Then

						' The transmission data in the header is filled first, then
						' CaricaParcellaDBEN adds the rest of the header and the body from
						' PrimaNota and the form.
						CaricaParametriTrasmissioneEN(oFatRic, oFatt)

						CaricaParcellaDBEN(ID, oFatt, oFatRic, IDRif, IDFatturaElettronica, idStatoFattura)

					ElseIf command = "/ES" Then

					End If

					' Folder creation errors are ignored here; the parent folder of sPathFilePP is
					' checked again just before saving.
					If Not bNamirialConfigurato Then
						Try
							Directory.CreateDirectory(sPathFilePP)
						Catch ex As Exception

						End Try
					End If

					WriteLog(Application.ProductName, "command passo9: " & command)
					'********* controllo se la parcella sta nel formato fattura ordinaria o immediata .**
					Dim sVersioneXsd As String
					' The /EN schema depends on the date: v1.2.1 before 01/10/2022 and v1.2.2 from
					' then on. Date.Parse uses the current culture, so the day/month order of that
					' string follows the machine settings.
					Dim sUltimaModificaXsdDate, sCartellaSchemi, sValoreRegistroDati, sChiaveRegistroDati As String
					sVersioneXsd = ""
					sUltimaModificaXsdDate = "01/10/2022"
					If command = "/EI" Then
						sVersioneXsd = "\fatturapa_v1.1.xsd"
					ElseIf command = "/EO" Then
						sVersioneXsd = "\fatturapapr_v1.2.xsd"
					ElseIf command = "/ES" Then
						sVersioneXsd = "\fatturasempl_1.0.xsd"
					ElseIf command = "/EN" Then
						' Gestire le versioni
						If Date.Now < Date.Parse(sUltimaModificaXsdDate) Then
							sVersioneXsd = "\fatturapapr_v1.2.1.xsd"
						Else
							sVersioneXsd = "\fatturapapr_v1.2.2.xsd"
						End If

					End If

					' Schema folder: the data folder when it holds the chosen XSD, otherwise the
					' Schemi subfolder of the other registry path. The three pieces are
					' concatenated into ValidaFattura's argument below.
					If File.Exists(GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98", "PathDati") & sVersioneXsd) Then
						sChiaveRegistroDati = "HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98"
						sValoreRegistroDati = "PathDati"
						sCartellaSchemi = ""

					Else
						' <==== versione 2021
						sChiaveRegistroDati = "HKEY_LOCAL_MACHINE\Software\PelsaFen\sWinLeg\Path"
						sValoreRegistroDati = "Locale"
						sCartellaSchemi = "\Schemi"
					End If

					' Validation is the only way out of the loop besides cancelling. bChiudi is
					' cleared before the save, so a save error does not reopen the form.
					If oFatt.ValidaFattura(GetKeyValue(sChiaveRegistroDati, sValoreRegistroDati) & sCartellaSchemi & sVersioneXsd) Then

						bChiudi = False

						Dim pos As Integer

						' File names follow 'transmitter_progressive.xml'; for example,
						' 'IT01234567890_00012.xml' yields 'IT01234567890'. The name must contain
						' '_' for Mid to receive a non-negative length.
						If stNomeFile <> "" Then
							' estraggo il trasmittente dal nome file
							pos = InStr(stNomeFile, "_", CompareMethod.Text)
							sTrasmittenteFile = Mid(stNomeFile, 1, pos - 1)
						End If

						' ATTENZIONE: Versione suite legale. Non avendo 2 versioni di xml per lo stesso anno, controllo se
						' il CUT del trasmittente è differente.
						If bCaricato And oFatRic.IDPaeseTrasmittente & oFatRic.IdentificativoTrasmittente <> sTrasmittenteFile Then
							sPathFile = ""
						End If

						' Three outcomes are possible. If the recorded file is still on disk, it
						' is overwritten. If a name is recorded but the file is gone, a new
						' progressive is taken. If there is no usable name, a new progressive is
						' taken.
						If sPathFile <> "" Then
							' Controllo il nome file originale ed il nome file salvato con nome
							' Se sono uguali sono in modifica su file originale
							If File.Exists(sPathFile) Then
								Dim info As New FileInfo(sPathFilePP)
								sFolder = info.DirectoryName
								' ===================================
								' ==== RIPRISTINO PROGRESSIVO
								' ===================================
								Try
									File.Delete(sPathFilePP)
								Catch ex As Exception
								End Try
							Else
								' Se hai salvato con un nuovo nome, devo prendere il nuovo progressivo
								Dim sMaxProgressivoDaDB As String

								' The next progressive is one past the highest one recorded in
								' DatiFatturaXML for file names starting with this transmitter.
								' For example, a maximum of '0000Z' gives '00010', and no rows
								' gives '00001'.
								sMaxProgressivoDaDB = GetMAXProgressivoInvioDaDB(oFatRic.IDPaeseTrasmittente & oFatRic.IdentificativoTrasmittente)
								stProgressivo = GetProssimoIdentificativo(sMaxProgressivoDaDB)
								sPathFile = sPathFilePP & "\" & oFatRic.IDPaeseTrasmittente & oFatRic.IdentificativoTrasmittente & "_" & stProgressivo & ".xml"

							End If
						Else
							Dim sMaxProgressivoDaDB As String

							sMaxProgressivoDaDB = GetMAXProgressivoInvioDaDB(oFatRic.IDPaeseTrasmittente & oFatRic.IdentificativoTrasmittente)
							' ============================
							' ==== PROGRESSIVO

							' Prendo il progressivo, lo incremento e lo uso nel nome file
							stProgressivo = GetProssimoIdentificativo(sMaxProgressivoDaDB)
							' MAX on a text column compares strings. GetProssimoIdentificativo
							' pads with '0' to at least five characters, and in ASCII digits sort
							' before letters, so values of equal width sort in increment order.
							sPathFile = sPathFilePP & "\" & oFatRic.IDPaeseTrasmittente & oFatRic.IdentificativoTrasmittente & "_" & stProgressivo & ".xml"

						End If

						If Not Directory.Exists(Path.GetDirectoryName(sPathFilePP)) Then
							Directory.CreateDirectory(Path.GetDirectoryName(sPathFilePP))
						End If

						Try
							' The DatiFatturaXML row is written only after SalvaFattura reports
							' success, so a failed save leaves no record and the next run computes
							' the same progressive again.
							If oFatt.SalvaFattura(sPathFile, command) Then

								' InsertFatturaElettronica does nothing when the same entry and
								' progressive are already recorded, so overwriting an existing
								' file adds no second row.
								InsertFatturaElettronica(ID, stProgressivo, oFatRic.IDPaeseTrasmittente & oFatRic.IdentificativoTrasmittente & "_" & stProgressivo & ".xml")

								If MsgBox("E' stato creato il file " & sPathFile & "." _
											& vbCrLf & "Si vuole aprire la cartella che contiene il file?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Fattura elettronica") = MsgBoxResult.Yes Then

									If IO.File.Exists(sPathFile) Then
										' The '/select,' argument makes Explorer open the
										' containing folder with the file highlighted.
										Dim Argomenti As String = "/select, " & sPathFile
										Try
											System.Diagnostics.Process.Start("explorer.exe", Argomenti)
										Catch ex As Exception
											WriteLog(Application.ProductName, "CreaFattura - Apertura cartella: " & ex.Message)
										End Try

									End If

								End If

							End If
						Catch ex As Exception
							' A save exception cancels the later send by clearing bSalvaEdInvia.
							' The loop still ends, because bChiudi was already cleared before the
							' save.
							bSalvaEdInvia = False
							WriteLog(Application.ProductName, "CreaFattura - Errore salvataggio XML: " & ex.Message)
							MsgBox("Errore durante il salvataggio della fattura elettronica: " & ex.Message, MsgBoxStyle.Critical, "Fattura elettronica")
						End Try

						Cursor.Current = tmpCursor

					Else
						oFatt.VisualizzaErrori()
						bChiudi = True

					End If

				Else

					WriteLog(Application.ProductName, "Creazione File XML: Operazione annullata")
					bChiudi = False

				End If

			Loop
			' Termina is called once, after the loop and before the form is disposed. The
			' connection is closed here and the field is cleared just after.
			oFatRic.Termina()

			oFatRic.Dispose()
			oFatRic = Nothing
			oConn.Close()

		End If
		oConn = Nothing
		Cursor.Current = tmpCursor

		' A separate instance does the sending, with its own connection field; only m_Protesti,
		' the licence count and nInvioPDF are copied onto it.
		oBOXprot = New CFatturaElettronica

		' Sending is offered only outside protest mode, and only when the last accepted pass
		' requested save-and-send.
		If Not m_Protesti Then

			If bSalvaEdInvia Then
				oFormConferma = New frmConfermaInvio
				oFormConferma.CodiceDestinatario = CodiceDestinatario
				oFormConferma.PecDestinatario = Pec
				oFormConferma.Email = email
				oFormConferma.Inizializza()
				oFormConferma.StartPosition = FormStartPosition.CenterScreen
				oFormConferma.ShowDialog()
				If oFormConferma.OK Then
					WriteLog("WKSN_Utilita->CFatturaElettronica", "Salva ed invia INIZIO")
					oBOXprot.Protesti = m_Protesti
					oBOXprot.NroLicenzeFattureConfigurate = NroLicenzeFattureConfigurate
					oBOXprot.nInvioPDF = nInvioPDF
					' With a confirmation e-mail, the request is packed as 'ID*email' with 0 as
					' the numeric ID, the form SendInvoice unpacks. Otherwise the ID is passed
					' directly with an empty string.
					If oFormConferma.Email <> "" Then
						oBOXprot.SendInvoice(0, ID & "*" & oFormConferma.Email)
					Else
						oBOXprot.SendInvoice(ID, "")
					End If
					WriteLog("WKSN_Utilita->CFatturaElettronica", "Salva ed invia FINE.")
				End If
				oFormConferma = Nothing
			End If
		End If

		oBOXprot = Nothing
	End Sub

#Region "Gestione parcelle elettroniche"

	''' <summary>
	''' Records that entry IDPrimaNota has file stNomeFile with progressive stProgressivo. An
	''' existing row for the same entry and progressive makes the call a no-op, so saving the same
	''' file again does not duplicate the record. The insert runs in its own transaction, committed
	''' only when InsUpdate succeeds and rolled back otherwise.
	''' </summary>
	Private Function InsertFatturaElettronica(ByVal IDPrimaNota As Integer, ByVal stProgressivo As String, ByVal stNomeFile As String) As Boolean
		Dim bRigaEsiste, bRet As Boolean
		Dim stSQL As String
		Dim ID As Integer
		Dim oRs As WKDR

		bRigaEsiste = False

		ID = 0

		If oConn.State = ConnectionState.Closed Then oConn.Connect()

		' Quotes in the progressive are doubled for the SQL literal; the numeric ID is
		' concatenated directly.
		stSQL = "SELECT TOP 1 * FROM DatiFatturaXML WHERE dfx_IDPrimaNota = " & IDPrimaNota & " AND dfx_Progressivo='" & Replace(stProgressivo, "'", "''") & "'"
		WriteLog(Application.ProductName, "==> InsertFatturaElettronica: StrSql di SELECT: " & stSQL)

		oRs = oConn.OpenDR(stSQL)
		If Not oRs Is Nothing Then
			If Not oRs.eof() Then
				bRigaEsiste = True
				WriteLog(Application.ProductName, "==> InsertFatturaElettronica: StrSql di  " + oRs.Field("dfx_NomeFileXML"))
			End If
		End If
		oRs.Close() : oRs.Dispose()
		oRs = Nothing

		If Not bRigaEsiste Then

			' Inserisco lo stato iniziale della parcella.
			oConn.BeginDataReaderTransaction()

			Dim oWriter As New WKSystem.WKData.WKInsUpdate(oConn)

			oWriter.Table = "DatiFatturaXML"
			' Zero is given both as the key and to InsUpdate, the same pattern
			' InsertStatoFattureElettroniche uses for a new status row.
			oWriter.AddKey("dfx_ID", 0)
			oWriter.SetField("dfx_NomeFileXML", stNomeFile)
			oWriter.SetField("dfx_Progressivo", stProgressivo)
			oWriter.SetField("dfx_IDPrimaNota", IDPrimaNota)

			bRet = oWriter.InsUpdate(0)
			If bRet Then
				oConn.CommitDataReaderTransaction()
				WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: INSERT Commit.")
			Else
				oConn.RollBackDataReaderTransaction()
				WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: INSERT Rollback.")
			End If

			oConn.CloseDataReaderTransaction()
			WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: INSERT End.")

		End If

	End Function

	''' <summary>
	''' Marks entry ID as /EN by writing '1' at position 6 of par_Flag, the position GetVersioneFE
	''' tests. Any other version string changes nothing. A NULL flag is treated as empty and padded
	''' by Flag_SetValoreLong.
	''' </summary>
	Private Function SalvaVersione(ByVal ID As Long, ByVal stVersione As String) As Boolean
		Dim stSQL As String
		Dim oRs As WKDR
		Dim oCmd As OleDb.OleDbCommand
		Dim stFlag As String
		Dim stNuovoFlag As String

		stSQL = ""

		stSQL = "SELECT par_Flag, par_ID FROM paparcelle Where par_ID = " & ID

		oRs = oConn.OpenDR(stSQL)

		If Not oRs Is Nothing Then
			If Not oRs.eof() Then
				If IsDBNull(oRs.Field("par_Flag")) Then
					stFlag = ""
				Else
					stFlag = oRs.Field("par_Flag")
				End If

			End If
		End If

		If stVersione = "/EN" Then
			Flag_SetValoreLong(stFlag, 6, "1", stNuovoFlag)
			' The rebuilt flag is written back with quotes doubled, through a command on the same
			' connection's OleDb object.
			oCmd = New OleDb.OleDbCommand("UPDATE paParcelle  SET par_Flag = '" & Replace(stNuovoFlag, "'", "''") & "'  WHERE par_ID = " & ID, oConn.OleDbConnection)
			oCmd.ExecuteNonQuery()
			oCmd = Nothing
		End If

		oRs.Close() : oRs.Dispose()
		oRs = Nothing

	End Function

	''' <summary>
	''' Right-aligns sText to exactly iLen characters. Longer text keeps its last iLen characters,
	''' and shorter text is left-padded with spaces. For example, padr("abc", 5) gives "  abc" and
	''' padr("abcdef", 4) gives "cdef".
	''' </summary>
	Public Function padr(ByVal sText As String, ByVal iLen As Integer) As String
		Dim iText As Integer = Len(sText)
		Dim sSpace As String = New String(" "c, Math.Max(0, iLen - iText))

		If iText > iLen Then
			padr = Mid(sText, iText - iLen + 1, iLen)
		ElseIf iText < iLen Then
			padr = sSpace + sText
		Else
			padr = sText
		End If
	End Function

	''' <summary>
	''' Returns myInFlag with the character at 1-based position myPosizione replaced by the digits
	''' of myval, padding with spaces first when the flag is too short. For example, ("ABC", 6, 1)
	''' becomes "ABC   " and then "ABC  1"; ("ABCDEFG", 3, 9) gives "AB9DEFG". A multi-digit myval
	''' inserts all its digits and lengthens the string.
	''' </summary>
	Public Sub Flag_SetValoreLong(ByVal myInFlag As String, ByVal myPosizione As Long, ByVal myval As Long, ByRef myOutFlag As String)
		Dim Spaziare As String
		If Len(myInFlag) < myPosizione Then
			Spaziare = New String(" "c, myPosizione - Len(myInFlag))
			myInFlag = myInFlag + Spaziare
		End If
		myOutFlag = padr(Left(myInFlag, myPosizione - 1), myPosizione - 1) & myval & Mid(myInFlag, myPosizione + 1)
	End Sub

	''' <summary>
	''' Importo becomes text with the current culture and any ',' is replaced by '.'; for example,
	''' 2,5 is written as '2.5'. The value is stored as a quoted string in par_BolloVirtuale of the
	''' given parcel.
	''' </summary>
	Private Function SalvaBolloVirtualeInSN(ByVal Importo As Double, ByVal IDParcella As Long) As Boolean

		Dim oCmd As OleDb.OleDbCommand

		oCmd = New OleDb.OleDbCommand("UPDATE paParcelle SET par_BolloVirtuale ='" & Replace(Importo, ",", ".") & "' WHERE par_ID = " & IDParcella, oConn.OleDbConnection)
		oCmd.ExecuteNonQuery()
		oCmd = Nothing

	End Function

	''' <summary>
	''' Salvo su paPersone il campo per_CodiceFE quando il codice destinatario non arriva dalla tab AnagrafichePubbliche nella PA
	''' Aggiorno il flag per_PubblicaAmministrazione nella PA
	''' </summary>
	''' <param name="CodiceDestinatario"></param>
	''' <param name="PubblicaAmministrazione"></param>
	''' <param name="PEC"></param>
	''' <param name="IDPersona"></param>
	''' <param name="bCodDaAnagrafe"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function SalvaCodDestinatarioEPAInSN(ByVal CodiceDestinatario As String, ByVal PubblicaAmministrazione As Integer _
												, ByVal PEC As String, ByVal IDPersona As Long _
												, ByVal bCodDaAnagrafe As Boolean, bEsisteTabellaFondi As Boolean) As Boolean

		' per_CodiceFE is written only when the code was typed rather than taken from the registry
		' (bCodDaAnagrafe False) and bEsisteTabellaFondi is False. per_PubblicaAmministrazione is
		' written in every case.
		Dim oCmd As OleDb.OleDbCommand

		If bCodDaAnagrafe Then

		Else

			If Not bEsisteTabellaFondi Then
				oCmd = New OleDb.OleDbCommand("UPDATE Persone SET per_CodiceFE ='" & Replace(CodiceDestinatario, "'", "''") & "' WHERE per_ID = " & IDPersona, oConn.OleDbConnection)
				oCmd.ExecuteNonQuery()
				oCmd = Nothing
			End If

		End If

		' ***** Salvo lo stato di PubblicaAmministrazione su SuiteNotaro.
		oCmd = New OleDb.OleDbCommand("UPDATE Persone SET per_PubblicaAmministrazione =" & IIf(PubblicaAmministrazione = 0, 1, 0) & " WHERE per_ID = " & IDPersona, oConn.OleDbConnection)
		oCmd.ExecuteNonQuery()
		oCmd = Nothing

	End Function

	''' <summary>
	''' Salvataggio su database XML della parcella
	''' </summary>
	''' <param name="IDParcella"></param>
	''' <param name="sPathFile"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function SalvaXML(ByVal IDParcella As Long, ByVal sPathFile As String,
							  ByVal IDFatturaElettronica As Long, ByVal iStato As Integer, ByVal stProgressivo As String,
							  ByVal codiceSDI As Long, ByVal IDStato As Integer) As Boolean
		' Performs three writes in order. First par_StatoFatturaElettronica is updated outside any
		' transaction. Then the FattureElettroniche row keyed by IDFatturaElettronica is written
		' in one transaction. Finally a FattureElettronicheStati row keyed by IDStato is written
		' in a second transaction, which runs only if the first one committed.
		Dim oCmd As OleDb.OleDbCommand
		Dim oWriter As WKSystem.WKData.WKInsUpdate
		Dim ID, idFatt As Integer
		Dim bRet As Boolean

		WriteLog(Application.ProductName, "->SalvaXML oCommand :UPDATE paParcelle SET par_StatoFatturaElettronica = " & iStato & " WHERE par_ID =" & IDParcella)
		oCmd = New OleDb.OleDbCommand("UPDATE paParcelle SET par_StatoFatturaElettronica = " & iStato & " WHERE par_ID =" & IDParcella, oConn.OleDbConnection)
		oCmd.ExecuteNonQuery()
		oCmd = Nothing

		' Inserisco l'XML della parcella.
		oConn.BeginDataReaderTransaction()

		oWriter = New WKSystem.WKData.WKInsUpdate(oConn)

		oWriter.Table = "FattureElettroniche"
		oWriter.AddKey("fae_ID", CInt(IDFatturaElettronica))
		idFatt = IDParcella
		oWriter.SetField("fae_IDParcella", idFatt)
		' The file itself is stored as Base64 text only in protest mode or for state 4, the value
		' SendInvoice passes after a successful send. SaveFileFromTable reverses this encoding.
		If m_Protesti Or iStato = 4 Then
			Dim aContenuto As Byte() = File.ReadAllBytes(sPathFile)
			Dim xmlTemp As String = Convert.ToBase64String(aContenuto)
			oWriter.SetField("fae_XMLZip", xmlTemp)
		End If
		' fae_CodiceSDI is always stored as 0. A positive SDI code is appended to the file name
		' after '$$$' instead, for example 'IT01_00001.xml$$$123456', and the check methods read
		' it back from there when the column is 0.
		oWriter.SetField("fae_CodiceSDI", 0)
		oWriter.SetField("fae_NomeFile", Path.GetFileName(sPathFile) & IIf(codiceSDI > 0, "$$$" & codiceSDI.ToString, ""))
		oWriter.SetField("fae_Progressivo", stProgressivo)

		idFatt = IDFatturaElettronica
		bRet = oWriter.InsUpdate(idFatt)
		WriteLog(Application.ProductName, "->SalvaXML bRet1 FattureElettroniche :" & bRet.ToString)
		If bRet Then
			oConn.CommitDataReaderTransaction()
		Else

			oConn.RollBackDataReaderTransaction()

		End If

		oConn.CloseDataReaderTransaction()
		oWriter = Nothing

		' Inserisco lo stato iniziale della parcella.
		If bRet Then
			oConn.BeginDataReaderTransaction()

			oWriter = New WKSystem.WKData.WKInsUpdate(oConn)

			oWriter.Table = "FattureElettronicheStati"
			oWriter.AddKey("fst_ID", IDStato)

			' Date and time are stored as 'dd/MM/yyyy' and 'HH:mm' text, the same formats
			' InsertStatoFattureElettroniche writes.
			oWriter.SetField("fst_Data", Date.Now.ToString("dd/MM/yyyy"))
			oWriter.SetField("fst_Ora", Date.Now.ToString("HH:mm"))
			oWriter.SetField("fst_Stato", iStato)
			' idFatt now holds IDFatturaElettronica, so the status row points at the invoice
			' record, not at the parcel.
			oWriter.SetField("fst_IDFatturaElettronica", idFatt)

			ID = IDStato
			bRet = oWriter.InsUpdate(ID)
			WriteLog(Application.ProductName, "->SalvaXML bRet2 FattureElettronicheStati :" & bRet.ToString)
			If bRet Then
				oConn.CommitDataReaderTransaction()
			Else
				oConn.RollBackDataReaderTransaction()
			End If

			oConn.CloseDataReaderTransaction()
		End If

		oWriter = Nothing

	End Function

	''' <summary>
	''' Aggiornamento email
	''' </summary>
	''' <param name="IDParcella"></param>
	''' <param name="email"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function AggiornaEmail(ByVal email As String, ByVal IDParcella As Integer) As Boolean
		' Writes par_EmailDestinatario for a parcel in its own transaction. It returns False for
		' an ID of 0 or less, for a failed write, and on any exception, which is logged.
		Dim oWriter As WKSystem.WKData.WKInsUpdate
		Dim ID As Integer
		Dim bRet As Boolean

		Try
			If IDParcella > 0 Then

				WriteLog(Application.ProductName, "->AggiornaEmail IDParcella :" & IDParcella)

				ID = IDParcella

				oConn.BeginDataReaderTransaction()

				oWriter = New WKSystem.WKData.WKInsUpdate(oConn)

				oWriter.Table = "paParcelle"
				oWriter.AddKey("par_ID", IDParcella)
				oWriter.SetField("par_EmailDestinatario", email)
				bRet = oWriter.InsUpdate(ID)
				WriteLog(Application.ProductName, "->AggiornaEmail bRet:" & bRet.ToString)
				If bRet Then
					oConn.CommitDataReaderTransaction()
				Else
					oConn.RollBackDataReaderTransaction()
				End If

				oConn.CloseDataReaderTransaction()
				oWriter = Nothing

			Else
				WriteLog(Application.ProductName, "->AggiornaEmail IDParcella non valido!")
			End If
		Catch ex As Exception
			WriteLog(Application.ProductName, "->AggiornaEmail Exception:" & ex.Message)
			bRet = False
		End Try

		Return bRet

	End Function

	''' <summary>
	''' Salva il progressivo ed il riferimento della parcella
	''' </summary>
	''' <param name="Progressivo"></param>
	''' <param name="IDParcella"></param>
	''' <param name="sPathFile"></param>
	''' <param name="IDRiferimento"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function SalvaProgressivoXML(ByVal Progressivo As String, ByVal IDParcella As Long, ByVal sPathFile As String, ByVal IDRiferimento As Long)
		' Appends one paParcelleElettroniche element carrying the parcel ID, the bare file name,
		' the progressive and the reference ID to FattureElettroniche.xml, then saves the file in
		' place. The file must already exist with a root element; CreaFileXML produces that shape.
		Dim docFE As XmlDocument
		Dim attrFE As XmlAttribute
		Dim nodoFE As XmlNode

		docFE = New XmlDocument
		' With no resolver set, external entities or DTDs referenced by the index file are not
		' fetched.
		docFE.XmlResolver = Nothing
		docFE.Load(PathCartellaRiferimentoParcelle & "\FattureElettroniche.xml")

		nodoFE = docFE.CreateNode(XmlNodeType.Element, "paParcelleElettroniche", "")
		attrFE = docFE.CreateAttribute("pal_IDParcella")
		attrFE.Value = IDParcella.ToString
		nodoFE.Attributes.Append(attrFE)
		attrFE = docFE.CreateAttribute("pal_NomeFile")
		attrFE.Value = Path.GetFileName(sPathFile)
		nodoFE.Attributes.Append(attrFE)
		attrFE = docFE.CreateAttribute("pal_Progressivo")
		attrFE.Value = Progressivo
		nodoFE.Attributes.Append(attrFE)
		docFE.DocumentElement.AppendChild(nodoFE)

		attrFE = docFE.CreateAttribute("pal_IDRiferimento")
		attrFE.Value = IDRiferimento
		nodoFE.Attributes.Append(attrFE)

		' Appending a node that is already a child moves it rather than copying it, so only one
		' element is added; the attribute set between the two calls belongs to that same element.
		docFE.DocumentElement.AppendChild(nodoFE)

		docFE.Save(PathCartellaRiferimentoParcelle & "\FattureElettroniche.xml")

		attrFE = Nothing
		nodoFE = Nothing
		docFE = Nothing
	End Function

	' #################
	' ####  FUNZIONI DI UTILITA'
	' ###############

	''' <summary>
	''' Verifica se l'XML presente sul database è in versione EN
	''' </summary>
	''' <param name="ID"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function GetVersioneFE(ByVal ID As Long) As String
		' Returns "1" when par_Flag has '1' at position 6, as set by SalvaVersione, and ""
		' otherwise. The SQL substring function is 1-based, like the VB position used there.
		Dim oRs As WKDR
		Dim stVersione As String
		Dim stSQL As String

		stVersione = ""

		stSQL = "SELECT par_Flag FROM paparcelle Where par_ID = " & ID & " AND substring(par_Flag, 6, 1)= '1'"

		oRs = oConn.OpenDR(stSQL)
		If Not oRs Is Nothing Then
			If Not oRs.eof() Then
				stVersione = "1"
			End If
		End If
		Return stVersione

	End Function

	''' <summary>
	''' Reads the PrimaNota row and, through the LEFT JOIN ordered by dfx_ID DESC, its most recent
	''' DatiFatturaXML row. It then builds '&lt;accounting data&gt;\Parcelle
	''' XML\AutoFattureElettroniche\&lt;subfolder&gt;' and creates that folder if needed. The ByRef
	''' outputs return the last saved file name and progressive to the caller.
	''' </summary>
	Private Function GetPathFile(ByVal ID As Long,
								 ByRef stoutProgFatt As String, ByRef stOutProgressivo As String, ByRef stNomeFile As String) As String

		Dim oRs As WKDR
		Dim stSQL As String
		Dim stCartella As String
		Dim sPathFile As String
		Dim sDatabase, stAnno, stSerie, stPreFattura As String
		Dim stNumFat As String = String.Empty
		sDatabase = ""
		stSerie = ""
		stPreFattura = ""
		stAnno = ""
		sPathFile = ""

		' Salvataggio dei parametri  delle parcelle elettroniche

		stSQL = "SELECT *  FROM PrimaNota LEFT JOIN DatiFatturaXML ON PrimaNota.pri_ID = DatiFatturaXML.dfx_IDPrimaNota " _
			  & " WHERE PrimaNota.pri_ID = " & ID & " ORDER BY dfx_ID DESC"

		oRs = oConn.OpenDR(stSQL)

		If Not oRs Is Nothing Then
			If Not oRs.eof() Then
				' The subfolder is built from year, document type, register and number. For
				' example, year 2023, type 'F', register 'V', number 15 and letter 'B' give
				' '2023_F_V15B' and sProgFatt '15B2023'; an alphanumeric number 'A12' gives
				' '2023_F_V_A12'. Types other than 'F' become 'N', and registers other than 'V'
				' become 'A'.
				stAnno = Year(oRs.Field("pri_DataRegistrazione"))

				stNomeFile = oRs.Field("dfx_NomeFileXML")
				stOutProgressivo = oRs.Field("dfx_Progressivo")

				If oRs.Field("pri_NumDocumento") > 0 Then
					stoutProgFatt = oRs.Field("pri_NumDocumento") & oRs.Field("pri_LettDocumento") & stAnno
					stCartella = stAnno & "_" & IIf(oRs.Field("pri_TipoDocumento") = "F", "F", "N") & "_" _
								 & IIf(oRs.Field("pri_TipoRegistro") = "V", "V", "A") _
								 & oRs.Field("pri_NumDocumento") & oRs.Field("pri_LettDocumento")

				ElseIf oRs.Field("pri_NumDocAlfaNum") <> "" Then
					stoutProgFatt = oRs.Field("pri_NumDocAlfaNum") & stAnno
					stCartella = stAnno & "_" & IIf(oRs.Field("pri_TipoDocumento") = "F", "F", "N") & "_" _
								 & IIf(oRs.Field("pri_TipoRegistro") = "V", "V_", "A_") & oRs.Field("pri_NumDocAlfaNum")

				End If
				' Capped at 10 characters; for example, '12345AB2023' becomes '12345AB202'.
				If Len(stoutProgFatt) > 10 Then
					stoutProgFatt = Mid(stoutProgFatt, 1, 10)
				End If
			End If
		End If
		oRs.Close() : oRs.Dispose()
		oRs = Nothing

		WriteLog(Application.ProductName, "GetPathFile : stoutProgFatt = " & stoutProgFatt)
		WriteLog(Application.ProductName, "GetPathFile : stoutCartella = " & stCartella)

		sDatabase = stDatabase
		sPathFile = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Contab98", "PathDati")

		' For Access, the folder sits next to the .mdb and is found by cutting '\Dati Contabili
		' Euro.mdb' out of the database path. Other providers use PathDati\<database name>. With
		' no matching entry the subfolder part is empty and the base folder is returned.
		If ISAccess Then
			sPathFile = Replace(sDatabase, "\Dati Contabili Euro.mdb", "") & "\Parcelle XML\AutoFattureElettroniche\" & stCartella
		Else
			sPathFile = sPathFile & "\" & sDatabase & "\Parcelle XML\AutoFattureElettroniche\" & stCartella
		End If

		' Creation errors are swallowed; CreaFattura creates the parent folder again before
		' writing.
		If Not IO.Directory.Exists(sPathFile) Then
			Try
				IO.Directory.CreateDirectory(sPathFile)
			Catch ex As Exception

			End Try
		End If

		WriteLog(Application.ProductName, "GetPathFile : stPathFile = " & sPathFile)

		Return sPathFile
	End Function

	''' <summary>
	''' Writes a new index file holding the XML declaration, a comment and an empty 'parcelle' root,
	''' the root element that GetMAXProgressivoInvio's XPath expects.
	''' </summary>
	Private Sub CreaFileXML(ByVal FileXML As String)

		Dim oXmlDocument As New XmlDocument
		Dim oXmlDeclaration As XmlDeclaration
		Dim oXmlComment As XmlComment
		Dim oNode As XmlNode
		Dim oXmlProcessingInstruction As XmlProcessingInstruction

		oXmlComment = oXmlDocument.CreateComment("**  FATTURE ELETTRONICHE  **")
		oXmlProcessingInstruction = oXmlDocument.CreateProcessingInstruction("utf-8", "1.0")
		oXmlDeclaration = oXmlDocument.CreateXmlDeclaration("1.0", "utf-8", "no")
		oXmlDocument.AppendChild(oXmlDeclaration)
		oXmlDocument.AppendChild(oXmlComment)

		oNode = oXmlDocument.CreateNode(XmlNodeType.Element, "parcelle", Nothing)
		oXmlDocument.AppendChild(oNode)

		oXmlDocument.Save(FileXML)
		oXmlDocument = Nothing

	End Sub

#End Region

	''' <summary>
	''' Copies transmitter, progressive, recipient code, PEC and contacts from the form into the
	''' header. Each level (header, DatiTrasmissione, IdTrasmittente) is created only when missing,
	''' so a loaded invoice is overwritten field by field rather than replaced wholesale.
	''' </summary>
	Private Sub CaricaParametriTrasmissioneEN(ByVal ff As frmFatturaElettronica, ByVal oParcellaXML As WKEInvoice.WKEInvoiceManager)

		If oParcellaXML.FatturaEN.FatturaElettronicaHeader Is Nothing Then
			oParcellaXML.FatturaEN.FatturaElettronicaHeader = New WKEInvoiceEN.FatturaElettronicaHeaderType
		End If
		If oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione Is Nothing Then
			oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione = New WKEInvoiceEN.DatiTrasmissioneType
		End If
		If oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.IdTrasmittente Is Nothing Then
			oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.IdTrasmittente = New WKEInvoiceEN.IdFiscaleType
		End If
		oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.IdTrasmittente.IdPaese = ff.cbCodPaese.Text
		oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.IdTrasmittente.IdCodice = ff.MaskedTxtPIVATrasmittente.Text
		oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ProgressivoInvio = ff.txProgressivoInvio.Text
		' The transmission format is set to FPR12 whatever a loaded file contained.
		oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.FormatoTrasmissione = WKEInvoiceEN.FormatoTrasmissioneType.FPR12
		oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.CodiceDestinatario = ff.txCodiceDestinatario.Text
		If ff.MaskedTxtPEC.Text <> "" Then
			oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.PECDestinatario = ff.MaskedTxtPEC.Text
		End If

		' ContattiTrasmittente is cleared and recreated only when an e-mail or phone is present,
		' so an empty contacts block is never written.
		oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ContattiTrasmittente = Nothing
		If ff.MaskedTxtEmail.Text <> "" Or ff.txTelefono.Text <> "" Then
			oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ContattiTrasmittente = New WKEInvoiceEN.ContattiTrasmittenteType
		End If

		If ff.MaskedTxtEmail.Text <> "" Then
			oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ContattiTrasmittente.Email = ff.MaskedTxtEmail.Text
		End If
		If ff.txTelefono.Text <> "" Then
			oParcellaXML.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ContattiTrasmittente.Telefono = ff.txTelefono.Text
		End If

		TitoloCedente = ff.txNominativoCedente.Text

	End Sub

	''' <summary>
	''' Returns the highest dfx_Progressivo among file names starting with NomeFile, with quotes
	''' doubled for the LIKE pattern. If the reader yields no row the function returns Nothing,
	''' which GetProssimoIdentificativo treats like "" and answers "00001".
	''' </summary>
	Private Function GetMAXProgressivoInvioDaDB(ByVal NomeFile As String) As String
		Dim oRs As WKDR
		Dim stSql As String

		stSql = "SELECT MAX(dfx_Progressivo) as MaxProgressivo  FROM DatiFatturaXML WHERE dfx_NomeFileXML Like '" & Replace(NomeFile, "'", "''") & "%'"

		oRs = oConn.OpenDR(stSql)

		If Not oRs Is Nothing Then
			If Not oRs.eof() Then
				GetMAXProgressivoInvioDaDB = oRs.Field("MaxProgressivo")
			End If
		End If
		oRs.Close() : oRs.Dispose()
		oRs = Nothing
	End Function

	''' <summary>
	''' Ricerca del Progressivo Invio nel file FatturaElettroniche.xml
	''' </summary>
	''' <param name="IDRif">ID Riferimento della parcella</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function GetMAXProgressivoInvio(ByVal IDRif As Long) As String
		' Selects the index entries with the given pal_IDRiferimento, sorts them by
		' pal_Progressivo descending as text, and returns the first entry's progressive, or ""
		' when none match. The text order matches increment order only for progressives of equal
		' width.
		Dim ItemNode As XmlNode
		Dim xDoc As XmlDocument
		Dim xNode As XmlNode
		Dim xItem As XPathItem
		Dim xdocXPath As XPathDocument
		Dim xnav As XPathNavigator
		Dim xIt As XPathNodeIterator
		Dim xpathexo As XPathExpression
		Dim xsortexp As XPathExpression
		Dim stMaxProgressivo As String

		xdocXPath = New XPathDocument(PathCartellaRiferimentoParcelle & "\FattureElettroniche.xml")  ' Document a cui facciamo riferimento
		xnav = xdocXPath.CreateNavigator
		xpathexo = xnav.Compile(String.Format("/parcelle/paParcelleElettroniche[@pal_IDRiferimento = '{0}']", IDRif))

		xsortexp = xnav.Compile("@pal_Progressivo") ' Criterio di Ordinamento del Navigator
		xpathexo.AddSort(xsortexp, XmlSortOrder.Descending,
						 XmlCaseOrder.None, "", XmlDataType.Text)

		xIt = xnav.Select(xpathexo) ' Seleziona i risultati

		If xIt.Count > 0 Then
			If xIt.MoveNext() Then
				xDoc = New XmlDocument
				xItem = xIt.Current

				' The current node is copied into a scratch element through OuterXml so that its
				' attributes can be read through the XmlNode API.
				xNode = xDoc.CreateNode(XmlNodeType.Element, "nodo", "")

				xDoc = Nothing
				xNode.InnerXml = xIt.Current.OuterXml
				xNode.Normalize()
				If xNode.HasChildNodes Then
					ItemNode = xNode.ChildNodes(0)
					stMaxProgressivo = ItemNode.Attributes("pal_Progressivo").Value
				End If

			End If
		End If

		If stMaxProgressivo <> "" Then
			Return stMaxProgressivo
		Else
			Return ""
		End If

	End Function

	''' <summary>
	''' Fills the /EN invoice object for PrimaNota entry IDParcella. It sets the optional fiscal
	''' representative and issuer, the document data from PrimaNota, and the cedente and cessionario
	''' from the form. It then adds one detail line per PrimaNotaAliquote row, one summary per VAT
	''' code, the causale, related documents, DDT and attachments.
	''' </summary>
	Private Sub CaricaParcellaDBEN(ByVal IDParcella As Long, ByVal oParcXML As WKEInvoice.WKEInvoiceManager, ByVal ff As frmFatturaElettronica,
								   ByRef IDRif As Long, ByRef IDFatturaElettronica As Long, ByRef IDStato As Long)

		Dim dettagli As WKEInvoiceEN.DettaglioLineeType()
		Dim Riepiloghi As WKEInvoiceEN.DatiRiepilogoType()
		Dim ListaAltriDatiGestionali() As WKEInvoiceEN.AltriDatiGestionaliType
		Dim Allegati() As WKEInvoiceEN.AllegatiType
		Dim fattureBodies() As WKEInvoiceEN.FatturaElettronicaBodyType

		Dim i As Integer
		Dim id, idLinea As Long
		Dim bPrimavolta As Boolean
		Dim primoRecord As Boolean
		Dim bSplit_Iva As Boolean
		Dim Voci As New List(Of CVociFE)
		Dim VociRiepilogo As List(Of CVociFE)
		Dim numVoci As Integer
		Dim nCaratteriCausale As Integer
		Dim nCausali As Double

		Dim oAllegato As WKEInvoiceEN.AllegatiType
		Dim fattureBody As WKEInvoiceEN.FatturaElettronicaBodyType

		Dim Dettaglio As WKEInvoiceEN.DettaglioLineeType
		Dim Riepilogo As WKEInvoiceEN.DatiRiepilogoType
		Dim CondPagamento As List(Of CCondizionePagamento)
		Dim altriDatiGestionali As WKEInvoiceEN.AltriDatiGestionaliType
		Dim oRs As WKDR
		Dim stSql As String
		Dim X As CVociFE
		Dim Voce_bis As CVociFE

		Dim d As Date
		Dim NominativoCessionario_bis, Cognome_bis, CF_bis As String
		Dim strCausale As String
		Dim i1 As Integer

		'****** CARICAMENTO PARCELLA

		If ff.MaskedTxtPIVARapprFiscCess.Text <> "" Then
			If ff.txtNomeRapprFiscCess.Text <> "" And ff.txtCognomeRapprFiscCess.Text <> "" _
					Or ff.txtDenomRapprFiscCess.Text <> "" Then
				If oParcXML.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente Is Nothing Then
					oParcXML.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente = New WKEInvoiceEN.CessionarioCommittenteType()
					oParcXML.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale = New WKEInvoiceEN.RappresentanteFiscaleCessionarioType
				End If
				With oParcXML.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale
					If .IdFiscaleIVA Is Nothing Then
						.IdFiscaleIVA = New WKEInvoiceEN.IdFiscaleType
					End If
					.IdFiscaleIVA.IdPaese = ff.cbCodPaeseRapprFiscCessionario.Text
					.IdFiscaleIVA.IdCodice = ff.MaskedTxtPIVARapprFiscCess.Text
					If ff.cbPersonaRapprFiscCessionario.Text = "Fisica" Then
						' Items and ItemsElementName are parallel arrays: element i of one names
						' the XML choice used for element i of the other.
						.ItemsElementName = {WKEInvoiceEN.ItemsChoiceType1.Nome, WKEInvoiceEN.ItemsChoiceType1.Cognome}
						.Items = {ff.txtNomeRapprFiscCess.Text, ff.txtCognomeRapprFiscCess.Text}
					Else
						.ItemsElementName = {WKEInvoiceEN.ItemsChoiceType1.Denominazione}
						.Items = {ff.txtDenomRapprFiscCess.Text}
					End If
				End With
			End If
		End If

		If ff.chkSoggettoEmittente.Checked Then
			If ff.cbSoggettoEmittente.SelectedIndex > -1 Then
				oParcXML.FatturaEN.FatturaElettronicaHeader.SoggettoEmittenteSpecified = True
				' Index 0 maps to CC, and any other selected index maps to TZ.
				oParcXML.FatturaEN.FatturaElettronicaHeader.SoggettoEmittente = IIf(ff.cbSoggettoEmittente.SelectedIndex = 0, WKEInvoiceEN.SoggettoEmittenteType.CC, WKEInvoiceEN.SoggettoEmittenteType.TZ)
			End If
		End If

		primoRecord = True
		fattureBody = Nothing

		' Dati Generali del documento
		stSql = "SELECT *  FROM PrimaNota WHERE pri_ID = " & IDParcella
		oRs = oConn.OpenDR(stSql)
		bPrimavolta = True
		If Not oRs Is Nothing Then

			Do While Not oRs.eof()

				oParcXML.FatturaEN.versione = WKEInvoiceEN.FormatoTrasmissioneType.FPR12
				' CreaBody(1) makes a single body, which becomes fattureBody for every section
				' below.
				oParcXML.FatturaEN.CreaBody(1)
				fattureBodies = oParcXML.FatturaEN.FatturaElettronicaBody
				fattureBody = fattureBodies(0)

				If fattureBody.DatiGenerali.DatiGeneraliDocumento Is Nothing Then
					fattureBody.DatiGenerali.DatiGeneraliDocumento = New WKEInvoiceEN.DatiGeneraliDocumentoType
				End If

				With fattureBody.DatiGenerali.DatiGeneraliDocumento
					' Tipo Documento
					If ff.CodTipoParcella = 0 Then
						.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD01
					ElseIf ff.CodTipoParcella = 1 Then
						.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD16
					ElseIf ff.CodTipoParcella = 2 Then
						.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD17
					ElseIf ff.CodTipoParcella = 3 Then
						.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD18
					ElseIf ff.CodTipoParcella = 4 Then
						.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD19
					ElseIf ff.CodTipoParcella = 5 Then
						.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD28
					End If

					' Divisa
					.Divisa = "EUR"

					d = oRs.Field("pri_DataRegistrazione")
					.Data = d.ToString("yyyy-MM-dd")

					' ImportoTotaleDocumento is explicitly excluded from the XML.
					.ImportoTotaleDocumentoSpecified = False

					bSplit_Iva = oRs.Field("pri_IvaSplit")

					' Numero Documento
					If oRs.Field("pri_NumDocumento") > 0 Then
						.Numero = IIf(Year(.Data) > 2012 And primoRecord, oRs.Field("pri_NumDocumento") _
									  & IIf(oRs.Field("pri_LettDocumento") <> "", "/" & oRs.Field("pri_LettDocumento"), "") _
									  & "/" & Year(.Data), oRs.Field("pri_NumDocumento") _
									  & IIf(oRs.Field("pri_LettDocumento") <> "", "/" & oRs.Field("pri_LettDocumento"), ""))
					Else
						.Numero = IIf(Year(.Data) > 2012 And primoRecord, oRs.Field("pri_NumDocAlfaNum") & "/" _
									  & Year(.Data), oRs.Field("pri_NumDocAlfaNum"))
					End If
				End With
			Loop
			oRs.Close() : oRs.Dispose()
		End If
		oRs = Nothing

		' ########################
		' ### HEADER DEL DOCUMENTO
		' ########################

		If oParcXML.FatturaEN.FatturaElettronicaHeader Is Nothing Then
			oParcXML.FatturaEN.FatturaElettronicaHeader = New WKEInvoiceEN.FatturaElettronicaHeaderType
		End If
		If oParcXML.FatturaEN.FatturaElettronicaHeader.CedentePrestatore Is Nothing Then
			oParcXML.FatturaEN.FatturaElettronicaHeader.CedentePrestatore = New WKEInvoiceEN.CedentePrestatoreType
		End If

		' Creates any missing part of the cedente tree before the next With block assigns into it.
		With oParcXML.FatturaEN.FatturaElettronicaHeader.CedentePrestatore
			If .DatiAnagrafici Is Nothing Then
				.DatiAnagrafici = New WKEInvoiceEN.DatiAnagraficiCedenteType
			End If
			If .DatiAnagrafici.Anagrafica Is Nothing Then
				.DatiAnagrafici.Anagrafica = New WKEInvoiceEN.AnagraficaType
			End If
			If .Sede Is Nothing Then
				.Sede = New WKEInvoiceEN.IndirizzoType
			End If
			If .DatiAnagrafici.IdFiscaleIVA Is Nothing Then
				.DatiAnagrafici.IdFiscaleIVA = New WKEInvoiceEN.IdFiscaleType
			End If

		End With

		With oParcXML.FatturaEN.FatturaElettronicaHeader.CedentePrestatore
			' Nominativo Cedente
			If ff.txNomeCedente.Text <> "" Then
				.DatiAnagrafici.Anagrafica.ItemsElementName = {WKEInvoiceEN.ItemsChoiceType.Nome, WKEInvoiceEN.ItemsChoiceType.Cognome}
				.DatiAnagrafici.Anagrafica.Items = {ff.txNomeCedente.Text, ff.txNominativoCedente.Text}
			Else
				.DatiAnagrafici.Anagrafica.ItemsElementName = {WKEInvoiceEN.ItemsChoiceType.Denominazione}
				.DatiAnagrafici.Anagrafica.Items = {ff.txNominativoCedente.Text}

			End If
			' Indirizzo
			.Sede.Indirizzo = ff.txIndCedente.Text
			' CAP
			.Sede.CAP = ff.txCapCedente.Text
			' Comune
			.Sede.Comune = ff.txComuneCedente.Text
			' Stato
			.Sede.Nazione = ff.cbStatoCedente.Text

			' Codice Fiscale
			If ff.txCodFiscaleCedente.Text <> "" Then
				.DatiAnagrafici.CodiceFiscale = ff.txCodFiscaleCedente.Text
			End If
			' Partita IVA Cedente
			.DatiAnagrafici.IdFiscaleIVA.IdCodice = ff.txPICedente.Text
			.DatiAnagrafici.IdFiscaleIVA.IdPaese = ff.txSiglaPICedente.Text

			If ff.txProvCedente.Text <> "" Then
				.Sede.Provincia = ff.txProvCedente.Text
			End If
			.DatiAnagrafici.SetDescrizioneRegime(ff.txRegimeFiscale.Text)
		End With

		' Dati anagrafica committente
		If oParcXML.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente Is Nothing Then
			oParcXML.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente = New WKEInvoiceEN.CessionarioCommittenteType
		End If
		With oParcXML.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente
			If .DatiAnagrafici Is Nothing Then
				.DatiAnagrafici = New WKEInvoiceEN.DatiAnagraficiCessionarioType
			End If
			If .DatiAnagrafici.Anagrafica Is Nothing Then
				.DatiAnagrafici.Anagrafica = New WKEInvoiceEN.AnagraficaType
			End If

			' Nome e cognome per la persona fisica
			If ff.lbNome.Text <> "" Then
				If Len(ff.lbNominativoCessionario.Text) > 60 Then
					Cognome_bis = Mid(ff.lbNominativoCessionario.Text, 1, 60)
				Else
					Cognome_bis = ff.lbNominativoCessionario.Text
				End If

				If Len(ff.lbNome.Text) > 60 Then
					NominativoCessionario_bis = Mid(ff.lbNome.Text, 1, 60)
				Else
					NominativoCessionario_bis = ff.lbNome.Text
				End If
				.DatiAnagrafici.Anagrafica.ItemsElementName = {WKEInvoiceEN.ItemsChoiceType.Nome, WKEInvoiceEN.ItemsChoiceType.Cognome}
				.DatiAnagrafici.Anagrafica.Items = {NominativoCessionario_bis, Cognome_bis}
			Else
				If Len(ff.lbNominativoCessionario.Text) > 80 Then
					NominativoCessionario_bis = Mid(ff.lbNominativoCessionario.Text, 1, 80)
				Else
					NominativoCessionario_bis = ff.lbNominativoCessionario.Text
				End If
				.DatiAnagrafici.Anagrafica.ItemsElementName = {WKEInvoiceEN.ItemsChoiceType.Denominazione}
				.DatiAnagrafici.Anagrafica.Items = {NominativoCessionario_bis}
			End If

			If .Sede Is Nothing Then
				.Sede = New WKEInvoiceEN.IndirizzoType
			End If

			.Sede.Indirizzo = ff.lbIndirizzoCessionario.Text
			.Sede.Comune = ff.lbComuneCessionario.Text
			' The country of the cessionario address, and of its VAT ID below, is fixed to IT.
			.Sede.Nazione = "IT"
			.Sede.CAP = ff.lbCapCessionario.Text

			If ff.lbProvCessionario.Text <> "" Then
				.Sede.Provincia = ff.lbProvCessionario.Text
			End If

			If ff.lbCFCessionario.Text <> "" Then
				.DatiAnagrafici.CodiceFiscale = Trim(ff.lbCFCessionario.Text)
				CF_bis = ff.lbCFCessionario.Text
			End If
			If ff.lbPIvaCessionario.Text <> "" Then
				If .DatiAnagrafici.IdFiscaleIVA Is Nothing Then
					.DatiAnagrafici.IdFiscaleIVA = New WKEInvoiceEN.IdFiscaleType
				End If

				.DatiAnagrafici.IdFiscaleIVA.IdPaese = "IT"
				.DatiAnagrafici.IdFiscaleIVA.IdCodice = ff.lbPIvaCessionario.Text
			End If

		End With

		'***************************************
		'*** SALVATAGGIO DELLE VOCI DI PARCELLA
		Voci = New List(Of CVociFE)
		VociRiepilogo = New List(Of CVociFE)
		' Creates one CVociFE per VAT row of the entry, joined to TabIva for the nature code and
		' to PrimaNota for the description, so every detail line carries the entry's description.
		stSql = " SELECT * FROM PrimaNotaAliquote inner join TabIva on iva_Codice=pra_CodiceAliquota INNER JOIN PrimaNota ON pri_ID = pra_IDPrimaNota " _
			  & "Where pra_IDPrimaNota=" & IDParcella
		oRs = oConn.OpenDR(stSql)

		If Not oRs Is Nothing Then
			Do While Not oRs.eof()
				X = New CVociFE
				X.IDVoceDettaglio = oRs.Field("pra_ID")
				X.ImportoImponibile = oRs.Field("pra_Imponibile")

				X.DescrizioneDettaglio = oRs.Field("pri_Descrizione")
				X.AliquotaIva = oRs.Field("pra_Aliquota")
				X.Natura = oRs.Field("iva_CodNaturaFE")
				X.Imposta = oRs.Field("pra_Imposta")

				X.CodiceAliquota = oRs.Field("pra_CodiceAliquota")

				Voci.Add(X)
				X = Nothing
			Loop
			oRs.Close() : oRs.Dispose()
		End If
		oRs = Nothing

		' ***** SEZIONE DEDICATA AL RIEPILOGO PER ALIQUOTA ****
		For Each X In ff.ListaVociDaElaborare
			If isVoceEsisteInRiepilogo(X, VociRiepilogo, Voce_bis) Then
				' Per l'aliquota IVA della singola voce, eseguo la sommatoria degli importi
				Voce_bis.ImportoImponibile = Voce_bis.ImportoImponibile + X.ImportoImponibile
				Voce_bis.Imposta = Voce_bis.Imposta + X.Imposta

			End If
		Next

		'************ CARICAMENTO DETTAGLIO ***********

		numVoci = Voci.Count

		' Creazione dei dettagli in base al numero di voci.
		If numVoci > 0 Then
			' The detail array is sized to the number of database rows; id runs from 0 to n-1 as
			' the array index, and idLinea from 1 to n as NumeroLinea.
			fattureBody.DatiBeniServizi.CreaDettaglio(numVoci)
			dettagli = fattureBody.DatiBeniServizi.GetDettaglioLinee()
		End If

		bPrimavolta = True

		For Each X In Voci

			If bPrimavolta Then

				id = 0
				idLinea = 1
				bPrimavolta = False
			Else
				id = id + 1
				idLinea = idLinea + 1
			End If

			'*** GESTIONE RIGHE DI DETTAGLIO ****
			Dettaglio = dettagli(id)
			Dettaglio.NumeroLinea = idLinea

			' The form item with the same IDVoceDettaglio supplies periods, administrative
			' reference, nature and management data, while prices, rate and description come from
			' the database row. A row with no matching form item gets only its line number.
			For Each Voce_bis In ff.ListaVociDaElaborare
				If Voce_bis.IDVoceDettaglio = X.IDVoceDettaglio Then
					' Bando/Appalto/Convenzione/Capitolato/Arbitrato
					If Voce_bis.DataInizioPeriodo <> "" Then
						Dettaglio.DataInizioPeriodoSpecified = True
						d = Voce_bis.DataInizioPeriodo
						Dettaglio.DataInizioPeriodo = d.ToString("yyyy-MM-dd")
					End If

					If Voce_bis.DataFinePeriodo <> "" Then
						Dettaglio.DataFinePeriodoSpecified = True
						d = Voce_bis.DataFinePeriodo
						Dettaglio.DataFinePeriodo = d.ToString("yyyy-MM-dd")
					End If

					If Voce_bis.RiferimentoAmministrativo <> "" Then
						Dettaglio.RiferimentoAmministrazione = Voce_bis.RiferimentoAmministrativo
					End If

					Dettaglio.SetAliquotaIVA(X.AliquotaIva)
					' Unit price and total price are both the taxable amount, so each line counts
					' as one unit.
					Dettaglio.SetPrezzoUnitario(X.ImportoImponibile)
					Dettaglio.SetPrezzoTotale(X.ImportoImponibile)
					Dettaglio.Descrizione = X.DescrizioneDettaglio

					If Voce_bis.Natura <> "" Then
						Dettaglio.SetDescrizioneNatura(Voce_bis.Natura)
						Dettaglio.NaturaSpecified = True
					End If

					'Gestione e memorizzazione all'interno dei DTO scambiati tra gestionali della sezione AltriDatiGestionali
					If Not Voce_bis.ListaAltriDatiGestionali Is Nothing AndAlso Voce_bis.ListaAltriDatiGestionali.Count > 0 Then
						Dettaglio.CreaAltriDatiGestionali(Voce_bis.ListaAltriDatiGestionali.Count)
						ListaAltriDatiGestionali = Dettaglio.GetAltriDatiGestionali()

						For i = 0 To Voce_bis.ListaAltriDatiGestionali.Count - 1
							altriDatiGestionali = ListaAltriDatiGestionali(i)
							altriDatiGestionali.TipoDato = Voce_bis.ListaAltriDatiGestionali(i).TipoDato
							If Voce_bis.ListaAltriDatiGestionali(i).RiferimentoTesto <> "" Then
								altriDatiGestionali.RiferimentoTesto = Voce_bis.ListaAltriDatiGestionali(i).RiferimentoTesto
							End If
							If Voce_bis.ListaAltriDatiGestionali(i).RiferimentoNumero > 0 Then
								altriDatiGestionali.RiferimentoNumeroSpecified = True
								altriDatiGestionali.SetRiferimentoNumero(Voce_bis.ListaAltriDatiGestionali(i).RiferimentoNumero)
							End If
							If Voce_bis.ListaAltriDatiGestionali(i).RiferimentoData <> "" Then
								altriDatiGestionali.RiferimentoDataSpecified = True
								d = Voce_bis.ListaAltriDatiGestionali(i).RiferimentoData
								altriDatiGestionali.RiferimentoData = d.ToString("yyyy-MM-dd")
							End If
						Next
					End If

				End If
			Next
			Dettaglio = Nothing

			'Gestione e memorizzazione all'interno dei DTO scambiati tra gestionali della sezione AltriDatiGestionali
			If Not X.ListaAltriDatiGestionali Is Nothing AndAlso X.ListaAltriDatiGestionali.Count > 0 Then
				Dettaglio.CreaAltriDatiGestionali(X.ListaAltriDatiGestionali.Count)
				ListaAltriDatiGestionali = Dettaglio.GetAltriDatiGestionali()

				For i = 0 To X.ListaAltriDatiGestionali.Count - 1
					altriDatiGestionali = ListaAltriDatiGestionali(i)
					altriDatiGestionali.TipoDato = X.ListaAltriDatiGestionali(i).TipoDato
					altriDatiGestionali.RiferimentoTesto = X.ListaAltriDatiGestionali(i).RiferimentoTesto
					If X.ListaAltriDatiGestionali(i).RiferimentoNumero > 0 Then
						altriDatiGestionali.RiferimentoNumeroSpecified = True
						altriDatiGestionali.SetRiferimentoNumero(X.ListaAltriDatiGestionali(i).RiferimentoNumero)
					End If
					If X.ListaAltriDatiGestionali(i).RiferimentoData > 0 Then
						altriDatiGestionali.RiferimentoDataSpecified = True
						d = X.ListaAltriDatiGestionali(i).RiferimentoData
						altriDatiGestionali.RiferimentoData = d.ToString("yyyy-MM-dd")
					End If
				Next
			End If
		Next

		' ************* GESTIONE DEL RIEPILOGO PER LE VOCI  *****************

		numVoci = VociRiepilogo.Count

		' Creazione dei riepiloghi in base al numero di voci
		If numVoci > 0 Then
			fattureBody.DatiBeniServizi.CreaRiepilogo(numVoci)
			Riepiloghi = fattureBody.DatiBeniServizi.GetDatiRiepilogo()
		End If

		bPrimavolta = True

		' Rates above zero carry the rate and the tax. Zero or negative rates write 0 for both,
		' and the nature code and normative reference are written whenever a nature is set.
		For Each X In VociRiepilogo

			If bPrimavolta Then

				id = 0

			Else
				id = id + 1
			End If
			bPrimavolta = False
			Riepilogo = Riepiloghi(id)
			If X.Natura <> "" Then
				Riepilogo.NaturaSpecified = True
				Riepilogo.SetDescrizioneNatura(X.Natura)
				Riepilogo.RiferimentoNormativo = X.RiferimentoNormativo
			End If
			If X.AliquotaIva > 0 Then
				Riepilogo.SetAliquotaIVA(X.AliquotaIva)
				Riepilogo.SetImposta(X.Imposta)

			Else
				Riepilogo.SetAliquotaIVA(0)
				Riepilogo.SetImposta(0)
			End If

			Riepilogo.SetImponibileImporto(X.ImportoImponibile)
			Riepilogo = Nothing
		Next

		'*************************************
		' ***** CAUSALE DELLA FATTURA
		If ff.txCausaleDocumento.Text <> "" Then

			If Not fattureBody.DatiGenerali.DatiGeneraliDocumento Is Nothing Then
				' Una causale ogni 200 caratteri
				nCaratteriCausale = ff.txCausaleDocumento.Text.Length
				If nCaratteriCausale <= 200 Then
					nCausali = 1
				Else
					nCausali = nCaratteriCausale / 200
				End If
				If nCausali > CInt(nCausali) Then
					nCausali = nCausali + 1
				ElseIf nCausali < CInt(nCausali) Then
					nCausali = CInt(nCausali)
				End If

				fattureBody.DatiGenerali.DatiGeneraliDocumento.CreaCausali(nCausali)

				strCausale = ff.txCausaleDocumento.Text
				For i1 = 1 To nCausali
					fattureBody.DatiGenerali.DatiGeneraliDocumento.Causale(i1 - 1) = Mid(strCausale, 1, 200)
					strCausale = Mid(strCausale, 201)
				Next

			End If
		End If

		' ***** DATI DOCUMENTI COLLEGATI E DDT *****
		CaricaDatiDocumentoEN(ff, fattureBody)
		CaricaDatiDDTEN(ff, fattureBody)

		' *** CONDIZIONI DI PAGAMENTO ***
		CondPagamento = New List(Of CCondizionePagamento)

		' Only rows with a file path in column 3 are filled, although the array is sized to all
		' rows. Columns 0 to 2 give name, format and description. The file is zipped, and '.zip'
		' is appended to the name when missing.
		If ff.lvAllegati.Items.Count > 0 Then
			fattureBody.CreaAllegati(ff.lvAllegati.Items.Count)
			Allegati = fattureBody.GetAllegati()

			For i1 = 0 To ff.lvAllegati.Items.Count - 1
				If ff.lvAllegati.Items.Item(i1).SubItems(3).Text <> "" Then
					oAllegato = Allegati(i1)
					oAllegato.NomeAttachment = ff.lvAllegati.Items.Item(i1).SubItems(0).Text
					oAllegato.FormatoAttachment = ff.lvAllegati.Items.Item(i1).SubItems(1).Text
					oAllegato.AlgoritmoCompressione = "ZIP"
					oAllegato.DescrizioneAttachment = ff.lvAllegati.Items.Item(i1).SubItems(2).Text
					oAllegato.Attachment = CreaAttachment(ff.lvAllegati.Items.Item(i1).SubItems(3).Text)
					If Not oAllegato.NomeAttachment.ToLower.EndsWith(".zip") Then
						oAllegato.NomeAttachment = oAllegato.NomeAttachment & ".zip"
					End If
				End If
			Next
		End If
		fattureBody = Nothing

	End Sub

	''' <summary>
	''' Looks up oVoce1's VAT code in Lista. If found, it returns True with the matching entry in
	''' oVoce2 (the last one, if several match). If not found, it appends a copy of oVoce1's code,
	''' rate, nature, reference and amounts and returns False, leaving oVoce2 unchanged; the caller
	''' then skips its sum, because the copy already holds the first amounts.
	''' </summary>
	Private Function isVoceEsisteInRiepilogo(ByVal oVoce1 As CVociFE, ByVal Lista As List(Of CVociFE), ByRef oVoce2 As CVociFE) As Boolean

		Dim esiste As Boolean

		esiste = False

		For Each X As CVociFE In Lista
			If X.CodiceAliquota = oVoce1.CodiceAliquota Then
				oVoce2 = X
				esiste = True
			End If

		Next

		If esiste = False Then
			Lista.Add(New CVociFE With {.CodiceAliquota = oVoce1.CodiceAliquota, .AliquotaIva = oVoce1.AliquotaIva, .Natura = oVoce1.Natura, .RiferimentoNormativo = oVoce1.RiferimentoNormativo, .ImportoImponibile = oVoce1.ImportoImponibile, .Imposta = oVoce1.Imposta})
		End If

		Return esiste

	End Function

	''' <summary>
	''' Writes the bytes as a zip to a fixed temp file, extracts it into the temp folder, and
	''' returns the path the named file should have there. The zip is deleted only after a
	''' successful extraction, and Nothing is returned when extraction fails. CreaAttachment uses
	''' the same temp file name.
	''' </summary>
	Private Function GetFileToByte(ByVal Allegato As Byte(), ByVal NomeFile As String) As String
		Dim NewFile As String
		Dim OldFile As String
		Dim TempDir As String
		Dim oZip As WKZipper

		' Configuro nomi e percorsi di archiviazione.

		OldFile = Path.GetTempPath
		TempDir = Path.GetTempPath

		oZip = New WKZipper

		' Salvo il campo nel file .ZIP
		OldFile = OldFile & "tempAllegatoFattElettronica.zip"
		File.WriteAllBytes(OldFile, Allegato)
		' Configuro nome file destinazione.
		If oZip.UnZip(OldFile, TempDir) Then

			NewFile = TempDir & NomeFile

			If File.Exists(OldFile) Then
				File.Delete(OldFile)
			End If

		End If
		oZip = Nothing

		Return NewFile

	End Function

	''' <summary>
	''' Zips the file at PathFile into the fixed temp zip, reads back its bytes and deletes the zip;
	''' it returns Nothing when zipping fails.
	''' </summary>
	Private Function CreaAttachment(ByVal PathFile As String) As Byte()
		Dim Allegato As Byte()
		Dim TempDir As String
		Dim oZip As WKZipper

		TempDir = Path.GetTempPath
		oZip = New WKZipper
		If oZip.Zip(TempDir & "tempAllegatoFattElettronica.zip", PathFile) Then
			Allegato = File.ReadAllBytes(TempDir & "tempAllegatoFattElettronica.zip")
			If File.Exists(TempDir & "tempAllegatoFattElettronica.zip") Then
				File.Delete(TempDir & "tempAllegatoFattElettronica.zip")
			End If
		End If

		oZip = Nothing

		Return Allegato

	End Function

	''' <summary>
	''' Increments a base-36 code over 0-9 and A-Z. The input is upper-cased and padded with leading
	''' '0' to at least five characters. The last character advances, and a roll-over to '0' carries
	''' to the left. For example, '0000Z' gives '00010', '12' gives '00013', and 'a9' gives '000AA'.
	''' Both "" and Nothing give '00001'.
	''' </summary>
	Private Function GetProssimoIdentificativo(ByVal ultimoIdentificativoParcella As String) As String
		If ultimoIdentificativoParcella <> "" Then
			Dim LunghezzaMinima As Integer = 5
			Dim characters As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"

			ultimoIdentificativoParcella = ultimoIdentificativoParcella.ToUpper()
			While (ultimoIdentificativoParcella.Length < LunghezzaMinima)
				ultimoIdentificativoParcella = characters(0) & ultimoIdentificativoParcella
			End While
			Dim Iden() As Char = ultimoIdentificativoParcella.ToCharArray()

			Dim i As Integer = Iden.Length - 1
			Dim tornoIndietro As Boolean = False
			' When every position rolls over, the index wraps back to the last character and
			' carries again, so 'ZZZZZ' gives '00001'. A character outside the alphabet has index
			' -1 and becomes '0' with a carry; for example, '0000-' gives '00010'.
			While (Not tornoIndietro)
				Dim carat As Integer = characters.IndexOf(Iden(i))
				Dim nextCarat As Integer = (carat + 1) Mod characters.Length
				Iden(i) = characters(nextCarat)

				tornoIndietro = Iden(i) <> characters.First()
				i -= 1
				If (i < 0) Then
					i = Iden.Length - 1
				End If
			End While
			Return New String(Iden)

		Else
			Return "00001"
		End If
	End Function

	''' <summary>
	''' Scrittura del file FatturaElettroniche.xml in determinate condizioni
	''' </summary>
	''' <remarks></remarks>
	Public Sub AggiornaFileXMLFatturaElettronica()
		' Backfills pal_IDRiferimento in the index file. Every entry without that attribute but
		' with pal_IDParcella gets the parcel's par_IDRiferimento, and the file is saved only if
		' at least one entry changed.
		Dim bConnect As Boolean = True
		Dim bAggiorna As Boolean = False
		Dim sPathUtility As String
		Dim xDoc As XmlDocument
		Dim xAttributeRif As XmlAttribute
		Dim xAttributeParc As XmlAttribute
		Dim xRoot As XmlElement
		Dim oRs As WKDR

		' This local connection shadows the field; it is disposed at the end and never touches the
		' shared one.
		Dim oConn As New WKConnection(eWKProduct.SuiteNotaro)

		If m_Protesti Then
			oConn = New WKConnection(eWKProduct.Protesti)

			Dim sChiaveRegistryPrivata As String
			Dim sChiaveRegistryPubblica As String
			sChiaveRegistryPrivata = "HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Protesti\SQL"
			sChiaveRegistryPubblica = "HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\PelsaFen\Protesti\SQL"

			' apro la connessione con il database dei protesti
			If oConn.State = ConnectionState.Closed Then

				Dim sServer As String = String.Empty
				Dim sDataSource As String = String.Empty
				Dim pwd As String = String.Empty
				Dim WSID As String = String.Empty

				' The protest SQL settings come from the Wow6432Node key when it has a SERVER
				' value, and otherwise from the plain key; GetConnectionProtesti repeats the same
				' lookup.
				If ExistKeyValue(sChiaveRegistryPubblica, "SERVER") Then
					sServer = GetKeyValue(sChiaveRegistryPubblica, "SERVER")
					sDataSource = GetKeyValue(sChiaveRegistryPubblica, "DATABASE")
					WSID = GetKeyValue(sChiaveRegistryPubblica, "WSID")
					pwd = GetKeyValue(sChiaveRegistryPubblica, "PWD")
				Else
					sServer = GetKeyValue(sChiaveRegistryPrivata, "SERVER")
					sDataSource = GetKeyValue(sChiaveRegistryPrivata, "DATABASE")
					WSID = GetKeyValue(sChiaveRegistryPrivata, "WSID")
					pwd = GetKeyValue(sChiaveRegistryPrivata, "PWD")
				End If

				oConn.Server = sServer
				oConn.DataSource = sDataSource
				oConn.Account.UserName = WSID
				oConn.Account.Password = pwd

			End If

		End If

		Try

			WriteLog(Application.ProductName, "AggiornaFileXMLFatturaElettronica : Database = " & oConn.DataSource)
			WriteLog(Application.ProductName, "AggiornaFileXMLFatturaElettronica : Server = " & oConn.Server)
			WriteLog(Application.ProductName, "AggiornaFileXMLFatturaElettronica : User = " & oConn.Account.UserName)
			WriteLog(Application.ProductName, "AggiornaFileXMLFatturaElettronica : Pwd = ********")
			WriteLog(Application.ProductName, "AggiornaFileXMLFatturaElettronica : ConnectionString = " & Replace(oConn.ConnectionString, oConn.Account.Password, "********"))
			oConn.Connect()

		Catch ex As Exception
			bConnect = False
			' The inner exception message is preferred when present, since it usually carries the
			' provider's error.
			WriteLog(Application.ProductName, "AggiornaFileXMLFatturaElettronica - Errore di accesso al database : " & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message))
		End Try
		WriteLog(Application.ProductName, "AggiornaFileXMLFatturaElettronica : bConnect = " & bConnect.ToString)
		If bConnect Then

			If m_Protesti Then
				sPathUtility = GetKeyValue(gRegProtesti, "PathMain")
			Else
				sPathUtility = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98", "PathMain")
			End If
			sPathUtility = sPathUtility + "\Parcelle XML"
			If Not Directory.Exists(sPathUtility) Then
				Try
					Directory.CreateDirectory(sPathUtility)
				Catch ex As Exception
					WriteLog(Application.ProductName, "AggiornaFileXMLFatturaElettronica : Database = " & oConn.DataSource)
				End Try

			End If

			If File.Exists(sPathUtility + "\FattureElettroniche.xml") Then
				xDoc = New XmlDocument
				xDoc.XmlResolver = Nothing
				xDoc.Load(sPathUtility + "\FattureElettroniche.xml")
				xRoot = xDoc.DocumentElement
				If Not xRoot Is Nothing Then
					For Each Lc As XmlNode In xRoot.ChildNodes

						xAttributeRif = Lc.Attributes("pal_IDRiferimento")

						If xAttributeRif Is Nothing Then
							xAttributeParc = Lc.Attributes("pal_IDParcella")
							If Not xAttributeParc Is Nothing Then
								xAttributeRif = xDoc.CreateAttribute("pal_IDRiferimento")

								' Val turns a non-numeric attribute into 0, so such an entry
								' queries par_ID 0 and gets the attribute only if that parcel
								' exists.
								oRs = oConn.OpenDR("SElect par_IDRiferimento FROM paParcelle WHERE par_ID = " & CLng(Val(xAttributeParc.Value)))
								If Not oRs Is Nothing Then
									If Not oRs.eof Then
										xAttributeRif.Value = oRs.Field("par_IDRiferimento").ToString
										Lc.Attributes.Append(xAttributeRif)
										bAggiorna = True
									End If
								End If
								oRs.Close() : oRs.Dispose()
								oRs = Nothing
							End If
						End If
						xAttributeParc = Nothing
						xAttributeRif = Nothing

					Next
					If bAggiorna Then xDoc.Save(Path.Combine(sPathUtility, "FattureElettroniche.xml"))
				End If

			End If
			oConn.Close()
		End If

		WriteLog(Application.ProductName, "AggiornaFileXMLFatturaElettronica : FINE")

		oConn.Dispose() : oConn = Nothing

	End Sub

	''' <summary>
	''' Visualizza fattura elettronica
	''' </summary>
	''' <param name="pParameters"></param>
	Public Sub ShowElectronicInvoice(pParameters As String)
		' Expects 'invoice path|stylesheet path', with quotes removed; any other count of parts
		' shows a message. A '$$$code' suffix on the invoice path is dropped. For example,
		' 'a.xml$$$123|b.xsl' renders 'a.xml' into 'a.xml.html' beside it and opens that file with
		' the default program.
		Dim aParameters As Array = Split(pParameters.Replace(Chr(34), String.Empty).Trim(), "|")
		If aParameters.Length = 2 Then
			Dim sFatturaElettronica As String = aParameters(0)
			Dim sTemplate As String = aParameters(1)
			Dim ix As Long
			If sFatturaElettronica <> "" Then
				ix = InStr(sFatturaElettronica, "$$$", CompareMethod.Text)
				If ix > 0 Then
					sFatturaElettronica = Mid(sFatturaElettronica, 1, ix - 1)
				End If
			End If

			If File.Exists(sFatturaElettronica) Then
				If File.Exists(sTemplate) Then

					Dim oSettings As New XmlReaderSettings()
					' DTDs are ignored and no resolver is set, so nothing external is fetched
					' while the invoice is read.
					oSettings.DtdProcessing = DtdProcessing.Ignore
					oSettings.XmlResolver = Nothing
					Dim xmlDoc As System.Xml.XPath.XPathDocument
					Using oReader As XmlReader = XmlReader.Create(sFatturaElettronica, oSettings)
						xmlDoc = New System.Xml.XPath.XPathDocument(oReader)
					End Using

					Dim xsltDoc As System.Xml.Xsl.XslTransform = New System.Xml.Xsl.XslTransform()

					Dim NomeFile As String = sFatturaElettronica.Trim & ".html"

					' The HTML is written in UTF-16. The writer is disposed in Finally, so the
					' file is complete before it is read back.
					Dim writer As System.Xml.XmlTextWriter = New System.Xml.XmlTextWriter(NomeFile, System.Text.Encoding.Unicode)

					Try

						xsltDoc.Load(sTemplate)

						xsltDoc.Transform(xmlDoc, Nothing, writer)

					Finally

						If (writer IsNot Nothing) Then
							writer.Dispose()
						End If

					End Try

					'Apri il file nel browser
					If File.Exists(NomeFile) Then
						' A self-closing '<title />' produced by the transform is rewritten as an
						' empty open/close pair. The check ignores case but Replace does not, and
						' the file is then written again in the system default encoding.
						Dim strHtml As String = File.ReadAllText(NomeFile, Encoding.Default)

						Dim strOriginalTitle As String = "<title />"
						Dim strFixedTitle As String = "<title></title>"
						If strHtml.ToLower.Contains(strOriginalTitle) Then
							strHtml = strHtml.Replace(strOriginalTitle, strFixedTitle)
							File.WriteAllText(NomeFile, strHtml, Encoding.Default)
						End If
						Dim oProcess As Process

						oProcess = Process.Start(NomeFile)

					End If
				Else
					MessageBox.Show("Il foglio di stile da utilizzare per la visualizzazione, non è stato trovato: " & Environment.NewLine & sTemplate, "Visualizzazione Fattura Elettronica")
				End If
			Else
				MessageBox.Show("La fattura da visualizzare, non è stata trovata: " & Environment.NewLine & sFatturaElettronica, "Visualizzazione Fattura Elettronica")
			End If

		Else
			MessageBox.Show("Numero parametri non corretti per la visualizzazione della Fattura.", "Visualizzazione Fattura Elettronica")
		End If

	End Sub

	''' <summary>
	''' Service credentials come from one of three places. In protest mode they come from the notary
	''' row when IDRiferimento &gt; 0, and otherwise from the Opzioni table. Outside protest mode
	''' they come from ntrConfigurazioni for that reference. Both outputs start empty and stay empty
	''' when nothing is found.
	''' </summary>
	Private Sub GetConfCredenzialiCliente(ByVal IDRiferimento As Long, ByRef CodiceCliente As String, ByRef pPassword As String)
		Dim oRs As WKDR

		CodiceCliente = String.Empty
		pPassword = String.Empty

		If m_Protesti Then
			If IDRiferimento > 0 Then
				oRs = oConn.OpenDR("SELECT not_CPARC_INVIO_UTENTE, not_CPARC_INVIO_PWD FROM Notai WHERE not_ID  =  " & IDRiferimento)
				If Not oRs Is Nothing Then
					Do While Not oRs.eof
						CodiceCliente = oRs.Field("not_CPARC_INVIO_UTENTE")
						pPassword = oRs.Field("not_CPARC_INVIO_PWD")
					Loop
					oRs.Close() : oRs.Dispose()
				End If
				oRs = Nothing
			Else
				'Recupero da opzioni
				oRs = oConn.OpenDR("SELECT opz_Codice, opz_Valore FROM Opzioni WHERE opz_Codice IN ( 'CPARC_INVIO_UTENTE', 'CPARC_INVIO_PWD')")
				If Not oRs Is Nothing Then
					Do While Not oRs.eof
						If oRs.Field("opz_Codice") = "CPARC_INVIO_UTENTE" Then
							CodiceCliente = oRs.Field("opz_Valore")
						Else
							pPassword = oRs.Field("opz_Valore")
						End If
					Loop
					oRs.Close() : oRs.Dispose()
				End If
				oRs = Nothing
			End If

		Else
			oRs = oConn.OpenDR("SELECT cfg_Valore, cfg_codConfig FROM ntrConfigurazioni WHERE cfg_codConfig IN ('CPARC_INVIO_UTENTE','CPARC_INVIO_PWD') AND cfg_IDRiferimento =" & IDRiferimento)
			If Not oRs Is Nothing Then
				Do While Not oRs.eof
					' Rows are told apart by their code; any row that is not the user code is
					' taken as the password.
					If oRs.Field("cfg_codConfig") = "CPARC_INVIO_UTENTE" Then
						CodiceCliente = oRs.Field("cfg_valore")
					Else
						pPassword = oRs.Field("cfg_valore")
					End If
				Loop
				oRs.Close() : oRs.Dispose()
			End If
			oRs = Nothing
		End If

		' Only whether each value was found is logged, never the values themselves.
		Dim sTrovato As String = IIf(Not String.IsNullOrEmpty(CodiceCliente), "*** trovato ***", "*** non trovato ***")
		WriteLog(Application.ProductName, "GetConfCredenzialiCliente : sTrovatoCliente = " & sTrovato)

		sTrovato = IIf(Not String.IsNullOrEmpty(pPassword), "*** trovato ***", "*** non trovato ***")
		WriteLog(Application.ProductName, "GetConfCredenzialiCliente : sTrovatoPWD = " & sTrovato)

	End Sub

	''' <summary>
	''' Each '|' item is an 'ID*email' pair passed to SendInvoice with 0 as the numeric ID; empty
	''' items, such as after a trailing '|', are skipped.
	''' </summary>
	Public Sub SendInvoicesEmail(pParameters As String)

		Dim listaIDParcelle As New List(Of String)
		Dim nICount As Integer = 0
		Dim valore As String

		If pParameters = "" Then
			MessageBox.Show("Numero parametri non corretti per l'invio della Fattura.", "Fatturazione Elettronica")
			Exit Sub
		End If

		For Each valore In pParameters.Split("|")
			listaIDParcelle.Add(valore)
			nICount = nICount + 1
		Next

		For Each valore In listaIDParcelle
			If valore <> "" Then
				SendInvoice(0, valore)
			End If
		Next

	End Sub

	''' <summary>
	''' Each '|' item must be an integer parcel ID. All items are parsed before any invoice is sent,
	''' so Convert.ToInt32 raising on a bad or empty item stops the whole batch.
	''' </summary>
	Public Sub SendInvoices(pParameters As String)

		Dim listaIDParcelle As New List(Of Integer)
		Dim nICount As Integer = 0
		Dim valore As String
		Dim iIDParcella As Integer

		If pParameters = "" Then
			MessageBox.Show("Numero parametri non corretti per l'invio della Fattura.", "Fatturazione Elettronica")
			Exit Sub
		End If

		For Each valore In pParameters.Split("|")
			listaIDParcelle.Add(Convert.ToInt32(valore))
			nICount = nICount + 1
		Next

		For Each iIDParcella In listaIDParcelle
			SendInvoice(iIDParcella, "")
		Next

	End Sub

	''' <summary>
	''' Invia la fattura elettronica al portale di Namirial.
	''' Input:
	'''  - Codice Cliente (opzione "CPARC_INVIO_UTENTE")
	'''  - Password (opzione "CPARC_INVIO_PWD");
	'''  - ByteCod della fattura ZIPPATA (file xml zippato configurato per Namirial);
	'''  - XmlGiaFirmato (flag per la fattura firmata o meno [true/false]);
	'''  - MailInvioFattura (elenco email che riceveranno notifica);
	'''  Output:
	'''  - idSDI;
	''' </summary>
	''' <param name="pIDParcella"></param>
	''' <remarks></remarks>
	Public Sub SendInvoice(ByVal pIDParcella As Integer, EmailIDParcella As String)
		' Dati per la richiesta
		Dim sCodiceCliente, sPassWordCliente, stSql As String
		' Sends one stored invoice file. It resolves the parcel from pIDParcella or the 'ID*email'
		' string, reads its record and recipient, and gets the credentials. It then locates the
		' file through GetPathFile, preferring a signed .p7m beside it, zips it and calls the
		' service. When an SDI code comes back, it records it with SalvaXML as state 4.
		Dim sNomeFile, sNomeFileCompleto, sNomeFileP7MCompleto As String
		Dim sNomeFileParcella As String
		Dim sProgFatt, sProgressivo As String
		Dim sDataFattura, sLetteraFattura As String
		Dim sNrFattura As Integer
		Dim IDRifInvio As Long
		Dim IDParcella As Integer
		Dim IDRiferimento As Integer
		Dim idStatoFattura As Long
		Dim bFileGiaFirmato As Boolean
		Dim bContinua As Boolean
		Dim sUrl As String
		Dim bind As BasicHttpBinding
		Dim idSDI As Long = 0
		Dim iRef As Integer
		Dim listaEMail As List(Of String)
		Dim oRs As WKDR
		Dim Pec As String = String.Empty
		Dim email As String = String.Empty
		Dim CodiceDestinatario As String = String.Empty
		Dim sPathCartellaFatture As String = String.Empty
		Dim valore As String

		sNomeFile = String.Empty
		sNomeFileP7MCompleto = String.Empty
		sNomeFileParcella = String.Empty
		bFileGiaFirmato = False
		iRef = 0
		listaEMail = New List(Of String)
		bContinua = True

		If pIDParcella = 0 Then

			' '123*<mail>' gives parcel 123 and that e-mail; with more '*' pieces the last one
			' wins. This string is used only when pIDParcella is 0.
			For Each valore In EmailIDParcella.Split("*")
				If bContinua Then
					bContinua = False
					IDParcella = Convert.ToInt32(valore)
				Else
					email = valore
				End If
				iRef = iRef + 1
			Next

		End If

		WriteLog(Application.ProductName, "SendInvoice - Inizio.")

		' Protest mode reads from the protest database and takes the recipient from the linked
		' person's e-mail. The other mode requires the holder row (ppe_Intestatario = 1) and an
		' Anagrafe link.
		If m_Protesti Then

			stSql = "SELECT fae_id, fae_xmlzip, fae_nomefile, " _
				  & "       pa.par_id as IDParcella, " _
				  & "       pa.par_numero AS NrFattura, pa.par_lettera AS LetteraFatt, pa.par_data as DataFatt, " _
				  & "       pe.per_ID AS IDPersona, " _
				  & "       pe.per_email as email, " _
				  & "       pa.par_idriferimento as idriferimento " _
				  & "FROM fattureelettroniche AS fe " _
				  & "INNER JOIN paparcelle AS pa " _
				  & "      ON pa.par_id = fe.fae_idparcella " _
				  & "INNER JOIN paparcpers AS ppe " _
				  & "      ON ppe.ppe_idparcella = fe.fae_idparcella " _
				  & "LEFT JOIN persone as pe " _
				  & "      ON ppe.ppe_idpersona = pe.per_id " _
				  & "WHERE pa.par_id = " & IIf(pIDParcella = 0, IDParcella, pIDParcella)

			oConn = GetConnectionProtesti()
		Else
			stSql = "SELECT ana_Tipo AS Tipo, ana_IDPersona AS IDPersona," & vbTab & "pa.par_numero AS NrFattura, " _
				  & "pa.par_lettera AS LetteraFatt, pa.par_data as DataFatt, " _
				  & "per_email as email, fae_id, fae_nomefile, fae_xmlzip, " _
				  & "par_IDRiferimento as IDRiferimento " _
				  & "FROM Anagrafe " _
				  & "INNER JOIN paParcPers   " _
				  & "ON Anagrafe.ana_ID = paParcPers.ppe_IDAnagrafe " _
				  & "INNER JOIN persone ON ana_idpersona = per_id" & vbTab _
				  & "INNER JOIN paParcelle as pa ON par_ID = ppe_IDParcella " _
				  & "INNER JOIN fattureelettroniche      " _
				  & "ON par_id = fae_idparcella " _
				  & "WHERE ppe_Intestatario = 1 AND ppe_IDParcella = " & IIf(pIDParcella = 0, IDParcella, pIDParcella)

		End If

		If oConn.State = ConnectionState.Closed Then oConn.Connect()
		oRs = oConn.OpenDR(stSql)

		If Not oRs Is Nothing Then
			If Not oRs.eof() Then

				sNomeFile = oRs.Field("fae_NomeFile")
				If sNomeFile <> "" Then
					' For example, 'x.xml$$$98' becomes 'x.xml'.
					Dim ix As Long = InStr(sNomeFile, "$$$", CompareMethod.Text)
					If ix > 0 Then
						sNomeFile = Mid(sNomeFile, 1, ix - 1)
					End If
				End If
				IDRifInvio = CLng(oRs.Field("fae_id"))
				Pec = oRs.Field("email") ' Estrapolo dal PEC Professionale
				IDRiferimento = oRs.Field("IDRiferimento")
				sNrFattura = oRs.Field("NrFattura")
				sDataFattura = Convert.ToString(oRs.Field("DataFatt"))
				sLetteraFattura = Convert.ToString(oRs.Field("LetteraFatt"))

			End If
		End If
		oRs.Close() : oRs.Dispose()
		oRs = Nothing

		GetConfCredenzialiCliente(IDRiferimento, sCodiceCliente, sPassWordCliente)

		' The file actually sent is named by the latest DatiFatturaXML row through GetPathFile,
		' not by fae_NomeFile.
		sPathCartellaFatture = GetPathFile(IIf(pIDParcella = 0, IDParcella, pIDParcella), sProgFatt, sProgressivo, sNomeFileCompleto)

		WriteLog(Application.ProductName, "Sendinvoice : nInvioPDF = " & nInvioPDF)
		WriteLog(Application.ProductName, "Sendinvoice : sPathFile = " & sPathCartellaFatture)

		' In caso di file firmato cerco il .p7m
		sNomeFileP7MCompleto = sNomeFileCompleto
		' For example, 'IT01_00001.xml' becomes 'IT01_00001.xml.p7m'; a name already ending in
		' .p7m, in any case, is kept as it is.
		If Not sNomeFileP7MCompleto.ToLower.EndsWith(".p7m") Then
			sNomeFileP7MCompleto = sNomeFileP7MCompleto & ".p7m"
		End If

		sNomeFile = Path.Combine(sPathCartellaFatture, sNomeFileCompleto)   'in caso di xml
		sNomeFileP7MCompleto = Path.Combine(sPathCartellaFatture, sNomeFileP7MCompleto)   'in caso di p7m

		' A signed copy takes precedence over the plain XML when both exist.
		If File.Exists(sNomeFileP7MCompleto) Then
			sNomeFile = sNomeFileP7MCompleto
		End If

		WriteLog(Application.ProductName, "Sendinvoice : sFileName = " & sNomeFile)
		If Not File.Exists(sNomeFile) Then

			MessageBox.Show("Invio non effettuato: Fattura elettronica non trovata in archivio o in cartella.", "Fatturazione Elettronica")
			Exit Sub
		End If

		' EndsWith is case-sensitive here, unlike the ToLower check above.
		bFileGiaFirmato = sNomeFile.EndsWith(".p7m")

		Try

			' ###################################################
			' ####### CONFIGURAZIONI NAMIRIAL ###################

			Dim service As INamirialIntegrationService = New NamirialIntegrationService()
			Dim input As SendInvoiceInputArgs = New SendInvoiceInputArgs()
			input.Cliente = New Identity()

			' ######## DATI DA PRENDERE DALLE CONFIGURAZIONI
			input.Cliente.CodiceCliente = sCodiceCliente
			input.Cliente.PasswordServizi = sPassWordCliente
			' #######
			input.XmlCompressoFattura = GetFatturaZippata(sNomeFile)
			input.XmlFatturaGiaFirmato = bFileGiaFirmato

			' Protest mode notifies the person's e-mail from the query; the other mode notifies
			' only the address given in the 'ID*email' string.
			If m_Protesti Then
				If Pec <> "" Then
					listaEMail.Add(Pec)
					input.MailInvioFattura = listaEMail
				End If
			Else
				If email <> "" Then
					listaEMail.Add(email)
					input.MailInvioFattura = listaEMail
				End If
			End If

			' Transport (HTTPS) security, with message and reader quotas raised to Int32.MaxValue
			' so that large zipped invoices are accepted.
			bind = New BasicHttpBinding(BasicHttpSecurityMode.Transport)
			bind.UseDefaultWebProxy = True
			bind.MaxReceivedMessageSize = 2147483647
			bind.ReaderQuotas.MaxArrayLength = 2147483647
			bind.ReaderQuotas.MaxNameTableCharCount = 2147483647

			' ##### INSERIMENTO DEL PROXY PER IL WEB SERVICE

			' ######## PROXY AUTOMATICO

			Dim oProxy As System.Uri = Me.GetProxy("http://www.google.it")

			' IWebProxy.GetProxy returns the destination itself when no proxy applies. Only a
			' different URI, meaning a configured proxy, is set explicitly; otherwise the default
			' system proxy setting stays on.
			If Not oProxy Is Nothing AndAlso oProxy.AbsoluteUri.ToLower.Contains("google") = False Then
				bind.ProxyAddress = oProxy
				bind.UseDefaultWebProxy = False
			End If

			bind.Security.Transport.ProxyCredentialType = HttpProxyCredentialType.Windows

			Dim sFileTest As String

			If m_Protesti Then
				sFileTest = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Protesti", "PathMain") & "\Parcelle XML\Test.txt"
			Else
				sFileTest = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98", "PathMain") & "\Parcelle XML\Test.txt"
			End If

			' A Test.txt file in the Parcelle XML folder switches every call to the test endpoint.
			If File.Exists(sFileTest) Then
				WriteLog(Application.ProductName, "==> SendInvoice: Ambiente di test")
				sUrl = "https://testfe.solutiondocondemand.com/solutiondoc_hub.asmx"
			Else
				sUrl = "https://hubfe.solutiondocondemand.com/solutiondoc_hub.asmx"
			End If
			input.EndpointConfiguration.ConfigurationMode = ConfigurationMode.Custom
			input.EndpointConfiguration.Binding = bind
			input.EndpointConfiguration.EndpointAddress = New EndpointAddress(sUrl)

			Dim output As SendInvoiceOutputArgs = service.SendInvoice(input)
			Dim sErrore As String = String.Empty

			If output.ResponseStatus.Result = Result.Ok Then

				idSDI = output.IdSdi
				WriteLog(Application.ProductName, "Sendinvoice: idSdi di ritorno = " & idSDI.ToString)
				If idSDI > 0 Then
					WriteLog(Application.ProductName, "Sendinvoice: Pre SalvaXML.")
					' SalvaXML receives state 4 and an IDStato of 0, since idStatoFattura keeps
					' its default here, and stores the SDI code in the file name.
					SalvaXML(IIf(pIDParcella = 0, IDParcella, pIDParcella), sNomeFile, IDRifInvio, 4, sProgressivo, idSDI, CInt(idStatoFattura))
					WriteLog(Application.ProductName, "Sendinvoice: Post SalvaXML.")
				Else
					WriteLog(Application.ProductName, "Sendinvoice: idSdi = 0.")
				End If

			Else
				'Esito negativo
				sErrore = GetResultMessage(output.Log.Errors.ToString())
				If Not String.IsNullOrEmpty(sLetteraFattura) Then
					sLetteraFattura = "/" & sLetteraFattura
				End If
				Dim sParc As String = String.Format("Fattura {0}{1}, del {2} :", sNrFattura.ToString(), sLetteraFattura, sDataFattura.Replace("0.00.00", String.Empty))
				WriteLog(Application.ProductName, "Sendinvoice: Result KO :" & sParc & sErrore)

				'  messaggio di errore
				MessageBox.Show(sParc & sErrore, "Informazione", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification, False)

			End If

			listaEMail = Nothing
		Catch ex As Exception
			WriteLog(Application.ProductName, "SendInvoice Errore: " & ex.Message)
		Finally
			bind = Nothing
		End Try

		WriteLog(Application.ProductName, "SendInvoice - Fine.")

	End Sub

	''' <summary>
	''' Controllo parcella in stato 4 per verificare lo stato effettivo dell'elaborazione.
	''' </summary>
	''' <param name="pParameters"></param>
	''' <remarks></remarks>
	Public Sub CheckInvoicesElaborazione(pParameters As String)
		' Collects the SDI codes of parcels whose state and a status row are both 4, optionally
		' limited to the '|'-separated parcel IDs, then asks the service for each code's
		' processing outcome.
		Dim saIDParcelle As Array, sIDParcella As String, sListaIDParcelle As String
		Dim listaIDSDI As New List(Of Long)
		Dim oLocalRS As WKDR
		Dim stSQL As String
		Dim iIDParcella As Integer = 0
		Dim iCodSdi As Long
		Dim p1 As Long
		Dim idSdi As Long

		WriteLog(Application.ProductName, "=====> CheckInvoicesElaborazione: Inizio.")

		If pParameters = "" Then
			WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione Globale.")
		Else
			WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione Elenco ID.")

			saIDParcelle = pParameters.Split("|")

			For Each sIDParcella In saIDParcelle
				' CLng(Val()) keeps only numbers in the IN list. For example, '12|x|7' gives
				' ',12,0,7', which becomes ' AND par_ID IN (12,0,7)'.
				sListaIDParcelle = sListaIDParcelle & "," & CLng(Val(sIDParcella))
			Next
			WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione Where= " & sListaIDParcelle)
			If sListaIDParcelle <> "" Then
				WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione passo1 ")
				sListaIDParcelle = Mid(sListaIDParcelle, 2)
				WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione passo2 ")
				sListaIDParcelle = " AND par_ID IN (" & sListaIDParcelle & ")"
				WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione passo3 ")
			End If
		End If

		stSQL = "SELECT par_ID, fae_codicesdi,fst_idfatturaelettronica, fae_NomeFile" _
			  & " FROM paParcelle inner join FattureElettroniche" _
			  & " on par_ID = fae_IDParcella inner join fattureelettronichestati ON fae_id = fst_idfatturaelettronica " _
			  & " where par_StatoFatturaElettronica=4 and fst_stato = 4 " _
			  & sListaIDParcelle _
			  & " order by fst_Data desc, fst_Ora desc "

		WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione strsql = " & stSQL)

		If m_Protesti Then
			oConn = GetConnectionProtesti()
		End If

		If oConn.State = ConnectionState.Closed Then oConn.Connect()
		oLocalRS = oConn.OpenDR(stSQL)
		If Not oLocalRS Is Nothing Then
			WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione -> trovate fatture nello stato 4  ")
			Do While Not oLocalRS.eof()

				WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione fae_codicesdi = " & oLocalRS.Field("fae_codicesdi"))
				WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione fae_NomeFile = " & oLocalRS.Field("fae_NomeFile"))

				iCodSdi = Convert.ToInt64(oLocalRS.Field("fae_codicesdi"))
				WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione iCodSdi = " & iCodSdi)

				If iCodSdi = 0 Then
					p1 = InStr(oLocalRS.Field("fae_NomeFile"), "$$$")
					WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione pos = " & p1)
					If p1 > 0 Then
						WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione -> ICodiceSDiDaNomeFile = " & oLocalRS.Field("fae_NomeFile"))
						' InStr is 1-based and '$$$' is three characters long, so the code starts
						' at 0-based index p1 + 2. For example, in 'a.xml$$$987' p1 is 6, and
						' Substring(8) gives '987'.
						iCodSdi = Convert.ToInt64((oLocalRS.Field("fae_NomeFile")).ToString.Substring(p1 + 2))
					End If
				End If

				If iCodSdi > 0 Then
					' A code is added only when par_ID differs from the previous row's. Rows come
					' in date order, so this drops repeats only from consecutive rows of the same
					' parcel.
					If iIDParcella <> oLocalRS.Field("par_ID") Then
						WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione iIDParcella = " & oLocalRS.Field("par_ID"))
						WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione iCodSdi = " & iCodSdi)
						iIDParcella = oLocalRS.Field("par_ID")
						listaIDSDI.Add(iCodSdi)
					End If
				End If

			Loop
		End If
		oLocalRS.Close()
		WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione oRs.Close() ")
		oLocalRS.Dispose()
		WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione oRs.Dispose() ")
		oLocalRS = Nothing
		WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione oRs.Dispose() ")

		For Each idSdi In listaIDSDI
			WriteLog(Application.ProductName, "==> CheckInvoicesElaborazione idSdi = " & idSdi)
			CheckInvoiceElaborazione(idSdi)
		Next

		WriteLog(Application.ProductName, "=====> CheckInvoicesElaborazione: Fine.")

	End Sub

	''' <summary>
	''' Questa richiesta permette di conoscere l'esito della lavorazione della fattura questo sarà l'ultimo stato a cui arriverà la fattura
	''' </summary>
	''' <param name="pIDSdi"></param>
	''' <remarks></remarks>
	Public Sub CheckInvoiceElaborazione(pIDSdi As Long)
		' Asks the service for the processing outcome of one SDI code. It maps that outcome to a
		' parcel state number and records it through InsertStatoFattureElettroniche when the
		' number is 0 or more.
		Dim sStrSql As String
		Dim IDRifInvio As Integer
		Dim IDRiferimento As Integer
		Dim iStatoFattura As Integer
		Dim msgErrore As String = ""
		Dim MotivoScarto As String
		Dim DataAccettazione As String
		Dim sDataEsito As String
		Dim sCodiceCliente As String
		Dim sPassWordCliente As String
		Dim sUrl As String
		Dim statoParcella As StatoElaborazione
		Dim oRs As WKDR
		Dim sDataFattura As String
		Dim sLetteraFattura As String
		Dim sNrFattura As Integer
		Dim IDParcella As Integer
		Dim CommentoParc As String
		Dim bind As BasicHttpBinding

		IDRifInvio = 0
		IDRiferimento = 0
		iStatoFattura = -1

		WriteLog(Application.ProductName, "==> CheckInvoiceElaborazione INIZIO. Codice SDI: " & pIDSdi.ToString)

		' Matches either the SDI column or a file name ending in '$$$' plus the code, because
		' SalvaXML stores the code only in the name.
		sStrSql = "SELECT fae_id, par_IDRiferimento, par_numero AS NrFattura, par_lettera AS LetteraFatt, par_data as DataFatt, par_id" _
				& " FROM fattureelettroniche  " _
				& " INNER JOIN paParcelle ON par_ID = fae_IDParcella" _
				& " WHERE fae_codicesdi = " & pIDSdi _
				& " Or fae_NomeFile like '%$$$" & pIDSdi.ToString & "'"
		WriteLog(Application.ProductName, "==> CheckInvoiceElaborazione strSql: " & sStrSql.ToString)

		If m_Protesti Then
			' In protest mode the shared connection is closed and replaced with a fresh protest
			' connection before the lookup.
			If oConn IsNot Nothing AndAlso oConn.State <> ConnectionState.Closed Then oConn.Close()
			oConn = GetConnectionProtesti()
		End If
		If oConn.State = ConnectionState.Closed Then oConn.Connect()
		oRs = oConn.OpenDR(sStrSql)
		If Not oRs Is Nothing Then
			If Not oRs.eof() Then
				IDRifInvio = CInt(oRs.Field("fae_id"))
				IDRiferimento = CInt(oRs.Field("par_IDRiferimento"))
				sNrFattura = CInt(oRs.Field("NrFattura"))
				sDataFattura = Convert.ToString(oRs.Field("DataFatt"))
				sLetteraFattura = Convert.ToString(oRs.Field("LetteraFatt"))
				IDParcella = Convert.ToInt32(oRs.Field("par_id"))
			End If
		End If
		oRs.Close() : oRs.Dispose()
		oRs = Nothing

		If IDRifInvio > 0 Then

			WriteLog(Application.ProductName, "==> CheckInvoiceElaborazione. Preparazione richiesta portale.")

			GetConfCredenzialiCliente(IDRiferimento, sCodiceCliente, sPassWordCliente)
			Try

				' ###################################################
				' ####### CONFIGURAZIONI NAMIRIAL ###################

				Dim service As INamirialIntegrationService = New NamirialIntegrationService()
				Dim input As CheckInvoiceElaborationStatusInputArgs = New CheckInvoiceElaborationStatusInputArgs()
				input.Cliente = New Identity()

				' ######## DATI DA PRENDERE DALLE CONFIGURAZIONI
				input.Cliente.CodiceCliente = sCodiceCliente
				input.Cliente.PasswordServizi = sPassWordCliente
				' #######
				input.IdSdi = pIDSdi

				bind = New BasicHttpBinding(BasicHttpSecurityMode.Transport)
				bind.UseDefaultWebProxy = True
				bind.MaxReceivedMessageSize = 2147483647
				bind.ReaderQuotas.MaxArrayLength = 2147483647
				bind.ReaderQuotas.MaxNameTableCharCount = 2147483647

				' ######## PROXY AUTOMATICO

				Dim oProxy As System.Uri = Me.GetProxy("http://www.google.it")

				If Not oProxy Is Nothing AndAlso oProxy.AbsoluteUri.ToLower.Contains("google") = False Then
					bind.ProxyAddress = oProxy
					bind.UseDefaultWebProxy = False
				End If

				bind.Security.Transport.ProxyCredentialType = HttpProxyCredentialType.Windows
				Dim sFileTest As String
				If m_Protesti Then
					sFileTest = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Protesti", "PathMain") & "\Parcelle XML\Test.txt"
				Else
					sFileTest = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98", "PathMain") & "\Parcelle XML\Test.txt"
				End If
				If File.Exists(sFileTest) Then
					WriteLog(Application.ProductName, "==> CheckInvoiceElaborazione: Ambiente di test")
					sUrl = "https://testfe.solutiondocondemand.com/solutiondoc_hub.asmx"
				Else
					sUrl = "https://hubfe.solutiondocondemand.com/solutiondoc_hub.asmx"
				End If
				input.EndpointConfiguration.ConfigurationMode = ConfigurationMode.Custom
				input.EndpointConfiguration.Binding = bind
				input.EndpointConfiguration.EndpointAddress = New EndpointAddress(sUrl)

				Dim output As CheckInvoiceElaborationStatusOuputArgs = service.CheckInvoiceElaborationStatus(input)
				Dim sErrore As String = String.Empty
				DataAccettazione = String.Empty

				If output.ResponseStatus.Result = Result.Ok Then
					statoParcella = output.StatoElaborazione
					sErrore = String.Join(Environment.NewLine, output.Log.Messages.ToArray())
					sErrore = sErrore & Environment.NewLine & Environment.NewLine & statoParcella

					WriteLog(Application.ProductName, "==> CheckInvoiceElaborazione: Status:" & statoParcella.ToString())
					' Several outcomes share a number: five map to 6, four to 5, and four to 7.
					' Nessuno, and any outcome not listed, leave -1, which stores nothing.
					Select Case statoParcella
						Case StatoElaborazione.Nessuno
							iStatoFattura = -1
						Case StatoElaborazione.ElaborataPreliminareDaConvalidare
							iStatoFattura = 9
						Case StatoElaborazione.ElaborataConvalidazionePreliminareInCorso
							iStatoFattura = 10
						Case StatoElaborazione.ErroreNormalizzazione
							iStatoFattura = 6
						Case StatoElaborazione.MancataNormalizzazione
							iStatoFattura = 6
						Case StatoElaborazione.ElaboratoConvalidaConErrori
							iStatoFattura = 6
						Case StatoElaborazione.InvioDifferitoProblemaCertificato
							iStatoFattura = 6
						Case StatoElaborazione.FatturaNonValida
							iStatoFattura = 6
						Case StatoElaborazione.DuplicatoNelSistema
							iStatoFattura = 5
						Case StatoElaborazione.SdIRicevuto
							iStatoFattura = 5
						Case StatoElaborazione.SdIScartato
							iStatoFattura = 5
						Case StatoElaborazione.SdIMancataConsegnaPA
							iStatoFattura = 7
						Case StatoElaborazione.SdIConsegnatoPA
							iStatoFattura = 7
						Case StatoElaborazione.SdITrasmessoPA
							iStatoFattura = 7
						Case StatoElaborazione.SdIAccettata
							iStatoFattura = 7
						Case StatoElaborazione.SdIRifiutataPA
							iStatoFattura = 5
						Case StatoElaborazione.SdITerminePeriodoMancataConsegnaPA
							iStatoFattura = 11
						Case StatoElaborazione.SdIDecorrenzaTerminiPA
							iStatoFattura = 12
						Case StatoElaborazione.ErroreSistema
							iStatoFattura = 0
					End Select

					If iStatoFattura > -1 Then
						MotivoScarto = String.Empty
						If output IsNot Nothing Then
							If output.Messaggio IsNot Nothing Then
								MotivoScarto = output.Messaggio
							End If
							If output.Descrizione IsNot Nothing Then
								msgErrore = output.Codice & " - " & output.Descrizione
							End If
						End If
						' The outcome date is formatted as dd/MM/yyyy;
						' InsertStatoFattureElettroniche stores it only for states 5 and 12.
						sDataEsito = output.DataEsito.ToString("dd/MM/yyyy")
						If Not String.IsNullOrEmpty(sErrore.Trim()) Then
							sErrore = GetResultMessage(sErrore)
						Else
							sErrore = "Aggiornamento status effettuato correttamente."
						End If
						' Adds a status row only when it differs from the latest one for this
						' invoice, and then updates the parcel state.
						InsertStatoFattureElettroniche(IDRifInvio, iStatoFattura, statoParcella, msgErrore, IDParcella, sDataEsito)
					End If
				Else
					sErrore = GetResultMessage(output.Log.Errors.ToString())
					If Not String.IsNullOrEmpty(sLetteraFattura) Then
						sLetteraFattura = "/" & sLetteraFattura
					End If
					Dim sParc As String = String.Format("Fattura {0}{1}, del {2} :", sNrFattura.ToString(), sLetteraFattura, sDataFattura.Replace("0.00.00", String.Empty))

					'  messaggio di errore
					MessageBox.Show(sParc & sErrore, "Informazione", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification, False)

				End If

				If iStatoFattura > -1 Then

					If Not String.IsNullOrEmpty(sLetteraFattura) Then
						sLetteraFattura = "/" & sLetteraFattura
					End If
					CommentoParc = String.Format("Fattura {0}{1}, del {2} :", sNrFattura.ToString(), sLetteraFattura, sDataFattura.Replace("0.00.00", String.Empty))

				End If

			Catch ex As Exception
				WriteLog(Application.ProductName, "==> CheckInvoiceElaborazione. Richiesta portale error: " & ex.Message)
			Finally
				bind = Nothing
			End Try

		Else

			WriteLog(Application.ProductName, "==> CheckInvoiceElaborazione. Fattura non trovata per il codice SDI indicato.")

		End If

		WriteLog(Application.ProductName, "==> CheckInvoiceElaborazione FINE.")

	End Sub

	''' <summary>
	''' Controllo parcella in stato 4 per verificare se sono stati aggiornati gli stati.
	''' </summary>
	''' <param name="pParameters"></param>
	''' <remarks></remarks>
	Public Sub CheckInvoicesConservazione(pParameters As String)
		' With no parameter, it takes the SDI code (from the column or the '$$$' suffix) of every
		' invoice that has ever had a status-4 row. With a parameter, the '|' items are themselves
		' SDI codes and each must be an integer. Each code is then checked by
		' CheckInvoiceConservazione.
		Dim listaIDSdi As New List(Of Long)
		Dim i As Integer
		Dim oRs As WKDR
		Dim stSql As String
		Dim valore As String
		Dim IDSdi As Long
		Dim pos As Long
		Dim idSdiCorrente As Long

		If pParameters = "" Then
			i = 0

			stSql = "SELECT DISTINCT fst_idfatturaelettronica, fae_codicesdi, fae_NomeFile" _
				  & " FROM fattureelettronichestati" _
				  & " LEFT JOIN fattureelettroniche" _
				  & "        ON fae_id = fst_idfatturaelettronica" _
				  & " WHERE fst_stato = 4"

			If m_Protesti Then
				oConn = GetConnectionProtesti()
			End If
			If oConn.State = ConnectionState.Closed Then oConn.Connect()
			oRs = oConn.OpenDR(stSql)
			If Not oRs Is Nothing Then
				Do While Not oRs.eof

					IDSdi = Convert.ToInt64(oRs.Field("fae_codicesdi"))
					If IDSdi = 0 Then
						pos = InStr(oRs.Field("fae_NomeFile"), "$$$")

						If pos > 0 Then
							WriteLog(Application.ProductName, "==> CheckInvoicesConservazione -> ICodiceSDiDaNomeFile = " & oRs.Field("fae_NomeFile"))
							' Same offset as in CheckInvoicesElaborazione: the code starts three
							' characters after the 1-based position of '$$$'.
							IDSdi = Convert.ToInt64((oRs.Field("fae_NomeFile")).ToString.Substring(pos + 2))
						End If
					End If
					If IDSdi > 0 Then
						listaIDSdi.Add(IDSdi)
					End If
				Loop
			End If
			oRs.Close() : oRs.Dispose() : oRs = Nothing
		Else
			For Each valore In pParameters.Split("|")
				listaIDSdi.Add(Convert.ToInt64(valore))
			Next

		End If

		For Each idSdiCorrente In listaIDSdi
			CheckInvoiceConservazione(idSdiCorrente)
		Next

	End Sub

	''' <summary>
	''' La funzione permette di verificare (su richiesta) lo stato di conservazione della fattura
	''' demandato al sistema terzo. Da lanciare automaticamente come verifica di aggiornamento,
	''' questa richiesta dovrà essere inviata con frequenza molto bassa una volta la settimana in modo
	''' da evitare, che il sistema inondi i tracciati di richieste di status change.
	''' </summary>
	''' <param name="pIDSdi"></param>
	''' <remarks></remarks>
	Public Sub CheckInvoiceConservazione(pIDSdi As Long)
		' Looks up the invoice by SDI code in the same way as CheckInvoiceElaborazione, asks the
		' service for its conservation state, and passes that value as the status number to
		' InsertStatoFattureElettroniche.
		Dim stSQL As String
		Dim IDRifInvio As Integer
		Dim IDRiferimento As Integer
		Dim iStatusToUpdate As StatoConservazione? = Nothing
		Dim oRs As WKDR
		Dim stCodiceCliente As String
		Dim stPassWordCliente As String
		Dim sDataFattura As String
		Dim sLetteraFattura As String
		Dim sNrFattura As Integer
		Dim IDParcella As Integer
		Dim sUrl As String
		Dim sFileTest As String

		IDRifInvio = 0
		IDRiferimento = 0

		stSQL = "SELECT fae_id, par_IDRiferimento, par_numero AS NrFattura, par_lettera AS LetteraFatt, par_data as DataFatt, par_id" _
			  & " FROM fattureelettroniche  " _
			  & " INNER JOIN paParcelle ON par_ID = fae_IDParcella" _
			  & " WHERE fae_codicesdi = " & pIDSdi & " Or fae_NomeFile like '%$$$" & pIDSdi.ToString & "'"

		If m_Protesti Then
			oConn = GetConnectionProtesti()
		End If
		If oConn.State = ConnectionState.Closed Then oConn.Connect()
		oRs = oConn.OpenDR(stSQL)

		If Not oRs Is Nothing Then
			If Not oRs.eof() Then
				IDRifInvio = CInt(oRs.Field("fae_id"))
				IDRiferimento = CInt(oRs.Field("par_IDRiferimento"))
				sNrFattura = CInt(oRs.Field("NrFattura"))
				sDataFattura = Convert.ToString(oRs.Field("DataFatt"))
				sLetteraFattura = Convert.ToString(oRs.Field("LetteraFatt"))
				IDParcella = Convert.ToInt32(oRs.Field("par_id"))
			End If
		End If
		oRs.Close() : oRs.Dispose()
		oRs = Nothing

		If IDRifInvio > 0 Then
			' Recupero le credenziali
			GetConfCredenzialiCliente(IDRiferimento, stCodiceCliente, stPassWordCliente)

			Dim bind As BasicHttpBinding
			Try
				Dim input As CheckConservationStatusInputArgs
				Dim sErrore As String
				Dim outputArgs As CheckConservationStatusOuputArgs
				Dim sParc As String

				' ###################################################
				' ####### CONFIGURAZIONI NAMIRIAL ###################
				Dim service As INamirialIntegrationService = New NamirialIntegrationService()
				input = New CheckConservationStatusInputArgs
				input.Cliente = New Identity()
				' ######## DATI DA PRENDERE DALLE CONFIGURAZIONI
				input.Cliente.CodiceCliente = stCodiceCliente
				input.Cliente.PasswordServizi = stPassWordCliente
				' #######
				input.IdSdi = pIDSdi

				bind = New BasicHttpBinding(BasicHttpSecurityMode.Transport)
				bind.UseDefaultWebProxy = True
				bind.MaxReceivedMessageSize = 2147483647
				bind.ReaderQuotas.MaxArrayLength = 2147483647
				bind.ReaderQuotas.MaxNameTableCharCount = 2147483647

				Dim motivazione As String
				' ######## AUTOMATIC PROXY
				Dim oProxy As Uri = Me.GetProxy("http://www.google.it")

				If oProxy IsNot Nothing AndAlso oProxy.AbsoluteUri.ToLower.Contains("google") = False Then
					bind.ProxyAddress = oProxy
					bind.UseDefaultWebProxy = False
				End If

				bind.Security.Transport.ProxyCredentialType = HttpProxyCredentialType.Windows

				If m_Protesti Then
					sFileTest = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Protesti", "PathMain") & "\Parcelle XML\Test.txt"
				Else
					sFileTest = GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98", "PathMain") & "\Parcelle XML\Test.txt"
				End If
				If File.Exists(sFileTest) Then
					WriteLog(Application.ProductName, "==> CheckInvoiceConservazione: Ambiente di test")
					sUrl = "https://testfe.solutiondocondemand.com/solutiondoc_hub.asmx"
				Else
					sUrl = "https://hubfe.solutiondocondemand.com/solutiondoc_hub.asmx"
				End If
				input.EndpointConfiguration.ConfigurationMode = ConfigurationMode.Custom
				input.EndpointConfiguration.Binding = bind
				input.EndpointConfiguration.EndpointAddress = New EndpointAddress(sUrl)

				outputArgs = service.CheckConservationStatus(input)
				sErrore = String.Empty
				motivazione = String.Empty

				If outputArgs.ResponseStatus.Result = Result.Ok Then
					iStatusToUpdate = outputArgs.StatoConservazione
					sErrore = String.Join(Environment.NewLine, outputArgs.Log.Messages.ToArray())
					sErrore = sErrore & Environment.NewLine & Environment.NewLine & iStatusToUpdate
					' The conservation enum is stored as its numeric value; as with processing
					' outcomes, a repeat of the latest state adds no row.
					InsertStatoFattureElettroniche(IDRifInvio, iStatusToUpdate, StatoElaborazione.Nessuno, String.Empty, IDParcella, String.Empty)
				Else
					sErrore = outputArgs.Log.Errors.ToString()
				End If

				' messaggio di errore
				sErrore = GetResultMessage(sErrore)
				If Not String.IsNullOrEmpty(sLetteraFattura) Then
					sLetteraFattura = "/" & sLetteraFattura
				End If
				sParc = String.Format("Fattura {0}{1}, del {2} :", sNrFattura.ToString(), sLetteraFattura, sDataFattura.Replace("0.00.00", String.Empty))

			Catch ex As Exception
				WriteLog(Application.ProductName, "==> CheckInvoiceConservazione. Richiesta portale error: " & ex.Message)
			Finally
				bind = Nothing
			End Try
		End If

	End Sub

	''' <summary>
	''' Asks the system default proxy of a web request for sTestSite which proxy it would use;
	''' creating the request sends nothing.
	''' </summary>
	Private Function GetProxy(sTestSite As String) As System.Uri
		Dim wp As IWebProxy
		Dim wr As HttpWebRequest
		Dim theURI As System.Uri

		theURI = New System.Uri(sTestSite)
		wr = CType(WebRequest.Create(theURI.AbsoluteUri), HttpWebRequest)
		wp = wr.Proxy
		theURI = wp.GetProxy(wr.RequestUri)
		Return theURI

	End Function

	Private Function GetFatturaZippata(ByVal sNomeFile As String) As Byte()
		Dim bContenuto As Byte() = Nothing
		Try

			Dim zip As Ionic.Zip.ZipFile = New Ionic.Zip.ZipFile
			zip.AddFile(sNomeFile, String.Empty)
			Dim sFileZip As String = sNomeFile & ".zip"
			zip.Save(sFileZip)
			bContenuto = File.ReadAllBytes(sFileZip)
		Catch ex As Exception
			bContenuto = Nothing
			WriteLog(Application.ProductName, "GetFatturaZippata Errore: " & ex.Message)
			Throw
		End Try
		Return bContenuto
	End Function

	''' <summary>
	''' Get DB connection for Protesti
	''' </summary>
	''' <returns></returns>
	Private Function GetConnectionProtesti() As WKConnection

		' Builds, but does not open, a protest-database connection from the SQL registry settings;
		' callers connect it when they find it closed.
		Dim sChiaveRegistryPrivata As String
		Dim sChiaveRegistryPubblica As String
		Dim oConn As New WKConnection(eWKProduct.Protesti)

		sChiaveRegistryPrivata = "HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Protesti\SQL"
		sChiaveRegistryPubblica = "HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\PelsaFen\Protesti\SQL"

		' Apro la connessione con il database dei protesti
		If oConn.State = ConnectionState.Closed Then
			Dim sDataSource, sPwd As String
			Dim sServer As String = String.Empty
			sDataSource = String.Empty
			sPwd = String.Empty
			Dim sUserName As String = String.Empty

			If ExistKeyValue(sChiaveRegistryPubblica, "SERVER") Then
				sServer = GetKeyValue(sChiaveRegistryPubblica, "SERVER")
				sDataSource = GetKeyValue(sChiaveRegistryPubblica, "DATABASE")
				sUserName = GetKeyValue(sChiaveRegistryPubblica, "WSID")
				sPwd = GetKeyValue(sChiaveRegistryPubblica, "PWD")
			Else
				sServer = GetKeyValue(sChiaveRegistryPrivata, "SERVER")
				sDataSource = GetKeyValue(sChiaveRegistryPrivata, "DATABASE")
				sUserName = GetKeyValue(sChiaveRegistryPrivata, "WSID")
				sPwd = GetKeyValue(sChiaveRegistryPrivata, "PWD")
			End If

			oConn.Server = sServer
			oConn.DataSource = sDataSource
			oConn.Account.UserName = sUserName
			oConn.Account.Password = sPwd

		End If
		Return oConn

	End Function

	''' <summary>
	''' For Access, the provider is set to Access and DataSource to the .mdb path, with no
	''' credentials. Otherwise the server, database, user and password come from the Friend
	''' properties.
	''' </summary>
	Private Function GetConnectionContabilita() As WKConnection
		Dim oConn As New WKConnection(eWKProduct.Protesti)

		' Per i database Access continuo ad usare la "vecchia impostazione"
		If ISAccess Then
			oConn.Provider = eWKDataProvider.Access
			oConn.DataSource = stDatabase
		Else
			oConn.Server = stServer
			oConn.DataSource = stDatabase
			oConn.Account.UserName = stUtente
			oConn.Account.Password = stPassW
		End If

		Return oConn

	End Function

	''' <summary>
	''' Inserisce lo stato della fattura elettronica.
	''' </summary>
	''' <param name="pIDFattura"></param>
	''' <param name="pIDStato"></param>
	''' <param name="pMsgErrore"></param>
	''' <param name="pIDParcella"></param>
	''' <param name="sDataScarto"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function InsertStatoFattureElettroniche(ByVal pIDFattura As Integer, ByVal pIDStato As Integer, ByVal pStatus As StatoElaborazione, ByVal pMsgErrore As String, ByVal pIDParcella As Integer, ByVal sDataScarto As String) As Boolean
		' Appends a FattureElettronicheStati row only when the invoice has none yet, or when its
		' latest row by fst_data and fst_ora holds a different state; it then sets
		' par_StatoFatturaElettronica to the same number. For example, a latest state of 4 and a
		' new state of 7 add row 7 and set the parcel to 7; a later poll returning 7 again writes
		' nothing.
		Dim bRetSave, bRecordEsiste As Boolean
		Dim stSQL As String
		Dim Id, iStatoFattura As Integer
		Dim oRs As WKDR
		Dim oWriter As WKSystem.WKData.WKInsUpdate
		Dim oCmd As OleDb.OleDbCommand

		bRecordEsiste = False
		iStatoFattura = 0

		If m_Protesti Then
			If oConn IsNot Nothing AndAlso oConn.State <> ConnectionState.Closed Then oConn.Close()
			oConn = GetConnectionProtesti()
		End If
		If oConn.State = ConnectionState.Closed Then oConn.Connect()

		stSQL = "SELECT TOP 1 * FROM FattureElettronicheStati WHERE fst_idfatturaelettronica = " & pIDFattura & " ORDER BY fst_data DESC, fst_ora DESC"
		WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: StrSql di SELECT: " & stSQL)
		oRs = oConn.OpenDR(stSQL)
		If Not oRs Is Nothing Then
			If Not oRs.eof() Then
				bRecordEsiste = True
				Id = oRs.Field("fst_ID")
				iStatoFattura = oRs.Field("fst_Stato")
			End If
		End If
		oRs.Close() : oRs.Dispose()
		oRs = Nothing

		If Not bRecordEsiste Or (iStatoFattura <> pIDStato) Then

			WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: INSERT Start.")
			WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: fst_MsgErrore: " & pMsgErrore)
			WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: fst_CodErrore: " & pStatus.ToString)

			oConn.BeginDataReaderTransaction()

			oWriter = New WKSystem.WKData.WKInsUpdate(oConn)

			oWriter.Table = "FattureElettronicheStati"
			oWriter.AddKey("fst_ID", 0)
			oWriter.SetField("fst_Data", Date.Now.ToString("dd/MM/yyyy"))
			oWriter.SetField("fst_Ora", Date.Now.ToString("HH:mm"))
			WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: sDataScarto: " & sDataScarto)
			' A scarto date is stored only for states 5 and 12.
			If pIDStato = 5 Or pIDStato = 12 Then
				oWriter.SetField("fst_DataScarto", sDataScarto)
			End If
			oWriter.SetField("fst_Stato", pIDStato)
			oWriter.SetField("fst_IDFatturaElettronica", pIDFattura)
			' Codes are cut to 20 characters and messages to 255 before writing.
			If Len(pStatus.ToString) > 20 Then
				oWriter.SetField("fst_CodErrore", Mid(pStatus.ToString, 1, 20))
			Else
				oWriter.SetField("fst_CodErrore", pStatus.ToString)
			End If

			If Len(pMsgErrore) > 255 Then
				oWriter.SetField("fst_MsgErrore", Mid(pMsgErrore, 1, 255))
			Else
				oWriter.SetField("fst_MsgErrore", pMsgErrore)
			End If

			bRetSave = oWriter.InsUpdate(0)
			If bRetSave Then
				oConn.CommitDataReaderTransaction()
				WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: INSERT Commit.")
			Else
				oConn.RollBackDataReaderTransaction()
				WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: INSERT Rollback.")
			End If

			oConn.CloseDataReaderTransaction()
			WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: INSERT End.")

			' The parcel update runs outside the transaction, and only after the status row has
			' committed.
			If bRetSave Then
				WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: UPDATE paParcelle Start.")
				'# GESTIONE STATO dentro la tabella FattureElettroniche e FattureElettronicheStati.
				' Lo stato della parcella viene settato mediante l'ID dello stato ricevuto.

				oCmd = New OleDb.OleDbCommand("UPDATE paParcelle SET par_StatoFatturaElettronica = " & pIDStato & " WHERE par_ID =" & pIDParcella, oConn.OleDbConnection)
				oCmd.ExecuteNonQuery()
				oCmd = Nothing
				WriteLog(Application.ProductName, "==> InsertStatoFattureElettroniche: UPDATE paParcelle End.")
			End If

		End If

	End Function

	''' <summary>
	''' Returns the text between the first '&lt;Message&gt;' and the last '&lt;/Message&gt;' with
	''' '--&amp;gt;' removed, or "" for empty input or missing tags. With two messages, for example
	''' '&lt;Message&gt;A&lt;/Message&gt;&lt;Message&gt;B&lt;/Message&gt;', the result is
	''' 'A&lt;/Message&gt;&lt;Message&gt;B'.
	''' </summary>
	Private Function GetResultMessage(ByVal pMessage As String) As String
		Dim MessageParsed As String = String.Empty
		If Not String.IsNullOrEmpty(pMessage) Then
			MessageParsed = TextBetween(pMessage, "<Message>", "</Message>")
			MessageParsed = MessageParsed.Replace("--&gt;", String.Empty)
		End If
		Return MessageParsed
	End Function

	Private Function TextBetween(value As String, a As String, b As String) As String
		' Get String Between A and B function
		' Get index of a.
		Dim posA As Integer = value.IndexOf(a)
		' Get index of b.
		Dim posB As Integer = value.LastIndexOf(b)
		' If either A or B are not found, no string comes back.
		If posA = -1 Then
			Return String.Empty
		End If
		If posB = -1 Then
			Return String.Empty
		End If
		' Get the starting index of our string,
		' whose length equals the difference in the indexes.
		Dim adjustedPosA As Integer = posA + a.Length
		' Also empty when the closing tag starts before the opening tag ends, as in
		' '</Message><Message>'.
		If adjustedPosA >= posB Then
			Return String.Empty
		End If
		Return value.Substring(adjustedPosA, posB - adjustedPosA)
	End Function

	''' <summary>
	''' Reverses the Base64 storage done by SalvaXML by writing the decoded bytes to sNomefile; text
	''' that is not valid Base64 raises a FormatException.
	''' </summary>
	Private Sub SaveFileFromTable(sStrBase64 As String, sNomefile As String)
		Dim aPdf() As Byte = Convert.FromBase64String(sStrBase64)
		File.WriteAllBytes(sNomefile, aPdf)

	End Sub

	Private Sub CaricaDatiDDTEN(ByVal ff As frmFatturaElettronica, ByVal oBody As WKEInvoiceEN.FatturaElettronicaBodyType)

		' La colonna idLinea memorizza una stringa di numeri, ognuno con un ID da riportare all'interno del blocco delle linee.
		Dim dtEnumLineID As New List(Of Integer)
		' Creates one DatiDDT per row of lvDDT, in list order. Column 0 is the DDT number, column
		' 1 a date rewritten in ISO form, and column 2 an optional comma list of line numbers. For
		' example, '1,3,4' gives three references; '1,2,' gives '1' and '2', because the loop
		' stops when the remainder is empty; ',1' gives '' and '1'.
		Dim dtNumeroLinea As New List(Of String)
		Dim id As Integer

		If ff.lvDDT.Items.Count > 0 Then
			Dim i1, i2 As Integer
			Dim Dati() As WKEInvoiceEN.DatiDDTType
			Dim DatiDDT As WKEInvoiceEN.DatiDDTType
			Dim posVirgola As Long
			Dim d As Date
			Dim sDDT As String
			oBody.DatiGenerali.CreaDatiDDT(ff.lvDDT.Items.Count)
			Dati = oBody.DatiGenerali.GetDatiDDT()
			For i1 = 0 To ff.lvDDT.Items.Count - 1
				dtNumeroLinea = New List(Of String)
				id = id + 1
				DatiDDT = Dati(id - 1)
				DatiDDT.NumeroDDT = ff.lvDDT.Items(i1).Text
				' The text is converted to a Date with the current culture before formatting, so
				' column 1 must hold a date in that culture.
				d = ff.lvDDT.Items(i1).SubItems(1).Text    ' faccio la data come Date
				DatiDDT.DataDDT = d.ToString("yyyy-MM-dd")

				If ff.lvDDT.Items(i1).SubItems(2).Text <> "" Then
					If InStr(ff.lvDDT.Items(i1).SubItems(2).Text, ",", CompareMethod.Text) > 0 Then
						sDDT = ff.lvDDT.Items(i1).SubItems(2).Text
						While sDDT <> ""
							posVirgola = InStr(sDDT, ",", CompareMethod.Text)
							If posVirgola > 0 Then
								dtNumeroLinea.Add(Mid(sDDT, 1, posVirgola - 1))
								sDDT = Mid(sDDT, posVirgola + 1)
							Else
								dtNumeroLinea.Add(sDDT)
								sDDT = ""
							End If
						End While
						DatiDDT.CreaRiferimentoNumeroLinea(dtNumeroLinea.Count)
						DatiDDT.GetRiferimentoNumeroLinea()
						For i2 = 0 To dtNumeroLinea.Count - 1
							DatiDDT.RiferimentoNumeroLinea(i2) = dtNumeroLinea.Item(i2)
						Next
					Else
						DatiDDT.CreaRiferimentoNumeroLinea(1)
						DatiDDT.GetRiferimentoNumeroLinea()
						DatiDDT.RiferimentoNumeroLinea(0) = ff.lvDDT.Items(i1).SubItems(2).Text
					End If
				End If
			Next
		End If
		dtNumeroLinea = Nothing
	End Sub

	Private Sub CaricaDatiDocumentoEN(ff As frmFatturaElettronica, ByVal oBody As WKEInvoiceEN.FatturaElettronicaBodyType)

		' Fills five related-document arrays from lvAltriDatiVoci, one pass per type code in
		' column 8: DOA to DatiOrdineAcquisto, DCO to DatiContratto, DCN to DatiConvenzione, DR to
		' DatiRicezione, and DFC to DatiFattureCollegate. Each pass counts the matching rows,
		' creates an array of that size and fills it in list order.
		Dim nDocumento As Integer
		' La colonna idLinea memorizza una stringa di numeri, ognuno con un ID da riportare all'interno del blocco delle linee.
		Dim dtEnumLineID As New List(Of Integer)
		Dim dtNumeroLinea As New List(Of String)

		If ff.lvAltriDatiVoci.Items.Count > 0 Then
			Dim i1, i2 As Integer
			Dim Dati() As WKEInvoiceEN.DatiDocumentiCorrelatiType
			Dim DatiDC() As WKEInvoiceEN.DatiDocumentiCorrelatiType
			Dim DatiCN() As WKEInvoiceEN.DatiDocumentiCorrelatiType
			Dim DatiR() As WKEInvoiceEN.DatiDocumentiCorrelatiType
			Dim DatiFC() As WKEInvoiceEN.DatiDocumentiCorrelatiType
			Dim DoData As WKEInvoiceEN.DatiDocumentiCorrelatiType
			Dim DcData As WKEInvoiceEN.DatiDocumentiCorrelatiType
			Dim CnData As WKEInvoiceEN.DatiDocumentiCorrelatiType
			Dim RData As WKEInvoiceEN.DatiDocumentiCorrelatiType
			Dim FcData As WKEInvoiceEN.DatiDocumentiCorrelatiType
			Dim posVirgola As Long
			Dim d As Date
			Dim sDC As String

			' Quanti elementi DOA abbiamo?
			Dim nDocumenti As Integer = 0
			For i1 = 0 To ff.lvAltriDatiVoci.Items.Count - 1
				' Option Compare Text makes this comparison ignore case, so 'doa' also counts.
				If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(8).Text = "DOA" Then
					nDocumenti = nDocumenti + 1
					dtEnumLineID.Add(nDocumenti)
				End If
			Next
			If nDocumenti > 0 Then

				oBody.DatiGenerali.CreaDatiOrdineAcquisto(nDocumenti)
				Dati = oBody.DatiGenerali.GetDatiOrdineAcquisto()
				For i1 = 0 To ff.lvAltriDatiVoci.Items.Count - 1
					If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(8).Text = "DOA" Then
						' nDocumento is a 1-based counter over matching rows only, so the array
						' stays dense even when other types are interleaved; for example, rows
						' DOA, DCO, DOA fill order slots 0 and 1.
						nDocumento = nDocumento + 1
						dtNumeroLinea = New List(Of String)
						DoData = Dati(nDocumento - 1)
						' Column layout shared by all five passes: 1 line references, 2 document
						' ID, 3 date, 4 item number, 5 commessa/convenzione code, 6 CUP, 7 CIG. An
						' empty column sets its field to Nothing.
						DoData.IdDocumento = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(2).Text

						'--- Inserimento del numero di linea a cui riferirsi, se non è presente, lo saltiamo.
						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text <> "" Then
							If InStr(ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text, ",", CompareMethod.Text) > 0 Then
								sDC = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text
								While sDC <> ""
									posVirgola = InStr(sDC, ",", CompareMethod.Text)
									If posVirgola > 0 Then
										dtNumeroLinea.Add(Mid(sDC, 1, posVirgola - 1))
										sDC = Mid(sDC, posVirgola + 1)
									Else
										dtNumeroLinea.Add(sDC)
										sDC = ""
									End If
								End While
								DoData.CreaRiferimentoNumeroLinea(dtNumeroLinea.Count)
								DoData.GetRiferimentoNumeroLinea()
								For i2 = 0 To dtNumeroLinea.Count - 1
									DoData.RiferimentoNumeroLinea(i2) = dtNumeroLinea.Item(i2)
								Next
							Else
								DoData.CreaRiferimentoNumeroLinea(1)
								DoData.GetRiferimentoNumeroLinea()
								DoData.RiferimentoNumeroLinea(0) = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text
							End If

						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(3).Text <> "" Then
							DoData.DataSpecified = True
							' Converted with the current culture, as in CaricaDatiDDTEN, then
							' written as yyyy-MM-dd.
							d = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(3).Text    ' faccio la data come Date
							DoData.Data = d.ToString("yyyy-MM-dd")
						Else
							DoData.Data = Nothing
						End If
						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(4).Text <> "" Then
							DoData.NumItem = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(4).Text
						Else
							DoData.NumItem = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(5).Text <> "" Then
							DoData.CodiceCommessaConvenzione = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(5).Text
						Else
							DoData.CodiceCommessaConvenzione = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(6).Text <> "" Then
							DoData.CodiceCUP = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(6).Text
						Else
							DoData.CodiceCUP = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(7).Text <> "" Then
							DoData.CodiceCIG = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(7).Text
						Else
							DoData.CodiceCIG = Nothing
						End If

					End If
				Next
			End If

			' ###########################
			' ### DATI CONTRATTO DCO
			' #########################

			dtEnumLineID = Nothing
			dtEnumLineID = New List(Of Integer)
			dtNumeroLinea = Nothing
			dtNumeroLinea = New List(Of String)
			' Quanti elementi DCO abbiamo?
			nDocumenti = 0
			' Both counters are reset before each pass, so every array is indexed from 0.
			nDocumento = 0
			For i1 = 0 To ff.lvAltriDatiVoci.Items.Count - 1
				If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(8).Text = "DCO" Then
					nDocumenti = nDocumenti + 1
					dtEnumLineID.Add(nDocumenti)
				End If
			Next
			If nDocumenti > 0 Then

				' Contract data is built with the same count, create and fill steps as the order
				' pass; only the target array differs.
				oBody.DatiGenerali.CreaDatiContratto(nDocumenti)
				DatiDC = oBody.DatiGenerali.GetDatiContratto()
				For i1 = 0 To ff.lvAltriDatiVoci.Items.Count - 1
					If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(8).Text = "DCO" Then
						nDocumento = nDocumento + 1
						dtNumeroLinea = New List(Of String)
						DcData = DatiDC(nDocumento - 1)
						DcData.IdDocumento = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(2).Text

						'--- Inserimento del numero di linea a cui riferirsi, se non è presente, lo saltiamo.
						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text <> "" Then
							If InStr(ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text, ",", CompareMethod.Text) > 0 Then
								sDC = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text
								While sDC <> ""
									posVirgola = InStr(sDC, ",", CompareMethod.Text)
									If posVirgola > 0 Then
										dtNumeroLinea.Add(Mid(sDC, 1, posVirgola - 1))
										sDC = Mid(sDC, posVirgola + 1)
									Else
										dtNumeroLinea.Add(sDC)
										sDC = ""
									End If
								End While
								DcData.CreaRiferimentoNumeroLinea(dtNumeroLinea.Count)
								DcData.GetRiferimentoNumeroLinea()
								For i2 = 0 To dtNumeroLinea.Count - 1
									DcData.RiferimentoNumeroLinea(i2) = dtNumeroLinea.Item(i2)
								Next
							Else
								DcData.CreaRiferimentoNumeroLinea(1)
								DcData.GetRiferimentoNumeroLinea()
								DcData.RiferimentoNumeroLinea(0) = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text
							End If
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(3).Text <> "" Then
							DcData.DataSpecified = True
							d = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(3).Text    ' faccio la data come Date
							DcData.Data = d.ToString("yyyy-MM-dd")
						Else
							DcData.Data = Nothing
						End If
						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(4).Text <> "" Then
							DcData.NumItem = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(4).Text
						Else
							DcData.NumItem = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(5).Text <> "" Then
							DcData.CodiceCommessaConvenzione = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(5).Text
						Else
							DcData.CodiceCommessaConvenzione = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(6).Text <> "" Then
							DcData.CodiceCUP = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(6).Text
						Else
							DcData.CodiceCUP = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(7).Text <> "" Then
							DcData.CodiceCIG = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(7).Text
						Else
							DcData.CodiceCIG = Nothing
						End If
					End If
				Next
			End If

			' ########################################
			' #### DATI CONVENZIONE DCN
			' ########################################
			dtEnumLineID = Nothing
			dtEnumLineID = New List(Of Integer)
			dtNumeroLinea = Nothing
			dtNumeroLinea = New List(Of String)
			' Quanti elementi DCN abbiamo?
			nDocumenti = 0
			nDocumento = 0
			For i1 = 0 To ff.lvAltriDatiVoci.Items.Count - 1
				If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(8).Text = "DCN" Then
					nDocumenti = nDocumenti + 1
					dtEnumLineID.Add(nDocumenti)
				End If
			Next
			If nDocumenti > 0 Then

				' Convention data repeats the same steps into the DatiConvenzione array.
				oBody.DatiGenerali.CreaDatiConvenzioni(nDocumenti)
				DatiCN = oBody.DatiGenerali.GetDatiConvenzione()
				For i1 = 0 To ff.lvAltriDatiVoci.Items.Count - 1
					If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(8).Text = "DCN" Then
						nDocumento = nDocumento + 1
						dtNumeroLinea = New List(Of String)
						CnData = DatiCN(nDocumento - 1)
						CnData.IdDocumento = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(2).Text

						'--- Inserimento del numero di linea a cui riferirsi, se non è presente, lo saltiamo.
						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text <> "" Then
							If InStr(ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text, ",", CompareMethod.Text) > 0 Then
								sDC = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text
								While sDC <> ""
									posVirgola = InStr(sDC, ",", CompareMethod.Text)
									If posVirgola > 0 Then
										dtNumeroLinea.Add(Mid(sDC, 1, posVirgola - 1))
										sDC = Mid(sDC, posVirgola + 1)
									Else
										dtNumeroLinea.Add(sDC)
										sDC = ""
									End If
								End While
								CnData.CreaRiferimentoNumeroLinea(dtNumeroLinea.Count)
								CnData.GetRiferimentoNumeroLinea()
								For i2 = 0 To dtNumeroLinea.Count - 1
									CnData.RiferimentoNumeroLinea(i2) = dtNumeroLinea.Item(i2)
								Next
							Else
								CnData.CreaRiferimentoNumeroLinea(1)
								CnData.GetRiferimentoNumeroLinea()
								CnData.RiferimentoNumeroLinea(0) = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text
							End If

						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(3).Text <> "" Then
							CnData.DataSpecified = True
							d = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(3).Text    ' faccio la data come Date
							CnData.Data = d.ToString("yyyy-MM-dd")
						Else
							CnData.Data = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(4).Text <> "" Then
							CnData.NumItem = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(4).Text
						Else
							CnData.NumItem = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(5).Text <> "" Then
							CnData.CodiceCommessaConvenzione = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(5).Text
						Else
							CnData.CodiceCommessaConvenzione = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(6).Text <> "" Then
							CnData.CodiceCUP = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(6).Text
						Else
							CnData.CodiceCUP = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(7).Text <> "" Then
							CnData.CodiceCIG = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(7).Text
						Else
							CnData.CodiceCIG = Nothing
						End If
					End If
				Next
			End If

			' ########################################
			' #### DATI RICEZIONE DR
			' ########################################
			dtEnumLineID = Nothing
			dtEnumLineID = New List(Of Integer)
			dtNumeroLinea = Nothing
			dtNumeroLinea = New List(Of String)
			' Quanti elementi DR (Ricevuta) abbiamo?
			nDocumenti = 0
			nDocumento = 0
			For i1 = 0 To ff.lvAltriDatiVoci.Items.Count - 1
				If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(8).Text = "DR" Then
					nDocumenti = nDocumenti + 1
					dtEnumLineID.Add(nDocumenti)
				End If
			Next
			If nDocumenti > 0 Then

				' Receipt data repeats the same steps into the DatiRicezione array.
				oBody.DatiGenerali.CreaDatiRicezione(nDocumenti)
				DatiR = oBody.DatiGenerali.GetDatiRicezione()
				For i1 = 0 To ff.lvAltriDatiVoci.Items.Count - 1
					If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(8).Text = "DR" Then
						nDocumento = nDocumento + 1
						dtNumeroLinea = New List(Of String)
						RData = DatiR(nDocumento - 1)
						RData.IdDocumento = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(2).Text

						'--- Inserimento del numero di linea a cui riferirsi, se non è presente, lo saltiamo.
						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text <> "" Then
							If InStr(ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text, ",", CompareMethod.Text) > 0 Then
								sDC = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text
								While sDC <> ""
									posVirgola = InStr(sDC, ",", CompareMethod.Text)
									If posVirgola > 0 Then
										dtNumeroLinea.Add(Mid(sDC, 1, posVirgola - 1))
										sDC = Mid(sDC, posVirgola + 1)
									Else
										dtNumeroLinea.Add(sDC)
										sDC = ""
									End If
								End While
								RData.CreaRiferimentoNumeroLinea(dtNumeroLinea.Count)
								RData.GetRiferimentoNumeroLinea()
								For i2 = 0 To dtNumeroLinea.Count - 1
									RData.RiferimentoNumeroLinea(i2) = dtNumeroLinea.Item(i2)
								Next
							Else
								RData.CreaRiferimentoNumeroLinea(1)
								RData.GetRiferimentoNumeroLinea()
								RData.RiferimentoNumeroLinea(0) = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text
							End If

						End If
						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(3).Text <> "" Then
							RData.DataSpecified = True
							d = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(3).Text    ' faccio la data come Date
							RData.Data = d.ToString("yyyy-MM-dd")
						Else
							RData.Data = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(4).Text <> "" Then
							RData.NumItem = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(4).Text
						Else
							RData.NumItem = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(5).Text <> "" Then
							RData.CodiceCommessaConvenzione = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(5).Text
						Else
							RData.CodiceCommessaConvenzione = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(6).Text <> "" Then
							RData.CodiceCUP = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(6).Text
						Else
							RData.CodiceCUP = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(7).Text <> "" Then
							RData.CodiceCIG = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(7).Text
						Else
							RData.CodiceCIG = Nothing
						End If

					End If
				Next
			End If

			' ########################################
			' #### DATI FATTURE COLLEGATE DFC
			' ########################################
			dtEnumLineID = Nothing
			dtEnumLineID = New List(Of Integer)
			dtNumeroLinea = Nothing
			dtNumeroLinea = New List(Of String)
			' Quanti elementi DFC abbiamo?
			nDocumenti = 0
			nDocumento = 0
			For i1 = 0 To ff.lvAltriDatiVoci.Items.Count - 1
				If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(8).Text = "DFC" Then
					nDocumenti = nDocumenti + 1
					dtEnumLineID.Add(nDocumenti)
				End If
			Next
			If nDocumenti > 0 Then
				Dim i3 As Integer
				' Linked-invoice data repeats the same steps into the DatiFattureCollegate array,
				' with i3 as the inner index.
				oBody.DatiGenerali.CreaDatiFattureCollegate(nDocumenti)
				DatiFC = oBody.DatiGenerali.GetDatiFattureCollegate()
				For i1 = 0 To ff.lvAltriDatiVoci.Items.Count - 1
					If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(8).Text = "DFC" Then
						nDocumento = nDocumento + 1
						dtNumeroLinea = New List(Of String)
						FcData = DatiFC(nDocumento - 1)
						FcData.IdDocumento = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(2).Text

						'--- Inserimento del numero di linea a cui riferirsi, se non è presente, lo saltiamo.
						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text <> "" Then
							If InStr(ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text, ",", CompareMethod.Text) > 0 Then
								sDC = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text
								While sDC <> ""
									posVirgola = InStr(sDC, ",", CompareMethod.Text)
									If posVirgola > 0 Then
										dtNumeroLinea.Add(Mid(sDC, 1, posVirgola - 1))
										sDC = Mid(sDC, posVirgola + 1)
									Else
										dtNumeroLinea.Add(sDC)
										sDC = ""
									End If
								End While
								FcData.CreaRiferimentoNumeroLinea(dtNumeroLinea.Count)
								FcData.GetRiferimentoNumeroLinea()
								For i3 = 0 To dtNumeroLinea.Count - 1
									FcData.RiferimentoNumeroLinea(i3) = dtNumeroLinea.Item(i3)
								Next
							Else
								FcData.CreaRiferimentoNumeroLinea(1)
								FcData.GetRiferimentoNumeroLinea()
								FcData.RiferimentoNumeroLinea(0) = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(1).Text
							End If

						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(3).Text <> "" Then
							FcData.DataSpecified = True
							d = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(3).Text    ' faccio la data come Date
							FcData.Data = d.ToString("yyyy-MM-dd")
						Else
							FcData.Data = Nothing
						End If
						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(4).Text <> "" Then
							FcData.NumItem = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(4).Text
						Else
							FcData.NumItem = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(5).Text <> "" Then
							FcData.CodiceCommessaConvenzione = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(5).Text
						Else
							FcData.CodiceCommessaConvenzione = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(6).Text <> "" Then
							FcData.CodiceCUP = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(6).Text
						Else
							FcData.CodiceCUP = Nothing
						End If

						If ff.lvAltriDatiVoci.Items.Item(i1).SubItems(7).Text <> "" Then
							FcData.CodiceCIG = ff.lvAltriDatiVoci.Items.Item(i1).SubItems(7).Text
						Else
							FcData.CodiceCIG = Nothing
						End If

					End If
				Next
			End If
		End If

		dtEnumLineID = Nothing
		dtNumeroLinea = Nothing

	End Sub

End Class
