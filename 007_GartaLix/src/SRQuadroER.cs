/*
 * Fills a DevExpress report page with one record of a module: the page header shows the
 * CodiceFiscaleDefunto value and a 1-based module number, and the detail band shows the record's
 * fields plus up to three sub-entries from its Devoluzione list. A caller constructs the report,
 * may set FontStyleText, then calls SetFields with the data object and two indexes. SetFields
 * first writes the header labels and, only when the data marks QuadroER as present, the detail
 * labels. It then normalises every detail label: placeholders are blanked, the colour and font
 * style are set, and text that is too wide is wrapped and shrunk, with NrLines estimating how many
 * lines it would need.
 */
using System;
using System.Windows.Forms;
using System.ComponentModel;
using System.Drawing;
using DevExpress.XtraReports.UI;
using DevExpress.XtraPrinting;

namespace GartaLix
{
    /// <summary>
    /// Report layout is built entirely in InitializeComponent; SetFields then overwrites label
    /// texts and fonts.
    /// </summary>
    public class SRQuadroER : DevExpress.XtraReports.UI.XtraReport
    {
        private System.ComponentModel.IContainer components = null;
        private DetailBand Detail;
        private PageHeaderBand PageHeader;
        /// <summary>
        /// The only public label, so code outside the class can reach it directly; its designer
        /// text is only a layout sample that SetFields replaces.
        /// </summary>
        public XRLabel txtCodiceFiscaleDeCuius;
        private XRControlStyle xrControlStyle1;
        /// <summary>
        /// The Devoluz labels form three rows: suffix 1 sits at y=108, 2 at y=140 and 3 at y=173 in
        /// the detail band, and the suffix matches the position of the entry in the Devoluzione
        /// list.
        /// </summary>
        private XRLabel txtDevoluzRiduzioni2;
        private XRLabel txtDevoluzRiduzioni1;
        private XRLabel txtDevoluzRiduzioni3;
        private XRLabel txtBeneEstero;
        private XRLabel txtPossessoN;
        private XRLabel txtPossessoD;
        private XRLabel txtValore;
        private XRLabel txtImpostaEstero;
        private XRLabel txtCodDiritto;
        private XRLabel txtDescrizione;
        private XRLabel txtTipoCespite;
        private XRLabel txtDevoluzAgevolaz2;
        private XRLabel txtDevoluzDiritto2;
        private XRLabel txtDevoluzValore2;
        private XRLabel txtDevoluzAgevolaz1;
        private XRLabel txtDevoluzDiritto1;
        private XRLabel txtDevoluzValore1;
        private XRLabel txtDevoluzAgevolaz3;
        private XRLabel txtDevoluzDiritto3;
        private XRLabel txtDevoluzValore3;
        private XRLabel txtDevoluzContinuazione;
        private XRLabel txtDevoluzQuotaD2;
        private XRLabel txtDevoluzRigo2;
        private XRLabel txtDevoluzQuotaN2;
        private XRLabel txtDevoluzMod2;
        private XRLabel txtDevoluzQuotaD1;
        private XRLabel txtDevoluzRigo1;
        private XRLabel txtDevoluzQuotaN1;
        private XRLabel txtDevoluzMod1;
        private XRLabel txtDevoluzQuotaD3;
        private XRLabel txtDevoluzRigo3;
        private XRLabel txtDevoluzQuotaN3;
        private XRLabel txtDevoluzMod3;
        private XRLabel txtModulo;
        private XRLabel txtValorePrecSucc;

        /// <summary>
        /// Left at its default FontStyle.Regular unless FontStyleText is set; SetFields applies it
        /// to every label it touches, replacing the Bold style given by the designer.
        /// </summary>
        private FontStyle m_FontStyleText;

