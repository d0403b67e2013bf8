Partial Class frmFatturaElettronica
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txEmail = New System.Windows.Forms.TextBox()
        Me.txPartIvaTrasmittente = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MaskedTxtPIVATrasmittente = New System.Windows.Forms.MaskedTextBox()
        Me.txCausaleDocumento = New System.Windows.Forms.TextBox()
        Me.MaskedTxtEmail = New System.Windows.Forms.MaskedTextBox()
        Me.txTelefono = New System.Windows.Forms.TextBox()
        Me.txProgressivoInvio = New System.Windows.Forms.TextBox()
        Me.cbCodPaese = New System.Windows.Forms.ComboBox()
        Me.lvAllegati = New System.Windows.Forms.ListView()
        Me.col1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.col3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Col4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cbSoggettoEmittente = New System.Windows.Forms.ComboBox()
        Me.chkSoggettoEmittente = New System.Windows.Forms.CheckBox()
        Me.chkVoci = New System.Windows.Forms.CheckBox()
        Me.frAltriDatiGestionali = New System.Windows.Forms.GroupBox()
        Me.bnEliminaAltriDati = New System.Windows.Forms.Button()
        Me.bnModificaAltriDati = New System.Windows.Forms.Button()
        Me.bnAggiungiAltriDati = New System.Windows.Forms.Button()
        Me.lvAltriDati = New System.Windows.Forms.ListView()
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txRiferimentoAmministrativo = New System.Windows.Forms.TextBox()
        Me.dtDataFinePeriodo = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtDataInizioPeriodo = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.cbTIpoDocumento = New System.Windows.Forms.ComboBox()
        Me.txtNomeRapprFiscCess = New System.Windows.Forms.TextBox()
        Me.MaskedTxtPIVARapprFiscCess = New System.Windows.Forms.MaskedTextBox()
        Me.cbCodPaeseRapprFiscCessionario = New System.Windows.Forms.ComboBox()
        Me.txtCognomeRapprFiscCess = New System.Windows.Forms.TextBox()
        Me.txtDenomRapprFiscCess = New System.Windows.Forms.TextBox()
        Me.frDatiDDT = New System.Windows.Forms.GroupBox()
        Me.bnEliminaDDT = New System.Windows.Forms.Button()
        Me.bnModificaDDT = New System.Windows.Forms.Button()
        Me.bnAggiugiDDT = New System.Windows.Forms.Button()
        Me.lvDDT = New System.Windows.Forms.ListView()
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txCodiceDestinatario = New System.Windows.Forms.TextBox()
        Me.MaskedTxtPEC = New System.Windows.Forms.MaskedTextBox()
        Me.cbStatoCedente = New System.Windows.Forms.ComboBox()
        Me.panelHead = New System.Windows.Forms.Panel()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.lblSubTitle = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TB = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.frVarie = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lbCausaleDoc = New System.Windows.Forms.Label()
        Me.frTrasmittente = New System.Windows.Forms.GroupBox()
        Me.lbEmail = New System.Windows.Forms.Label()
        Me.lbTelefono = New System.Windows.Forms.Label()
        Me.lbProgressivoInvio = New System.Windows.Forms.Label()
        Me.lbIdentif = New System.Windows.Forms.Label()
        Me.lbIDPaese = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.lbNota = New System.Windows.Forms.Label()
        Me.bnElimina = New System.Windows.Forms.Button()
        Me.bnAggiungi = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.lvVociPerAltriDati = New System.Windows.Forms.ListView()
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader38 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.frDati = New System.Windows.Forms.GroupBox()
        Me.bnEliminaDati = New System.Windows.Forms.Button()
        Me.bnModificaDati = New System.Windows.Forms.Button()
        Me.bnAggiungiDati = New System.Windows.Forms.Button()
        Me.lvAltriDatiVoci = New System.Windows.Forms.ListView()
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.frRappresentanteFiscaleCessionario = New System.Windows.Forms.GroupBox()
        Me.cbPersonaRapprFiscCessionario = New System.Windows.Forms.ComboBox()
        Me.lbPersonaRapprFiscCess = New System.Windows.Forms.Label()
        Me.lbIdentifRapprFiscCess = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lbCognomeRapprFiscCess = New System.Windows.Forms.Label()
        Me.lbNomeRapprFiscaleCess = New System.Windows.Forms.Label()
        Me.lbDenomRapprFiscCess = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.frVoci = New System.Windows.Forms.GroupBox()
        Me.bnModificaVoci = New System.Windows.Forms.Button()
        Me.bnAggiungiVoci = New System.Windows.Forms.Button()
        Me.lvVoci = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txProvCedente = New System.Windows.Forms.TextBox()
        Me.txNomeCedente = New System.Windows.Forms.TextBox()
        Me.txPICedente = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txSiglaPICedente = New System.Windows.Forms.TextBox()
        Me.txCodFiscaleCedente = New System.Windows.Forms.TextBox()
        Me.txCapCedente = New System.Windows.Forms.TextBox()
        Me.txComuneCedente = New System.Windows.Forms.TextBox()
        Me.txIndCedente = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txNominativoCedente = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.bnRegFiscale = New System.Windows.Forms.Button()
        Me.lbProvCessionario = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbPIvaCessionario = New System.Windows.Forms.Label()
        Me.lbCapCessionario = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txRegimeFiscale = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lbNome = New System.Windows.Forms.Label()
        Me.lbPEC = New System.Windows.Forms.Label()
        Me.lbCodiceDestinatario = New System.Windows.Forms.Label()
        Me.lbCFCessionario = New System.Windows.Forms.Label()
        Me.lbComuneCessionario = New System.Windows.Forms.Label()
        Me.lbIndirizzoCessionario = New System.Windows.Forms.Label()
        Me.lbNominativoCessionario = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lbTotaleDati = New System.Windows.Forms.Label()
        Me.lbData = New System.Windows.Forms.Label()
        Me.lbNumero = New System.Windows.Forms.Label()
        Me.lbTipoDocumento = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.panelBottom = New System.Windows.Forms.Panel()
        Me.btn1000 = New System.Windows.Forms.Button()
        Me.btn1160 = New System.Windows.Forms.Button()
        Me.bnSalvaEInvia = New System.Windows.Forms.Button()
        Me.Oggetto = New System.Windows.Forms.RichTextBox()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.bnAnnulla = New System.Windows.Forms.Button()
        Me.bnOk = New System.Windows.Forms.Button()
        Me.panelCenter = New System.Windows.Forms.Panel()
        Me.panelCenterLeft = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.frAltriDatiGestionali.SuspendLayout()
        CType(Me.dtDataFinePeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataInizioPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frDatiDDT.SuspendLayout()
        Me.panelHead.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TB.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.frVarie.SuspendLayout()
        Me.frTrasmittente.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.frDati.SuspendLayout()
        Me.frRappresentanteFiscaleCessionario.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.frVoci.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.panelBottom.SuspendLayout()
        Me.panelCenter.SuspendLayout()
        Me.panelCenterLeft.SuspendLayout()
        Me.SuspendLayout()
        '
        'txEmail
        '
        Me.txEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txEmail.Location = New System.Drawing.Point(336, 598)
        Me.txEmail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txEmail.MaxLength = 256
        Me.txEmail.Name = "txEmail"
        Me.txEmail.Size = New System.Drawing.Size(546, 23)
        Me.txEmail.TabIndex = 4
        Me.txEmail.Visible = False
        '
        'txPartIvaTrasmittente
        '
        Me.txPartIvaTrasmittente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txPartIvaTrasmittente.Location = New System.Drawing.Point(258, 598)
        Me.txPartIvaTrasmittente.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txPartIvaTrasmittente.MaxLength = 28
        Me.txPartIvaTrasmittente.Name = "txPartIvaTrasmittente"
        Me.txPartIvaTrasmittente.Size = New System.Drawing.Size(546, 23)
        Me.txPartIvaTrasmittente.TabIndex = 3
        Me.txPartIvaTrasmittente.Visible = False
        '
        'MaskedTxtPIVATrasmittente
        '
        Me.MaskedTxtPIVATrasmittente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskedTxtPIVATrasmittente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTxtPIVATrasmittente.ForeColor = System.Drawing.Color.Black
        Me.MaskedTxtPIVATrasmittente.Location = New System.Drawing.Point(552, 20)
        Me.MaskedTxtPIVATrasmittente.Name = "MaskedTxtPIVATrasmittente"
        Me.MaskedTxtPIVATrasmittente.Size = New System.Drawing.Size(318, 23)
        Me.MaskedTxtPIVATrasmittente.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.MaskedTxtPIVATrasmittente, "1.1.1.2 Codice fiscale del trasmittente")
        '
        'txCausaleDocumento
        '
        Me.txCausaleDocumento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCausaleDocumento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCausaleDocumento.ForeColor = System.Drawing.Color.Black
        Me.txCausaleDocumento.Location = New System.Drawing.Point(163, 47)
        Me.txCausaleDocumento.MaxLength = 10000
        Me.txCausaleDocumento.Multiline = True
        Me.txCausaleDocumento.Name = "txCausaleDocumento"
        Me.txCausaleDocumento.Size = New System.Drawing.Size(707, 126)
        Me.txCausaleDocumento.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.txCausaleDocumento, "2.1.1.11")
        '
        'MaskedTxtEmail
        '
        Me.MaskedTxtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskedTxtEmail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTxtEmail.ForeColor = System.Drawing.Color.Black
        Me.MaskedTxtEmail.Location = New System.Drawing.Point(347, 45)
        Me.MaskedTxtEmail.Name = "MaskedTxtEmail"
        Me.MaskedTxtEmail.Size = New System.Drawing.Size(523, 23)
        Me.MaskedTxtEmail.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.MaskedTxtEmail, "1.1.5.2")
        '
        'txTelefono
        '
        Me.txTelefono.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTelefono.ForeColor = System.Drawing.Color.Black
        Me.txTelefono.Location = New System.Drawing.Point(125, 45)
        Me.txTelefono.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txTelefono.MaxLength = 12
        Me.txTelefono.Name = "txTelefono"
        Me.txTelefono.Size = New System.Drawing.Size(118, 23)
        Me.txTelefono.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txTelefono, "1.1.5.1")
        '
        'txProgressivoInvio
        '
        Me.txProgressivoInvio.Enabled = False
        Me.txProgressivoInvio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txProgressivoInvio.ForeColor = System.Drawing.Color.Black
        Me.txProgressivoInvio.Location = New System.Drawing.Point(125, 21)
        Me.txProgressivoInvio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txProgressivoInvio.MaxLength = 10
        Me.txProgressivoInvio.Name = "txProgressivoInvio"
        Me.txProgressivoInvio.Size = New System.Drawing.Size(118, 23)
        Me.txProgressivoInvio.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txProgressivoInvio, "1.1.2")
        '
        'cbCodPaese
        '
        Me.cbCodPaese.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCodPaese.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCodPaese.ForeColor = System.Drawing.Color.Black
        Me.cbCodPaese.FormattingEnabled = True
        Me.cbCodPaese.Location = New System.Drawing.Point(347, 20)
        Me.cbCodPaese.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbCodPaese.Name = "cbCodPaese"
        Me.cbCodPaese.Size = New System.Drawing.Size(59, 24)
        Me.cbCodPaese.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cbCodPaese, "1.1.1.1")
        '
        'lvAllegati
        '
        Me.lvAllegati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAllegati.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.col1, Me.col2, Me.col3, Me.Col4})
        Me.lvAllegati.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvAllegati.FullRowSelect = True
        Me.lvAllegati.GridLines = True
        Me.lvAllegati.Location = New System.Drawing.Point(6, 38)
        Me.lvAllegati.MultiSelect = False
        Me.lvAllegati.Name = "lvAllegati"
        Me.lvAllegati.Size = New System.Drawing.Size(779, 159)
        Me.lvAllegati.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.lvAllegati, "2.5")
        Me.lvAllegati.UseCompatibleStateImageBehavior = False
        Me.lvAllegati.View = System.Windows.Forms.View.Details
        '
        'col1
        '
        Me.col1.Text = "Nome documento"
        Me.col1.Width = 150
        '
        'col2
        '
        Me.col2.Text = "Formato"
        Me.col2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.col2.Width = 65
        '
        'col3
        '
        Me.col3.Text = "Descrizione"
        Me.col3.Width = 150
        '
        'Col4
        '
        Me.Col4.Text = "Path"
        Me.Col4.Width = 400
        '
        'cbSoggettoEmittente
        '
        Me.cbSoggettoEmittente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSoggettoEmittente.Enabled = False
        Me.cbSoggettoEmittente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSoggettoEmittente.FormattingEnabled = True
        Me.cbSoggettoEmittente.Location = New System.Drawing.Point(135, 20)
        Me.cbSoggettoEmittente.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbSoggettoEmittente.Name = "cbSoggettoEmittente"
        Me.cbSoggettoEmittente.Size = New System.Drawing.Size(218, 24)
        Me.cbSoggettoEmittente.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.cbSoggettoEmittente, "1.6")
        '
        'chkSoggettoEmittente
        '
        Me.chkSoggettoEmittente.AutoSize = True
        Me.chkSoggettoEmittente.Location = New System.Drawing.Point(9, 0)
        Me.chkSoggettoEmittente.Name = "chkSoggettoEmittente"
        Me.chkSoggettoEmittente.Size = New System.Drawing.Size(378, 20)
        Me.chkSoggettoEmittente.TabIndex = 82
        Me.chkSoggettoEmittente.Text = "Soggetto emittente (diverso dal cedente/prestatore)"
        Me.ToolTip1.SetToolTip(Me.chkSoggettoEmittente, "1.6")
        Me.chkSoggettoEmittente.UseVisualStyleBackColor = True
        '
        'chkVoci
        '
        Me.chkVoci.AutoSize = True
        Me.chkVoci.Location = New System.Drawing.Point(15, 7)
        Me.chkVoci.Name = "chkVoci"
        Me.chkVoci.Size = New System.Drawing.Size(333, 20)
        Me.chkVoci.TabIndex = 84
        Me.chkVoci.Text = "Gestione informazioni supplementari relative alle Voci"
        Me.ToolTip1.SetToolTip(Me.chkVoci, "2.2.1")
        Me.chkVoci.UseVisualStyleBackColor = True
        '
        'frAltriDatiGestionali
        '
        Me.frAltriDatiGestionali.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frAltriDatiGestionali.Controls.Add(Me.bnEliminaAltriDati)
        Me.frAltriDatiGestionali.Controls.Add(Me.bnModificaAltriDati)
        Me.frAltriDatiGestionali.Controls.Add(Me.bnAggiungiAltriDati)
        Me.frAltriDatiGestionali.Controls.Add(Me.lvAltriDati)
        Me.frAltriDatiGestionali.Location = New System.Drawing.Point(6, 208)
        Me.frAltriDatiGestionali.Name = "frAltriDatiGestionali"
        Me.frAltriDatiGestionali.Size = New System.Drawing.Size(502, 143)
        Me.frAltriDatiGestionali.TabIndex = 21
        Me.frAltriDatiGestionali.TabStop = False
        Me.frAltriDatiGestionali.Text = "Altri dati gestionali"
        Me.ToolTip1.SetToolTip(Me.frAltriDatiGestionali, "2.2.1.16")
        '
        'bnEliminaAltriDati
        '
        Me.bnEliminaAltriDati.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnEliminaAltriDati.Location = New System.Drawing.Point(419, 77)
        Me.bnEliminaAltriDati.Name = "bnEliminaAltriDati"
        Me.bnEliminaAltriDati.Size = New System.Drawing.Size(73, 26)
        Me.bnEliminaAltriDati.TabIndex = 92
        Me.bnEliminaAltriDati.Text = "Elimina"
        Me.bnEliminaAltriDati.UseVisualStyleBackColor = True
        '
        'bnModificaAltriDati
        '
        Me.bnModificaAltriDati.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnModificaAltriDati.Location = New System.Drawing.Point(419, 52)
        Me.bnModificaAltriDati.Name = "bnModificaAltriDati"
        Me.bnModificaAltriDati.Size = New System.Drawing.Size(73, 26)
        Me.bnModificaAltriDati.TabIndex = 91
        Me.bnModificaAltriDati.Text = "Modifica"
        Me.bnModificaAltriDati.UseVisualStyleBackColor = True
        '
        'bnAggiungiAltriDati
        '
        Me.bnAggiungiAltriDati.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnAggiungiAltriDati.Location = New System.Drawing.Point(419, 26)
        Me.bnAggiungiAltriDati.Name = "bnAggiungiAltriDati"
        Me.bnAggiungiAltriDati.Size = New System.Drawing.Size(73, 26)
        Me.bnAggiungiAltriDati.TabIndex = 90
        Me.bnAggiungiAltriDati.Text = "Aggiungi"
        Me.bnAggiungiAltriDati.UseVisualStyleBackColor = True
        '
        'lvAltriDati
        '
        Me.lvAltriDati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAltriDati.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17})
        Me.lvAltriDati.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvAltriDati.FullRowSelect = True
        Me.lvAltriDati.GridLines = True
        Me.lvAltriDati.Location = New System.Drawing.Point(6, 19)
        Me.lvAltriDati.MultiSelect = False
        Me.lvAltriDati.Name = "lvAltriDati"
        Me.lvAltriDati.Size = New System.Drawing.Size(407, 118)
        Me.lvAltriDati.TabIndex = 20
        Me.lvAltriDati.UseCompatibleStateImageBehavior = False
        Me.lvAltriDati.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Tipo dato"
        Me.ColumnHeader14.Width = 80
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Rif.Testo"
        Me.ColumnHeader15.Width = 150
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Rif.Numero"
        Me.ColumnHeader16.Width = 80
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Rif.Data"
        Me.ColumnHeader17.Width = 80
        '
        'txRiferimentoAmministrativo
        '
        Me.txRiferimentoAmministrativo.Location = New System.Drawing.Point(612, 10)
        Me.txRiferimentoAmministrativo.MaxLength = 20
        Me.txRiferimentoAmministrativo.Name = "txRiferimentoAmministrativo"
        Me.txRiferimentoAmministrativo.Size = New System.Drawing.Size(140, 23)
        Me.txRiferimentoAmministrativo.TabIndex = 87
        Me.ToolTip1.SetToolTip(Me.txRiferimentoAmministrativo, "2.2.1.15")
        '
        'dtDataFinePeriodo
        '
        '
        '
        '
        Me.dtDataFinePeriodo.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataFinePeriodo.ButtonDropDown.Visible = True
        Me.dtDataFinePeriodo.Location = New System.Drawing.Point(332, 10)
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
        Me.dtDataFinePeriodo.Size = New System.Drawing.Size(100, 23)
        Me.dtDataFinePeriodo.TabIndex = 86
        Me.ToolTip1.SetToolTip(Me.dtDataFinePeriodo, "2.2.1.8")
        '
        'dtDataInizioPeriodo
        '
        '
        '
        '
        Me.dtDataInizioPeriodo.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtDataInizioPeriodo.ButtonDropDown.Visible = True
        Me.dtDataInizioPeriodo.Location = New System.Drawing.Point(119, 10)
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
        Me.dtDataInizioPeriodo.Size = New System.Drawing.Size(100, 23)
        Me.dtDataInizioPeriodo.TabIndex = 85
        Me.ToolTip1.SetToolTip(Me.dtDataInizioPeriodo, "2.2.1.7")
        '
        'cbTIpoDocumento
        '
        Me.cbTIpoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTIpoDocumento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTIpoDocumento.ForeColor = System.Drawing.Color.Black
        Me.cbTIpoDocumento.FormattingEnabled = True
        Me.cbTIpoDocumento.Location = New System.Drawing.Point(163, 16)
        Me.cbTIpoDocumento.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbTIpoDocumento.Name = "cbTIpoDocumento"
        Me.cbTIpoDocumento.Size = New System.Drawing.Size(547, 24)
        Me.cbTIpoDocumento.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.cbTIpoDocumento, "2.1.1.1")
        '
        'txtNomeRapprFiscCess
        '
        Me.txtNomeRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeRapprFiscCess.Location = New System.Drawing.Point(115, 45)
        Me.txtNomeRapprFiscCess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNomeRapprFiscCess.MaxLength = 100
        Me.txtNomeRapprFiscCess.Name = "txtNomeRapprFiscCess"
        Me.txtNomeRapprFiscCess.Size = New System.Drawing.Size(300, 23)
        Me.txtNomeRapprFiscCess.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.txtNomeRapprFiscCess, "1.4.4.3")
        '
        'MaskedTxtPIVARapprFiscCess
        '
        Me.MaskedTxtPIVARapprFiscCess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskedTxtPIVARapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTxtPIVARapprFiscCess.Location = New System.Drawing.Point(543, 17)
        Me.MaskedTxtPIVARapprFiscCess.Name = "MaskedTxtPIVARapprFiscCess"
        Me.MaskedTxtPIVARapprFiscCess.Size = New System.Drawing.Size(318, 23)
        Me.MaskedTxtPIVARapprFiscCess.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.MaskedTxtPIVARapprFiscCess, "1.4.4.1.2 Codice identificativo fiscale")
        '
        'cbCodPaeseRapprFiscCessionario
        '
        Me.cbCodPaeseRapprFiscCessionario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCodPaeseRapprFiscCessionario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCodPaeseRapprFiscCessionario.FormattingEnabled = True
        Me.cbCodPaeseRapprFiscCessionario.Location = New System.Drawing.Point(115, 16)
        Me.cbCodPaeseRapprFiscCessionario.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbCodPaeseRapprFiscCessionario.Name = "cbCodPaeseRapprFiscCessionario"
        Me.cbCodPaeseRapprFiscCessionario.Size = New System.Drawing.Size(49, 24)
        Me.cbCodPaeseRapprFiscCessionario.TabIndex = 76
        Me.ToolTip1.SetToolTip(Me.cbCodPaeseRapprFiscCessionario, "1.4.4.1.1")
        '
        'txtCognomeRapprFiscCess
        '
        Me.txtCognomeRapprFiscCess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCognomeRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCognomeRapprFiscCess.Location = New System.Drawing.Point(543, 45)
        Me.txtCognomeRapprFiscCess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCognomeRapprFiscCess.MaxLength = 100
        Me.txtCognomeRapprFiscCess.Name = "txtCognomeRapprFiscCess"
        Me.txtCognomeRapprFiscCess.Size = New System.Drawing.Size(318, 23)
        Me.txtCognomeRapprFiscCess.TabIndex = 80
        Me.ToolTip1.SetToolTip(Me.txtCognomeRapprFiscCess, "1.4.4.4")
        '
        'txtDenomRapprFiscCess
        '
        Me.txtDenomRapprFiscCess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDenomRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDenomRapprFiscCess.Location = New System.Drawing.Point(114, 45)
        Me.txtDenomRapprFiscCess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDenomRapprFiscCess.MaxLength = 100
        Me.txtDenomRapprFiscCess.Name = "txtDenomRapprFiscCess"
        Me.txtDenomRapprFiscCess.Size = New System.Drawing.Size(747, 23)
        Me.txtDenomRapprFiscCess.TabIndex = 81
        Me.ToolTip1.SetToolTip(Me.txtDenomRapprFiscCess, "1.4.4.2")
        '
        'frDatiDDT
        '
        Me.frDatiDDT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frDatiDDT.Controls.Add(Me.bnEliminaDDT)
        Me.frDatiDDT.Controls.Add(Me.bnModificaDDT)
        Me.frDatiDDT.Controls.Add(Me.bnAggiugiDDT)
        Me.frDatiDDT.Controls.Add(Me.lvDDT)
        Me.frDatiDDT.Location = New System.Drawing.Point(476, 6)
        Me.frDatiDDT.Name = "frDatiDDT"
        Me.frDatiDDT.Size = New System.Drawing.Size(404, 133)
        Me.frDatiDDT.TabIndex = 98
        Me.frDatiDDT.TabStop = False
        Me.frDatiDDT.Text = "Dati DDT"
        Me.ToolTip1.SetToolTip(Me.frDatiDDT, "2.2.1.16")
        '
        'bnEliminaDDT
        '
        Me.bnEliminaDDT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnEliminaDDT.Location = New System.Drawing.Point(328, 77)
        Me.bnEliminaDDT.Name = "bnEliminaDDT"
        Me.bnEliminaDDT.Size = New System.Drawing.Size(73, 26)
        Me.bnEliminaDDT.TabIndex = 92
        Me.bnEliminaDDT.Text = "Elimina"
        Me.bnEliminaDDT.UseVisualStyleBackColor = True
        '
        'bnModificaDDT
        '
        Me.bnModificaDDT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnModificaDDT.Location = New System.Drawing.Point(328, 52)
        Me.bnModificaDDT.Name = "bnModificaDDT"
        Me.bnModificaDDT.Size = New System.Drawing.Size(73, 26)
        Me.bnModificaDDT.TabIndex = 91
        Me.bnModificaDDT.Text = "Modifica"
        Me.bnModificaDDT.UseVisualStyleBackColor = True
        '
        'bnAggiugiDDT
        '
        Me.bnAggiugiDDT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnAggiugiDDT.Location = New System.Drawing.Point(328, 26)
        Me.bnAggiugiDDT.Name = "bnAggiugiDDT"
        Me.bnAggiugiDDT.Size = New System.Drawing.Size(73, 26)
        Me.bnAggiugiDDT.TabIndex = 90
        Me.bnAggiugiDDT.Text = "Aggiungi"
        Me.bnAggiugiDDT.UseVisualStyleBackColor = True
        '
        'lvDDT
        '
        Me.lvDDT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvDDT.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28})
        Me.lvDDT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvDDT.FullRowSelect = True
        Me.lvDDT.GridLines = True
        Me.lvDDT.Location = New System.Drawing.Point(6, 19)
        Me.lvDDT.MultiSelect = False
        Me.lvDDT.Name = "lvDDT"
        Me.lvDDT.Size = New System.Drawing.Size(319, 104)
        Me.lvDDT.TabIndex = 20
        Me.lvDDT.UseCompatibleStateImageBehavior = False
        Me.lvDDT.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "N.ro DDT"
        Me.ColumnHeader26.Width = 80
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "Data"
        Me.ColumnHeader27.Width = 97
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "N.ro linea"
        Me.ColumnHeader28.Width = 86
        '
        'txCodiceDestinatario
        '
        Me.txCodiceDestinatario.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txCodiceDestinatario.ForeColor = System.Drawing.Color.Black
        Me.txCodiceDestinatario.Location = New System.Drawing.Point(87, 157)
        Me.txCodiceDestinatario.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txCodiceDestinatario.MaxLength = 7
        Me.txCodiceDestinatario.Name = "txCodiceDestinatario"
        Me.txCodiceDestinatario.Size = New System.Drawing.Size(71, 21)
        Me.txCodiceDestinatario.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.txCodiceDestinatario, "1.1.4 Codice dell'ufficio definito nella rubrica 'Indice PA'.")
        '
        'MaskedTxtPEC
        '
        Me.MaskedTxtPEC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskedTxtPEC.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.MaskedTxtPEC.ForeColor = System.Drawing.Color.Black
        Me.MaskedTxtPEC.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.MaskedTxtPEC.Location = New System.Drawing.Point(87, 179)
        Me.MaskedTxtPEC.Name = "MaskedTxtPEC"
        Me.MaskedTxtPEC.Size = New System.Drawing.Size(158, 21)
        Me.MaskedTxtPEC.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.MaskedTxtPEC, "1.1.6")
        '
        'cbStatoCedente
        '
        Me.cbStatoCedente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cbStatoCedente.ForeColor = System.Drawing.Color.Black
        Me.cbStatoCedente.FormattingEnabled = True
        Me.cbStatoCedente.Location = New System.Drawing.Point(87, 111)
        Me.cbStatoCedente.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbStatoCedente.Name = "cbStatoCedente"
        Me.cbStatoCedente.Size = New System.Drawing.Size(59, 21)
        Me.cbStatoCedente.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.cbStatoCedente, "1.1.1.1")
        '
        'panelHead
        '
        Me.panelHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.panelHead.Controls.Add(Me.pic)
        Me.panelHead.Controls.Add(Me.lblSubTitle)
        Me.panelHead.Controls.Add(Me.lblTitle)
        Me.panelHead.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelHead.Location = New System.Drawing.Point(0, 0)
        Me.panelHead.Name = "panelHead"
        Me.panelHead.Size = New System.Drawing.Size(1160, 71)
        Me.panelHead.TabIndex = 1
        '
        'pic
        '
        Me.pic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic.Location = New System.Drawing.Point(1100, 12)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(48, 48)
        Me.pic.TabIndex = 2
        Me.pic.TabStop = False
        '
        'lblSubTitle
        '
        Me.lblSubTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTitle.ForeColor = System.Drawing.Color.Navy
        Me.lblSubTitle.Location = New System.Drawing.Point(10, 38)
        Me.lblSubTitle.Name = "lblSubTitle"
        Me.lblSubTitle.Size = New System.Drawing.Size(551, 29)
        Me.lblSubTitle.TabIndex = 1
        Me.lblSubTitle.Text = "Indicare i dati integrativi per la creazione XML della fattura elettronica"
        Me.lblSubTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Navy
        Me.lblTitle.Location = New System.Drawing.Point(10, 14)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(419, 29)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Creazione XML "
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'TB
        '
        Me.TB.Controls.Add(Me.TabPage1)
        Me.TB.Controls.Add(Me.TabPage3)
        Me.TB.Controls.Add(Me.TabPage4)
        Me.TB.Controls.Add(Me.TabPage5)
        Me.TB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TB.Location = New System.Drawing.Point(260, 0)
        Me.TB.Name = "TB"
        Me.TB.SelectedIndex = 0
        Me.TB.Size = New System.Drawing.Size(900, 537)
        Me.TB.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.frVarie)
        Me.TabPage1.Controls.Add(Me.frTrasmittente)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(892, 508)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dati principali"
        '
        'frVarie
        '
        Me.frVarie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frVarie.Controls.Add(Me.cbTIpoDocumento)
        Me.frVarie.Controls.Add(Me.Label57)
        Me.frVarie.Controls.Add(Me.txCausaleDocumento)
        Me.frVarie.Controls.Add(Me.lbCausaleDoc)
        Me.frVarie.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frVarie.ForeColor = System.Drawing.Color.Navy
        Me.frVarie.Location = New System.Drawing.Point(6, 87)
        Me.frVarie.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frVarie.Name = "frVarie"
        Me.frVarie.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frVarie.Size = New System.Drawing.Size(880, 203)
        Me.frVarie.TabIndex = 1
        Me.frVarie.TabStop = False
        Me.frVarie.Text = "Dati generali documento"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(3, 20)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(105, 16)
        Me.Label57.TabIndex = 18
        Me.Label57.Text = "Tipo documento:"
        '
        'lbCausaleDoc
        '
        Me.lbCausaleDoc.AutoSize = True
        Me.lbCausaleDoc.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCausaleDoc.Location = New System.Drawing.Point(3, 47)
        Me.lbCausaleDoc.Name = "lbCausaleDoc"
        Me.lbCausaleDoc.Size = New System.Drawing.Size(125, 16)
        Me.lbCausaleDoc.TabIndex = 14
        Me.lbCausaleDoc.Text = "Causale documento:"
        '
        'frTrasmittente
        '
        Me.frTrasmittente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frTrasmittente.Controls.Add(Me.MaskedTxtPIVATrasmittente)
        Me.frTrasmittente.Controls.Add(Me.MaskedTxtEmail)
        Me.frTrasmittente.Controls.Add(Me.txTelefono)
        Me.frTrasmittente.Controls.Add(Me.lbEmail)
        Me.frTrasmittente.Controls.Add(Me.lbTelefono)
        Me.frTrasmittente.Controls.Add(Me.txProgressivoInvio)
        Me.frTrasmittente.Controls.Add(Me.lbProgressivoInvio)
        Me.frTrasmittente.Controls.Add(Me.lbIdentif)
        Me.frTrasmittente.Controls.Add(Me.cbCodPaese)
        Me.frTrasmittente.Controls.Add(Me.lbIDPaese)
        Me.frTrasmittente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frTrasmittente.ForeColor = System.Drawing.Color.Navy
        Me.frTrasmittente.Location = New System.Drawing.Point(6, 0)
        Me.frTrasmittente.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frTrasmittente.Name = "frTrasmittente"
        Me.frTrasmittente.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frTrasmittente.Size = New System.Drawing.Size(880, 73)
        Me.frTrasmittente.TabIndex = 0
        Me.frTrasmittente.TabStop = False
        Me.frTrasmittente.Text = "Trasmittente"
        '
        'lbEmail
        '
        Me.lbEmail.AutoSize = True
        Me.lbEmail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEmail.Location = New System.Drawing.Point(262, 48)
        Me.lbEmail.Name = "lbEmail"
        Me.lbEmail.Size = New System.Drawing.Size(44, 16)
        Me.lbEmail.TabIndex = 10
        Me.lbEmail.Text = "Email:"
        '
        'lbTelefono
        '
        Me.lbTelefono.AutoSize = True
        Me.lbTelefono.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTelefono.Location = New System.Drawing.Point(7, 48)
        Me.lbTelefono.Name = "lbTelefono"
        Me.lbTelefono.Size = New System.Drawing.Size(63, 16)
        Me.lbTelefono.TabIndex = 8
        Me.lbTelefono.Text = "Telefono:"
        '
        'lbProgressivoInvio
        '
        Me.lbProgressivoInvio.AutoSize = True
        Me.lbProgressivoInvio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProgressivoInvio.Location = New System.Drawing.Point(7, 25)
        Me.lbProgressivoInvio.Name = "lbProgressivoInvio"
        Me.lbProgressivoInvio.Size = New System.Drawing.Size(109, 16)
        Me.lbProgressivoInvio.TabIndex = 4
        Me.lbProgressivoInvio.Text = "Progressivo invio:"
        '
        'lbIdentif
        '
        Me.lbIdentif.AutoSize = True
        Me.lbIdentif.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIdentif.Location = New System.Drawing.Point(464, 23)
        Me.lbIdentif.Name = "lbIdentif"
        Me.lbIdentif.Size = New System.Drawing.Size(85, 16)
        Me.lbIdentif.TabIndex = 2
        Me.lbIdentif.Text = "Identificativo:"
        '
        'lbIDPaese
        '
        Me.lbIDPaese.AutoSize = True
        Me.lbIDPaese.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIDPaese.Location = New System.Drawing.Point(262, 25)
        Me.lbIDPaese.Name = "lbIDPaese"
        Me.lbIDPaese.Size = New System.Drawing.Size(63, 16)
        Me.lbIDPaese.TabIndex = 0
        Me.lbIDPaese.Text = "ID Paese:"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.lbNota)
        Me.TabPage3.Controls.Add(Me.bnElimina)
        Me.TabPage3.Controls.Add(Me.bnAggiungi)
        Me.TabPage3.Controls.Add(Me.lvAllegati)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(892, 508)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Allegati"
        '
        'lbNota
        '
        Me.lbNota.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNota.ForeColor = System.Drawing.Color.Navy
        Me.lbNota.Location = New System.Drawing.Point(10, 209)
        Me.lbNota.Name = "lbNota"
        Me.lbNota.Size = New System.Drawing.Size(480, 42)
        Me.lbNota.TabIndex = 3
        Me.lbNota.Text = "Nota: selezionare allegati non compressi. Suite Notaro comprimerà in automatico i" & _
    " documenti in formato zip prima di aggiungerli."
        '
        'bnElimina
        '
        Me.bnElimina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnElimina.ForeColor = System.Drawing.Color.Navy
        Me.bnElimina.Location = New System.Drawing.Point(791, 67)
        Me.bnElimina.Name = "bnElimina"
        Me.bnElimina.Size = New System.Drawing.Size(75, 26)
        Me.bnElimina.TabIndex = 44
        Me.bnElimina.Text = "Elimina"
        Me.bnElimina.UseVisualStyleBackColor = True
        '
        'bnAggiungi
        '
        Me.bnAggiungi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnAggiungi.ForeColor = System.Drawing.Color.Navy
        Me.bnAggiungi.Location = New System.Drawing.Point(791, 38)
        Me.bnAggiungi.Name = "bnAggiungi"
        Me.bnAggiungi.Size = New System.Drawing.Size(75, 26)
        Me.bnAggiungi.TabIndex = 43
        Me.bnAggiungi.Text = "Aggiungi"
        Me.bnAggiungi.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.lvVociPerAltriDati)
        Me.TabPage4.Controls.Add(Me.frDati)
        Me.TabPage4.Controls.Add(Me.frDatiDDT)
        Me.TabPage4.Controls.Add(Me.frRappresentanteFiscaleCessionario)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(892, 508)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Altri dati"
        '
        'lvVociPerAltriDati
        '
        Me.lvVociPerAltriDati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvVociPerAltriDati.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader38})
        Me.lvVociPerAltriDati.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvVociPerAltriDati.FullRowSelect = True
        Me.lvVociPerAltriDati.GridLines = True
        Me.lvVociPerAltriDati.Location = New System.Drawing.Point(9, 14)
        Me.lvVociPerAltriDati.MultiSelect = False
        Me.lvVociPerAltriDati.Name = "lvVociPerAltriDati"
        Me.lvVociPerAltriDati.Size = New System.Drawing.Size(431, 115)
        Me.lvVociPerAltriDati.TabIndex = 99
        Me.lvVociPerAltriDati.UseCompatibleStateImageBehavior = False
        Me.lvVociPerAltriDati.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "Voce"
        Me.ColumnHeader31.Width = 249
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "Importo"
        Me.ColumnHeader32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader32.Width = 100
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "N.ro linea"
        Me.ColumnHeader38.Width = 64
        '
        'frDati
        '
        Me.frDati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frDati.Controls.Add(Me.bnEliminaDati)
        Me.frDati.Controls.Add(Me.bnModificaDati)
        Me.frDati.Controls.Add(Me.bnAggiungiDati)
        Me.frDati.Controls.Add(Me.lvAltriDatiVoci)
        Me.frDati.Location = New System.Drawing.Point(6, 141)
        Me.frDati.Name = "frDati"
        Me.frDati.Size = New System.Drawing.Size(881, 162)
        Me.frDati.TabIndex = 97
        Me.frDati.TabStop = False
        Me.frDati.Text = "Dati"
        '
        'bnEliminaDati
        '
        Me.bnEliminaDati.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnEliminaDati.Location = New System.Drawing.Point(801, 75)
        Me.bnEliminaDati.Name = "bnEliminaDati"
        Me.bnEliminaDati.Size = New System.Drawing.Size(73, 26)
        Me.bnEliminaDati.TabIndex = 99
        Me.bnEliminaDati.Text = "Elimina"
        Me.bnEliminaDati.UseVisualStyleBackColor = True
        '
        'bnModificaDati
        '
        Me.bnModificaDati.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnModificaDati.Location = New System.Drawing.Point(801, 50)
        Me.bnModificaDati.Name = "bnModificaDati"
        Me.bnModificaDati.Size = New System.Drawing.Size(73, 26)
        Me.bnModificaDati.TabIndex = 98
        Me.bnModificaDati.Text = "Modifica"
        Me.bnModificaDati.UseVisualStyleBackColor = True
        '
        'bnAggiungiDati
        '
        Me.bnAggiungiDati.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnAggiungiDati.Location = New System.Drawing.Point(801, 24)
        Me.bnAggiungiDati.Name = "bnAggiungiDati"
        Me.bnAggiungiDati.Size = New System.Drawing.Size(73, 26)
        Me.bnAggiungiDati.TabIndex = 97
        Me.bnAggiungiDati.Text = "Aggiungi"
        Me.bnAggiungiDati.UseVisualStyleBackColor = True
        '
        'lvAltriDatiVoci
        '
        Me.lvAltriDatiVoci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAltriDatiVoci.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader30})
        Me.lvAltriDatiVoci.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvAltriDatiVoci.FullRowSelect = True
        Me.lvAltriDatiVoci.GridLines = True
        Me.lvAltriDatiVoci.Location = New System.Drawing.Point(5, 22)
        Me.lvAltriDatiVoci.MultiSelect = False
        Me.lvAltriDatiVoci.Name = "lvAltriDatiVoci"
        Me.lvAltriDatiVoci.Size = New System.Drawing.Size(792, 128)
        Me.lvAltriDatiVoci.TabIndex = 96
        Me.lvAltriDatiVoci.UseCompatibleStateImageBehavior = False
        Me.lvAltriDatiVoci.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Tag"
        Me.ColumnHeader18.Width = 110
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "N.ro linea"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader19.Width = 70
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "N.ro doc."
        Me.ColumnHeader20.Width = 70
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "Data"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader21.Width = 70
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "Num item"
        Me.ColumnHeader22.Width = 70
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "Cod. commessa conv."
        Me.ColumnHeader23.Width = 150
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "Codice CUP"
        Me.ColumnHeader24.Width = 100
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "Codice CIG"
        Me.ColumnHeader25.Width = 100
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "IDTag"
        Me.ColumnHeader30.Width = 0
        '
        'frRappresentanteFiscaleCessionario
        '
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
        Me.frRappresentanteFiscaleCessionario.Location = New System.Drawing.Point(3, 416)
        Me.frRappresentanteFiscaleCessionario.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frRappresentanteFiscaleCessionario.Name = "frRappresentanteFiscaleCessionario"
        Me.frRappresentanteFiscaleCessionario.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.frRappresentanteFiscaleCessionario.Size = New System.Drawing.Size(874, 72)
        Me.frRappresentanteFiscaleCessionario.TabIndex = 16
        Me.frRappresentanteFiscaleCessionario.TabStop = False
        Me.frRappresentanteFiscaleCessionario.Text = "Rappresentante fiscale cessionario"
        '
        'cbPersonaRapprFiscCessionario
        '
        Me.cbPersonaRapprFiscCessionario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPersonaRapprFiscCessionario.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPersonaRapprFiscCessionario.FormattingEnabled = True
        Me.cbPersonaRapprFiscCessionario.Location = New System.Drawing.Point(291, 16)
        Me.cbPersonaRapprFiscCessionario.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbPersonaRapprFiscCessionario.Name = "cbPersonaRapprFiscCessionario"
        Me.cbPersonaRapprFiscCessionario.Size = New System.Drawing.Size(118, 24)
        Me.cbPersonaRapprFiscCessionario.TabIndex = 77
        '
        'lbPersonaRapprFiscCess
        '
        Me.lbPersonaRapprFiscCess.AutoSize = True
        Me.lbPersonaRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPersonaRapprFiscCess.Location = New System.Drawing.Point(227, 20)
        Me.lbPersonaRapprFiscCess.Name = "lbPersonaRapprFiscCess"
        Me.lbPersonaRapprFiscCess.Size = New System.Drawing.Size(59, 16)
        Me.lbPersonaRapprFiscCess.TabIndex = 17
        Me.lbPersonaRapprFiscCess.Text = "Persona:"
        '
        'lbIdentifRapprFiscCess
        '
        Me.lbIdentifRapprFiscCess.AutoSize = True
        Me.lbIdentifRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIdentifRapprFiscCess.Location = New System.Drawing.Point(457, 20)
        Me.lbIdentifRapprFiscCess.Name = "lbIdentifRapprFiscCess"
        Me.lbIdentifRapprFiscCess.Size = New System.Drawing.Size(85, 16)
        Me.lbIdentifRapprFiscCess.TabIndex = 12
        Me.lbIdentifRapprFiscCess.Text = "Identificativo:"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(7, 20)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(63, 16)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "ID Paese:"
        '
        'lbCognomeRapprFiscCess
        '
        Me.lbCognomeRapprFiscCess.AutoSize = True
        Me.lbCognomeRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCognomeRapprFiscCess.Location = New System.Drawing.Point(474, 48)
        Me.lbCognomeRapprFiscCess.Name = "lbCognomeRapprFiscCess"
        Me.lbCognomeRapprFiscCess.Size = New System.Drawing.Size(67, 16)
        Me.lbCognomeRapprFiscCess.TabIndex = 8
        Me.lbCognomeRapprFiscCess.Text = "Cognome:"
        '
        'lbNomeRapprFiscaleCess
        '
        Me.lbNomeRapprFiscaleCess.AutoSize = True
        Me.lbNomeRapprFiscaleCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNomeRapprFiscaleCess.Location = New System.Drawing.Point(15, 48)
        Me.lbNomeRapprFiscaleCess.Name = "lbNomeRapprFiscaleCess"
        Me.lbNomeRapprFiscaleCess.Size = New System.Drawing.Size(46, 16)
        Me.lbNomeRapprFiscaleCess.TabIndex = 5
        Me.lbNomeRapprFiscaleCess.Text = "Nome:"
        '
        'lbDenomRapprFiscCess
        '
        Me.lbDenomRapprFiscCess.AutoSize = True
        Me.lbDenomRapprFiscCess.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDenomRapprFiscCess.Location = New System.Drawing.Point(7, 48)
        Me.lbDenomRapprFiscCess.Name = "lbDenomRapprFiscCess"
        Me.lbDenomRapprFiscCess.Size = New System.Drawing.Size(100, 16)
        Me.lbDenomRapprFiscCess.TabIndex = 15
        Me.lbDenomRapprFiscCess.Text = "Denominazione:"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.cbSoggettoEmittente)
        Me.GroupBox12.Controls.Add(Me.chkSoggettoEmittente)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox12.Location = New System.Drawing.Point(6, 351)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(409, 47)
        Me.GroupBox12.TabIndex = 15
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "                       "
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(7, 23)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(122, 16)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "Soggetto emittente:"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.frAltriDatiGestionali)
        Me.TabPage5.Controls.Add(Me.chkVoci)
        Me.TabPage5.Controls.Add(Me.frVoci)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(892, 508)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Voci"
        '
        'frVoci
        '
        Me.frVoci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frVoci.Controls.Add(Me.bnModificaVoci)
        Me.frVoci.Controls.Add(Me.bnAggiungiVoci)
        Me.frVoci.Controls.Add(Me.lvVoci)
        Me.frVoci.Controls.Add(Me.txRiferimentoAmministrativo)
        Me.frVoci.Controls.Add(Me.dtDataFinePeriodo)
        Me.frVoci.Controls.Add(Me.dtDataInizioPeriodo)
        Me.frVoci.Controls.Add(Me.Label44)
        Me.frVoci.Controls.Add(Me.Label43)
        Me.frVoci.Controls.Add(Me.Label42)
        Me.frVoci.Location = New System.Drawing.Point(6, 27)
        Me.frVoci.Name = "frVoci"
        Me.frVoci.Size = New System.Drawing.Size(883, 525)
        Me.frVoci.TabIndex = 0
        Me.frVoci.TabStop = False
        '
        'bnModificaVoci
        '
        Me.bnModificaVoci.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnModificaVoci.ForeColor = System.Drawing.Color.Navy
        Me.bnModificaVoci.Location = New System.Drawing.Point(803, 56)
        Me.bnModificaVoci.Name = "bnModificaVoci"
        Me.bnModificaVoci.Size = New System.Drawing.Size(73, 26)
        Me.bnModificaVoci.TabIndex = 89
        Me.bnModificaVoci.Text = "Modifica"
        Me.bnModificaVoci.UseVisualStyleBackColor = True
        '
        'bnAggiungiVoci
        '
        Me.bnAggiungiVoci.ForeColor = System.Drawing.Color.Navy
        Me.bnAggiungiVoci.Location = New System.Drawing.Point(777, 8)
        Me.bnAggiungiVoci.Name = "bnAggiungiVoci"
        Me.bnAggiungiVoci.Size = New System.Drawing.Size(98, 26)
        Me.bnAggiungiVoci.TabIndex = 88
        Me.bnAggiungiVoci.Text = "Aggiorna tutto"
        Me.bnAggiungiVoci.UseVisualStyleBackColor = True
        '
        'lvVoci
        '
        Me.lvVoci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvVoci.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader13, Me.ColumnHeader29, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvVoci.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvVoci.FullRowSelect = True
        Me.lvVoci.GridLines = True
        Me.lvVoci.Location = New System.Drawing.Point(2, 40)
        Me.lvVoci.MultiSelect = False
        Me.lvVoci.Name = "lvVoci"
        Me.lvVoci.Size = New System.Drawing.Size(795, 135)
        Me.lvVoci.TabIndex = 7
        Me.lvVoci.UseCompatibleStateImageBehavior = False
        Me.lvVoci.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Voce"
        Me.ColumnHeader7.Width = 135
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Importo"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Data inizio periodo"
        Me.ColumnHeader9.Width = 103
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Data fine periodo"
        Me.ColumnHeader10.Width = 100
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Riferimento amminis."
        Me.ColumnHeader11.Width = 115
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "IDVoceDettaglio"
        Me.ColumnHeader13.Width = 0
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "N.ro linea"
        Me.ColumnHeader29.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Natura"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Iva"
        Me.ColumnHeader2.Width = 40
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Rif. Normativo"
        Me.ColumnHeader3.Width = 117
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(438, 13)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(177, 16)
        Me.Label44.TabIndex = 3
        Me.Label44.Text = "Riferimento amministrazione:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(225, 13)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(111, 16)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "Data fine periodo:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(3, 13)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(119, 16)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "Data inizio periodo:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox5.Controls.Add(Me.cbStatoCedente)
        Me.GroupBox5.Controls.Add(Me.txProvCedente)
        Me.GroupBox5.Controls.Add(Me.txNomeCedente)
        Me.GroupBox5.Controls.Add(Me.txPICedente)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.txSiglaPICedente)
        Me.GroupBox5.Controls.Add(Me.txCodFiscaleCedente)
        Me.GroupBox5.Controls.Add(Me.txCapCedente)
        Me.GroupBox5.Controls.Add(Me.txComuneCedente)
        Me.GroupBox5.Controls.Add(Me.txIndCedente)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.txNominativoCedente)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox5.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(251, 212)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dati cedente prestatore"
        '
        'txProvCedente
        '
        Me.txProvCedente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txProvCedente.Location = New System.Drawing.Point(215, 110)
        Me.txProvCedente.MaxLength = 10
        Me.txProvCedente.Name = "txProvCedente"
        Me.txProvCedente.Size = New System.Drawing.Size(30, 21)
        Me.txProvCedente.TabIndex = 31
        '
        'txNomeCedente
        '
        Me.txNomeCedente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txNomeCedente.Location = New System.Drawing.Point(87, 41)
        Me.txNomeCedente.MaxLength = 10
        Me.txNomeCedente.Name = "txNomeCedente"
        Me.txNomeCedente.Size = New System.Drawing.Size(158, 21)
        Me.txNomeCedente.TabIndex = 27
        '
        'txPICedente
        '
        Me.txPICedente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txPICedente.Location = New System.Drawing.Point(110, 159)
        Me.txPICedente.MaxLength = 28
        Me.txPICedente.Name = "txPICedente"
        Me.txPICedente.Size = New System.Drawing.Size(135, 21)
        Me.txPICedente.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(147, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Provincia:"
        '
        'txSiglaPICedente
        '
        Me.txSiglaPICedente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txSiglaPICedente.Location = New System.Drawing.Point(87, 159)
        Me.txSiglaPICedente.MaxLength = 2
        Me.txSiglaPICedente.Name = "txSiglaPICedente"
        Me.txSiglaPICedente.Size = New System.Drawing.Size(23, 21)
        Me.txSiglaPICedente.TabIndex = 23
        '
        'txCodFiscaleCedente
        '
        Me.txCodFiscaleCedente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txCodFiscaleCedente.Location = New System.Drawing.Point(87, 182)
        Me.txCodFiscaleCedente.MaxLength = 16
        Me.txCodFiscaleCedente.Name = "txCodFiscaleCedente"
        Me.txCodFiscaleCedente.Size = New System.Drawing.Size(158, 21)
        Me.txCodFiscaleCedente.TabIndex = 21
        '
        'txCapCedente
        '
        Me.txCapCedente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txCapCedente.Location = New System.Drawing.Point(87, 134)
        Me.txCapCedente.MaxLength = 10
        Me.txCapCedente.Name = "txCapCedente"
        Me.txCapCedente.Size = New System.Drawing.Size(51, 21)
        Me.txCapCedente.TabIndex = 29
        '
        'txComuneCedente
        '
        Me.txComuneCedente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txComuneCedente.Location = New System.Drawing.Point(87, 87)
        Me.txComuneCedente.MaxLength = 10
        Me.txComuneCedente.Name = "txComuneCedente"
        Me.txComuneCedente.Size = New System.Drawing.Size(158, 21)
        Me.txComuneCedente.TabIndex = 20
        '
        'txIndCedente
        '
        Me.txIndCedente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txIndCedente.Location = New System.Drawing.Point(87, 64)
        Me.txIndCedente.MaxLength = 100
        Me.txIndCedente.Name = "txIndCedente"
        Me.txIndCedente.Size = New System.Drawing.Size(158, 21)
        Me.txIndCedente.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(47, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Cap:"
        '
        'txNominativoCedente
        '
        Me.txNominativoCedente.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txNominativoCedente.Location = New System.Drawing.Point(87, 18)
        Me.txNominativoCedente.MaxLength = 10
        Me.txNominativoCedente.Name = "txNominativoCedente"
        Me.txNominativoCedente.Size = New System.Drawing.Size(158, 21)
        Me.txNominativoCedente.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(37, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Stato:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 187)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Cod. Fiscale:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(41, 164)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(39, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "P.Iva:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(24, 92)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Comune:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(21, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Indirizzo:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nominativo:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox6.Controls.Add(Me.bnRegFiscale)
        Me.GroupBox6.Controls.Add(Me.lbProvCessionario)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.lbPIvaCessionario)
        Me.GroupBox6.Controls.Add(Me.lbCapCessionario)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.txRegimeFiscale)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.lbNome)
        Me.GroupBox6.Controls.Add(Me.MaskedTxtPEC)
        Me.GroupBox6.Controls.Add(Me.lbPEC)
        Me.GroupBox6.Controls.Add(Me.txCodiceDestinatario)
        Me.GroupBox6.Controls.Add(Me.lbCodiceDestinatario)
        Me.GroupBox6.Controls.Add(Me.lbCFCessionario)
        Me.GroupBox6.Controls.Add(Me.lbComuneCessionario)
        Me.GroupBox6.Controls.Add(Me.lbIndirizzoCessionario)
        Me.GroupBox6.Controls.Add(Me.lbNominativoCessionario)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox6.Location = New System.Drawing.Point(0, 215)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(251, 226)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Dati cessionario committente"
        '
        'bnRegFiscale
        '
        Me.bnRegFiscale.Location = New System.Drawing.Point(142, 201)
        Me.bnRegFiscale.Name = "bnRegFiscale"
        Me.bnRegFiscale.Size = New System.Drawing.Size(28, 21)
        Me.bnRegFiscale.TabIndex = 35
        Me.bnRegFiscale.Text = "..."
        Me.bnRegFiscale.UseVisualStyleBackColor = True
        '
        'lbProvCessionario
        '
        Me.lbProvCessionario.AutoSize = True
        Me.lbProvCessionario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProvCessionario.Location = New System.Drawing.Point(87, 137)
        Me.lbProvCessionario.Name = "lbProvCessionario"
        Me.lbProvCessionario.Size = New System.Drawing.Size(92, 13)
        Me.lbProvCessionario.TabIndex = 34
        Me.lbProvCessionario.Text = "lbProvCessionario"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 137)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Provincia:"
        '
        'lbPIvaCessionario
        '
        Me.lbPIvaCessionario.AutoSize = True
        Me.lbPIvaCessionario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPIvaCessionario.Location = New System.Drawing.Point(87, 104)
        Me.lbPIvaCessionario.Name = "lbPIvaCessionario"
        Me.lbPIvaCessionario.Size = New System.Drawing.Size(92, 13)
        Me.lbPIvaCessionario.TabIndex = 30
        Me.lbPIvaCessionario.Text = "lbPIvaCessionario"
        '
        'lbCapCessionario
        '
        Me.lbCapCessionario.AutoSize = True
        Me.lbCapCessionario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCapCessionario.Location = New System.Drawing.Point(87, 87)
        Me.lbCapCessionario.Name = "lbCapCessionario"
        Me.lbCapCessionario.Size = New System.Drawing.Size(89, 13)
        Me.lbCapCessionario.TabIndex = 28
        Me.lbCapCessionario.Text = "lbCapCessionario"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(48, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Cap:"
        '
        'txRegimeFiscale
        '
        Me.txRegimeFiscale.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txRegimeFiscale.Location = New System.Drawing.Point(87, 201)
        Me.txRegimeFiscale.MaxLength = 10
        Me.txRegimeFiscale.Name = "txRegimeFiscale"
        Me.txRegimeFiscale.Size = New System.Drawing.Size(83, 21)
        Me.txRegimeFiscale.TabIndex = 26
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 204)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 13)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "Reg. fiscale:"
        '
        'lbNome
        '
        Me.lbNome.AutoSize = True
        Me.lbNome.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNome.Location = New System.Drawing.Point(87, 35)
        Me.lbNome.Name = "lbNome"
        Me.lbNome.Size = New System.Drawing.Size(42, 13)
        Me.lbNome.TabIndex = 24
        Me.lbNome.Text = "lbNome"
        '
        'lbPEC
        '
        Me.lbPEC.AutoSize = True
        Me.lbPEC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbPEC.Location = New System.Drawing.Point(47, 183)
        Me.lbPEC.Name = "lbPEC"
        Me.lbPEC.Size = New System.Drawing.Size(30, 13)
        Me.lbPEC.TabIndex = 23
        Me.lbPEC.Text = "PEC:"
        '
        'lbCodiceDestinatario
        '
        Me.lbCodiceDestinatario.AutoSize = True
        Me.lbCodiceDestinatario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbCodiceDestinatario.Location = New System.Drawing.Point(13, 160)
        Me.lbCodiceDestinatario.Name = "lbCodiceDestinatario"
        Me.lbCodiceDestinatario.Size = New System.Drawing.Size(65, 13)
        Me.lbCodiceDestinatario.TabIndex = 21
        Me.lbCodiceDestinatario.Text = "Cod. dest.:"
        '
        'lbCFCessionario
        '
        Me.lbCFCessionario.AutoSize = True
        Me.lbCFCessionario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCFCessionario.Location = New System.Drawing.Point(87, 120)
        Me.lbCFCessionario.Name = "lbCFCessionario"
        Me.lbCFCessionario.Size = New System.Drawing.Size(83, 13)
        Me.lbCFCessionario.TabIndex = 12
        Me.lbCFCessionario.Text = "lbCFCessionario"
        '
        'lbComuneCessionario
        '
        Me.lbComuneCessionario.AutoSize = True
        Me.lbComuneCessionario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbComuneCessionario.Location = New System.Drawing.Point(87, 69)
        Me.lbComuneCessionario.Name = "lbComuneCessionario"
        Me.lbComuneCessionario.Size = New System.Drawing.Size(109, 13)
        Me.lbComuneCessionario.TabIndex = 11
        Me.lbComuneCessionario.Text = "lbComuneCessionario"
        '
        'lbIndirizzoCessionario
        '
        Me.lbIndirizzoCessionario.AutoSize = True
        Me.lbIndirizzoCessionario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIndirizzoCessionario.Location = New System.Drawing.Point(87, 51)
        Me.lbIndirizzoCessionario.Name = "lbIndirizzoCessionario"
        Me.lbIndirizzoCessionario.Size = New System.Drawing.Size(110, 13)
        Me.lbIndirizzoCessionario.TabIndex = 10
        Me.lbIndirizzoCessionario.Text = "lbIndirizzoCessionario"
        '
        'lbNominativoCessionario
        '
        Me.lbNominativoCessionario.AutoSize = True
        Me.lbNominativoCessionario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNominativoCessionario.Location = New System.Drawing.Point(87, 20)
        Me.lbNominativoCessionario.Name = "lbNominativoCessionario"
        Me.lbNominativoCessionario.Size = New System.Drawing.Size(123, 13)
        Me.lbNominativoCessionario.TabIndex = 9
        Me.lbNominativoCessionario.Text = "lbNominativoCessionario"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(41, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(39, 13)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "P.Iva:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(5, 120)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(75, 13)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Cod. Fiscale:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(24, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Comune:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(21, 51)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 13)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Indirizzo:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 13)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Nominativo:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox7.Controls.Add(Me.lbTotaleDati)
        Me.GroupBox7.Controls.Add(Me.lbData)
        Me.GroupBox7.Controls.Add(Me.lbNumero)
        Me.GroupBox7.Controls.Add(Me.lbTipoDocumento)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox7.Location = New System.Drawing.Point(3, 441)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(251, 96)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Dati fattura"
        '
        'lbTotaleDati
        '
        Me.lbTotaleDati.AutoSize = True
        Me.lbTotaleDati.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTotaleDati.Location = New System.Drawing.Point(87, 79)
        Me.lbTotaleDati.Name = "lbTotaleDati"
        Me.lbTotaleDati.Size = New System.Drawing.Size(45, 13)
        Me.lbTotaleDati.TabIndex = 12
        Me.lbTotaleDati.Text = "lbTotale"
        '
        'lbData
        '
        Me.lbData.AutoSize = True
        Me.lbData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbData.Location = New System.Drawing.Point(87, 59)
        Me.lbData.Name = "lbData"
        Me.lbData.Size = New System.Drawing.Size(38, 13)
        Me.lbData.TabIndex = 11
        Me.lbData.Text = "lbData"
        '
        'lbNumero
        '
        Me.lbNumero.AutoSize = True
        Me.lbNumero.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNumero.Location = New System.Drawing.Point(87, 39)
        Me.lbNumero.Name = "lbNumero"
        Me.lbNumero.Size = New System.Drawing.Size(52, 13)
        Me.lbNumero.TabIndex = 10
        Me.lbNumero.Text = "lbNumero"
        '
        'lbTipoDocumento
        '
        Me.lbTipoDocumento.AutoSize = True
        Me.lbTipoDocumento.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTipoDocumento.Location = New System.Drawing.Point(87, 19)
        Me.lbTipoDocumento.Name = "lbTipoDocumento"
        Me.lbTipoDocumento.Size = New System.Drawing.Size(89, 13)
        Me.lbTipoDocumento.TabIndex = 9
        Me.lbTipoDocumento.Text = "lbTipoDocumento"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(34, 79)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(46, 13)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "Totale:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(43, 59)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(37, 13)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Data:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(26, 39)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(54, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Numero:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(5, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Documento:"
        '
        'panelBottom
        '
        Me.panelBottom.Controls.Add(Me.btn1000)
        Me.panelBottom.Controls.Add(Me.btn1160)
        Me.panelBottom.Controls.Add(Me.bnSalvaEInvia)
        Me.panelBottom.Controls.Add(Me.Oggetto)
        Me.panelBottom.Controls.Add(Me.lblWarning)
        Me.panelBottom.Controls.Add(Me.bnAnnulla)
        Me.panelBottom.Controls.Add(Me.bnOk)
        Me.panelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelBottom.Location = New System.Drawing.Point(0, 608)
        Me.panelBottom.Name = "panelBottom"
        Me.panelBottom.Size = New System.Drawing.Size(1160, 100)
        Me.panelBottom.TabIndex = 9
        '
        'btn1000
        '
        Me.btn1000.Location = New System.Drawing.Point(586, 14)
        Me.btn1000.Name = "btn1000"
        Me.btn1000.Size = New System.Drawing.Size(75, 23)
        Me.btn1000.TabIndex = 24
        Me.btn1000.Text = "1000"
        Me.btn1000.UseVisualStyleBackColor = True
        Me.btn1000.Visible = False
        '
        'btn1160
        '
        Me.btn1160.Location = New System.Drawing.Point(505, 15)
        Me.btn1160.Name = "btn1160"
        Me.btn1160.Size = New System.Drawing.Size(75, 23)
        Me.btn1160.TabIndex = 23
        Me.btn1160.Text = "1160"
        Me.btn1160.UseVisualStyleBackColor = True
        Me.btn1160.Visible = False
        '
        'bnSalvaEInvia
        '
        Me.bnSalvaEInvia.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnSalvaEInvia.ForeColor = System.Drawing.Color.Navy
        Me.bnSalvaEInvia.Location = New System.Drawing.Point(820, 6)
        Me.bnSalvaEInvia.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnSalvaEInvia.Name = "bnSalvaEInvia"
        Me.bnSalvaEInvia.Size = New System.Drawing.Size(95, 32)
        Me.bnSalvaEInvia.TabIndex = 22
        Me.bnSalvaEInvia.Text = "&Salva e invia"
        Me.bnSalvaEInvia.UseVisualStyleBackColor = True
        Me.bnSalvaEInvia.Visible = False
        '
        'Oggetto
        '
        Me.Oggetto.Location = New System.Drawing.Point(354, 6)
        Me.Oggetto.Name = "Oggetto"
        Me.Oggetto.Size = New System.Drawing.Size(58, 27)
        Me.Oggetto.TabIndex = 21
        Me.Oggetto.Text = ""
        Me.Oggetto.Visible = False
        '
        'lblWarning
        '
        Me.lblWarning.AutoSize = True
        Me.lblWarning.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblWarning.Location = New System.Drawing.Point(25, 17)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(77, 16)
        Me.lblWarning.TabIndex = 8
        Me.lblWarning.Text = "Warning!!!"
        Me.lblWarning.Visible = False
        '
        'bnAnnulla
        '
        Me.bnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnAnnulla.ForeColor = System.Drawing.Color.Navy
        Me.bnAnnulla.Location = New System.Drawing.Point(1071, 6)
        Me.bnAnnulla.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnAnnulla.Name = "bnAnnulla"
        Me.bnAnnulla.Size = New System.Drawing.Size(83, 32)
        Me.bnAnnulla.TabIndex = 6
        Me.bnAnnulla.Text = "Annulla"
        Me.bnAnnulla.UseVisualStyleBackColor = True
        '
        'bnOk
        '
        Me.bnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bnOk.ForeColor = System.Drawing.Color.Navy
        Me.bnOk.Location = New System.Drawing.Point(982, 6)
        Me.bnOk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnOk.Name = "bnOk"
        Me.bnOk.Size = New System.Drawing.Size(83, 32)
        Me.bnOk.TabIndex = 7
        Me.bnOk.Text = "&OK"
        Me.bnOk.UseVisualStyleBackColor = True
        '
        'panelCenter
        '
        Me.panelCenter.Controls.Add(Me.TB)
        Me.panelCenter.Controls.Add(Me.panelCenterLeft)
        Me.panelCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelCenter.Location = New System.Drawing.Point(0, 71)
        Me.panelCenter.Name = "panelCenter"
        Me.panelCenter.Size = New System.Drawing.Size(1160, 537)
        Me.panelCenter.TabIndex = 10
        '
        'panelCenterLeft
        '
        Me.panelCenterLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.panelCenterLeft.Controls.Add(Me.Label5)
        Me.panelCenterLeft.Controls.Add(Me.GroupBox7)
        Me.panelCenterLeft.Controls.Add(Me.GroupBox6)
        Me.panelCenterLeft.Controls.Add(Me.GroupBox5)
        Me.panelCenterLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelCenterLeft.Location = New System.Drawing.Point(0, 0)
        Me.panelCenterLeft.Name = "panelCenterLeft"
        Me.panelCenterLeft.Size = New System.Drawing.Size(260, 537)
        Me.panelCenterLeft.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(9, 548)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(248, 65)
        Me.Label5.TabIndex = 9
        '
        'frmFatturaElettronica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1160, 708)
        Me.Controls.Add(Me.panelCenter)
        Me.Controls.Add(Me.panelHead)
        Me.Controls.Add(Me.panelBottom)
        Me.Controls.Add(Me.txEmail)
        Me.Controls.Add(Me.txPartIvaTrasmittente)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmFatturaElettronica"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Crea XML per la fattura elettronica"
        Me.frAltriDatiGestionali.ResumeLayout(False)
        CType(Me.dtDataFinePeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataInizioPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frDatiDDT.ResumeLayout(False)
        Me.panelHead.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TB.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.frVarie.ResumeLayout(False)
        Me.frVarie.PerformLayout()
        Me.frTrasmittente.ResumeLayout(False)
        Me.frTrasmittente.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.frDati.ResumeLayout(False)
        Me.frRappresentanteFiscaleCessionario.ResumeLayout(False)
        Me.frRappresentanteFiscaleCessionario.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.frVoci.ResumeLayout(False)
        Me.frVoci.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.panelBottom.ResumeLayout(False)
        Me.panelBottom.PerformLayout()
        Me.panelCenter.ResumeLayout(False)
        Me.panelCenterLeft.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
