' Option Compare Text makes every = and <> between strings in this file case-insensitive, and the
' matching of list rows to objects relies on that. The form edits the detail of an electronic
' invoice through several ListViews. Changes to the rows of lvVoci and to their extra management
' data are written both to the ListView and to the matching CVociFE objects in
' ListaVociDaElaborare, which are found by description and numeric ID. DDT rows and other
' document-data rows live only in their ListViews, and their columns are fixed by position. Codes
' are looked up by description in the XML file at PathTabella. CodiceFondoEN holds the data of one
' fund and shows its description as its text.
Option Compare Text

#Region " Imports "

Imports System.Xml
Imports System.IO

#End Region

Partial Public Class frmFatturaElettronica
    Inherits System.Windows.Forms.Form

#Region " Properties "

    ''' <summary>
    ''' Invoice manager that is handed to frmVoci and used by bnRegFiscale_Click to pick a code from
    ''' a ministerial table.
    ''' </summary>
    Public oFatt As WKEInvoice.WKEInvoiceManager

    ''' <summary>
    ''' Path of an XML file whose root element is TabelleMinisteriali. The two lookup functions read
    ''' it on every call, and it is also passed to frmVoci and to oFatt.
    ''' </summary>
    Public PathTabella As String
    ''' <summary>
    ''' Text that bnOggetto_Click copies back into txCausaleDocumento after the user confirms.
    ''' </summary>
    Public OggettoParcella As String

#End Region

#Region " Controls "

#End Region

#Region " frmFatturaElettronica LOAD "

#End Region

#Region " Dati Generali "

#Region " Dati Documento "

#Region " Dati Generali Documento "

#Region " Dati Causale "

    ''' <summary>
    ''' Opens frmVoci filled from the selected row. If the user confirms, the edited values go back
    ''' into the row and into every matching CVociFE. Row columns used: Text is the description, 2
    ''' is the start date, 3 the end date, 4 the administrative reference, 5 the detail ID, 7 the
    ''' nature, 8 decides whether the nature can be edited, and 9 is the normative reference.
    ''' </summary>
    Private Sub bnModificaVoci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnModificaVoci.Click

        If Not lvVoci.SelectedItems Is Nothing AndAlso lvVoci.SelectedItems.Count > 0 Then
            Dim lviVoce As ListViewItem
            lviVoce = lvVoci.SelectedItems(0)

            Dim frmV As New frmVoci
            frmV.DataInizio = lviVoce.SubItems(2).Text
            frmV.DataFine = lviVoce.SubItems(3).Text
            frmV.RifAmministrativo = lviVoce.SubItems(4).Text
            frmV.Descrizione = lviVoce.Text

            ' Nature is made editable only when column 8 is empty or "0". In any other case the
            ' dialog keeps its own default for isNaturaModificabile.
            If lviVoce.SubItems(8).Text = "" Or lviVoce.SubItems(8).Text = "0" Then
                frmV.isNaturaModificabile = True
            End If

            frmV.Natura = lviVoce.SubItems(7).Text
            frmV.RifNormativo = lviVoce.SubItems(9).Text
            frmV.PathTabella = PathTabella
            frmV.oFatt = oFatt
            ' Inizializza runs after all input properties are set, so the dialog starts from the
            ' row's values.
            frmV.Inizializza()
            frmV.ShowDialog()

            ' On cancel the row and the objects stay as they were.
            If frmV.OK Then
                lviVoce.SubItems(2).Text = frmV.DataInizio
                lviVoce.SubItems(3).Text = frmV.DataFine
                lviVoce.SubItems(4).Text = frmV.RifAmministrativo
                lviVoce.SubItems(7).Text = frmV.Natura
                lviVoce.SubItems(9).Text = frmV.RifNormativo

                Dim oVoce As CVociFE

                ' The loop does not stop at the first match, so every object with the same
                ' description and the same ID is updated. CDbl throws if column 5 is empty or not
                ' numeric.
                For Each oVoce In Me.ListaVociDaElaborare
                    If oVoce.DescrizioneDettaglio = lviVoce.Text And oVoce.IDVoceDettaglio = CDbl(lviVoce.SubItems(5).Text) Then
                        oVoce.DataInizioPeriodo = frmV.DataInizio
                        oVoce.DataFinePeriodo = frmV.DataFine
                        oVoce.RiferimentoAmministrativo = frmV.RifAmministrativo
                        oVoce.Natura = frmV.Natura
                        oVoce.RiferimentoNormativo = frmV.RifNormativo
                    End If

                Next

            End If

            lviVoce = Nothing
            frmV.Dispose()
            frmV = Nothing
            lvVoci.Select()

        End If
    End Sub

    Private Sub chkVoci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVoci.Click

        If chkVoci.Checked Then

            dtDataInizioPeriodo.Enabled = True
            dtDataFinePeriodo.Enabled = True
            txRiferimentoAmministrativo.Enabled = True
            lvVoci.Enabled = True
            bnModificaVoci.Enabled = True
            frAltriDatiGestionali.Enabled = True

        Else
            dtDataInizioPeriodo.Enabled = False
            dtDataFinePeriodo.Enabled = False
            txRiferimentoAmministrativo.Enabled = False
            lvVoci.Enabled = False
            bnModificaVoci.Enabled = False
            frAltriDatiGestionali.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Adds one management-data entry to the selected item. It builds a CAltriDatiGestionali from
    ''' the dialog fields, appends it to the matching CVociFE's list, and adds a row to lvAltriDati
    ''' with columns type, text, number, date and detail ID.
    ''' </summary>
    Private Sub bnAggiungiAltriDati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnAggiungiAltriDati.Click

        If Not lvVoci.SelectedItems Is Nothing AndAlso lvVoci.SelectedItems.Count > 0 Then

            ' The dialog opens once for each object that matches the selected row, so duplicate
            ' objects would each ask for their own entry.
            For Each oVoce As CVociFE In Me.ListaVociDaElaborare

                With lvVoci.SelectedItems(0)

                    If oVoce.DescrizioneDettaglio = .Text And oVoce.IDVoceDettaglio = CDbl(.SubItems(5).Text) Then

                        Dim frm As New frmAltriDatiGestionali
                        frm.DescrVoce = oVoce.DescrizioneDettaglio
                        frm.Inizializza()
                        frm.ShowDialog()

                        If frm.ok Then
                            Dim oAltriDati As New CAltriDatiGestionali
                            oAltriDati.TipoDato = frm.txTipoDato.Text
                            oAltriDati.RiferimentoTesto = frm.txRiferimentoTesto.Text
                            oAltriDati.RiferimentoNumero = frm.txRiferimentoNumero.Value
                            oAltriDati.RiferimentoData = frm.txRiferimentoData.Text
                            oAltriDati.DescrizioneDettaglio = .Text
                            ' The detail ID is converted with CLng here, while the match above
                            ' compares it with CDbl.
                            oAltriDati.IDVoceDettaglio = CLng(.SubItems(5).Text)

                            oVoce.ListaAltriDatiGestionali.Add(oAltriDati)

                            lvAltriDati.BeginUpdate()
                            With lvAltriDati.Items.Add(oAltriDati.TipoDato)
                                .SubItems.Add(oAltriDati.RiferimentoTesto)
                                .SubItems.Add(oAltriDati.RiferimentoNumero)
                                .SubItems.Add(oAltriDati.RiferimentoData)
                                .SubItems.Add(oAltriDati.IDVoceDettaglio)
                                .EnsureVisible()
                            End With
                            lvAltriDati.EndUpdate()

                            oAltriDati = Nothing
                        End If
                        frm.Dispose()
                        frm = Nothing
                    End If

                End With

            Next

        End If

    End Sub

    ''' <summary>
    ''' Edits the selected management-data row of the selected item. It needs a selection in both
    ''' lvVoci and lvAltriDati.
    ''' </summary>
    Private Sub bnModificaAltriDati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnModificaAltriDati.Click

        If Not lvVoci.SelectedItems Is Nothing AndAlso lvVoci.SelectedItems.Count > 0 AndAlso lvAltriDati.SelectedItems.Count > 0 Then

            For Each oVoce As CVociFE In Me.ListaVociDaElaborare

                With lvVoci.SelectedItems(0)

                    If oVoce.DescrizioneDettaglio = .Text And oVoce.IDVoceDettaglio = CDbl(.SubItems(5).Text) Then

                        For Each oAltriDati As CAltriDatiGestionali In oVoce.ListaAltriDatiGestionali

                            ' The entry is found by value: type, text, number (column 2 through
                            ' CDbl) and date must all be equal. If two entries have the same
                            ' values, the first one in the list is the one edited. And evaluates
                            ' every operand, so CDbl runs and can throw even when the type does
                            ' not match.
                            If oAltriDati.TipoDato = lvAltriDati.SelectedItems(0).Text _
                            And oAltriDati.RiferimentoTesto = lvAltriDati.SelectedItems(0).SubItems(1).Text _
                            And oAltriDati.RiferimentoNumero = CDbl(lvAltriDati.SelectedItems(0).SubItems(2).Text) _
                            And oAltriDati.RiferimentoData = lvAltriDati.SelectedItems(0).SubItems(3).Text Then

                                Dim frm As New frmAltriDatiGestionali
                                ' The dialog receives the list's own object. After OK, the row is
                                ' refreshed from whatever the dialog exposes in oAltriDati.
                                frm.oAltriDati = oAltriDati
                                frm.DescrVoce = oVoce.DescrizioneDettaglio
                                frm.Inizializza()
                                frm.ShowDialog()

                                If frm.ok Then
                                    oAltriDati = frm.oAltriDati
                                    With lvAltriDati.SelectedItems(0)
                                        .Text = oAltriDati.TipoDato
                                        .SubItems(1).Text = oAltriDati.RiferimentoTesto
                                        .SubItems(2).Text = oAltriDati.RiferimentoNumero
                                        .SubItems(3).Text = oAltriDati.RiferimentoData
                                    End With
                                End If

                                frm.Dispose()
                                frm = Nothing

                                ' Leaves the inner loop after the first match, so later identical
                                ' entries are left alone.
                                GoTo andx
                            End If

                        Next

                    End If