        public SRQuadroER()
        {
            InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Designer generated code

        /// <summary>
        /// Every label starts as 12pt bold Arial with text "_". With StylePriority.UseFont and
        /// UseForeColor set to false, the label's own font and colour win over xrControlStyle1
        /// (ActiveCaption colour). Labels whose "_" is never overwritten are blanked by the final
        /// loop in SetFields.
        /// </summary>
        private void InitializeComponent()
        {
            this.Detail = new DetailBand();
            this.txtDevoluzMod3 = new XRLabel();
            this.txtDevoluzQuotaN3 = new XRLabel();
            this.txtDevoluzRigo3 = new XRLabel();
            this.txtDevoluzQuotaD3 = new XRLabel();
            this.txtDevoluzMod1 = new XRLabel();
            this.txtDevoluzQuotaN1 = new XRLabel();
            this.txtDevoluzRigo1 = new XRLabel();
            this.txtDevoluzQuotaD1 = new XRLabel();
            this.txtDevoluzMod2 = new XRLabel();
            this.txtDevoluzQuotaN2 = new XRLabel();
            this.txtDevoluzRigo2 = new XRLabel();
            this.txtDevoluzQuotaD2 = new XRLabel();
            this.txtDevoluzContinuazione = new XRLabel();
            this.txtDevoluzValore3 = new XRLabel();
            this.txtDevoluzDiritto3 = new XRLabel();
            this.txtDevoluzAgevolaz3 = new XRLabel();
            this.txtDevoluzValore1 = new XRLabel();
            this.txtDevoluzDiritto1 = new XRLabel();
            this.txtDevoluzAgevolaz1 = new XRLabel();
            this.txtDevoluzValore2 = new XRLabel();
            this.txtDevoluzDiritto2 = new XRLabel();
            this.txtDevoluzAgevolaz2 = new XRLabel();
            this.txtTipoCespite = new XRLabel();
            this.txtDescrizione = new XRLabel();
            this.txtCodDiritto = new XRLabel();
            this.txtImpostaEstero = new XRLabel();
            this.txtValore = new XRLabel();
            this.txtPossessoD = new XRLabel();
            this.txtPossessoN = new XRLabel();
            this.txtBeneEstero = new XRLabel();
            this.txtDevoluzRiduzioni3 = new XRLabel();
            this.txtDevoluzRiduzioni1 = new XRLabel();
            this.txtDevoluzRiduzioni2 = new XRLabel();
            this.txtValorePrecSucc = new XRLabel();
            this.PageHeader = new PageHeaderBand();
            this.txtModulo = new XRLabel();
            this.txtCodiceFiscaleDeCuius = new XRLabel();
            this.xrControlStyle1 = new XRControlStyle();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new XRControl[] {
            this.txtDevoluzMod3,
            this.txtDevoluzQuotaN3,
            this.txtDevoluzRigo3,
            this.txtDevoluzQuotaD3,
            this.txtDevoluzMod1,
            this.txtDevoluzQuotaN1,
            this.txtDevoluzRigo1,
            this.txtDevoluzQuotaD1,
            this.txtDevoluzMod2,
            this.txtDevoluzQuotaN2,
            this.txtDevoluzRigo2,
            this.txtDevoluzQuotaD2,
            this.txtDevoluzContinuazione,
            this.txtDevoluzValore3,
            this.txtDevoluzDiritto3,
            this.txtDevoluzAgevolaz3,
            this.txtDevoluzValore1,
            this.txtDevoluzDiritto1,
            this.txtDevoluzAgevolaz1,
            this.txtDevoluzValore2,
            this.txtDevoluzDiritto2,
            this.txtDevoluzAgevolaz2,
            this.txtTipoCespite,
            this.txtDescrizione,
            this.txtCodDiritto,
            this.txtImpostaEstero,
            this.txtValore,
            this.txtPossessoD,
            this.txtPossessoN,
            this.txtBeneEstero,
            this.txtDevoluzRiduzioni3,
            this.txtDevoluzRiduzioni1,
            this.txtDevoluzRiduzioni2,
            this.txtValorePrecSucc});
            this.Detail.Height = 219;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.StylePriority.UseTextAlignment = false;
            this.Detail.TextAlignment = TextAlignment.BottomLeft;
            // 
            // txtDevoluzMod3
            // 
            this.txtDevoluzMod3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzMod3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzMod3.Location = new Point(125, 173);
            this.txtDevoluzMod3.Name = "txtDevoluzMod3";
            this.txtDevoluzMod3.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod3.Size = new Size(33, 25);
            this.txtDevoluzMod3.StyleName = "xrControlStyle1";
            this.txtDevoluzMod3.StylePriority.UseFont = false;
            this.txtDevoluzMod3.StylePriority.UseForeColor = false;
            this.txtDevoluzMod3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod3.Text = "_";
            this.txtDevoluzMod3.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzMod3.WordWrap = false;
            // 
            // txtDevoluzQuotaN3
            // 
            this.txtDevoluzQuotaN3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaN3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaN3.Location = new Point(175, 173);
            this.txtDevoluzQuotaN3.Name = "txtDevoluzQuotaN3";
            this.txtDevoluzQuotaN3.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN3.Size = new Size(60, 25);
            this.txtDevoluzQuotaN3.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN3.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN3.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN3.Text = "_";
            this.txtDevoluzQuotaN3.TextAlignment = TextAlignment.BottomRight;
            this.txtDevoluzQuotaN3.WordWrap = false;
            // 
            // txtDevoluzRigo3
            // 
            this.txtDevoluzRigo3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRigo3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRigo3.Location = new Point(75, 173);
            this.txtDevoluzRigo3.Name = "txtDevoluzRigo3";
            this.txtDevoluzRigo3.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRigo3.Size = new Size(33, 25);
            this.txtDevoluzRigo3.StyleName = "xrControlStyle1";
            this.txtDevoluzRigo3.StylePriority.UseFont = false;
            this.txtDevoluzRigo3.StylePriority.UseForeColor = false;
            this.txtDevoluzRigo3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRigo3.Text = "_";
            this.txtDevoluzRigo3.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzRigo3.WordWrap = false;
            // 
            // txtDevoluzQuotaD3
            // 
            this.txtDevoluzQuotaD3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaD3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaD3.Location = new Point(250, 173);
            this.txtDevoluzQuotaD3.Name = "txtDevoluzQuotaD3";
            this.txtDevoluzQuotaD3.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD3.Size = new Size(67, 25);
            this.txtDevoluzQuotaD3.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD3.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD3.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD3.Text = "_";
            this.txtDevoluzQuotaD3.WordWrap = false;
            // 
            // txtDevoluzMod1
            // 
            this.txtDevoluzMod1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzMod1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzMod1.Location = new Point(125, 108);
            this.txtDevoluzMod1.Name = "txtDevoluzMod1";
            this.txtDevoluzMod1.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod1.Size = new Size(33, 25);
            this.txtDevoluzMod1.StyleName = "xrControlStyle1";
            this.txtDevoluzMod1.StylePriority.UseFont = false;
            this.txtDevoluzMod1.StylePriority.UseForeColor = false;
            this.txtDevoluzMod1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod1.Text = "_";
            this.txtDevoluzMod1.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzMod1.WordWrap = false;
            // 
            // txtDevoluzQuotaN1
            // 
            this.txtDevoluzQuotaN1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaN1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaN1.Location = new Point(175, 108);
            this.txtDevoluzQuotaN1.Name = "txtDevoluzQuotaN1";
            this.txtDevoluzQuotaN1.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN1.Size = new Size(60, 25);
            this.txtDevoluzQuotaN1.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN1.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN1.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN1.Text = "_";
            this.txtDevoluzQuotaN1.TextAlignment = TextAlignment.BottomRight;
            this.txtDevoluzQuotaN1.WordWrap = false;
            // 
            // txtDevoluzRigo1
            // 
            this.txtDevoluzRigo1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRigo1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRigo1.Location = new Point(75, 108);
            this.txtDevoluzRigo1.Name = "txtDevoluzRigo1";
            this.txtDevoluzRigo1.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRigo1.Size = new Size(33, 25);
            this.txtDevoluzRigo1.StyleName = "xrControlStyle1";
            this.txtDevoluzRigo1.StylePriority.UseFont = false;
            this.txtDevoluzRigo1.StylePriority.UseForeColor = false;
            this.txtDevoluzRigo1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRigo1.Text = "_";
            this.txtDevoluzRigo1.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzRigo1.WordWrap = false;
            // 
            // txtDevoluzQuotaD1
            // 
            this.txtDevoluzQuotaD1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaD1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaD1.Location = new Point(250, 108);
            this.txtDevoluzQuotaD1.Name = "txtDevoluzQuotaD1";
            this.txtDevoluzQuotaD1.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD1.Size = new Size(67, 25);
            this.txtDevoluzQuotaD1.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD1.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD1.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD1.Text = "_";
            this.txtDevoluzQuotaD1.WordWrap = false;
            // 
            // txtDevoluzMod2
            // 
            this.txtDevoluzMod2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzMod2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzMod2.Location = new Point(125, 140);
            this.txtDevoluzMod2.Name = "txtDevoluzMod2";
            this.txtDevoluzMod2.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod2.Size = new Size(33, 25);
            this.txtDevoluzMod2.StyleName = "xrControlStyle1";
            this.txtDevoluzMod2.StylePriority.UseFont = false;
            this.txtDevoluzMod2.StylePriority.UseForeColor = false;
            this.txtDevoluzMod2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod2.Text = "_";
            this.txtDevoluzMod2.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzMod2.WordWrap = false;
            // 
            // txtDevoluzQuotaN2
            // 
            this.txtDevoluzQuotaN2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaN2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaN2.Location = new Point(175, 140);
            this.txtDevoluzQuotaN2.Name = "txtDevoluzQuotaN2";
            this.txtDevoluzQuotaN2.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN2.Size = new Size(60, 25);
            this.txtDevoluzQuotaN2.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN2.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN2.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN2.Text = "_";
            this.txtDevoluzQuotaN2.TextAlignment = TextAlignment.BottomRight;
            this.txtDevoluzQuotaN2.WordWrap = false;
            // 
            // txtDevoluzRigo2
            // 
            this.txtDevoluzRigo2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRigo2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRigo2.Location = new Point(75, 140);
            this.txtDevoluzRigo2.Name = "txtDevoluzRigo2";
            this.txtDevoluzRigo2.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRigo2.Size = new Size(33, 25);
            this.txtDevoluzRigo2.StyleName = "xrControlStyle1";
            this.txtDevoluzRigo2.StylePriority.UseFont = false;
            this.txtDevoluzRigo2.StylePriority.UseForeColor = false;
            this.txtDevoluzRigo2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRigo2.Text = "_";
            this.txtDevoluzRigo2.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzRigo2.WordWrap = false;
            // 
            // txtDevoluzQuotaD2
            // 
            this.txtDevoluzQuotaD2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaD2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaD2.Location = new Point(250, 140);
            this.txtDevoluzQuotaD2.Name = "txtDevoluzQuotaD2";
            this.txtDevoluzQuotaD2.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD2.Size = new Size(67, 25);
            this.txtDevoluzQuotaD2.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD2.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD2.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD2.Text = "_";
            this.txtDevoluzQuotaD2.WordWrap = false;
            // 
            // txtDevoluzContinuazione
            // 
            this.txtDevoluzContinuazione.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzContinuazione.ForeColor = SystemColors.ControlText;
            this.txtDevoluzContinuazione.Location = new Point(667, 173);
            this.txtDevoluzContinuazione.Name = "txtDevoluzContinuazione";
            this.txtDevoluzContinuazione.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzContinuazione.Size = new Size(31, 25);
            this.txtDevoluzContinuazione.StyleName = "xrControlStyle1";
            this.txtDevoluzContinuazione.StylePriority.UseFont = false;
            this.txtDevoluzContinuazione.StylePriority.UseForeColor = false;
            this.txtDevoluzContinuazione.StylePriority.UseTextAlignment = false;
            this.txtDevoluzContinuazione.Text = "_";
            this.txtDevoluzContinuazione.WordWrap = false;
            // 
            // txtDevoluzValore3
            // 
            this.txtDevoluzValore3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzValore3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzValore3.Location = new Point(400, 173);
            this.txtDevoluzValore3.Name = "txtDevoluzValore3";
            this.txtDevoluzValore3.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore3.Size = new Size(125, 25);
            this.txtDevoluzValore3.StyleName = "xrControlStyle1";
            this.txtDevoluzValore3.StylePriority.UseFont = false;
            this.txtDevoluzValore3.StylePriority.UseForeColor = false;
            this.txtDevoluzValore3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore3.Text = "_";
            this.txtDevoluzValore3.TextAlignment = TextAlignment.BottomRight;
            this.txtDevoluzValore3.WordWrap = false;
            // 
            // txtDevoluzDiritto3
            // 
            this.txtDevoluzDiritto3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzDiritto3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzDiritto3.Location = new Point(342, 173);
            this.txtDevoluzDiritto3.Name = "txtDevoluzDiritto3";
            this.txtDevoluzDiritto3.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto3.Size = new Size(33, 25);
            this.txtDevoluzDiritto3.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto3.StylePriority.UseFont = false;
            this.txtDevoluzDiritto3.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto3.Text = "_";
            this.txtDevoluzDiritto3.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzDiritto3.WordWrap = false;
            // 
            // txtDevoluzAgevolaz3
            // 
            this.txtDevoluzAgevolaz3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzAgevolaz3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzAgevolaz3.Location = new Point(542, 173);
            this.txtDevoluzAgevolaz3.Name = "txtDevoluzAgevolaz3";
            this.txtDevoluzAgevolaz3.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz3.Size = new Size(33, 25);
            this.txtDevoluzAgevolaz3.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz3.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz3.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz3.Text = "_";
            this.txtDevoluzAgevolaz3.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzAgevolaz3.WordWrap = false;
            // 
            // txtDevoluzValore1
            // 
            this.txtDevoluzValore1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzValore1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzValore1.Location = new Point(400, 108);
            this.txtDevoluzValore1.Name = "txtDevoluzValore1";
            this.txtDevoluzValore1.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore1.Size = new Size(125, 25);
            this.txtDevoluzValore1.StyleName = "xrControlStyle1";
            this.txtDevoluzValore1.StylePriority.UseFont = false;
            this.txtDevoluzValore1.StylePriority.UseForeColor = false;
            this.txtDevoluzValore1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore1.Text = "_";
            this.txtDevoluzValore1.TextAlignment = TextAlignment.BottomRight;
            this.txtDevoluzValore1.WordWrap = false;
            // 
            // txtDevoluzDiritto1
            // 
            this.txtDevoluzDiritto1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzDiritto1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzDiritto1.Location = new Point(342, 108);
            this.txtDevoluzDiritto1.Name = "txtDevoluzDiritto1";
            this.txtDevoluzDiritto1.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto1.Size = new Size(33, 25);
            this.txtDevoluzDiritto1.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto1.StylePriority.UseFont = false;
            this.txtDevoluzDiritto1.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto1.Text = "_";
            this.txtDevoluzDiritto1.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzDiritto1.WordWrap = false;
            // 
            // txtDevoluzAgevolaz1
            // 
            this.txtDevoluzAgevolaz1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzAgevolaz1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzAgevolaz1.Location = new Point(542, 108);
            this.txtDevoluzAgevolaz1.Name = "txtDevoluzAgevolaz1";
            this.txtDevoluzAgevolaz1.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz1.Size = new Size(33, 25);
            this.txtDevoluzAgevolaz1.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz1.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz1.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz1.Text = "_";
            this.txtDevoluzAgevolaz1.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzAgevolaz1.WordWrap = false;
            // 
            // txtDevoluzValore2
            // 
            this.txtDevoluzValore2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzValore2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzValore2.Location = new Point(400, 140);
            this.txtDevoluzValore2.Name = "txtDevoluzValore2";
            this.txtDevoluzValore2.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore2.Size = new Size(125, 25);
            this.txtDevoluzValore2.StyleName = "xrControlStyle1";
            this.txtDevoluzValore2.StylePriority.UseFont = false;
            this.txtDevoluzValore2.StylePriority.UseForeColor = false;
            this.txtDevoluzValore2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore2.Text = "_";
            this.txtDevoluzValore2.TextAlignment = TextAlignment.BottomRight;
            this.txtDevoluzValore2.WordWrap = false;
            // 
            // txtDevoluzDiritto2
            // 
            this.txtDevoluzDiritto2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzDiritto2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzDiritto2.Location = new Point(342, 140);
            this.txtDevoluzDiritto2.Name = "txtDevoluzDiritto2";
            this.txtDevoluzDiritto2.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto2.Size = new Size(33, 25);
            this.txtDevoluzDiritto2.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto2.StylePriority.UseFont = false;
            this.txtDevoluzDiritto2.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto2.Text = "_";
            this.txtDevoluzDiritto2.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzDiritto2.WordWrap = false;
            // 
            // txtDevoluzAgevolaz2
            // 
            this.txtDevoluzAgevolaz2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzAgevolaz2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzAgevolaz2.Location = new Point(542, 140);
            this.txtDevoluzAgevolaz2.Name = "txtDevoluzAgevolaz2";
            this.txtDevoluzAgevolaz2.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz2.Size = new Size(33, 25);
            this.txtDevoluzAgevolaz2.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz2.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz2.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz2.Text = "_";
            this.txtDevoluzAgevolaz2.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzAgevolaz2.WordWrap = false;
            // 
            // txtTipoCespite
            // 
            this.txtTipoCespite.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtTipoCespite.ForeColor = SystemColors.ControlText;
            this.txtTipoCespite.Location = new Point(58, 0);
            this.txtTipoCespite.Name = "txtTipoCespite";
            this.txtTipoCespite.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTipoCespite.Size = new Size(50, 25);
            this.txtTipoCespite.StyleName = "xrControlStyle1";
            this.txtTipoCespite.StylePriority.UseFont = false;
            this.txtTipoCespite.StylePriority.UseForeColor = false;
            this.txtTipoCespite.StylePriority.UseTextAlignment = false;
            this.txtTipoCespite.Text = "_";
            this.txtTipoCespite.TextAlignment = TextAlignment.BottomLeft;
            this.txtTipoCespite.WordWrap = false;
            // 
            // txtDescrizione
            // 
            this.txtDescrizione.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDescrizione.ForeColor = SystemColors.ControlText;
            this.txtDescrizione.Location = new Point(133, 0);
            this.txtDescrizione.Name = "txtDescrizione";
            this.txtDescrizione.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDescrizione.Size = new Size(567, 25);
            this.txtDescrizione.StyleName = "xrControlStyle1";
            this.txtDescrizione.StylePriority.UseFont = false;
            this.txtDescrizione.StylePriority.UseForeColor = false;
            this.txtDescrizione.StylePriority.UseTextAlignment = false;
            this.txtDescrizione.Text = "_";
            this.txtDescrizione.TextAlignment = TextAlignment.BottomLeft;
            this.txtDescrizione.WordWrap = false;
            // 
            // txtCodDiritto
            // 
            this.txtCodDiritto.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtCodDiritto.ForeColor = SystemColors.ControlText;
            this.txtCodDiritto.Location = new Point(210, 48);
            this.txtCodDiritto.Name = "txtCodDiritto";
            this.txtCodDiritto.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodDiritto.Size = new Size(33, 25);
            this.txtCodDiritto.StyleName = "xrControlStyle1";
            this.txtCodDiritto.StylePriority.UseFont = false;
            this.txtCodDiritto.StylePriority.UseForeColor = false;
            this.txtCodDiritto.StylePriority.UseTextAlignment = false;
            this.txtCodDiritto.Text = "_";
            this.txtCodDiritto.WordWrap = false;
            // 
            // txtImpostaEstero
            // 
            this.txtImpostaEstero.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtImpostaEstero.ForeColor = SystemColors.ControlText;
            this.txtImpostaEstero.Location = new Point(300, 48);
            this.txtImpostaEstero.Name = "txtImpostaEstero";
            this.txtImpostaEstero.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtImpostaEstero.Size = new Size(108, 25);
            this.txtImpostaEstero.StyleName = "xrControlStyle1";
            this.txtImpostaEstero.StylePriority.UseFont = false;
            this.txtImpostaEstero.StylePriority.UseForeColor = false;
            this.txtImpostaEstero.StylePriority.UseTextAlignment = false;
            this.txtImpostaEstero.Text = "_";
            this.txtImpostaEstero.TextAlignment = TextAlignment.BottomRight;
            this.txtImpostaEstero.WordWrap = false;
            // 
            // txtValore
            // 
            this.txtValore.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtValore.ForeColor = SystemColors.ControlText;
            this.txtValore.Location = new Point(437, 48);
            this.txtValore.Name = "txtValore";
            this.txtValore.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValore.Size = new Size(111, 25);
            this.txtValore.StyleName = "xrControlStyle1";
            this.txtValore.StylePriority.UseFont = false;
            this.txtValore.StylePriority.UseForeColor = false;
            this.txtValore.StylePriority.UseTextAlignment = false;
            this.txtValore.Text = "_";
            this.txtValore.TextAlignment = TextAlignment.BottomRight;
            this.txtValore.WordWrap = false;
            // 
            // txtPossessoD
            // 
            this.txtPossessoD.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtPossessoD.ForeColor = SystemColors.ControlText;
            this.txtPossessoD.Location = new Point(133, 48);
            this.txtPossessoD.Name = "txtPossessoD";
            this.txtPossessoD.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoD.Size = new Size(67, 25);
            this.txtPossessoD.StyleName = "xrControlStyle1";
            this.txtPossessoD.StylePriority.UseFont = false;
            this.txtPossessoD.StylePriority.UseForeColor = false;
            this.txtPossessoD.StylePriority.UseTextAlignment = false;
            this.txtPossessoD.Text = "_";
            this.txtPossessoD.TextAlignment = TextAlignment.BottomLeft;
            this.txtPossessoD.WordWrap = false;
            // 
            // txtPossessoN
            // 
            this.txtPossessoN.AnchorVertical = VerticalAnchorStyles.Top;
            this.txtPossessoN.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtPossessoN.ForeColor = SystemColors.ControlText;
            this.txtPossessoN.Location = new Point(52, 48);
            this.txtPossessoN.Name = "txtPossessoN";
            this.txtPossessoN.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoN.Size = new Size(65, 25);
            this.txtPossessoN.StyleName = "xrControlStyle1";
            this.txtPossessoN.StylePriority.UseFont = false;
            this.txtPossessoN.StylePriority.UseForeColor = false;
            this.txtPossessoN.StylePriority.UseTextAlignment = false;
            this.txtPossessoN.Text = "_";
            this.txtPossessoN.TextAlignment = TextAlignment.BottomRight;
            this.txtPossessoN.WordWrap = false;
            // 
            // txtBeneEstero
            // 
            this.txtBeneEstero.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtBeneEstero.ForeColor = SystemColors.ControlText;
            this.txtBeneEstero.Location = new Point(260, 48);
            this.txtBeneEstero.Name = "txtBeneEstero";
            this.txtBeneEstero.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtBeneEstero.Size = new Size(33, 25);
            this.txtBeneEstero.StyleName = "xrControlStyle1";
            this.txtBeneEstero.StylePriority.UseFont = false;
            this.txtBeneEstero.StylePriority.UseForeColor = false;
            this.txtBeneEstero.StylePriority.UseTextAlignment = false;
            this.txtBeneEstero.Text = "_";
            this.txtBeneEstero.WordWrap = false;
            // 
            // txtDevoluzRiduzioni3
            // 
            this.txtDevoluzRiduzioni3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRiduzioni3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRiduzioni3.Location = new Point(608, 173);
            this.txtDevoluzRiduzioni3.Name = "txtDevoluzRiduzioni3";
            this.txtDevoluzRiduzioni3.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni3.Size = new Size(33, 25);
            this.txtDevoluzRiduzioni3.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni3.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni3.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni3.Text = "_";
            this.txtDevoluzRiduzioni3.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzRiduzioni3.WordWrap = false;
            // 
            // txtDevoluzRiduzioni1
            // 
            this.txtDevoluzRiduzioni1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRiduzioni1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRiduzioni1.Location = new Point(608, 108);
            this.txtDevoluzRiduzioni1.Name = "txtDevoluzRiduzioni1";
            this.txtDevoluzRiduzioni1.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni1.Size = new Size(33, 25);
            this.txtDevoluzRiduzioni1.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni1.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni1.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni1.Text = "_";
            this.txtDevoluzRiduzioni1.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzRiduzioni1.WordWrap = false;
            // 
            // txtDevoluzRiduzioni2
            // 
            this.txtDevoluzRiduzioni2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRiduzioni2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRiduzioni2.Location = new Point(608, 140);
            this.txtDevoluzRiduzioni2.Name = "txtDevoluzRiduzioni2";
            this.txtDevoluzRiduzioni2.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni2.Size = new Size(33, 25);
            this.txtDevoluzRiduzioni2.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni2.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni2.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni2.Text = "_";
            this.txtDevoluzRiduzioni2.TextAlignment = TextAlignment.BottomCenter;
            this.txtDevoluzRiduzioni2.WordWrap = false;
            // 
            // txtValorePrecSucc
            // 
            this.txtValorePrecSucc.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtValorePrecSucc.ForeColor = SystemColors.ControlText;
            this.txtValorePrecSucc.Location = new Point(575, 48);
            this.txtValorePrecSucc.Name = "txtValorePrecSucc";
            this.txtValorePrecSucc.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValorePrecSucc.Size = new Size(111, 25);
            this.txtValorePrecSucc.StyleName = "xrControlStyle1";
            this.txtValorePrecSucc.StylePriority.UseFont = false;
            this.txtValorePrecSucc.StylePriority.UseForeColor = false;
            this.txtValorePrecSucc.StylePriority.UseTextAlignment = false;
            this.txtValorePrecSucc.Text = "_";
            this.txtValorePrecSucc.TextAlignment = TextAlignment.BottomRight;
            this.txtValorePrecSucc.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new XRControl[] {
            this.txtModulo,
            this.txtCodiceFiscaleDeCuius});
            this.PageHeader.Height = 175;
            this.PageHeader.Name = "PageHeader";
            this.PageHeader.Padding = new PaddingInfo(0, 0, 0, 0, 100F);
            this.PageHeader.TextAlignment = TextAlignment.TopLeft;
            // 
            // txtModulo
            // 
            this.txtModulo.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtModulo.ForeColor = SystemColors.ControlText;
            this.txtModulo.Location = new Point(642, 117);
            this.txtModulo.Name = "txtModulo";
            this.txtModulo.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo.Size = new Size(42, 25);
            this.txtModulo.StyleName = "xrControlStyle1";
            this.txtModulo.StylePriority.UseFont = false;
            this.txtModulo.StylePriority.UseForeColor = false;
            this.txtModulo.StylePriority.UseTextAlignment = false;
            this.txtModulo.Text = "_";
            this.txtModulo.TextAlignment = TextAlignment.TopLeft;
            this.txtModulo.WordWrap = false;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtCodiceFiscaleDeCuius.ForeColor = SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new Point(250, 70);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new Size(325, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.Text = "1234567890123456789012345678901234567890";
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.xrControlStyle1.ForeColor = SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // SRQuadroER
            // 
            this.Bands.AddRange(new Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 22, 100, 100);
            this.StyleSheet.AddRange(new XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();
        }

        #endregion

        /// <summary>
        /// SetFields reads this value, so it must be set before that call to take effect.
        /// </summary>
        public FontStyle FontStyleText
        {
            get { return m_FontStyleText; }
            set { m_FontStyleText = value; }
        }

        #region SetFields

        /// <summary>
        /// pIndexModulo selects the module and pIndexRendite the record inside it. The module
        /// number is printed 1-based with three digits: pIndexModulo 0 prints "001" and 11 prints
        /// "012".
        /// </summary>
        public void SetFields(Fornitura pFornitura, int pIndexModulo, int pIndexRendite)
        {
            txtCodiceFiscaleDeCuius.Text =
                pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            txtCodiceFiscaleDeCuius.Font =
                new Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleText);
            // Text and font are assigned before LabelSpaced is called, so it receives the final
            // values.
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);

