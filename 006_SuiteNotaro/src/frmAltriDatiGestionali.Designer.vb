<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAltriDatiGestionali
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
        Me.components = New System.ComponentModel.Container()
        Me.txRiferimentoTesto = New System.Windows.Forms.TextBox()
        Me.txRiferimentoData = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.dtRiferimentoData = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.bnOK = New System.Windows.Forms.Button()
        Me.bnAnnulla = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txRiferimentoNumero = New DevComponents.Editors.DoubleInput()
        Me.txTipoDato = New System.Windows.Forms.TextBox()
        Me.lbVoce = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.txRiferimentoData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txRiferimentoNumero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txRiferimentoTesto
        '
        Me.txRiferimentoTesto.Location = New System.Drawing.Point(104, 60)
        Me.txRiferimentoTesto.MaxLength = 60
        Me.txRiferimentoTesto.Name = "txRiferimentoTesto"
        Me.txRiferimentoTesto.Size = New System.Drawing.Size(365, 20)
        Me.txRiferimentoTesto.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txRiferimentoTesto, "2.2.1.16.2")
        '
        'txRiferimentoData
        '
        Me.txRiferimentoData.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.txRiferimentoData.ButtonDropDown.Visible = True
        Me.txRiferimentoData.Location = New System.Drawing.Point(104, 117)
        '
        '
        '
        Me.txRiferimentoData.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.txRiferimentoData.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.txRiferimentoData.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.txRiferimentoData.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.txRiferimentoData.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.txRiferimentoData.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.txRiferimentoData.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txRiferimentoData.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.txRiferimentoData.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.txRiferimentoData.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.txRiferimentoData.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.txRiferimentoData.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.txRiferimentoData.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.txRiferimentoData.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.txRiferimentoData.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.txRiferimentoData.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.txRiferimentoData.MonthCalendar.TodayButtonVisible = True
        Me.txRiferimentoData.Name = "txRiferimentoData"
        Me.txRiferimentoData.Size = New System.Drawing.Size(100, 20)
        Me.txRiferimentoData.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txRiferimentoData, "2.2.1.16.4")
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(3, 64)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(89, 13)
        Me.Label44.TabIndex = 9
        Me.Label44.Text = "Riferimento testo:"
        '
        'dtRiferimentoData
        '
        Me.dtRiferimentoData.AutoSize = True
        Me.dtRiferimentoData.Location = New System.Drawing.Point(3, 121)
        Me.dtRiferimentoData.Name = "dtRiferimentoData"
        Me.dtRiferimentoData.Size = New System.Drawing.Size(87, 13)
        Me.dtRiferimentoData.TabIndex = 8
        Me.dtRiferimentoData.Text = "Riferimento data:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(3, 38)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(55, 13)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Tipo dato:"
        '
        'bnOK
        '
        Me.bnOK.Location = New System.Drawing.Point(337, 142)
        Me.bnOK.Name = "bnOK"
        Me.bnOK.Size = New System.Drawing.Size(66, 28)
        Me.bnOK.TabIndex = 5
        Me.bnOK.Text = "Ok"
        Me.bnOK.UseVisualStyleBackColor = True
        '
        'bnAnnulla
        '
        Me.bnAnnulla.Location = New System.Drawing.Point(409, 142)
        Me.bnAnnulla.Name = "bnAnnulla"
        Me.bnAnnulla.Size = New System.Drawing.Size(66, 28)
        Me.bnAnnulla.TabIndex = 6
        Me.bnAnnulla.Text = "Annulla"
        Me.bnAnnulla.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Riferimento numero:"
        '
        'txRiferimentoNumero
        '
        Me.txRiferimentoNumero.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.txRiferimentoNumero.DisplayFormat = "N2"
        Me.txRiferimentoNumero.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txRiferimentoNumero.ForeColor = System.Drawing.Color.Black
        Me.txRiferimentoNumero.Increment = 1.0R
        Me.txRiferimentoNumero.Location = New System.Drawing.Point(104, 88)
        Me.txRiferimentoNumero.Name = "txRiferimentoNumero"
        Me.txRiferimentoNumero.Size = New System.Drawing.Size(162, 23)
        Me.txRiferimentoNumero.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txRiferimentoNumero, "2.2.1.16.3")
        '
        'txTipoDato
        '
        Me.txTipoDato.Location = New System.Drawing.Point(104, 34)
        Me.txTipoDato.MaxLength = 10
        Me.txTipoDato.Name = "txTipoDato"
        Me.txTipoDato.Size = New System.Drawing.Size(100, 20)
        Me.txTipoDato.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txTipoDato, "2.2.1.16.1")
        '
        'lbVoce
        '
        Me.lbVoce.AutoSize = True
        Me.lbVoce.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVoce.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lbVoce.Location = New System.Drawing.Point(12, 9)
        Me.lbVoce.Name = "lbVoce"
        Me.lbVoce.Size = New System.Drawing.Size(38, 15)
        Me.lbVoce.TabIndex = 18
        Me.lbVoce.Text = "Voce"
        '
        'frmAltriDatiGestionali
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 177)
        Me.Controls.Add(Me.lbVoce)
        Me.Controls.Add(Me.txTipoDato)
        Me.Controls.Add(Me.txRiferimentoNumero)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bnAnnulla)
        Me.Controls.Add(Me.bnOK)
        Me.Controls.Add(Me.txRiferimentoTesto)
        Me.Controls.Add(Me.txRiferimentoData)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.dtRiferimentoData)
        Me.Controls.Add(Me.Label42)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAltriDatiGestionali"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Altri dati gestionali"
        CType(Me.txRiferimentoData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txRiferimentoNumero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txRiferimentoTesto As System.Windows.Forms.TextBox
    Friend WithEvents txRiferimentoData As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents dtRiferimentoData As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents bnAnnulla As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txRiferimentoNumero As DevComponents.Editors.DoubleInput
    Friend WithEvents txTipoDato As System.Windows.Forms.TextBox
    Friend WithEvents lbVoce As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