' The jump lands inside the outer loop, so the search still goes on with the next CVociFE.
andx:
                End With

            Next

        End If

    End Sub

    ''' <summary>
    ''' Works in two steps. First the matching entry is removed from the item's list. Then the
    ''' selected row is removed from lvAltriDati and the selection moves to a nearby row.
    ''' </summary>
    Private Sub bnEliminaAltriDati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnEliminaAltriDati.Click

        If Not lvVoci.SelectedItems Is Nothing AndAlso lvVoci.SelectedItems.Count > 0 AndAlso lvAltriDati.SelectedItems.Count > 0 Then

            For Each oVoce As CVociFE In Me.ListaVociDaElaborare

                With lvVoci.SelectedItems(0)

                    If oVoce.DescrizioneDettaglio = .Text And oVoce.IDVoceDettaglio = CDbl(.SubItems(5).Text) Then
                        Dim oAltriDatiELI As CAltriDatiGestionali
                        For Each oAltriDati As CAltriDatiGestionali In oVoce.ListaAltriDatiGestionali

                            If oAltriDati.TipoDato = lvAltriDati.SelectedItems(0).Text _
                            And oAltriDati.RiferimentoTesto = lvAltriDati.SelectedItems(0).SubItems(1).Text _
                            And oAltriDati.RiferimentoNumero = CDbl(lvAltriDati.SelectedItems(0).SubItems(2).Text) _
                            And oAltriDati.RiferimentoData = lvAltriDati.SelectedItems(0).SubItems(3).Text Then

                                ' The match is only remembered here and removed after the loop, so
                                ' the collection is not changed while it is being enumerated.
                                oAltriDatiELI = oAltriDati
                                GoTo andx
                            End If

                        Next
