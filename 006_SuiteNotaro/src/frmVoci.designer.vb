<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVoci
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
        Me.components = New System.ComponentModel.Container
        Me.txRiferimentoAmministrativo = New System.Windows.Forms.TextBox
        Me.dtDataFinePeriodo = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.dtDataInizioPeriodo = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.bnOK = New System.Windows.Forms.Button
        Me.bnAnnulla = New System.Windows.Forms.Button
        Me.lbVoce = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txNatura = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.bnNatura = New System.Windows.Forms.Button
        Me.txRifNormativo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.dtDataFinePeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataInizioPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txRiferimentoAmministrativo
        '
        Me.txRiferimentoAmministrativo.Location = New System.Drawing.Point(140, 56)
        Me.txRiferimentoAmministrativo.MaxLength = 20
        Me.txRiferimentoAmministrativo.Name = "txRiferimentoAmministrativo"
        Me.txRiferimentoAmministrativo.Size = New System.Drawing.Size(309, 20)
        Me.txRiferimentoAmministrativo.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.txRiferimentoAmministrativo, "2.2.1.15")
        '
        'dtDataFinePeriodo
        '
        '
        '
        '
        Me.dtDataFinePeriodo.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataFinePeriodo.ButtonDropDown.Visible = True
        Me.dtDataFinePeriodo.Location = New System.Drawing.Point(349, 30)
        '
        '
        '
        Me.dtDataFinePeriodo.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtDataFinePeriodo.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataFinePeriodo.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtDataFinePeriodo.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataFinePeriodo.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataFinePeriodo.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataFinePeriodo.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataFinePeriodo.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataFinePeriodo.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataFinePeriodo.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataFinePeriodo.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataFinePeriodo.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataFinePeriodo.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtDataFinePeriodo.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataFinePeriodo.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataFinePeriodo.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataFinePeriodo.MonthCalendar.TodayButtonVisible = True
        Me.dtDataFinePeriodo.Name = "dtDataFinePeriodo"
        Me.dtDataFinePeriodo.Size = New System.Drawing.Size(100, 20)
        Me.dtDataFinePeriodo.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.dtDataFinePeriodo, "2.2.1.8")
        '
        'dtDataInizioPeriodo
        '
        '
        '
        '
        Me.dtDataInizioPeriodo.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataInizioPeriodo.ButtonDropDown.Visible = True
        Me.dtDataInizioPeriodo.Location = New System.Drawing.Point(140, 29)
        '
        '
        '
        Me.dtDataInizioPeriodo.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtDataInizioPeriodo.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataInizioPeriodo.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtDataInizioPeriodo.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataInizioPeriodo.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataInizioPeriodo.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataInizioPeriodo.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataInizioPeriodo.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataInizioPeriodo.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataInizioPeriodo.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataInizioPeriodo.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataInizioPeriodo.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataInizioPeriodo.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtDataInizioPeriodo.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataInizioPeriodo.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataInizioPeriodo.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataInizioPeriodo.MonthCalendar.TodayButtonVisible = True
        Me.dtDataInizioPeriodo.Name = "dtDataInizioPeriodo"
        Me.dtDataInizioPeriodo.Size = New System.Drawing.Size(100, 20)
        Me.dtDataInizioPeriodo.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.dtDataInizioPeriodo, "2.2.1.7")
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(2, 56)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(140, 13)
        Me.Label44.TabIndex = 9
        Me.Label44.Text = "Riferimento amministrazione:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(252, 30)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(91, 13)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "Data fine periodo:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(2, 33)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(97, 13)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Data inizio periodo:"
        '
        'bnOK
        '
        Me.bnOK.Location = New System.Drawing.Point(327, 135)
        Me.bnOK.Name = "bnOK"
        Me.bnOK.Size = New System.Drawing.Size(58, 23)
        Me.bnOK.TabIndex = 13
        Me.bnOK.Text = "ok"
        Me.bnOK.UseVisualStyleBackColor = True
        '
        'bnAnnulla
        '
        Me.bnAnnulla.Location = New System.Drawing.Point(391, 135)
        Me.bnAnnulla.Name = "bnAnnulla"
        Me.bnAnnulla.Size = New System.Drawing.Size(59, 23)
        Me.bnAnnulla.TabIndex = 14
        Me.bnAnnulla.Text = "Annulla"
        Me.bnAnnulla.UseVisualStyleBackColor = True
        '
        'lbVoce
        '
        Me.lbVoce.AutoSize = True
        Me.lbVoce.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVoce.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lbVoce.Location = New System.Drawing.Point(2, 9)
        Me.lbVoce.Name = "lbVoce"
        Me.lbVoce.Size = New System.Drawing.Size(38, 15)
        Me.lbVoce.TabIndex = 15
        Me.lbVoce.Text = "Voce"
        '
        'txNatura
        '
        Me.txNatura.Location = New System.Drawing.Point(140, 82)
        Me.txNatura.MaxLength = 4
        Me.txNatura.Name = "txNatura"
        Me.txNatura.Size = New System.Drawing.Size(100, 20)
        Me.txNatura.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.txNatura, "2.2.2.2")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Natura:"
        '
        'bnNatura
        '
        Me.bnNatura.Location = New System.Drawing.Point(212, 82)
        Me.bnNatura.Name = "bnNatura"
        Me.bnNatura.Size = New System.Drawing.Size(27, 19)
        Me.bnNatura.TabIndex = 18
        Me.bnNatura.Text = "..."
        Me.bnNatura.UseVisualStyleBackColor = True
        '
        'txRifNormativo
        '
        Me.txRifNormativo.Location = New System.Drawing.Point(141, 107)
        Me.txRifNormativo.MaxLength = 20
        Me.txRifNormativo.Name = "txRifNormativo"
        Me.txRifNormativo.Size = New System.Drawing.Size(309, 20)
        Me.txRifNormativo.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.txRifNormativo, "2.2.2.8")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Riferimento normativo:"
        '
        'frmVoci
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 170)
        Me.Controls.Add(Me.txRifNormativo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.bnNatura)
        Me.Controls.Add(Me.txNatura)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbVoce)
        Me.Controls.Add(Me.bnAnnulla)
        Me.Controls.Add(Me.bnOK)
        Me.Controls.Add(Me.txRiferimentoAmministrativo)
        Me.Controls.Add(Me.dtDataFinePeriodo)
        Me.Controls.Add(Me.dtDataInizioPeriodo)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVoci"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Voci"
        CType(Me.dtDataFinePeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataInizioPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txRiferimentoAmministrativo As System.Windows.Forms.TextBox
    Friend WithEvents dtDataFinePeriodo As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtDataInizioPeriodo As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents bnAnnulla As System.Windows.Forms.Button
    Friend WithEvents lbVoce As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txNatura As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bnNatura As System.Windows.Forms.Button
    Friend WithEvents txRifNormativo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
