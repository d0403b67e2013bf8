/*
 * Fills a fixed-position DevExpress print template for one land entry of a declaration module and
 * tidies its labels for printing. Every label is placed at absolute coordinates and starts with
 * the text "_". SetFields writes the header's tax code and module number, then copies one record,
 * QuadroEB[module][land], into the Detail labels, including up to three devolution rows. It then
 * passes over every Detail label to blank the placeholders, force black text, apply FontStyleText
 * and shrink any text too wide for its box. FontStyleText must be set before SetFields, because
 * SetFields reads it throughout; filling errors are logged, not thrown.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using DevExpress.XtraReports.UI;
using System.Windows.Forms;
using WKSystem.WKServicesLibrary;
using System.Drawing;
using System.Xml.Serialization;

namespace GartaLix
{
	/// <summary>
	/// Report whose Detail band holds the land, location, possession and devolution labels, and
	/// whose PageHeader band holds only the tax code and module labels.
	/// </summary>
	public class SRQuadroEB : XtraReport
	{
        
		/// <summary>
		/// InitializeComponent never assigns this container, so it stays null and Dispose only
		/// reaches the base call.
		/// </summary>
		private System.ComponentModel.IContainer components = null;

        DetailBand Detail;
        PageHeaderBand PageHeader;
        XRLabel txtComuneCodice;
		XRLabel txtComuneVia;
		XRLabel txtComuneAmmin;
		XRLabel txtLuogoProvincia;
		XRControlStyle xrControlStyle1;
		/// <summary>
		/// The only public label; it sits in the PageHeader band, so the Detail pass at the end of
		/// SetFields does not touch it.
		/// </summary>
		public XRLabel txtCodiceFiscaleDeCuius;
		XRLabel txtEsteroConfedProv;
		XRLabel txtEsteroStato;
		XRLabel txtEsteroCodStato;
		XRLabel txtCodiceDiritto;
		XRLabel txtPossessoDenominatore;
		XRLabel txtPossessoNumeratore;
		XRLabel txtRedditoDominicale;
		XRLabel txtSuperficieCA;
		XRLabel txtSuperficieAre;
		XRLabel txtSuperficieHA;
		XRLabel txtNatura;
		XRLabel txtSubalterno;
		XRLabel txtParticella;
		XRLabel txtFoglio;
		XRLabel txtEsteroIndirizzo;
		XRLabel txtEsteroLocalita;
		XRLabel txtTerrenoValore;
		XRLabel txtTerrenoTipo;
		XRLabel txtImpostaEstero;
		XRLabel txtPassaggiNoLegali;
		XRLabel txtDiscordanzaDati;
		XRLabel txtDevoluz1RigoNr;
		XRLabel txtDevoluz1Agev;
		XRLabel txtDevoluz1QVal;
		XRLabel txtDevoluz1Diritto;
		XRLabel txtDevoluz1QuotaN;
		XRLabel txtDevoluz1Mod;
		XRLabel txtDevoluz1Riduz;
		XRLabel txtContinuaz;
		XRLabel txtDevoluz3QuotaD;
		XRLabel txtDevoluz3RigoNr;
		XRLabel txtDevoluz3Agev;
		XRLabel txtDevoluz3QVal;
		XRLabel txtDevoluz3Diritto;
		XRLabel txtDevoluz3QuotaN;
		XRLabel txtDevoluz3Mod;
		XRLabel txtDevoluz3Riduz;
		XRLabel txtDevoluz2QuotaD;
		XRLabel txtDevoluz2RigoNr;
		XRLabel txtDevoluz2Agev;
		XRLabel txtDevoluz2QVal;
		XRLabel txtDevoluz2Diritto;
		XRLabel txtDevoluz2QuotaN;
		XRLabel txtDevoluz2Mod;
		XRLabel txtDevoluz2Riduz;
		XRLabel txtDevoluz1QuotaD;
		XRLabel txtBeneAziendale;
		XRLabel txtModulo;
		XRLabel txtValorePrecSucc;

        /// <summary>
        /// Font style applied to every filled label; it is FontStyle.Regular, the enum's zero
        /// value, until a caller sets it.
        /// </summary>
        System.Drawing.FontStyle m_FontStyleText;
        public System.Drawing.FontStyle FontStyleText
        {
            get { return m_FontStyleText; }
            set { m_FontStyleText = value; }
        }

        /// <summary>
        /// All labels exist with "_" text once InitializeComponent returns, so SetFields can be
        /// called on any field set, partial or empty.
        /// </summary>
        public SRQuadroEB()
        {
            InitializeComponent();
        }
        

		/// <summary>
		/// Releases the designer container when present, then lets XtraReport release its own
		/// resources.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region Component Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify 
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtValorePrecSucc = new DevExpress.XtraReports.UI.XRLabel();
            this.txtBeneAziendale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtLuogoProvincia = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneAmmin = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneVia = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneCodice = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticella = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtNatura = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSuperficieHA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSuperficieAre = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSuperficieCA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRedditoDominicale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPossessoNumeratore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPossessoDenominatore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceDiritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsteroCodStato = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsteroStato = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsteroConfedProv = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsteroLocalita = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsteroIndirizzo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTerrenoTipo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTerrenoValore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDiscordanzaDati = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPassaggiNoLegali = new DevExpress.XtraReports.UI.XRLabel();
            this.txtImpostaEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Riduz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Diritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1QVal = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Agev = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1RigoNr = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Riduz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Diritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2QVal = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Agev = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2RigoNr = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Riduz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Diritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3QVal = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Agev = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3RigoNr = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtContinuaz = new DevExpress.XtraReports.UI.XRLabel();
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
            this.txtLuogoProvincia,
            this.txtComuneAmmin,
            this.txtComuneVia,
            this.txtComuneCodice,
            this.txtFoglio,
            this.txtParticella,
            this.txtSubalterno,
            this.txtNatura,
            this.txtSuperficieHA,
            this.txtSuperficieAre,
            this.txtSuperficieCA,
            this.txtRedditoDominicale,
            this.txtPossessoNumeratore,
            this.txtPossessoDenominatore,
            this.txtCodiceDiritto,
            this.txtEsteroCodStato,
            this.txtEsteroStato,
            this.txtEsteroConfedProv,
            this.txtEsteroLocalita,
            this.txtEsteroIndirizzo,
            this.txtTerrenoTipo,
            this.txtTerrenoValore,
            this.txtDiscordanzaDati,
            this.txtPassaggiNoLegali,
            this.txtImpostaEstero,
            this.txtDevoluz1Riduz,
            this.txtDevoluz1Mod,
            this.txtDevoluz1QuotaN,
            this.txtDevoluz1Diritto,
            this.txtDevoluz1QVal,
            this.txtDevoluz1Agev,
            this.txtDevoluz1RigoNr,
            this.txtDevoluz1QuotaD,
            this.txtDevoluz2Riduz,
            this.txtDevoluz2Mod,
            this.txtDevoluz2QuotaN,
            this.txtDevoluz2Diritto,
            this.txtDevoluz2QVal,
            this.txtDevoluz2Agev,
            this.txtDevoluz2RigoNr,
            this.txtDevoluz2QuotaD,
            this.txtDevoluz3Riduz,
            this.txtDevoluz3Mod,
            this.txtDevoluz3QuotaN,
            this.txtDevoluz3Diritto,
            this.txtDevoluz3QVal,
            this.txtDevoluz3Agev,
            this.txtDevoluz3RigoNr,
            this.txtDevoluz3QuotaD,
            this.txtContinuaz});
            this.Detail.Height = 393;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            // 
            // txtValorePrecSucc
            // 
            this.txtValorePrecSucc.Font = new System.Drawing.Font("Arial", 11F, System.Drawing.FontStyle.Bold);
            this.txtValorePrecSucc.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValorePrecSucc.Location = new System.Drawing.Point(275, 219);
            this.txtValorePrecSucc.Name = "txtValorePrecSucc";
            this.txtValorePrecSucc.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValorePrecSucc.Size = new System.Drawing.Size(117, 25);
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
            this.txtBeneAziendale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtBeneAziendale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtBeneAziendale.Location = new System.Drawing.Point(675, 93);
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
            // txtLuogoProvincia
            // 
            this.txtLuogoProvincia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtLuogoProvincia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtLuogoProvincia.Location = new System.Drawing.Point(58, 0);
            this.txtLuogoProvincia.Name = "txtLuogoProvincia";
            this.txtLuogoProvincia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtLuogoProvincia.Size = new System.Drawing.Size(58, 25);
            this.txtLuogoProvincia.StyleName = "xrControlStyle1";
            this.txtLuogoProvincia.StylePriority.UseFont = false;
            this.txtLuogoProvincia.StylePriority.UseForeColor = false;
            this.txtLuogoProvincia.StylePriority.UseTextAlignment = false;
            this.txtLuogoProvincia.Text = "_";
            this.txtLuogoProvincia.WordWrap = false;
            // 
            // txtComuneAmmin
            // 
            this.txtComuneAmmin.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtComuneAmmin.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneAmmin.Location = new System.Drawing.Point(133, 0);
            this.txtComuneAmmin.Name = "txtComuneAmmin";
            this.txtComuneAmmin.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComuneAmmin.Size = new System.Drawing.Size(225, 25);
            this.txtComuneAmmin.StyleName = "xrControlStyle1";
            this.txtComuneAmmin.StylePriority.UseFont = false;
            this.txtComuneAmmin.StylePriority.UseForeColor = false;
            this.txtComuneAmmin.StylePriority.UseTextAlignment = false;
            this.txtComuneAmmin.Text = "_";
            this.txtComuneAmmin.WordWrap = false;
            // 
            // txtComuneVia
            // 
            this.txtComuneVia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtComuneVia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneVia.Location = new System.Drawing.Point(467, 0);
            this.txtComuneVia.Name = "txtComuneVia";
            this.txtComuneVia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComuneVia.Size = new System.Drawing.Size(233, 25);
            this.txtComuneVia.StyleName = "xrControlStyle1";
            this.txtComuneVia.StylePriority.UseFont = false;
            this.txtComuneVia.StylePriority.UseForeColor = false;
            this.txtComuneVia.StylePriority.UseTextAlignment = false;
            this.txtComuneVia.Text = "_";
            this.txtComuneVia.WordWrap = false;
            // 
            // txtComuneCodice
            // 
            this.txtComuneCodice.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtComuneCodice.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneCodice.Location = new System.Drawing.Point(367, 0);
            this.txtComuneCodice.Name = "txtComuneCodice";
            this.txtComuneCodice.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComuneCodice.Size = new System.Drawing.Size(85, 25);
            this.txtComuneCodice.StyleName = "xrControlStyle1";
            this.txtComuneCodice.StylePriority.UseFont = false;
            this.txtComuneCodice.StylePriority.UseForeColor = false;
            this.txtComuneCodice.StylePriority.UseTextAlignment = false;
            this.txtComuneCodice.Text = "_";
            this.txtComuneCodice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtComuneCodice.WordWrap = false;
            // 
            // txtFoglio
            // 
            this.txtFoglio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio.Location = new System.Drawing.Point(58, 47);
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
            // txtParticella
            // 
            this.txtParticella.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticella.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticella.Location = new System.Drawing.Point(150, 47);
            this.txtParticella.Name = "txtParticella";
            this.txtParticella.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticella.Size = new System.Drawing.Size(83, 25);
            this.txtParticella.StyleName = "xrControlStyle1";
            this.txtParticella.StylePriority.UseFont = false;
            this.txtParticella.StylePriority.UseForeColor = false;
            this.txtParticella.StylePriority.UseTextAlignment = false;
            this.txtParticella.Text = "_";
            this.txtParticella.WordWrap = false;
            // 
            // txtSubalterno
            // 
            this.txtSubalterno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno.Location = new System.Drawing.Point(242, 47);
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
            // txtNatura
            // 
            this.txtNatura.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtNatura.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtNatura.Location = new System.Drawing.Point(342, 47);
            this.txtNatura.Name = "txtNatura";
            this.txtNatura.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtNatura.Size = new System.Drawing.Size(33, 25);
            this.txtNatura.StyleName = "xrControlStyle1";
            this.txtNatura.StylePriority.UseFont = false;
            this.txtNatura.StylePriority.UseForeColor = false;
            this.txtNatura.StylePriority.UseTextAlignment = false;
            this.txtNatura.Text = "_";
            this.txtNatura.WordWrap = false;
            // 
            // txtSuperficieHA
            // 
            this.txtSuperficieHA.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSuperficieHA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSuperficieHA.Location = new System.Drawing.Point(408, 47);
            this.txtSuperficieHA.Name = "txtSuperficieHA";
            this.txtSuperficieHA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSuperficieHA.Size = new System.Drawing.Size(67, 25);
            this.txtSuperficieHA.StyleName = "xrControlStyle1";
            this.txtSuperficieHA.StylePriority.UseFont = false;
            this.txtSuperficieHA.StylePriority.UseForeColor = false;
            this.txtSuperficieHA.StylePriority.UseTextAlignment = false;
            this.txtSuperficieHA.Text = "_";
            this.txtSuperficieHA.WordWrap = false;
            // 
            // txtSuperficieAre
            // 
            this.txtSuperficieAre.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSuperficieAre.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSuperficieAre.Location = new System.Drawing.Point(517, 47);
            this.txtSuperficieAre.Name = "txtSuperficieAre";
            this.txtSuperficieAre.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSuperficieAre.Size = new System.Drawing.Size(67, 25);
            this.txtSuperficieAre.StyleName = "xrControlStyle1";
            this.txtSuperficieAre.StylePriority.UseFont = false;
            this.txtSuperficieAre.StylePriority.UseForeColor = false;
            this.txtSuperficieAre.StylePriority.UseTextAlignment = false;
            this.txtSuperficieAre.Text = "_";
            this.txtSuperficieAre.WordWrap = false;
            // 
            // txtSuperficieCA
            // 
            this.txtSuperficieCA.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSuperficieCA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSuperficieCA.Location = new System.Drawing.Point(633, 47);
            this.txtSuperficieCA.Name = "txtSuperficieCA";
            this.txtSuperficieCA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSuperficieCA.Size = new System.Drawing.Size(67, 25);
            this.txtSuperficieCA.StyleName = "xrControlStyle1";
            this.txtSuperficieCA.StylePriority.UseFont = false;
            this.txtSuperficieCA.StylePriority.UseForeColor = false;
            this.txtSuperficieCA.StylePriority.UseTextAlignment = false;
            this.txtSuperficieCA.Text = "_";
            this.txtSuperficieCA.WordWrap = false;
            // 
            // txtRedditoDominicale
            // 
            this.txtRedditoDominicale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRedditoDominicale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRedditoDominicale.Location = new System.Drawing.Point(58, 93);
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
            // txtPossessoNumeratore
            // 
            this.txtPossessoNumeratore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPossessoNumeratore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPossessoNumeratore.Location = new System.Drawing.Point(250, 93);
            this.txtPossessoNumeratore.Name = "txtPossessoNumeratore";
            this.txtPossessoNumeratore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoNumeratore.Size = new System.Drawing.Size(144, 25);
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
            this.txtPossessoDenominatore.Location = new System.Drawing.Point(417, 93);
            this.txtPossessoDenominatore.Name = "txtPossessoDenominatore";
            this.txtPossessoDenominatore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoDenominatore.Size = new System.Drawing.Size(142, 25);
            this.txtPossessoDenominatore.StyleName = "xrControlStyle1";
            this.txtPossessoDenominatore.StylePriority.UseFont = false;
            this.txtPossessoDenominatore.StylePriority.UseForeColor = false;
            this.txtPossessoDenominatore.StylePriority.UseTextAlignment = false;
            this.txtPossessoDenominatore.Text = "_";
            this.txtPossessoDenominatore.WordWrap = false;
            // 
            // txtCodiceDiritto
            // 
            this.txtCodiceDiritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceDiritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceDiritto.Location = new System.Drawing.Point(592, 93);
            this.txtCodiceDiritto.Name = "txtCodiceDiritto";
            this.txtCodiceDiritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceDiritto.Size = new System.Drawing.Size(50, 25);
            this.txtCodiceDiritto.StyleName = "xrControlStyle1";
            this.txtCodiceDiritto.StylePriority.UseFont = false;
            this.txtCodiceDiritto.StylePriority.UseForeColor = false;
            this.txtCodiceDiritto.StylePriority.UseTextAlignment = false;
            this.txtCodiceDiritto.Text = "_";
            this.txtCodiceDiritto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtCodiceDiritto.WordWrap = false;
            // 
            // txtEsteroCodStato
            // 
            this.txtEsteroCodStato.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEsteroCodStato.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsteroCodStato.Location = new System.Drawing.Point(117, 142);
            this.txtEsteroCodStato.Name = "txtEsteroCodStato";
            this.txtEsteroCodStato.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsteroCodStato.Size = new System.Drawing.Size(92, 25);
            this.txtEsteroCodStato.StyleName = "xrControlStyle1";
            this.txtEsteroCodStato.StylePriority.UseFont = false;
            this.txtEsteroCodStato.StylePriority.UseForeColor = false;
            this.txtEsteroCodStato.StylePriority.UseTextAlignment = false;
            this.txtEsteroCodStato.Text = "_";
            this.txtEsteroCodStato.WordWrap = false;
            // 
            // txtEsteroStato
            // 
            this.txtEsteroStato.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEsteroStato.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsteroStato.Location = new System.Drawing.Point(225, 142);
            this.txtEsteroStato.Name = "txtEsteroStato";
            this.txtEsteroStato.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsteroStato.Size = new System.Drawing.Size(250, 25);
            this.txtEsteroStato.StyleName = "xrControlStyle1";
            this.txtEsteroStato.StylePriority.UseFont = false;
            this.txtEsteroStato.StylePriority.UseForeColor = false;
            this.txtEsteroStato.StylePriority.UseTextAlignment = false;
            this.txtEsteroStato.Text = "_";
            this.txtEsteroStato.WordWrap = false;
            // 
            // txtEsteroConfedProv
            // 
            this.txtEsteroConfedProv.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEsteroConfedProv.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsteroConfedProv.Location = new System.Drawing.Point(492, 142);
            this.txtEsteroConfedProv.Name = "txtEsteroConfedProv";
            this.txtEsteroConfedProv.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsteroConfedProv.Size = new System.Drawing.Size(208, 25);
            this.txtEsteroConfedProv.StyleName = "xrControlStyle1";
            this.txtEsteroConfedProv.StylePriority.UseFont = false;
            this.txtEsteroConfedProv.StylePriority.UseForeColor = false;
            this.txtEsteroConfedProv.StylePriority.UseTextAlignment = false;
            this.txtEsteroConfedProv.Text = "_";
            this.txtEsteroConfedProv.WordWrap = false;
            // 
            // txtEsteroLocalita
            // 
            this.txtEsteroLocalita.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEsteroLocalita.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsteroLocalita.Location = new System.Drawing.Point(117, 173);
            this.txtEsteroLocalita.Name = "txtEsteroLocalita";
            this.txtEsteroLocalita.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsteroLocalita.Size = new System.Drawing.Size(358, 25);
            this.txtEsteroLocalita.StyleName = "xrControlStyle1";
            this.txtEsteroLocalita.StylePriority.UseFont = false;
            this.txtEsteroLocalita.StylePriority.UseForeColor = false;
            this.txtEsteroLocalita.StylePriority.UseTextAlignment = false;
            this.txtEsteroLocalita.Text = "_";
            this.txtEsteroLocalita.WordWrap = false;
            // 
            // txtEsteroIndirizzo
            // 
            this.txtEsteroIndirizzo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEsteroIndirizzo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsteroIndirizzo.Location = new System.Drawing.Point(492, 173);
            this.txtEsteroIndirizzo.Name = "txtEsteroIndirizzo";
            this.txtEsteroIndirizzo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsteroIndirizzo.Size = new System.Drawing.Size(208, 25);
            this.txtEsteroIndirizzo.StyleName = "xrControlStyle1";
            this.txtEsteroIndirizzo.StylePriority.UseFont = false;
            this.txtEsteroIndirizzo.StylePriority.UseForeColor = false;
            this.txtEsteroIndirizzo.StylePriority.UseTextAlignment = false;
            this.txtEsteroIndirizzo.Text = "_";
            this.txtEsteroIndirizzo.WordWrap = false;
            // 
            // txtTerrenoTipo
            // 
            this.txtTerrenoTipo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtTerrenoTipo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTerrenoTipo.Location = new System.Drawing.Point(75, 219);
            this.txtTerrenoTipo.Name = "txtTerrenoTipo";
            this.txtTerrenoTipo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTerrenoTipo.Size = new System.Drawing.Size(33, 25);
            this.txtTerrenoTipo.StyleName = "xrControlStyle1";
            this.txtTerrenoTipo.StylePriority.UseFont = false;
            this.txtTerrenoTipo.StylePriority.UseForeColor = false;
            this.txtTerrenoTipo.StylePriority.UseTextAlignment = false;
            this.txtTerrenoTipo.Text = "_";
            this.txtTerrenoTipo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtTerrenoTipo.WordWrap = false;
            // 
            // txtTerrenoValore
            // 
            this.txtTerrenoValore.Font = new System.Drawing.Font("Arial", 11F, System.Drawing.FontStyle.Bold);
            this.txtTerrenoValore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTerrenoValore.Location = new System.Drawing.Point(119, 219);
            this.txtTerrenoValore.Name = "txtTerrenoValore";
            this.txtTerrenoValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTerrenoValore.Size = new System.Drawing.Size(117, 25);
            this.txtTerrenoValore.StyleName = "xrControlStyle1";
            this.txtTerrenoValore.StylePriority.UseFont = false;
            this.txtTerrenoValore.StylePriority.UseForeColor = false;
            this.txtTerrenoValore.StylePriority.UseTextAlignment = false;
            this.txtTerrenoValore.Text = "_";
            this.txtTerrenoValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtTerrenoValore.WordWrap = false;
            // 
            // txtDiscordanzaDati
            // 
            this.txtDiscordanzaDati.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDiscordanzaDati.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDiscordanzaDati.Location = new System.Drawing.Point(425, 219);
            this.txtDiscordanzaDati.Name = "txtDiscordanzaDati";
            this.txtDiscordanzaDati.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDiscordanzaDati.Size = new System.Drawing.Size(33, 25);
            this.txtDiscordanzaDati.StyleName = "xrControlStyle1";
            this.txtDiscordanzaDati.StylePriority.UseFont = false;
            this.txtDiscordanzaDati.StylePriority.UseForeColor = false;
            this.txtDiscordanzaDati.StylePriority.UseTextAlignment = false;
            this.txtDiscordanzaDati.Text = "_";
            this.txtDiscordanzaDati.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDiscordanzaDati.WordWrap = false;
            // 
            // txtPassaggiNoLegali
            // 
            this.txtPassaggiNoLegali.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPassaggiNoLegali.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPassaggiNoLegali.Location = new System.Drawing.Point(487, 219);
            this.txtPassaggiNoLegali.Name = "txtPassaggiNoLegali";
            this.txtPassaggiNoLegali.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPassaggiNoLegali.Size = new System.Drawing.Size(42, 25);
            this.txtPassaggiNoLegali.StyleName = "xrControlStyle1";
            this.txtPassaggiNoLegali.StylePriority.UseFont = false;
            this.txtPassaggiNoLegali.StylePriority.UseForeColor = false;
            this.txtPassaggiNoLegali.StylePriority.UseTextAlignment = false;
            this.txtPassaggiNoLegali.Text = "_";
            this.txtPassaggiNoLegali.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtPassaggiNoLegali.WordWrap = false;
            // 
            // txtImpostaEstero
            // 
            this.txtImpostaEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtImpostaEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtImpostaEstero.Location = new System.Drawing.Point(574, 219);
            this.txtImpostaEstero.Name = "txtImpostaEstero";
            this.txtImpostaEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtImpostaEstero.Size = new System.Drawing.Size(117, 25);
            this.txtImpostaEstero.StyleName = "xrControlStyle1";
            this.txtImpostaEstero.StylePriority.UseFont = false;
            this.txtImpostaEstero.StylePriority.UseForeColor = false;
            this.txtImpostaEstero.StylePriority.UseTextAlignment = false;
            this.txtImpostaEstero.Text = "_";
            this.txtImpostaEstero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtImpostaEstero.WordWrap = false;
            // 
            // txtDevoluz1Riduz
            // 
            this.txtDevoluz1Riduz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Riduz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Riduz.Location = new System.Drawing.Point(612, 282);
            this.txtDevoluz1Riduz.Name = "txtDevoluz1Riduz";
            this.txtDevoluz1Riduz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Riduz.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz1Riduz.StyleName = "xrControlStyle1";
            this.txtDevoluz1Riduz.StylePriority.UseFont = false;
            this.txtDevoluz1Riduz.StylePriority.UseForeColor = false;
            this.txtDevoluz1Riduz.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Riduz.Text = "_";
            this.txtDevoluz1Riduz.WordWrap = false;
            // 
            // txtDevoluz1Mod
            // 
            this.txtDevoluz1Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Mod.Location = new System.Drawing.Point(120, 282);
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
            // txtDevoluz1QuotaN
            // 
            this.txtDevoluz1QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1QuotaN.Location = new System.Drawing.Point(177, 282);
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
            // txtDevoluz1Diritto
            // 
            this.txtDevoluz1Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Diritto.Location = new System.Drawing.Point(342, 282);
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
            // txtDevoluz1QVal
            // 
            this.txtDevoluz1QVal.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1QVal.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1QVal.Location = new System.Drawing.Point(412, 282);
            this.txtDevoluz1QVal.Name = "txtDevoluz1QVal";
            this.txtDevoluz1QVal.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1QVal.Size = new System.Drawing.Size(117, 25);
            this.txtDevoluz1QVal.StyleName = "xrControlStyle1";
            this.txtDevoluz1QVal.StylePriority.UseFont = false;
            this.txtDevoluz1QVal.StylePriority.UseForeColor = false;
            this.txtDevoluz1QVal.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1QVal.Text = "_";
            this.txtDevoluz1QVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluz1QVal.WordWrap = false;
            // 
            // txtDevoluz1Agev
            // 
            this.txtDevoluz1Agev.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Agev.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Agev.Location = new System.Drawing.Point(544, 282);
            this.txtDevoluz1Agev.Name = "txtDevoluz1Agev";
            this.txtDevoluz1Agev.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Agev.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz1Agev.StyleName = "xrControlStyle1";
            this.txtDevoluz1Agev.StylePriority.UseFont = false;
            this.txtDevoluz1Agev.StylePriority.UseForeColor = false;
            this.txtDevoluz1Agev.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Agev.Text = "_";
            this.txtDevoluz1Agev.WordWrap = false;
            // 
            // txtDevoluz1RigoNr
            // 
            this.txtDevoluz1RigoNr.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1RigoNr.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1RigoNr.Location = new System.Drawing.Point(75, 282);
            this.txtDevoluz1RigoNr.Name = "txtDevoluz1RigoNr";
            this.txtDevoluz1RigoNr.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1RigoNr.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz1RigoNr.StyleName = "xrControlStyle1";
            this.txtDevoluz1RigoNr.StylePriority.UseFont = false;
            this.txtDevoluz1RigoNr.StylePriority.UseForeColor = false;
            this.txtDevoluz1RigoNr.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1RigoNr.Text = "_";
            this.txtDevoluz1RigoNr.WordWrap = false;
            // 
            // txtDevoluz1QuotaD
            // 
            this.txtDevoluz1QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1QuotaD.Location = new System.Drawing.Point(250, 282);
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
            // txtDevoluz2Riduz
            // 
            this.txtDevoluz2Riduz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Riduz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Riduz.Location = new System.Drawing.Point(612, 313);
            this.txtDevoluz2Riduz.Name = "txtDevoluz2Riduz";
            this.txtDevoluz2Riduz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Riduz.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz2Riduz.StyleName = "xrControlStyle1";
            this.txtDevoluz2Riduz.StylePriority.UseFont = false;
            this.txtDevoluz2Riduz.StylePriority.UseForeColor = false;
            this.txtDevoluz2Riduz.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Riduz.Text = "_";
            this.txtDevoluz2Riduz.WordWrap = false;
            // 
            // txtDevoluz2Mod
            // 
            this.txtDevoluz2Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Mod.Location = new System.Drawing.Point(120, 313);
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
            // txtDevoluz2QuotaN
            // 
            this.txtDevoluz2QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2QuotaN.Location = new System.Drawing.Point(177, 313);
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
            // txtDevoluz2Diritto
            // 
            this.txtDevoluz2Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Diritto.Location = new System.Drawing.Point(342, 313);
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
            // txtDevoluz2QVal
            // 
            this.txtDevoluz2QVal.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2QVal.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2QVal.Location = new System.Drawing.Point(412, 313);
            this.txtDevoluz2QVal.Name = "txtDevoluz2QVal";
            this.txtDevoluz2QVal.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2QVal.Size = new System.Drawing.Size(117, 25);
            this.txtDevoluz2QVal.StyleName = "xrControlStyle1";
            this.txtDevoluz2QVal.StylePriority.UseFont = false;
            this.txtDevoluz2QVal.StylePriority.UseForeColor = false;
            this.txtDevoluz2QVal.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2QVal.Text = "_";
            this.txtDevoluz2QVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluz2QVal.WordWrap = false;
            // 
            // txtDevoluz2Agev
            // 
            this.txtDevoluz2Agev.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Agev.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Agev.Location = new System.Drawing.Point(544, 313);
            this.txtDevoluz2Agev.Name = "txtDevoluz2Agev";
            this.txtDevoluz2Agev.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Agev.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz2Agev.StyleName = "xrControlStyle1";
            this.txtDevoluz2Agev.StylePriority.UseFont = false;
            this.txtDevoluz2Agev.StylePriority.UseForeColor = false;
            this.txtDevoluz2Agev.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Agev.Text = "_";
            this.txtDevoluz2Agev.WordWrap = false;
            // 
            // txtDevoluz2RigoNr
            // 
            this.txtDevoluz2RigoNr.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2RigoNr.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2RigoNr.Location = new System.Drawing.Point(75, 313);
            this.txtDevoluz2RigoNr.Name = "txtDevoluz2RigoNr";
            this.txtDevoluz2RigoNr.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2RigoNr.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz2RigoNr.StyleName = "xrControlStyle1";
            this.txtDevoluz2RigoNr.StylePriority.UseFont = false;
            this.txtDevoluz2RigoNr.StylePriority.UseForeColor = false;
            this.txtDevoluz2RigoNr.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2RigoNr.Text = "_";
            this.txtDevoluz2RigoNr.WordWrap = false;
            // 
            // txtDevoluz2QuotaD
            // 
            this.txtDevoluz2QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2QuotaD.Location = new System.Drawing.Point(250, 313);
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
            // txtDevoluz3Riduz
            // 
            this.txtDevoluz3Riduz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Riduz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Riduz.Location = new System.Drawing.Point(612, 345);
            this.txtDevoluz3Riduz.Name = "txtDevoluz3Riduz";
            this.txtDevoluz3Riduz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Riduz.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz3Riduz.StyleName = "xrControlStyle1";
            this.txtDevoluz3Riduz.StylePriority.UseFont = false;
            this.txtDevoluz3Riduz.StylePriority.UseForeColor = false;
            this.txtDevoluz3Riduz.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Riduz.Text = "_";
            this.txtDevoluz3Riduz.WordWrap = false;
            // 
            // txtDevoluz3Mod
            // 
            this.txtDevoluz3Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Mod.Location = new System.Drawing.Point(120, 345);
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
            // txtDevoluz3QuotaN
            // 
            this.txtDevoluz3QuotaN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3QuotaN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3QuotaN.Location = new System.Drawing.Point(177, 345);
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
            // txtDevoluz3Diritto
            // 
            this.txtDevoluz3Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Diritto.Location = new System.Drawing.Point(342, 345);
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
            // txtDevoluz3QVal
            // 
            this.txtDevoluz3QVal.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3QVal.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3QVal.Location = new System.Drawing.Point(412, 345);
            this.txtDevoluz3QVal.Name = "txtDevoluz3QVal";
            this.txtDevoluz3QVal.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3QVal.Size = new System.Drawing.Size(117, 25);
            this.txtDevoluz3QVal.StyleName = "xrControlStyle1";
            this.txtDevoluz3QVal.StylePriority.UseFont = false;
            this.txtDevoluz3QVal.StylePriority.UseForeColor = false;
            this.txtDevoluz3QVal.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3QVal.Text = "_";
            this.txtDevoluz3QVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluz3QVal.WordWrap = false;
            // 
            // txtDevoluz3Agev
            // 
            this.txtDevoluz3Agev.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Agev.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Agev.Location = new System.Drawing.Point(544, 345);
            this.txtDevoluz3Agev.Name = "txtDevoluz3Agev";
            this.txtDevoluz3Agev.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Agev.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz3Agev.StyleName = "xrControlStyle1";
            this.txtDevoluz3Agev.StylePriority.UseFont = false;
            this.txtDevoluz3Agev.StylePriority.UseForeColor = false;
            this.txtDevoluz3Agev.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Agev.Text = "_";
            this.txtDevoluz3Agev.WordWrap = false;
            // 
            // txtDevoluz3RigoNr
            // 
            this.txtDevoluz3RigoNr.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3RigoNr.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3RigoNr.Location = new System.Drawing.Point(75, 345);
            this.txtDevoluz3RigoNr.Name = "txtDevoluz3RigoNr";
            this.txtDevoluz3RigoNr.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3RigoNr.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluz3RigoNr.StyleName = "xrControlStyle1";
            this.txtDevoluz3RigoNr.StylePriority.UseFont = false;
            this.txtDevoluz3RigoNr.StylePriority.UseForeColor = false;
            this.txtDevoluz3RigoNr.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3RigoNr.Text = "_";
            this.txtDevoluz3RigoNr.WordWrap = false;
            // 
            // txtDevoluz3QuotaD
            // 
            this.txtDevoluz3QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3QuotaD.Location = new System.Drawing.Point(250, 345);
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
            // txtContinuaz
            // 
            this.txtContinuaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtContinuaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtContinuaz.Location = new System.Drawing.Point(660, 345);
            this.txtContinuaz.Name = "txtContinuaz";
            this.txtContinuaz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtContinuaz.Size = new System.Drawing.Size(33, 25);
            this.txtContinuaz.StyleName = "xrControlStyle1";
            this.txtContinuaz.StylePriority.UseFont = false;
            this.txtContinuaz.StylePriority.UseForeColor = false;
            this.txtContinuaz.StylePriority.UseTextAlignment = false;
            this.txtContinuaz.Text = "_";
            this.txtContinuaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtContinuaz.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtModulo,
            this.txtCodiceFiscaleDeCuius});
            this.PageHeader.Height = 175;
            this.PageHeader.Name = "PageHeader";
            this.PageHeader.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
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
            this.txtModulo.Text = "_";
            this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtModulo.WordWrap = false;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(250, 70);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(433, 25);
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
            // SRQuadroEB
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 23, 100, 100);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();
        }

		#endregion

        /// <summary>
        /// pIndexModulo and pIndexTerr are zero-based indexes into the jagged QuadroEB array; an
        /// index out of range throws inside the try block, is logged, and leaves those labels
        /// blank.
        /// </summary>
        public void SetFields(Fornitura pFornitura, int pIndexModulo, int pIndexTerr)
        {
            //QUADRO EB MODULO TERRENI

            txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;

            // new Font(font, style) keeps the family and size and replaces only the style.
            txtCodiceFiscaleDeCuius.Font = new Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleText);

            Utils.LabelSpaced(this.Bands, DevExpress.XtraReports.UI.BandKind.PageHeader, txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);

            txtModulo.Font = new Font(txtModulo.Font, m_FontStyleText);
            // The printed module number is one-based and padded to three digits, so index 0 prints
            // "001" and index 11 prints "012".
            txtModulo.Text = string.Format("{0:000}", (pIndexModulo + 1));
            // Header labels get their font style here because the final loop covers only the
            // Detail band.
            Utils.LabelSpaced(this.Bands, DevExpress.XtraReports.UI.BandKind.PageHeader, txtModulo, "mod", 21);

            // When either flag is false, no Detail label is filled; all of them keep "_" and print
            // as a single space after the final loop.
            if (pFornitura.DichiarazioneSpecified && pFornitura.Dichiarazione.QuadroEBSpecified)
            {
                // One catch covers all filling, so the first null sub-object stops it at that
                // point: labels already written keep their values and later ones stay as
                // placeholders.
                try
                {
                    Dichiarazione_SUC_TypeModuloTerreni terreni = new Dichiarazione_SUC_TypeModuloTerreni();
                    // Selects one land entry: the first index picks the module, the second the
                    // land item within it.
                    terreni = pFornitura.Dichiarazione.QuadroEB[pIndexModulo][pIndexTerr];

                    //Codice Diritto
                    txtCodiceDiritto.Text = terreni.CodiceDiritto_P;

                    //Spazi Terreni
                    txtBeneAziendale.Text = Utils.CheckBoolean(terreni.BeneAziendale);
                    txtDiscordanzaDati.Text = Utils.CheckBoolean(terreni.DiscordanzaDatiIntestatario);
                    txtPassaggiNoLegali.Text = Utils.CheckBoolean(terreni.PassaggiSenzaAttiLegali);
                    // Copied as text with no formatting, unlike the devolution values, which pass
                    // through PrintUtils.ValoreQuota.
                    txtImpostaEstero.Text = terreni.ImpostaVersataEstero;

                    //Possesso
                    txtPossessoNumeratore.Text = terreni.Possesso.PossessoNumeratore;
                    txtPossessoDenominatore.Text = terreni.Possesso.PossessoDenominatore;

                    //Dati Terreno Edificabile
                    txtTerrenoValore.Text = terreni.Valore;
                    txtValorePrecSucc.Text = terreni.ValorePrecSucc;

                    // The reflection lookup finds the enum member by its ToString name and prints
                    // its XmlEnumAttribute Name, the serialized code, not the C# identifier; a
                    // member without the attribute makes the [0] index throw into the catch.
                    if (terreni.TipologiaTerrenoSpecified)
                    {
                        txtTerrenoTipo.Text = ((XmlEnumAttribute)typeof(TerrenoEdificabile_Type).GetMember(terreni.TipologiaTerreno.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                    }

                    // Read outside the DatiTerreniSpecified check further down, so a null
                    // DatiTerreni or inner DatiTerreni throws here and leaves the location,
                    // cadastral and devolution labels unfilled.
                    txtRedditoDominicale.Text = terreni.DatiTerreni.DatiTerreni.RedditoDominicale;
                    
                    //Luogo
                    if (terreni.LuogoSpecified)
                    {
                        Luogo_Type luogo = new Luogo_Type();
                        luogo = terreni.Luogo;

                        txtLuogoProvincia.Text = luogo.Provincia;

                        // Item carries either a foreign or an Italian location; provincia prints
                        // in both cases.
                        if (luogo.Item != null)
                        {
                            // The exact type comparison means a subclass of either location type
                            // matches neither branch, and its labels stay blank.
                            if (luogo.Item.GetType() == typeof(Luogo_TypeEstero))
                            {
                                Luogo_TypeEstero luogoEstero = new Luogo_TypeEstero();
                                luogoEstero = (Luogo_TypeEstero)luogo.Item;

                                txtEsteroStato.Text = luogoEstero.StatoEstero;
                                txtEsteroConfedProv.Text = luogoEstero.StatoFederato;
                                txtEsteroIndirizzo.Text = luogoEstero.IndirizzoEstero;
                                txtEsteroLocalita.Text = luogoEstero.LocalitaEstero;
                                txtEsteroCodStato.Text = luogoEstero.CodiceStatoEstero;
                                
                                luogoEstero = null;
                            }

                            if (luogo.Item.GetType() == typeof(ItaliaType))
                            {
                                ItaliaType luogoItalia = new ItaliaType();
                                luogoItalia = (ItaliaType)luogo.Item;

                                txtComuneAmmin.Text = luogoItalia.ComuneAmministrativo;
                                txtComuneCodice.Text = luogoItalia.CodiceComune;
                                txtComuneVia.Text = luogoItalia.Indirizzo;

                                luogoItalia = null;
                            }
                        }
                    }

                    //Dati Terreni
                    if (terreni.DatiTerreniSpecified)
                    {
                        DatiTerreni_Type datiTerr = new DatiTerreni_Type();
                        datiTerr = terreni.DatiTerreni;

                        // The inner flag gates every cadastral and surface label together; the
                        // surface is spread over three labels, for hectares, ares and centiares.
                        if (datiTerr.DatiTerreniSpecified)
                        {
                            DatiCatastali_Type datiCatastaliTerr = new DatiCatastali_Type();
                            datiCatastaliTerr = terreni.DatiTerreni.DatiCatastali;

                            txtFoglio.Text = datiCatastaliTerr.Foglio;
                            txtParticella.Text = datiCatastaliTerr.Particella;
                            txtSubalterno.Text = datiCatastaliTerr.Subalterno;
                            txtNatura.Text = terreni.DatiTerreni.DatiTerreni.Natura;
                            txtSuperficieHA.Text = terreni.DatiTerreni.DatiTerreni.Superficie.SuperficieEttari;
                            txtSuperficieAre.Text = terreni.DatiTerreni.DatiTerreni.Superficie.SuperficieAre;
                            txtSuperficieCA.Text = terreni.DatiTerreni.DatiTerreni.Superficie.SuperficieCentiare;

                            datiCatastaliTerr = null;
                        }

                        datiTerr = null;
                    }

                    //Devoluzione Terreni
                    if (terreni.DevoluzioneEBSpecified)
                    {
                        DevoluzioneImmobili_Type datiDevoluzTerr = new DevoluzioneImmobili_Type();
                        datiDevoluzTerr = terreni.DevoluzioneEB;

                        // Continuazione and all three devolution rows are filled only under this
                        // inner flag.
                        if (datiDevoluzTerr.DevoluzioneSpecified)
                        {
                            txtContinuaz.Text = Utils.CheckBoolean(datiDevoluzTerr.Continuazione);

                            List<DevoluzioneImmobili_TypeDevoluzione> devoluzioniTerr = new List<DevoluzioneImmobili_TypeDevoluzione>();

                            // numRow is one-based and picks the label row. With five devolutions,
                            // entries 1 to 3 print and entries 4 and 5 fall to the default case
                            // and are dropped.
                            int numRow = 1;
                            devoluzioniTerr = datiDevoluzTerr.Devoluzione;

                            foreach (DevoluzioneImmobili_TypeDevoluzione devoluzTerr in devoluzioniTerr)
                            {
                                IdentificazioneRigo_Type info = new IdentificazioneRigo_Type();
                                info = devoluzTerr.IdentificazioneSoggetto;

                                switch (numRow)
                                {
                                    case 1:
                                        txtDevoluz1RigoNr.Text = info.Rigo;
                                        txtDevoluz1Mod.Text = info.Modulo;
                                        txtDevoluz1Agev.Text = devoluzTerr.Agevolazioni;
                                        txtDevoluz1QuotaN.Text = devoluzTerr.Quota.QuotaElementi.QuotaNumeratore;
                                        txtDevoluz1QuotaD.Text = devoluzTerr.Quota.QuotaElementi.QuotaDenominatore;
                                        txtDevoluz1Diritto.Text = devoluzTerr.CodiceDiritto_Rip;
                                        txtDevoluz1QVal.Text = PrintUtils.ValoreQuota(devoluzTerr.Quota.QuotaValore);

                                        // Without reduction data the label keeps "_" and is
                                        // blanked by the final loop; the XmlEnum lookup works the
                                        // same way as for the terrain type.
                                        if(devoluzTerr.RiduzioniSpecified)
                                        {
                                            txtDevoluz1Riduz.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(devoluzTerr.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;

                                    case 2:
                                        txtDevoluz2RigoNr.Text = info.Rigo;
                                        txtDevoluz2Mod.Text = info.Modulo;
                                        txtDevoluz2Agev.Text = devoluzTerr.Agevolazioni;
                                        txtDevoluz2QuotaN.Text = devoluzTerr.Quota.QuotaElementi.QuotaNumeratore;
                                        txtDevoluz2QuotaD.Text = devoluzTerr.Quota.QuotaElementi.QuotaDenominatore;
                                        txtDevoluz2Diritto.Text = devoluzTerr.CodiceDiritto_Rip;
                                        txtDevoluz2QVal.Text = PrintUtils.ValoreQuota(devoluzTerr.Quota.QuotaValore);

                                        // Same reduction code lookup as row 1, written to the
                                        // second row's label.
                                        if (devoluzTerr.RiduzioniSpecified)
                                        {
                                            txtDevoluz2Riduz.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(devoluzTerr.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;

                                    case 3:
                                        txtDevoluz3RigoNr.Text = info.Rigo;
                                        txtDevoluz3Mod.Text = info.Modulo;
                                        txtDevoluz3Agev.Text = devoluzTerr.Agevolazioni;
                                        txtDevoluz3QuotaN.Text = devoluzTerr.Quota.QuotaElementi.QuotaNumeratore;
                                        txtDevoluz3QuotaD.Text = devoluzTerr.Quota.QuotaElementi.QuotaDenominatore;
                                        txtDevoluz3Diritto.Text = devoluzTerr.CodiceDiritto_Rip;
                                        txtDevoluz3QVal.Text = PrintUtils.ValoreQuota(devoluzTerr.Quota.QuotaValore);

                                        // Same reduction code lookup as row 1, written to the
                                        // third row's label.
                                        if (devoluzTerr.RiduzioniSpecified)
                                        {
                                            txtDevoluz3Riduz.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(devoluzTerr.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;
                                    default:
                                        break;
                                }

                                info = null;
                                // The counter advances even past three, so later entries keep
                                // reaching the default case.
                                numRow++;
                            }

                            devoluzioniTerr = null;
                        }

                        datiDevoluzTerr = null;
                    }
                }
                catch (Exception exc)
                {
                    // The exception is swallowed after logging, so callers cannot tell from
                    // SetFields that filling stopped early.
                    WKLogService.WriteLog("GartaLix->SRQuadroEB->SetFields", "Errore composizione campi report: " + exc.Message);
                }
            }

            //Controlla se ci sono etichette troppo grandi per esser scritte in una riga, e ne riduce la grandezza.
            foreach (object oCont in Bands[DevExpress.XtraReports.UI.BandKind.Detail].Controls)
            {
                // The exact type check skips any control that is a subclass of XRLabel.
                if (oCont.GetType() == typeof(XRLabel))
                {
                    XRLabel testo = (XRLabel)oCont;
                    // Both the designer placeholder and an empty value print as a single space.
                    if (testo.Text == string.Empty || testo.Text == "_")
                    {
                        testo.Text = " ";
                    }
                    // Forces black text whatever ForeColor the designer gave the label.
                    testo.ForeColor = Color.Black;
                    testo.Font = new Font(testo.Font, m_FontStyleText);
                    // The width test uses the label's current font, after the style is applied, so
                    // a bold style can push text over the limit.
                    int nLarghezzaTesto = TextRenderer.MeasureText(testo.Text, testo.Font).Width;
                    // For example, a text measuring 40 in a label 33 wide overflows and takes the
                    // shrink branch below.
                    if (nLarghezzaTesto > testo.Width)
                    {
                        // An overflowing label wraps, may grow in height, aligns top-left and
                        // drops to 7 points in the same family and style; it is not measured again
                        // afterwards.
                        testo.WordWrap = true;
                        testo.Multiline = true;
                        testo.CanGrow = true;
                        testo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
                        testo.Font = new Font(testo.Font.Name, 7.00f, m_FontStyleText);
                    }
                }
            }
        }
	}
}
