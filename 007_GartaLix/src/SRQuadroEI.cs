/*
 * Fills one page of a DevExpress report for one module index with the deceased's tax code, a
 * three-digit module number and the cadastral transfer text of the EI section. The constructor
 * runs InitializeComponent, which puts the two short labels in the page header and one large text
 * label in the detail band. FontStyleText must be set before SetFields, which rebuilds the font of
 * all three labels from it and turns the detail label's colour to black.
 */
namespace GartaLix
{
    using System.Collections.Generic;
    using System.Drawing;
    using System.Windows.Forms;
    using System.Xml.Serialization;
    using DevExpress.XtraPrinting;
    using DevExpress.XtraReports.UI;

    /// <summary>
    /// Quadro EI - Dati per la voltura catastale: il testo del modulo.
    /// </summary>
    public class SRQuadroEI : DevExpress.XtraReports.UI.XtraReport
    {
        #region membri
        private System.ComponentModel.IContainer components;
        private System.Drawing.FontStyle m_FontStyleText;
        private DevExpress.XtraReports.UI.DetailBand Detail;
        private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
        private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
        private DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
        private DevExpress.XtraReports.UI.XRLabel txtModulo;
        private DevExpress.XtraReports.UI.XRLabel txtDatiPerVolturaCatastale;

        private void InitializeComponent()
        {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDatiPerVolturaCatastale = new DevExpress.XtraReports.UI.XRLabel();
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtDatiPerVolturaCatastale});
            this.Detail.Height = 625;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtDatiPerVolturaCatastale
            // 
            this.txtDatiPerVolturaCatastale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDatiPerVolturaCatastale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDatiPerVolturaCatastale.Location = new System.Drawing.Point(8, 8);
            this.txtDatiPerVolturaCatastale.Name = "txtDatiPerVolturaCatastale";
            this.txtDatiPerVolturaCatastale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDatiPerVolturaCatastale.Size = new System.Drawing.Size(692, 600);
            this.txtDatiPerVolturaCatastale.StyleName = "xrControlStyle1";
            this.txtDatiPerVolturaCatastale.StylePriority.UseFont = false;
            this.txtDatiPerVolturaCatastale.StylePriority.UseForeColor = false;
            this.txtDatiPerVolturaCatastale.StylePriority.UseTextAlignment = false;
            this.txtDatiPerVolturaCatastale.Text = "_";
            this.txtDatiPerVolturaCatastale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtDatiPerVolturaCatastale.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtCodiceFiscaleDeCuius,
            this.txtModulo});
            this.PageHeader.Height = 175;
            this.PageHeader.Name = "PageHeader";
            this.PageHeader.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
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
            this.txtCodiceFiscaleDeCuius.StylePriority.UseTextAlignment = false;
            this.txtCodiceFiscaleDeCuius.Text = "CodFisDeCuius";
            this.txtCodiceFiscaleDeCuius.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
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
            this.txtModulo.Text = "";
            this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtModulo.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            this.xrControlStyle1.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            // 
            // SRQuadroEI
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
        #endregion

        #region Proprietà
        public System.Drawing.FontStyle FontStyleText { get => m_FontStyleText; set => m_FontStyleText = value; }
        #endregion

        #region Costruttori
        public SRQuadroEI()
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
        #endregion

        public void SetFields(Fornitura pFornitura, int pIndexModulo)
        {
            this.txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            this.txtCodiceFiscaleDeCuius.Font = new Font(this.txtCodiceFiscaleDeCuius.Font, this.m_FontStyleText);
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);

            this.txtModulo.Font = new Font(this.txtModulo.Font, this.m_FontStyleText);
            // pIndexModulo is zero-based: index 0 prints 001 and index 11 prints 012.
            this.txtModulo.Text = $"{pIndexModulo + 1:000}";
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtModulo, "mod", 21);

            // Without both flags the detail label keeps its designer text "_", which the loop
            // below prints as a blank. With both flags, pIndexModulo must be a valid index into
            // QuadroEI.
            if (pFornitura.DichiarazioneSpecified && pFornitura.Dichiarazione.QuadroEISpecified)
            {
                this.txtDatiPerVolturaCatastale.Text = pFornitura.Dichiarazione.QuadroEI[pIndexModulo].DatiPerVolturaCatastale;
            }
            // The designer sets WordWrap to false; these settings let the long text wrap over
            // several lines and let the label grow past its 600-unit height.
            this.txtDatiPerVolturaCatastale.WordWrap = true;
            this.txtDatiPerVolturaCatastale.Multiline = true;
            this.txtDatiPerVolturaCatastale.CanGrow = true;

            // Only controls whose exact type is XRLabel are changed, because the GetType
            // comparison skips subclasses.
            foreach (object c in Bands[BandKind.Detail].Controls)
            {
                if (c.GetType() == typeof(XRLabel))
                {
                    XRLabel label = (XRLabel)c;
                    if (label.Text == string.Empty || label.Text == "_")
                    {
                        label.Text = " ";
                    }
                    label.ForeColor = Color.Black;
                    label.Font = new Font(label.Font, this.m_FontStyleText);
                }
            }
        }
    }
}
