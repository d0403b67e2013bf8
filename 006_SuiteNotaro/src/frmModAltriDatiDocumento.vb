' Dialog that collects extra document data: the caller sets nLinee, calls Inizializza to fill the
' tag list, shows the form, and after it hides reads ok to learn whether the user confirmed.
' Confirming first checks that each comma-separated line number typed is a number from 1 to
' nLinee.
Option Compare Text

Public Class frmModAltriDatiDocumento

    ''' <summary>
    ''' Highest accepted line number; if left at zero, any typed number is rejected.
    ''' </summary>
    Public nLinee As Integer
    Public ok As Boolean

    Public Sub Inizializza()
        cbTag.Items.Clear()
        cbTag.Items.Add("Dati ordine acquisto")
        cbTag.Items.Add("Dati contratto")
        cbTag.Items.Add("Dati convenzione")
        cbTag.Items.Add("Dati ricezione")
        cbTag.Items.Add("Dati fatture collegate")
    End Sub

    Private Sub bnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOk.Click
        Dim strNumLinee As String
        Dim lPosDelim As Integer


        ' Controlla che ogni numero linea abbia il suo corrispettivo nella griglia articoli

        If txNumLinea.Text <> "" Then

            strNumLinee = txNumLinea.Text
            ' Each pass strips one leading number: "1,3" with nLinee 3 checks 1, keeps "3", checks
            ' it, then ends. A trailing comma leaves an empty rest and is accepted, while "1,,3"
            ' is rejected.
            Do While strNumLinee <> ""
                lPosDelim = InStr(strNumLinee, ",")
                If lPosDelim > 0 Then
                    Dim strNumLinea As String
                    strNumLinea = Mid(strNumLinee, 1, lPosDelim - 1)
                    If IsNumeric(strNumLinea) AndAlso CInt(strNumLinea) >= 1 AndAlso nLinee >= CInt(strNumLinea) Then
                        strNumLinee = Mid(strNumLinee, lPosDelim + 1)
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                Else
                    If IsNumeric(strNumLinee) AndAlso CInt(strNumLinee) >= 1 AndAlso nLinee >= CInt(strNumLinee) Then
                        strNumLinee = ""
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                End If
            Loop
        End If

        ok = True

        ' Hiding keeps the form's values readable by the caller.
        Me.Hide()
    End Sub

    Private Sub bnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnAnnulla.Click
        ok = False
        Me.Hide()
    End Sub
End Class
