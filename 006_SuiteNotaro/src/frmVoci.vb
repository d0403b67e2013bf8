' Dialog for editing an invoice line's period dates, administrative reference, nature and
' normative reference. The caller sets the public fields, calls Inizializza to copy them into the
' controls, then shows the form. Confirming or cancelling only hides the form, so the caller reads
' OK and the updated fields afterwards.
Option Compare Text

Public Class frmVoci
    Public DataInizio As String

    Public DataFine As String

    Public RifAmministrativo As String

    Public Descrizione As String

    Public Natura As String

    Public RifNormativo As String

    ''' <summary>
    ''' Enables or disables the nature box, its lookup button and the normative reference box
    ''' together; set it before calling Inizializza.
    ''' </summary>
    Public isNaturaModificabile As Boolean

    Public OK As Boolean

    Public PathTabella As String

    Public oFatt As WKEInvoice.WKEInvoiceManager



    Public Sub Inizializza()
        ' An empty date leaves the picker at its current value.
        If DataInizio <> "" Then
            dtDataInizioPeriodo.Text = DataInizio
        End If
        If DataFine <> "" Then
            dtDataFinePeriodo.Text = DataFine
        End If
        If isNaturaModificabile = True Then
            txNatura.Enabled = True
            bnNatura.Enabled = True
            txRifNormativo.Enabled = True
        Else
            txNatura.Enabled = False
            bnNatura.Enabled = False
            txRifNormativo.Enabled = False
        End If
        txNatura.Text = Natura
        txRifNormativo.Text = RifNormativo
        txRiferimentoAmministrativo.Text = RifAmministrativo
        lbVoce.Text = Descrizione

    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click

        DataInizio = dtDataInizioPeriodo.Text
        DataFine = dtDataFinePeriodo.Text
        RifAmministrativo = txRiferimentoAmministrativo.Text
        Natura = txNatura.Text
        RifNormativo = txRifNormativo.Text
        ' The fields already hold the edited values, but OK is not set and the form stays open
        ' until a normative reference is entered.
        If Natura <> "" And RifNormativo = "" Then
            MsgBox("Attenzione è necessario impostare il riferimento normativo alla natura impostata", MsgBoxStyle.Information)
            Exit Sub
        End If
        OK = True
        Me.Hide()

    End Sub

    Private Sub bnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnAnnulla.Click
        OK = False
        Me.Hide()
    End Sub

    Private Sub bnNatura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnNatura.Click
        Dim val As String
        val = oFatt.SelezionaDaTabellaMinisteriale(PathTabella, "Natura", txNatura.Text)
        ' An empty lookup result keeps the typed nature.
        If val <> "" Then
            txNatura.Text = val
        End If
    End Sub
End Class
