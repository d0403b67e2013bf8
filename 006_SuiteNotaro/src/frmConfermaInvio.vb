' Confirmation dialog that shows a recipient code, a certified e-mail address and an editable
' e-mail before sending. The caller sets the public fields, calls Inizializza, shows the form,
' then reads OK and Email once it hides. Inizializza reads one configuration flag to pre-check the
' e-mail option.
Option Compare Text

#Region "Imports"
Imports WKSystem.WKData
Imports WKSystem
#End Region

Public Class frmConfermaInvio

#Region "Dichiarazioni"
    Public CodiceDestinatario As String
    Public PecDestinatario As String
    Public Email As String
    Public OK As Boolean
    Dim oConn As New WKConnection(eWKProduct.Notaro)
#End Region

    Public Sub Inizializza()

        Dim bCPARC_INVIO_INTESTATARIO_FE As Boolean = False

        oConn.Connect()

        Dim oDR As WKDR
        Dim sSQL = "SELECT cfg_Valore " & _
                    " FROM ntrConfigurazioni WHERE cfg_CodConfig = 'CPARC_INVIO_INTESTATARIO_FE'"

        oDR = oConn.OpenDR(sSQL)

        ' If OpenDR returns Nothing, the flag stays False, so the e-mail box starts unchecked.
        If Not (oDR Is Nothing) Then
            If Not (oDR.eof) Then
                ' Option Compare Text makes these matches case-insensitive, so "true" or "VERO"
                ' also count; any other value leaves the flag False.
                If oDR.Field("cfg_Valore") = "Sì" Or oDR.Field("cfg_Valore") = "True" Or oDR.Field("cfg_Valore") = "Vero" Or oDR.Field("cfg_Valore") = "1" Then
                    bCPARC_INVIO_INTESTATARIO_FE = True
                End If
            Else 'SE NON ESISTE, ESISTEVA SOLO OLD_NOTARO, SUPPONGO CHE SIA ATTIVO
                bCPARC_INVIO_INTESTATARIO_FE = True
            End If
            oDR.Close()
            oDR.Dispose()
        End If

        oDR = Nothing

        lbCodDestinatario.Text = CodiceDestinatario
        lbPec.Text = PecDestinatario
        MaskedTextBoxEmailDestinatario.Text = Email

        If bCPARC_INVIO_INTESTATARIO_FE Then
            chkEmail.Checked = True
        Else
            chkEmail.Checked = False
        End If

        oConn.Close()
        oConn = Nothing

    End Sub

    Private Sub bnOk_Click(sender As System.Object, e As System.EventArgs) Handles bnOk.Click
        ' Unchecking returns an empty Email, discarding whatever address was typed.
        If chkEmail.Checked = False Then
            Email = ""
        Else
            Email = MaskedTextBoxEmailDestinatario.Text
        End If
        OK = True
        Me.Hide()
    End Sub

    Private Sub bnAnnulla_Click(sender As System.Object, e As System.EventArgs) Handles bnAnnulla.Click
        ' Cancel leaves Email unchanged.
        OK = False
        Me.Hide()
    End Sub
End Class
