' OK and Cancel handlers of the dialog for the other document data. OK first checks, for each of
' the five sections (purchase order, reception, contract, agreement, linked invoices), that a
' document number is present whenever any other field in that section is filled. It then checks
' that every comma-separated line list holds only whole numbers from 1 to nLinee. The first
' failure shows a message and leaves the dialog open, and only when every check passes is ok set
' to True.
Option Compare Text

Partial Public Class frmAltriDatiDocumento
    Inherits System.Windows.Forms.Form

    Private Sub bnOk_Click(sender As Object, e As EventArgs) Handles bnOk.Click
        ' Any filled field in the purchase-order section makes txNumDocumentoOA mandatory, while a
        ' section left entirely empty passes; the sections that follow apply the same rule to
        ' their own fields.
        If (txCodCommessaConvOA.Text <> "" Or txCUPDOA.Text <> "" Or txCIGDOA.Text <> "" Or txNumItemDOA.Text <> "" Or dtDataDOA.Text <> "") And txNumDocumentoOA.Text = "" Then
            MsgBox("Attenzione: il numero del documento è un dato obbligatorio se si vuole avvalorare la sezione dei dati ordine acquisto.")
            Exit Sub
        End If


        If (txCodCommessaConvR.Text <> "" Or txCUPR.Text <> "" Or txCiGR.Text <> "" Or txNumItemR.Text <> "" Or dtDataR.Text <> "") And txNumDocumentoR.Text = "" Then
            MsgBox("Attenzione: il numero del documento è un dato obbligatorio se si vuole avvalorare la sezione dei dati ricezione.")
            Exit Sub
        End If


        If (txCodCommessaConvCO.Text <> "" Or txCUPDCO.Text <> "" Or txCIGDCO.Text <> "" Or txNumItemDCO.Text <> "" Or dtDataDCO.Text <> "") And txNumDocumentoCO.Text = "" Then
            MsgBox("Attenzione: il numero del documento è un dato obbligatorio se si vuole avvalorare la sezione dei dati contratto.")
            Exit Sub
        End If

        If (txCodCommessaConvCN.Text <> "" Or txCUPDCN.Text <> "" Or txCIGDCN.Text <> "" Or txNumItemDCN.Text <> "" Or dtDataDCN.Text <> "") And txNumDocumentoCN.Text = "" Then
            MsgBox("Attenzione: il numero del documento è un dato obbligatorio se si vuole avvalorare la sezione dei dati convenzione.")
            Exit Sub
        End If

        If (txCodCommessaConvFC.Text <> "" Or txCUPDFC.Text <> "" Or txCIGDFC.Text <> "" Or txNumItemDFC.Text <> "" Or dtDataDFC.Text <> "") And txNumDocumentoFC.Text = "" Then
            MsgBox("Attenzione: il numero del documento è un dato obbligatorio se si vuole avvalorare la sezione dei dati fatture collegate.")
            Exit Sub
        End If

        ' nPosi holds the 1-based position of the comma found by InStr, or 0 when there is none.
        Dim nPosi As Long
        Dim lineeTmp As String

        ' Each list is consumed from the left: the text before the first comma is checked and then
        ' dropped together with the comma, until no comma remains and the remainder is checked.
        ' With nLinee = 3, "1,3" checks 1 and then 3 and passes, "1,,2" fails on the empty item,
        ' and "2," passes because the loop ends after 2.
        If txNumLineaCN.Text <> "" Then
            lineeTmp = txNumLineaCN.Text
            Do While lineeTmp <> ""
                nPosi = InStr(lineeTmp, ",")
                If nPosi > 0 Then
                    ' Mid is 1-based, so Mid(s, 1, nPosi - 1) is everything before the comma and
                    ' Mid(s, nPosi + 1) is everything after it.
                    If LineaOk(Mid(lineeTmp, 1, nPosi - 1)) Then
                        lineeTmp = Mid(lineeTmp, nPosi + 1)
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                Else
                    If LineaOk(lineeTmp) Then
                        lineeTmp = ""
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                End If
            Loop
        End If

        ' The same loop runs in turn for the CO, FC, OA and R lists, each stopping at its first
        ' bad item.
        If txNumLineaCO.Text <> "" Then
            lineeTmp = txNumLineaCO.Text
            Do While lineeTmp <> ""
                nPosi = InStr(lineeTmp, ",")
                If nPosi > 0 Then
                    If LineaOk(Mid(lineeTmp, 1, nPosi - 1)) Then
                        lineeTmp = Mid(lineeTmp, nPosi + 1)
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                Else
                    If LineaOk(lineeTmp) Then
                        lineeTmp = ""
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                End If
            Loop
        End If

        If txNumLineaFC.Text <> "" Then
            lineeTmp = txNumLineaFC.Text
            Do While lineeTmp <> ""
                nPosi = InStr(lineeTmp, ",")
                If nPosi > 0 Then
                    If LineaOk(Mid(lineeTmp, 1, nPosi - 1)) Then
                        lineeTmp = Mid(lineeTmp, nPosi + 1)
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                Else
                    If LineaOk(lineeTmp) Then
                        lineeTmp = ""
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                End If
            Loop
        End If

        If txNumLineaOA.Text <> "" Then
            lineeTmp = txNumLineaOA.Text
            Do While lineeTmp <> ""
                nPosi = InStr(lineeTmp, ",")
                If nPosi > 0 Then
                    If LineaOk(Mid(lineeTmp, 1, nPosi - 1)) Then
                        lineeTmp = Mid(lineeTmp, nPosi + 1)
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                Else
                    If LineaOk(lineeTmp) Then
                        lineeTmp = ""
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                End If
            Loop
        End If

        If txNumLineaR.Text <> "" Then
            lineeTmp = txNumLineaR.Text
            Do While lineeTmp <> ""
                nPosi = InStr(lineeTmp, ",")
                If nPosi > 0 Then
                    If LineaOk(Mid(lineeTmp, 1, nPosi - 1)) Then
                        lineeTmp = Mid(lineeTmp, nPosi + 1)
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                Else
                    If LineaOk(lineeTmp) Then
                        lineeTmp = ""
                    Else
                        MsgBox("Attenzione: nella sezione numero linea esiste un dato non congruente.")
                        Exit Sub
                    End If
                End If
            Loop
        End If

        ' This point is reached only when every check has passed; Hide keeps the form and its
        ' fields alive so they can be read after ShowDialog returns.
        ok = True
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Returns True only for a whole number from 1 to nLinee: with nLinee = 4, 4 passes while 0 and
    ''' 5 fail. Text that CInt cannot convert raises an InvalidCastException, and a value beyond the
    ''' Integer range raises an OverflowException; both become False.
    ''' </summary>
    Private Function LineaOk(ByVal valore As String) As Boolean
        Try
            Return CInt(valore) >= 1 AndAlso nLinee >= CInt(valore)
        Catch ex As InvalidCastException
            Return False
        Catch ex As OverflowException
            Return False
        End Try
    End Function

    Private Sub bnAnnulla_Click(sender As Object, e As EventArgs) Handles bnAnnulla.Click
        ' ok = False marks cancellation, and the values entered stay in the controls.
        ok = False
        Me.Hide()
    End Sub

End Class
