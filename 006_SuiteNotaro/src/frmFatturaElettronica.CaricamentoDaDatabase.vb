' Fills the electronic-invoice form from the database. The transferee block comes from
' configuration rows, the supplier block from the Persone table, and the parcel header from
' PrimaNota. A linked-invoice row comes from PrimaNota joined with itself. CaricaCessionario,
' CaricaCedente and CaricaParcella first blank most of their controls, then copy one record's
' columns into them. CaricaCedenteEDocumentoCollegato returns the person ID of the linked
' document, a Long matching CaricaCedente's parameter. Both parcel queries filter on the
' form-level IDParcella. CaricaParcella also writes the shared FECodTipoParcella,
' isSoggSplitPayment and txProgressivoInvio. Because of Option Compare Text, every string
' comparison here ignores case, including the Select Case keys and the "G"/"F" tests.
Option Compare Text
Imports WKSystem
Imports WKSystem.WKData
Imports WKSystem.WKServicesLibrary
Imports WKI.FATTELE.Namirial
Imports WKI.FATTELE.ITA.XML.FatturaOrdinaria
Imports System.Math
Imports System.ServiceModel.Dispatcher

Partial Public Class frmFatturaElettronica
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the transferee from configuration rows, each keyed AFE_*, and routes each value to a
    ''' control by its key. AFE_Stato and AFE_Email are fetched but match no Case, so they are
    ''' ignored. The province, CAP, fiscal regime, recipient code and PEC controls are not blanked
    ''' at the start, so they keep their previous text when their key is missing. After loading, the
    ''' name and address labels may be fixed to two lines and the labels beneath them moved down.
    ''' </summary>
    Private Sub CaricaCessionario()

        lbNominativoCessionario.Text = String.Empty
        lbComuneCessionario.Text = String.Empty
        lbIndirizzoCessionario.Text = String.Empty
        lbCFCessionario.Text = String.Empty
        lbPIvaCessionario.Text = String.Empty
        lbNome.Text = String.Empty
        ' Resets the form-level idPersona; nothing in this method assigns it again.
        idPersona = 0

        ' Vertical offset in pixels for the controls below a wrapped label. It starts at 0, so
        ' when neither width range matches, nothing is moved or resized.
        Dim intCorrezioine As Integer
        Dim Dr1 As WKDR

        ' There is no ORDER BY, so rows arrive in any order. The Select Case makes order
        ' irrelevant, but if a key appeared twice, the last row read would win.
        Dim strSQL1 As String = "SELECT con_codice, con_Valore FROM Configurazioni WHERE con_codice in ('AFE_CognomeDenominazione', 'AFE_Nome','AFE_Tipo','AFE_Comune', 'AFE_Indirizzo', 'AFE_Provincia', 'AFE_CAP', 'AFE_CodiceFiscale', 'AFE_PartitaIva', 'AFE_RegimeFiscale', 'AFE_CodiceDestinatario', 'AFE_PEC', 'AFE_Stato', 'AFE_Email')"
        Dr1 = m_Conn.OpenDR(strSQL1)

        Dim strNomeCessionario As String = String.Empty
        Dim strNome As String = String.Empty
        Dim strComune As String = String.Empty
        Dim strIndirizzo As String = String.Empty
        Dim strProvincia As String = String.Empty
        Dim strCodiceFiscale As String = String.Empty
        Dim strStato As String = String.Empty
        Dim Cessionario_CodiceParamtro As String
        Dim strTipo As String = String.Empty

        ' When OpenDR yields Nothing, the labels cleared above stay empty and the layout checks
        ' below run on those empty labels.
        If Not Dr1 Is Nothing Then
            While Not Dr1.eof
                Cessionario_CodiceParamtro = Dr1.Field("con_codice").ToString
                Select Case Cessionario_CodiceParamtro
                    Case "AFE_CognomeDenominazione"
                        lbNominativoCessionario.Text = Dr1.Field("con_Valore")
                    Case "AFE_Nome"
                        lbNome.Text = Dr1.Field("con_Valore")
                    Case "AFE_Tipo"
                        ' The type is kept only locally; it decides below whether the first-name
                        ' label is shown.
                        strTipo = Dr1.Field("con_Valore")
                    Case "AFE_Comune"
                        lbComuneCessionario.Text = Dr1.Field("con_Valore")
                    Case "AFE_Indirizzo"
                        lbIndirizzoCessionario.Text = Dr1.Field("con_Valore")
                    Case "AFE_Provincia"
                        lbProvCessionario.Text = Dr1.Field("con_Valore")
                    Case "AFE_CAP"
                        lbCapCessionario.Text = Dr1.Field("con_Valore")
                    Case "AFE_CodiceFiscale"
                        lbCFCessionario.Text = Dr1.Field("con_Valore")
                    Case "AFE_PartitaIva"
                        lbPIvaCessionario.Text = Dr1.Field("con_Valore")
                    Case "AFE_RegimeFiscale"
                        txRegimeFiscale.Text = Dr1.Field("con_Valore")
                    Case "AFE_CodiceDestinatario"
                        txCodiceDestinatario.Text = Dr1.Field("con_Valore")
                    Case "AFE_PEC"
                        MaskedTxtPEC.Text = Dr1.Field("con_Valore")
                End Select
            End While
            Dr1.Close()
            Dr1.Dispose()
        End If
        Dr1 = Nothing

        ' Type G hides the separate first-name label. Any other value, or a missing key, leaves
        ' the label's visibility as it already was; it is never set back to visible here.
        If strTipo = "G" Then
            lbNome.Visible = False
        End If

        ' The label's current Width is used as a measure of its text length. Worked example: width
        ' 250 gives offset 16, so the label becomes 160×32 and wraps onto two lines, and the
        ' controls below drop 16 px. Width 400 gives offset 20 and a 160×40 box. Widths up to 160,
        ' or from 300 to 350, leave the offset at 0.
        If lbNominativoCessionario.Width > 160 And lbNominativoCessionario.Width < 300 Then
            intCorrezioine = 16
        ElseIf lbNominativoCessionario.Width > 350 Then
            intCorrezioine = 20
        End If

        If intCorrezioine > 0 Then
            lbNominativoCessionario.AutoSize = False
            lbNominativoCessionario.MaximumSize = New Size(160, (intCorrezioine * 2))
            lbNominativoCessionario.Size = New Size(160, (intCorrezioine * 2))
            ' The address label is moved together with the rows under the name, because it sits
            ' below the name.
            lbIndirizzoCessionario.Top = lbIndirizzoCessionario.Top + intCorrezioine
            lbComuneCessionario.Top = lbComuneCessionario.Top + intCorrezioine
            lbCFCessionario.Top = lbCFCessionario.Top + intCorrezioine
            lbPIvaCessionario.Top = lbPIvaCessionario.Top + intCorrezioine
            Label26.Top = Label26.Top + intCorrezioine
            Label27.Top = Label27.Top + intCorrezioine
            Label28.Top = Label28.Top + intCorrezioine
            Label29.Top = Label29.Top + intCorrezioine
        End If

        ' Reset so that the name's offset does not also apply to the address check.
        intCorrezioine = 0

        ' Same two-tier rule for the address. Here neither the address label itself nor Label26 is
        ' moved; only the controls from the municipality down shift.
        If lbIndirizzoCessionario.Width > 160 And lbIndirizzoCessionario.Width < 300 Then
            intCorrezioine = 16
        ElseIf lbIndirizzoCessionario.Width > 350 Then
            intCorrezioine = 20
        End If

        If intCorrezioine > 0 Then
            lbIndirizzoCessionario.AutoSize = False
            lbIndirizzoCessionario.MaximumSize = New Size(160, (intCorrezioine * 2))
            lbIndirizzoCessionario.Size = New Size(160, (intCorrezioine * 2))
            lbComuneCessionario.Top = lbComuneCessionario.Top + intCorrezioine
            lbCFCessionario.Top = lbCFCessionario.Top + intCorrezioine
            lbPIvaCessionario.Top = lbPIvaCessionario.Top + intCorrezioine
            Label27.Top = Label27.Top + intCorrezioine
            Label28.Top = Label28.Top + intCorrezioine
            Label29.Top = Label29.Top + intCorrezioine

        End If
        ' The VAT number and PEC are logged after loading, so the log records the values actually
        ' shown.
        WKLogService.WriteLog("WKSN_Utilita->CaricaCessionario", "Partita IVA = " & Me.lbPIvaCessionario.Text)
        WKLogService.WriteLog("WKSN_Utilita->CaricaCessionario", "PEC = " & Me.MaskedTxtPEC.Text)

    End Sub

    ''' <summary>
    ''' Loads the supplier from Persone by person ID into the text boxes, then applies the same
    ''' two-line widening as the transferee block. The loop copies every returned row, so if several
    ''' rows matched, the last one's values would remain. The province and CAP boxes are not blanked
    ''' first.
    ''' </summary>
    Private Sub CaricaCedente(IDPers As Long)

        txNominativoCedente.Text = String.Empty
        txNomeCedente.Text = String.Empty
        txIndCedente.Text = String.Empty
        txComuneCedente.Text = String.Empty
        txPICedente.Text = String.Empty
        txCodFiscaleCedente.Text = String.Empty
        txSiglaPICedente.Text = String.Empty

        Dim Dr As WKDR
        ' IDPers is a Long, so it is concatenated as a bare numeric literal without quotes.
        Dim strSql As String = "SELECT *  FROM Persone  " _
                & "Where per_ID =" & IDPers
        Dr = m_Conn.OpenDR(strSql)

        If Not Dr Is Nothing Then
            While Not Dr.eof

                'nominativo cedente
                If Dr.Field("per_Tipo") = "G" Then
                    ' As with the transferee, type G hides the first-name box and nothing here
                    ' shows it again.
                    txNomeCedente.Visible = False
                End If
                txNominativoCedente.Text = Dr.Field("per_Cognome")
                txNomeCedente.Text = Dr.Field("per_Nome")

                ' The house number is appended after a comma only when it is non-empty. For
                ' example, street "Via Roma" with number "12" gives "Via Roma,12".
                txIndCedente.Text = Dr.Field("per_Indirizzo") & IIf(Dr.Field("per_NumeroCivico") <> "", "," & Dr.Field("per_NumeroCivico"), "")
                txComuneCedente.Text = Dr.Field("per_Sede")

                ' If the first two characters are numeric, the number is treated as domestic: the
                ' prefix is "IT" and the whole string is the code. Otherwise the first two
                ' characters are the country prefix and the rest is the code. For example,
                ' "DE123456789" splits into "DE" and "123456789". An empty VAT field is not
                ' numeric, so both boxes end up empty.
                If IsNumeric(Mid(Dr.Field("per_PartitaIva"), 1, 2)) = True Then
                    txSiglaPICedente.Text = "IT"
                    txPICedente.Text = Dr.Field("per_PartitaIva")
                Else
                    txSiglaPICedente.Text = Mid(Dr.Field("per_PartitaIva"), 1, 2)
                    txPICedente.Text = Mid(Dr.Field("per_PartitaIva"), 3)
                End If
                txCodFiscaleCedente.Text = Dr.Field("per_CodiceFiscale")

                ' An empty state or "ITALIA" (in any letter case) selects entry 18 of the combo.
                ' Any other state leaves the combo's selection unchanged.
                If Dr.Field("per_Stato") = "ITALIA" Or Dr.Field("per_Stato") = "" Then
                    cbStatoCedente.SelectedIndex = 18
                End If
                txProvCedente.Text = Dr.Field("per_Provincia")
                txCapCedente.Text = Dr.Field("per_Cap")
            End While
            Dr.Close()
            Dr.Dispose()
        End If
        Dr = Nothing
        ' Unlike the transferee block, any width above 160 uses a fixed 16 px offset. For example,
        ' width 200 becomes a 160×32 box and the controls below move 16 px.
        If txNominativoCedente.Width > 160 Then
            Dim intValoreCorrezione As Integer = 16
            txNominativoCedente.AutoSize = False
            txNominativoCedente.MaximumSize = New Size(160, (intValoreCorrezione * 2))
            txNominativoCedente.Size = New Size(160, (intValoreCorrezione * 2))
            txIndCedente.Top = txIndCedente.Top + intValoreCorrezione
            txComuneCedente.Top = txComuneCedente.Top + intValoreCorrezione
            txCodFiscaleCedente.Top = txCodFiscaleCedente.Top + intValoreCorrezione
            txRegimeFiscale.Top = txRegimeFiscale.Top + intValoreCorrezione
            Label18.Top = Label18.Top + intValoreCorrezione
            Label19.Top = Label19.Top + intValoreCorrezione
            Label20.Top = Label20.Top + intValoreCorrezione
            Label21.Top = Label21.Top + intValoreCorrezione
            Label24.Top = Label24.Top + intValoreCorrezione
        End If

        ' The address widening also moves the VAT box, which the name widening does not move. The
        ' two blocks add up, so the municipality box moves 32 px when both apply.
        If txIndCedente.Width > 160 Then
            Dim intValoreCorrezione As Integer = 16
            txIndCedente.AutoSize = False
            txIndCedente.MaximumSize = New Size(160, (intValoreCorrezione * 2))
            txIndCedente.Size = New Size(160, (intValoreCorrezione * 2))
            txComuneCedente.Top = txComuneCedente.Top + intValoreCorrezione
            txPICedente.Top = txPICedente.Top + intValoreCorrezione
            txCodFiscaleCedente.Top = txCodFiscaleCedente.Top + intValoreCorrezione
            txRegimeFiscale.Top = txRegimeFiscale.Top + intValoreCorrezione
            Label19.Top = Label19.Top + intValoreCorrezione
            Label20.Top = Label20.Top + intValoreCorrezione
            Label21.Top = Label21.Top + intValoreCorrezione
            Label24.Top = Label24.Top + intValoreCorrezione
        End If
    End Sub

    ''' <summary>
    ''' Looks up the invoice that the current parcel points to through pri_IDFatturaOrigine, with
    ''' that invoice's person and its optional XML record. When a row exists, it adds one "Dati
    ''' fatture collegate" row tagged DFC and writes the document reason (causale). It returns the
    ''' linked invoice's person ID, or 0 when there is no row or no reader. Only the first row is
    ''' read.
    ''' </summary>
    Private Function CaricaCedenteEDocumentoCollegato() As Long
        Dim Dr As WKDR
        Dim strSql As String = "SELECT        PrimaNota2.pri_NumDocumento AS NumDoc, PrimaNota2.pri_NumDocAlfaNum AS NumDocAlf, " _
                                   & "PrimaNota2.pri_LettDocumento AS Lettera, PrimaNota2.pri_IDPersona AS IDPers, " _
                                   & "DatiFatturaXML.dfx_CodiceSDIstr AS CodiceSDIstr, DatiFatturaXML.dfx_CodiceSDI AS CodiceSDI, ISNULL(DatiFatturaXML.dfx_DataSDI, '') AS DataSDI, " _
                                   & " PrimaNota2.pri_DataDocumento AS DataDoc, Persone.per_Cognome as Cognome, ISNULL(Persone.per_Nome, '') as Nome" _
                     & " FROM            PrimaNota AS PrimaNota1 INNER JOIN" _
                                   & " PrimaNota AS PrimaNota2 ON PrimaNota1.pri_IDFatturaOrigine = PrimaNota2.pri_ID" _
                                   & " INNER JOIN Persone ON PrimaNota2.pri_IDPersona = Persone.per_ID" _
                             & " LEFT OUTER JOIN DatiFatturaXML ON PrimaNota2.pri_ID = DatiFatturaXML.dfx_IDPrimaNota" _
                     & " Where PrimaNota1.pri_ID = " & IDParcella
        ' Stays 0 unless a linked row is found.
        Dim lngIDPersonaDocPrec As Long
        Dr = m_Conn.OpenDR(strSql)
        Dim strNumero As String

        If Not Dr Is Nothing Then
            With Dr
                If Not .eof Then


                    lvAltriDatiVoci.BeginUpdate()

                    Dim itemFatturaCollegata As ListViewItem
                    itemFatturaCollegata = lvAltriDatiVoci.Items.Add("Dati fatture collegate")
                    ' Number priority: a non-empty, non-zero CodiceSDIstr first, then a non-empty,
                    ' non-zero CodiceSDI, then the internal number with its letter, then the
                    ' alphanumeric number. For example, CodiceSDIstr "0", NumDoc 12 and Lettera
                    ' "B" give "12B".
                    If Not String.IsNullOrEmpty(.Field("CodiceSDIstr")) Then
                        If .Field("CodiceSDIstr") = 0 Then
                            If .Field("NumDoc") > 0 Then
                                strNumero = .Field("NumDoc") & .Field("Lettera")
                            ElseIf .Field("NumDocAlf") <> "" Then
                                strNumero = .Field("NumDocAlf")
                            End If
                        Else
                            strNumero = .Field("CodiceSDIstr")
                        End If
                    ElseIf Not String.IsNullOrEmpty(.Field("CodiceSDI")) Then
                        If .Field("CodiceSDI") = 0 Then
                            If .Field("NumDoc") > 0 Then
                                strNumero = .Field("NumDoc") & .Field("Lettera")
                            ElseIf .Field("NumDocAlf") <> "" Then
                                strNumero = .Field("NumDocAlf")
                            End If
                        Else
                            strNumero = .Field("CodiceSDI")
                        End If
                    Else
                        If .Field("NumDoc") > 0 Then
                            strNumero = .Field("NumDoc") & .Field("Lettera")
                        ElseIf .Field("NumDocAlf") <> "" Then
                            strNumero = .Field("NumDocAlf")
                        End If
                    End If
                    ' The sub-item order matches the "Dati fatture collegate" rows built from XML:
                    ' line references, document ID, date, item number, job code, CUP, CIG, then
                    ' the type tag.
                    itemFatturaCollegata.SubItems.Add("")
                    itemFatturaCollegata.SubItems.Add(strNumero)
                    Dim dataFatt As Object
                    dataFatt = .Field("DataSDI")
                    ' A date of 01/01/1900 is treated as no SDI date, and the document date is
                    ' shown instead.
                    If dataFatt = "01/01/1900" Then
                        itemFatturaCollegata.SubItems.Add(.Field("DataDoc"))
                    Else
                        itemFatturaCollegata.SubItems.Add(.Field("DataSDI"))
                    End If
                    itemFatturaCollegata.SubItems.Add("")
                    itemFatturaCollegata.SubItems.Add("")
                    itemFatturaCollegata.SubItems.Add("")
                    itemFatturaCollegata.SubItems.Add("")
                    itemFatturaCollegata.SubItems.Add("DFC")
                    itemFatturaCollegata.EnsureVisible()
                    lngIDPersonaDocPrec = .Field("IDPers")
                    ' The reason text always uses the internal number, even when an SDI code was
                    ' shown in the list, so the number is chosen again here.
                    If .Field("NumDoc") > 0 Then
                        strNumero = .Field("NumDoc") & .Field("Lettera")
                    ElseIf .Field("NumDocAlf") <> "" Then
                        strNumero = .Field("NumDocAlf")
                    End If
                    Dim dataFatturaPrec As Date
                    dataFatturaPrec = .Field("DataDoc")
                    ' The first name and its leading space are added only when the name is
                    ' non-empty. The result reads "Fattura fornitore <Cognome> <Nome> n.12B del
                    ' dd-MM-yyyy".
                    txCausaleDocumento.Text = "Fattura fornitore " & .Field("Cognome") & IIf(.Field("Nome") <> "", " " & .Field("Nome"), "") _
                                               & " n." & strNumero & " del " & dataFatturaPrec.ToString("dd-MM-yyyy")
                    itemFatturaCollegata = Nothing
                    lvAltriDatiVoci.EndUpdate()
                End If
                .Close()
                .Dispose()
            End With
        End If
        Dr = Nothing
        Return lngIDPersonaDocPrec

    End Function
    ''' <summary>
    ''' Loads the parcel header from PrimaNota by IDParcella: type, number, date and total. It also
    ''' sets the split-payment flag, the document reason and, when empty, the transmission sequence
    ''' number.
    ''' </summary>
    Private Sub CaricaParcella()

        lbTipoDocumento.Text = String.Empty
        lbNumero.Text = String.Empty
        lbData.Text = String.Empty
        lbTotaleDati.Text = String.Empty

        Dim Dr1 As WKDR
        Dim strSQL1 As String = "Select pri_TipoDocumento as TipoDoc, pri_NumDocumento, pri_LettDocumento, pri_TipoRegistro,     pri_DataRegistrazione," _
                    & " pri_ImportoDocumento as TotaleGenerale, pri_IvaSplit, pri_Descrizione, pri_NumDocAlfaNum" _
                    & "   From PrimaNota Where PrimaNota.pri_ID = " & IDParcella
        Dr1 = m_Conn.OpenDR(strSQL1)
        If Not Dr1 Is Nothing Then
            With Dr1
                If Not Dr1.eof Then
                    ' Any type other than F is labelled as a credit note.
                    lbTipoDocumento.Text = IIf(Dr1.Field("TipoDoc") = "F", "Fattura", "Nota credito")

                    ' The document-type combo is set from FECodTipoParcella only while bCaricato
                    ' is False. The mapping is: empty → 0, TD16 → 1, TD17 → 2, TD18 → 3, TD19 → 4,
                    ' TD28 → 5. Any other code leaves the selection unchanged. The XML loader uses
                    ' the same index order.
                    If bCaricato = False Then
                        If Dr1.Field("TipoDoc") = "F" Or Dr1.Field("TipoDoc") = "N" Then
                            cbTIpoDocumento.Visible = True
                            If FECodTipoParcella = "" Then
                                cbTIpoDocumento.SelectedIndex = 0
                            ElseIf FECodTipoParcella = "TD16" Then
                                cbTIpoDocumento.SelectedIndex = 1
                                FECodTipoParcella = "TD16"
                            ElseIf FECodTipoParcella = "TD17" Then
                                cbTIpoDocumento.SelectedIndex = 2
                                FECodTipoParcella = "TD17"
                            ElseIf FECodTipoParcella = "TD18" Then
                                cbTIpoDocumento.SelectedIndex = 3
                                FECodTipoParcella = "TD18"
                            ElseIf FECodTipoParcella = "TD19" Then
                                cbTIpoDocumento.SelectedIndex = 4
                                FECodTipoParcella = "TD19"
                            ElseIf FECodTipoParcella = "TD28" Then
                                cbTIpoDocumento.SelectedIndex = 5
                                FECodTipoParcella = "TD28"
                            End If
                        End If
                    End If

                    If Dr1.Field("pri_NumDocumento") > 0 Then
                        lbNumero.Text = Dr1.Field("pri_NumDocumento") & Dr1.Field("pri_LettDocumento")
                    ElseIf Dr1.Field("pri_NumDocAlfaNum") <> "" Then
                        lbNumero.Text = Dr1.Field("pri_NumDocAlfaNum")
                    End If

                    lbData.Text = Dr1.Field("pri_DataRegistrazione")
                    ' The split-payment flag is taken straight from the record into the form-level
                    ' field.
                    isSoggSplitPayment = Dr1.Field("pri_IvaSplit")

                    Dim strCausale As String
                    ' A non-empty OggettoParcella takes precedence over the record's description.
                    If OggettoParcella <> "" Then
                        strCausale = OggettoParcella
                    Else
                        strCausale = .Field("pri_Descrizione")
                    End If
                    txCausaleDocumento.Text = strCausale
                End If

                Dim strAnno As String
                Dim strNumDocXML As String

                ' The sequence number is the document number plus the registration year, so the
                ' same number stays distinct across years.
                strAnno = Year(Dr1.Field("pri_DataRegistrazione"))

                '06/11/2019: modifica numdoc per doppia numerazione
                If Dr1.Field("pri_NumDocumento") > 0 Then
                    strNumDocXML = Dr1.Field("pri_NumDocumento") & Dr1.Field("pri_LettDocumento") & strAnno
                ElseIf Dr1.Field("pri_NumDocAlfaNum") <> "" Then
                    strNumDocXML = Dr1.Field("pri_NumDocAlfaNum") & strAnno
                End If

                'il progressivo invio deve essere al massimo di 10 caratteri
                If Len(strNumDocXML) > 10 Then
                    strNumDocXML = Mid(strNumDocXML, 1, 10)
                End If

                ' A value already in the box is never overwritten, for example one loaded from an
                ' existing XML invoice.
                If txProgressivoInvio.Text = "" Then
                    txProgressivoInvio.Text = strNumDocXML
                End If
                lbTotaleDati.Text = Dr1.Field("TotaleGenerale")
                Dr1.Close()
                Dr1.Dispose()

            End With
        End If
        Dr1 = Nothing
    End Sub

    Private Sub txCausaleDocumento_TextChanged(sender As Object, e As EventArgs) Handles txCausaleDocumento.TextChanged
        ' Shows the current length of the reason text next to its caption, refreshed on every
        ' change.
        lbCausaleDoc.Text = "Causale documento: (" & txCausaleDocumento.Text.Length.ToString & ")"

    End Sub

    Private Sub btn1160_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1160.Click
        Me.Width = 1160
    End Sub

    Private Sub btn1000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1000.Click
        Me.Width = 1000
    End Sub

    ''' <summary>
    ''' Copies the period dates and administrative reference into every row of lvVoci. It also
    ''' copies them into each CVociFE whose description and IDVoceDettaglio match that row's text
    ''' and sub-item 5. This runs when any one of the three fields is filled, and the empty fields
    ''' still overwrite earlier values.
    ''' </summary>
    Private Sub bnAggiungiVoci_Click(sender As System.Object, e As System.EventArgs) Handles bnAggiungiVoci.Click

        If dtDataFinePeriodo.Text <> "" Or dtDataInizioPeriodo.Text <> "" Or txRiferimentoAmministrativo.Text <> "" Then
            Dim cont As Integer
            Dim objCVociFE As CVociFE
            For cont = 0 To lvVoci.Items.Count - 1
                lvVoci.Items(cont).SubItems(2).Text = dtDataInizioPeriodo.Text
                lvVoci.Items(cont).SubItems(3).Text = dtDataFinePeriodo.Text
                lvVoci.Items(cont).SubItems(4).Text = txRiferimentoAmministrativo.Text
                For Each objCVociFE In ListaVociDaElaborare
                    ' Both description and ID must match. Duplicate entries that share them are
                    ' all updated.
                    If objCVociFE.DescrizioneDettaglio = lvVoci.Items(cont).Text And objCVociFE.IDVoceDettaglio = lvVoci.Items(cont).SubItems(5).Text Then
                        objCVociFE.DataInizioPeriodo = dtDataInizioPeriodo.Text
                        objCVociFE.DataFinePeriodo = dtDataFinePeriodo.Text
                        objCVociFE.RiferimentoAmministrativo = txRiferimentoAmministrativo.Text
                    End If
                Next
            Next

        End If

    End Sub

End Class