            txtModulo.Font = new Font(txtModulo.Font, m_FontStyleText);
            txtModulo.Text = string.Format("{0:000}", pIndexModulo + 1);
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtModulo, "mod", 21);

            // The header is filled even when this guard fails. In that case every detail label
            // keeps "_" and is shown blank after the final loop.
            if ((pFornitura.DichiarazioneSpecified) &&
                (pFornitura.Dichiarazione.QuadroERSpecified))
            {
                #region Blocco 1
                Dichiarazione_SUC_TypeModuloRendite r = new Dichiarazione_SUC_TypeModuloRendite();
                // Neither index is checked here; an index outside the module or record range
                // throws from the indexer.
                r = pFornitura.Dichiarazione.QuadroER[pIndexModulo][pIndexRendite];

                // TipoCespite is written only when flagged as specified; otherwise the label keeps
                // "_".
                if (r.TipoCespiteSpecified == true) txtTipoCespite.Text = r.TipoCespite.ToString();
                txtDescrizione.Text = r.Descrizione;
                txtPossessoN.Text = r.Possesso.PossessoNumeratore;
                txtPossessoD.Text = r.Possesso.PossessoDenominatore;
                // Printed code is the XmlEnumAttribute name of the enum member, i.e. the value
                // used in the XML, not the C# identifier. The [0] indexing throws if the member
                // has no such attribute.
                if (r.CodiceDiritto_PSpecified == true)
                    txtCodDiritto.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciDirittoNonImmobili).GetMember(r.CodiceDiritto_P.ToString())[0].
                    GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                txtValore.Text = r.Valore;
                txtValorePrecSucc.Text = r.ValorePrecSucc;
                txtBeneEstero.Text = Utils.CheckBoolean(r.BeniEsteri.BeneSitoEstero);
                txtImpostaEstero.Text = r.BeniEsteri.ImpostaVersataEstero;

