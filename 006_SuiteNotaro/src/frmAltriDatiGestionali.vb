' Dialog for editing a CAltriDatiGestionali: the caller sets oAltriDati and DescrVoce, calls
' Inizializza, shows the form, then checks ok. Confirming writes the fields back into that same
' object, and both buttons only hide the form.
Option Compare Text

Public Class frmAltriDatiGestionali
    Public ok As Boolean
    Public oAltriDati As CAltriDatiGestionali
    Public DescrVoce As String
    Public Sub Inizializza()

        If (Not oAltriDati Is Nothing) Then
            ' A blank date or the placeholder "0.00.00" leaves the date box as it was rather than
            ' showing it.
            If oAltriDati.RiferimentoData <> "" And oAltriDati.RiferimentoData <> "0.00.00" Then
                txRiferimentoData.Text = oAltriDati.RiferimentoData
            End If
            txRiferimentoNumero.Value = oAltriDati.RiferimentoNumero
            txRiferimentoTesto.Text = oAltriDati.RiferimentoTesto
            txTipoDato.Text = oAltriDati.TipoDato
        End If
        lbVoce.Text = DescrVoce
    End Sub

    Private Sub bnOK_Click(sender As System.Object, e As System.EventArgs) Handles bnOK.Click

        ' TipoDato is required, so when it is empty nothing is saved and the dialog stays open.
        If txTipoDato.Text = "" Then
            MsgBox("Attenzione! Il tipo Dato è un dato obbligatorio!", vbOKOnly + vbInformation, "Fattura elettronica")
            Exit Sub
        End If

        If Not oAltriDati Is Nothing Then
            oAltriDati.TipoDato = txTipoDato.Text
            oAltriDati.RiferimentoTesto = txRiferimentoTesto.Text
            oAltriDati.RiferimentoData = txRiferimentoData.Text
            oAltriDati.RiferimentoNumero = txRiferimentoNumero.Value
        End If
        ok = True
        Me.Hide()
    End Sub

    Private Sub bnAnnulla_Click(sender As System.Object, e As System.EventArgs) Handles bnAnnulla.Click
        ok = False
        Me.Hide()
    End Sub
End Class
