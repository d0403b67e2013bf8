namespace GartaLix {
    partial class SRQuadroEL {
		/// <summary>
		/// Required designer variable.
		/// </summary>
		private System.ComponentModel.IContainer components = null;

		/// <summary> 
		/// Clean up any resources being used.
		/// </summary>
		/// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
		protected override void Dispose(bool disposing) {
			if (disposing && (components != null)) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region Component Designer generated code

		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent() {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtValorePrecSucc = new DevExpress.XtraReports.UI.XRLabel();
            this.txtBeneAziendale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodDiritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSuperficieMq = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSuperficieCa = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSuperficieAre = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSuperficieHa = new DevExpress.XtraReports.UI.XRLabel();
            this.txtNatura = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPartitaTavolare = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTipologiaTerreno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtContinuazDevoluz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCorpoTavolare = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPossessoDenominat = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPart02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Rigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Agevolaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Diritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Riduzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Rigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Agevolaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Diritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Riduzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Rigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Agevolaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Diritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Riduzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtValore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPossessoNumerat = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRedditoDominicale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPart01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtVia = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneCatastaleCod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneCatastale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneCod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComune = new DevExpress.XtraReports.UI.XRLabel();
            this.txtProvincia = new DevExpress.XtraReports.UI.XRLabel();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtValorePrecSucc,
            this.txtBeneAziendale,
            this.txtCodDiritto,
            this.txtSuperficieMq,
            this.txtSuperficieCa,
            this.txtSuperficieAre,
            this.txtSuperficieHa,
            this.txtNatura,
            this.txtPartitaTavolare,
            this.txtTipologiaTerreno,
            this.txtContinuazDevoluz,
            this.txtCorpoTavolare,
            this.txtPossessoDenominat,
            this.txtPart02,
            this.txtDevoluz2QuotaD,
            this.txtDevoluz2Rigo,
            this.txtDevoluz2Agevolaz,
            this.txtDevoluz2Valore,
            this.txtDevoluz2Diritto,
            this.txtDevoluz2QuotaN,
            this.txtDevoluz2Mod,
            this.txtDevoluz2Riduzioni,
            this.txtDevoluz1QuotaD,
            this.txtDevoluz1Rigo,
            this.txtDevoluz1Agevolaz,
            this.txtDevoluz1Valore,
            this.txtDevoluz1Diritto,
            this.txtDevoluz1QuotaN,
            this.txtDevoluz1Mod,
            this.txtDevoluz1Riduzioni,
            this.txtDevoluz3QuotaD,
            this.txtDevoluz3Rigo,
            this.txtDevoluz3Agevolaz,
            this.txtDevoluz3Valore,
            this.txtDevoluz3Diritto,
            this.txtDevoluz3QuotaN,
            this.txtDevoluz3Mod,
            this.txtDevoluz3Riduzioni,
            this.txtValore,
            this.txtPossessoNumerat,
            this.txtRedditoDominicale,
            this.txtSubalterno,
            this.txtPart01,
            this.txtFoglio,
            this.txtVia,
            this.txtComuneCatastaleCod,
            this.txtComuneCatastale,
            this.txtComuneCod,
            this.txtComune,
            this.txtProvincia});
            this.Detail.Height = 329;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.StylePriority.UseTextAlignment = false;
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            // 
            // txtValorePrecSucc
            // 
            this.txtValorePrecSucc.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtValorePrecSucc.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValorePrecSucc.Location = new System.Drawing.Point(267, 156);
            this.txtValorePrecSucc.Name = "txtValorePrecSucc";
            this.txtValorePrecSucc.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValorePrecSucc.Size = new System.Drawing.Size(111, 25);
            this.txtValorePrecSucc.StyleName = "xrControlStyle1";
            this.txtValorePrecSucc.StylePriority.UseFont = false;
            this.txtValorePrecSucc.StylePriority.UseForeColor = false;
            this.txtValorePrecSucc.StylePriority.UseTextAlignment = false;
            this.txtValorePrecSucc.Text = "_";
            this.txtValorePrecSucc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtValorePrecSucc.WordWrap = false;
            // 
            // txtBeneAziendale
            // 
            this.txtBeneAziendale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtBeneAziendale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtBeneAziendale.Location = new System.Drawing.Point(675, 109);
            this.txtBeneAziendale.Name = "txtBeneAziendale";
            this.txtBeneAziendale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtBeneAziendale.Size = new System.Drawing.Size(25, 25);
            this.txtBeneAziendale.StyleName = "xrControlStyle1";
            this.txtBeneAziendale.StylePriority.UseFont = false;
            this.txtBeneAziendale.StylePriority.UseForeColor = false;
            this.txtBeneAziendale.StylePriority.UseTextAlignment = false;
            this.txtBeneAziendale.Text = "_";
            this.txtBeneAziendale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtBeneAziendale.WordWrap = false;
            // 
            // txtCodDiritto
            // 
            this.txtCodDiritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtCodDiritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodDiritto.Location = new System.Drawing.Point(596, 109);
            this.txtCodDiritto.Name = "txtCodDiritto";
            this.txtCodDiritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodDiritto.Size = new System.Drawing.Size(42, 25);
            this.txtCodDiritto.StyleName = "xrControlStyle1";
            this.txtCodDiritto.StylePriority.UseFont = false;
            this.txtCodDiritto.StylePriority.UseForeColor = false;
            this.txtCodDiritto.StylePriority.UseTextAlignment = false;
            this.txtCodDiritto.Text = "_";
            this.txtCodDiritto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtCodDiritto.WordWrap = false;
            // 
            // txtSuperficieMq
            // 
            this.txtSuperficieMq.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSuperficieMq.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSuperficieMq.Location = new System.Drawing.Point(658, 70);
            this.txtSuperficieMq.Name = "txtSuperficieMq";
            this.txtSuperficieMq.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSuperficieMq.Size = new System.Drawing.Size(42, 25);
            this.txtSuperficieMq.StyleName = "xrControlStyle1";
            this.txtSuperficieMq.StylePriority.UseFont = false;
            this.txtSuperficieMq.StylePriority.UseForeColor = false;
            this.txtSuperficieMq.StylePriority.UseTextAlignment = false;
            this.txtSuperficieMq.Text = "_";
            this.txtSuperficieMq.WordWrap = false;
            // 
            // txtSuperficieCa
            // 
            this.txtSuperficieCa.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSuperficieCa.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSuperficieCa.Location = new System.Drawing.Point(596, 70);
            this.txtSuperficieCa.Name = "txtSuperficieCa";
            this.txtSuperficieCa.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSuperficieCa.Size = new System.Drawing.Size(42, 25);
            this.txtSuperficieCa.StyleName = "xrControlStyle1";
            this.txtSuperficieCa.StylePriority.UseFont = false;
            this.txtSuperficieCa.StylePriority.UseForeColor = false;
            this.txtSuperficieCa.StylePriority.UseTextAlignment = false;
            this.txtSuperficieCa.Text = "_";
            this.txtSuperficieCa.WordWrap = false;
            // 
            // txtSuperficieAre
            // 
            this.txtSuperficieAre.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSuperficieAre.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSuperficieAre.Location = new System.Drawing.Point(533, 70);
            this.txtSuperficieAre.Name = "txtSuperficieAre";
            this.txtSuperficieAre.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSuperficieAre.Size = new System.Drawing.Size(42, 25);
            this.txtSuperficieAre.StyleName = "xrControlStyle1";
            this.txtSuperficieAre.StylePriority.UseFont = false;
            this.txtSuperficieAre.StylePriority.UseForeColor = false;
            this.txtSuperficieAre.StylePriority.UseTextAlignment = false;
            this.txtSuperficieAre.Text = "_";
            this.txtSuperficieAre.WordWrap = false;
            // 
            // txtSuperficieHa
            // 
            this.txtSuperficieHa.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSuperficieHa.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSuperficieHa.Location = new System.Drawing.Point(470, 70);
            this.txtSuperficieHa.Name = "txtSuperficieHa";
            this.txtSuperficieHa.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSuperficieHa.Size = new System.Drawing.Size(42, 25);
            this.txtSuperficieHa.StyleName = "xrControlStyle1";
            this.txtSuperficieHa.StylePriority.UseFont = false;
            this.txtSuperficieHa.StylePriority.UseForeColor = false;
            this.txtSuperficieHa.StylePriority.UseTextAlignment = false;
            this.txtSuperficieHa.Text = "_";
            this.txtSuperficieHa.WordWrap = false;
            // 
            // txtNatura
            // 
            this.txtNatura.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtNatura.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtNatura.Location = new System.Drawing.Point(403, 70);
            this.txtNatura.Name = "txtNatura";
            this.txtNatura.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtNatura.Size = new System.Drawing.Size(42, 25);
            this.txtNatura.StyleName = "xrControlStyle1";
            this.txtNatura.StylePriority.UseFont = false;
            this.txtNatura.StylePriority.UseForeColor = false;
            this.txtNatura.StylePriority.UseTextAlignment = false;
            this.txtNatura.Text = "_";
            this.txtNatura.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtNatura.WordWrap = false;
            // 
            // txtPartitaTavolare
            // 
            this.txtPartitaTavolare.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPartitaTavolare.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPartitaTavolare.Location = new System.Drawing.Point(425, 156);
            this.txtPartitaTavolare.Name = "txtPartitaTavolare";
            this.txtPartitaTavolare.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPartitaTavolare.Size = new System.Drawing.Size(83, 25);
            this.txtPartitaTavolare.StyleName = "xrControlStyle1";
            this.txtPartitaTavolare.StylePriority.UseFont = false;
            this.txtPartitaTavolare.StylePriority.UseForeColor = false;
            this.txtPartitaTavolare.StylePriority.UseTextAlignment = false;
            this.txtPartitaTavolare.Text = "_";
            this.txtPartitaTavolare.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPartitaTavolare.WordWrap = false;
            // 
            // txtTipologiaTerreno
            // 
            this.txtTipologiaTerreno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtTipologiaTerreno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTipologiaTerreno.Location = new System.Drawing.Point(75, 156);
            this.txtTipologiaTerreno.Name = "txtTipologiaTerreno";
            this.txtTipologiaTerreno.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTipologiaTerreno.Size = new System.Drawing.Size(25, 25);
            this.txtTipologiaTerreno.StyleName = "xrControlStyle1";
            this.txtTipologiaTerreno.StylePriority.UseFont = false;
            this.txtTipologiaTerreno.StylePriority.UseForeColor = false;
            this.txtTipologiaTerreno.StylePriority.UseTextAlignment = false;
            this.txtTipologiaTerreno.Text = "_";
            this.txtTipologiaTerreno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTipologiaTerreno.WordWrap = false;
            // 
            // txtContinuazDevoluz
            // 
            this.txtContinuazDevoluz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtContinuazDevoluz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtContinuazDevoluz.Location = new System.Drawing.Point(667, 284);
            this.txtContinuazDevoluz.Name = "txtContinuazDevoluz";
            this.txtContinuazDevoluz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtContinuazDevoluz.Size = new System.Drawing.Size(25, 25);
            this.txtContinuazDevoluz.StyleName = "xrControlStyle1";
            this.txtContinuazDevoluz.StylePriority.UseFont = false;
            this.txtContinuazDevoluz.StylePriority.UseForeColor = false;
            this.txtContinuazDevoluz.StylePriority.UseTextAlignment = false;
            this.txtContinuazDevoluz.Text = "_";
            this.txtContinuazDevoluz.WordWrap = false;
            // 
            // txtCorpoTavolare
            // 
            this.txtCorpoTavolare.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtCorpoTavolare.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCorpoTavolare.Location = new System.Drawing.Point(533, 156);
            this.txtCorpoTavolare.Name = "txtCorpoTavolare";
            this.txtCorpoTavolare.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCorpoTavolare.Size = new System.Drawing.Size(42, 25);
            this.txtCorpoTavolare.StyleName = "xrControlStyle1";
            this.txtCorpoTavolare.StylePriority.UseFont = false;
            this.txtCorpoTavolare.StylePriority.UseForeColor = false;
            this.txtCorpoTavolare.StylePriority.UseTextAlignment = false;
            this.txtCorpoTavolare.Text = "_";
            this.txtCorpoTavolare.WordWrap = false;
            // 
            // txtPossessoDenominat
            // 
            this.txtPossessoDenominat.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPossessoDenominat.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPossessoDenominat.Location = new System.Drawing.Point(425, 109);
            this.txtPossessoDenominat.Name = "txtPossessoDenominat";
            this.txtPossessoDenominat.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoDenominat.Size = new System.Drawing.Size(150, 25);
            this.txtPossessoDenominat.StyleName = "xrControlStyle1";
            this.txtPossessoDenominat.StylePriority.UseFont = false;
            this.txtPossessoDenominat.StylePriority.UseForeColor = false;
            this.txtPossessoDenominat.StylePriority.UseTextAlignment = false;
            this.txtPossessoDenominat.Text = "_";
            this.txtPossessoDenominat.WordWrap = false;
            // 
            // txtPart02
            // 
            this.txtPart02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPart02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPart02.Location = new System.Drawing.Point(239, 70);
            this.txtPart02.Name = "txtPart02";
            this.txtPart02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPart02.Size = new System.Drawing.Size(75, 25);
            this.txtPart02.StyleName = "xrControlStyle1";
            this.txtPart02.StylePriority.UseFont = false;
            this.txtPart02.StylePriority.UseForeColor = false;
            this.txtPart02.StylePriority.UseTextAlignment = false;
            this.txtPart02.Text = "_";
            this.txtPart02.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPart02.WordWrap = false;
            // 
            // txtDevoluz2QuotaD
            // 
            this.txtDevoluz2QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz2QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2QuotaD.Location = new System.Drawing.Point(250, 252);
            this.txtDevoluz2QuotaD.Name = "txtDevoluz2QuotaD";
            this.txtDevoluz2QuotaD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2QuotaD.Size = new System.Drawing.Size(67, 25);
            this.txtDevoluz2QuotaD.StyleName = "xrControlStyle1";
            this.txtDevoluz2QuotaD.StylePriority.UseFont = false;
            this.txtDevoluz2QuotaD.StylePriority.UseForeColor = false;
            this.txtDevoluz2QuotaD.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2QuotaD.Text = "_";
            this.txtDevoluz2QuotaD.WordWrap = false;
            // 
            // txtDevoluz2Rigo
            // 
            this.txtDevoluz2Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz2Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Rigo.Location = new System.Drawing.Point(75, 252);
            this.txtDevoluz2Rigo.Name = "txtDevoluz2Rigo";
            this.txtDevoluz2Rigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Rigo.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz2Rigo.StyleName = "xrControlStyle1";
            this.txtDevoluz2Rigo.StylePriority.UseFont = false;
            this.txtDevoluz2Rigo.StylePriority.UseForeColor = false;
            this.txtDevoluz2Rigo.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Rigo.Text = "_";
            this.txtDevoluz2Rigo.WordWrap = false;
            // 
            // txtDevoluz2Agevolaz
            // 
            this.txtDevoluz2Agevolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz2Agevolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Agevolaz.Location = new System.Drawing.Point(547, 252);
            this.txtDevoluz2Agevolaz.Name = "txtDevoluz2Agevolaz";
            this.txtDevoluz2Agevolaz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Agevolaz.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz2Agevolaz.StyleName = "xrControlStyle1";
            this.txtDevoluz2Agevolaz.StylePriority.UseFont = false;
            this.txtDevoluz2Agevolaz.StylePriority.UseForeColor = false;
            this.txtDevoluz2Agevolaz.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Agevolaz.Text = "_";
            this.txtDevoluz2Agevolaz.WordWrap = false;
            // 
            // txtDevoluz2Valore
            // 
            this.txtDevoluz2Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz2Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Valore.Location = new System.Drawing.Point(398, 252);
            this.txtDevoluz2Valore.Name = "txtDevoluz2Valore";
            this.txtDevoluz2Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Valore.Size = new System.Drawing.Size(127, 25);
            this.txtDevoluz2Valore.StyleName = "xrControlStyle1";
            this.txtDevoluz2Valore.StylePriority.UseFont = false;
            this.txtDevoluz2Valore.StylePriority.UseForeColor = false;
            this.txtDevoluz2Valore.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Valore.Text = "_";
            this.txtDevoluz2Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluz2Valore.WordWrap = false;
            // 
            // txtDevoluz2Diritto
            // 
            this.txtDevoluz2Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz2Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Diritto.Location = new System.Drawing.Point(342, 252);
            this.txtDevoluz2Diritto.Name = "txtDevoluz2Diritto";
            this.txtDevoluz2Diritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Diritto.Size = new System.Drawing.Size(42, 25);
            this.txtDevoluz2Diritto.StyleName = "xrControlStyle1";
            this.txtDevoluz2Diritto.StylePriority.UseFont = false;
            this.txtDevoluz2Diritto.StylePriority.UseForeColor = false;
            this.txtDevoluz2Diritto.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Diritto.Text = "_";
            this.txtDevoluz2Diritto.WordWrap = false;
            // 
            // txtDevoluz2QuotaN
            // 
            this.txtDevoluz2QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz2QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2QuotaN.Location = new System.Drawing.Point(175, 252);
            this.txtDevoluz2QuotaN.Name = "txtDevoluz2QuotaN";
            this.txtDevoluz2QuotaN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2QuotaN.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluz2QuotaN.StyleName = "xrControlStyle1";
            this.txtDevoluz2QuotaN.StylePriority.UseFont = false;
            this.txtDevoluz2QuotaN.StylePriority.UseForeColor = false;
            this.txtDevoluz2QuotaN.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2QuotaN.Text = "_";
            this.txtDevoluz2QuotaN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluz2QuotaN.WordWrap = false;
            // 
            // txtDevoluz2Mod
            // 
            this.txtDevoluz2Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz2Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Mod.Location = new System.Drawing.Point(120, 252);
            this.txtDevoluz2Mod.Name = "txtDevoluz2Mod";
            this.txtDevoluz2Mod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Mod.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz2Mod.StyleName = "xrControlStyle1";
            this.txtDevoluz2Mod.StylePriority.UseFont = false;
            this.txtDevoluz2Mod.StylePriority.UseForeColor = false;
            this.txtDevoluz2Mod.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Mod.Text = "_";
            this.txtDevoluz2Mod.WordWrap = false;
            // 
            // txtDevoluz2Riduzioni
            // 
            this.txtDevoluz2Riduzioni.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz2Riduzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Riduzioni.Location = new System.Drawing.Point(613, 252);
            this.txtDevoluz2Riduzioni.Name = "txtDevoluz2Riduzioni";
            this.txtDevoluz2Riduzioni.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Riduzioni.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz2Riduzioni.StyleName = "xrControlStyle1";
            this.txtDevoluz2Riduzioni.StylePriority.UseFont = false;
            this.txtDevoluz2Riduzioni.StylePriority.UseForeColor = false;
            this.txtDevoluz2Riduzioni.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Riduzioni.Text = "_";
            this.txtDevoluz2Riduzioni.WordWrap = false;
            // 
            // txtDevoluz1QuotaD
            // 
            this.txtDevoluz1QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz1QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1QuotaD.Location = new System.Drawing.Point(250, 219);
            this.txtDevoluz1QuotaD.Name = "txtDevoluz1QuotaD";
            this.txtDevoluz1QuotaD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1QuotaD.Size = new System.Drawing.Size(67, 25);
            this.txtDevoluz1QuotaD.StyleName = "xrControlStyle1";
            this.txtDevoluz1QuotaD.StylePriority.UseFont = false;
            this.txtDevoluz1QuotaD.StylePriority.UseForeColor = false;
            this.txtDevoluz1QuotaD.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1QuotaD.Text = "_";
            this.txtDevoluz1QuotaD.WordWrap = false;
            // 
            // txtDevoluz1Rigo
            // 
            this.txtDevoluz1Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz1Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Rigo.Location = new System.Drawing.Point(75, 219);
            this.txtDevoluz1Rigo.Name = "txtDevoluz1Rigo";
            this.txtDevoluz1Rigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Rigo.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz1Rigo.StyleName = "xrControlStyle1";
            this.txtDevoluz1Rigo.StylePriority.UseFont = false;
            this.txtDevoluz1Rigo.StylePriority.UseForeColor = false;
            this.txtDevoluz1Rigo.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Rigo.Text = "_";
            this.txtDevoluz1Rigo.WordWrap = false;
            // 
            // txtDevoluz1Agevolaz
            // 
            this.txtDevoluz1Agevolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz1Agevolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Agevolaz.Location = new System.Drawing.Point(547, 219);
            this.txtDevoluz1Agevolaz.Name = "txtDevoluz1Agevolaz";
            this.txtDevoluz1Agevolaz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Agevolaz.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz1Agevolaz.StyleName = "xrControlStyle1";
            this.txtDevoluz1Agevolaz.StylePriority.UseFont = false;
            this.txtDevoluz1Agevolaz.StylePriority.UseForeColor = false;
            this.txtDevoluz1Agevolaz.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Agevolaz.Text = "_";
            this.txtDevoluz1Agevolaz.WordWrap = false;
            // 
            // txtDevoluz1Valore
            // 
            this.txtDevoluz1Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz1Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Valore.Location = new System.Drawing.Point(398, 219);
            this.txtDevoluz1Valore.Name = "txtDevoluz1Valore";
            this.txtDevoluz1Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Valore.Size = new System.Drawing.Size(127, 25);
            this.txtDevoluz1Valore.StyleName = "xrControlStyle1";
            this.txtDevoluz1Valore.StylePriority.UseFont = false;
            this.txtDevoluz1Valore.StylePriority.UseForeColor = false;
            this.txtDevoluz1Valore.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Valore.Text = "_";
            this.txtDevoluz1Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluz1Valore.WordWrap = false;
            // 
            // txtDevoluz1Diritto
            // 
            this.txtDevoluz1Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz1Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Diritto.Location = new System.Drawing.Point(342, 219);
            this.txtDevoluz1Diritto.Name = "txtDevoluz1Diritto";
            this.txtDevoluz1Diritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Diritto.Size = new System.Drawing.Size(42, 25);
            this.txtDevoluz1Diritto.StyleName = "xrControlStyle1";
            this.txtDevoluz1Diritto.StylePriority.UseFont = false;
            this.txtDevoluz1Diritto.StylePriority.UseForeColor = false;
            this.txtDevoluz1Diritto.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Diritto.Text = "_";
            this.txtDevoluz1Diritto.WordWrap = false;
            // 
            // txtDevoluz1QuotaN
            // 
            this.txtDevoluz1QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz1QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1QuotaN.Location = new System.Drawing.Point(175, 219);
            this.txtDevoluz1QuotaN.Name = "txtDevoluz1QuotaN";
            this.txtDevoluz1QuotaN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1QuotaN.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluz1QuotaN.StyleName = "xrControlStyle1";
            this.txtDevoluz1QuotaN.StylePriority.UseFont = false;
            this.txtDevoluz1QuotaN.StylePriority.UseForeColor = false;
            this.txtDevoluz1QuotaN.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1QuotaN.Text = "_";
            this.txtDevoluz1QuotaN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluz1QuotaN.WordWrap = false;
            // 
            // txtDevoluz1Mod
            // 
            this.txtDevoluz1Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz1Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Mod.Location = new System.Drawing.Point(120, 219);
            this.txtDevoluz1Mod.Name = "txtDevoluz1Mod";
            this.txtDevoluz1Mod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Mod.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz1Mod.StyleName = "xrControlStyle1";
            this.txtDevoluz1Mod.StylePriority.UseFont = false;
            this.txtDevoluz1Mod.StylePriority.UseForeColor = false;
            this.txtDevoluz1Mod.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Mod.Text = "_";
            this.txtDevoluz1Mod.WordWrap = false;
            // 
            // txtDevoluz1Riduzioni
            // 
            this.txtDevoluz1Riduzioni.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz1Riduzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Riduzioni.Location = new System.Drawing.Point(613, 219);
            this.txtDevoluz1Riduzioni.Name = "txtDevoluz1Riduzioni";
            this.txtDevoluz1Riduzioni.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Riduzioni.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz1Riduzioni.StyleName = "xrControlStyle1";
            this.txtDevoluz1Riduzioni.StylePriority.UseFont = false;
            this.txtDevoluz1Riduzioni.StylePriority.UseForeColor = false;
            this.txtDevoluz1Riduzioni.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Riduzioni.Text = "_";
            this.txtDevoluz1Riduzioni.WordWrap = false;
            // 
            // txtDevoluz3QuotaD
            // 
            this.txtDevoluz3QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz3QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3QuotaD.Location = new System.Drawing.Point(250, 284);
            this.txtDevoluz3QuotaD.Name = "txtDevoluz3QuotaD";
            this.txtDevoluz3QuotaD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3QuotaD.Size = new System.Drawing.Size(67, 25);
            this.txtDevoluz3QuotaD.StyleName = "xrControlStyle1";
            this.txtDevoluz3QuotaD.StylePriority.UseFont = false;
            this.txtDevoluz3QuotaD.StylePriority.UseForeColor = false;
            this.txtDevoluz3QuotaD.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3QuotaD.Text = "_";
            this.txtDevoluz3QuotaD.WordWrap = false;
            // 
            // txtDevoluz3Rigo
            // 
            this.txtDevoluz3Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz3Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Rigo.Location = new System.Drawing.Point(75, 284);
            this.txtDevoluz3Rigo.Name = "txtDevoluz3Rigo";
            this.txtDevoluz3Rigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Rigo.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz3Rigo.StyleName = "xrControlStyle1";
            this.txtDevoluz3Rigo.StylePriority.UseFont = false;
            this.txtDevoluz3Rigo.StylePriority.UseForeColor = false;
            this.txtDevoluz3Rigo.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Rigo.Text = "_";
            this.txtDevoluz3Rigo.WordWrap = false;
            // 
            // txtDevoluz3Agevolaz
            // 
            this.txtDevoluz3Agevolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz3Agevolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Agevolaz.Location = new System.Drawing.Point(547, 284);
            this.txtDevoluz3Agevolaz.Name = "txtDevoluz3Agevolaz";
            this.txtDevoluz3Agevolaz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Agevolaz.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz3Agevolaz.StyleName = "xrControlStyle1";
            this.txtDevoluz3Agevolaz.StylePriority.UseFont = false;
            this.txtDevoluz3Agevolaz.StylePriority.UseForeColor = false;
            this.txtDevoluz3Agevolaz.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Agevolaz.Text = "_";
            this.txtDevoluz3Agevolaz.WordWrap = false;
            // 
            // txtDevoluz3Valore
            // 
            this.txtDevoluz3Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz3Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Valore.Location = new System.Drawing.Point(398, 284);
            this.txtDevoluz3Valore.Name = "txtDevoluz3Valore";
            this.txtDevoluz3Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Valore.Size = new System.Drawing.Size(127, 25);
            this.txtDevoluz3Valore.StyleName = "xrControlStyle1";
            this.txtDevoluz3Valore.StylePriority.UseFont = false;
            this.txtDevoluz3Valore.StylePriority.UseForeColor = false;
            this.txtDevoluz3Valore.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Valore.Text = "_";
            this.txtDevoluz3Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluz3Valore.WordWrap = false;
            // 
            // txtDevoluz3Diritto
            // 
            this.txtDevoluz3Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz3Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Diritto.Location = new System.Drawing.Point(342, 284);
            this.txtDevoluz3Diritto.Name = "txtDevoluz3Diritto";
            this.txtDevoluz3Diritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Diritto.Size = new System.Drawing.Size(42, 25);
            this.txtDevoluz3Diritto.StyleName = "xrControlStyle1";
            this.txtDevoluz3Diritto.StylePriority.UseFont = false;
            this.txtDevoluz3Diritto.StylePriority.UseForeColor = false;
            this.txtDevoluz3Diritto.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Diritto.Text = "_";
            this.txtDevoluz3Diritto.WordWrap = false;
            // 
            // txtDevoluz3QuotaN
            // 
            this.txtDevoluz3QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz3QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3QuotaN.Location = new System.Drawing.Point(175, 284);
            this.txtDevoluz3QuotaN.Name = "txtDevoluz3QuotaN";
            this.txtDevoluz3QuotaN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3QuotaN.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluz3QuotaN.StyleName = "xrControlStyle1";
            this.txtDevoluz3QuotaN.StylePriority.UseFont = false;
            this.txtDevoluz3QuotaN.StylePriority.UseForeColor = false;
            this.txtDevoluz3QuotaN.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3QuotaN.Text = "_";
            this.txtDevoluz3QuotaN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluz3QuotaN.WordWrap = false;
            // 
            // txtDevoluz3Mod
            // 
            this.txtDevoluz3Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz3Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Mod.Location = new System.Drawing.Point(120, 284);
            this.txtDevoluz3Mod.Name = "txtDevoluz3Mod";
            this.txtDevoluz3Mod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Mod.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz3Mod.StyleName = "xrControlStyle1";
            this.txtDevoluz3Mod.StylePriority.UseFont = false;
            this.txtDevoluz3Mod.StylePriority.UseForeColor = false;
            this.txtDevoluz3Mod.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Mod.Text = "_";
            this.txtDevoluz3Mod.WordWrap = false;
            // 
            // txtDevoluz3Riduzioni
            // 
            this.txtDevoluz3Riduzioni.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluz3Riduzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Riduzioni.Location = new System.Drawing.Point(613, 284);
            this.txtDevoluz3Riduzioni.Name = "txtDevoluz3Riduzioni";
            this.txtDevoluz3Riduzioni.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Riduzioni.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz3Riduzioni.StyleName = "xrControlStyle1";
            this.txtDevoluz3Riduzioni.StylePriority.UseFont = false;
            this.txtDevoluz3Riduzioni.StylePriority.UseForeColor = false;
            this.txtDevoluz3Riduzioni.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Riduzioni.Text = "_";
            this.txtDevoluz3Riduzioni.WordWrap = false;
            // 
            // txtValore
            // 
            this.txtValore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtValore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValore.Location = new System.Drawing.Point(120, 156);
            this.txtValore.Name = "txtValore";
            this.txtValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValore.Size = new System.Drawing.Size(100, 25);
            this.txtValore.StyleName = "xrControlStyle1";
            this.txtValore.StylePriority.UseFont = false;
            this.txtValore.StylePriority.UseForeColor = false;
            this.txtValore.StylePriority.UseTextAlignment = false;
            this.txtValore.Text = "_";
            this.txtValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtValore.WordWrap = false;
            // 
            // txtPossessoNumerat
            // 
            this.txtPossessoNumerat.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPossessoNumerat.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPossessoNumerat.Location = new System.Drawing.Point(258, 109);
            this.txtPossessoNumerat.Name = "txtPossessoNumerat";
            this.txtPossessoNumerat.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoNumerat.Size = new System.Drawing.Size(150, 25);
            this.txtPossessoNumerat.StyleName = "xrControlStyle1";
            this.txtPossessoNumerat.StylePriority.UseFont = false;
            this.txtPossessoNumerat.StylePriority.UseForeColor = false;
            this.txtPossessoNumerat.StylePriority.UseTextAlignment = false;
            this.txtPossessoNumerat.Text = "_";
            this.txtPossessoNumerat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtPossessoNumerat.WordWrap = false;
            // 
            // txtRedditoDominicale
            // 
            this.txtRedditoDominicale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRedditoDominicale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRedditoDominicale.Location = new System.Drawing.Point(58, 109);
            this.txtRedditoDominicale.Name = "txtRedditoDominicale";
            this.txtRedditoDominicale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRedditoDominicale.Size = new System.Drawing.Size(175, 25);
            this.txtRedditoDominicale.StyleName = "xrControlStyle1";
            this.txtRedditoDominicale.StylePriority.UseFont = false;
            this.txtRedditoDominicale.StylePriority.UseForeColor = false;
            this.txtRedditoDominicale.StylePriority.UseTextAlignment = false;
            this.txtRedditoDominicale.Text = "_";
            this.txtRedditoDominicale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtRedditoDominicale.WordWrap = false;
            // 
            // txtSubalterno
            // 
            this.txtSubalterno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSubalterno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno.Location = new System.Drawing.Point(333, 70);
            this.txtSubalterno.Name = "txtSubalterno";
            this.txtSubalterno.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSubalterno.Size = new System.Drawing.Size(50, 25);
            this.txtSubalterno.StyleName = "xrControlStyle1";
            this.txtSubalterno.StylePriority.UseFont = false;
            this.txtSubalterno.StylePriority.UseForeColor = false;
            this.txtSubalterno.StylePriority.UseTextAlignment = false;
            this.txtSubalterno.Text = "_";
            this.txtSubalterno.WordWrap = false;
            // 
            // txtPart01
            // 
            this.txtPart01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPart01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPart01.Location = new System.Drawing.Point(150, 70);
            this.txtPart01.Name = "txtPart01";
            this.txtPart01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPart01.Size = new System.Drawing.Size(75, 25);
            this.txtPart01.StyleName = "xrControlStyle1";
            this.txtPart01.StylePriority.UseFont = false;
            this.txtPart01.StylePriority.UseForeColor = false;
            this.txtPart01.StylePriority.UseTextAlignment = false;
            this.txtPart01.Text = "_";
            this.txtPart01.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtPart01.WordWrap = false;
            // 
            // txtFoglio
            // 
            this.txtFoglio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtFoglio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio.Location = new System.Drawing.Point(58, 70);
            this.txtFoglio.Name = "txtFoglio";
            this.txtFoglio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFoglio.Size = new System.Drawing.Size(83, 25);
            this.txtFoglio.StyleName = "xrControlStyle1";
            this.txtFoglio.StylePriority.UseFont = false;
            this.txtFoglio.StylePriority.UseForeColor = false;
            this.txtFoglio.StylePriority.UseTextAlignment = false;
            this.txtFoglio.Text = "_";
            this.txtFoglio.WordWrap = false;
            // 
            // txtVia
            // 
            this.txtVia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtVia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtVia.Location = new System.Drawing.Point(453, 31);
            this.txtVia.Name = "txtVia";
            this.txtVia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtVia.Size = new System.Drawing.Size(247, 25);
            this.txtVia.StyleName = "xrControlStyle1";
            this.txtVia.StylePriority.UseFont = false;
            this.txtVia.StylePriority.UseForeColor = false;
            this.txtVia.StylePriority.UseTextAlignment = false;
            this.txtVia.Text = "_";
            this.txtVia.WordWrap = false;
            // 
            // txtComuneCatastaleCod
            // 
            this.txtComuneCatastaleCod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtComuneCatastaleCod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneCatastaleCod.Location = new System.Drawing.Point(367, 31);
            this.txtComuneCatastaleCod.Name = "txtComuneCatastaleCod";
            this.txtComuneCatastaleCod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComuneCatastaleCod.Size = new System.Drawing.Size(75, 25);
            this.txtComuneCatastaleCod.StyleName = "xrControlStyle1";
            this.txtComuneCatastaleCod.StylePriority.UseFont = false;
            this.txtComuneCatastaleCod.StylePriority.UseForeColor = false;
            this.txtComuneCatastaleCod.StylePriority.UseTextAlignment = false;
            this.txtComuneCatastaleCod.Text = "_";
            this.txtComuneCatastaleCod.WordWrap = false;
            // 
            // txtComuneCatastale
            // 
            this.txtComuneCatastale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtComuneCatastale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneCatastale.Location = new System.Drawing.Point(58, 31);
            this.txtComuneCatastale.Name = "txtComuneCatastale";
            this.txtComuneCatastale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComuneCatastale.Size = new System.Drawing.Size(292, 25);
            this.txtComuneCatastale.StyleName = "xrControlStyle1";
            this.txtComuneCatastale.StylePriority.UseFont = false;
            this.txtComuneCatastale.StylePriority.UseForeColor = false;
            this.txtComuneCatastale.StylePriority.UseTextAlignment = false;
            this.txtComuneCatastale.Text = "_";
            this.txtComuneCatastale.WordWrap = false;
            // 
            // txtComuneCod
            // 
            this.txtComuneCod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtComuneCod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneCod.Location = new System.Drawing.Point(508, 0);
            this.txtComuneCod.Name = "txtComuneCod";
            this.txtComuneCod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComuneCod.Size = new System.Drawing.Size(100, 25);
            this.txtComuneCod.StyleName = "xrControlStyle1";
            this.txtComuneCod.StylePriority.UseFont = false;
            this.txtComuneCod.StylePriority.UseForeColor = false;
            this.txtComuneCod.StylePriority.UseTextAlignment = false;
            this.txtComuneCod.Text = "_";
            this.txtComuneCod.WordWrap = false;
            // 
            // txtComune
            // 
            this.txtComune.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtComune.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComune.Location = new System.Drawing.Point(158, 0);
            this.txtComune.Name = "txtComune";
            this.txtComune.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComune.Size = new System.Drawing.Size(283, 25);
            this.txtComune.StyleName = "xrControlStyle1";
            this.txtComune.StylePriority.UseFont = false;
            this.txtComune.StylePriority.UseForeColor = false;
            this.txtComune.StylePriority.UseTextAlignment = false;
            this.txtComune.Text = "_";
            this.txtComune.WordWrap = false;
            // 
            // txtProvincia
            // 
            this.txtProvincia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtProvincia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtProvincia.Location = new System.Drawing.Point(58, 0);
            this.txtProvincia.Name = "txtProvincia";
            this.txtProvincia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtProvincia.Size = new System.Drawing.Size(50, 25);
            this.txtProvincia.StyleName = "xrControlStyle1";
            this.txtProvincia.StylePriority.UseFont = false;
            this.txtProvincia.StylePriority.UseForeColor = false;
            this.txtProvincia.StylePriority.UseTextAlignment = false;
            this.txtProvincia.Text = "_";
            this.txtProvincia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtProvincia.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtModulo,
            this.txtCodiceFiscaleDeCuius});
            this.PageHeader.Height = 175;
            this.PageHeader.Name = "PageHeader";
            this.PageHeader.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtModulo
            // 
            this.txtModulo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtModulo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo.Location = new System.Drawing.Point(642, 117);
            this.txtModulo.Name = "txtModulo";
            this.txtModulo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo.Size = new System.Drawing.Size(42, 25);
            this.txtModulo.StyleName = "xrControlStyle1";
            this.txtModulo.StylePriority.UseFont = false;
            this.txtModulo.StylePriority.UseForeColor = false;
            this.txtModulo.StylePriority.UseTextAlignment = false;
            this.txtModulo.Text = "_";
            this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtModulo.WordWrap = false;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(250, 70);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(325, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.Text = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // SRQuadroEL
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 31, 100, 100);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();

        }

		#endregion

        private DevExpress.XtraReports.UI.DetailBand Detail;
        private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
        private DevExpress.XtraReports.UI.XRLabel txtContinuazDevoluz;
        private DevExpress.XtraReports.UI.XRLabel txtCorpoTavolare;
        private DevExpress.XtraReports.UI.XRLabel txtPossessoDenominat;
        private DevExpress.XtraReports.UI.XRLabel txtPart02;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz2QuotaD;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz2Rigo;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz2Agevolaz;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz2Valore;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz2Diritto;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz2QuotaN;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz2Mod;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz2Riduzioni;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz1QuotaD;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz1Rigo;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz1Agevolaz;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz1Valore;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz1Diritto;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz1QuotaN;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz1Mod;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz1Riduzioni;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3QuotaD;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Rigo;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Agevolaz;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Valore;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Diritto;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3QuotaN;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Mod;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Riduzioni;
        private DevExpress.XtraReports.UI.XRLabel txtValore;
        private DevExpress.XtraReports.UI.XRLabel txtPossessoNumerat;
        private DevExpress.XtraReports.UI.XRLabel txtRedditoDominicale;
        private DevExpress.XtraReports.UI.XRLabel txtSubalterno;
        private DevExpress.XtraReports.UI.XRLabel txtPart01;
        private DevExpress.XtraReports.UI.XRLabel txtFoglio;
        private DevExpress.XtraReports.UI.XRLabel txtVia;
        private DevExpress.XtraReports.UI.XRLabel txtComuneCatastaleCod;
        private DevExpress.XtraReports.UI.XRLabel txtComuneCatastale;
        private DevExpress.XtraReports.UI.XRLabel txtComuneCod;
        private DevExpress.XtraReports.UI.XRLabel txtComune;
        private DevExpress.XtraReports.UI.XRLabel txtProvincia;
        public DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
        private DevExpress.XtraReports.UI.XRLabel txtPartitaTavolare;
        private DevExpress.XtraReports.UI.XRLabel txtTipologiaTerreno;
        private DevExpress.XtraReports.UI.XRLabel txtSuperficieMq;
        private DevExpress.XtraReports.UI.XRLabel txtSuperficieCa;
        private DevExpress.XtraReports.UI.XRLabel txtSuperficieAre;
        private DevExpress.XtraReports.UI.XRLabel txtSuperficieHa;
        private DevExpress.XtraReports.UI.XRLabel txtNatura;
        private DevExpress.XtraReports.UI.XRLabel txtBeneAziendale;
        private DevExpress.XtraReports.UI.XRLabel txtCodDiritto;
        private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
        private DevExpress.XtraReports.UI.XRLabel txtModulo;
        private DevExpress.XtraReports.UI.XRLabel txtValorePrecSucc;
    }
}
