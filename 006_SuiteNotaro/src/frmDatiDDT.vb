' Modal dialog for entering a DDT number, date and the invoice line numbers it covers. OK
' validates the input, and Cancel skips validation; both set ok and hide the form so the caller
' can read ok and the controls afterwards. The caller must set nLinee first, because it is the
' upper bound for line numbers.
Option Compare Text
Public Class frmDatiDDT
    Public ok As Boolean
    Public oDDT As WKEInvoiceEO.DatiDDTType
    Public DescrVoce As String
    Public nLinee As Integer

    Public Sub Inizializza()
    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOk.Click
        Dim strNumeriLinea As String
        Dim NumLinea As String
        Dim Pos As Integer
        If txNumDDT.Text = "" Or dtDataDDT.Text = "" Then
            MsgBox("Attenzione! Il numero e la data sono dati obbligatori!", MsgBoxStyle.Information, "Fattura elettronica")
            Exit Sub
        Else
            If txNumLineaDDT.Text <> "" Then
                strNumeriLinea = txNumLineaDDT.Text
                Do While strNumeriLinea <> ""
                    Pos = InStr(strNumeriLinea, ",")
                    If Pos > 0 Then
                        NumLinea = Mid(strNumeriLinea, 1, Pos - 1)
                        ' Each comma-separated entry must be numeric and lie between 1 and nLinee.
                        ' For example, "1,3" with nLinee 3 passes, while ",2" fails because the
                        ' empty first piece is not numeric.
                        If IsNumeric(NumLinea) AndAlso CInt(NumLinea) >= 1 AndAlso nLinee >= CInt(NumLinea) Then
                            strNumeriLinea = Mid(strNumeriLinea, Pos + 1)
                        Else
                            MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                            Exit Sub
                        End If
                    Else
                        ' The last entry has no comma. A trailing comma, as in "1,", leaves an
                        ' empty string, so the loop ends and the input is accepted.
                        If IsNumeric(strNumeriLinea) AndAlso CInt(strNumeriLinea) >= 1 AndAlso nLinee >= CInt(strNumeriLinea) Then
                            strNumeriLinea = ""
                        Else
                            MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                            Exit Sub
                        End If
                    End If
                Loop
            End If
        End If
        ok = True
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Hiding keeps the form instance alive so the caller can still read ok.
    ''' </summary>
    Private Sub bnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnAnnulla.Click
        ok = False
        Me.Hide()
    End Sub

End Class
