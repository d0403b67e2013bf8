/*
 * Builds and fills a DevExpress report page for one building record of the EM section. The header
 * band holds the CodiceFiscaleDefunto text and a module number, and the detail band holds
 * fixed-position labels for cadastral data, possession, up to four Graffati rows and up to three
 * Devoluzione rows. The constructor lays out every label through InitializeComponent, each
 * starting with the placeholder text "_". A caller sets FontStyleText and then calls SetFields
 * with the data root, a zero-based record index and a layout code. SetFields fills the labels from
 * that record, then makes one pass over the detail band that blanks placeholders, forces black
 * text, applies the font style and shrinks labels whose text is too wide.
 */
namespace GartaLix
{
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Drawing.Printing;
    using System.Windows.Forms;
    using DevExpress.XtraPrinting;
    using DevExpress.XtraReports.UI;
    using System.Collections.Generic;
    using System.Xml.Serialization;

    /// <summary>
    /// Summary description for SRQuadroEM.
    /// </summary>
    public class SRQuadroEM : DevExpress.XtraReports.UI.XtraReport
    {
        private System.ComponentModel.IContainer components = null;
        private DevExpress.XtraReports.UI.DetailBand Detail;
        private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
        /// <summary>
        /// Public, unlike every other label here, so code outside the class can reach the header
        /// label directly; SetFields overwrites its Text and Font on each call.
        /// </summary>
        public DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
        private DevExpress.XtraReports.UI.XRLabel txtSubalterno01;
        private DevExpress.XtraReports.UI.XRLabel txtParticellaDen01;
        private DevExpress.XtraReports.UI.XRLabel txtParticellaNum01;
        private DevExpress.XtraReports.UI.XRLabel txtFoglio01;
        private DevExpress.XtraReports.UI.XRLabel txtSez01;
        private DevExpress.XtraReports.UI.XRLabel txtPossessoNumeratore;
        private DevExpress.XtraReports.UI.XRLabel txtPossessoDenominatore;
        private DevExpress.XtraReports.UI.XRLabel txtContinuazDevoluz;
        private DevExpress.XtraReports.UI.XRLabel txtParticellaDenom;
        private DevExpress.XtraReports.UI.XRLabel txtBeneAziendale;
        private DevExpress.XtraReports.UI.XRLabel txtCodiceDiritto;
        private DevExpress.XtraReports.UI.XRLabel txtPorzioneMateriale;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3QuotaD;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Rigo;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Agevolaz;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Valore;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Diritto;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3QuotaN;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Mod;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluz3Riduzioni;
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
        private DevExpress.XtraReports.UI.XRLabel txtDirittoAbitazione;
        private DevExpress.XtraReports.UI.XRLabel txtValore;
        private DevExpress.XtraReports.UI.XRLabel txtDeterminaRendita;
        private DevExpress.XtraReports.UI.XRLabel txtSezioneUrbana;
        private DevExpress.XtraReports.UI.XRLabel txtCorpoTavolare;
        private DevExpress.XtraReports.UI.XRLabel txtPartitaTavolare;
        private DevExpress.XtraReports.UI.XRLabel txtIndirizzo;
        private DevExpress.XtraReports.UI.XRLabel txtComuneCatastaleCod;
        private DevExpress.XtraReports.UI.XRLabel txtComuneCatastale;
        private DevExpress.XtraReports.UI.XRLabel txtCodiceComune;
        private DevExpress.XtraReports.UI.XRLabel txtComuneAmmin;
        private DevExpress.XtraReports.UI.XRLabel txtProvincia;
        private DevExpress.XtraReports.UI.XRLabel txtRenditaCatastale;
        private DevExpress.XtraReports.UI.XRLabel txtCategoria;
        private DevExpress.XtraReports.UI.XRLabel txtClasse;
        private DevExpress.XtraReports.UI.XRLabel txtZonaCensuaria;
        private DevExpress.XtraReports.UI.XRLabel txtSubalterno;
        private DevExpress.XtraReports.UI.XRLabel txtContinuazGraffate;
        private DevExpress.XtraReports.UI.XRLabel txtSubalterno04;
        private DevExpress.XtraReports.UI.XRLabel txtParticellaDen04;
        private DevExpress.XtraReports.UI.XRLabel txtParticellaNum04;
        private DevExpress.XtraReports.UI.XRLabel txtFoglio04;
        private DevExpress.XtraReports.UI.XRLabel txtSez04;
        private DevExpress.XtraReports.UI.XRLabel txtSubalterno03;
        private DevExpress.XtraReports.UI.XRLabel txtParticellaDen03;
        private DevExpress.XtraReports.UI.XRLabel txtParticellaNum03;
        private DevExpress.XtraReports.UI.XRLabel txtFoglio03;
        private DevExpress.XtraReports.UI.XRLabel txtSez03;
        private DevExpress.XtraReports.UI.XRLabel txtSubalterno02;
        private DevExpress.XtraReports.UI.XRLabel txtParticellaDen02;
        private DevExpress.XtraReports.UI.XRLabel txtParticellaNum02;
        private DevExpress.XtraReports.UI.XRLabel txtFoglio02;
        private DevExpress.XtraReports.UI.XRLabel txtSez02;
        private DevExpress.XtraReports.UI.XRLabel txtParticellaNum;
        private DevExpress.XtraReports.UI.XRLabel txtFoglio;
        private DevExpress.XtraReports.UI.XRLabel txtConsistenza;
        private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
        private XRLabel txtModulo;
        private XRLabel txtValorePrecSucc;
        /// <summary>
        /// Backing field for FontStyleText. SetFields applies it to both header labels and to every
        /// XRLabel in the detail band. Until a caller assigns it, it holds the enum default of 0,
        /// which is FontStyle.Regular.
        /// </summary>
        private FontStyle m_FontStyleText;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            // Only an explicit Dispose call passes disposing as true. The null check covers the
            // case where no designer components were ever added to the container.
            if (disposing && components != null)
            {
                components.Dispose();
            }
            // The base report is disposed in every case, including when disposing is false.
            base.Dispose(disposing);
        }

