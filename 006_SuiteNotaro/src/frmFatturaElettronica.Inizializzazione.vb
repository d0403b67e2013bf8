' Backs a dialog that collects the data for an electronic self-invoice built from one fee note: it
' fills the country, document-type and party combos, loads the note, the buyer and the VAT lines,
' then restores either previously saved extra data or the seller and sender contact details. The
' calling code sets the public fields, calls Inizializza, shows the form, and after it hides reads
' OK and the copied fields, calling Termina to store contact details in the registry.
' ControllaParametri gates the OK button. Option Compare Text makes every string comparison in the
' class case-insensitive, including the "EE" and "0000000" checks.
Option Compare Text

Imports WKSystem.WKServicesLibrary
Imports WKSystem.WKData

Partial Public Class frmFatturaElettronica
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key of the PrimaNota record whose VAT lines CaricaVoci queries; it is concatenated straight
    ''' into the SQL text.
    ''' </summary>
    Public IDParcella As Long
    Public bNamirialConfigurato As Boolean
    Public bDatiTrasmittente As Boolean
    ''' <summary>
    ''' Result flag read by the caller after the form hides: True only from bnOk_Click once
    ''' ControllaParametri passes, False from bnAnnulla_Click.
    ''' </summary>
    Public OK As Boolean

    Public CodiceDestinatario As String
    Public Titolo As String
    ''' <summary>
    ''' Filled by bnOk_Click only when the recipient code is "0000000"; otherwise it keeps whatever
    ''' value it had before.
    ''' </summary>
    Public PecDestinatario As String
    Public Email As String
    Public IDPaeseTrasmittente As String
    Public IdentificativoTrasmittente As String
    ''' <summary>
    ''' Copied into txProgressivoInvio during Inizializza, so it must be set before that call.
    ''' </summary>
    Public ProgressivoInvio As String
    ''' <summary>
    ''' Chooses the branch in Inizializza: True restores previously saved extra data, False loads
    ''' seller data and default contact details.
    ''' </summary>
    Public bCaricato As Boolean

    ''' <summary>
    ''' Sender identity used in Inizializza only when both bNamirialConfigurato and
    ''' bDatiTrasmittente are True.
    ''' </summary>
    Private Const TrasmittenteNamirial As String = "02046570426"
    Private Const EmailNamirial As String = "fattura@trasmittente.example"
    Private Const TelefonoNamirial As String = "0490000000"

    ''' <summary>
    ''' Compared with "EE" in ControllaParametri, where that value waives the requirement for the
    ''' buyer's VAT number or tax code.
    ''' </summary>
    Private ProvinciaCessionario As String
    ''' <summary>
    ''' Receives the index of the selected document type, so 1 is the first TD entry and 0, the
    ''' blank row, never passes validation.
    ''' </summary>
    Public CodTipoParcella As Integer

    ''' <summary>
    ''' Fills the combos, loads the data in a fixed order, then mirrors ListaVociDaElaborare into
    ''' the two line lists; CaricaParcella, CaricaCessionario and CaricaVoci must run before the
    ''' list loop because that loop reads what CaricaVoci appended.
    ''' </summary>
    Public Sub Inizializza()
        ' in questo modo ordino in maniera discendente
        Me.lvAltriDatiVoci.Sorting = SortOrder.Descending

        ' The three country combos get the same list in the same order, so index positions match
        ' across them; "IT" is the nineteenth entry, index 18.
        Me.cbCodPaese.Items.Clear()
        Me.cbCodPaese.Items.Add("AL")
        Me.cbCodPaese.Items.Add("AT")
        Me.cbCodPaese.Items.Add("BE")
        Me.cbCodPaese.Items.Add("BG")
        Me.cbCodPaese.Items.Add("CH")
        Me.cbCodPaese.Items.Add("CY")
        Me.cbCodPaese.Items.Add("CZ")
        Me.cbCodPaese.Items.Add("DE")
        Me.cbCodPaese.Items.Add("DK")
        Me.cbCodPaese.Items.Add("EE")
        Me.cbCodPaese.Items.Add("EL")
        Me.cbCodPaese.Items.Add("ES")
        Me.cbCodPaese.Items.Add("FI")
        Me.cbCodPaese.Items.Add("FR")
        Me.cbCodPaese.Items.Add("GB")
        Me.cbCodPaese.Items.Add("HR")
        Me.cbCodPaese.Items.Add("HU")
        Me.cbCodPaese.Items.Add("IE")
        Me.cbCodPaese.Items.Add("IT")
        Me.cbCodPaese.Items.Add("LT")
        Me.cbCodPaese.Items.Add("LU")
        Me.cbCodPaese.Items.Add("LV")
        Me.cbCodPaese.Items.Add("MT")
        Me.cbCodPaese.Items.Add("NL")
        Me.cbCodPaese.Items.Add("OO")
        Me.cbCodPaese.Items.Add("PL")
        Me.cbCodPaese.Items.Add("PT")
        Me.cbCodPaese.Items.Add("RO")
        Me.cbCodPaese.Items.Add("SE")
        Me.cbCodPaese.Items.Add("SI")
        Me.cbCodPaese.Items.Add("SK")
        Me.cbCodPaese.Items.Add("SM")

        Me.cbStatoCedente.Items.Clear()
        Me.cbStatoCedente.Items.Add("AL")
        Me.cbStatoCedente.Items.Add("AT")
        Me.cbStatoCedente.Items.Add("BE")
        Me.cbStatoCedente.Items.Add("BG")
        Me.cbStatoCedente.Items.Add("CH")
        Me.cbStatoCedente.Items.Add("CY")
        Me.cbStatoCedente.Items.Add("CZ")
        Me.cbStatoCedente.Items.Add("DE")
        Me.cbStatoCedente.Items.Add("DK")
        Me.cbStatoCedente.Items.Add("EE")
        Me.cbStatoCedente.Items.Add("EL")
        Me.cbStatoCedente.Items.Add("ES")
        Me.cbStatoCedente.Items.Add("FI")
        Me.cbStatoCedente.Items.Add("FR")
        Me.cbStatoCedente.Items.Add("GB")
        Me.cbStatoCedente.Items.Add("HR")
        Me.cbStatoCedente.Items.Add("HU")
        Me.cbStatoCedente.Items.Add("IE")
        Me.cbStatoCedente.Items.Add("IT")
        Me.cbStatoCedente.Items.Add("LT")
        Me.cbStatoCedente.Items.Add("LU")
        Me.cbStatoCedente.Items.Add("LV")
        Me.cbStatoCedente.Items.Add("MT")
        Me.cbStatoCedente.Items.Add("NL")
        Me.cbStatoCedente.Items.Add("OO")
        Me.cbStatoCedente.Items.Add("PL")
        Me.cbStatoCedente.Items.Add("PT")
        Me.cbStatoCedente.Items.Add("RO")
        Me.cbStatoCedente.Items.Add("SE")
        Me.cbStatoCedente.Items.Add("SI")
        Me.cbStatoCedente.Items.Add("SK")
        Me.cbStatoCedente.Items.Add("SM")

        Me.cbCodPaeseRapprFiscCessionario.Items.Clear()
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("AL")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("AT")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("BE")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("BG")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("CH")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("CY")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("CZ")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("DE")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("DK")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("EE")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("EL")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("ES")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("FI")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("FR")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("GB")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("HR")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("HU")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("IE")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("IT")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("LT")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("LU")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("LV")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("MT")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("NL")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("OO")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("PL")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("PT")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("RO")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("SE")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("SI")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("SK")
        Me.cbCodPaeseRapprFiscCessionario.Items.Add("SM")

        Me.cbTIpoDocumento.Items.Clear()
        Me.cbTIpoDocumento.Items.Add("")
        Me.cbTIpoDocumento.Items.Add("TD16 integrazione fattura reverse charge interno")
        Me.cbTIpoDocumento.Items.Add("TD17 integrazione/autofattura per acquisto servizi dall'estero")
        Me.cbTIpoDocumento.Items.Add("TD18 integrazione per acquisto di beni intracomunitari")
        Me.cbTIpoDocumento.Items.Add("TD19 integrazione/autofattura per acquisto di beni ex art.17 c.2 DPR 633/72")
        ' The extra TD28 entry appears only when the clock has reached a fixed cut-off date;
        ' Date.Parse reads that string with the current culture, so day and month order depends on
        ' regional settings.
        If Date.Now >= Date.Parse("01/10/2022") Then
            Me.cbTIpoDocumento.Items.Add("TD28 acquisti da San Marino con IVA (fattura cartacea)")
        End If

        Me.cbPersonaRapprFiscCessionario.Items.Clear()
        Me.cbPersonaRapprFiscCessionario.Items.Add("Fisica")
        Me.cbPersonaRapprFiscCessionario.Items.Add("Giuridica")

        Me.cbSoggettoEmittente.Items.Clear()
        Me.cbSoggettoEmittente.Items.Add("CC - cessionario/committente")
        Me.cbSoggettoEmittente.Items.Add("TZ - terzo")

        ' Setting the default person type before loading means saved data loaded later can
        ' overwrite it.
        Me.txProgressivoInvio.Text = ProgressivoInvio

        'imposto nella combo quello di default
        Me.cbPersonaRapprFiscCessionario.SelectedIndex = 0
        Call CaricaParcella()

        Call CaricaCessionario()

        Call CaricaVoci()

        If Me.bCaricato Then
            ' When data was already saved, the seller, sender country and contact fields come from
            ' it rather than from the defaults below.
            Call CaricaParcellaDatiIntegrativiXML()
        Else
            Dim IDRapporto As Long = Me.CaricaCedenteEDocumentoCollegato()
            Call Me.CaricaCedente(IDRapporto)
            'imposto nella combo quello di default
            Me.cbPersonaRapprFiscCessionario.SelectedIndex = 0
            ' Index 18 selects "IT" in the list built above.
            Me.cbCodPaese.SelectedIndex = 18

            ' Both flags must be True to use the built-in sender constants; otherwise email and
            ' phone come from the registry values that Termina writes.
            If bNamirialConfigurato And bDatiTrasmittente Then
                Me.MaskedTxtPIVATrasmittente.Text = TrasmittenteNamirial
                Me.MaskedTxtEmail.Text = EmailNamirial
                Me.txTelefono.Text = TelefonoNamirial
            Else
                If m_Protesti Then
                    Me.MaskedTxtEmail.Text = WKSystem.WKServicesLibrary.WKRegistry.GetKeyValue(Me.gRegParcelle, "Email")
                    Me.txTelefono.Text = WKSystem.WKServicesLibrary.WKRegistry.GetKeyValue(Me.gRegParcelle, "Telefono")
                Else
                    Me.MaskedTxtEmail.Text = WKSystem.WKServicesLibrary.WKRegistry.GetKeyValue("HKEY_CURRENT_USER\Software\PelsaFen\Notaro98\Parcelle", "Email")
                    Me.txTelefono.Text = WKSystem.WKServicesLibrary.WKRegistry.GetKeyValue("HKEY_CURRENT_USER\Software\PelsaFen\Notaro98\Parcelle", "Telefono")
                End If
            End If

        End If

        Me.lvVoci.Items.Clear()
        Me.lvVociPerAltriDati.Items.Clear()
        ' Each line is added to two lists with their own BeginUpdate/EndUpdate pair; the SubItems
        ' order is positional, so code that reads these rows by column index relies on it.
        For Each objVoci As CVociFE In Me.ListaVociDaElaborare
            Me.lvVoci.BeginUpdate()
            With Me.lvVoci.Items.Add(objVoci.DescrizioneDettaglio)
                ' Detail lines (IDVoceDettaglio not 0) show the taxable amount, or the non-taxable
                ' amount when the taxable one is 0; other lines use the aggregate amounts the same
                ' way. For example ID 5, taxable 0, non-taxable 100 shows 100 in the culture's "n"
                ' format.
                .SubItems.Add(String.Format("{0:n}", IIf(objVoci.IDVoceDettaglio <> 0, IIf(objVoci.ImportoImponibile <> 0, objVoci.ImportoImponibile, objVoci.ImportoNonImponibile), IIf(objVoci.ImportoImponibileAggregato <> 0, objVoci.ImportoImponibileAggregato, objVoci.ImportoNonImponibileAggregato))))
                If objVoci.DataInizioPeriodo <> "" Then
                    .SubItems.Add(objVoci.DataInizioPeriodo)
                Else
                    .SubItems.Add("")
                End If

                If objVoci.DataFinePeriodo <> "" Then
                    .SubItems.Add(objVoci.DataFinePeriodo)
                Else
                    .SubItems.Add("")
                End If

                If objVoci.RiferimentoAmministrativo <> "" Then
                    .SubItems.Add(objVoci.RiferimentoAmministrativo)
                Else
                    .SubItems.Add("")
                End If

                .SubItems.Add(objVoci.IDVoceDettaglio)
                .SubItems.Add(objVoci.NroLinea)
                .SubItems.Add(objVoci.Natura)
                .SubItems.Add(objVoci.AliquotaIva)
                .SubItems.Add(objVoci.RiferimentoNormativo)

                .EnsureVisible()
            End With
            Me.lvVoci.EndUpdate()

            Me.lvVociPerAltriDati.BeginUpdate()
            ' The second list describes aggregate lines with DescrizioneAggregato, whereas the
            ' first list always uses DescrizioneDettaglio.
            With Me.lvVociPerAltriDati.Items.Add(IIf(objVoci.IDVoceDettaglio <> 0, objVoci.DescrizioneDettaglio, objVoci.DescrizioneAggregato))
                .SubItems.Add(String.Format("{0:n}", IIf(objVoci.IDVoceDettaglio <> 0, IIf(objVoci.ImportoImponibile <> 0, objVoci.ImportoImponibile, objVoci.ImportoNonImponibile), IIf(objVoci.ImportoImponibileAggregato <> 0, objVoci.ImportoImponibileAggregato, objVoci.ImportoNonImponibileAggregato))))
                .SubItems.Add(objVoci.NroLinea)
                .EnsureVisible()
            End With
            Me.lvVociPerAltriDati.EndUpdate()
        Next
        ' With the option checked and at least one line, the first row is selected and
        ' SelezionaLVVoci runs, so the detail fields start on that row.
        If Me.chkVoci.Checked AndAlso Me.lvVoci.Items.Count > 0 Then
            lvVoci.TopItem.Selected = True
            lvVoci.Items.Item(0).Selected = True
            lvVoci.Select()
            Call SelezionaLVVoci()
        End If

        ' The PEC box is enabled only for the all-zero recipient code; for any other code it keeps
        ' its designer state.
        If Me.txCodiceDestinatario.Text = "0000000" Then
            Me.MaskedTxtPEC.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Returns True when Information_Schema lists a table named PerFondi; it returns False both
    ''' when the reader comes back Nothing and when there is no row.
    ''' </summary>
    Private Function EsisteTabellaFondi() As Boolean
        Dim objRs As WKSystem.WKData.WKDR
        Dim Result As Boolean

        objRs = Me.m_Conn.OpenDR("SELECT * FROM Information_Schema.Tables WHERE Table_name = 'PerFondi'")

        If Not objRs Is Nothing Then
            If Not objRs.eof Then
                Result = True
            Else
                Result = False
            End If
            objRs.Close()
        End If
        objRs = Nothing

        EsisteTabellaFondi = Result
    End Function

