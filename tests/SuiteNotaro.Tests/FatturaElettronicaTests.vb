' Tests the electronic-invoice paths of CFatturaElettronica against the real database and the
' schema files under PathDati. Autofattura builds one self-billing invoice in memory, and most
' tests save, validate or reload it. Tests that need the dialog go through ApriEConferma, which
' drives the Windows Forms dialog with a timer while CreaFattura blocks. Private methods are
' reached by reflection through Privato. Rows go in with InvioFattureTests.Esegui, and each test
' removes them in a Finally block.
Imports System.Reflection
Imports SuiteNotaro
Imports WKSystem.WKServicesLibrary
Imports Xunit

''' <summary>
''' 006's /EI (the FatturaPA model, its validation with the schema setup puts in PathDati, saving and reloading),
''' /SHOWINV and /ES through CFatturaElettronica as CMain.Main calls it, on the MariaDB that setup/setup.sh prepares.
''' </summary>
<Collection("SuiteNotaro")>
Public Class FatturaElettronicaTests

	''' <summary>
	''' Read once from the registry; the schema file names are appended to it with a backslash.
	''' </summary>
	Private Shared ReadOnly PathDati As String = WKRegistry.GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98", "PathDati")
	''' <summary>The configuration of the self-billing invoices' issuer (codice, valore) that EI_LAutofatturaRiapertaRestaDelSuoTipo writes and takes away.</summary>
	Private Shared ReadOnly ConfigurazioniAutofattura As String()() = {({"AFE_CognomeDenominazione", "Studio Notarile Verdi"}), ({"AFE_Indirizzo", "Via Roma 1"}), ({"AFE_Comune", "Padova"}), ({"AFE_CAP", "35121"}), ({"AFE_Provincia", "PD"}), ({"AFE_PartitaIva", "01234567890"})}

	''' <summary>
	''' Calls a non-public instance method on a new CFatturaElettronica. When the caller passes an
	''' Object() array, VB hands that array itself to the ParamArray, so reflection writes ByRef
	''' results back into the caller's array.
	''' </summary>
	Private Shared Function Privato(nome As String, ParamArray argomenti As Object()) As Object
		Return GetType(CFatturaElettronica).GetMethod(nome, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(New CFatturaElettronica, argomenti)
	End Function

	' Un'autofattura TD17 di un fornitore estero, come la compone CaricaParcellaDBEN
	Private Shared Function Autofattura(cap As String) As WKEInvoice.WKEInvoiceManager
		' Builds a TD17 invoice with one body, one line and one VAT summary. The cap parameter
		' lets a test make the supplier's postal code invalid for the schema.
		Dim oFatt As New WKEInvoice.WKEInvoiceManager
		oFatt.CreaFatturaEN()
		With oFatt.FatturaEN
			.FatturaElettronicaHeader = New WKEInvoiceEN.FatturaElettronicaHeaderType
			.FatturaElettronicaHeader.DatiTrasmissione = New WKEInvoiceEN.DatiTrasmissioneType With {.IdTrasmittente = New WKEInvoiceEN.IdFiscaleType With {.IdPaese = "IT", .IdCodice = "01234567890"}, .ProgressivoInvio = "122025", .FormatoTrasmissione = WKEInvoiceEN.FormatoTrasmissioneType.FPR12, .CodiceDestinatario = "KRRH6B9"}
			.FatturaElettronicaHeader.CedentePrestatore = New WKEInvoiceEN.CedentePrestatoreType With {
				.DatiAnagrafici = New WKEInvoiceEN.DatiAnagraficiCedenteType With {.IdFiscaleIVA = New WKEInvoiceEN.IdFiscaleType With {.IdPaese = "DE", .IdCodice = "123456789"}, .Anagrafica = New WKEInvoiceEN.AnagraficaType With {.ItemsElementName = {WKEInvoiceEN.ItemsChoiceType.Denominazione}, .Items = {"Acme Software GmbH"}}},
				.Sede = New WKEInvoiceEN.IndirizzoType With {.Indirizzo = "Hauptstrasse 12", .CAP = cap, .Comune = "Berlin", .Nazione = "DE"}}
			.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.SetDescrizioneRegime("RF18")
			.FatturaElettronicaHeader.CessionarioCommittente = New WKEInvoiceEN.CessionarioCommittenteType With {
				.DatiAnagrafici = New WKEInvoiceEN.DatiAnagraficiCessionarioType With {.CodiceFiscale = "01234567890", .Anagrafica = New WKEInvoiceEN.AnagraficaType With {.ItemsElementName = {WKEInvoiceEN.ItemsChoiceType.Nome, WKEInvoiceEN.ItemsChoiceType.Cognome}, .Items = {"Mario", "Rossi"}}},
				.Sede = New WKEInvoiceEN.IndirizzoType With {.Indirizzo = "Via Roma 1", .CAP = "35121", .Comune = "Padova", .Provincia = "PD", .Nazione = "IT"}}
			' CreaBody(1) must come before GetBody()(0), and CreaDettaglio/CreaRiepilogo before
			' their getters, or the indexed element does not exist.
			.CreaBody(1)
			With .GetBody()(0)
				.DatiGenerali.DatiGeneraliDocumento = New WKEInvoiceEN.DatiGeneraliDocumentoType With {.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD17, .Divisa = "EUR", .Data = CDate("2025-03-15"), .Numero = "12/2025"}
				.DatiBeniServizi.CreaDettaglio(1)
				With .DatiBeniServizi.GetDettaglioLinee()(0)
					.NumeroLinea = "1" : .Descrizione = "Servizi software"
					.SetPrezzoUnitario(1000) : .SetPrezzoTotale(1000) : .SetAliquotaIVA(22)
				End With
				.DatiBeniServizi.CreaRiepilogo(1)
				With .DatiBeniServizi.GetDatiRiepilogo()(0)
					' 22% of the 1000 taxable amount gives 220, matching the single line above.
					.SetAliquotaIVA(22) : .SetImponibileImporto(1000) : .SetImposta(220)
				End With
			End With
		End With
		Return oFatt
	End Function

	<Fact>
	Public Sub EI_LaFatturaValidaSiSalvaESiRicaricaDalFile()
		Dim oFatt As WKEInvoice.WKEInvoiceManager = Autofattura("10115")
		' The error text is passed as the assertion message, so a schema failure shows the
		' validator's errors.
		Assert.True(oFatt.ValidaFattura(PathDati & "\fatturapapr_v1.2.2.xsd"), oFatt.GetErrori())
		Dim sFile As String = Path.Combine(Path.GetTempPath(), "IT01234567890_00001.xml")
		Assert.True(oFatt.SalvaFattura(sFile, "/EN"))

		Dim oRicaricata As New WKEInvoice.WKEInvoiceManager
		Assert.True(oRicaricata.CaricaFatturaEN(sFile), oRicaricata.GetErrori())
		Dim oBody As WKEInvoiceEN.FatturaElettronicaBodyType = oRicaricata.FatturaEN.GetBody()(0)
		Assert.Equal(WKEInvoiceEN.TipoDocumentoType.TD17, oBody.DatiGenerali.DatiGeneraliDocumento.TipoDocumento)
		' Reading back 1000D and RF18 proves the line price and the regime, set through setters,
		' survive the save and reload.
		Assert.Equal(1000D, oBody.DatiBeniServizi.DettaglioLinee(0).PrezzoTotale)
		Assert.Equal("RF18", oRicaricata.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.GetDescrizioneRegime())
		Assert.Equal({"Mario", "Rossi"}, oRicaricata.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.DatiAnagrafici.Anagrafica.Items)
		' The saved XML writes amounts with two decimals, so 1000 must appear as 1000.00.
		Assert.Contains("<ImponibileImporto>1000.00</ImponibileImporto>", File.ReadAllText(sFile))
		File.Delete(sFile)
	End Sub

	''' <summary>/EI as CMain.Main runs it (/CFG1/Server127.0.0.1/Databasenotaro/Utenteroot/PassW): OK in the dialog, No to opening the folder.</summary>
	Private Shared Function ApriEConferma(id As Integer) As Integer
		' The connection properties are private, so they are set by reflection to the values that
		' the /CFG1 switches would give.
		Dim fattura As New CFatturaElettronica With {.NamirialConfigurato = True}
		For Each p In {({"stServer", "127.0.0.1"}), ({"stDatabase", "notaro"}), ({"stUtente", "root"}), ({"stPassW", ""})}
			GetType(CFatturaElettronica).GetProperty(p(0), BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(fattura, p(1))
		Next
		Dim aperture As Integer = 0
		' The timer ticks every 300 ms while CreaFattura runs its modal loop, so the handler runs
		' while the dialog is open.
		Using utente As New System.Windows.Forms.Timer With {.Interval = 300}
			AddHandler utente.Tick, Sub()
										For Each f As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().ToList()
											Dim dialogo As frmFatturaElettronica = TryCast(f, frmFatturaElettronica)
											If dialogo Is Nothing Then
												' Any other form, such as the question about opening
												' the folder, is closed so the call can return.
												f.Close()
											ElseIf dialogo.Visible Then
												aperture += 1
												' On the first visible sighting, OK is clicked
												' through BeginInvoke so the click runs after this
												' Tick returns. Later sightings cancel and hide the
												' dialog, so a reopening is counted rather than
												' hanging the test.
												If aperture = 1 Then dialogo.BeginInvoke(New Action(AddressOf CType(dialogo.Controls.Find("bnOk", True)(0), System.Windows.Forms.Button).PerformClick)) Else dialogo.OK = False : dialogo.Hide()
											End If
										Next
									End Sub
			utente.Start()
			fattura.CreaFattura(id)
		End Using
		' The count of ticks that found the dialog visible; callers expect 1.
		Return aperture
	End Function

	<Fact>
	Public Sub EI_LAutofatturaRiapertaRestaDelSuoTipo()
		' The invoice root lives under another registry key's PathDati; bRadiceEsisteva decides
		' how much the Finally block deletes.
		Dim sRadice As String = Path.Combine(WKRegistry.GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Contab98", "PathDati"), "notaro")
		Dim bRadiceEsisteva As Boolean = Directory.Exists(sRadice)
		Dim sFile As String = Path.Combine(sRadice, "Parcelle XML/AutoFattureElettroniche/2026_F_V880101/IT01234567890_00001.xml")
		For Each cfg In ConfigurazioniAutofattura
			' The issuer settings, VAT code, accounting record 880101 and its XML row describe the
			' invoice that CreaFattura(880101) reopens. The file name in DatiFatturaXML matches
			' sFile.
			InvioFattureTests.Esegui("INSERT INTO Configurazioni (con_codice, con_Valore) VALUES (?, ?)", cfg(0), cfg(1))
		Next
		InvioFattureTests.Esegui("INSERT INTO TabIva (iva_Codice) VALUES (?)", "AF22")
		InvioFattureTests.Esegui("INSERT INTO PrimaNota (pri_ID, pri_DataRegistrazione, pri_NumDocumento, pri_TipoDocumento, pri_TipoRegistro, pri_Descrizione) VALUES (?, ?, ?, ?, ?, ?)", 880101, "2026-12-15", 880101, "F", "V", "Servizi software")
		InvioFattureTests.Esegui("INSERT INTO PrimaNotaAliquote (pra_IDPrimaNota, pra_CodiceAliquota, pra_Aliquota, pra_Imponibile, pra_Imposta) VALUES (?, ?, ?, ?, ?)", 880101, "AF22", 22, 1000, 220)
		InvioFattureTests.Esegui("INSERT INTO DatiFatturaXML (dfx_IDPrimaNota, dfx_NomeFileXML, dfx_Progressivo) VALUES (?, ?, ?)", 880101, "IT01234567890_00001.xml", "00001")
		Try
			' Salvata prima come TD17, poi come TD18: riaperta e confermata, il programma la riscrive (numero 880101/2026) del suo tipo
			For Each tipo In {WKEInvoiceEN.TipoDocumentoType.TD17, WKEInvoiceEN.TipoDocumentoType.TD18}
				Dim oFatt As WKEInvoice.WKEInvoiceManager = Autofattura("10115")
				oFatt.FatturaEN.GetBody()(0).DatiGenerali.DatiGeneraliDocumento.TipoDocumento = tipo
				' La TD18 va a un destinatario che ha la sola PEC: confermata, prende il codice 0000000 e tiene la PEC
				If tipo = WKEInvoiceEN.TipoDocumentoType.TD18 Then oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.CodiceDestinatario = "" : oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.PECDestinatario = "studio@pec.it"
				Directory.CreateDirectory(Path.GetDirectoryName(sFile))
				' The file is rewritten on each pass, so the second pass starts from a TD18 file
				' rather than from the first pass's output.
				Assert.True(oFatt.SalvaFattura(sFile, "/EN"))

				Assert.Equal(1, ApriEConferma(880101))
				Dim sXml As String = File.ReadAllText(sFile)
				Assert.Contains("<Numero>880101/2026</Numero>", sXml)
				Assert.Contains("<TipoDocumento>" & tipo.ToString() & "</TipoDocumento>", sXml)
				' Line breaks and spaces are stripped, so the check holds whatever indentation the
				' serializer uses between the two elements.
				If tipo = WKEInvoiceEN.TipoDocumentoType.TD18 Then Assert.Contains("<CodiceDestinatario>0000000</CodiceDestinatario><PECDestinatario>studio@pec.it</PECDestinatario>", sXml.Replace(vbCr, "").Replace(vbLf, "").Replace(" ", ""))
			Next
		Finally
			For Each cfg In ConfigurazioniAutofattura
				InvioFattureTests.Esegui("DELETE FROM Configurazioni WHERE con_codice = ?", cfg(0))
			Next
			InvioFattureTests.Esegui("DELETE FROM TabIva WHERE iva_Codice = 'AF22'")
			For Each tabella In {"PrimaNota WHERE pri_ID", "PrimaNotaAliquote WHERE pra_IDPrimaNota", "DatiFatturaXML WHERE dfx_IDPrimaNota"}
				InvioFattureTests.Esegui("DELETE FROM " & tabella & " = 880101")
			Next
			' If the root existed before, only the invoice's own folder goes; otherwise the whole
			' root that the test created is deleted.
			Directory.Delete(If(bRadiceEsisteva, Path.GetDirectoryName(sFile), sRadice), True)
		End Try
	End Sub

	<Fact>
	Public Sub EI_LoSchemaRifiutaLaFatturaNonValidaConIlSuoErrore()
		Dim oFatt As WKEInvoice.WKEInvoiceManager = Autofattura("D-10115")
		' Autofattura("D-10115") puts a postal code the schema rejects, and the validator's errors
		' are expected to name CAP.
		Assert.False(oFatt.ValidaFattura(PathDati & "\fatturapapr_v1.2.1.xsd"))
		Assert.Contains("CAP", oFatt.GetErrori())
		' Loading a file that does not exist returns False instead of throwing.
		Assert.False(New WKEInvoice.WKEInvoiceManager().CaricaFatturaEN(Path.Combine(Path.GetTempPath(), "nessuna_fattura.xml")))
	End Sub

	<Fact>
	Public Sub EI_IlRiepilogoSommaPerAliquotaSenzaToccareLeVoci()
		' Two items share code 22, so the summary should hold two entries: 1000+500=1500 with tax
		' 220+110=330, and 200 with tax 20.
		Dim voci As New List(Of CVociFE) From {
			New CVociFE With {.CodiceAliquota = "22", .AliquotaIva = 22, .ImportoImponibile = 1000, .Imposta = 220},
			New CVociFE With {.CodiceAliquota = "10", .AliquotaIva = 10, .ImportoImponibile = 200, .Imposta = 20},
			New CVociFE With {.CodiceAliquota = "22", .AliquotaIva = 22, .ImportoImponibile = 500, .Imposta = 110}}
		' Il dialogo può tornare: il riepilogo si ricalcola due volte sulle stesse voci
		For giro As Integer = 1 To 2
			Dim riepilogo As New List(Of CVociFE)
			For Each X As CVociFE In voci
				Dim argomenti As Object() = {X, riepilogo, Nothing}
				' argomenti(2) is the method's ByRef output. When it returns True, the slot holds
				' the matching summary entry and the test adds to it. Otherwise the method has
				' added an entry itself, as the two-entry result shows.
				If Privato("isVoceEsisteInRiepilogo", argomenti) Then
					argomenti(2).ImportoImponibile += X.ImportoImponibile
					argomenti(2).Imposta += X.Imposta
				End If
			Next
			Assert.Equal({1500.0, 200.0}, riepilogo.Select(Function(v) v.ImportoImponibile))
			Assert.Equal({330.0, 20.0}, riepilogo.Select(Function(v) v.Imposta))
		Next
		' The first item must still be 1000 after 500 was added to the 22 entry, so the entry
		' added to the summary cannot be that item itself.
		Assert.Equal(1000.0, voci(0).ImportoImponibile)
	End Sub

	<Fact>
	Public Sub EI_IlProgressivoDelNomeFileAvanzaInBase36()
		' Expected base-36 results, padded to five characters: empty gives 00001, 00009 gives
		' 0000A, and 0000Z carries to 00010. Lowercase zz is read as ZZ (35×36+35=1295), so the
		' next value is 1296 = 36², written 00100.
		Assert.Equal("00001", Privato("GetProssimoIdentificativo", ""))
		Assert.Equal("0000A", Privato("GetProssimoIdentificativo", "00009"))
		Assert.Equal("00010", Privato("GetProssimoIdentificativo", "0000Z"))
		Assert.Equal("00100", Privato("GetProssimoIdentificativo", "zz"))
	End Sub

	<Fact>
	Public Sub SHOWINV_ScriveAccantoAllXmlLHtmlDelFoglioDiStile()
		' The XSL prints only the invoice number with an empty title, so the HTML can be checked
		' without the real style sheet.
		Dim sFile As String = Path.Combine(Path.GetTempPath(), "IT01234567890_00002.xml")
		Autofattura("10115").SalvaFattura(sFile, "/EN")
		Dim sXsl As String = Path.Combine(Path.GetTempPath(), "fattura_prova.xsl")
		File.WriteAllText(sXsl, "<xsl:stylesheet version=""1.0"" xmlns:xsl=""http://www.w3.org/1999/XSL/Transform""><xsl:output method=""html""/>" &
			"<xsl:template match=""/""><html><head><title/></head><body><xsl:value-of select=""//Numero""/></body></html></xsl:template></xsl:stylesheet>")
		' Removing an older HTML file ensures the content read afterwards was written by this
		' call.
		File.Delete(sFile & ".html")
		Try
			' The argument is a leading space, then "xml|xsl" in double quotes. The HTML is
			' written beside the XML as <xml>.html and then opened.
			Call New CFatturaElettronica().ShowElectronicInvoice(" """ & sFile & "|" & sXsl & """")
		Catch ex As System.ComponentModel.Win32Exception
			' nessun programma che apra l'html su questa macchina: l'html è già scritto
		End Try
		Dim sHtml As String = File.ReadAllText(sFile & ".html")
		For Each f In {sFile, sFile & ".html", sXsl}
			File.Delete(f)
		Next
		Assert.Contains("12/2025", sHtml)
		' In html output mode the empty title is written as an open and close pair.
		Assert.Contains("<title></title>", sHtml)
	End Sub

	<Fact>
	Public Sub ES_AggiungeAlFileDelleFattureIlRiferimentoDellaParcella()
		Dim sCartella As String = WKRegistry.GetKeyValue("HKEY_LOCAL_MACHINE\Software\PelsaFen\Notaro98", "PathMain") & "\Parcelle XML"
		Dim sFile As String = sCartella & "\FattureElettroniche.xml"
		' The existing file and folder state are saved so the Finally block can restore them
		' exactly.
		Dim sPrima As String = If(File.Exists(sFile), File.ReadAllText(sFile), Nothing)
		Dim bCartellaEsisteva As Boolean = Directory.Exists(sCartella)
		InvioFattureTests.Esegui("DELETE FROM paParcelle WHERE par_ID = 880001")
		InvioFattureTests.Esegui("INSERT INTO paParcelle (par_ID, par_IDRiferimento) VALUES (880001, 4321)")
		Try
			Directory.CreateDirectory(sCartella)
			' The file lists parcel 880001 without a reference; the call should add
			' pal_IDRiferimento from the paParcelle row, which holds 4321.
			File.WriteAllText(sFile, "<parcelle><paParcelleElettroniche pal_IDParcella=""880001"" pal_Progressivo=""00001"" /></parcelle>")
			Call New CFatturaElettronica().AggiornaFileXMLFatturaElettronica()
			Assert.Contains("pal_IDRiferimento=""4321""", File.ReadAllText(sFile))
		Finally
			If sPrima Is Nothing Then File.Delete(sFile) Else File.WriteAllText(sFile, sPrima)
			If Not bCartellaEsisteva Then Directory.Delete(sCartella, True)
			InvioFattureTests.Esegui("DELETE FROM paParcelle WHERE par_ID = 880001")
		End Try
	End Sub

End Class