        /// <summary>
        /// Creates every label, adds each to the Detail or PageHeader band, and sets its position,
        /// size, bold Arial 12 font and placeholder "_". StylePriority.UseFont and UseForeColor are
        /// false on each label, so the label's own ControlText colour and font win over
        /// xrControlStyle1, which sets ActiveCaption. The Detail.Controls list is what the last
        /// loop in SetFields walks. A label that is created but not added there never gets the
        /// blank, colour and shrink handling. The report margins are 100 on the left, top and
        /// bottom and 33 on the right.
        /// </summary>
        private void InitializeComponent()
        {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtValorePrecSucc = new DevExpress.XtraReports.UI.XRLabel();
            this.txtConsistenza = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticellaNum = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtContinuazGraffate = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticellaDen04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticellaNum04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSez04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticellaDen03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticellaNum03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSez03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticellaDen02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticellaNum02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSez02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRenditaCatastale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCategoria = new DevExpress.XtraReports.UI.XRLabel();
            this.txtClasse = new DevExpress.XtraReports.UI.XRLabel();
            this.txtZonaCensuaria = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticellaDen01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticellaNum01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSez01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPossessoNumeratore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPossessoDenominatore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtContinuazDevoluz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticellaDenom = new DevExpress.XtraReports.UI.XRLabel();
            this.txtBeneAziendale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceDiritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPorzioneMateriale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Rigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Agevolaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Diritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Riduzioni = new DevExpress.XtraReports.UI.XRLabel();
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
            this.txtDirittoAbitazione = new DevExpress.XtraReports.UI.XRLabel();
            this.txtValore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeterminaRendita = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezioneUrbana = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCorpoTavolare = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPartitaTavolare = new DevExpress.XtraReports.UI.XRLabel();
            this.txtIndirizzo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneCatastaleCod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneCatastale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceComune = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneAmmin = new DevExpress.XtraReports.UI.XRLabel();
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
            this.txtConsistenza,
            this.txtParticellaNum,
            this.txtFoglio,
            this.txtContinuazGraffate,
            this.txtSubalterno04,
            this.txtParticellaDen04,
            this.txtParticellaNum04,
            this.txtFoglio04,
            this.txtSez04,
            this.txtSubalterno03,
            this.txtParticellaDen03,
            this.txtParticellaNum03,
            this.txtFoglio03,
            this.txtSez03,
            this.txtSubalterno02,
            this.txtParticellaDen02,
            this.txtParticellaNum02,
            this.txtFoglio02,
            this.txtSez02,
            this.txtRenditaCatastale,
            this.txtCategoria,
            this.txtClasse,
            this.txtZonaCensuaria,
            this.txtSubalterno,
            this.txtSubalterno01,
            this.txtParticellaDen01,
            this.txtParticellaNum01,
            this.txtFoglio01,
            this.txtSez01,
            this.txtPossessoNumeratore,
            this.txtPossessoDenominatore,
            this.txtContinuazDevoluz,
            this.txtParticellaDenom,
            this.txtBeneAziendale,
            this.txtCodiceDiritto,
            this.txtPorzioneMateriale,
            this.txtDevoluz3QuotaD,
            this.txtDevoluz3Rigo,
            this.txtDevoluz3Agevolaz,
            this.txtDevoluz3Valore,
            this.txtDevoluz3Diritto,
            this.txtDevoluz3QuotaN,
            this.txtDevoluz3Mod,
            this.txtDevoluz3Riduzioni,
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
            this.txtDirittoAbitazione,
            this.txtValore,
            this.txtDeterminaRendita,
            this.txtSezioneUrbana,
            this.txtCorpoTavolare,
            this.txtPartitaTavolare,
            this.txtIndirizzo,
            this.txtComuneCatastaleCod,
            this.txtComuneCatastale,
            this.txtCodiceComune,
            this.txtComuneAmmin,
            this.txtProvincia});
            this.Detail.Height = 494;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.StylePriority.UseTextAlignment = false;
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            // 
            // txtValorePrecSucc
            // 
            this.txtValorePrecSucc.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValorePrecSucc.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValorePrecSucc.Location = new System.Drawing.Point(267, 219);
            this.txtValorePrecSucc.Name = "txtValorePrecSucc";
            this.txtValorePrecSucc.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValorePrecSucc.Size = new System.Drawing.Size(125, 25);
            this.txtValorePrecSucc.StyleName = "xrControlStyle1";
            this.txtValorePrecSucc.StylePriority.UseFont = false;
            this.txtValorePrecSucc.StylePriority.UseForeColor = false;
            this.txtValorePrecSucc.StylePriority.UseTextAlignment = false;
            this.txtValorePrecSucc.Text = "_";
            this.txtValorePrecSucc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtValorePrecSucc.WordWrap = false;
            // 
            // txtConsistenza
            // 
            this.txtConsistenza.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtConsistenza.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtConsistenza.Location = new System.Drawing.Point(420, 125);
            this.txtConsistenza.Name = "txtConsistenza";
            this.txtConsistenza.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtConsistenza.Size = new System.Drawing.Size(125, 25);
            this.txtConsistenza.StyleName = "xrControlStyle1";
            this.txtConsistenza.StylePriority.UseFont = false;
            this.txtConsistenza.StylePriority.UseForeColor = false;
            this.txtConsistenza.StylePriority.UseTextAlignment = false;
            this.txtConsistenza.Text = "_";
            this.txtConsistenza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtConsistenza.WordWrap = false;
            // 
            // txtParticellaNum
            // 
            this.txtParticellaNum.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticellaNum.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticellaNum.Location = new System.Drawing.Point(506, 94);
            this.txtParticellaNum.Name = "txtParticellaNum";
            this.txtParticellaNum.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticellaNum.Size = new System.Drawing.Size(92, 25);
            this.txtParticellaNum.StyleName = "xrControlStyle1";
            this.txtParticellaNum.StylePriority.UseFont = false;
            this.txtParticellaNum.StylePriority.UseForeColor = false;
            this.txtParticellaNum.StylePriority.UseTextAlignment = false;
            this.txtParticellaNum.Text = "_";
            this.txtParticellaNum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtParticellaNum.WordWrap = false;
            // 
            // txtFoglio
            // 
            this.txtFoglio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio.Location = new System.Drawing.Point(433, 94);
            this.txtFoglio.Name = "txtFoglio";
            this.txtFoglio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFoglio.Size = new System.Drawing.Size(61, 25);
            this.txtFoglio.StyleName = "xrControlStyle1";
            this.txtFoglio.StylePriority.UseFont = false;
            this.txtFoglio.StylePriority.UseForeColor = false;
            this.txtFoglio.StylePriority.UseTextAlignment = false;
            this.txtFoglio.Text = "_";
            this.txtFoglio.WordWrap = false;
            // 
            // txtContinuazGraffate
            // 
            this.txtContinuazGraffate.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtContinuazGraffate.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtContinuazGraffate.Location = new System.Drawing.Point(667, 346);
            this.txtContinuazGraffate.Name = "txtContinuazGraffate";
            this.txtContinuazGraffate.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtContinuazGraffate.Size = new System.Drawing.Size(25, 25);
            this.txtContinuazGraffate.StyleName = "xrControlStyle1";
            this.txtContinuazGraffate.StylePriority.UseFont = false;
            this.txtContinuazGraffate.StylePriority.UseForeColor = false;
            this.txtContinuazGraffate.StylePriority.UseTextAlignment = false;
            this.txtContinuazGraffate.Text = "_";
            this.txtContinuazGraffate.WordWrap = false;
            // 
            // txtSubalterno04
            // 
            this.txtSubalterno04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno04.Location = new System.Drawing.Point(575, 346);
            this.txtSubalterno04.Name = "txtSubalterno04";
            this.txtSubalterno04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSubalterno04.Size = new System.Drawing.Size(75, 25);
            this.txtSubalterno04.StyleName = "xrControlStyle1";
            this.txtSubalterno04.StylePriority.UseFont = false;
            this.txtSubalterno04.StylePriority.UseForeColor = false;
            this.txtSubalterno04.StylePriority.UseTextAlignment = false;
            this.txtSubalterno04.Text = "_";
            this.txtSubalterno04.WordWrap = false;
            // 
            // txtParticellaDen04
            // 
            this.txtParticellaDen04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticellaDen04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticellaDen04.Location = new System.Drawing.Point(450, 346);
            this.txtParticellaDen04.Name = "txtParticellaDen04";
            this.txtParticellaDen04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticellaDen04.Size = new System.Drawing.Size(83, 25);
            this.txtParticellaDen04.StyleName = "xrControlStyle1";
            this.txtParticellaDen04.StylePriority.UseFont = false;
            this.txtParticellaDen04.StylePriority.UseForeColor = false;
            this.txtParticellaDen04.StylePriority.UseTextAlignment = false;
            this.txtParticellaDen04.Text = "_";
            this.txtParticellaDen04.WordWrap = false;
            // 
            // txtParticellaNum04
            // 
            this.txtParticellaNum04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticellaNum04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticellaNum04.Location = new System.Drawing.Point(342, 346);
            this.txtParticellaNum04.Name = "txtParticellaNum04";
            this.txtParticellaNum04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticellaNum04.Size = new System.Drawing.Size(83, 25);
            this.txtParticellaNum04.StyleName = "xrControlStyle1";
            this.txtParticellaNum04.StylePriority.UseFont = false;
            this.txtParticellaNum04.StylePriority.UseForeColor = false;
            this.txtParticellaNum04.StylePriority.UseTextAlignment = false;
            this.txtParticellaNum04.Text = "_";
            this.txtParticellaNum04.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtParticellaNum04.WordWrap = false;
            // 
            // txtFoglio04
            // 
            this.txtFoglio04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio04.Location = new System.Drawing.Point(233, 346);
            this.txtFoglio04.Name = "txtFoglio04";
            this.txtFoglio04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFoglio04.Size = new System.Drawing.Size(83, 25);
            this.txtFoglio04.StyleName = "xrControlStyle1";
            this.txtFoglio04.StylePriority.UseFont = false;
            this.txtFoglio04.StylePriority.UseForeColor = false;
            this.txtFoglio04.StylePriority.UseTextAlignment = false;
            this.txtFoglio04.Text = "_";
            this.txtFoglio04.WordWrap = false;
            // 
            // txtSez04
            // 
            this.txtSez04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSez04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSez04.Location = new System.Drawing.Point(117, 346);
            this.txtSez04.Name = "txtSez04";
            this.txtSez04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSez04.Size = new System.Drawing.Size(83, 25);
            this.txtSez04.StyleName = "xrControlStyle1";
            this.txtSez04.StylePriority.UseFont = false;
            this.txtSez04.StylePriority.UseForeColor = false;
            this.txtSez04.StylePriority.UseTextAlignment = false;
            this.txtSez04.Text = "_";
            this.txtSez04.WordWrap = false;
            // 
            // txtSubalterno03
            // 
            this.txtSubalterno03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno03.Location = new System.Drawing.Point(575, 315);
            this.txtSubalterno03.Name = "txtSubalterno03";
            this.txtSubalterno03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSubalterno03.Size = new System.Drawing.Size(75, 25);
            this.txtSubalterno03.StyleName = "xrControlStyle1";
            this.txtSubalterno03.StylePriority.UseFont = false;
            this.txtSubalterno03.StylePriority.UseForeColor = false;
            this.txtSubalterno03.StylePriority.UseTextAlignment = false;
            this.txtSubalterno03.Text = "_";
            this.txtSubalterno03.WordWrap = false;
            // 
            // txtParticellaDen03
            // 
            this.txtParticellaDen03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticellaDen03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticellaDen03.Location = new System.Drawing.Point(450, 315);
            this.txtParticellaDen03.Name = "txtParticellaDen03";
            this.txtParticellaDen03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticellaDen03.Size = new System.Drawing.Size(83, 25);
            this.txtParticellaDen03.StyleName = "xrControlStyle1";
            this.txtParticellaDen03.StylePriority.UseFont = false;
            this.txtParticellaDen03.StylePriority.UseForeColor = false;
            this.txtParticellaDen03.StylePriority.UseTextAlignment = false;
            this.txtParticellaDen03.Text = "_";
            this.txtParticellaDen03.WordWrap = false;
            // 
            // txtParticellaNum03
            // 
            this.txtParticellaNum03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticellaNum03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticellaNum03.Location = new System.Drawing.Point(342, 315);
            this.txtParticellaNum03.Name = "txtParticellaNum03";
            this.txtParticellaNum03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticellaNum03.Size = new System.Drawing.Size(83, 25);
            this.txtParticellaNum03.StyleName = "xrControlStyle1";
            this.txtParticellaNum03.StylePriority.UseFont = false;
            this.txtParticellaNum03.StylePriority.UseForeColor = false;
            this.txtParticellaNum03.StylePriority.UseTextAlignment = false;
            this.txtParticellaNum03.Text = "_";
            this.txtParticellaNum03.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtParticellaNum03.WordWrap = false;
            // 
            // txtFoglio03
            // 
            this.txtFoglio03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio03.Location = new System.Drawing.Point(233, 315);
            this.txtFoglio03.Name = "txtFoglio03";
            this.txtFoglio03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFoglio03.Size = new System.Drawing.Size(83, 25);
            this.txtFoglio03.StyleName = "xrControlStyle1";
            this.txtFoglio03.StylePriority.UseFont = false;
            this.txtFoglio03.StylePriority.UseForeColor = false;
            this.txtFoglio03.StylePriority.UseTextAlignment = false;
            this.txtFoglio03.Text = "_";
            this.txtFoglio03.WordWrap = false;
            // 
            // txtSez03
            // 
            this.txtSez03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSez03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSez03.Location = new System.Drawing.Point(117, 315);
            this.txtSez03.Name = "txtSez03";
            this.txtSez03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSez03.Size = new System.Drawing.Size(83, 25);
            this.txtSez03.StyleName = "xrControlStyle1";
            this.txtSez03.StylePriority.UseFont = false;
            this.txtSez03.StylePriority.UseForeColor = false;
            this.txtSez03.StylePriority.UseTextAlignment = false;
            this.txtSez03.Text = "_";
            this.txtSez03.WordWrap = false;
            // 
            // txtSubalterno02
            // 
            this.txtSubalterno02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno02.Location = new System.Drawing.Point(575, 283);
            this.txtSubalterno02.Name = "txtSubalterno02";
            this.txtSubalterno02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSubalterno02.Size = new System.Drawing.Size(75, 25);
            this.txtSubalterno02.StyleName = "xrControlStyle1";
            this.txtSubalterno02.StylePriority.UseFont = false;
            this.txtSubalterno02.StylePriority.UseForeColor = false;
            this.txtSubalterno02.StylePriority.UseTextAlignment = false;
            this.txtSubalterno02.Text = "_";
            this.txtSubalterno02.WordWrap = false;
            // 
            // txtParticellaDen02
            // 
            this.txtParticellaDen02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticellaDen02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticellaDen02.Location = new System.Drawing.Point(450, 283);
            this.txtParticellaDen02.Name = "txtParticellaDen02";
            this.txtParticellaDen02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticellaDen02.Size = new System.Drawing.Size(83, 25);
            this.txtParticellaDen02.StyleName = "xrControlStyle1";
            this.txtParticellaDen02.StylePriority.UseFont = false;
            this.txtParticellaDen02.StylePriority.UseForeColor = false;
            this.txtParticellaDen02.StylePriority.UseTextAlignment = false;
            this.txtParticellaDen02.Text = "_";
            this.txtParticellaDen02.WordWrap = false;
            // 
            // txtParticellaNum02
            // 
            this.txtParticellaNum02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticellaNum02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticellaNum02.Location = new System.Drawing.Point(342, 283);
            this.txtParticellaNum02.Name = "txtParticellaNum02";
            this.txtParticellaNum02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticellaNum02.Size = new System.Drawing.Size(83, 25);
            this.txtParticellaNum02.StyleName = "xrControlStyle1";
            this.txtParticellaNum02.StylePriority.UseFont = false;
            this.txtParticellaNum02.StylePriority.UseForeColor = false;
            this.txtParticellaNum02.StylePriority.UseTextAlignment = false;
            this.txtParticellaNum02.Text = "_";
            this.txtParticellaNum02.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtParticellaNum02.WordWrap = false;
            // 
            // txtFoglio02
            // 
            this.txtFoglio02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio02.Location = new System.Drawing.Point(233, 283);
            this.txtFoglio02.Name = "txtFoglio02";
            this.txtFoglio02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFoglio02.Size = new System.Drawing.Size(83, 25);
            this.txtFoglio02.StyleName = "xrControlStyle1";
            this.txtFoglio02.StylePriority.UseFont = false;
            this.txtFoglio02.StylePriority.UseForeColor = false;
            this.txtFoglio02.StylePriority.UseTextAlignment = false;
            this.txtFoglio02.Text = "_";
            this.txtFoglio02.WordWrap = false;
            // 
            // txtSez02
            // 
            this.txtSez02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSez02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSez02.Location = new System.Drawing.Point(117, 283);
            this.txtSez02.Name = "txtSez02";
            this.txtSez02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSez02.Size = new System.Drawing.Size(83, 25);
            this.txtSez02.StyleName = "xrControlStyle1";
            this.txtSez02.StylePriority.UseFont = false;
            this.txtSez02.StylePriority.UseForeColor = false;
            this.txtSez02.StylePriority.UseTextAlignment = false;
            this.txtSez02.Text = "_";
            this.txtSez02.WordWrap = false;
            // 
            // txtRenditaCatastale
            // 
            this.txtRenditaCatastale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRenditaCatastale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRenditaCatastale.Location = new System.Drawing.Point(558, 125);
            this.txtRenditaCatastale.Name = "txtRenditaCatastale";
            this.txtRenditaCatastale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRenditaCatastale.Size = new System.Drawing.Size(138, 25);
            this.txtRenditaCatastale.StyleName = "xrControlStyle1";
            this.txtRenditaCatastale.StylePriority.UseFont = false;
            this.txtRenditaCatastale.StylePriority.UseForeColor = false;
            this.txtRenditaCatastale.StylePriority.UseTextAlignment = false;
            this.txtRenditaCatastale.Text = "_";
            this.txtRenditaCatastale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtRenditaCatastale.WordWrap = false;
            // 
            // txtCategoria
            // 
            this.txtCategoria.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCategoria.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCategoria.Location = new System.Drawing.Point(242, 125);
            this.txtCategoria.Multiline = true;
            this.txtCategoria.Name = "txtCategoria";
            this.txtCategoria.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCategoria.Size = new System.Drawing.Size(92, 25);
            this.txtCategoria.StyleName = "xrControlStyle1";
            this.txtCategoria.StylePriority.UseFont = false;
            this.txtCategoria.StylePriority.UseForeColor = false;
            this.txtCategoria.StylePriority.UseTextAlignment = false;
            this.txtCategoria.Text = "_";
            this.txtCategoria.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtCategoria.WordWrap = false;
            // 
            // txtClasse
            // 
            this.txtClasse.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtClasse.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtClasse.Location = new System.Drawing.Point(338, 125);
            this.txtClasse.Name = "txtClasse";
            this.txtClasse.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtClasse.Size = new System.Drawing.Size(83, 25);
            this.txtClasse.StyleName = "xrControlStyle1";
            this.txtClasse.StylePriority.UseFont = false;
            this.txtClasse.StylePriority.UseForeColor = false;
            this.txtClasse.StylePriority.UseTextAlignment = false;
            this.txtClasse.Text = "_";
            this.txtClasse.WordWrap = false;
            // 
            // txtZonaCensuaria
            // 
            this.txtZonaCensuaria.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtZonaCensuaria.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtZonaCensuaria.Location = new System.Drawing.Point(150, 125);
            this.txtZonaCensuaria.Name = "txtZonaCensuaria";
            this.txtZonaCensuaria.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtZonaCensuaria.Size = new System.Drawing.Size(83, 25);
            this.txtZonaCensuaria.StyleName = "xrControlStyle1";
            this.txtZonaCensuaria.StylePriority.UseFont = false;
            this.txtZonaCensuaria.StylePriority.UseForeColor = false;
            this.txtZonaCensuaria.StylePriority.UseTextAlignment = false;
            this.txtZonaCensuaria.Text = "_";
            this.txtZonaCensuaria.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtZonaCensuaria.WordWrap = false;
            // 
            // txtSubalterno
            // 
            this.txtSubalterno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno.Location = new System.Drawing.Point(62, 125);
            this.txtSubalterno.Name = "txtSubalterno";
            this.txtSubalterno.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSubalterno.Size = new System.Drawing.Size(83, 25);
            this.txtSubalterno.StyleName = "xrControlStyle1";
            this.txtSubalterno.StylePriority.UseFont = false;
            this.txtSubalterno.StylePriority.UseForeColor = false;
            this.txtSubalterno.StylePriority.UseTextAlignment = false;
            this.txtSubalterno.Text = "_";
            this.txtSubalterno.WordWrap = false;
            // 
            // txtSubalterno01
            // 
            this.txtSubalterno01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno01.Location = new System.Drawing.Point(575, 250);
            this.txtSubalterno01.Name = "txtSubalterno01";
            this.txtSubalterno01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSubalterno01.Size = new System.Drawing.Size(75, 25);
            this.txtSubalterno01.StyleName = "xrControlStyle1";
            this.txtSubalterno01.StylePriority.UseFont = false;
            this.txtSubalterno01.StylePriority.UseForeColor = false;
            this.txtSubalterno01.StylePriority.UseTextAlignment = false;
            this.txtSubalterno01.Text = "_";
            this.txtSubalterno01.WordWrap = false;
            // 
            // txtParticellaDen01
            // 
            this.txtParticellaDen01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticellaDen01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticellaDen01.Location = new System.Drawing.Point(450, 250);
            this.txtParticellaDen01.Name = "txtParticellaDen01";
            this.txtParticellaDen01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticellaDen01.Size = new System.Drawing.Size(83, 25);
            this.txtParticellaDen01.StyleName = "xrControlStyle1";
            this.txtParticellaDen01.StylePriority.UseFont = false;
            this.txtParticellaDen01.StylePriority.UseForeColor = false;
            this.txtParticellaDen01.StylePriority.UseTextAlignment = false;
            this.txtParticellaDen01.Text = "_";
            this.txtParticellaDen01.WordWrap = false;
            // 
            // txtParticellaNum01
            // 
            this.txtParticellaNum01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticellaNum01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticellaNum01.Location = new System.Drawing.Point(342, 250);
            this.txtParticellaNum01.Name = "txtParticellaNum01";
            this.txtParticellaNum01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticellaNum01.Size = new System.Drawing.Size(83, 25);
            this.txtParticellaNum01.StyleName = "xrControlStyle1";
            this.txtParticellaNum01.StylePriority.UseFont = false;
            this.txtParticellaNum01.StylePriority.UseForeColor = false;
            this.txtParticellaNum01.StylePriority.UseTextAlignment = false;
            this.txtParticellaNum01.Text = "_";
            this.txtParticellaNum01.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtParticellaNum01.WordWrap = false;
            // 
            // txtFoglio01
            // 
            this.txtFoglio01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio01.Location = new System.Drawing.Point(233, 250);
            this.txtFoglio01.Name = "txtFoglio01";
            this.txtFoglio01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFoglio01.Size = new System.Drawing.Size(83, 25);
            this.txtFoglio01.StyleName = "xrControlStyle1";
            this.txtFoglio01.StylePriority.UseFont = false;
            this.txtFoglio01.StylePriority.UseForeColor = false;
            this.txtFoglio01.StylePriority.UseTextAlignment = false;
            this.txtFoglio01.Text = "_";
            this.txtFoglio01.WordWrap = false;
            // 
            // txtSez01
            // 
            this.txtSez01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSez01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSez01.Location = new System.Drawing.Point(117, 250);
            this.txtSez01.Name = "txtSez01";
            this.txtSez01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSez01.Size = new System.Drawing.Size(83, 25);
            this.txtSez01.StyleName = "xrControlStyle1";
            this.txtSez01.StylePriority.UseFont = false;
            this.txtSez01.StylePriority.UseForeColor = false;
            this.txtSez01.StylePriority.UseTextAlignment = false;
            this.txtSez01.Text = "_";
            this.txtSez01.WordWrap = false;
            // 
            // txtPossessoNumeratore
            // 
            this.txtPossessoNumeratore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPossessoNumeratore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPossessoNumeratore.Location = new System.Drawing.Point(60, 172);
            this.txtPossessoNumeratore.Name = "txtPossessoNumeratore";
            this.txtPossessoNumeratore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoNumeratore.Size = new System.Drawing.Size(142, 25);
            this.txtPossessoNumeratore.StyleName = "xrControlStyle1";
            this.txtPossessoNumeratore.StylePriority.UseFont = false;
            this.txtPossessoNumeratore.StylePriority.UseForeColor = false;
            this.txtPossessoNumeratore.StylePriority.UseTextAlignment = false;
            this.txtPossessoNumeratore.Text = "_";
            this.txtPossessoNumeratore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtPossessoNumeratore.WordWrap = false;
            // 
            // txtPossessoDenominatore
            // 
            this.txtPossessoDenominatore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPossessoDenominatore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPossessoDenominatore.Location = new System.Drawing.Point(220, 172);
            this.txtPossessoDenominatore.Name = "txtPossessoDenominatore";
            this.txtPossessoDenominatore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoDenominatore.Size = new System.Drawing.Size(150, 25);
            this.txtPossessoDenominatore.StyleName = "xrControlStyle1";
            this.txtPossessoDenominatore.StylePriority.UseFont = false;
            this.txtPossessoDenominatore.StylePriority.UseForeColor = false;
            this.txtPossessoDenominatore.StylePriority.UseTextAlignment = false;
            this.txtPossessoDenominatore.Text = "_";
            this.txtPossessoDenominatore.WordWrap = false;
            // 
            // txtContinuazDevoluz
            // 
            this.txtContinuazDevoluz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtContinuazDevoluz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtContinuazDevoluz.Location = new System.Drawing.Point(667, 469);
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
            // txtParticellaDenom
            // 
            this.txtParticellaDenom.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticellaDenom.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticellaDenom.Location = new System.Drawing.Point(607, 94);
            this.txtParticellaDenom.Name = "txtParticellaDenom";
            this.txtParticellaDenom.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticellaDenom.Size = new System.Drawing.Size(90, 25);
            this.txtParticellaDenom.StyleName = "xrControlStyle1";
            this.txtParticellaDenom.StylePriority.UseFont = false;
            this.txtParticellaDenom.StylePriority.UseForeColor = false;
            this.txtParticellaDenom.StylePriority.UseTextAlignment = false;
            this.txtParticellaDenom.Text = "_";
            this.txtParticellaDenom.WordWrap = false;
            // 
            // txtBeneAziendale
            // 
            this.txtBeneAziendale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtBeneAziendale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtBeneAziendale.Location = new System.Drawing.Point(483, 172);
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
            // txtCodiceDiritto
            // 
            this.txtCodiceDiritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceDiritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceDiritto.Location = new System.Drawing.Point(403, 172);
            this.txtCodiceDiritto.Name = "txtCodiceDiritto";
            this.txtCodiceDiritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceDiritto.Size = new System.Drawing.Size(42, 25);
            this.txtCodiceDiritto.StyleName = "xrControlStyle1";
            this.txtCodiceDiritto.StylePriority.UseFont = false;
            this.txtCodiceDiritto.StylePriority.UseForeColor = false;
            this.txtCodiceDiritto.StylePriority.UseTextAlignment = false;
            this.txtCodiceDiritto.Text = "_";
            this.txtCodiceDiritto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtCodiceDiritto.WordWrap = false;
            // 
            // txtPorzioneMateriale
            // 
            this.txtPorzioneMateriale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPorzioneMateriale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPorzioneMateriale.Location = new System.Drawing.Point(235, 94);
            this.txtPorzioneMateriale.Name = "txtPorzioneMateriale";
            this.txtPorzioneMateriale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPorzioneMateriale.Size = new System.Drawing.Size(83, 25);
            this.txtPorzioneMateriale.StyleName = "xrControlStyle1";
            this.txtPorzioneMateriale.StylePriority.UseFont = false;
            this.txtPorzioneMateriale.StylePriority.UseForeColor = false;
            this.txtPorzioneMateriale.StylePriority.UseTextAlignment = false;
            this.txtPorzioneMateriale.Text = "_";
            this.txtPorzioneMateriale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPorzioneMateriale.WordWrap = false;
            // 
            // txtDevoluz3QuotaD
            // 
            this.txtDevoluz3QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3QuotaD.Location = new System.Drawing.Point(250, 469);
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
            this.txtDevoluz3Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Rigo.Location = new System.Drawing.Point(75, 469);
            this.txtDevoluz3Rigo.Name = "txtDevoluz3Rigo";
            this.txtDevoluz3Rigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Rigo.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz3Rigo.StyleName = "xrControlStyle1";
            this.txtDevoluz3Rigo.StylePriority.UseFont = false;
            this.txtDevoluz3Rigo.StylePriority.UseForeColor = false;
            this.txtDevoluz3Rigo.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Rigo.Text = "_";
            this.txtDevoluz3Rigo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluz3Rigo.WordWrap = false;
            // 
            // txtDevoluz3Agevolaz
            // 
            this.txtDevoluz3Agevolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Agevolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Agevolaz.Location = new System.Drawing.Point(548, 469);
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
            this.txtDevoluz3Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Valore.Location = new System.Drawing.Point(398, 469);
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
            this.txtDevoluz3Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Diritto.Location = new System.Drawing.Point(342, 469);
            this.txtDevoluz3Diritto.Name = "txtDevoluz3Diritto";
            this.txtDevoluz3Diritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Diritto.Size = new System.Drawing.Size(42, 25);
            this.txtDevoluz3Diritto.StyleName = "xrControlStyle1";
            this.txtDevoluz3Diritto.StylePriority.UseFont = false;
            this.txtDevoluz3Diritto.StylePriority.UseForeColor = false;
            this.txtDevoluz3Diritto.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Diritto.Text = "_";
            this.txtDevoluz3Diritto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluz3Diritto.WordWrap = false;
            // 
            // txtDevoluz3QuotaN
            // 
            this.txtDevoluz3QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3QuotaN.Location = new System.Drawing.Point(175, 469);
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
            this.txtDevoluz3Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Mod.Location = new System.Drawing.Point(119, 469);
            this.txtDevoluz3Mod.Name = "txtDevoluz3Mod";
            this.txtDevoluz3Mod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Mod.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz3Mod.StyleName = "xrControlStyle1";
            this.txtDevoluz3Mod.StylePriority.UseFont = false;
            this.txtDevoluz3Mod.StylePriority.UseForeColor = false;
            this.txtDevoluz3Mod.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Mod.Text = "_";
            this.txtDevoluz3Mod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluz3Mod.WordWrap = false;
            // 
            // txtDevoluz3Riduzioni
            // 
            this.txtDevoluz3Riduzioni.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Riduzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Riduzioni.Location = new System.Drawing.Point(615, 469);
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
            // txtDevoluz2QuotaD
            // 
            this.txtDevoluz2QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2QuotaD.Location = new System.Drawing.Point(250, 437);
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
            this.txtDevoluz2Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Rigo.Location = new System.Drawing.Point(75, 437);
            this.txtDevoluz2Rigo.Name = "txtDevoluz2Rigo";
            this.txtDevoluz2Rigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Rigo.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz2Rigo.StyleName = "xrControlStyle1";
            this.txtDevoluz2Rigo.StylePriority.UseFont = false;
            this.txtDevoluz2Rigo.StylePriority.UseForeColor = false;
            this.txtDevoluz2Rigo.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Rigo.Text = "_";
            this.txtDevoluz2Rigo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluz2Rigo.WordWrap = false;
            // 
            // txtDevoluz2Agevolaz
            // 
            this.txtDevoluz2Agevolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Agevolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Agevolaz.Location = new System.Drawing.Point(548, 437);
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
            this.txtDevoluz2Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Valore.Location = new System.Drawing.Point(398, 438);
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
            this.txtDevoluz2Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Diritto.Location = new System.Drawing.Point(342, 437);
            this.txtDevoluz2Diritto.Name = "txtDevoluz2Diritto";
            this.txtDevoluz2Diritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Diritto.Size = new System.Drawing.Size(42, 25);
            this.txtDevoluz2Diritto.StyleName = "xrControlStyle1";
            this.txtDevoluz2Diritto.StylePriority.UseFont = false;
            this.txtDevoluz2Diritto.StylePriority.UseForeColor = false;
            this.txtDevoluz2Diritto.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Diritto.Text = "_";
            this.txtDevoluz2Diritto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluz2Diritto.WordWrap = false;
            // 
            // txtDevoluz2QuotaN
            // 
            this.txtDevoluz2QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2QuotaN.Location = new System.Drawing.Point(175, 437);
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
            this.txtDevoluz2Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Mod.Location = new System.Drawing.Point(119, 437);
            this.txtDevoluz2Mod.Name = "txtDevoluz2Mod";
            this.txtDevoluz2Mod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Mod.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz2Mod.StyleName = "xrControlStyle1";
            this.txtDevoluz2Mod.StylePriority.UseFont = false;
            this.txtDevoluz2Mod.StylePriority.UseForeColor = false;
            this.txtDevoluz2Mod.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Mod.Text = "_";
            this.txtDevoluz2Mod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluz2Mod.WordWrap = false;
            // 
            // txtDevoluz2Riduzioni
            // 
            this.txtDevoluz2Riduzioni.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Riduzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Riduzioni.Location = new System.Drawing.Point(615, 437);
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
            this.txtDevoluz1QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1QuotaD.Location = new System.Drawing.Point(250, 408);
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
            this.txtDevoluz1Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Rigo.Location = new System.Drawing.Point(75, 408);
            this.txtDevoluz1Rigo.Name = "txtDevoluz1Rigo";
            this.txtDevoluz1Rigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Rigo.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz1Rigo.StyleName = "xrControlStyle1";
            this.txtDevoluz1Rigo.StylePriority.UseFont = false;
            this.txtDevoluz1Rigo.StylePriority.UseForeColor = false;
            this.txtDevoluz1Rigo.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Rigo.Text = "_";
            this.txtDevoluz1Rigo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluz1Rigo.WordWrap = false;
            // 
            // txtDevoluz1Agevolaz
            // 
            this.txtDevoluz1Agevolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Agevolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Agevolaz.Location = new System.Drawing.Point(548, 408);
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
            this.txtDevoluz1Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Valore.Location = new System.Drawing.Point(398, 408);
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
            this.txtDevoluz1Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Diritto.Location = new System.Drawing.Point(342, 408);
            this.txtDevoluz1Diritto.Name = "txtDevoluz1Diritto";
            this.txtDevoluz1Diritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Diritto.Size = new System.Drawing.Size(42, 25);
            this.txtDevoluz1Diritto.StyleName = "xrControlStyle1";
            this.txtDevoluz1Diritto.StylePriority.UseFont = false;
            this.txtDevoluz1Diritto.StylePriority.UseForeColor = false;
            this.txtDevoluz1Diritto.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Diritto.Text = "_";
            this.txtDevoluz1Diritto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluz1Diritto.WordWrap = false;
            // 
            // txtDevoluz1QuotaN
            // 
            this.txtDevoluz1QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1QuotaN.Location = new System.Drawing.Point(175, 408);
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
            this.txtDevoluz1Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Mod.Location = new System.Drawing.Point(119, 408);
            this.txtDevoluz1Mod.Name = "txtDevoluz1Mod";
            this.txtDevoluz1Mod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Mod.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz1Mod.StyleName = "xrControlStyle1";
            this.txtDevoluz1Mod.StylePriority.UseFont = false;
            this.txtDevoluz1Mod.StylePriority.UseForeColor = false;
            this.txtDevoluz1Mod.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Mod.Text = "_";
            this.txtDevoluz1Mod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluz1Mod.WordWrap = false;
            // 
            // txtDevoluz1Riduzioni
            // 
            this.txtDevoluz1Riduzioni.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Riduzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Riduzioni.Location = new System.Drawing.Point(615, 408);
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
            // txtDirittoAbitazione
            // 
            this.txtDirittoAbitazione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDirittoAbitazione.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDirittoAbitazione.Location = new System.Drawing.Point(450, 219);
            this.txtDirittoAbitazione.Name = "txtDirittoAbitazione";
            this.txtDirittoAbitazione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDirittoAbitazione.Size = new System.Drawing.Size(33, 25);
            this.txtDirittoAbitazione.StyleName = "xrControlStyle1";
            this.txtDirittoAbitazione.StylePriority.UseFont = false;
            this.txtDirittoAbitazione.StylePriority.UseForeColor = false;
            this.txtDirittoAbitazione.StylePriority.UseTextAlignment = false;
            this.txtDirittoAbitazione.Text = "_";
            this.txtDirittoAbitazione.WordWrap = false;
            // 
            // txtValore
            // 
            this.txtValore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValore.Location = new System.Drawing.Point(130, 219);
            this.txtValore.Name = "txtValore";
            this.txtValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValore.Size = new System.Drawing.Size(102, 25);
            this.txtValore.StyleName = "xrControlStyle1";
            this.txtValore.StylePriority.UseFont = false;
            this.txtValore.StylePriority.UseForeColor = false;
            this.txtValore.StylePriority.UseTextAlignment = false;
            this.txtValore.Text = "_";
            this.txtValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtValore.WordWrap = false;
            // 
            // txtDeterminaRendita
            // 
            this.txtDeterminaRendita.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDeterminaRendita.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeterminaRendita.Location = new System.Drawing.Point(75, 219);
            this.txtDeterminaRendita.Name = "txtDeterminaRendita";
            this.txtDeterminaRendita.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeterminaRendita.Size = new System.Drawing.Size(25, 25);
            this.txtDeterminaRendita.StyleName = "xrControlStyle1";
            this.txtDeterminaRendita.StylePriority.UseFont = false;
            this.txtDeterminaRendita.StylePriority.UseForeColor = false;
            this.txtDeterminaRendita.StylePriority.UseTextAlignment = false;
            this.txtDeterminaRendita.Text = "_";
            this.txtDeterminaRendita.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDeterminaRendita.WordWrap = false;
            // 
            // txtSezioneUrbana
            // 
            this.txtSezioneUrbana.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSezioneUrbana.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezioneUrbana.Location = new System.Drawing.Point(358, 94);
            this.txtSezioneUrbana.Name = "txtSezioneUrbana";
            this.txtSezioneUrbana.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezioneUrbana.Size = new System.Drawing.Size(67, 25);
            this.txtSezioneUrbana.StyleName = "xrControlStyle1";
            this.txtSezioneUrbana.StylePriority.UseFont = false;
            this.txtSezioneUrbana.StylePriority.UseForeColor = false;
            this.txtSezioneUrbana.StylePriority.UseTextAlignment = false;
            this.txtSezioneUrbana.Text = "_";
            this.txtSezioneUrbana.WordWrap = false;
            // 
            // txtCorpoTavolare
            // 
            this.txtCorpoTavolare.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCorpoTavolare.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCorpoTavolare.Location = new System.Drawing.Point(160, 94);
            this.txtCorpoTavolare.Name = "txtCorpoTavolare";
            this.txtCorpoTavolare.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCorpoTavolare.Size = new System.Drawing.Size(67, 25);
            this.txtCorpoTavolare.StyleName = "xrControlStyle1";
            this.txtCorpoTavolare.StylePriority.UseFont = false;
            this.txtCorpoTavolare.StylePriority.UseForeColor = false;
            this.txtCorpoTavolare.StylePriority.UseTextAlignment = false;
            this.txtCorpoTavolare.Text = "_";
            this.txtCorpoTavolare.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtCorpoTavolare.WordWrap = false;
            // 
            // txtPartitaTavolare
            // 
            this.txtPartitaTavolare.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPartitaTavolare.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPartitaTavolare.Location = new System.Drawing.Point(62, 94);
            this.txtPartitaTavolare.Name = "txtPartitaTavolare";
            this.txtPartitaTavolare.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPartitaTavolare.Size = new System.Drawing.Size(83, 25);
            this.txtPartitaTavolare.StyleName = "xrControlStyle1";
            this.txtPartitaTavolare.StylePriority.UseFont = false;
            this.txtPartitaTavolare.StylePriority.UseForeColor = false;
            this.txtPartitaTavolare.StylePriority.UseTextAlignment = false;
            this.txtPartitaTavolare.Text = "_";
            this.txtPartitaTavolare.WordWrap = false;
            // 
            // txtIndirizzo
            // 
            this.txtIndirizzo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtIndirizzo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtIndirizzo.Location = new System.Drawing.Point(397, 62);
            this.txtIndirizzo.Name = "txtIndirizzo";
            this.txtIndirizzo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtIndirizzo.Size = new System.Drawing.Size(301, 25);
            this.txtIndirizzo.StyleName = "xrControlStyle1";
            this.txtIndirizzo.StylePriority.UseFont = false;
            this.txtIndirizzo.StylePriority.UseForeColor = false;
            this.txtIndirizzo.StylePriority.UseTextAlignment = false;
            this.txtIndirizzo.Text = "_";
            this.txtIndirizzo.WordWrap = false;
            // 
            // txtComuneCatastaleCod
            // 
            this.txtComuneCatastaleCod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtComuneCatastaleCod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneCatastaleCod.Location = new System.Drawing.Point(325, 62);
            this.txtComuneCatastaleCod.Name = "txtComuneCatastaleCod";
            this.txtComuneCatastaleCod.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComuneCatastaleCod.Size = new System.Drawing.Size(67, 25);
            this.txtComuneCatastaleCod.StyleName = "xrControlStyle1";
            this.txtComuneCatastaleCod.StylePriority.UseFont = false;
            this.txtComuneCatastaleCod.StylePriority.UseForeColor = false;
            this.txtComuneCatastaleCod.StylePriority.UseTextAlignment = false;
            this.txtComuneCatastaleCod.Text = "_";
            this.txtComuneCatastaleCod.WordWrap = false;
            // 
            // txtComuneCatastale
            // 
            this.txtComuneCatastale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtComuneCatastale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneCatastale.Location = new System.Drawing.Point(62, 62);
            this.txtComuneCatastale.Name = "txtComuneCatastale";
            this.txtComuneCatastale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComuneCatastale.Size = new System.Drawing.Size(250, 25);
            this.txtComuneCatastale.StyleName = "xrControlStyle1";
            this.txtComuneCatastale.StylePriority.UseFont = false;
            this.txtComuneCatastale.StylePriority.UseForeColor = false;
            this.txtComuneCatastale.StylePriority.UseTextAlignment = false;
            this.txtComuneCatastale.Text = "_";
            this.txtComuneCatastale.WordWrap = false;
            // 
            // txtCodiceComune
            // 
            this.txtCodiceComune.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceComune.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceComune.Location = new System.Drawing.Point(423, 31);
            this.txtCodiceComune.Name = "txtCodiceComune";
            this.txtCodiceComune.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceComune.Size = new System.Drawing.Size(100, 25);
            this.txtCodiceComune.StyleName = "xrControlStyle1";
            this.txtCodiceComune.StylePriority.UseFont = false;
            this.txtCodiceComune.StylePriority.UseForeColor = false;
            this.txtCodiceComune.StylePriority.UseTextAlignment = false;
            this.txtCodiceComune.Text = "_";
            this.txtCodiceComune.WordWrap = false;
            // 
            // txtComuneAmmin
            // 
            this.txtComuneAmmin.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtComuneAmmin.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneAmmin.Location = new System.Drawing.Point(125, 31);
            this.txtComuneAmmin.Name = "txtComuneAmmin";
            this.txtComuneAmmin.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComuneAmmin.Size = new System.Drawing.Size(283, 25);
            this.txtComuneAmmin.StyleName = "xrControlStyle1";
            this.txtComuneAmmin.StylePriority.UseFont = false;
            this.txtComuneAmmin.StylePriority.UseForeColor = false;
            this.txtComuneAmmin.StylePriority.UseTextAlignment = false;
            this.txtComuneAmmin.Text = "_";
            this.txtComuneAmmin.WordWrap = false;
            // 
            // txtProvincia
            // 
            this.txtProvincia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtProvincia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtProvincia.Location = new System.Drawing.Point(62, 31);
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
            this.PageHeader.Height = 145;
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
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // SRQuadroEM
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 33, 100, 100);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();

        }

        /// <summary>
        /// The setter only stores the value and restyles nothing. Assign it before SetFields,
        /// because SetFields reads the field when it builds each label font.
        /// </summary>
        public System.Drawing.FontStyle FontStyleText
        {
            get
            {
                return m_FontStyleText;
            }
            set
            {
                m_FontStyleText = value;
            }
        }

        /// <summary>
        /// Builds the full static layout. The labels hold only "_" placeholders until SetFields
        /// runs.
        /// </summary>
        public SRQuadroEM()
        {
            //
            // Required for Windows Form Designer support
            //
            InitializeComponent();
        }

        /// <summary>
        /// pFornitura is the data root. pIndexFabb is the zero-based position of the record in
        /// QuadroEM and is also printed, plus one, as the module number. pLinguaModelloStampa picks
        /// an alternate label layout when it is 1 or 2; any other value keeps the designer
        /// positions.
        /// </summary>
        public void SetFields(Fornitura pFornitura, int pIndexFabb, int pLinguaModelloStampa)
        {
            // For layout codes 1 and 2, nine detail labels are moved to new absolute points.
            // Because the points replace the old ones rather than offset them, calling SetFields
            // twice leaves the same result.
            if (pLinguaModelloStampa == 1 || pLinguaModelloStampa == 2)
            {
                txtClasse.Location = new System.Drawing.Point(342, 125);
                txtCodiceComune.Location = new System.Drawing.Point(510, 31);
                txtComuneAmmin.Location = new System.Drawing.Point(163, 31);
                txtCorpoTavolare.Location = new System.Drawing.Point(158, 94);
                txtFoglio.Location = new System.Drawing.Point(395, 94);
                txtParticellaDenom.Location = new System.Drawing.Point(600, 94);
                txtParticellaNum.Location = new System.Drawing.Point(490, 94);
                txtPorzioneMateriale.Location = new System.Drawing.Point(233, 94);
                txtSezioneUrbana.Location = new System.Drawing.Point(325, 94);
            }

            //Codice Fiscale del de cuius nell'intestazione
            txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            // Font(Font, FontStyle) keeps the family and the 12-point size and swaps only the
            // style.
            txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleText);
            Utils.LabelSpaced(this.Bands, DevExpress.XtraReports.UI.BandKind.PageHeader, txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);

            //Modulo
            txtModulo.Font = new System.Drawing.Font(txtModulo.Font, m_FontStyleText);
            // The "000" format pads to three digits. Index 0 prints "001" and index 11 prints
            // "012", while index 999 prints "1000", which is four characters wide.
            txtModulo.Text = String.Format("{0:000}", pIndexFabb + 1);
            Utils.LabelSpaced(this.Bands, DevExpress.XtraReports.UI.BandKind.PageHeader, txtModulo, "mod", 21);

            //Quadro EM
            if (pFornitura.DichiarazioneSpecified && pFornitura.Dichiarazione.QuadroEMSpecified)
            {
                Dichiarazione_SUC_TypeModulo5 lQuadroEM = new Dichiarazione_SUC_TypeModulo5();
                Dichiarazione_SUC_TypeModuloFabbricatiTavolare lFabbricatoTavolare = new Dichiarazione_SUC_TypeModuloFabbricatiTavolare();
                // pIndexFabb must fall inside QuadroEM; an index past its end throws before any
                // detail label is filled.
                lQuadroEM = pFornitura.Dichiarazione.QuadroEM[pIndexFabb];
                lFabbricatoTavolare = lQuadroEM.FabbricatiTavolare;

                // The right code is written only when its Specified flag is set. Otherwise the
                // label keeps "_", which the final loop turns into a space.
                if (lFabbricatoTavolare.CodiceDiritto_PSpecified) txtCodiceDiritto.Text = lFabbricatoTavolare.CodiceDiritto_P;
                txtBeneAziendale.Text = Utils.CheckBoolean(lFabbricatoTavolare.BeneAziendale);
                // Valore and ValorePrecSucc are copied with no Specified check, unlike the
                // neighbouring fields.
                txtValore.Text = lFabbricatoTavolare.Valore;
                txtValorePrecSucc.Text = lFabbricatoTavolare.ValorePrecSucc;
                //Dati catastali
                if (lFabbricatoTavolare.DatiFabbricatiTavolareSpecified)
                {
                    // Every label in this block, including the LuogoTavolare location fields
                    // below, is filled only when DatiFabbricatiTavolareSpecified is true. When it
                    // is false, the address, municipality and province print blank as well.
                    txtFoglio.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiCatastali.Foglio;
                    txtParticellaNum.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiCatastali.Particella;
                    txtParticellaDenom.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiCatastali.Particella_Denominatore;
                    txtSubalterno.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiCatastali.Subalterno;
                    txtCategoria.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.CategoriaCatastale;
                    txtClasse.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.Classe;
                    txtConsistenza.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.Consistenza;
                    txtRenditaCatastale.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.RenditaCatastale;
                    txtSezioneUrbana.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.SezioneUrbana;
                    txtZonaCensuaria.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.ZonaCensuaria;
                    txtPartitaTavolare.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.PartitaTavolare;
                    txtPorzioneMateriale.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.PorzioneMateriale;
                    txtCorpoTavolare.Text = lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.CorpoTavolare;
                    // LuogoTavolare is read from the building record itself, not from
                    // DatiFabbricatiTavolare, yet it still depends on the enclosing flag.
                    txtCodiceComune.Text = lFabbricatoTavolare.LuogoTavolare.CodiceComune;
                    txtComuneAmmin.Text = lFabbricatoTavolare.LuogoTavolare.ComuneAmministrativo;
                    txtComuneCatastale.Text = lFabbricatoTavolare.LuogoTavolare.ComuneCatastale;
                    txtComuneCatastaleCod.Text = lFabbricatoTavolare.LuogoTavolare.CodiceComuneCatastale;
                    txtIndirizzo.Text = lFabbricatoTavolare.LuogoTavolare.Indirizzo;
                    txtProvincia.Text = lFabbricatoTavolare.LuogoTavolare.Provincia;
                    // DeterminazioneRendita is printed only when its own flag is set, as an extra
                    // condition inside the cadastral block.
                    if (lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.DeterminazioneRenditaSpecified)
                    {
                        // The label shows the enum value's XML name, not its C# name. ToString
                        // gives the member name, GetMember finds that field, and the
                        // XmlEnumAttribute Name is read from it. A member declared as
                        // [XmlEnum("X")] Foo therefore prints "X". A member without the attribute
                        // throws at the [0] index.
                        txtDeterminaRendita.Text = ((XmlEnumAttribute)typeof(DeterminazioneRendita_Type).GetMember(lFabbricatoTavolare.DatiFabbricatiTavolare.DatiFabbricati.DeterminazioneRendita.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                    }
                }
                //Possesso
                if (lFabbricatoTavolare.PossessoSpecified)
                {
                    // Numerator and denominator go to two separate labels, with the numerator
                    // right-aligned next to the denominator.
                    txtPossessoDenominatore.Text = lFabbricatoTavolare.Possesso.PossessoDenominatore;
                    txtPossessoNumeratore.Text = lFabbricatoTavolare.Possesso.PossessoNumeratore;
                }
                //Diritto di abitazione
                if (lFabbricatoTavolare.DirittoAbitazioneSpecified)
                {
                    // Uses the same enum-to-XML-name lookup as DeterminazioneRendita, with the
                    // same need for an XmlEnumAttribute on every member.
                    txtDirittoAbitazione.Text = ((XmlEnumAttribute)typeof(DirittoAbitazione_Type).GetMember(lFabbricatoTavolare.DirittoAbitazione.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                }
                //Graffati
                if (lFabbricatoTavolare.GraffatiSpecified)
                {
                    // The continuation flag is printed whenever Graffati is specified, even if the
                    // list is empty.
                    txtContinuazGraffate.Text = Utils.CheckBoolean(lFabbricatoTavolare.Graffati.ContinuazioneGraffati);
                    System.Collections.Generic.List<GraffatiTavolareTypeImmobiliGraffati> lImmobiliGraffatiList = new List<GraffatiTavolareTypeImmobiliGraffati>();
                    lImmobiliGraffatiList = lFabbricatoTavolare.Graffati.ImmobiliGraffati;
                    // A one-based counter that picks the printed row for each list entry in list
                    // order.
                    int i = 1;
                    foreach (GraffatiTavolareTypeImmobiliGraffati lImmobiliGraffati in lImmobiliGraffatiList)
                    {
                        GraffatiTavolareTypeImmobiliGraffatiDatiCatastaliTavolare lImmobiliGraffatiDatiCatastaliTavolare = new GraffatiTavolareTypeImmobiliGraffatiDatiCatastaliTavolare();
                        lImmobiliGraffatiDatiCatastaliTavolare = lImmobiliGraffati.DatiCatastaliTavolare;
                        // Entries 1 to 4 map to label rows 01 to 04. The switch has no default, so
                        // with six entries rows 01 to 04 are filled and entries 5 and 6 are not
                        // printed.
                        switch (i)
                        {
                            case 1:
                                txtSez01.Text = lImmobiliGraffatiDatiCatastaliTavolare.SezioneUrbana;
                                txtFoglio01.Text = lImmobiliGraffatiDatiCatastaliTavolare.Foglio;
                                txtParticellaNum01.Text = lImmobiliGraffatiDatiCatastaliTavolare.Particella;
                                txtParticellaDen01.Text = lImmobiliGraffatiDatiCatastaliTavolare.Particella_Denominatore;
                                txtSubalterno01.Text = lImmobiliGraffatiDatiCatastaliTavolare.Subalterno;
                                break;
                            case 2:
                                txtSez02.Text = lImmobiliGraffatiDatiCatastaliTavolare.SezioneUrbana;
                                txtFoglio02.Text = lImmobiliGraffatiDatiCatastaliTavolare.Foglio;
                                txtParticellaNum02.Text = lImmobiliGraffatiDatiCatastaliTavolare.Particella;
                                txtParticellaDen02.Text = lImmobiliGraffatiDatiCatastaliTavolare.Particella_Denominatore;
                                txtSubalterno02.Text = lImmobiliGraffatiDatiCatastaliTavolare.Subalterno;
                                break;
                            case 3:
                                txtSez03.Text = lImmobiliGraffatiDatiCatastaliTavolare.SezioneUrbana;
                                txtFoglio03.Text = lImmobiliGraffatiDatiCatastaliTavolare.Foglio;
                                txtParticellaNum03.Text = lImmobiliGraffatiDatiCatastaliTavolare.Particella;
                                txtParticellaDen03.Text = lImmobiliGraffatiDatiCatastaliTavolare.Particella_Denominatore;
                                txtSubalterno03.Text = lImmobiliGraffatiDatiCatastaliTavolare.Subalterno;
                                break;
                            case 4:
                                txtSez04.Text = lImmobiliGraffatiDatiCatastaliTavolare.SezioneUrbana;
                                txtFoglio04.Text = lImmobiliGraffatiDatiCatastaliTavolare.Foglio;
                                txtParticellaNum04.Text = lImmobiliGraffatiDatiCatastaliTavolare.Particella;
                                txtParticellaDen04.Text = lImmobiliGraffatiDatiCatastaliTavolare.Particella_Denominatore;
                                txtSubalterno04.Text = lImmobiliGraffatiDatiCatastaliTavolare.Subalterno;
                                break;
                        }
                        // The counter advances for every entry, so entries after the fourth only
                        // run the loop without printing anything.
                        i++;
                    }
                }
                //Devoluzioni
                if (lFabbricatoTavolare.DevoluzioneEMSpecified)
                {
                    DevoluzioneImmobili_Type lDevoluzioni = new DevoluzioneImmobili_Type();
                    lDevoluzioni = lFabbricatoTavolare.DevoluzioneEM;
                    // DevoluzioneEM and its inner Devoluzione list each carry their own Specified
                    // flag. Both must be set before any row or the continuation label is filled.
                    if (lDevoluzioni.DevoluzioneSpecified)
                    {
                        txtContinuazDevoluz.Text = Utils.CheckBoolean(lDevoluzioni.Continuazione);
                        System.Collections.Generic.List<DevoluzioneImmobili_TypeDevoluzione> lDevoluzioniList = new List<DevoluzioneImmobili_TypeDevoluzione>();
                        // Same scheme as the Graffati rows but with three slots. A fourth entry
                        // and any later ones match no case.
                        int i = 1;
                        lDevoluzioniList = lDevoluzioni.Devoluzione;
                        foreach (DevoluzioneImmobili_TypeDevoluzione lDevoluzione in lDevoluzioniList)
                        {
                            IdentificazioneRigo_Type lIdentificazioneRigo = new IdentificazioneRigo_Type();
                            lIdentificazioneRigo = lDevoluzione.IdentificazioneSoggetto;
                            // Rigo and Modulo come from the entry's IdentificazioneSoggetto. Quota
                            // numerator, denominator and value come from its Quota.
                            switch (i)
                            {
                                case 1:
                                    txtDevoluz1Rigo.Text = lIdentificazioneRigo.Rigo;
                                    txtDevoluz1Mod.Text = lIdentificazioneRigo.Modulo;
                                    txtDevoluz1Agevolaz.Text = lDevoluzione.Agevolazioni;
                                    txtDevoluz1QuotaN.Text = lDevoluzione.Quota.QuotaElementi.QuotaNumeratore;
                                    txtDevoluz1QuotaD.Text = lDevoluzione.Quota.QuotaElementi.QuotaDenominatore;
                                    txtDevoluz1Diritto.Text = lDevoluzione.CodiceDiritto_Rip;
                                    txtDevoluz1Valore.Text = PrintUtils.ValoreQuota(lDevoluzione.Quota.QuotaValore);
                                    // Riduzioni is printed only when its own flag is set, so a row
                                    // can have every other field filled and this one blank.
                                    if (lDevoluzione.RiduzioniSpecified)
                                    {
                                        // Uses the same XmlEnumAttribute lookup as above, applied
                                        // to CodiciRiduzioni25comma1_Type.
                                        txtDevoluz1Riduzioni.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(lDevoluzione.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                    }
                                    break;
                                case 2:
                                    txtDevoluz2Rigo.Text = lIdentificazioneRigo.Rigo;
                                    txtDevoluz2Mod.Text = lIdentificazioneRigo.Modulo;
                                    txtDevoluz2Agevolaz.Text = lDevoluzione.Agevolazioni;
                                    txtDevoluz2QuotaN.Text = lDevoluzione.Quota.QuotaElementi.QuotaNumeratore;
                                    txtDevoluz2QuotaD.Text = lDevoluzione.Quota.QuotaElementi.QuotaDenominatore;
                                    txtDevoluz2Diritto.Text = lDevoluzione.CodiceDiritto_Rip;
                                    txtDevoluz2Valore.Text = PrintUtils.ValoreQuota(lDevoluzione.Quota.QuotaValore);
                                    if (lDevoluzione.RiduzioniSpecified)
                                    {
                                        // Identical to the first row's Riduzioni handling, written
                                        // to the second row's label.
                                        txtDevoluz2Riduzioni.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(lDevoluzione.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                    }
                                    break;
                                case 3:
                                    txtDevoluz3Rigo.Text = lIdentificazioneRigo.Rigo;
                                    txtDevoluz3Mod.Text = lIdentificazioneRigo.Modulo;
                                    txtDevoluz3Agevolaz.Text = lDevoluzione.Agevolazioni;
                                    txtDevoluz3QuotaN.Text = lDevoluzione.Quota.QuotaElementi.QuotaNumeratore;
                                    txtDevoluz3QuotaD.Text = lDevoluzione.Quota.QuotaElementi.QuotaDenominatore;
                                    txtDevoluz3Diritto.Text = lDevoluzione.CodiceDiritto_Rip;
                                    txtDevoluz3Valore.Text = PrintUtils.ValoreQuota(lDevoluzione.Quota.QuotaValore);
                                    if (lDevoluzione.RiduzioniSpecified)
                                    {
                                        // Identical to the first row's Riduzioni handling, written
                                        // to the third row's label.
                                        txtDevoluz3Riduzioni.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(lDevoluzione.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                    }
                                    break;
                            }
                            i++;
                        }
                    }
                }
            }

            // Runs on every call, whether or not a record was found. It touches only the detail
            // band, so the two header labels keep the settings applied earlier in this method.
            foreach (Object lControl in Bands[DevExpress.XtraReports.UI.BandKind.Detail].Controls)
            {
                // The exact type test skips any control whose runtime type is a subclass of
                // XRLabel.
                if (lControl.GetType() == typeof(DevExpress.XtraReports.UI.XRLabel))
                {
                    DevExpress.XtraReports.UI.XRLabel lLabel = (DevExpress.XtraReports.UI.XRLabel)lControl;
                    // Labels left at the designer placeholder, or given an empty string, print a
                    // single space instead of "_".
                    if (lLabel.Text == String.Empty || lLabel.Text == "_") lLabel.Text = " ";
                    // Replaces the ControlText colour set in InitializeComponent for each detail
                    // label.
                    lLabel.ForeColor = Color.Black;
                    lLabel.Font = new Font(lLabel.Font, m_FontStyleText);

                    // Measure the string with the font we chose.
                    SizeF stringSize = TextRenderer.MeasureText(lLabel.Text, lLabel.Font);
                    // The width check uses the 12-point font, before any shrinking. For example, a
                    // long Indirizzo that measures wider than the label's 301 width takes the
                    // branch below.
                    if (TextRenderer.MeasureText(lLabel.Text, lLabel.Font).Width > lLabel.Width)
                    {
                        // An overflowing label switches to wrapped, multi-line, growable text
                        // aligned top-left. CanGrow lets the label extend downward instead of
                        // clipping the wrapped lines.
                        lLabel.WordWrap = true;
                        lLabel.Multiline = true;
                        lLabel.CanGrow = true;
                        lLabel.TextAlignment = TextAlignment.TopLeft;
                        // This Font constructor takes its size in points. The label drops to 7
                        // points, keeps its family and uses the chosen style.
                        lLabel.Font = new Font(lLabel.Font.Name, 7, m_FontStyleText);
                    }

                }
            }

        }
    }
}
