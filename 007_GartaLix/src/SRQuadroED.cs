/*
 * Prints one liability entry of a succession declaration on a DevExpress report page. The page
 * header carries the deceased's tax code and the module number, and the detail band carries the
 * entry's fields and up to three apportionment rows. Set FontStyleText first, because SetFields
 * reads it while filling the labels. SetFields then copies data from a Fornitura into the labels
 * and finishes with a pass that blanks the detail labels left at their placeholder and applies the
 * style to them.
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
    /// Quadro ED - Passività: un dettaglio per ogni passività del modulo, con la ripartizione tra i soggetti.
    /// </summary>
    public class SRQuadroED : DevExpress.XtraReports.UI.XtraReport
    {
        #region membri
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Holds FontStyle.Regular (0) unless FontStyleText is set. SetFields applies it to the two
        /// header labels and to every detail label.
        /// </summary>
        private System.Drawing.FontStyle m_FontStyleText;
        private DevExpress.XtraReports.UI.DetailBand Detail;
        private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
        private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
        private DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
        private DevExpress.XtraReports.UI.XRLabel txtModulo;
        private DevExpress.XtraReports.UI.XRLabel txtTipo;
        private DevExpress.XtraReports.UI.XRLabel txtDescrizione;
        private DevExpress.XtraReports.UI.XRLabel txtEstremiDocumento;
        private DevExpress.XtraReports.UI.XRLabel txtDataDocumento;
        private DevExpress.XtraReports.UI.XRLabel txtPossessoN;
        private DevExpress.XtraReports.UI.XRLabel txtPossessoD;
        private DevExpress.XtraReports.UI.XRLabel txtValore;
        private DevExpress.XtraReports.UI.XRLabel txtCespiteQuadro;
        private DevExpress.XtraReports.UI.XRLabel txtCespiteRigo;
        private DevExpress.XtraReports.UI.XRLabel txtCespiteMod;
        private DevExpress.XtraReports.UI.XRLabel txtContinuazione;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz1Rigo;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz1Mod;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz1QuotaN;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz1QuotaD;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz1Valore;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz2Rigo;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz2Mod;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz2QuotaN;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz2QuotaD;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz2Valore;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz3Rigo;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz3Mod;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz3QuotaN;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz3QuotaD;
        private DevExpress.XtraReports.UI.XRLabel txtRipartiz3Valore;

        /// <summary>
        /// Each label turns off UseFont, UseForeColor and UseTextAlignment, so its own font, colour
        /// and alignment win over xrControlStyle1. Detail labels start at "_" so the closing pass
        /// in SetFields can tell which ones received no data.
        /// </summary>
        private void InitializeComponent()
        {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTipo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDescrizione = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEstremiDocumento = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDataDocumento = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPossessoN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPossessoD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtValore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCespiteQuadro = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCespiteRigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCespiteMod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtContinuazione = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz1Rigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz1Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz1QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz1QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz1Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz2Rigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz2Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz2QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz2QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz2Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz3Rigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz3Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz3QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz3QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRipartiz3Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtTipo,
            this.txtDescrizione,
            this.txtEstremiDocumento,
            this.txtDataDocumento,
            this.txtPossessoN,
            this.txtPossessoD,
            this.txtValore,
            this.txtCespiteQuadro,
            this.txtCespiteRigo,
            this.txtCespiteMod,
            this.txtContinuazione,
            this.txtRipartiz1Rigo,
            this.txtRipartiz1Mod,
            this.txtRipartiz1QuotaN,
            this.txtRipartiz1QuotaD,
            this.txtRipartiz1Valore,
            this.txtRipartiz2Rigo,
            this.txtRipartiz2Mod,
            this.txtRipartiz2QuotaN,
            this.txtRipartiz2QuotaD,
            this.txtRipartiz2Valore,
            this.txtRipartiz3Rigo,
            this.txtRipartiz3Mod,
            this.txtRipartiz3QuotaN,
            this.txtRipartiz3QuotaD,
            this.txtRipartiz3Valore});
            this.Detail.Height = 225;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtTipo
            // 
            this.txtTipo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtTipo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTipo.Location = new System.Drawing.Point(8, 8);
            this.txtTipo.Name = "txtTipo";
            this.txtTipo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTipo.Size = new System.Drawing.Size(33, 25);
            this.txtTipo.StyleName = "xrControlStyle1";
            this.txtTipo.StylePriority.UseFont = false;
            this.txtTipo.StylePriority.UseForeColor = false;
            this.txtTipo.StylePriority.UseTextAlignment = false;
            this.txtTipo.Text = "_";
            this.txtTipo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtTipo.WordWrap = false;
            // 
            // txtDescrizione
            // 
            this.txtDescrizione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDescrizione.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDescrizione.Location = new System.Drawing.Point(50, 8);
            this.txtDescrizione.Name = "txtDescrizione";
            this.txtDescrizione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDescrizione.Size = new System.Drawing.Size(400, 25);
            this.txtDescrizione.StyleName = "xrControlStyle1";
            this.txtDescrizione.StylePriority.UseFont = false;
            this.txtDescrizione.StylePriority.UseForeColor = false;
            this.txtDescrizione.StylePriority.UseTextAlignment = false;
            this.txtDescrizione.Text = "_";
            this.txtDescrizione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDescrizione.WordWrap = false;
            // 
            // txtEstremiDocumento
            // 
            this.txtEstremiDocumento.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEstremiDocumento.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEstremiDocumento.Location = new System.Drawing.Point(458, 8);
            this.txtEstremiDocumento.Name = "txtEstremiDocumento";
            this.txtEstremiDocumento.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEstremiDocumento.Size = new System.Drawing.Size(142, 25);
            this.txtEstremiDocumento.StyleName = "xrControlStyle1";
            this.txtEstremiDocumento.StylePriority.UseFont = false;
            this.txtEstremiDocumento.StylePriority.UseForeColor = false;
            this.txtEstremiDocumento.StylePriority.UseTextAlignment = false;
            this.txtEstremiDocumento.Text = "_";
            this.txtEstremiDocumento.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtEstremiDocumento.WordWrap = false;
            // 
            // txtDataDocumento
            // 
            this.txtDataDocumento.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDataDocumento.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDataDocumento.Location = new System.Drawing.Point(608, 8);
            this.txtDataDocumento.Name = "txtDataDocumento";
            this.txtDataDocumento.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataDocumento.Size = new System.Drawing.Size(92, 25);
            this.txtDataDocumento.StyleName = "xrControlStyle1";
            this.txtDataDocumento.StylePriority.UseFont = false;
            this.txtDataDocumento.StylePriority.UseForeColor = false;
            this.txtDataDocumento.StylePriority.UseTextAlignment = false;
            this.txtDataDocumento.Text = "_";
            this.txtDataDocumento.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDataDocumento.WordWrap = false;
            // 
            // txtPossessoN
            // 
            this.txtPossessoN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPossessoN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPossessoN.Location = new System.Drawing.Point(8, 50);
            this.txtPossessoN.Name = "txtPossessoN";
            this.txtPossessoN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoN.Size = new System.Drawing.Size(50, 25);
            this.txtPossessoN.StyleName = "xrControlStyle1";
            this.txtPossessoN.StylePriority.UseFont = false;
            this.txtPossessoN.StylePriority.UseForeColor = false;
            this.txtPossessoN.StylePriority.UseTextAlignment = false;
            this.txtPossessoN.Text = "_";
            this.txtPossessoN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtPossessoN.WordWrap = false;
            // 
            // txtPossessoD
            // 
            this.txtPossessoD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPossessoD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPossessoD.Location = new System.Drawing.Point(67, 50);
            this.txtPossessoD.Name = "txtPossessoD";
            this.txtPossessoD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoD.Size = new System.Drawing.Size(50, 25);
            this.txtPossessoD.StyleName = "xrControlStyle1";
            this.txtPossessoD.StylePriority.UseFont = false;
            this.txtPossessoD.StylePriority.UseForeColor = false;
            this.txtPossessoD.StylePriority.UseTextAlignment = false;
            this.txtPossessoD.Text = "_";
            this.txtPossessoD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtPossessoD.WordWrap = false;
            // 
            // txtValore
            // 
            this.txtValore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValore.Location = new System.Drawing.Point(125, 50);
            this.txtValore.Name = "txtValore";
            this.txtValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValore.Size = new System.Drawing.Size(142, 25);
            this.txtValore.StyleName = "xrControlStyle1";
            this.txtValore.StylePriority.UseFont = false;
            this.txtValore.StylePriority.UseForeColor = false;
            this.txtValore.StylePriority.UseTextAlignment = false;
            this.txtValore.Text = "_";
            this.txtValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtValore.WordWrap = false;
            // 
            // txtCespiteQuadro
            // 
            this.txtCespiteQuadro.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCespiteQuadro.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCespiteQuadro.Location = new System.Drawing.Point(300, 50);
            this.txtCespiteQuadro.Name = "txtCespiteQuadro";
            this.txtCespiteQuadro.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCespiteQuadro.Size = new System.Drawing.Size(42, 25);
            this.txtCespiteQuadro.StyleName = "xrControlStyle1";
            this.txtCespiteQuadro.StylePriority.UseFont = false;
            this.txtCespiteQuadro.StylePriority.UseForeColor = false;
            this.txtCespiteQuadro.StylePriority.UseTextAlignment = false;
            this.txtCespiteQuadro.Text = "_";
            this.txtCespiteQuadro.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtCespiteQuadro.WordWrap = false;
            // 
            // txtCespiteRigo
            // 
            this.txtCespiteRigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCespiteRigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCespiteRigo.Location = new System.Drawing.Point(350, 50);
            this.txtCespiteRigo.Name = "txtCespiteRigo";
            this.txtCespiteRigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCespiteRigo.Size = new System.Drawing.Size(42, 25);
            this.txtCespiteRigo.StyleName = "xrControlStyle1";
            this.txtCespiteRigo.StylePriority.UseFont = false;
            this.txtCespiteRigo.StylePriority.UseForeColor = false;
            this.txtCespiteRigo.StylePriority.UseTextAlignment = false;
            this.txtCespiteRigo.Text = "_";
            this.txtCespiteRigo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtCespiteRigo.WordWrap = false;
            // 
            // txtCespiteMod
            // 
            this.txtCespiteMod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCespiteMod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCespiteMod.Location = new System.Drawing.Point(400, 50);
            this.txtCespiteMod.Name = "txtCespiteMod";
            this.txtCespiteMod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCespiteMod.Size = new System.Drawing.Size(50, 25);
            this.txtCespiteMod.StyleName = "xrControlStyle1";
            this.txtCespiteMod.StylePriority.UseFont = false;
            this.txtCespiteMod.StylePriority.UseForeColor = false;
            this.txtCespiteMod.StylePriority.UseTextAlignment = false;
            this.txtCespiteMod.Text = "_";
            this.txtCespiteMod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtCespiteMod.WordWrap = false;
            // 
            // txtContinuazione
            // 
            this.txtContinuazione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtContinuazione.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtContinuazione.Location = new System.Drawing.Point(675, 50);
            this.txtContinuazione.Name = "txtContinuazione";
            this.txtContinuazione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtContinuazione.Size = new System.Drawing.Size(25, 25);
            this.txtContinuazione.StyleName = "xrControlStyle1";
            this.txtContinuazione.StylePriority.UseFont = false;
            this.txtContinuazione.StylePriority.UseForeColor = false;
            this.txtContinuazione.StylePriority.UseTextAlignment = false;
            this.txtContinuazione.Text = "_";
            this.txtContinuazione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtContinuazione.WordWrap = false;
            // 
            // txtRipartiz1Rigo
            // 
            this.txtRipartiz1Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz1Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz1Rigo.Location = new System.Drawing.Point(8, 92);
            this.txtRipartiz1Rigo.Name = "txtRipartiz1Rigo";
            this.txtRipartiz1Rigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz1Rigo.Size = new System.Drawing.Size(42, 25);
            this.txtRipartiz1Rigo.StyleName = "xrControlStyle1";
            this.txtRipartiz1Rigo.StylePriority.UseFont = false;
            this.txtRipartiz1Rigo.StylePriority.UseForeColor = false;
            this.txtRipartiz1Rigo.StylePriority.UseTextAlignment = false;
            this.txtRipartiz1Rigo.Text = "_";
            this.txtRipartiz1Rigo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz1Rigo.WordWrap = false;
            // 
            // txtRipartiz1Mod
            // 
            this.txtRipartiz1Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz1Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz1Mod.Location = new System.Drawing.Point(58, 92);
            this.txtRipartiz1Mod.Name = "txtRipartiz1Mod";
            this.txtRipartiz1Mod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz1Mod.Size = new System.Drawing.Size(50, 25);
            this.txtRipartiz1Mod.StyleName = "xrControlStyle1";
            this.txtRipartiz1Mod.StylePriority.UseFont = false;
            this.txtRipartiz1Mod.StylePriority.UseForeColor = false;
            this.txtRipartiz1Mod.StylePriority.UseTextAlignment = false;
            this.txtRipartiz1Mod.Text = "_";
            this.txtRipartiz1Mod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz1Mod.WordWrap = false;
            // 
            // txtRipartiz1QuotaN
            // 
            this.txtRipartiz1QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz1QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz1QuotaN.Location = new System.Drawing.Point(125, 92);
            this.txtRipartiz1QuotaN.Name = "txtRipartiz1QuotaN";
            this.txtRipartiz1QuotaN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz1QuotaN.Size = new System.Drawing.Size(50, 25);
            this.txtRipartiz1QuotaN.StyleName = "xrControlStyle1";
            this.txtRipartiz1QuotaN.StylePriority.UseFont = false;
            this.txtRipartiz1QuotaN.StylePriority.UseForeColor = false;
            this.txtRipartiz1QuotaN.StylePriority.UseTextAlignment = false;
            this.txtRipartiz1QuotaN.Text = "_";
            this.txtRipartiz1QuotaN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz1QuotaN.WordWrap = false;
            // 
            // txtRipartiz1QuotaD
            // 
            this.txtRipartiz1QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz1QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz1QuotaD.Location = new System.Drawing.Point(183, 92);
            this.txtRipartiz1QuotaD.Name = "txtRipartiz1QuotaD";
            this.txtRipartiz1QuotaD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz1QuotaD.Size = new System.Drawing.Size(50, 25);
            this.txtRipartiz1QuotaD.StyleName = "xrControlStyle1";
            this.txtRipartiz1QuotaD.StylePriority.UseFont = false;
            this.txtRipartiz1QuotaD.StylePriority.UseForeColor = false;
            this.txtRipartiz1QuotaD.StylePriority.UseTextAlignment = false;
            this.txtRipartiz1QuotaD.Text = "_";
            this.txtRipartiz1QuotaD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz1QuotaD.WordWrap = false;
            // 
            // txtRipartiz1Valore
            // 
            this.txtRipartiz1Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz1Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz1Valore.Location = new System.Drawing.Point(250, 92);
            this.txtRipartiz1Valore.Name = "txtRipartiz1Valore";
            this.txtRipartiz1Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz1Valore.Size = new System.Drawing.Size(175, 25);
            this.txtRipartiz1Valore.StyleName = "xrControlStyle1";
            this.txtRipartiz1Valore.StylePriority.UseFont = false;
            this.txtRipartiz1Valore.StylePriority.UseForeColor = false;
            this.txtRipartiz1Valore.StylePriority.UseTextAlignment = false;
            this.txtRipartiz1Valore.Text = "_";
            this.txtRipartiz1Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtRipartiz1Valore.WordWrap = false;
            // 
            // txtRipartiz2Rigo
            // 
            this.txtRipartiz2Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz2Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz2Rigo.Location = new System.Drawing.Point(8, 134);
            this.txtRipartiz2Rigo.Name = "txtRipartiz2Rigo";
            this.txtRipartiz2Rigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz2Rigo.Size = new System.Drawing.Size(42, 25);
            this.txtRipartiz2Rigo.StyleName = "xrControlStyle1";
            this.txtRipartiz2Rigo.StylePriority.UseFont = false;
            this.txtRipartiz2Rigo.StylePriority.UseForeColor = false;
            this.txtRipartiz2Rigo.StylePriority.UseTextAlignment = false;
            this.txtRipartiz2Rigo.Text = "_";
            this.txtRipartiz2Rigo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz2Rigo.WordWrap = false;
            // 
            // txtRipartiz2Mod
            // 
            this.txtRipartiz2Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz2Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz2Mod.Location = new System.Drawing.Point(58, 134);
            this.txtRipartiz2Mod.Name = "txtRipartiz2Mod";
            this.txtRipartiz2Mod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz2Mod.Size = new System.Drawing.Size(50, 25);
            this.txtRipartiz2Mod.StyleName = "xrControlStyle1";
            this.txtRipartiz2Mod.StylePriority.UseFont = false;
            this.txtRipartiz2Mod.StylePriority.UseForeColor = false;
            this.txtRipartiz2Mod.StylePriority.UseTextAlignment = false;
            this.txtRipartiz2Mod.Text = "_";
            this.txtRipartiz2Mod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz2Mod.WordWrap = false;
            // 
            // txtRipartiz2QuotaN
            // 
            this.txtRipartiz2QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz2QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz2QuotaN.Location = new System.Drawing.Point(125, 134);
            this.txtRipartiz2QuotaN.Name = "txtRipartiz2QuotaN";
            this.txtRipartiz2QuotaN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz2QuotaN.Size = new System.Drawing.Size(50, 25);
            this.txtRipartiz2QuotaN.StyleName = "xrControlStyle1";
            this.txtRipartiz2QuotaN.StylePriority.UseFont = false;
            this.txtRipartiz2QuotaN.StylePriority.UseForeColor = false;
            this.txtRipartiz2QuotaN.StylePriority.UseTextAlignment = false;
            this.txtRipartiz2QuotaN.Text = "_";
            this.txtRipartiz2QuotaN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz2QuotaN.WordWrap = false;
            // 
            // txtRipartiz2QuotaD
            // 
            this.txtRipartiz2QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz2QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz2QuotaD.Location = new System.Drawing.Point(183, 134);
            this.txtRipartiz2QuotaD.Name = "txtRipartiz2QuotaD";
            this.txtRipartiz2QuotaD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz2QuotaD.Size = new System.Drawing.Size(50, 25);
            this.txtRipartiz2QuotaD.StyleName = "xrControlStyle1";
            this.txtRipartiz2QuotaD.StylePriority.UseFont = false;
            this.txtRipartiz2QuotaD.StylePriority.UseForeColor = false;
            this.txtRipartiz2QuotaD.StylePriority.UseTextAlignment = false;
            this.txtRipartiz2QuotaD.Text = "_";
            this.txtRipartiz2QuotaD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz2QuotaD.WordWrap = false;
            // 
            // txtRipartiz2Valore
            // 
            this.txtRipartiz2Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz2Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz2Valore.Location = new System.Drawing.Point(250, 134);
            this.txtRipartiz2Valore.Name = "txtRipartiz2Valore";
            this.txtRipartiz2Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz2Valore.Size = new System.Drawing.Size(175, 25);
            this.txtRipartiz2Valore.StyleName = "xrControlStyle1";
            this.txtRipartiz2Valore.StylePriority.UseFont = false;
            this.txtRipartiz2Valore.StylePriority.UseForeColor = false;
            this.txtRipartiz2Valore.StylePriority.UseTextAlignment = false;
            this.txtRipartiz2Valore.Text = "_";
            this.txtRipartiz2Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtRipartiz2Valore.WordWrap = false;
            // 
            // txtRipartiz3Rigo
            // 
            this.txtRipartiz3Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz3Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz3Rigo.Location = new System.Drawing.Point(8, 176);
            this.txtRipartiz3Rigo.Name = "txtRipartiz3Rigo";
            this.txtRipartiz3Rigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz3Rigo.Size = new System.Drawing.Size(42, 25);
            this.txtRipartiz3Rigo.StyleName = "xrControlStyle1";
            this.txtRipartiz3Rigo.StylePriority.UseFont = false;
            this.txtRipartiz3Rigo.StylePriority.UseForeColor = false;
            this.txtRipartiz3Rigo.StylePriority.UseTextAlignment = false;
            this.txtRipartiz3Rigo.Text = "_";
            this.txtRipartiz3Rigo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz3Rigo.WordWrap = false;
            // 
            // txtRipartiz3Mod
            // 
            this.txtRipartiz3Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz3Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz3Mod.Location = new System.Drawing.Point(58, 176);
            this.txtRipartiz3Mod.Name = "txtRipartiz3Mod";
            this.txtRipartiz3Mod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz3Mod.Size = new System.Drawing.Size(50, 25);
            this.txtRipartiz3Mod.StyleName = "xrControlStyle1";
            this.txtRipartiz3Mod.StylePriority.UseFont = false;
            this.txtRipartiz3Mod.StylePriority.UseForeColor = false;
            this.txtRipartiz3Mod.StylePriority.UseTextAlignment = false;
            this.txtRipartiz3Mod.Text = "_";
            this.txtRipartiz3Mod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz3Mod.WordWrap = false;
            // 
            // txtRipartiz3QuotaN
            // 
            this.txtRipartiz3QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz3QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz3QuotaN.Location = new System.Drawing.Point(125, 176);
            this.txtRipartiz3QuotaN.Name = "txtRipartiz3QuotaN";
            this.txtRipartiz3QuotaN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz3QuotaN.Size = new System.Drawing.Size(50, 25);
            this.txtRipartiz3QuotaN.StyleName = "xrControlStyle1";
            this.txtRipartiz3QuotaN.StylePriority.UseFont = false;
            this.txtRipartiz3QuotaN.StylePriority.UseForeColor = false;
            this.txtRipartiz3QuotaN.StylePriority.UseTextAlignment = false;
            this.txtRipartiz3QuotaN.Text = "_";
            this.txtRipartiz3QuotaN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz3QuotaN.WordWrap = false;
            // 
            // txtRipartiz3QuotaD
            // 
            this.txtRipartiz3QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz3QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz3QuotaD.Location = new System.Drawing.Point(183, 176);
            this.txtRipartiz3QuotaD.Name = "txtRipartiz3QuotaD";
            this.txtRipartiz3QuotaD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz3QuotaD.Size = new System.Drawing.Size(50, 25);
            this.txtRipartiz3QuotaD.StyleName = "xrControlStyle1";
            this.txtRipartiz3QuotaD.StylePriority.UseFont = false;
            this.txtRipartiz3QuotaD.StylePriority.UseForeColor = false;
            this.txtRipartiz3QuotaD.StylePriority.UseTextAlignment = false;
            this.txtRipartiz3QuotaD.Text = "_";
            this.txtRipartiz3QuotaD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtRipartiz3QuotaD.WordWrap = false;
            // 
            // txtRipartiz3Valore
            // 
            this.txtRipartiz3Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRipartiz3Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRipartiz3Valore.Location = new System.Drawing.Point(250, 176);
            this.txtRipartiz3Valore.Name = "txtRipartiz3Valore";
            this.txtRipartiz3Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRipartiz3Valore.Size = new System.Drawing.Size(175, 25);
            this.txtRipartiz3Valore.StyleName = "xrControlStyle1";
            this.txtRipartiz3Valore.StylePriority.UseFont = false;
            this.txtRipartiz3Valore.StylePriority.UseForeColor = false;
            this.txtRipartiz3Valore.StylePriority.UseTextAlignment = false;
            this.txtRipartiz3Valore.Text = "_";
            this.txtRipartiz3Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtRipartiz3Valore.WordWrap = false;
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
            // SRQuadroED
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
        /// <summary>
        /// Changing this after SetFields has no effect on labels that are already filled.
        /// </summary>
        public System.Drawing.FontStyle FontStyleText { get => m_FontStyleText; set => m_FontStyleText = value; }
        #endregion

        #region Costruttori
        public SRQuadroED()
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

        /// <summary>
        /// pIndexModulo and pIndexPassivita are zero-based and pick
        /// QuadroED[pIndexModulo][pIndexPassivita]. The header is filled even when the declaration
        /// or the quadro is absent.
        /// </summary>
        public void SetFields(Fornitura pFornitura, int pIndexModulo, int pIndexPassivita)
        {
            this.txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            // Building a Font from the existing one keeps the family and size and replaces only
            // the style.
            this.txtCodiceFiscaleDeCuius.Font = new Font(this.txtCodiceFiscaleDeCuius.Font, this.m_FontStyleText);
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);

            this.txtModulo.Font = new Font(this.txtModulo.Font, this.m_FontStyleText);
            // The zero-based index is printed one-based and padded to three digits: 0 becomes
            // "001" and 11 becomes "012".
            this.txtModulo.Text = $"{pIndexModulo + 1:000}";
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtModulo, "mod", 21);

            if (pFornitura.DichiarazioneSpecified && pFornitura.Dichiarazione.QuadroEDSpecified)
            {
                Dichiarazione_SUC_TypeModuloPassivita passivita = pFornitura.Dichiarazione.QuadroED[pIndexModulo][pIndexPassivita];

                if (passivita.TipoSpecified)
                {
                    // Prints the XmlEnumAttribute name of the Tipo member instead of its C#
                    // identifier, so the printed code matches the serialized XML text. Every
                    // member of CodiciPassivita_Type therefore needs that attribute, because [0]
                    // on an empty attribute array throws.
                    this.txtTipo.Text = ((XmlEnumAttribute)typeof(CodiciPassivita_Type).GetMember(passivita.Tipo.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                }
                this.txtDescrizione.Text = passivita.Descrizione;
                this.txtEstremiDocumento.Text = passivita.EstremiDocumento;
                this.txtDataDocumento.Text = passivita.DataDocumento;

                // Labels in each group whose data is not specified keep "_" and end up blank after
                // the final pass.
                if (passivita.PossessoSpecified)
                {
                    this.txtPossessoN.Text = passivita.Possesso.PossessoNumeratore;
                    this.txtPossessoD.Text = passivita.Possesso.PossessoDenominatore;
                    this.txtValore.Text = passivita.Possesso.Valore;
                }

                if (passivita.ProgressivoCespiteSpecified)
                {
                    if (passivita.ProgressivoCespite.QuadroSpecified)
                    {
                        this.txtCespiteQuadro.Text = passivita.ProgressivoCespite.Quadro.ToString();
                    }
                    this.txtCespiteRigo.Text = passivita.ProgressivoCespite.Rigo;
                    this.txtCespiteMod.Text = passivita.ProgressivoCespite.Mod;
                }

                if (passivita.RipartizioneEDSpecified && passivita.RipartizioneED.RipartizioneSpecified)
                {
                    this.txtContinuazione.Text = Utils.CheckBoolean(passivita.RipartizioneED.Continuazione);

                    // Three printed rows, each with columns in this order: row, module, quota
                    // numerator, quota denominator, value.
                    XRLabel[,] righe = new XRLabel[,] {
                        { txtRipartiz1Rigo, txtRipartiz1Mod, txtRipartiz1QuotaN, txtRipartiz1QuotaD, txtRipartiz1Valore },
                        { txtRipartiz2Rigo, txtRipartiz2Mod, txtRipartiz2QuotaN, txtRipartiz2QuotaD, txtRipartiz2Valore },
                        { txtRipartiz3Rigo, txtRipartiz3Mod, txtRipartiz3QuotaN, txtRipartiz3QuotaD, txtRipartiz3Valore } };
                    int index = 0;
                    foreach (Ripartizione_TypeRipartizione item in passivita.RipartizioneED.Ripartizione)
                    {
                        // Only the first three entries are printed. With five entries, indexes 0
                        // to 2 are filled and the loop stops when index reaches 3.
                        if (index > 2) break;
                        righe[index, 0].Text = item.IdentificazioneSoggetto.Rigo;
                        righe[index, 1].Text = item.IdentificazioneSoggetto.Modulo;
                        righe[index, 2].Text = item.Quota.QuotaElementi.QuotaNumeratore;
                        righe[index, 3].Text = item.Quota.QuotaElementi.QuotaDenominatore;
                        righe[index, 4].Text = PrintUtils.ValoreQuota(item.Quota.QuotaValore);
                        index++;
                    }
                }
            }

            // The exact type comparison matches only XRLabel itself. Each matching label still
            // holding "" or "_" becomes a single space, so no placeholder underscore prints. The
            // colour is forced to black, replacing the designer's ControlText, and the chosen
            // style is applied. This pass also runs when the quadro is missing.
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
