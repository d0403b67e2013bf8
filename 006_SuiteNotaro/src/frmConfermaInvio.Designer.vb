<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfermaInvio
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.bnAnnulla = New System.Windows.Forms.Button()
        Me.bnOk = New System.Windows.Forms.Button()
        Me.chkEmail = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbCodDestinatario = New System.Windows.Forms.Label()
        Me.lbPec = New System.Windows.Forms.Label()
        Me.MaskedTextBoxEmailDestinatario = New System.Windows.Forms.MaskedTextBox()
        Me.SuspendLayout()
        '
        'bnAnnulla
        '
        Me.bnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnAnnulla.ForeColor = System.Drawing.Color.Navy
        Me.bnAnnulla.Location = New System.Drawing.Point(394, 125)
        Me.bnAnnulla.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnAnnulla.Name = "bnAnnulla"
        Me.bnAnnulla.Size = New System.Drawing.Size(83, 32)
        Me.bnAnnulla.TabIndex = 8
        Me.bnAnnulla.Text = "Annulla"
        Me.bnAnnulla.UseVisualStyleBackColor = True
        '
        'bnOk
        '
        Me.bnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnOk.ForeColor = System.Drawing.Color.Navy
        Me.bnOk.Location = New System.Drawing.Point(305, 125)
        Me.bnOk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnOk.Name = "bnOk"
        Me.bnOk.Size = New System.Drawing.Size(83, 32)
        Me.bnOk.TabIndex = 9
        Me.bnOk.Text = "&OK"
        Me.bnOk.UseVisualStyleBackColor = True
        '
        'chkEmail
        '
        Me.chkEmail.AutoSize = True
        Me.chkEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmail.Location = New System.Drawing.Point(18, 94)
        Me.chkEmail.Name = "chkEmail"
        Me.chkEmail.Size = New System.Drawing.Size(61, 19)
        Me.chkEmail.TabIndex = 10
        Me.chkEmail.Text = "Email:"
        Me.chkEmail.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Si conferma l'invio della fattura?"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 15)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Cod. destinatario:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "PEC:"
        '
        'lbCodDestinatario
        '
        Me.lbCodDestinatario.AutoSize = True
        Me.lbCodDestinatario.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCodDestinatario.Location = New System.Drawing.Point(113, 44)
        Me.lbCodDestinatario.Name = "lbCodDestinatario"
        Me.lbCodDestinatario.Size = New System.Drawing.Size(0, 15)
        Me.lbCodDestinatario.TabIndex = 14
        '
        'lbPec
        '
        Me.lbPec.AutoSize = True
        Me.lbPec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPec.ForeColor = System.Drawing.Color.Blue
        Me.lbPec.Location = New System.Drawing.Point(113, 68)
        Me.lbPec.Name = "lbPec"
        Me.lbPec.Size = New System.Drawing.Size(0, 15)
        Me.lbPec.TabIndex = 15
        '
        'MaskedTextBoxEmailDestinatario
        '
        Me.MaskedTextBoxEmailDestinatario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskedTextBoxEmailDestinatario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBoxEmailDestinatario.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBoxEmailDestinatario.Location = New System.Drawing.Point(85, 92)
        Me.MaskedTextBoxEmailDestinatario.Name = "MaskedTextBoxEmailDestinatario"
        Me.MaskedTextBoxEmailDestinatario.Size = New System.Drawing.Size(392, 23)
        Me.MaskedTextBoxEmailDestinatario.TabIndex = 22
        '
        'frmConfermaInvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 170)
        Me.Controls.Add(Me.MaskedTextBoxEmailDestinatario)
        Me.Controls.Add(Me.lbPec)
        Me.Controls.Add(Me.lbCodDestinatario)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkEmail)
        Me.Controls.Add(Me.bnAnnulla)
        Me.Controls.Add(Me.bnOk)
        Me.Name = "frmConfermaInvio"
        Me.ShowIcon = False
        Me.Text = "Invio della fattura"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bnAnnulla As System.Windows.Forms.Button
    Friend WithEvents bnOk As System.Windows.Forms.Button
    Friend WithEvents chkEmail As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbCodDestinatario As System.Windows.Forms.Label
    Friend WithEvents lbPec As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBoxEmailDestinatario As System.Windows.Forms.MaskedTextBox
End Class
