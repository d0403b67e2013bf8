<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatiDDT
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.bnAnnulla = New System.Windows.Forms.Button
        Me.bnOk = New System.Windows.Forms.Button
        Me.txNumLineaDDT = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.dtDataDDT = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label33 = New System.Windows.Forms.Label
        Me.txNumDDT = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.dtDataDDT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bnAnnulla
        '
        Me.bnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnAnnulla.ForeColor = System.Drawing.Color.Navy
        Me.bnAnnulla.Location = New System.Drawing.Point(260, 176)
        Me.bnAnnulla.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnAnnulla.Name = "bnAnnulla"
        Me.bnAnnulla.Size = New System.Drawing.Size(66, 28)
        Me.bnAnnulla.TabIndex = 5
        Me.bnAnnulla.Text = "Annulla"
        Me.bnAnnulla.UseVisualStyleBackColor = True
        '
        'bnOk
        '
        Me.bnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnOk.ForeColor = System.Drawing.Color.Navy
        Me.bnOk.Location = New System.Drawing.Point(188, 176)
        Me.bnOk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnOk.Name = "bnOk"
        Me.bnOk.Size = New System.Drawing.Size(66, 28)
        Me.bnOk.TabIndex = 4
        Me.bnOk.Text = "&OK"
        Me.bnOk.UseVisualStyleBackColor = True
        '
        'txNumLineaDDT
        '
        Me.txNumLineaDDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumLineaDDT.Location = New System.Drawing.Point(119, 89)
        Me.txNumLineaDDT.MaxLength = 20
        Me.txNumLineaDDT.Name = "txNumLineaDDT"
        Me.txNumLineaDDT.Size = New System.Drawing.Size(42, 23)
        Me.txNumLineaDDT.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txNumLineaDDT, "2.1.8.3")
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Navy
        Me.Label63.Location = New System.Drawing.Point(10, 92)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(74, 16)
        Me.Label63.TabIndex = 58
        Me.Label63.Text = "Num. linea:"
        '
        'dtDataDDT
        '
        '
        '
        '
        Me.dtDataDDT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataDDT.ButtonDropDown.Visible = True
        Me.dtDataDDT.Location = New System.Drawing.Point(119, 59)
        '
        '
        '
        Me.dtDataDDT.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtDataDDT.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataDDT.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtDataDDT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataDDT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDDT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataDDT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataDDT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataDDT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataDDT.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataDDT.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataDDT.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataDDT.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtDataDDT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataDDT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDDT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataDDT.MonthCalendar.TodayButtonVisible = True
        Me.dtDataDDT.Name = "dtDataDDT"
        Me.dtDataDDT.Size = New System.Drawing.Size(100, 20)
        Me.dtDataDDT.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.dtDataDDT, "2.1.8.2")
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Navy
        Me.Label33.Location = New System.Drawing.Point(11, 61)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(39, 16)
        Me.Label33.TabIndex = 55
        Me.Label33.Text = "Data:"
        '
        'txNumDDT
        '
        Me.txNumDDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumDDT.Location = New System.Drawing.Point(119, 27)
        Me.txNumDDT.MaxLength = 20
        Me.txNumDDT.Name = "txNumDDT"
        Me.txNumDDT.Size = New System.Drawing.Size(176, 23)
        Me.txNumDDT.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txNumDDT, "2.1.8.1")
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Navy
        Me.Label44.Location = New System.Drawing.Point(10, 30)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(110, 16)
        Me.Label44.TabIndex = 54
        Me.Label44.Text = "Num. documento:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 127)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 61
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(328, 41)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "E' possibile inserire più numeri linea separati da virgola per es. 1,2,3 . Se i d" & _
            "ati si riferiscono a tutte le linee il campo può essere lasciato vuoto"
        '
        'frmDatiDDT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(338, 208)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txNumLineaDDT)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.dtDataDDT)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.txNumDDT)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.bnAnnulla)
        Me.Controls.Add(Me.bnOk)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDatiDDT"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dati DDT"
        CType(Me.dtDataDDT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bnAnnulla As System.Windows.Forms.Button
    Friend WithEvents bnOk As System.Windows.Forms.Button
    Friend WithEvents txNumLineaDDT As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents dtDataDDT As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txNumDDT As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