andx:
                        If Not oAltriDatiELI Is Nothing Then oVoce.ListaAltriDatiGestionali.Remove(oAltriDatiELI)
                    End If

                End With

            Next

        End If

        ' The row is removed from the view even when no item is selected in lvVoci or no object
        ' matched.
        If Not lvAltriDati.SelectedItems Is Nothing AndAlso lvAltriDati.SelectedItems.Count > 0 Then
            Dim Idx As Integer = lvAltriDati.SelectedItems(0).Index

            lvAltriDati.BeginUpdate()
            lvAltriDati.Items.RemoveAt(Idx)
            lvAltriDati.EndUpdate()

            ' After a deletion the row above the removed one is selected, or the new first row if
            ' the first was removed. For example, with three rows, deleting index 2 selects index
            ' 1 and deleting index 0 selects the former index 1. Nothing is selected once the list
            ' is empty.
            If Idx = 0 Then
                If lvAltriDati.Items.Count > 0 Then
                    lvAltriDati.Items(0).Selected = True
                    lvAltriDati.Select()
                End If
            Else
                If lvAltriDati.Items.Count > 0 Then
                    lvAltriDati.Items(Idx - 1).Selected = True
                    lvAltriDati.Select()
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Fills lvAltriDati with the management data of the item selected in lvVoci. When m_Protesti
    ''' is set, items are matched by DescrizioneAggregato against the row text. Otherwise they are
    ''' matched by IDVoceAggregata against column 5 and IDVoceDettaglio against column 6. The rows
    ''' built here have four columns, without the detail ID that bnAggiungiAltriDati_Click adds.
    ''' </summary>
    Private Sub SelezionaLVVoci()

        If Not lvVoci.SelectedItems Is Nothing AndAlso lvVoci.SelectedItems.Count > 0 Then

            With lvVoci.SelectedItems(0)

                For Each oVoce As CVociFE In Me.ListaVociDaElaborare
                    If m_Protesti Then
                        ' lvAltriDati is cleared only when a match is found, so with no match the
                        ' previous content stays. With several matches the last one fills the
                        ' list.
                        If oVoce.DescrizioneAggregato = .Text Then
                            lvAltriDati.Items.Clear()
                            For Each oAltriDati As CAltriDatiGestionali In oVoce.ListaAltriDatiGestionali
                                With lvAltriDati.Items.Add(oAltriDati.TipoDato)
                                    .SubItems.Add(oAltriDati.RiferimentoTesto)
                                    .SubItems.Add(oAltriDati.RiferimentoNumero)
                                    .SubItems.Add(oAltriDati.RiferimentoData)
                                End With
                            Next
                        End If
                    Else
                        If oVoce.IDVoceAggregata = CDbl(.SubItems(5).Text) And oVoce.IDVoceDettaglio = CDbl(.SubItems(6).Text) Then
                            lvAltriDati.Items.Clear()
                            For Each oAltriDati As CAltriDatiGestionali In oVoce.ListaAltriDatiGestionali
                                With lvAltriDati.Items.Add(oAltriDati.TipoDato)
                                    .SubItems.Add(oAltriDati.RiferimentoTesto)
                                    .SubItems.Add(oAltriDati.RiferimentoNumero)
                                    .SubItems.Add(oAltriDati.RiferimentoData)
                                End With
                            Next
                        End If
                    End If
                Next

            End With

        End If

    End Sub

    ''' <summary>
    ''' Runs only on a mouse click. Moving the selection with the keyboard does not raise Click, so
    ''' the list is not refilled.
    ''' </summary>
    Private Sub lvVoci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvVoci.Click
        SelezionaLVVoci()
    End Sub


    ''' <summary>
    ''' Reverse lookup under /TabelleMinisteriali/StatiEsteri. It returns the Codice attribute of
    ''' the first child whose Descrizione equals ValueName, ignoring case, so "ABC" matches
    ''' Descrizione="abc". It returns Nothing when the file is missing or nothing matches. It throws
    ''' if the node is missing or a child lacks either attribute.
    ''' </summary>
    Private Function SelezionaCodiceStatoEstero(ByVal ValueName As String) As String

        Dim sCodice As String
        If System.IO.File.Exists(PathTabella) Then
            Dim MyNode As XmlNode = Nothing
            Dim MyXmlDoc As New XmlDocument
            MyXmlDoc.Load(PathTabella)
            MyNode = MyXmlDoc.SelectSingleNode("/TabelleMinisteriali/StatiEsteri")
            ' Clearing the document reference does not release it, because MyNode still belongs to
            ' it.
            MyXmlDoc = Nothing

            Dim C As Integer = 0
            While C <= MyNode.ChildNodes.Count - 1
                Dim MyItem As XmlNode = MyNode.ChildNodes(C)
                Dim idcode As String = MyItem.Attributes("Codice").Value
                Dim description As String = MyItem.Attributes("Descrizione").Value
                If ValueName.ToLower = description.ToLower Then
                    sCodice = idcode
                    MyNode = Nothing
                    MyItem = Nothing
                    Exit While
                End If
                C += 1
            End While

        End If

        Return sCodice

    End Function

    ''' <summary>
    ''' Same lookup as SelezionaCodiceStatoEstero, but under /TabelleMinisteriali/RegimeFiscale. The
    ''' file is loaded again on every call.
    ''' </summary>
    Private Function SelezionaRegimeFiscale(ByVal ValueName As String) As String

        Dim sCodice As String
        If System.IO.File.Exists(PathTabella) Then
            Dim MyNode As XmlNode = Nothing
            Dim MyXmlDoc As New XmlDocument
            MyXmlDoc.Load(PathTabella)
            MyNode = MyXmlDoc.SelectSingleNode("/TabelleMinisteriali/RegimeFiscale")
            MyXmlDoc = Nothing

            Dim C As Integer = 0
            While C <= MyNode.ChildNodes.Count - 1
                Dim MyItem As XmlNode = MyNode.ChildNodes(C)
                Dim idcode As String = MyItem.Attributes("Codice").Value
                Dim description As String = MyItem.Attributes("Descrizione").Value
                If ValueName.ToLower = description.ToLower Then
                    sCodice = idcode
                    MyNode = Nothing
                    MyItem = Nothing
                    Exit While
                End If
                C += 1
            End While

        End If

        Return sCodice

    End Function


