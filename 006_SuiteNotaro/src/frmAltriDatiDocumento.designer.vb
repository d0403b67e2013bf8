Partial Class frmAltriDatiDocumento
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.frRappresentanteFiscaleCessionario = New System.Windows.Forms.GroupBox
        Me.cbPersonaRapprFiscCessionario = New System.Windows.Forms.ComboBox
        Me.lbPersonaRapprFiscCess = New System.Windows.Forms.Label
        Me.txtNomeRapprFiscCess = New System.Windows.Forms.TextBox
        Me.MaskedTxtPIVARapprFiscCess = New System.Windows.Forms.MaskedTextBox
        Me.lbIdentifRapprFiscCess = New System.Windows.Forms.Label
        Me.cbCodPaeseRapprFiscCessionario = New System.Windows.Forms.ComboBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtCognomeRapprFiscCess = New System.Windows.Forms.TextBox
        Me.lbCognomeRapprFiscCess = New System.Windows.Forms.Label
        Me.lbNomeRapprFiscaleCess = New System.Windows.Forms.Label
        Me.txtDenomRapprFiscCess = New System.Windows.Forms.TextBox
        Me.lbDenomRapprFiscCess = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.cbSoggettoEmittente = New System.Windows.Forms.ComboBox
        Me.chkSoggettoEmittente = New System.Windows.Forms.CheckBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.txNumItemF = New System.Windows.Forms.TextBox
        Me.dtDataF = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.txCUPF = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txCodCommessaF = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txCiGF = New System.Windows.Forms.TextBox
        Me.txDatiFattureCollegate = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.txNumItemO = New System.Windows.Forms.TextBox
        Me.dtDataO = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.txCUPO = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txCodCommessaO = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txCiGO = New System.Windows.Forms.TextBox
        Me.txDatiConvenzione = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.frTerzoInterm = New System.Windows.Forms.GroupBox
        Me.cbPersona = New System.Windows.Forms.ComboBox
        Me.lbPersona = New System.Windows.Forms.Label
        Me.txtNome3Inter = New System.Windows.Forms.TextBox
        Me.MaskedTxtPIVA3Inter = New System.Windows.Forms.MaskedTextBox
        Me.lbIdentif3Inter = New System.Windows.Forms.Label
        Me.cbCodPaese3Iter = New System.Windows.Forms.ComboBox
        Me.lbIDPaese3Inter = New System.Windows.Forms.Label
        Me.txtCognome3Inter = New System.Windows.Forms.TextBox
        Me.lbCognome = New System.Windows.Forms.Label
        Me.lbNome = New System.Windows.Forms.Label
        Me.txtDenom3Inter = New System.Windows.Forms.TextBox
        Me.lbDenom3Inter = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txNumItemR = New System.Windows.Forms.TextBox
        Me.dtDataR = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.txCiGR = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txCUPR = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txCodCommessaR = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txDatiRicezione = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txNumItemOA = New System.Windows.Forms.TextBox
        Me.dtDataOA = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.txCiGOA = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txCUPOA = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txCodCommessaOA = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txDatiOrdineAcquisto = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txNumItemC = New System.Windows.Forms.TextBox
        Me.dtDataC = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.txCUPC = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txCodCommessaC = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txCiGC = New System.Windows.Forms.TextBox
        Me.txDatiContratto = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txNumLineaFC = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.txNumItemDFC = New System.Windows.Forms.TextBox
        Me.dtDataDFC = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txCUPDFC = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txCodCommessaConvFC = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txCIGDFC = New System.Windows.Forms.TextBox
        Me.txNumDocumentoFC = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txNumLineaCN = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.txNumItemDCN = New System.Windows.Forms.TextBox
        Me.dtDataDCN = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txCUPDCN = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txCodCommessaConvCN = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txCIGDCN = New System.Windows.Forms.TextBox
        Me.txNumDocumentoCN = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txNumLineaR = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.txNumItemDR = New System.Windows.Forms.TextBox
        Me.dtDataDR = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txCIGDR = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txCUPDR = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txCodCommessaConvR = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txNumDocumentoR = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txNumLineaOA = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txNumItemDOA = New System.Windows.Forms.TextBox
        Me.dtDataDOA = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txCIGDOA = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txCUPDOA = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txCodCommessaConvOA = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txNumDocumentoOA = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txNumLineaCO = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.txNumItemDCO = New System.Windows.Forms.TextBox
        Me.dtDataDCO = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.txCUPDCO = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.txCodCommessaConvCO = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.txCIGDCO = New System.Windows.Forms.TextBox
        Me.txNumDocumentoCO = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.bnAnnulla = New System.Windows.Forms.Button
        Me.bnOk = New System.Windows.Forms.Button
        Me.picContenitore = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label68 = New System.Windows.Forms.Label
        Me.frRappresentanteFiscaleCessionario.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.dtDataF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.dtDataO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frTerzoInterm.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dtDataR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dtDataOA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtDataC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dtDataDFC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.dtDataDCN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.dtDataDR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.dtDataDOA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.dtDataDCO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picContenitore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'frRappresentanteFiscaleCessionario
        Me.frRappresentanteFiscaleCessionario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.cbPersonaRapprFiscCessionario)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.lbPersonaRapprFiscCess)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.txtNomeRapprFiscCess)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.MaskedTxtPIVARapprFiscCess)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.lbIdentifRapprFiscCess)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.cbCodPaeseRapprFiscCessionario)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.Label61)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.txtCognomeRapprFiscCess)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.lbCognomeRapprFiscCess)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.lbNomeRapprFiscaleCess)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.txtDenomRapprFiscCess)
        Me.frRappresentanteFiscaleCessionario.Controls.Add(Me.lbDenomRapprFiscCess)
        Me.frRappresentanteFiscaleCessionario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frRappresentanteFiscaleCessionario.ForeColor = System.Drawing.Color.Navy
        Me.frRappresentanteFiscaleCessionario.Location = New System.Drawing.Point(9, 474)
        Me.frRappresentanteFiscaleCessionario.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frRappresentanteFiscaleCessionario.Name = "frRappresentanteFiscaleCessionario"
        Me.frRappresentanteFiscaleCessionario.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frRappresentanteFiscaleCessionario.Size = New System.Drawing.Size(874, 72)
        Me.frRappresentanteFiscaleCessionario.TabIndex = 16
        Me.frRappresentanteFiscaleCessionario.TabStop = False
        Me.frRappresentanteFiscaleCessionario.Text = "Rappresentante fiscale cessionario"
        'cbPersonaRapprFiscCessionario
        Me.cbPersonaRapprFiscCessionario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPersonaRapprFiscCessionario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPersonaRapprFiscCessionario.FormattingEnabled = True
        Me.cbPersonaRapprFiscCessionario.Location = New System.Drawing.Point(291, 16)
        Me.cbPersonaRapprFiscCessionario.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbPersonaRapprFiscCessionario.Name = "cbPersonaRapprFiscCessionario"
        Me.cbPersonaRapprFiscCessionario.Size = New System.Drawing.Size(118, 24)
        Me.cbPersonaRapprFiscCessionario.TabIndex = 77
        'lbPersonaRapprFiscCess
        Me.lbPersonaRapprFiscCess.AutoSize = True
        Me.lbPersonaRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPersonaRapprFiscCess.Location = New System.Drawing.Point(227, 20)
        Me.lbPersonaRapprFiscCess.Name = "lbPersonaRapprFiscCess"
        Me.lbPersonaRapprFiscCess.Size = New System.Drawing.Size(59, 16)
        Me.lbPersonaRapprFiscCess.TabIndex = 17
        Me.lbPersonaRapprFiscCess.Text = "Persona:"
        'txtNomeRapprFiscCess
        Me.txtNomeRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeRapprFiscCess.Location = New System.Drawing.Point(115, 45)
        Me.txtNomeRapprFiscCess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNomeRapprFiscCess.MaxLength = 100
        Me.txtNomeRapprFiscCess.Name = "txtNomeRapprFiscCess"
        Me.txtNomeRapprFiscCess.Size = New System.Drawing.Size(300, 23)
        Me.txtNomeRapprFiscCess.TabIndex = 49
        'MaskedTxtPIVARapprFiscCess
        Me.MaskedTxtPIVARapprFiscCess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskedTxtPIVARapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTxtPIVARapprFiscCess.Location = New System.Drawing.Point(543, 17)
        Me.MaskedTxtPIVARapprFiscCess.Name = "MaskedTxtPIVARapprFiscCess"
        Me.MaskedTxtPIVARapprFiscCess.Size = New System.Drawing.Size(318, 23)
        Me.MaskedTxtPIVARapprFiscCess.TabIndex = 78
        'lbIdentifRapprFiscCess
        Me.lbIdentifRapprFiscCess.AutoSize = True
        Me.lbIdentifRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIdentifRapprFiscCess.Location = New System.Drawing.Point(457, 20)
        Me.lbIdentifRapprFiscCess.Name = "lbIdentifRapprFiscCess"
        Me.lbIdentifRapprFiscCess.Size = New System.Drawing.Size(85, 16)
        Me.lbIdentifRapprFiscCess.TabIndex = 12
        Me.lbIdentifRapprFiscCess.Text = "Identificativo:"
        'cbCodPaeseRapprFiscCessionario
        Me.cbCodPaeseRapprFiscCessionario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCodPaeseRapprFiscCessionario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCodPaeseRapprFiscCessionario.FormattingEnabled = True
        Me.cbCodPaeseRapprFiscCessionario.Location = New System.Drawing.Point(115, 16)
        Me.cbCodPaeseRapprFiscCessionario.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbCodPaeseRapprFiscCessionario.Name = "cbCodPaeseRapprFiscCessionario"
        Me.cbCodPaeseRapprFiscCessionario.Size = New System.Drawing.Size(49, 24)
        Me.cbCodPaeseRapprFiscCessionario.TabIndex = 76
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(7, 20)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(63, 16)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "ID Paese:"
        'txtCognomeRapprFiscCess
        Me.txtCognomeRapprFiscCess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCognomeRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCognomeRapprFiscCess.Location = New System.Drawing.Point(543, 45)
        Me.txtCognomeRapprFiscCess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCognomeRapprFiscCess.MaxLength = 100
        Me.txtCognomeRapprFiscCess.Name = "txtCognomeRapprFiscCess"
        Me.txtCognomeRapprFiscCess.Size = New System.Drawing.Size(318, 23)
        Me.txtCognomeRapprFiscCess.TabIndex = 80
        'lbCognomeRapprFiscCess
        Me.lbCognomeRapprFiscCess.AutoSize = True
        Me.lbCognomeRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCognomeRapprFiscCess.Location = New System.Drawing.Point(474, 48)
        Me.lbCognomeRapprFiscCess.Name = "lbCognomeRapprFiscCess"
        Me.lbCognomeRapprFiscCess.Size = New System.Drawing.Size(67, 16)
        Me.lbCognomeRapprFiscCess.TabIndex = 8
        Me.lbCognomeRapprFiscCess.Text = "Cognome:"
        'lbNomeRapprFiscaleCess
        Me.lbNomeRapprFiscaleCess.AutoSize = True
        Me.lbNomeRapprFiscaleCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNomeRapprFiscaleCess.Location = New System.Drawing.Point(15, 48)
        Me.lbNomeRapprFiscaleCess.Name = "lbNomeRapprFiscaleCess"
        Me.lbNomeRapprFiscaleCess.Size = New System.Drawing.Size(46, 16)
        Me.lbNomeRapprFiscaleCess.TabIndex = 5
        Me.lbNomeRapprFiscaleCess.Text = "Nome:"
        'txtDenomRapprFiscCess
        Me.txtDenomRapprFiscCess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDenomRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDenomRapprFiscCess.Location = New System.Drawing.Point(114, 45)
        Me.txtDenomRapprFiscCess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDenomRapprFiscCess.MaxLength = 100
        Me.txtDenomRapprFiscCess.Name = "txtDenomRapprFiscCess"
        Me.txtDenomRapprFiscCess.Size = New System.Drawing.Size(747, 23)
        Me.txtDenomRapprFiscCess.TabIndex = 81
        'lbDenomRapprFiscCess
        Me.lbDenomRapprFiscCess.AutoSize = True
        Me.lbDenomRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDenomRapprFiscCess.Location = New System.Drawing.Point(7, 48)
        Me.lbDenomRapprFiscCess.Name = "lbDenomRapprFiscCess"
        Me.lbDenomRapprFiscCess.Size = New System.Drawing.Size(100, 16)
        Me.lbDenomRapprFiscCess.TabIndex = 15
        Me.lbDenomRapprFiscCess.Text = "Denominazione:"
        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.cbSoggettoEmittente)
        Me.GroupBox12.Controls.Add(Me.chkSoggettoEmittente)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox12.Location = New System.Drawing.Point(12, 426)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(409, 47)
        Me.GroupBox12.TabIndex = 15
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "                       "
        'cbSoggettoEmittente
        Me.cbSoggettoEmittente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSoggettoEmittente.Enabled = False
        Me.cbSoggettoEmittente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSoggettoEmittente.FormattingEnabled = True
        Me.cbSoggettoEmittente.Location = New System.Drawing.Point(135, 20)
        Me.cbSoggettoEmittente.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbSoggettoEmittente.Name = "cbSoggettoEmittente"
        Me.cbSoggettoEmittente.Size = New System.Drawing.Size(218, 24)
        Me.cbSoggettoEmittente.TabIndex = 83
        'chkSoggettoEmittente
        Me.chkSoggettoEmittente.AutoSize = True
        Me.chkSoggettoEmittente.Location = New System.Drawing.Point(9, 0)
        Me.chkSoggettoEmittente.Name = "chkSoggettoEmittente"
        Me.chkSoggettoEmittente.Size = New System.Drawing.Size(378, 20)
        Me.chkSoggettoEmittente.TabIndex = 82
        Me.chkSoggettoEmittente.Text = "Soggetto emittente (diverso dal cedente/prestatore)"
        Me.chkSoggettoEmittente.UseVisualStyleBackColor = True
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(7, 23)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(122, 16)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "Soggetto emittente:"
        'GroupBox11
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.txNumItemF)
        Me.GroupBox11.Controls.Add(Me.dtDataF)
        Me.GroupBox11.Controls.Add(Me.Label55)
        Me.GroupBox11.Controls.Add(Me.Label56)
        Me.GroupBox11.Controls.Add(Me.txCUPF)
        Me.GroupBox11.Controls.Add(Me.Label37)
        Me.GroupBox11.Controls.Add(Me.txCodCommessaF)
        Me.GroupBox11.Controls.Add(Me.Label38)
        Me.GroupBox11.Controls.Add(Me.txCiGF)
        Me.GroupBox11.Controls.Add(Me.txDatiFattureCollegate)
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Controls.Add(Me.Label40)
        Me.GroupBox11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox11.Location = New System.Drawing.Point(12, 278)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(874, 67)
        Me.GroupBox11.TabIndex = 14
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Dati fatture collegate"
        'txNumItemF
        Me.txNumItemF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txNumItemF.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItemF.Location = New System.Drawing.Point(653, 16)
        Me.txNumItemF.MaxLength = 20
        Me.txNumItemF.Name = "txNumItemF"
        Me.txNumItemF.Size = New System.Drawing.Size(215, 23)
        Me.txNumItemF.TabIndex = 73
        'dtDataF
        Me.dtDataF.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataF.ButtonDropDown.Visible = True
        Me.dtDataF.Location = New System.Drawing.Point(115, 40)
        Me.dtDataF.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtDataF.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataF.MonthCalendar.ClearButtonVisible = True
        Me.dtDataF.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataF.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataF.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataF.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataF.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataF.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataF.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataF.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataF.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataF.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtDataF.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataF.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataF.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataF.MonthCalendar.TodayButtonVisible = True
        Me.dtDataF.Name = "dtDataF"
        Me.dtDataF.Size = New System.Drawing.Size(100, 23)
        Me.dtDataF.TabIndex = 75
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Navy
        Me.Label55.Location = New System.Drawing.Point(7, 43)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(39, 16)
        Me.Label55.TabIndex = 14
        Me.Label55.Text = "Data:"
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Navy
        Me.Label56.Location = New System.Drawing.Point(586, 19)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 16)
        Me.Label56.TabIndex = 13
        Me.Label56.Text = "NumItem:"
        'txCUPF
        Me.txCUPF.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUPF.Location = New System.Drawing.Point(303, 16)
        Me.txCUPF.MaxLength = 15
        Me.txCUPF.Name = "txCUPF"
        Me.txCUPF.Size = New System.Drawing.Size(116, 23)
        Me.txCUPF.TabIndex = 71
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(272, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 16)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "CUP:"
        'txCodCommessaF
        Me.txCodCommessaF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCodCommessaF.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaF.Location = New System.Drawing.Point(407, 40)
        Me.txCodCommessaF.MaxLength = 15
        Me.txCodCommessaF.Name = "txCodCommessaF"
        Me.txCodCommessaF.Size = New System.Drawing.Size(461, 23)
        Me.txCodCommessaF.TabIndex = 74
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(221, 43)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(190, 16)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "Codice commessa convenzione:"
        'txCiGF
        Me.txCiGF.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCiGF.Location = New System.Drawing.Point(460, 16)
        Me.txCiGF.MaxLength = 15
        Me.txCiGF.Name = "txCiGF"
        Me.txCiGF.Size = New System.Drawing.Size(116, 23)
        Me.txCiGF.TabIndex = 72
        'txDatiFattureCollegate
        Me.txDatiFattureCollegate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txDatiFattureCollegate.Location = New System.Drawing.Point(115, 16)
        Me.txDatiFattureCollegate.MaxLength = 20
        Me.txDatiFattureCollegate.Name = "txDatiFattureCollegate"
        Me.txDatiFattureCollegate.Size = New System.Drawing.Size(151, 23)
        Me.txDatiFattureCollegate.TabIndex = 70
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(426, 19)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(33, 16)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "CIG:"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 19)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(110, 16)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Num. documento:"
        'GroupBox10
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.txNumItemO)
        Me.GroupBox10.Controls.Add(Me.dtDataO)
        Me.GroupBox10.Controls.Add(Me.Label53)
        Me.GroupBox10.Controls.Add(Me.Label54)
        Me.GroupBox10.Controls.Add(Me.txCUPO)
        Me.GroupBox10.Controls.Add(Me.Label22)
        Me.GroupBox10.Controls.Add(Me.txCodCommessaO)
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.txCiGO)
        Me.GroupBox10.Controls.Add(Me.txDatiConvenzione)
        Me.GroupBox10.Controls.Add(Me.Label35)
        Me.GroupBox10.Controls.Add(Me.Label36)
        Me.GroupBox10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox10.Location = New System.Drawing.Point(12, 209)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(874, 67)
        Me.GroupBox10.TabIndex = 13
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Dati convenzione"
        'txNumItemO
        Me.txNumItemO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txNumItemO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItemO.Location = New System.Drawing.Point(653, 16)
        Me.txNumItemO.MaxLength = 20
        Me.txNumItemO.Name = "txNumItemO"
        Me.txNumItemO.Size = New System.Drawing.Size(215, 23)
        Me.txNumItemO.TabIndex = 67
        'dtDataO
        Me.dtDataO.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataO.ButtonDropDown.Visible = True
        Me.dtDataO.Location = New System.Drawing.Point(115, 40)
        Me.dtDataO.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtDataO.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataO.MonthCalendar.ClearButtonVisible = True
        Me.dtDataO.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataO.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataO.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataO.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataO.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataO.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataO.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataO.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataO.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataO.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtDataO.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataO.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataO.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataO.MonthCalendar.TodayButtonVisible = True
        Me.dtDataO.Name = "dtDataO"
        Me.dtDataO.Size = New System.Drawing.Size(100, 23)
        Me.dtDataO.TabIndex = 69
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Navy
        Me.Label53.Location = New System.Drawing.Point(7, 43)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(39, 16)
        Me.Label53.TabIndex = 14
        Me.Label53.Text = "Data:"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Navy
        Me.Label54.Location = New System.Drawing.Point(586, 19)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(65, 16)
        Me.Label54.TabIndex = 13
        Me.Label54.Text = "NumItem:"
        'txCUPO
        Me.txCUPO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUPO.Location = New System.Drawing.Point(304, 16)
        Me.txCUPO.MaxLength = 15
        Me.txCUPO.Name = "txCUPO"
        Me.txCUPO.Size = New System.Drawing.Size(116, 23)
        Me.txCUPO.TabIndex = 65
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(272, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 16)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "CUP:"
        'txCodCommessaO
        Me.txCodCommessaO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCodCommessaO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaO.Location = New System.Drawing.Point(407, 40)
        Me.txCodCommessaO.MaxLength = 15
        Me.txCodCommessaO.Name = "txCodCommessaO"
        Me.txCodCommessaO.Size = New System.Drawing.Size(461, 23)
        Me.txCodCommessaO.TabIndex = 68
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(221, 44)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(190, 16)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Codice commessa convenzione:"
        'txCiGO
        Me.txCiGO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCiGO.Location = New System.Drawing.Point(460, 16)
        Me.txCiGO.MaxLength = 15
        Me.txCiGO.Name = "txCiGO"
        Me.txCiGO.Size = New System.Drawing.Size(116, 23)
        Me.txCiGO.TabIndex = 66
        'txDatiConvenzione
        Me.txDatiConvenzione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txDatiConvenzione.Location = New System.Drawing.Point(115, 16)
        Me.txDatiConvenzione.MaxLength = 20
        Me.txDatiConvenzione.Name = "txDatiConvenzione"
        Me.txDatiConvenzione.Size = New System.Drawing.Size(151, 23)
        Me.txDatiConvenzione.TabIndex = 64
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(426, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(33, 16)
        Me.Label35.TabIndex = 7
        Me.Label35.Text = "CIG:"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(110, 16)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Num. documento:"
        'frTerzoInterm
        Me.frTerzoInterm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frTerzoInterm.Controls.Add(Me.cbPersona)
        Me.frTerzoInterm.Controls.Add(Me.lbPersona)
        Me.frTerzoInterm.Controls.Add(Me.txtNome3Inter)
        Me.frTerzoInterm.Controls.Add(Me.MaskedTxtPIVA3Inter)
        Me.frTerzoInterm.Controls.Add(Me.lbIdentif3Inter)
        Me.frTerzoInterm.Controls.Add(Me.cbCodPaese3Iter)
        Me.frTerzoInterm.Controls.Add(Me.lbIDPaese3Inter)
        Me.frTerzoInterm.Controls.Add(Me.txtCognome3Inter)
        Me.frTerzoInterm.Controls.Add(Me.lbCognome)
        Me.frTerzoInterm.Controls.Add(Me.lbNome)
        Me.frTerzoInterm.Controls.Add(Me.txtDenom3Inter)
        Me.frTerzoInterm.Controls.Add(Me.lbDenom3Inter)
        Me.frTerzoInterm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frTerzoInterm.ForeColor = System.Drawing.Color.Navy
        Me.frTerzoInterm.Location = New System.Drawing.Point(12, 351)
        Me.frTerzoInterm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frTerzoInterm.Name = "frTerzoInterm"
        Me.frTerzoInterm.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frTerzoInterm.Size = New System.Drawing.Size(874, 72)
        Me.frTerzoInterm.TabIndex = 12
        Me.frTerzoInterm.TabStop = False
        Me.frTerzoInterm.Text = "Terzo Intermediario"
        'cbPersona
        Me.cbPersona.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPersona.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPersona.FormattingEnabled = True
        Me.cbPersona.Location = New System.Drawing.Point(291, 16)
        Me.cbPersona.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbPersona.Name = "cbPersona"
        Me.cbPersona.Size = New System.Drawing.Size(118, 24)
        Me.cbPersona.TabIndex = 77
        'lbPersona
        Me.lbPersona.AutoSize = True
        Me.lbPersona.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPersona.Location = New System.Drawing.Point(227, 20)
        Me.lbPersona.Name = "lbPersona"
        Me.lbPersona.Size = New System.Drawing.Size(59, 16)
        Me.lbPersona.TabIndex = 17
        Me.lbPersona.Text = "Persona:"
        'txtNome3Inter
        Me.txtNome3Inter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome3Inter.Location = New System.Drawing.Point(115, 45)
        Me.txtNome3Inter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNome3Inter.MaxLength = 100
        Me.txtNome3Inter.Name = "txtNome3Inter"
        Me.txtNome3Inter.Size = New System.Drawing.Size(300, 23)
        Me.txtNome3Inter.TabIndex = 49
        'MaskedTxtPIVA3Inter
        Me.MaskedTxtPIVA3Inter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskedTxtPIVA3Inter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTxtPIVA3Inter.Location = New System.Drawing.Point(543, 17)
        Me.MaskedTxtPIVA3Inter.Name = "MaskedTxtPIVA3Inter"
        Me.MaskedTxtPIVA3Inter.Size = New System.Drawing.Size(318, 23)
        Me.MaskedTxtPIVA3Inter.TabIndex = 78
        'lbIdentif3Inter
        Me.lbIdentif3Inter.AutoSize = True
        Me.lbIdentif3Inter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIdentif3Inter.Location = New System.Drawing.Point(457, 20)
        Me.lbIdentif3Inter.Name = "lbIdentif3Inter"
        Me.lbIdentif3Inter.Size = New System.Drawing.Size(85, 16)
        Me.lbIdentif3Inter.TabIndex = 12
        Me.lbIdentif3Inter.Text = "Identificativo:"
        'cbCodPaese3Iter
        Me.cbCodPaese3Iter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCodPaese3Iter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCodPaese3Iter.FormattingEnabled = True
        Me.cbCodPaese3Iter.Location = New System.Drawing.Point(115, 16)
        Me.cbCodPaese3Iter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbCodPaese3Iter.Name = "cbCodPaese3Iter"
        Me.cbCodPaese3Iter.Size = New System.Drawing.Size(49, 24)
        Me.cbCodPaese3Iter.TabIndex = 76
        'lbIDPaese3Inter
        Me.lbIDPaese3Inter.AutoSize = True
        Me.lbIDPaese3Inter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIDPaese3Inter.Location = New System.Drawing.Point(7, 20)
        Me.lbIDPaese3Inter.Name = "lbIDPaese3Inter"
        Me.lbIDPaese3Inter.Size = New System.Drawing.Size(63, 16)
        Me.lbIDPaese3Inter.TabIndex = 10
        Me.lbIDPaese3Inter.Text = "ID Paese:"
        'txtCognome3Inter
        Me.txtCognome3Inter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCognome3Inter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCognome3Inter.Location = New System.Drawing.Point(543, 45)
        Me.txtCognome3Inter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCognome3Inter.MaxLength = 100
        Me.txtCognome3Inter.Name = "txtCognome3Inter"
        Me.txtCognome3Inter.Size = New System.Drawing.Size(318, 23)
        Me.txtCognome3Inter.TabIndex = 80
        'lbCognome
        Me.lbCognome.AutoSize = True
        Me.lbCognome.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCognome.Location = New System.Drawing.Point(474, 48)
        Me.lbCognome.Name = "lbCognome"
        Me.lbCognome.Size = New System.Drawing.Size(67, 16)
        Me.lbCognome.TabIndex = 8
        Me.lbCognome.Text = "Cognome:"
        'lbNome
        Me.lbNome.AutoSize = True
        Me.lbNome.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome.Location = New System.Drawing.Point(15, 48)
        Me.lbNome.Name = "lbNome"
        Me.lbNome.Size = New System.Drawing.Size(46, 16)
        Me.lbNome.TabIndex = 5
        Me.lbNome.Text = "Nome:"
        'txtDenom3Inter
        Me.txtDenom3Inter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDenom3Inter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDenom3Inter.Location = New System.Drawing.Point(114, 45)
        Me.txtDenom3Inter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDenom3Inter.MaxLength = 100
        Me.txtDenom3Inter.Name = "txtDenom3Inter"
        Me.txtDenom3Inter.Size = New System.Drawing.Size(747, 23)
        Me.txtDenom3Inter.TabIndex = 81
        'lbDenom3Inter
        Me.lbDenom3Inter.AutoSize = True
        Me.lbDenom3Inter.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDenom3Inter.Location = New System.Drawing.Point(7, 48)
        Me.lbDenom3Inter.Name = "lbDenom3Inter"
        Me.lbDenom3Inter.Size = New System.Drawing.Size(100, 16)
        Me.lbDenom3Inter.TabIndex = 15
        Me.lbDenom3Inter.Text = "Denominazione:"
        'GroupBox3
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txNumItemR)
        Me.GroupBox3.Controls.Add(Me.dtDataR)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.txCiGR)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txCUPR)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txCodCommessaR)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.txDatiRicezione)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(12, 67)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(874, 67)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dati ricezione"
        'txNumItemR
        Me.txNumItemR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txNumItemR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItemR.Location = New System.Drawing.Point(653, 16)
        Me.txNumItemR.MaxLength = 20
        Me.txNumItemR.Name = "txNumItemR"
        Me.txNumItemR.Size = New System.Drawing.Size(215, 23)
        Me.txNumItemR.TabIndex = 55
        'dtDataR
        Me.dtDataR.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataR.ButtonDropDown.Visible = True
        Me.dtDataR.Location = New System.Drawing.Point(115, 40)
        Me.dtDataR.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtDataR.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataR.MonthCalendar.ClearButtonVisible = True
        Me.dtDataR.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataR.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataR.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataR.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataR.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataR.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataR.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataR.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataR.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataR.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtDataR.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataR.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataR.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataR.MonthCalendar.TodayButtonVisible = True
        Me.dtDataR.Name = "dtDataR"
        Me.dtDataR.Size = New System.Drawing.Size(100, 23)
        Me.dtDataR.TabIndex = 57
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Navy
        Me.Label49.Location = New System.Drawing.Point(6, 43)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(39, 16)
        Me.Label49.TabIndex = 14
        Me.Label49.Text = "Data:"
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Navy
        Me.Label50.Location = New System.Drawing.Point(586, 19)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(65, 16)
        Me.Label50.TabIndex = 13
        Me.Label50.Text = "NumItem:"
        'txCiGR
        Me.txCiGR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCiGR.Location = New System.Drawing.Point(460, 16)
        Me.txCiGR.MaxLength = 15
        Me.txCiGR.Name = "txCiGR"
        Me.txCiGR.Size = New System.Drawing.Size(116, 23)
        Me.txCiGR.TabIndex = 54
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(426, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 16)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "CIG:"
        'txCUPR
        Me.txCUPR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUPR.Location = New System.Drawing.Point(303, 16)
        Me.txCUPR.MaxLength = 15
        Me.txCUPR.Name = "txCUPR"
        Me.txCUPR.Size = New System.Drawing.Size(116, 23)
        Me.txCUPR.TabIndex = 53
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(272, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 16)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "CUP:"
        'txCodCommessaR
        Me.txCodCommessaR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCodCommessaR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaR.Location = New System.Drawing.Point(407, 40)
        Me.txCodCommessaR.MaxLength = 15
        Me.txCodCommessaR.Name = "txCodCommessaR"
        Me.txCodCommessaR.Size = New System.Drawing.Size(461, 23)
        Me.txCodCommessaR.TabIndex = 56
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(221, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(190, 16)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Codice commessa convenzione:"
        'txDatiRicezione
        Me.txDatiRicezione.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txDatiRicezione.Location = New System.Drawing.Point(115, 16)
        Me.txDatiRicezione.MaxLength = 20
        Me.txDatiRicezione.Name = "txDatiRicezione"
        Me.txDatiRicezione.Size = New System.Drawing.Size(151, 23)
        Me.txDatiRicezione.TabIndex = 52
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Num. documento:"
        'GroupBox2
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txNumItemOA)
        Me.GroupBox2.Controls.Add(Me.dtDataOA)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.txCiGOA)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txCUPOA)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txCodCommessaOA)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txDatiOrdineAcquisto)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(12, -2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(872, 67)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dati ordine acquisto"
        'txNumItemOA
        Me.txNumItemOA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txNumItemOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItemOA.Location = New System.Drawing.Point(648, 16)
        Me.txNumItemOA.MaxLength = 20
        Me.txNumItemOA.Name = "txNumItemOA"
        Me.txNumItemOA.Size = New System.Drawing.Size(220, 23)
        Me.txNumItemOA.TabIndex = 49
        'dtDataOA
        Me.dtDataOA.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataOA.ButtonDropDown.Visible = True
        Me.dtDataOA.Location = New System.Drawing.Point(115, 40)
        Me.dtDataOA.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtDataOA.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataOA.MonthCalendar.ClearButtonVisible = True
        Me.dtDataOA.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataOA.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataOA.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataOA.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataOA.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataOA.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataOA.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataOA.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataOA.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataOA.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtDataOA.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataOA.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataOA.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataOA.MonthCalendar.TodayButtonVisible = True
        Me.dtDataOA.Name = "dtDataOA"
        Me.dtDataOA.Size = New System.Drawing.Size(100, 23)
        Me.dtDataOA.TabIndex = 51
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Navy
        Me.Label48.Location = New System.Drawing.Point(7, 43)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(39, 16)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "Data:"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Navy
        Me.Label47.Location = New System.Drawing.Point(586, 19)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(65, 16)
        Me.Label47.TabIndex = 9
        Me.Label47.Text = "NumItem:"
        'txCiGOA
        Me.txCiGOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCiGOA.Location = New System.Drawing.Point(460, 16)
        Me.txCiGOA.MaxLength = 15
        Me.txCiGOA.Name = "txCiGOA"
        Me.txCiGOA.Size = New System.Drawing.Size(116, 23)
        Me.txCiGOA.TabIndex = 48
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(426, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 16)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "CIG:"
        'txCUPOA
        Me.txCUPOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUPOA.Location = New System.Drawing.Point(304, 16)
        Me.txCUPOA.MaxLength = 15
        Me.txCUPOA.Name = "txCUPOA"
        Me.txCUPOA.Size = New System.Drawing.Size(116, 23)
        Me.txCUPOA.TabIndex = 47
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(272, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 16)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "CUP:"
        'txCodCommessaOA
        Me.txCodCommessaOA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCodCommessaOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaOA.Location = New System.Drawing.Point(407, 40)
        Me.txCodCommessaOA.MaxLength = 100
        Me.txCodCommessaOA.Name = "txCodCommessaOA"
        Me.txCodCommessaOA.Size = New System.Drawing.Size(461, 23)
        Me.txCodCommessaOA.TabIndex = 50
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(221, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(190, 16)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Codice commessa convenzione:"
        'txDatiOrdineAcquisto
        Me.txDatiOrdineAcquisto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txDatiOrdineAcquisto.Location = New System.Drawing.Point(115, 16)
        Me.txDatiOrdineAcquisto.MaxLength = 20
        Me.txDatiOrdineAcquisto.Name = "txDatiOrdineAcquisto"
        Me.txDatiOrdineAcquisto.Size = New System.Drawing.Size(151, 23)
        Me.txDatiOrdineAcquisto.TabIndex = 46
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(6, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Num. documento:"
        'GroupBox1
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txNumItemC)
        Me.GroupBox1.Controls.Add(Me.dtDataC)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.txCUPC)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txCodCommessaC)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txCiGC)
        Me.GroupBox1.Controls.Add(Me.txDatiContratto)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(12, 141)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(874, 67)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dati contratto"
        'txNumItemC
        Me.txNumItemC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txNumItemC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItemC.Location = New System.Drawing.Point(653, 16)
        Me.txNumItemC.MaxLength = 20
        Me.txNumItemC.Name = "txNumItemC"
        Me.txNumItemC.Size = New System.Drawing.Size(215, 23)
        Me.txNumItemC.TabIndex = 61
        'dtDataC
        Me.dtDataC.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataC.ButtonDropDown.Visible = True
        Me.dtDataC.Location = New System.Drawing.Point(115, 39)
        Me.dtDataC.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtDataC.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataC.MonthCalendar.ClearButtonVisible = True
        Me.dtDataC.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataC.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataC.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataC.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataC.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataC.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataC.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataC.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataC.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataC.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtDataC.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataC.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataC.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataC.MonthCalendar.TodayButtonVisible = True
        Me.dtDataC.Name = "dtDataC"
        Me.dtDataC.Size = New System.Drawing.Size(100, 23)
        Me.dtDataC.TabIndex = 63
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Navy
        Me.Label51.Location = New System.Drawing.Point(7, 42)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(39, 16)
        Me.Label51.TabIndex = 14
        Me.Label51.Text = "Data:"
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Navy
        Me.Label52.Location = New System.Drawing.Point(586, 19)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 16)
        Me.Label52.TabIndex = 13
        Me.Label52.Text = "NumItem:"
        'txCUPC
        Me.txCUPC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUPC.Location = New System.Drawing.Point(304, 16)
        Me.txCUPC.MaxLength = 15
        Me.txCUPC.Name = "txCUPC"
        Me.txCUPC.Size = New System.Drawing.Size(116, 23)
        Me.txCUPC.TabIndex = 59
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(272, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 16)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "CUP:"
        'txCodCommessaC
        Me.txCodCommessaC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCodCommessaC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaC.Location = New System.Drawing.Point(407, 40)
        Me.txCodCommessaC.MaxLength = 15
        Me.txCodCommessaC.Name = "txCodCommessaC"
        Me.txCodCommessaC.Size = New System.Drawing.Size(461, 23)
        Me.txCodCommessaC.TabIndex = 62
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(221, 43)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(190, 16)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Codice commessa convenzione:"
        'txCiGC
        Me.txCiGC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCiGC.Location = New System.Drawing.Point(460, 16)
        Me.txCiGC.MaxLength = 15
        Me.txCiGC.Name = "txCiGC"
        Me.txCiGC.Size = New System.Drawing.Size(116, 23)
        Me.txCiGC.TabIndex = 60
        'txDatiContratto
        Me.txDatiContratto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txDatiContratto.Location = New System.Drawing.Point(115, 16)
        Me.txDatiContratto.MaxLength = 20
        Me.txDatiContratto.Name = "txDatiContratto"
        Me.txDatiContratto.Size = New System.Drawing.Size(151, 23)
        Me.txDatiContratto.TabIndex = 58
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(426, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "CIG:"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Num. documento:"
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.txNumLineaFC)
        Me.GroupBox4.Controls.Add(Me.Label67)
        Me.GroupBox4.Controls.Add(Me.txNumItemDFC)
        Me.GroupBox4.Controls.Add(Me.dtDataDFC)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.txCUPDFC)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.txCodCommessaConvFC)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.txCIGDFC)
        Me.GroupBox4.Controls.Add(Me.txNumDocumentoFC)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox4.Location = New System.Drawing.Point(17, 394)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(879, 85)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Dati fatture collegate"
        'txNumLineaFC
        Me.txNumLineaFC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumLineaFC.Location = New System.Drawing.Point(77, 25)
        Me.txNumLineaFC.MaxLength = 20
        Me.txNumLineaFC.Name = "txNumLineaFC"
        Me.txNumLineaFC.Size = New System.Drawing.Size(42, 23)
        Me.txNumLineaFC.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.txNumLineaFC, "2.1.6.1")
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Navy
        Me.Label67.Location = New System.Drawing.Point(7, 28)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(74, 16)
        Me.Label67.TabIndex = 76
        Me.Label67.Text = "Num. linea:"
        'txNumItemDFC
        Me.txNumItemDFC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txNumItemDFC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItemDFC.Location = New System.Drawing.Point(698, 25)
        Me.txNumItemDFC.MaxLength = 20
        Me.txNumItemDFC.Name = "txNumItemDFC"
        Me.txNumItemDFC.Size = New System.Drawing.Size(175, 23)
        Me.txNumItemDFC.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.txNumItemDFC, "2.1.6.4")
        'dtDataDFC
        Me.dtDataDFC.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataDFC.ButtonDropDown.Visible = True
        Me.dtDataDFC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataDFC.Location = New System.Drawing.Point(463, 25)
        Me.dtDataDFC.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtDataDFC.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataDFC.MonthCalendar.ClearButtonVisible = True
        Me.dtDataDFC.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataDFC.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDFC.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataDFC.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataDFC.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataDFC.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataDFC.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataDFC.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataDFC.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataDFC.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtDataDFC.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataDFC.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDFC.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataDFC.MonthCalendar.TodayButtonVisible = True
        Me.dtDataDFC.Name = "dtDataDFC"
        Me.dtDataDFC.Size = New System.Drawing.Size(100, 23)
        Me.dtDataDFC.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.dtDataDFC, "2.1.6.3")
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(415, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Data:"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(627, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "NumItem:"
        'txCUPDFC
        Me.txCUPDFC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUPDFC.Location = New System.Drawing.Point(600, 54)
        Me.txCUPDFC.MaxLength = 15
        Me.txCUPDFC.Name = "txCUPDFC"
        Me.txCUPDFC.Size = New System.Drawing.Size(116, 23)
        Me.txCUPDFC.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.txCUPDFC, "2.1.6.6")
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(569, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "CUP:"
        'txCodCommessaConvFC
        Me.txCodCommessaConvFC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCodCommessaConvFC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaConvFC.Location = New System.Drawing.Point(142, 54)
        Me.txCodCommessaConvFC.MaxLength = 100
        Me.txCodCommessaConvFC.Name = "txCodCommessaConvFC"
        Me.txCodCommessaConvFC.Size = New System.Drawing.Size(421, 23)
        Me.txCodCommessaConvFC.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.txCodCommessaConvFC, "2.1.6.5")
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Cod. commessa conv.:"
        'txCIGDFC
        Me.txCIGDFC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCIGDFC.Location = New System.Drawing.Point(757, 54)
        Me.txCIGDFC.MaxLength = 15
        Me.txCIGDFC.Name = "txCIGDFC"
        Me.txCIGDFC.Size = New System.Drawing.Size(116, 23)
        Me.txCIGDFC.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.txCIGDFC, "2.1.6.7")
        'txNumDocumentoFC
        Me.txNumDocumentoFC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumDocumentoFC.Location = New System.Drawing.Point(248, 25)
        Me.txNumDocumentoFC.MaxLength = 20
        Me.txNumDocumentoFC.Name = "txNumDocumentoFC"
        Me.txNumDocumentoFC.Size = New System.Drawing.Size(151, 23)
        Me.txNumDocumentoFC.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.txNumDocumentoFC, "2.1.6.2")
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(723, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "CIG:"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(139, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 16)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Num. documento:"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.txNumLineaCN)
        Me.GroupBox5.Controls.Add(Me.Label66)
        Me.GroupBox5.Controls.Add(Me.txNumItemDCN)
        Me.GroupBox5.Controls.Add(Me.dtDataDCN)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.txCUPDCN)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.txCodCommessaConvCN)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.txCIGDCN)
        Me.GroupBox5.Controls.Add(Me.txNumDocumentoCN)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox5.Location = New System.Drawing.Point(17, 303)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(879, 85)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dati convenzione"
        'txNumLineaCN
        Me.txNumLineaCN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumLineaCN.Location = New System.Drawing.Point(77, 25)
        Me.txNumLineaCN.MaxLength = 20
        Me.txNumLineaCN.Name = "txNumLineaCN"
        Me.txNumLineaCN.Size = New System.Drawing.Size(42, 23)
        Me.txNumLineaCN.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.txNumLineaCN, "2.1.4.1")
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Navy
        Me.Label66.Location = New System.Drawing.Point(7, 28)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(74, 16)
        Me.Label66.TabIndex = 70
        Me.Label66.Text = "Num. linea:"
        'txNumItemDCN
        Me.txNumItemDCN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txNumItemDCN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItemDCN.Location = New System.Drawing.Point(698, 25)
        Me.txNumItemDCN.MaxLength = 20
        Me.txNumItemDCN.Name = "txNumItemDCN"
        Me.txNumItemDCN.Size = New System.Drawing.Size(175, 23)
        Me.txNumItemDCN.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.txNumItemDCN, "2.1.4.4")
        'dtDataDCN
        Me.dtDataDCN.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataDCN.ButtonDropDown.Visible = True
        Me.dtDataDCN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataDCN.Location = New System.Drawing.Point(460, 25)
        Me.dtDataDCN.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtDataDCN.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataDCN.MonthCalendar.ClearButtonVisible = True
        Me.dtDataDCN.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataDCN.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDCN.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataDCN.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataDCN.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataDCN.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataDCN.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataDCN.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataDCN.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataDCN.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtDataDCN.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataDCN.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDCN.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataDCN.MonthCalendar.TodayButtonVisible = True
        Me.dtDataDCN.Name = "dtDataDCN"
        Me.dtDataDCN.Size = New System.Drawing.Size(100, 23)
        Me.dtDataDCN.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.dtDataDCN, "2.1.4.3")
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Navy
        Me.Label19.Location = New System.Drawing.Point(411, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(39, 16)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Data:"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(627, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 16)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "NumItem:"
        'txCUPDCN
        Me.txCUPDCN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUPDCN.Location = New System.Drawing.Point(600, 54)
        Me.txCUPDCN.MaxLength = 15
        Me.txCUPDCN.Name = "txCUPDCN"
        Me.txCUPDCN.Size = New System.Drawing.Size(116, 23)
        Me.txCUPDCN.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.txCUPDCN, "2.1.4.6")
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(568, 57)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 16)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "CUP:"
        'txCodCommessaConvCN
        Me.txCodCommessaConvCN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCodCommessaConvCN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaConvCN.Location = New System.Drawing.Point(142, 54)
        Me.txCodCommessaConvCN.MaxLength = 100
        Me.txCodCommessaConvCN.Name = "txCodCommessaConvCN"
        Me.txCodCommessaConvCN.Size = New System.Drawing.Size(421, 23)
        Me.txCodCommessaConvCN.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.txCodCommessaConvCN, "2.1.4.5")
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(7, 57)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(138, 16)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Cod. commessa conv.:"
        'txCIGDCN
        Me.txCIGDCN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCIGDCN.Location = New System.Drawing.Point(756, 54)
        Me.txCIGDCN.MaxLength = 15
        Me.txCIGDCN.Name = "txCIGDCN"
        Me.txCIGDCN.Size = New System.Drawing.Size(116, 23)
        Me.txCIGDCN.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.txCIGDCN, "2.1.4.7")
        'txNumDocumentoCN
        Me.txNumDocumentoCN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumDocumentoCN.Location = New System.Drawing.Point(248, 25)
        Me.txNumDocumentoCN.MaxLength = 20
        Me.txNumDocumentoCN.Name = "txNumDocumentoCN"
        Me.txNumDocumentoCN.Size = New System.Drawing.Size(151, 23)
        Me.txNumDocumentoCN.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.txNumDocumentoCN, "2.1.4.2")
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(722, 57)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(33, 16)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "CIG:"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(139, 28)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(110, 16)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Num. documento:"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.txNumLineaR)
        Me.GroupBox6.Controls.Add(Me.Label64)
        Me.GroupBox6.Controls.Add(Me.txNumItemDR)
        Me.GroupBox6.Controls.Add(Me.dtDataDR)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.txCIGDR)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.txCUPDR)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.txCodCommessaConvR)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.txNumDocumentoR)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox6.Location = New System.Drawing.Point(17, 115)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(879, 85)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Dati ricezione"
        'txNumLineaR
        Me.txNumLineaR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumLineaR.Location = New System.Drawing.Point(77, 25)
        Me.txNumLineaR.MaxLength = 20
        Me.txNumLineaR.Name = "txNumLineaR"
        Me.txNumLineaR.Size = New System.Drawing.Size(42, 23)
        Me.txNumLineaR.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.txNumLineaR, "2.1.5.1")
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Navy
        Me.Label64.Location = New System.Drawing.Point(7, 28)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(74, 16)
        Me.Label64.TabIndex = 58
        Me.Label64.Text = "Num. linea:"
        'txNumItemDR
        Me.txNumItemDR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txNumItemDR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItemDR.Location = New System.Drawing.Point(698, 25)
        Me.txNumItemDR.MaxLength = 20
        Me.txNumItemDR.Name = "txNumItemDR"
        Me.txNumItemDR.Size = New System.Drawing.Size(175, 23)
        Me.txNumItemDR.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.txNumItemDR, "2.1.5.4")
        'dtDataDR
        Me.dtDataDR.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataDR.ButtonDropDown.Visible = True
        Me.dtDataDR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataDR.Location = New System.Drawing.Point(460, 25)
        Me.dtDataDR.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtDataDR.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataDR.MonthCalendar.ClearButtonVisible = True
        Me.dtDataDR.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataDR.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDR.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataDR.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataDR.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataDR.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataDR.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataDR.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataDR.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataDR.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtDataDR.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataDR.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDR.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataDR.MonthCalendar.TodayButtonVisible = True
        Me.dtDataDR.Name = "dtDataDR"
        Me.dtDataDR.Size = New System.Drawing.Size(100, 23)
        Me.dtDataDR.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.dtDataDR, "2.1.5.3")
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Navy
        Me.Label27.Location = New System.Drawing.Point(416, 28)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(39, 16)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "Data:"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Navy
        Me.Label28.Location = New System.Drawing.Point(632, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 16)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "NumItem:"
        'txCIGDR
        Me.txCIGDR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCIGDR.Location = New System.Drawing.Point(756, 54)
        Me.txCIGDR.MaxLength = 15
        Me.txCIGDR.Name = "txCIGDR"
        Me.txCIGDR.Size = New System.Drawing.Size(116, 23)
        Me.txCIGDR.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.txCIGDR, "2.1.5.7")
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(722, 57)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(33, 16)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "CIG:"
        'txCUPDR
        Me.txCUPDR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUPDR.Location = New System.Drawing.Point(599, 54)
        Me.txCUPDR.MaxLength = 15
        Me.txCUPDR.Name = "txCUPDR"
        Me.txCUPDR.Size = New System.Drawing.Size(116, 23)
        Me.txCUPDR.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.txCUPDR, "2.1.5.6")
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(568, 57)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 16)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "CUP:"
        'txCodCommessaConvR
        Me.txCodCommessaConvR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCodCommessaConvR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaConvR.Location = New System.Drawing.Point(142, 54)
        Me.txCodCommessaConvR.MaxLength = 100
        Me.txCodCommessaConvR.Name = "txCodCommessaConvR"
        Me.txCodCommessaConvR.Size = New System.Drawing.Size(421, 23)
        Me.txCodCommessaConvR.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.txCodCommessaConvR, "2.1.5.5")
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(7, 57)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(138, 16)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Cod. commessa conv.:"
        'txNumDocumentoR
        Me.txNumDocumentoR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumDocumentoR.Location = New System.Drawing.Point(248, 25)
        Me.txNumDocumentoR.MaxLength = 20
        Me.txNumDocumentoR.Name = "txNumDocumentoR"
        Me.txNumDocumentoR.Size = New System.Drawing.Size(151, 23)
        Me.txNumDocumentoR.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.txNumDocumentoR, "2.1.5.2")
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(139, 28)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(110, 16)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Num. documento:"
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.txNumLineaOA)
        Me.GroupBox7.Controls.Add(Me.Label63)
        Me.GroupBox7.Controls.Add(Me.txNumItemDOA)
        Me.GroupBox7.Controls.Add(Me.dtDataDOA)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.txCIGDOA)
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.txCUPDOA)
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Controls.Add(Me.txCodCommessaConvOA)
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.Controls.Add(Me.txNumDocumentoOA)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox7.Location = New System.Drawing.Point(17, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(879, 85)
        Me.GroupBox7.TabIndex = 15
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Dati ordine acquisto"
        'txNumLineaOA
        Me.txNumLineaOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumLineaOA.Location = New System.Drawing.Point(77, 25)
        Me.txNumLineaOA.MaxLength = 20
        Me.txNumLineaOA.Name = "txNumLineaOA"
        Me.txNumLineaOA.Size = New System.Drawing.Size(42, 23)
        Me.txNumLineaOA.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txNumLineaOA, "2.1.2.1")
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Navy
        Me.Label63.Location = New System.Drawing.Point(7, 28)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(74, 16)
        Me.Label63.TabIndex = 52
        Me.Label63.Text = "Num. linea:"
        'txNumItemDOA
        Me.txNumItemDOA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txNumItemDOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItemDOA.Location = New System.Drawing.Point(698, 25)
        Me.txNumItemDOA.MaxLength = 20
        Me.txNumItemDOA.Name = "txNumItemDOA"
        Me.txNumItemDOA.Size = New System.Drawing.Size(175, 23)
        Me.txNumItemDOA.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txNumItemDOA, "2.1.2.4")
        'dtDataDOA
        Me.dtDataDOA.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataDOA.ButtonDropDown.Visible = True
        Me.dtDataDOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataDOA.Location = New System.Drawing.Point(460, 25)
        Me.dtDataDOA.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtDataDOA.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataDOA.MonthCalendar.ClearButtonVisible = True
        Me.dtDataDOA.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataDOA.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDOA.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataDOA.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataDOA.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataDOA.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataDOA.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataDOA.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataDOA.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataDOA.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtDataDOA.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataDOA.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDOA.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataDOA.MonthCalendar.TodayButtonVisible = True
        Me.dtDataDOA.Name = "dtDataDOA"
        Me.dtDataDOA.Size = New System.Drawing.Size(100, 23)
        Me.dtDataDOA.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.dtDataDOA, "2.1.2.3")
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Navy
        Me.Label33.Location = New System.Drawing.Point(416, 28)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(39, 16)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "Data:"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Navy
        Me.Label34.Location = New System.Drawing.Point(632, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 16)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "NumItem:"
        'txCIGDOA
        Me.txCIGDOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCIGDOA.Location = New System.Drawing.Point(757, 54)
        Me.txCIGDOA.MaxLength = 15
        Me.txCIGDOA.Name = "txCIGDOA"
        Me.txCIGDOA.Size = New System.Drawing.Size(116, 23)
        Me.txCIGDOA.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txCIGDOA, "2.1.2.7")
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Navy
        Me.Label41.Location = New System.Drawing.Point(721, 57)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(33, 16)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "CIG:"
        'txCUPDOA
        Me.txCUPDOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUPDOA.Location = New System.Drawing.Point(599, 54)
        Me.txCUPDOA.MaxLength = 15
        Me.txCUPDOA.Name = "txCUPDOA"
        Me.txCUPDOA.Size = New System.Drawing.Size(116, 23)
        Me.txCUPDOA.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.txCUPDOA, "2.1.2.6")
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Navy
        Me.Label42.Location = New System.Drawing.Point(567, 57)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(36, 16)
        Me.Label42.TabIndex = 5
        Me.Label42.Text = "CUP:"
        'txCodCommessaConvOA
        Me.txCodCommessaConvOA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCodCommessaConvOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaConvOA.Location = New System.Drawing.Point(142, 54)
        Me.txCodCommessaConvOA.MaxLength = 100
        Me.txCodCommessaConvOA.Name = "txCodCommessaConvOA"
        Me.txCodCommessaConvOA.Size = New System.Drawing.Size(421, 23)
        Me.txCodCommessaConvOA.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txCodCommessaConvOA, "2.1.2.5")
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Navy
        Me.Label43.Location = New System.Drawing.Point(7, 57)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(138, 16)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Cod. commessa conv.:"
        'txNumDocumentoOA
        Me.txNumDocumentoOA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumDocumentoOA.Location = New System.Drawing.Point(248, 25)
        Me.txNumDocumentoOA.MaxLength = 20
        Me.txNumDocumentoOA.Name = "txNumDocumentoOA"
        Me.txNumDocumentoOA.Size = New System.Drawing.Size(151, 23)
        Me.txNumDocumentoOA.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txNumDocumentoOA, "2.1.2.2")
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Navy
        Me.Label44.Location = New System.Drawing.Point(139, 28)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(110, 16)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Num. documento:"
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.txNumLineaCO)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.txNumItemDCO)
        Me.GroupBox8.Controls.Add(Me.dtDataDCO)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.txCUPDCO)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.txCodCommessaConvCO)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.txCIGDCO)
        Me.GroupBox8.Controls.Add(Me.txNumDocumentoCO)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox8.Location = New System.Drawing.Point(17, 206)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(879, 85)
        Me.GroupBox8.TabIndex = 17
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Dati contratto"
        'txNumLineaCO
        Me.txNumLineaCO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumLineaCO.Location = New System.Drawing.Point(77, 25)
        Me.txNumLineaCO.MaxLength = 20
        Me.txNumLineaCO.Name = "txNumLineaCO"
        Me.txNumLineaCO.Size = New System.Drawing.Size(42, 23)
        Me.txNumLineaCO.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.txNumLineaCO, "2.1.3.1")
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Navy
        Me.Label65.Location = New System.Drawing.Point(7, 28)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(74, 16)
        Me.Label65.TabIndex = 64
        Me.Label65.Text = "Num. linea:"
        'txNumItemDCO
        Me.txNumItemDCO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txNumItemDCO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumItemDCO.Location = New System.Drawing.Point(698, 25)
        Me.txNumItemDCO.MaxLength = 20
        Me.txNumItemDCO.Name = "txNumItemDCO"
        Me.txNumItemDCO.Size = New System.Drawing.Size(175, 23)
        Me.txNumItemDCO.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.txNumItemDCO, "2.1.3.4")
        'dtDataDCO
        Me.dtDataDCO.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataDCO.ButtonDropDown.Visible = True
        Me.dtDataDCO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataDCO.Location = New System.Drawing.Point(460, 25)
        Me.dtDataDCO.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtDataDCO.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.dtDataDCO.MonthCalendar.ClearButtonVisible = True
        Me.dtDataDCO.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtDataDCO.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDCO.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtDataDCO.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtDataDCO.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtDataDCO.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtDataDCO.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.dtDataDCO.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtDataDCO.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtDataDCO.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtDataDCO.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtDataDCO.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtDataDCO.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtDataDCO.MonthCalendar.TodayButtonVisible = True
        Me.dtDataDCO.Name = "dtDataDCO"
        Me.dtDataDCO.Size = New System.Drawing.Size(100, 23)
        Me.dtDataDCO.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.dtDataDCO, "2.1.3.3")
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Navy
        Me.Label45.Location = New System.Drawing.Point(415, 28)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(39, 16)
        Me.Label45.TabIndex = 14
        Me.Label45.Text = "Data:"
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Navy
        Me.Label57.Location = New System.Drawing.Point(632, 28)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(65, 16)
        Me.Label57.TabIndex = 13
        Me.Label57.Text = "NumItem:"
        'txCUPDCO
        Me.txCUPDCO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCUPDCO.Location = New System.Drawing.Point(599, 54)
        Me.txCUPDCO.MaxLength = 15
        Me.txCUPDCO.Name = "txCUPDCO"
        Me.txCUPDCO.Size = New System.Drawing.Size(116, 23)
        Me.txCUPDCO.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.txCUPDCO, "2.1.3.6")
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(567, 57)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(36, 16)
        Me.Label58.TabIndex = 5
        Me.Label58.Text = "CUP:"
        'txCodCommessaConvCO
        Me.txCodCommessaConvCO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCodCommessaConvCO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodCommessaConvCO.Location = New System.Drawing.Point(142, 54)
        Me.txCodCommessaConvCO.MaxLength = 100
        Me.txCodCommessaConvCO.Name = "txCodCommessaConvCO"
        Me.txCodCommessaConvCO.Size = New System.Drawing.Size(421, 23)
        Me.txCodCommessaConvCO.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.txCodCommessaConvCO, "2.1.3.5")
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(7, 57)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(138, 16)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "Cod. commessa conv.:"
        'txCIGDCO
        Me.txCIGDCO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCIGDCO.Location = New System.Drawing.Point(755, 54)
        Me.txCIGDCO.MaxLength = 15
        Me.txCIGDCO.Name = "txCIGDCO"
        Me.txCIGDCO.Size = New System.Drawing.Size(116, 23)
        Me.txCIGDCO.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.txCIGDCO, "2.1.3.7")
        'txNumDocumentoCO
        Me.txNumDocumentoCO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNumDocumentoCO.Location = New System.Drawing.Point(248, 25)
        Me.txNumDocumentoCO.MaxLength = 20
        Me.txNumDocumentoCO.Name = "txNumDocumentoCO"
        Me.txNumDocumentoCO.Size = New System.Drawing.Size(151, 23)
        Me.txNumDocumentoCO.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.txNumDocumentoCO, "2.1.3.2")
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(721, 57)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(33, 16)
        Me.Label60.TabIndex = 7
        Me.Label60.Text = "CIG:"
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(139, 28)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(110, 16)
        Me.Label62.TabIndex = 1
        Me.Label62.Text = "Num. documento:"
        'bnAnnulla
        Me.bnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnAnnulla.ForeColor = System.Drawing.Color.Navy
        Me.bnAnnulla.Location = New System.Drawing.Point(817, 516)
        Me.bnAnnulla.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnAnnulla.Name = "bnAnnulla"
        Me.bnAnnulla.Size = New System.Drawing.Size(83, 32)
        Me.bnAnnulla.TabIndex = 37
        Me.bnAnnulla.Text = "Annulla"
        Me.bnAnnulla.UseVisualStyleBackColor = True
        'bnOk
        Me.bnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnOk.ForeColor = System.Drawing.Color.Navy
        Me.bnOk.Location = New System.Drawing.Point(728, 516)
        Me.bnOk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnOk.Name = "bnOk"
        Me.bnOk.Size = New System.Drawing.Size(83, 32)
        Me.bnOk.TabIndex = 36
        Me.bnOk.Text = "&OK"
        Me.bnOk.UseVisualStyleBackColor = True
        'picContenitore
        Me.picContenitore.Location = New System.Drawing.Point(6, 12)
        Me.picContenitore.Name = "picContenitore"
        Me.picContenitore.Size = New System.Drawing.Size(898, 482)
        Me.picContenitore.TabIndex = 0
        Me.picContenitore.TabStop = False
        'Label68
        Me.Label68.Location = New System.Drawing.Point(10, 511)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(333, 41)
        Me.Label68.TabIndex = 63
        Me.Label68.Text = "E' possibile inserire più numeri linea separati da virgola per es. 1,2,3 . Se i da" & _
            "ti si riferiscono a tutte le linee il campo può essere lasciato vuoto"
        'frmAltriDatiDocumento
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(909, 561)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.bnAnnulla)
        Me.Controls.Add(Me.bnOk)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.picContenitore)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAltriDatiDocumento"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Altri dati documento"
        Me.frRappresentanteFiscaleCessionario.ResumeLayout(False)
        Me.frRappresentanteFiscaleCessionario.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.dtDataF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.dtDataO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frTerzoInterm.ResumeLayout(False)
        Me.frTerzoInterm.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dtDataR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dtDataOA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtDataC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.dtDataDFC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.dtDataDCN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.dtDataDR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.dtDataDOA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.dtDataDCO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picContenitore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