#Region "Generazione fattura"
    ''' <summary>
    ''' Only the first of the first four missing items is reported, because they form an If/ElseIf
    ''' chain, but document type and seller country are appended on top. For example, an empty
    ''' sender code plus no document type gives "il codice fiscale del trasmittente. il tipo
    ''' documento".
    ''' </summary>
    Private Function ControllaParametri() As Boolean
        Dim Msg As String = ""

        If Me.MaskedTxtPIVATrasmittente.Text = "" Then
            Msg = "il codice fiscale del trasmittente."
        ElseIf Me.txProgressivoInvio.Text = "" Then
            Msg = "il progressivo invio."
        ElseIf Me.txCodiceDestinatario.Text = "" And Me.MaskedTxtPEC.Text.Trim = "" Then
            Msg = "Codice destinatario o PEC del cessionario. In assenza di tali informazioni è necessario specificare 0000000 come codice destinatario"
        ElseIf Me.lbPIvaCessionario.Text = "" And Me.lbCFCessionario.Text = "" And Me.ProvinciaCessionario <> "EE" Then
            Msg = "partita iva o codice fiscale del cessionario"
        End If

        ' SelectedIndex 0 is the blank first entry and -1 means nothing is selected; both count as
        ' missing.
        If Me.cbTIpoDocumento.SelectedIndex <= 0 Then
            If Msg <> "" Then
                Msg = Msg & " il tipo documento"
            Else
                Msg = "il tipo documento"
            End If
        End If

        'Ordinativo elettronico 77 Gestire STR (STABILE ORGANIZZAZIONE CEDENTE)
        If Me.cbStatoCedente.Text = "" Then
            If Msg <> "" Then
                Msg = Msg & " lo stato del cedente"
            Else
                Msg = " lo stato del cedente"
            End If
        End If

        If Msg <> "" Then
            ControllaParametri = False
            MsgBox("Attenzione! Inserire " & Msg, MsgBoxStyle.Information, "Parametri")
        Else
            ControllaParametri = True
            ' Runs only when validation passed, so the filled-in code is shown in the box and
            ' bnOk_Click reads it straight after, which routes the PEC into PecDestinatario.
            Dim CodDestinatario As String = Me.txCodiceDestinatario.Text
            If CodDestinatario.Trim.Length = 0 And Me.MaskedTxtPEC.Text.Trim <> "" Then
                'valorizzo il codice destinatario se è vuoto
                'per indicare all'utente di cambiarlo lo visualizzo comunque
                Me.txCodiceDestinatario.Text = "0000000"
                ControllaParametri = True
            End If
        End If

    End Function
