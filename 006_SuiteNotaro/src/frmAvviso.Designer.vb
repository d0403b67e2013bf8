<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAvviso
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
        Me.bnOK = New System.Windows.Forms.Button()
        Me.chkAvviso = New System.Windows.Forms.CheckBox()
        Me.lbAvviso1 = New System.Windows.Forms.Label()
        Me.lbAvviso2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'bnOK
        '
        Me.bnOK.Location = New System.Drawing.Point(386, 137)
        Me.bnOK.Name = "bnOK"
        Me.bnOK.Size = New System.Drawing.Size(81, 26)
        Me.bnOK.TabIndex = 0
        Me.bnOK.Text = "OK"
        Me.bnOK.UseVisualStyleBackColor = True
        '
        'chkAvviso
        '
        Me.chkAvviso.AutoSize = True
        Me.chkAvviso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAvviso.ForeColor = System.Drawing.Color.Black
        Me.chkAvviso.Location = New System.Drawing.Point(8, 114)
        Me.chkAvviso.Name = "chkAvviso"
        Me.chkAvviso.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAvviso.Size = New System.Drawing.Size(440, 19)
        Me.chkAvviso.TabIndex = 1
        Me.chkAvviso.Text = "Per non visualizzare ulteriormente questo messaggio clicchi qui "
        Me.chkAvviso.UseVisualStyleBackColor = True
        '
        'lbAvviso1
        '
        Me.lbAvviso1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAvviso1.Location = New System.Drawing.Point(8, 8)
        Me.lbAvviso1.Name = "lbAvviso1"
        Me.lbAvviso1.Size = New System.Drawing.Size(459, 40)
        Me.lbAvviso1.TabIndex = 2
        Me.lbAvviso1.Text = "lbAvviso1"
        '
        'lbAvviso2
        '
        Me.lbAvviso2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAvviso2.Location = New System.Drawing.Point(8, 59)
        Me.lbAvviso2.Name = "lbAvviso2"
        Me.lbAvviso2.Size = New System.Drawing.Size(460, 52)
        Me.lbAvviso2.TabIndex = 3
        Me.lbAvviso2.Text = "lbAvviso2"
        '
        'frmAvviso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(479, 163)
        Me.Controls.Add(Me.lbAvviso2)
        Me.Controls.Add(Me.lbAvviso1)
        Me.Controls.Add(Me.chkAvviso)
        Me.Controls.Add(Me.bnOK)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAvviso"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Avviso numero fatture"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents chkAvviso As System.Windows.Forms.CheckBox
    Friend WithEvents lbAvviso1 As System.Windows.Forms.Label
    Friend WithEvents lbAvviso2 As System.Windows.Forms.Label
End Class
