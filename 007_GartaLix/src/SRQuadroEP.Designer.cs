namespace GartaLix {
    using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;
    
    public partial class SRQuadroEP : DevExpress.XtraReports.UI.XtraReport {
        
        private System.ComponentModel.IContainer components;
        
        private DevExpress.XtraReports.UI.DetailBand Detail;
        
        private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
        
        public DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
        
        private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzAgevolaz2;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzDiritto2;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzValore2;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzAgevolaz1;

        private DevExpress.XtraReports.UI.XRLabel txtDevoluzDiritto1;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzValore1;

        private DevExpress.XtraReports.UI.XRLabel txtDevoluzAgevolaz3;

        private DevExpress.XtraReports.UI.XRLabel txtDevoluzDiritto3;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzValore3;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzContinuaz;

        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaD2;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiga2;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaN2;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzMod2;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaD1;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiga1;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaN1;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzMod1;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaD3;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiga3;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaN3;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzMod3;

        private DevExpress.XtraReports.UI.XRLabel txtPossessoN;
        
        private DevExpress.XtraReports.UI.XRLabel txtPossessoD;
        
        private DevExpress.XtraReports.UI.XRLabel txtValore;
        
        private DevExpress.XtraReports.UI.XRLabel txtImpostaEstero;
        
        private DevExpress.XtraReports.UI.XRLabel txtCodDiritto;

        private DevExpress.XtraReports.UI.XRLabel txtAnnoCostruzione;

        private DevExpress.XtraReports.UI.XRLabel txtMarcaModello;

        private DevExpress.XtraReports.UI.XRLabel txtNazionalita;
        
        private DevExpress.XtraReports.UI.XRLabel txtNrImmatricolaz;
        
        private DevExpress.XtraReports.UI.XRLabel txtAnnoImmatricolaz;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiduzioni2;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiduzioni1;
        
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiduzioni3;
		
		private DevExpress.XtraReports.UI.XRLabel txtBeneEstero;

        private DevExpress.XtraReports.UI.XRLabel txtModulo;

        private DevExpress.XtraReports.UI.XRLabel txtValorePrecSucc;

        protected override void Dispose(bool disposing) {
            if (disposing && (components != null)) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent() {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtValorePrecSucc = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzMod3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaN3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRiga3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaD3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzMod1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaN1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRiga1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaD1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzMod2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaN2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRiga2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaD2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzContinuaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzValore3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzDiritto3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzAgevolaz3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzValore1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzDiritto1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzAgevolaz1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzValore2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzDiritto2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzAgevolaz2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtNazionalita = new DevExpress.XtraReports.UI.XRLabel();
            this.txtMarcaModello = new DevExpress.XtraReports.UI.XRLabel();
            this.txtAnnoCostruzione = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodDiritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtImpostaEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtValore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPossessoD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPossessoN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtAnnoImmatricolaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtNrImmatricolaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtBeneEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRiduzioni3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRiduzioni1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRiduzioni2 = new DevExpress.XtraReports.UI.XRLabel();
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
            this.txtDevoluzMod3,
            this.txtDevoluzQuotaN3,
            this.txtDevoluzRiga3,
            this.txtDevoluzQuotaD3,
            this.txtDevoluzMod1,
            this.txtDevoluzQuotaN1,
            this.txtDevoluzRiga1,
            this.txtDevoluzQuotaD1,
            this.txtDevoluzMod2,
            this.txtDevoluzQuotaN2,
            this.txtDevoluzRiga2,
            this.txtDevoluzQuotaD2,
            this.txtDevoluzContinuaz,
            this.txtDevoluzValore3,
            this.txtDevoluzDiritto3,
            this.txtDevoluzAgevolaz3,
            this.txtDevoluzValore1,
            this.txtDevoluzDiritto1,
            this.txtDevoluzAgevolaz1,
            this.txtDevoluzValore2,
            this.txtDevoluzDiritto2,
            this.txtDevoluzAgevolaz2,
            this.txtNazionalita,
            this.txtMarcaModello,
            this.txtAnnoCostruzione,
            this.txtCodDiritto,
            this.txtImpostaEstero,
            this.txtValore,
            this.txtPossessoD,
            this.txtPossessoN,
            this.txtAnnoImmatricolaz,
            this.txtNrImmatricolaz,
            this.txtBeneEstero,
            this.txtDevoluzRiduzioni3,
            this.txtDevoluzRiduzioni1,
            this.txtDevoluzRiduzioni2});
            this.Detail.Height = 253;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.StylePriority.UseTextAlignment = false;
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            // 
            // txtValorePrecSucc
            // 
            this.txtValorePrecSucc.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValorePrecSucc.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValorePrecSucc.Location = new System.Drawing.Point(578, 79);
            this.txtValorePrecSucc.Name = "txtValorePrecSucc";
            this.txtValorePrecSucc.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValorePrecSucc.Size = new System.Drawing.Size(108, 25);
            this.txtValorePrecSucc.StyleName = "xrControlStyle1";
            this.txtValorePrecSucc.StylePriority.UseFont = false;
            this.txtValorePrecSucc.StylePriority.UseForeColor = false;
            this.txtValorePrecSucc.StylePriority.UseTextAlignment = false;
            this.txtValorePrecSucc.Text = "_";
            this.txtValorePrecSucc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtValorePrecSucc.WordWrap = false;
            // 
            // txtDevoluzMod3
            // 
            this.txtDevoluzMod3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzMod3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzMod3.Location = new System.Drawing.Point(122, 203);
            this.txtDevoluzMod3.Name = "txtDevoluzMod3";
            this.txtDevoluzMod3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod3.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzMod3.StyleName = "xrControlStyle1";
            this.txtDevoluzMod3.StylePriority.UseFont = false;
            this.txtDevoluzMod3.StylePriority.UseForeColor = false;
            this.txtDevoluzMod3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod3.Text = "_";
            this.txtDevoluzMod3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzMod3.WordWrap = false;
            // 
            // txtDevoluzQuotaN3
            // 
            this.txtDevoluzQuotaN3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaN3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaN3.Location = new System.Drawing.Point(175, 203);
            this.txtDevoluzQuotaN3.Name = "txtDevoluzQuotaN3";
            this.txtDevoluzQuotaN3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN3.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluzQuotaN3.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN3.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN3.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN3.Text = "_";
            this.txtDevoluzQuotaN3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzQuotaN3.WordWrap = false;
            // 
            // txtDevoluzRiga3
            // 
            this.txtDevoluzRiga3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRiga3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRiga3.Location = new System.Drawing.Point(75, 203);
            this.txtDevoluzRiga3.Name = "txtDevoluzRiga3";
            this.txtDevoluzRiga3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiga3.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRiga3.StyleName = "xrControlStyle1";
            this.txtDevoluzRiga3.StylePriority.UseFont = false;
            this.txtDevoluzRiga3.StylePriority.UseForeColor = false;
            this.txtDevoluzRiga3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiga3.Text = "_";
            this.txtDevoluzRiga3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzRiga3.WordWrap = false;
            // 
            // txtDevoluzQuotaD3
            // 
            this.txtDevoluzQuotaD3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaD3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaD3.Location = new System.Drawing.Point(255, 203);
            this.txtDevoluzQuotaD3.Name = "txtDevoluzQuotaD3";
            this.txtDevoluzQuotaD3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD3.Size = new System.Drawing.Size(67, 25);
            this.txtDevoluzQuotaD3.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD3.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD3.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD3.Text = "_";
            this.txtDevoluzQuotaD3.WordWrap = false;
            // 
            // txtDevoluzMod1
            // 
            this.txtDevoluzMod1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzMod1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzMod1.Location = new System.Drawing.Point(122, 141);
            this.txtDevoluzMod1.Name = "txtDevoluzMod1";
            this.txtDevoluzMod1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod1.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzMod1.StyleName = "xrControlStyle1";
            this.txtDevoluzMod1.StylePriority.UseFont = false;
            this.txtDevoluzMod1.StylePriority.UseForeColor = false;
            this.txtDevoluzMod1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod1.Text = "_";
            this.txtDevoluzMod1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzMod1.WordWrap = false;
            // 
            // txtDevoluzQuotaN1
            // 
            this.txtDevoluzQuotaN1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaN1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaN1.Location = new System.Drawing.Point(175, 141);
            this.txtDevoluzQuotaN1.Name = "txtDevoluzQuotaN1";
            this.txtDevoluzQuotaN1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN1.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluzQuotaN1.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN1.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN1.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN1.Text = "_";
            this.txtDevoluzQuotaN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzQuotaN1.WordWrap = false;
            // 
            // txtDevoluzRiga1
            // 
            this.txtDevoluzRiga1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRiga1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRiga1.Location = new System.Drawing.Point(75, 141);
            this.txtDevoluzRiga1.Name = "txtDevoluzRiga1";
            this.txtDevoluzRiga1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiga1.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRiga1.StyleName = "xrControlStyle1";
            this.txtDevoluzRiga1.StylePriority.UseFont = false;
            this.txtDevoluzRiga1.StylePriority.UseForeColor = false;
            this.txtDevoluzRiga1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiga1.Text = "_";
            this.txtDevoluzRiga1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzRiga1.WordWrap = false;
            // 
            // txtDevoluzQuotaD1
            // 
            this.txtDevoluzQuotaD1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaD1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaD1.Location = new System.Drawing.Point(255, 141);
            this.txtDevoluzQuotaD1.Name = "txtDevoluzQuotaD1";
            this.txtDevoluzQuotaD1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD1.Size = new System.Drawing.Size(67, 25);
            this.txtDevoluzQuotaD1.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD1.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD1.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD1.Text = "_";
            this.txtDevoluzQuotaD1.WordWrap = false;
            // 
            // txtDevoluzMod2
            // 
            this.txtDevoluzMod2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzMod2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzMod2.Location = new System.Drawing.Point(122, 173);
            this.txtDevoluzMod2.Name = "txtDevoluzMod2";
            this.txtDevoluzMod2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod2.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzMod2.StyleName = "xrControlStyle1";
            this.txtDevoluzMod2.StylePriority.UseFont = false;
            this.txtDevoluzMod2.StylePriority.UseForeColor = false;
            this.txtDevoluzMod2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod2.Text = "_";
            this.txtDevoluzMod2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzMod2.WordWrap = false;
            // 
            // txtDevoluzQuotaN2
            // 
            this.txtDevoluzQuotaN2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaN2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaN2.Location = new System.Drawing.Point(175, 173);
            this.txtDevoluzQuotaN2.Name = "txtDevoluzQuotaN2";
            this.txtDevoluzQuotaN2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN2.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluzQuotaN2.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN2.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN2.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN2.Text = "_";
            this.txtDevoluzQuotaN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzQuotaN2.WordWrap = false;
            // 
            // txtDevoluzRiga2
            // 
            this.txtDevoluzRiga2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRiga2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRiga2.Location = new System.Drawing.Point(75, 173);
            this.txtDevoluzRiga2.Name = "txtDevoluzRiga2";
            this.txtDevoluzRiga2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiga2.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRiga2.StyleName = "xrControlStyle1";
            this.txtDevoluzRiga2.StylePriority.UseFont = false;
            this.txtDevoluzRiga2.StylePriority.UseForeColor = false;
            this.txtDevoluzRiga2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiga2.Text = "_";
            this.txtDevoluzRiga2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzRiga2.WordWrap = false;
            // 
            // txtDevoluzQuotaD2
            // 
            this.txtDevoluzQuotaD2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaD2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaD2.Location = new System.Drawing.Point(255, 173);
            this.txtDevoluzQuotaD2.Name = "txtDevoluzQuotaD2";
            this.txtDevoluzQuotaD2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD2.Size = new System.Drawing.Size(67, 25);
            this.txtDevoluzQuotaD2.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD2.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD2.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD2.Text = "_";
            this.txtDevoluzQuotaD2.WordWrap = false;
            // 
            // txtDevoluzContinuaz
            // 
            this.txtDevoluzContinuaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzContinuaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzContinuaz.Location = new System.Drawing.Point(665, 203);
            this.txtDevoluzContinuaz.Name = "txtDevoluzContinuaz";
            this.txtDevoluzContinuaz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzContinuaz.Size = new System.Drawing.Size(31, 25);
            this.txtDevoluzContinuaz.StyleName = "xrControlStyle1";
            this.txtDevoluzContinuaz.StylePriority.UseFont = false;
            this.txtDevoluzContinuaz.StylePriority.UseForeColor = false;
            this.txtDevoluzContinuaz.StylePriority.UseTextAlignment = false;
            this.txtDevoluzContinuaz.Text = "_";
            this.txtDevoluzContinuaz.WordWrap = false;
            // 
            // txtDevoluzValore3
            // 
            this.txtDevoluzValore3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzValore3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzValore3.Location = new System.Drawing.Point(400, 203);
            this.txtDevoluzValore3.Name = "txtDevoluzValore3";
            this.txtDevoluzValore3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore3.Size = new System.Drawing.Size(125, 25);
            this.txtDevoluzValore3.StyleName = "xrControlStyle1";
            this.txtDevoluzValore3.StylePriority.UseFont = false;
            this.txtDevoluzValore3.StylePriority.UseForeColor = false;
            this.txtDevoluzValore3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore3.Text = "_";
            this.txtDevoluzValore3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzValore3.WordWrap = false;
            // 
            // txtDevoluzDiritto3
            // 
            this.txtDevoluzDiritto3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzDiritto3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzDiritto3.Location = new System.Drawing.Point(345, 203);
            this.txtDevoluzDiritto3.Name = "txtDevoluzDiritto3";
            this.txtDevoluzDiritto3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto3.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzDiritto3.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto3.StylePriority.UseFont = false;
            this.txtDevoluzDiritto3.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto3.Text = "_";
            this.txtDevoluzDiritto3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzDiritto3.WordWrap = false;
            // 
            // txtDevoluzAgevolaz3
            // 
            this.txtDevoluzAgevolaz3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzAgevolaz3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzAgevolaz3.Location = new System.Drawing.Point(545, 203);
            this.txtDevoluzAgevolaz3.Name = "txtDevoluzAgevolaz3";
            this.txtDevoluzAgevolaz3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz3.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzAgevolaz3.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz3.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz3.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz3.Text = "_";
            this.txtDevoluzAgevolaz3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzAgevolaz3.WordWrap = false;
            // 
            // txtDevoluzValore1
            // 
            this.txtDevoluzValore1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzValore1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzValore1.Location = new System.Drawing.Point(400, 141);
            this.txtDevoluzValore1.Name = "txtDevoluzValore1";
            this.txtDevoluzValore1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore1.Size = new System.Drawing.Size(125, 25);
            this.txtDevoluzValore1.StyleName = "xrControlStyle1";
            this.txtDevoluzValore1.StylePriority.UseFont = false;
            this.txtDevoluzValore1.StylePriority.UseForeColor = false;
            this.txtDevoluzValore1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore1.Text = "_";
            this.txtDevoluzValore1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzValore1.WordWrap = false;
            // 
            // txtDevoluzDiritto1
            // 
            this.txtDevoluzDiritto1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzDiritto1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzDiritto1.Location = new System.Drawing.Point(345, 141);
            this.txtDevoluzDiritto1.Name = "txtDevoluzDiritto1";
            this.txtDevoluzDiritto1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto1.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzDiritto1.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto1.StylePriority.UseFont = false;
            this.txtDevoluzDiritto1.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto1.Text = "_";
            this.txtDevoluzDiritto1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzDiritto1.WordWrap = false;
            // 
            // txtDevoluzAgevolaz1
            // 
            this.txtDevoluzAgevolaz1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzAgevolaz1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzAgevolaz1.Location = new System.Drawing.Point(545, 141);
            this.txtDevoluzAgevolaz1.Name = "txtDevoluzAgevolaz1";
            this.txtDevoluzAgevolaz1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz1.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzAgevolaz1.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz1.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz1.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz1.Text = "_";
            this.txtDevoluzAgevolaz1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzAgevolaz1.WordWrap = false;
            // 
            // txtDevoluzValore2
            // 
            this.txtDevoluzValore2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzValore2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzValore2.Location = new System.Drawing.Point(400, 173);
            this.txtDevoluzValore2.Name = "txtDevoluzValore2";
            this.txtDevoluzValore2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore2.Size = new System.Drawing.Size(125, 25);
            this.txtDevoluzValore2.StyleName = "xrControlStyle1";
            this.txtDevoluzValore2.StylePriority.UseFont = false;
            this.txtDevoluzValore2.StylePriority.UseForeColor = false;
            this.txtDevoluzValore2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore2.Text = "_";
            this.txtDevoluzValore2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzValore2.WordWrap = false;
            // 
            // txtDevoluzDiritto2
            // 
            this.txtDevoluzDiritto2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzDiritto2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzDiritto2.Location = new System.Drawing.Point(345, 173);
            this.txtDevoluzDiritto2.Name = "txtDevoluzDiritto2";
            this.txtDevoluzDiritto2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto2.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzDiritto2.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto2.StylePriority.UseFont = false;
            this.txtDevoluzDiritto2.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto2.Text = "_";
            this.txtDevoluzDiritto2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzDiritto2.WordWrap = false;
            // 
            // txtDevoluzAgevolaz2
            // 
            this.txtDevoluzAgevolaz2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzAgevolaz2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzAgevolaz2.Location = new System.Drawing.Point(545, 173);
            this.txtDevoluzAgevolaz2.Name = "txtDevoluzAgevolaz2";
            this.txtDevoluzAgevolaz2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz2.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzAgevolaz2.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz2.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz2.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz2.Text = "_";
            this.txtDevoluzAgevolaz2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzAgevolaz2.WordWrap = false;
            // 
            // txtNazionalita
            // 
            this.txtNazionalita.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtNazionalita.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtNazionalita.Location = new System.Drawing.Point(60, 32);
            this.txtNazionalita.Name = "txtNazionalita";
            this.txtNazionalita.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtNazionalita.Size = new System.Drawing.Size(123, 25);
            this.txtNazionalita.StyleName = "xrControlStyle1";
            this.txtNazionalita.StylePriority.UseFont = false;
            this.txtNazionalita.StylePriority.UseForeColor = false;
            this.txtNazionalita.StylePriority.UseTextAlignment = false;
            this.txtNazionalita.Text = "_";
            this.txtNazionalita.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtNazionalita.WordWrap = false;
            // 
            // txtMarcaModello
            // 
            this.txtMarcaModello.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtMarcaModello.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtMarcaModello.Location = new System.Drawing.Point(60, 0);
            this.txtMarcaModello.Name = "txtMarcaModello";
            this.txtMarcaModello.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtMarcaModello.Size = new System.Drawing.Size(533, 25);
            this.txtMarcaModello.StyleName = "xrControlStyle1";
            this.txtMarcaModello.StylePriority.UseFont = false;
            this.txtMarcaModello.StylePriority.UseForeColor = false;
            this.txtMarcaModello.StylePriority.UseTextAlignment = false;
            this.txtMarcaModello.Text = "_";
            this.txtMarcaModello.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtMarcaModello.WordWrap = false;
            // 
            // txtAnnoCostruzione
            // 
            this.txtAnnoCostruzione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAnnoCostruzione.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtAnnoCostruzione.Location = new System.Drawing.Point(612, 0);
            this.txtAnnoCostruzione.Name = "txtAnnoCostruzione";
            this.txtAnnoCostruzione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtAnnoCostruzione.Size = new System.Drawing.Size(88, 25);
            this.txtAnnoCostruzione.StyleName = "xrControlStyle1";
            this.txtAnnoCostruzione.StylePriority.UseFont = false;
            this.txtAnnoCostruzione.StylePriority.UseForeColor = false;
            this.txtAnnoCostruzione.StylePriority.UseTextAlignment = false;
            this.txtAnnoCostruzione.Text = "_";
            this.txtAnnoCostruzione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtAnnoCostruzione.WordWrap = false;
            // 
            // txtCodDiritto
            // 
            this.txtCodDiritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodDiritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodDiritto.Location = new System.Drawing.Point(200, 79);
            this.txtCodDiritto.Name = "txtCodDiritto";
            this.txtCodDiritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodDiritto.Size = new System.Drawing.Size(33, 25);
            this.txtCodDiritto.StyleName = "xrControlStyle1";
            this.txtCodDiritto.StylePriority.UseFont = false;
            this.txtCodDiritto.StylePriority.UseForeColor = false;
            this.txtCodDiritto.StylePriority.UseTextAlignment = false;
            this.txtCodDiritto.Text = "_";
            this.txtCodDiritto.WordWrap = false;
            // 
            // txtImpostaEstero
            // 
            this.txtImpostaEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtImpostaEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtImpostaEstero.Location = new System.Drawing.Point(300, 79);
            this.txtImpostaEstero.Name = "txtImpostaEstero";
            this.txtImpostaEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtImpostaEstero.Size = new System.Drawing.Size(108, 25);
            this.txtImpostaEstero.StyleName = "xrControlStyle1";
            this.txtImpostaEstero.StylePriority.UseFont = false;
            this.txtImpostaEstero.StylePriority.UseForeColor = false;
            this.txtImpostaEstero.StylePriority.UseTextAlignment = false;
            this.txtImpostaEstero.Text = "_";
            this.txtImpostaEstero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtImpostaEstero.WordWrap = false;
            // 
            // txtValore
            // 
            this.txtValore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValore.Location = new System.Drawing.Point(431, 79);
            this.txtValore.Name = "txtValore";
            this.txtValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValore.Size = new System.Drawing.Size(117, 25);
            this.txtValore.StyleName = "xrControlStyle1";
            this.txtValore.StylePriority.UseFont = false;
            this.txtValore.StylePriority.UseForeColor = false;
            this.txtValore.StylePriority.UseTextAlignment = false;
            this.txtValore.Text = "_";
            this.txtValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtValore.WordWrap = false;
            // 
            // txtPossessoD
            // 
            this.txtPossessoD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPossessoD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPossessoD.Location = new System.Drawing.Point(132, 79);
            this.txtPossessoD.Name = "txtPossessoD";
            this.txtPossessoD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoD.Size = new System.Drawing.Size(59, 25);
            this.txtPossessoD.StyleName = "xrControlStyle1";
            this.txtPossessoD.StylePriority.UseFont = false;
            this.txtPossessoD.StylePriority.UseForeColor = false;
            this.txtPossessoD.StylePriority.UseTextAlignment = false;
            this.txtPossessoD.Text = "_";
            this.txtPossessoD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPossessoD.WordWrap = false;
            // 
            // txtPossessoN
            // 
            this.txtPossessoN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPossessoN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPossessoN.Location = new System.Drawing.Point(58, 79);
            this.txtPossessoN.Name = "txtPossessoN";
            this.txtPossessoN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoN.Size = new System.Drawing.Size(58, 25);
            this.txtPossessoN.StyleName = "xrControlStyle1";
            this.txtPossessoN.StylePriority.UseFont = false;
            this.txtPossessoN.StylePriority.UseForeColor = false;
            this.txtPossessoN.StylePriority.UseTextAlignment = false;
            this.txtPossessoN.Text = "_";
            this.txtPossessoN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtPossessoN.WordWrap = false;
            // 
            // txtAnnoImmatricolaz
            // 
            this.txtAnnoImmatricolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAnnoImmatricolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtAnnoImmatricolaz.Location = new System.Drawing.Point(308, 32);
            this.txtAnnoImmatricolaz.Name = "txtAnnoImmatricolaz";
            this.txtAnnoImmatricolaz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtAnnoImmatricolaz.Size = new System.Drawing.Size(100, 25);
            this.txtAnnoImmatricolaz.StyleName = "xrControlStyle1";
            this.txtAnnoImmatricolaz.StylePriority.UseFont = false;
            this.txtAnnoImmatricolaz.StylePriority.UseForeColor = false;
            this.txtAnnoImmatricolaz.StylePriority.UseTextAlignment = false;
            this.txtAnnoImmatricolaz.Text = "_";
            this.txtAnnoImmatricolaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtAnnoImmatricolaz.WordWrap = false;
            // 
            // txtNrImmatricolaz
            // 
            this.txtNrImmatricolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtNrImmatricolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtNrImmatricolaz.Location = new System.Drawing.Point(542, 32);
            this.txtNrImmatricolaz.Name = "txtNrImmatricolaz";
            this.txtNrImmatricolaz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtNrImmatricolaz.Size = new System.Drawing.Size(158, 25);
            this.txtNrImmatricolaz.StyleName = "xrControlStyle1";
            this.txtNrImmatricolaz.StylePriority.UseFont = false;
            this.txtNrImmatricolaz.StylePriority.UseForeColor = false;
            this.txtNrImmatricolaz.StylePriority.UseTextAlignment = false;
            this.txtNrImmatricolaz.Text = "_";
            this.txtNrImmatricolaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtNrImmatricolaz.WordWrap = false;
            // 
            // txtBeneEstero
            // 
            this.txtBeneEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtBeneEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtBeneEstero.Location = new System.Drawing.Point(250, 79);
            this.txtBeneEstero.Name = "txtBeneEstero";
            this.txtBeneEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtBeneEstero.Size = new System.Drawing.Size(33, 25);
            this.txtBeneEstero.StyleName = "xrControlStyle1";
            this.txtBeneEstero.StylePriority.UseFont = false;
            this.txtBeneEstero.StylePriority.UseForeColor = false;
            this.txtBeneEstero.StylePriority.UseTextAlignment = false;
            this.txtBeneEstero.Text = "_";
            this.txtBeneEstero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtBeneEstero.WordWrap = false;
            // 
            // txtDevoluzRiduzioni3
            // 
            this.txtDevoluzRiduzioni3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRiduzioni3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRiduzioni3.Location = new System.Drawing.Point(613, 203);
            this.txtDevoluzRiduzioni3.Name = "txtDevoluzRiduzioni3";
            this.txtDevoluzRiduzioni3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni3.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRiduzioni3.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni3.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni3.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni3.Text = "_";
            this.txtDevoluzRiduzioni3.WordWrap = false;
            // 
            // txtDevoluzRiduzioni1
            // 
            this.txtDevoluzRiduzioni1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRiduzioni1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRiduzioni1.Location = new System.Drawing.Point(613, 141);
            this.txtDevoluzRiduzioni1.Name = "txtDevoluzRiduzioni1";
            this.txtDevoluzRiduzioni1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni1.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRiduzioni1.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni1.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni1.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni1.Text = "_";
            this.txtDevoluzRiduzioni1.WordWrap = false;
            // 
            // txtDevoluzRiduzioni2
            // 
            this.txtDevoluzRiduzioni2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRiduzioni2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRiduzioni2.Location = new System.Drawing.Point(613, 173);
            this.txtDevoluzRiduzioni2.Name = "txtDevoluzRiduzioni2";
            this.txtDevoluzRiduzioni2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni2.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRiduzioni2.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni2.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni2.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni2.Text = "_";
            this.txtDevoluzRiduzioni2.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtModulo,
            this.txtCodiceFiscaleDeCuius});
            this.PageHeader.Height = 174;
            this.PageHeader.Name = "PageHeader";
            this.PageHeader.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtModulo
            // 
            this.txtModulo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtModulo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo.Location = new System.Drawing.Point(642, 117);
            this.txtModulo.Name = "txtModulo";
            this.txtModulo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo.Size = new System.Drawing.Size(42, 25);
            this.txtModulo.StyleName = "xrControlStyle1";
            this.txtModulo.StylePriority.UseFont = false;
            this.txtModulo.StylePriority.UseForeColor = false;
            this.txtModulo.StylePriority.UseTextAlignment = false;
            this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtModulo.WordWrap = false;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(250, 68);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(325, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.Text = "CodFisDeCuius";
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            this.xrControlStyle1.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            // 
            // SRQuadroEP
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 36, 100, 100);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();
        }
    }
}
