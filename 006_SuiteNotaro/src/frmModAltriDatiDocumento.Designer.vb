<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModAltriDatiDocumento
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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.cbTag = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txNumLinea = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txNumItem = New System.Windows.Forms.TextBox()
        Me.dtData = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txCIG = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txCUP = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txCodCommessaConv = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txNumDocumento = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.bnAnnulla = New System.Windows.Forms.Button()
        Me.bnOk = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox7.SuspendLayout()
        CType(Me.dtData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cbTag)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.txNumLinea)
        Me.GroupBox7.Controls.Add(Me.Label63)
        Me.GroupBox7.Controls.Add(Me.txNumItem)
        Me.GroupBox7.Controls.Add(Me.dtData)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.txCIG)
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.txCUP)
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Controls.Add(Me.txCodCommessaConv)
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.Controls.Add(Me.txNumDocumento)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox7.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(581, 192)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Altri dati"
        '
        'cbTag
        '
        Me.cbTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTag.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTag.FormattingEnabled = True
        Me.cbTag.Location = New System.Drawing.Point(77, 21)
        Me.cbTag.Name = "cbTag"
        Me.cbTag.Size = New System.Drawing.Size(212, 24)
        Me.cbTag.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 16)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Tag:"
        '
        'txNumLinea
        '
        Me.txNumLinea.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumLinea.Location = New System.Drawing.Point(77, 55)
        Me.txNumLinea.MaxLength = 20
        Me.txNumLinea.Name = "txNumLinea"
        Me.txNumLinea.Size = New System.Drawing.Size(42, 23)
        Me.txNumLinea.TabIndex = 2
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Navy
        Me.Label63.Location = New System.Drawing.Point(6, 58)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(74, 16)
        Me.Label63.TabIndex = 52
        Me.Label63.Text = "Num. linea:"
        '
        'txNumItem
        '
        Me.txNumItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItem.Location = New System.Drawing.Point(257, 90)
        Me.txNumItem.MaxLength = 20
        Me.txNumItem.Name = "txNumItem"
        Me.txNumItem.Size = New System.Drawing.Size(175, 23)
        Me.txNumItem.TabIndex = 5
        '
        'dtData
        '
        '
        '
        '
        Me.dtData.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtData.ButtonDropDown.Visible = True
        Me.dtData.Location = New System.Drawing.Point(77, 90)
        '
        '
        '
        Me.dtData.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtData.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtData.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtData.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtData.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtData.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtData.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtData.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtData.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtData.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtData.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtData.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtData.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtData.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.dtData.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtData.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.dtData.MonthCalendar.TodayButtonVisible = True
        Me.dtData.Name = "dtData"
        Me.dtData.Size = New System.Drawing.Size(100, 23)
        Me.dtData.TabIndex = 4
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Navy
        Me.Label33.Location = New System.Drawing.Point(8, 93)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(39, 16)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "Data:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Navy
        Me.Label34.Location = New System.Drawing.Point(193, 93)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 16)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "NumItem:"
        '
        'txCIG
        '
        Me.txCIG.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCIG.Location = New System.Drawing.Point(257, 128)
        Me.txCIG.MaxLength = 15
        Me.txCIG.Name = "txCIG"
        Me.txCIG.Size = New System.Drawing.Size(116, 23)
        Me.txCIG.TabIndex = 7
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Navy
        Me.Label41.Location = New System.Drawing.Point(222, 131)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(33, 16)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "CIG:"
        '
        'txCUP
        '
        Me.txCUP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUP.Location = New System.Drawing.Point(77, 127)
        Me.txCUP.MaxLength = 15
        Me.txCUP.Name = "txCUP"
        Me.txCUP.Size = New System.Drawing.Size(116, 23)
        Me.txCUP.TabIndex = 6
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Navy
        Me.Label42.Location = New System.Drawing.Point(6, 131)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(36, 16)
        Me.Label42.TabIndex = 5
        Me.Label42.Text = "CUP:"
        '
        'txCodCommessaConv
        '
        Me.txCodCommessaConv.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaConv.Location = New System.Drawing.Point(141, 163)
        Me.txCodCommessaConv.MaxLength = 100
        Me.txCodCommessaConv.Name = "txCodCommessaConv"
        Me.txCodCommessaConv.Size = New System.Drawing.Size(431, 23)
        Me.txCodCommessaConv.TabIndex = 8
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Navy
        Me.Label43.Location = New System.Drawing.Point(9, 166)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(138, 16)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Cod. commessa conv.:"
        '
        'txNumDocumento
        '
        Me.txNumDocumento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumDocumento.Location = New System.Drawing.Point(257, 55)
        Me.txNumDocumento.MaxLength = 20
        Me.txNumDocumento.Name = "txNumDocumento"
        Me.txNumDocumento.Size = New System.Drawing.Size(151, 23)
        Me.txNumDocumento.TabIndex = 3
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Navy
        Me.Label44.Location = New System.Drawing.Point(148, 58)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(110, 16)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Num. documento:"
        '
        'bnAnnulla
        '
        Me.bnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnAnnulla.ForeColor = System.Drawing.Color.Navy
        Me.bnAnnulla.Location = New System.Drawing.Point(507, 211)
        Me.bnAnnulla.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnAnnulla.Name = "bnAnnulla"
        Me.bnAnnulla.Size = New System.Drawing.Size(83, 32)
        Me.bnAnnulla.TabIndex = 10
        Me.bnAnnulla.Text = "Annulla"
        Me.bnAnnulla.UseVisualStyleBackColor = True
        '
        'bnOk
        '
        Me.bnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnOk.ForeColor = System.Drawing.Color.Navy
        Me.bnOk.Location = New System.Drawing.Point(418, 211)
        Me.bnOk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnOk.Name = "bnOk"
        Me.bnOk.Size = New System.Drawing.Size(83, 32)
        Me.bnOk.TabIndex = 9
        Me.bnOk.Text = "&OK"
        Me.bnOk.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(328, 41)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "E' possibile inserire più numeri linea separati da virgola per es. 1,2,3 . Se i d" & _
    "ati si riferiscono a tutte le linee il campo può essere lasciato vuoto"
        '
        'frmModAltriDatiDocumento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 251)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.bnAnnulla)
        Me.Controls.Add(Me.bnOk)
        Me.Controls.Add(Me.GroupBox7)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmModAltriDatiDocumento"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modifica altri dati"
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.dtData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txNumLinea As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txNumItem As System.Windows.Forms.TextBox
    Friend WithEvents dtData As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txCIG As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txCUP As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txCodCommessaConv As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txNumDocumento As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents cbTag As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bnAnnulla As System.Windows.Forms.Button
    Friend WithEvents bnOk As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