#End Region

    ''' <summary>
    ''' Copies the form values into the public fields the caller reads, logs the buyer's VAT number
    ''' and PEC, sets OK and hides the form instead of closing it, so the fields stay readable.
    ''' </summary>
    Private Sub bnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnOk.Click

        If ControllaParametri() Then

            Me.IDPaeseTrasmittente = Me.cbCodPaese.Text
            Me.IdentificativoTrasmittente = Me.MaskedTxtPIVATrasmittente.Text
            Me.CodiceDestinatario = Me.txCodiceDestinatario.Text
            Me.CodTipoParcella = Me.cbTIpoDocumento.SelectedIndex
            Me.Titolo = Me.txNominativoCedente.Text
            If Me.CodiceDestinatario = "0000000" Then
                Me.PecDestinatario = Me.MaskedTxtPEC.Text
            End If

            WKSystem.WKServicesLibrary.WKLogService.WriteLog("GALBEVIO_Utilita->bnOK", "Partita IVA = " & Me.lbPIvaCessionario.Text)

            WKSystem.WKServicesLibrary.WKLogService.WriteLog("GALBEVIO_Utilita->bnOK", "PEC = " & Me.MaskedTxtPEC.Text)

            Me.OK = True

            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Stores email, phone and sender tax code where Inizializza reads them back: under
    ''' gRegParcelle when m_Protesti is set, otherwise under a fixed HKEY_CURRENT_USER path. In the
    ''' gRegParcelle branch it also creates an empty RegimeFiscale value if that value is absent.
    ''' </summary>
    Public Sub Termina()
        If m_Protesti Then
            If Not WKRegistry.ExistKey(Me.gRegParcelle, "RegimeFiscale") Then WKRegistry.CreateKeyValue(Me.gRegParcelle, "RegimeFiscale", "")
            WKRegistry.SetKeyValue(Me.gRegParcelle, "Email", Me.MaskedTxtEmail.Text)
            WKRegistry.SetKeyValue(Me.gRegParcelle, "Telefono", Me.txTelefono.Text)
            WKRegistry.SetKeyValue(Me.gRegParcelle, "CodFiscaleTrasmittente", Me.MaskedTxtPIVATrasmittente.Text)
        Else
            WKRegistry.SetKeyValue("HKEY_CURRENT_USER\Software\PelsaFen\Notaro98\Parcelle", "Email", Me.MaskedTxtEmail.Text)
            WKRegistry.SetKeyValue("HKEY_CURRENT_USER\Software\PelsaFen\Notaro98\Parcelle", "Telefono", Me.txTelefono.Text)
            WKRegistry.SetKeyValue("HKEY_CURRENT_USER\Software\PelsaFen\Notaro98\Parcelle", "CodFiscaleTrasmittente", Me.MaskedTxtPIVATrasmittente.Text)
        End If

    End Sub

    ''' <summary>
    ''' Hides the form with OK False; the values typed so far stay in the controls until the form is
    ''' disposed.
    ''' </summary>
    Private Sub bnAnnulla_Click(sender As Object, ByVal e As System.EventArgs) Handles bnAnnulla.Click
        MsgBox("I dati inseriti non verranno salvati", MsgBoxStyle.Information, "Parametri")
        Me.OK = False
        Me.Hide()
    End Sub

    Private Sub frmFatturaElettronica_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Focus()
    End Sub


    ''' <summary>
    ''' Clearing FileName before ShowDialog means a cancelled dialog leaves it empty, so nothing is
    ''' added; the dialog result itself is not checked.
    ''' </summary>
    Private Sub bnAggiungi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnAggiungi.Click
        Me.OpenFileDialog1.Filter = "Tutti file (*.*)|*.*"
        Me.OpenFileDialog1.InitialDirectory = Application.StartupPath
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.Title = "Selezionare un file"

        Me.OpenFileDialog1.ShowDialog()

        If Me.OpenFileDialog1.FileName <> "" Then
            Dim strNomeFile As String = Me.OpenFileDialog1.FileName

            'Devo recuperare la descrizione del file.
            Dim Desc As String
            Dim shp As New Shell32.Shell
            Dim sf As Shell32.Folder

            ' Desc is taken from shell detail column 2 of the chosen file; if the folder or item
            ' cannot be resolved, Desc is never assigned.
            sf = shp.NameSpace(System.IO.Path.GetDirectoryName(strNomeFile))
            If Not sf Is Nothing Then
                Dim sfi As Shell32.FolderItem
                sfi = sf.ParseName(System.IO.Path.GetFileName(strNomeFile))
                If Not sfi Is Nothing Then
                    Desc = sf.GetDetailsOf(sfi, 2)
                End If
                sfi = Nothing
            End If
            sf = Nothing
            shp = Nothing

            'Inserisco il file all'interno della lista degli allegati.
            Me.lvAllegati.BeginUpdate()
            ' Row layout: file name, extension without the dot, shell description, full path.
            With Me.lvAllegati.Items.Add(System.IO.Path.GetFileName(strNomeFile))
                .SubItems.Add(Replace(System.IO.Path.GetExtension(strNomeFile), ".", ""))
                .SubItems.Add(Desc)
                .SubItems.Add(strNomeFile)
                .EnsureVisible()
            End With
            Me.lvAllegati.EndUpdate()
        End If
    End Sub

    ''' <summary>
    ''' Removes only the first selected attachment, even when more than one row is selected.
    ''' </summary>
    Private Sub bnElimina_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnElimina.Click
        If Me.lvAllegati.SelectedItems Is Nothing OrElse
                Me.lvAllegati.SelectedItems.Count <= 0 Then Exit Sub

        Dim Index As Long

        Index = Me.lvAllegati.SelectedItems(0).Index
        Me.lvAllegati.BeginUpdate()
        Me.lvAllegati.Items.RemoveAt(Index)
        Me.lvAllegati.EndUpdate()
    End Sub


    Private Sub MaskedTxtEmail_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTxtEmail.Leave
        Me.ErrorProvider1.SetError(Me.MaskedTxtEmail, "")

        If Me.MaskedTxtEmail.Text <> String.Empty Then
            'Controllo che ci sia la presenza della chiocciola (@) e successivamente del sito.
            Dim checkEmail As New System.Text.RegularExpressions.Regex("[\w\-.]+@[\w\-]+(\.[\w\-]+)+")
            If Not checkEmail.IsMatch(Me.MaskedTxtEmail.Text) Then
                ErrorProvider1.SetError(Me.MaskedTxtEmail, "Inserire un indirizzo email valido.")
            End If
        End If
    End Sub


    Private Sub MaskedTxtPIVATrasmittente_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTxtPIVATrasmittente.Leave
        Me.ErrorProvider1.SetError(Me.MaskedTxtPIVATrasmittente, "")

        ' Accepts either a 16-character tax code pattern (six letters, two digits, a letter, two
        ' digits, a letter, three digits, a letter) or exactly eleven digits; for example
        ' 12345678901 fails the first pattern and passes the second.
        Dim check As New System.Text.RegularExpressions.Regex("^[a-zA-Z]{6}[0-9]{2}[a-zA-Z][0-9]{2}[a-zA-Z][0-9]{3}[a-zA-Z]$")
        If Not check.IsMatch(Me.MaskedTxtPIVATrasmittente.Text) Then
            Dim check2 As New System.Text.RegularExpressions.Regex("^[0-9]{11}$")
            If Not check2.IsMatch(Me.MaskedTxtPIVATrasmittente.Text) Then
                ErrorProvider1.SetError(Me.MaskedTxtPIVATrasmittente, "Inserire un codice fiscale o una partita iva validi")
            Else
                ErrorProvider1.SetError(Me.MaskedTxtPIVATrasmittente, "")
            End If
        Else
            ErrorProvider1.SetError(Me.MaskedTxtPIVATrasmittente, "")
        End If

    End Sub

    ''' <summary>
    ''' Uses the same unanchored email pattern as MaskedTxtEmail_Leave; this handler has no Handles
    ''' clause, so it runs only if it is attached elsewhere.
    ''' </summary>
    Private Sub MaskedTxtPEC_Leave(sender As Object, e As EventArgs)
        Me.ErrorProvider1.SetError(Me.MaskedTxtPEC, "")

        If Me.MaskedTxtPEC.Text <> String.Empty Then
            'Controllo che ci sia la presenza della chiocciola (@) e successivamente del sito.
            Dim checkEmail As New System.Text.RegularExpressions.Regex("[\w\-.]+@[\w\-]+(\.[\w\-]+)+")
            If Not checkEmail.IsMatch(Me.MaskedTxtPEC.Text) Then
                ErrorProvider1.SetError(Me.MaskedTxtPEC, "Inserire un indirizzo di mail valido")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads the VAT lines of the fee note ordered by rate, numbers them from 1 in NroLinea, and
    ''' appends them to ListaVociDaElaborare. A line whose rate is above 0 and whose VAT table gives
    ''' a nature code gets an empty Natura; otherwise Natura takes that code.
    ''' </summary>
    Private Sub CaricaVoci()
        Dim m_ListaVociDaElaborare As New List(Of CVociFE)
        Dim aliquota As Integer
        Dim objrs As WKSystem.WKData.WKDR
        Dim cmd As String
        Dim objVoci As CVociFE
        Dim VociAInteraAliquota As CVociFE
        Dim flaggaIntera As Boolean
        Dim MsgAliquotaIntera As String
        Dim NroLinea As Long

        cmd = " SELECT * FROM PrimaNotaAliquote inner join TabIva on TabIva.iva_Codice=PrimaNotaAliquote.pra_CodiceAliquota INNER JOIN PrimaNota ON PrimaNota.pri_ID = PrimaNotaAliquote.pra_IDPrimaNota " &
                "Where PrimaNotaAliquote.pra_IDPrimaNota=" & Me.IDParcella & " ORDER BY pra_Aliquota "
        objrs = Me.m_Conn.OpenDR(cmd)
        NroLinea = 0
        If Not objrs Is Nothing Then
            Do While Not objrs.eof
                objVoci = New CVociFE
                objVoci.IDVoceDettaglio = objrs.Field("pra_ID")
                objVoci.ImportoImponibile = objrs.Field("pra_Imponibile")
                objVoci.DescrizioneDettaglio = objrs.Field("pri_Descrizione")
                objVoci.AliquotaIva = objrs.Field("pra_Aliquota")
                flaggaIntera = False

                ' aliquota starts at 0, so the first positive rate always counts as a change. For
                ' rates 4, 4, 10, each with a nature code, the first 4 and the 10 enter the local
                ' list, giving two warnings.
                If objrs.Field("pra_Aliquota") > 0 And objrs.Field("iva_CodNaturaFE") <> "" Then
                    flaggaIntera = True
                    If aliquota <> objrs.Field("pra_Aliquota") Then
                        VociAInteraAliquota = New CVociFE
                        ' Cambio di aliquota 
                        aliquota = objrs.Field("pra_Aliquota")
                        VociAInteraAliquota.CodiceAliquota = objrs.Field("pra_CodiceAliquota")
                        VociAInteraAliquota.AliquotaIva = objrs.Field("pra_Aliquota")
                        ' The local list keeps the line object itself, so the later CodiceAliquota
                        ' assignment on that line is what the warning loop reads.
                        m_ListaVociDaElaborare.Add(objVoci)
                    End If
                End If
                If flaggaIntera = True Then
                    objVoci.Natura = ""
                Else
                    objVoci.Natura = objrs.Field("iva_CodNaturaFE")
                End If
                objVoci.Imposta = objrs.Field("pra_Imposta")
                objVoci.CodiceAliquota = objrs.Field("pra_CodiceAliquota")
                objVoci.ListaAltriDatiGestionali = New List(Of CAltriDatiGestionali)
                NroLinea = NroLinea + 1
                objVoci.NroLinea = NroLinea
                Me.ListaVociDaElaborare.Add(objVoci)
                objVoci = Nothing
            Loop
            objrs.close()
            objrs.dispose()
        End If
        objrs = Nothing

        ' Builds one warning per positive rate found with a nature code, and shows it only when at
        ' least one exists.
        For Each VociAInteraAliquota In m_ListaVociDaElaborare
            MsgAliquotaIntera = vbNewLine & MsgAliquotaIntera & "    per l'aliquota IVA " & VociAInteraAliquota.CodiceAliquota & ": IVA " & VociAInteraAliquota.AliquotaIva & "%, non verrà valorizzata alcuna natura IVA in quanto l'aliquota è maggiore di 0."
        Next
        If MsgAliquotaIntera <> "" Then
            MsgBox("Attenzione, nell'autofattura verrà indicato: " & MsgAliquotaIntera, MsgBoxStyle.Information, "Fattura elettronica")
        End If
    End Sub

End Class