#End Region

#Region " Soggetto Emittente "

    ''' <summary>
    ''' The combo is enabled exactly when the box is checked.
    ''' </summary>
    Private Sub chkSoggettoEmittente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSoggettoEmittente.CheckedChanged
        If chkSoggettoEmittente.Checked Then cbSoggettoEmittente.Enabled = True Else cbSoggettoEmittente.Enabled = False
    End Sub

#End Region

    ''' <summary>
    ''' Puts OggettoParcella back into the reason text only after OK in the confirmation box. Cancel
    ''' keeps the current text.
    ''' </summary>
    Private Sub bnOggetto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("Si desidera ripristinare l'oggetto della parcella?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Fattura elettronica") = MsgBoxResult.Ok Then
            txCausaleDocumento.Text = OggettoParcella
        End If
    End Sub

#End Region

#End Region

#End Region


#Region " Rappresentante Fiscale Cessionario Committente "

    ''' <summary>
    ''' Index 0 shows the name and surname fields, and any other index shows the company-name field.
    ''' The hidden fields are cleared, so only one form of identity keeps a value.
    ''' </summary>
    Private Sub cbPersonaRapprFiscCessionario_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPersonaRapprFiscCessionario.SelectedIndexChanged

        If cbPersonaRapprFiscCessionario.SelectedIndex = 0 Then
            txtDenomRapprFiscCess.Text = ""
            lbDenomRapprFiscCess.Visible = False
            txtDenomRapprFiscCess.Visible = False
            lbNomeRapprFiscaleCess.Visible = True
            txtNomeRapprFiscCess.Visible = True
            lbCognomeRapprFiscCess.Visible = True
            txtCognomeRapprFiscCess.Visible = True
        Else
            lbDenomRapprFiscCess.Visible = True
            txtDenomRapprFiscCess.Visible = True
            lbNomeRapprFiscaleCess.Visible = False
            txtNomeRapprFiscCess.Visible = False
            lbCognomeRapprFiscCess.Visible = False
            txtCognomeRapprFiscCess.Visible = False
            txtNomeRapprFiscCess.Text = ""
            txtCognomeRapprFiscCess.Text = ""
        End If

    End Sub

#End Region

#Region " DatiDDT "

    ''' <summary>
    ''' Adds a DDT row with columns number, date and line number. The row is added whenever the DDT
    ''' number field is not empty after the dialog closes; the dialog's ok flag is not consulted.
    ''' </summary>
    Private Sub bnAggiugiDDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnAggiugiDDT.Click
        Dim frm As New frmDatiDDT
        frm.nLinee = lvVoci.Items.Count
        frm.ShowDialog()

        ' flag is True when no line number was typed.
        Dim flag As Boolean = IIf(frm.txNumLineaDDT.Text <> "", False, True)

        If frm.txNumDDT.Text <> "" Then
            lvDDT.BeginUpdate()
            With lvDDT.Items.Add(frm.txNumDDT.Text)
                .SubItems.Add(frm.dtDataDDT.Text)
                ' An empty third column is still added, so every row has column 2, which
                ' bnModificaDDT_Click reads.
                If Not flag Then
                    .SubItems.Add(frm.txNumLineaDDT.Text)
                Else
                    .SubItems.Add("")
                End If

                .EnsureVisible()
            End With
            lvDDT.EndUpdate()
        End If
        frm.Dispose()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Edits the selected DDT row. The dialog opens even with no row selected, but the write-back
    ''' then checks the selection again and writes nothing. flag keeps its default False, so column
    ''' 2 always takes the dialog's line-number text.
    ''' </summary>
    Private Sub bnModificaDDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnModificaDDT.Click
        Dim flag As Boolean
        Dim frm As New frmDatiDDT
        frm.nLinee = lvVoci.Items.Count

        If Not lvDDT.SelectedItems Is Nothing AndAlso lvDDT.SelectedItems.Count > 0 Then
            With lvDDT.SelectedItems(0)
                frm.txNumDDT.Text = .Text
                frm.dtDataDDT.Text = .SubItems(1).Text
                ' The line number is copied only when present, so otherwise the dialog keeps its
                ' own initial value.
                If .SubItems(2).Text <> "" Then frm.txNumLineaDDT.Text = .SubItems(2).Text
            End With
            lvDDT.Select()
        End If
        frm.ShowDialog()

        If frm.ok AndAlso lvDDT.SelectedItems.Count > 0 Then
            With lvDDT.SelectedItems(0)
                .Text = frm.txNumDDT.Text
                .SubItems(1).Text = frm.dtDataDDT.Text
                If Not flag Then
                    .SubItems(2).Text = frm.txNumLineaDDT.Text
                Else
                    .SubItems(2).Text = ""
                End If
            End With
        End If
        frm.Dispose()
        frm = Nothing

    End Sub

    ''' <summary>
    ''' Removes the selected DDT row and selects the one above, or the new first row, in the same
    ''' way as the other delete handlers.
    ''' </summary>
    Private Sub bnEliminaDDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnEliminaDDT.Click

        If Not lvDDT.SelectedItems Is Nothing AndAlso lvDDT.SelectedItems.Count > 0 Then
            Dim Idx As Integer = lvDDT.SelectedItems(0).Index

            lvDDT.BeginUpdate()
            lvDDT.Items.RemoveAt(Idx)
            lvDDT.EndUpdate()

            If Idx = 0 Then
                If lvDDT.Items.Count > 0 Then
                    lvDDT.Items(0).Selected = True
                    lvDDT.Select()
                End If
            Else
                If lvDDT.Items.Count > 0 Then
                    lvDDT.Items(Idx - 1).Selected = True
                    lvDDT.Select()
                End If
            End If

        End If

    End Sub