                #endregion

                #region Blocco 2
                // Block 2 runs only when the record carries DevoluzioneER and its Devoluzione list
                // is flagged as specified.
                if (r.DevoluzioneERSpecified == true)
                {
                    DevoluzioneNonImmobili_Type Non_Immobili = new DevoluzioneNonImmobili_Type();
                    DevoluzioneNonImmobili_TypeDevoluzione devolNI = new DevoluzioneNonImmobili_TypeDevoluzione();
                    Non_Immobili = r.DevoluzioneER;
                    if (Non_Immobili.DevoluzioneSpecified == true)
                    {
                        txtDevoluzContinuazione.Text = Utils.CheckBoolean(Non_Immobili.Continuazione);

                        System.Collections.Generic.List<DevoluzioneNonImmobili_TypeDevoluzione> listDevoluzione =
                            new System.Collections.Generic.List<DevoluzioneNonImmobili_TypeDevoluzione>();
                        // 1-based counter that chooses the row for each entry. Entries past the
                        // third match no case and are not printed: a list of five fills rows 1 to
                        // 3 and drops entries 4 and 5.
                        int nrDevoluzione = 1;

                        listDevoluzione = Non_Immobili.Devoluzione;
                        foreach (DevoluzioneNonImmobili_TypeDevoluzione Devoluzione in listDevoluzione)
                        {
                            IdentificazioneRigo_Type identSogg = new IdentificazioneRigo_Type();
                            identSogg = Devoluzione.IdentificazioneSoggetto;

                            switch (nrDevoluzione)
                            {
                                case 1:
                                    txtDevoluzRigo1.Text = identSogg.Rigo;
                                    txtDevoluzMod1.Text = identSogg.Modulo;
                                    txtDevoluzAgevolaz1.Text = Devoluzione.Agevolazioni;
                                    txtDevoluzQuotaN1.Text = Devoluzione.Quota.QuotaElementi.QuotaNumeratore;
                                    txtDevoluzQuotaD1.Text = Devoluzione.Quota.QuotaElementi.QuotaDenominatore;

                                    // Same XmlEnumAttribute lookup as for CodiceDiritto_P, but on
                                    // the devolution rights enum; if the flag is not set, the
                                    // label keeps "_".
                                    if (Devoluzione.CodiceDiritto_RipSpecified == true)
                                        txtDevoluzDiritto1.Text =
                                            ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(Devoluzione.CodiceDiritto_Rip.ToString())[0].
                                            GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;

                                    txtDevoluzValore1.Text = PrintUtils.ValoreQuota(Devoluzione.Quota.QuotaValore);

                                    // Reduction code also prints its XmlEnumAttribute name; if the
                                    // flag is not set, the label keeps "_" and shows blank.
                                    if (Devoluzione.RiduzioniSpecified == true)
                                        txtDevoluzRiduzioni1.Text =
                                            ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(Devoluzione.Riduzioni.ToString())[0].
                                            GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;

                                    if (Devoluzione.Agevolazioni != null)
                                        txtDevoluzAgevolaz1.Text = Devoluzione.Agevolazioni;

                                    break;

                                // Same mapping as case 1, written to the row-2 labels.
                                case 2:
                                    txtDevoluzRigo2.Text = identSogg.Rigo;
                                    txtDevoluzMod2.Text = identSogg.Modulo;
                                    txtDevoluzAgevolaz2.Text = Devoluzione.Agevolazioni;
                                    txtDevoluzQuotaN2.Text = Devoluzione.Quota.QuotaElementi.QuotaNumeratore;
                                    txtDevoluzQuotaD2.Text = Devoluzione.Quota.QuotaElementi.QuotaDenominatore;

                                    if (Devoluzione.CodiceDiritto_RipSpecified == true)
                                        txtDevoluzDiritto2.Text =
                                            ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(Devoluzione.CodiceDiritto_Rip.ToString())[0].
                                            GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;

                                    txtDevoluzValore2.Text = PrintUtils.ValoreQuota(Devoluzione.Quota.QuotaValore);

                                    if (Devoluzione.RiduzioniSpecified == true)
                                        txtDevoluzRiduzioni2.Text =
                                            ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(Devoluzione.Riduzioni.ToString())[0].
                                            GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;

                                    if (Devoluzione.Agevolazioni != null)
                                        txtDevoluzAgevolaz2.Text = Devoluzione.Agevolazioni;

                                    break;

                                // Same mapping as case 1, written to the row-3 labels.
                                case 3:
                                    txtDevoluzRigo3.Text = identSogg.Rigo;
                                    txtDevoluzMod3.Text = identSogg.Modulo;
                                    txtDevoluzAgevolaz3.Text = Devoluzione.Agevolazioni;
                                    txtDevoluzQuotaN3.Text = Devoluzione.Quota.QuotaElementi.QuotaNumeratore;
                                    txtDevoluzQuotaD3.Text = Devoluzione.Quota.QuotaElementi.QuotaDenominatore;

                                    if (Devoluzione.CodiceDiritto_RipSpecified == true)
                                        txtDevoluzDiritto3.Text =
                                            ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(Devoluzione.CodiceDiritto_Rip.ToString())[0].
                                            GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;

                                    txtDevoluzValore3.Text = PrintUtils.ValoreQuota(Devoluzione.Quota.QuotaValore);

                                    if (Devoluzione.RiduzioniSpecified == true)
                                        txtDevoluzRiduzioni3.Text =
                                            ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(Devoluzione.Riduzioni.ToString())[0].
                                            GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;

                                    if (Devoluzione.Agevolazioni != null)
                                        txtDevoluzAgevolaz3.Text = Devoluzione.Agevolazioni;

                                    break;
                            }

                            identSogg = null;
                            // Advanced after every entry, including those beyond the third, so
                            // later entries never reuse a row.
                            nrDevoluzione++;
                        }
                    }
                    Non_Immobili = null;
                }
                #endregion
            }
            #region Controllo FontPer tutti gi XRLabel all?interno del detail

            // Runs whether or not data was found. The exact type check skips any control that is
            // not exactly XRLabel, including subclasses.
            foreach (Object ctrl in this.Bands[BandKind.Detail].Controls)
            {
                if(ctrl.GetType() == typeof(XRLabel))
                {
                    XRLabel lbl = (XRLabel)ctrl;
                    // Both an empty text and the designer placeholder "_" become a single space,
                    // so no underscore is printed in empty fields.
                    if (lbl.Text == string.Empty || lbl.Text == "_")
                        lbl.Text = " ";

                    // Black overrides the designer's ControlText colour, and the font is rebuilt
                    // with the configured style at its current size.
                    lbl.ForeColor = Color.Black;
                    lbl.Font = new Font(lbl.Font, m_FontStyleText);
                    lbl.AnchorVertical = VerticalAnchorStyles.Top;

                    // Overflow test: if the measured width of the text in the current font exceeds
                    // the label's Width, the label becomes multi-line, grows or shrinks
                    // vertically, and aligns top-left.
                    int textWidth = TextRenderer.MeasureText(lbl.Text, lbl.Font).Width;
                    if (textWidth > lbl.Width)
                    {
                        lbl.WordWrap = true;
                        lbl.Multiline = true;
                        lbl.CanGrow = true;
                        lbl.CanShrink = true;
                        lbl.TextAlignment = TextAlignment.TopLeft;

                        // This Font constructor takes the size in points, so the label drops from
                        // 12pt to 6pt; NrLines then measures with the 6pt font.
                        lbl.Font = new Font(lbl.Font.Name, 6, m_FontStyleText);
                        // More than two estimated lines at 6pt shrinks the text once more to 5pt;
                        // there is no further step, so long text may still overflow.
                        if (NrLines(lbl) > 2)
                        {
                            lbl.Font = new Font(lbl.Font.Name, 5, m_FontStyleText);
                        }
                    }
                }
            }

            #endregion
        }

        /// <summary>
        /// Greedy word-wrap estimate. Words are added one by one to a running line, and the line is
        /// measured against a usable width of pLbl.Width - 50. The count starts at 1 and rises each
        /// time the running line reaches that width.
        /// </summary>
        private int NrLines(XRLabel pLbl)
        {
            int textWidth = 0;
            int Lines = 1;
            string[] words = pLbl.Text.Split(' ');
            string txt = string.Empty;
            foreach (string word in words)
            {
                txt += word + " ";

                // Each word is appended with a trailing space before measuring, so the space
                // counts toward the width.
                textWidth = TextRenderer.MeasureText(txt, pLbl.Font).Width;

                // For labels 50 units wide or narrower the threshold is zero or negative, so every
                // word adds a line. A 33-wide label holding "ab cd" gives threshold -17 and
                // returns 3, which triggers the 5pt font.
                if (textWidth >= pLbl.Width - 50)
                {
                    Lines++;
                    // When the width is strictly exceeded, the word that overflowed starts the
                    // next line (without its trailing space). When the width is met exactly, the
                    // next line starts empty.
                    if (textWidth > pLbl.Width - 50)
                        txt = word;
                    else
                        txt = string.Empty;
                }
            }
            // The count is an estimate from TextRenderer measurements, not the report engine's own
            // wrapping.
            return Lines;
        }
        #endregion 
    }
}
