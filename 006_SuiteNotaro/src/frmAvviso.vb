''' <summary>
''' Notice dialog whose OK button only hides it, so the instance stays alive.
''' </summary>
Public Class frmAvviso

    Private Sub bnOK_Click(sender As System.Object, e As System.EventArgs) Handles bnOK.Click
        Me.Hide()
    End Sub

End Class