#End Region

#Region " Dati Documento"

    ''' <summary>
    ''' One confirmed dialog can add up to five rows, one for each section whose document number is
    ''' filled. Each row has nine columns: label, line, document number, date, item number, order or
    ''' agreement code, CUP, CIG and tag. The tag in column 8 (DOA, DCO, DFC, DR or DCN) is what
    ''' bnModificaDati_Click uses to recognise the section.
    ''' </summary>
    Private Sub bnAggiungiDati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnAggiungiDati.Click
        Dim frm As New frmAltriDatiDocumento
        frm.nLinee = lvVoci.Items.Count
        frm.ShowDialog()
        If frm.ok Then
            If frm.txNumDocumentoOA.Text <> "" Then
                lvAltriDatiVoci.BeginUpdate()
                With lvAltriDatiVoci.Items.Add("Dati ordine acquisto")
                    .SubItems.Add(frm.txNumLineaOA.Text)
                    .SubItems.Add(frm.txNumDocumentoOA.Text)
                    .SubItems.Add(frm.dtDataDOA.Text)
                    .SubItems.Add(frm.txNumItemDOA.Text)
                    .SubItems.Add(frm.txCodCommessaConvOA.Text)
                    .SubItems.Add(frm.txCUPDOA.Text)
                    .SubItems.Add(frm.txCIGDOA.Text)
                    .SubItems.Add("DOA")
                    .EnsureVisible()
                End With
                lvAltriDatiVoci.EndUpdate()
            End If


            If frm.txNumDocumentoCO.Text <> "" Then
                lvAltriDatiVoci.BeginUpdate()
                With lvAltriDatiVoci.Items.Add("Dati contratto")
                    .SubItems.Add(frm.txNumLineaCO.Text)
                    .SubItems.Add(frm.txNumDocumentoCO.Text)
                    .SubItems.Add(frm.dtDataDCO.Text)
                    .SubItems.Add(frm.txNumItemDCO.Text)
                    .SubItems.Add(frm.txCodCommessaConvCO.Text)
                    .SubItems.Add(frm.txCUPDCO.Text)
                    .SubItems.Add(frm.txCIGDCO.Text)
                    .SubItems.Add("DCO")
                    .EnsureVisible()
                End With
                lvAltriDatiVoci.EndUpdate()
            End If


            If frm.txNumDocumentoFC.Text <> "" Then
                lvAltriDatiVoci.BeginUpdate()
                With lvAltriDatiVoci.Items.Add("Dati fatture collegate")
                    .SubItems.Add(frm.txNumLineaFC.Text)
                    .SubItems.Add(frm.txNumDocumentoFC.Text)
                    .SubItems.Add(frm.dtDataDFC.Text)
                    .SubItems.Add(frm.txNumItemDFC.Text)
                    .SubItems.Add(frm.txCodCommessaConvFC.Text)
                    .SubItems.Add(frm.txCUPDFC.Text)
                    .SubItems.Add(frm.txCIGDFC.Text)
                    .SubItems.Add("DFC")
                    .EnsureVisible()
                End With
                lvAltriDatiVoci.EndUpdate()
            End If


            If frm.txNumDocumentoR.Text <> "" Then
                lvAltriDatiVoci.BeginUpdate()
                With lvAltriDatiVoci.Items.Add("Dati ricezione")
                    .SubItems.Add(frm.txNumLineaR.Text)
                    .SubItems.Add(frm.txNumDocumentoR.Text)
                    .SubItems.Add(frm.dtDataDR.Text)
                    .SubItems.Add(frm.txNumItemDR.Text)
                    .SubItems.Add(frm.txCodCommessaConvR.Text)
                    .SubItems.Add(frm.txCUPDR.Text)
                    .SubItems.Add(frm.txCIGDR.Text)
                    .SubItems.Add("DR")
                    .EnsureVisible()
                End With
                lvAltriDatiVoci.EndUpdate()
            End If

            If frm.txNumDocumentoCN.Text <> "" Then
                lvAltriDatiVoci.BeginUpdate()
                With lvAltriDatiVoci.Items.Add("Dati convenzione")
                    .SubItems.Add(frm.txNumLineaCN.Text)
                    .SubItems.Add(frm.txNumDocumentoCN.Text)
                    .SubItems.Add(frm.dtDataDCN.Text)
                    .SubItems.Add(frm.txNumItemDCN.Text)
                    .SubItems.Add(frm.txCodCommessaConvCN.Text)
                    .SubItems.Add(frm.txCUPDCN.Text)
                    .SubItems.Add(frm.txCIGDCN.Text)
                    .SubItems.Add("DCN")
                    .EnsureVisible()
                End With
                lvAltriDatiVoci.EndUpdate()
            End If
        End If
        frm.Dispose()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Edits the selected row in frmModAltriDatiDocumento. Here Inizializza runs before the fields
    ''' are filled. The tag maps to combo indexes DOA 0, DCO 1, DCN 2, DR 3 and DFC 4, an order that
    ''' differs from the order rows are added in. An unknown tag leaves the combo at whatever
    ''' Inizializza set.
    ''' </summary>
    Private Sub bnModificaDati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnModificaDati.Click
        Dim frm As New frmModAltriDatiDocumento
        frm.nLinee = lvVoci.Items.Count
        frm.Inizializza()

        If Not lvAltriDatiVoci.SelectedItems Is Nothing AndAlso lvAltriDatiVoci.SelectedItems.Count > 0 Then
            With lvAltriDatiVoci.SelectedItems(0)
                frm.txNumLinea.Text = .SubItems(1).Text
                frm.txNumDocumento.Text = .SubItems(2).Text
                frm.dtData.Text = .SubItems(3).Text
                frm.txNumItem.Text = .SubItems(4).Text
                frm.txCodCommessaConv.Text = .SubItems(5).Text
                frm.txCUP.Text = .SubItems(6).Text
                frm.txCIG.Text = .SubItems(7).Text

                If .SubItems(8).Text = "DOA" Then
                    frm.cbTag.SelectedIndex = 0
                ElseIf .SubItems(8).Text = "DCO" Then
                    frm.cbTag.SelectedIndex = 1
                ElseIf .SubItems(8).Text = "DCN" Then
                    frm.cbTag.SelectedIndex = 2
                ElseIf .SubItems(8).Text = "DR" Then
                    frm.cbTag.SelectedIndex = 3
                ElseIf .SubItems(8).Text = "DFC" Then
                    frm.cbTag.SelectedIndex = 4
                End If
            End With
            lvAltriDatiVoci.Select()
        End If
        frm.ShowDialog()

        ' The label and the tag are both derived from the same combo index, so they stay
        ' consistent. For example, index 3 gives "Dati ricezione" and "DR". An index outside 0–4
        ' leaves the tag column unchanged.
        If frm.ok AndAlso lvAltriDatiVoci.SelectedItems.Count > 0 Then
            With lvAltriDatiVoci.SelectedItems(0)
                .Text = GetDatiFromCodice(frm.cbTag.SelectedIndex)
                .SubItems(1).Text = frm.txNumLinea.Text
                .SubItems(2).Text = frm.txNumDocumento.Text
                .SubItems(3).Text = frm.dtData.Text
                .SubItems(4).Text = frm.txNumItem.Text
                .SubItems(5).Text = frm.txCodCommessaConv.Text
                .SubItems(6).Text = frm.txCUP.Text
                .SubItems(7).Text = frm.txCIG.Text
                Select Case frm.cbTag.SelectedIndex
                    Case 0 : .SubItems(8).Text = "DOA"
                    Case 1 : .SubItems(8).Text = "DCO"
                    Case 2 : .SubItems(8).Text = "DCN"
                    Case 3 : .SubItems(8).Text = "DR"
                    Case 4 : .SubItems(8).Text = "DFC"
                End Select
            End With
        End If
        frm.Dispose()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Uses the same index order as the tag mapping in bnModificaDati_Click. Any other index, such
    ''' as -1, returns Nothing.
    ''' </summary>
    Private Function GetDatiFromCodice(ByVal indiceTag As Integer) As String
        Select Case indiceTag
            Case 0
                Return "Dati ordine acquisto"
            Case 1
                Return "Dati contratto"
            Case 2
                Return "Dati convenzione"
            Case 3
                Return "Dati ricezione"
            Case 4
                Return "Dati fatture collegate"
        End Select
    End Function

    ''' <summary>
    ''' Removes the selected document-data row and selects the one above, or the new first row when
    ''' the first was removed.
    ''' </summary>
    Private Sub bnEliminaDati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnEliminaDati.Click


        If Not lvAltriDatiVoci.SelectedItems Is Nothing AndAlso lvAltriDatiVoci.SelectedItems.Count > 0 Then
            Dim Idx As Integer = lvAltriDatiVoci.SelectedItems(0).Index

            lvAltriDatiVoci.BeginUpdate()
            lvAltriDatiVoci.Items.RemoveAt(Idx)
            lvAltriDatiVoci.EndUpdate()

            If Idx = 0 Then
                If lvAltriDatiVoci.Items.Count > 0 Then
                    lvAltriDatiVoci.Items(0).Selected = True
                    lvAltriDatiVoci.Select()
                End If
            Else
                If lvAltriDatiVoci.Items.Count > 0 Then
                    lvAltriDatiVoci.Items(Idx - 1).Selected = True
                    lvAltriDatiVoci.Select()
                End If
            End If

        End If

    End Sub

#End Region

    Private Sub cbFondi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim DescrFondo As String = String.Empty
        Dim CodDest As String
        Dim RifAmm As String = String.Empty
        CodDest = String.Empty

    End Sub

    ''' <summary>
    ''' Lets oFatt pick a RegimeFiscale code, starting from the current text. An empty result leaves
    ''' the field unchanged, and under VB string comparison a Nothing result counts as empty too.
    ''' </summary>
    Private Sub bnRegFiscale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnRegFiscale.Click
        Dim idx As String = oFatt.SelezionaDaTabellaMinisteriale(PathTabella, "RegimeFiscale", txRegimeFiscale.Text)
        If idx <> "" Then txRegimeFiscale.Text = idx
    End Sub

    Private Sub Label58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class

''' <summary>
''' Holds the data of one fund. ToString returns the description, so list controls that show objects
''' through ToString display the fund's description.
''' </summary>
Friend Class CodiceFondoEN
    Private m_IDFondo As Integer
    Private m_DescrizioneFondo As String
    Private m_RifAmministrazione As String
    Private m_CodDestinatario As String
    Private m_Pec As String
    Private m_Email As String
    ''' <summary>
    ''' Assigns each argument through its property without any checks, so Nothing values are stored
    ''' as given.
    ''' </summary>
    Public Sub New(ByVal ID As Integer, _
                   ByVal Descrizione As String, _
                   ByVal RifAmministrazione As String, _
                   ByVal CodDestinatario As String, _
                   ByVal Pec As String, _
                   ByVal Email As String)
        Me.IDFondo = ID
        Me.DescrizioneFondo = Descrizione
        Me.CodDestinatario = CodDestinatario
        Me.RifAmministrazione = RifAmministrazione
        Me.Pec = Pec
        Me.Email = Email
    End Sub

    Public Overrides Function ToString() As String
        Return Me.DescrizioneFondo
    End Function

    Public Property IDFondo() As Integer
        Get
            Return m_IDFondo
        End Get
        Set(ByVal value As Integer)
            m_IDFondo = value
        End Set
    End Property

    Public Property DescrizioneFondo() As String
        Get
            Return m_DescrizioneFondo
        End Get
        Set(ByVal value As String)
            m_DescrizioneFondo = value
        End Set
    End Property

    Public Property RifAmministrazione() As String
        Get
            Return m_RifAmministrazione
        End Get
        Set(ByVal value As String)
            m_RifAmministrazione = value
        End Set
    End Property


    Public Property CodDestinatario() As String
        Get
            Return m_CodDestinatario
        End Get
        Set(ByVal value As String)
            m_CodDestinatario = value
        End Set
    End Property

    Public Property Pec() As String
        Get
            Return m_Pec
        End Get
        Set(ByVal value As String)
            m_Pec = value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return m_Email
        End Get
        Set(ByVal value As String)
            m_Email = value
        End Set
    End Property
End Class
