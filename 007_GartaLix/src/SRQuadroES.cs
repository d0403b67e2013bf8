/*
 * Prints one donation entry of a declaration onto a fixed-layout report page. The page header
 * holds the deceased's tax code and the module number; the detail band holds the donation
 * description, the registration data, two values and up to six attribution rows. The constructor
 * lays out every label with a "_" placeholder. The caller then sets FontStyleText and calls
 * SetFields, which copies values from the Fornitura and afterwards reworks every detail label. In
 * that pass, labels still showing a placeholder are blanked, and text too wide for its box is
 * wrapped at a smaller font; NrLines estimates the wrapped line count that decides this.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;
 
namespace GartaLix {
	/// <summary>
	/// Summary description for SRQuadroES.
	/// </summary>
	public class SRQuadroES : DevExpress.XtraReports.UI.XtraReport {
		private DevExpress.XtraReports.UI.DetailBand Detail;
		private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
		private System.ComponentModel.IContainer components = null;
		/// <summary>
		/// Public, unlike the other labels, so code outside the class can reach the tax-code label
		/// in the page header.
		/// </summary>
		public DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
		/// <summary>
		/// Shared style named "xrControlStyle1" that most labels reference; each label sets
		/// StylePriority.UseFont and UseForeColor to false, so its own font and colour take
		/// precedence over this style's.
		/// </summary>
		private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
		private DevExpress.XtraReports.UI.XRLabel txtValoreAttuale;
		private DevExpress.XtraReports.UI.XRLabel txtValore;
		private DevExpress.XtraReports.UI.XRLabel txtSottonumero;
		private DevExpress.XtraReports.UI.XRLabel txtNumero;
		private DevExpress.XtraReports.UI.XRLabel txtSerie;
		private DevExpress.XtraReports.UI.XRLabel txtUfficio;
		private DevExpress.XtraReports.UI.XRLabel txtCodDiritto;
		private DevExpress.XtraReports.UI.XRLabel txtDescrizione;
		private DevExpress.XtraReports.UI.XRLabel txtOggettoDonazione;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaD6;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzRigo6;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaN6;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzMod6;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaD5;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzRigo5;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaN5;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzMod5;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaD4;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzRigo4;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaN4;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzMod4;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzContinua;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaD3;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzRigo3;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaN3;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzMod3;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaD2;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzRigo2;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaN2;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzMod2;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaD1;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzRigo1;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzQuotaN1;
		private DevExpress.XtraReports.UI.XRLabel txtAttribuzMod1;
		private DevExpress.XtraReports.UI.XRLabel txtDataStipulaAA;
		private DevExpress.XtraReports.UI.XRLabel txtDataStipulaMM;
		private DevExpress.XtraReports.UI.XRLabel txtDataStipulaGG;
		private DevExpress.XtraReports.UI.XRLabel txtRegistrazDataAA;
		private DevExpress.XtraReports.UI.XRLabel txtRegistrazDataMM;
		private DevExpress.XtraReports.UI.XRLabel txtRegistrazDataGG;
		private DevExpress.XtraReports.UI.XRLabel txtModulo;
        /// <summary>
        /// Style applied to every printed label by SetFields; as an enum field it starts as
        /// FontStyle.Regular unless FontStyleText is set before SetFields runs.
        /// </summary>
        private System.Drawing.FontStyle m_FontStyleText;
		
		
		/// <summary>
		/// Disposes the designer component container only on an explicit dispose, then lets the
		/// base report release its bands and controls.
		/// </summary>
		protected override void Dispose( bool disposing ) {
			if( disposing && components != null )
				components.Dispose();
			base.Dispose( disposing );
		}

		#region Component Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent() {
			this.Detail = new DevExpress.XtraReports.UI.DetailBand();
			this.txtDataStipulaAA = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDataStipulaMM = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDataStipulaGG = new DevExpress.XtraReports.UI.XRLabel();
			this.txtRegistrazDataAA = new DevExpress.XtraReports.UI.XRLabel();
			this.txtRegistrazDataMM = new DevExpress.XtraReports.UI.XRLabel();
			this.txtRegistrazDataGG = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaD6 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzRigo6 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaN6 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzMod6 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaD5 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzRigo5 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaN5 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzMod5 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaD4 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzRigo4 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaN4 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzMod4 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzContinua = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaD3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzRigo3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaN3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzMod3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaD2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzRigo2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaN2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzMod2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaD1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzRigo1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzQuotaN1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAttribuzMod1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtValoreAttuale = new DevExpress.XtraReports.UI.XRLabel();
			this.txtValore = new DevExpress.XtraReports.UI.XRLabel();
			this.txtSottonumero = new DevExpress.XtraReports.UI.XRLabel();
			this.txtNumero = new DevExpress.XtraReports.UI.XRLabel();
			this.txtSerie = new DevExpress.XtraReports.UI.XRLabel();
			this.txtUfficio = new DevExpress.XtraReports.UI.XRLabel();
			this.txtCodDiritto = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDescrizione = new DevExpress.XtraReports.UI.XRLabel();
			this.txtOggettoDonazione = new DevExpress.XtraReports.UI.XRLabel();
			this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
			this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
			this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
			this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
			((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
			// 
			// Detail
			// 
			this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtDataStipulaAA,
            this.txtDataStipulaMM,
            this.txtDataStipulaGG,
            this.txtRegistrazDataAA,
            this.txtRegistrazDataMM,
            this.txtRegistrazDataGG,
            this.txtAttribuzQuotaD6,
            this.txtAttribuzRigo6,
            this.txtAttribuzQuotaN6,
            this.txtAttribuzMod6,
            this.txtAttribuzQuotaD5,
            this.txtAttribuzRigo5,
            this.txtAttribuzQuotaN5,
            this.txtAttribuzMod5,
            this.txtAttribuzQuotaD4,
            this.txtAttribuzRigo4,
            this.txtAttribuzQuotaN4,
            this.txtAttribuzMod4,
            this.txtAttribuzContinua,
            this.txtAttribuzQuotaD3,
            this.txtAttribuzRigo3,
            this.txtAttribuzQuotaN3,
            this.txtAttribuzMod3,
            this.txtAttribuzQuotaD2,
            this.txtAttribuzRigo2,
            this.txtAttribuzQuotaN2,
            this.txtAttribuzMod2,
            this.txtAttribuzQuotaD1,
            this.txtAttribuzRigo1,
            this.txtAttribuzQuotaN1,
            this.txtAttribuzMod1,
            this.txtValoreAttuale,
            this.txtValore,
            this.txtSottonumero,
            this.txtNumero,
            this.txtSerie,
            this.txtUfficio,
            this.txtCodDiritto,
            this.txtDescrizione,
            this.txtOggettoDonazione});
			this.Detail.Height = 267;
			this.Detail.Name = "Detail";
			this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
			this.Detail.StylePriority.UseTextAlignment = false;
			this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			// 
			// txtDataStipulaAA
			// 
			this.txtDataStipulaAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDataStipulaAA.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDataStipulaAA.Location = new System.Drawing.Point(658, 48);
			
			this.txtDataStipulaAA.Name = "txtDataStipulaAA";
			this.txtDataStipulaAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDataStipulaAA.Size = new System.Drawing.Size(40, 25);
            this.txtDataStipulaAA.StylePriority.UseFont = false;
            this.txtDataStipulaAA.StylePriority.UseForeColor = false;
			this.txtDataStipulaAA.StylePriority.UseTextAlignment = false;
			this.txtDataStipulaAA.Text = "_";
			this.txtDataStipulaAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtDataStipulaAA.WordWrap = false;
			// 
			// txtDataStipulaMM
			// 
			this.txtDataStipulaMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDataStipulaMM.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDataStipulaMM.Location = new System.Drawing.Point(625, 48);
			
			this.txtDataStipulaMM.Name = "txtDataStipulaMM";
			this.txtDataStipulaMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDataStipulaMM.Size = new System.Drawing.Size(25, 25);
            this.txtDataStipulaMM.StylePriority.UseFont = false;
            this.txtDataStipulaMM.StylePriority.UseForeColor = false;
			this.txtDataStipulaMM.StylePriority.UseTextAlignment = false;
			this.txtDataStipulaMM.Text = "_";
			this.txtDataStipulaMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtDataStipulaMM.WordWrap = false;
			// 
			// txtDataStipulaGG
			// 
			this.txtDataStipulaGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDataStipulaGG.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDataStipulaGG.Location = new System.Drawing.Point(592, 48);
			
			this.txtDataStipulaGG.Name = "txtDataStipulaGG";
			this.txtDataStipulaGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDataStipulaGG.Size = new System.Drawing.Size(25, 25);
            this.txtDataStipulaGG.StylePriority.UseFont = false;
            this.txtDataStipulaGG.StylePriority.UseForeColor = false;
			this.txtDataStipulaGG.StylePriority.UseTextAlignment = false;
			this.txtDataStipulaGG.Text = "_";
			this.txtDataStipulaGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtDataStipulaGG.WordWrap = false;
			// 
			// txtRegistrazDataAA
			// 
			this.txtRegistrazDataAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtRegistrazDataAA.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtRegistrazDataAA.Location = new System.Drawing.Point(508, 48);
			
			this.txtRegistrazDataAA.Name = "txtRegistrazDataAA";
			this.txtRegistrazDataAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtRegistrazDataAA.Size = new System.Drawing.Size(40, 25);
            this.txtRegistrazDataAA.StylePriority.UseFont = false;
            this.txtRegistrazDataAA.StylePriority.UseForeColor = false;
			this.txtRegistrazDataAA.StylePriority.UseTextAlignment = false;
			this.txtRegistrazDataAA.Text = "_";
			this.txtRegistrazDataAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtRegistrazDataAA.WordWrap = false;
			// 
			// txtRegistrazDataMM
			// 
			this.txtRegistrazDataMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtRegistrazDataMM.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtRegistrazDataMM.Location = new System.Drawing.Point(475, 48);
			
			this.txtRegistrazDataMM.Name = "txtRegistrazDataMM";
			this.txtRegistrazDataMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtRegistrazDataMM.Size = new System.Drawing.Size(25, 25);
            this.txtRegistrazDataMM.StylePriority.UseFont = false;
            this.txtRegistrazDataMM.StylePriority.UseForeColor = false;
			this.txtRegistrazDataMM.StylePriority.UseTextAlignment = false;
			this.txtRegistrazDataMM.Text = "_";
			this.txtRegistrazDataMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtRegistrazDataMM.WordWrap = false;
			// 
			// txtRegistrazDataGG
			// 
			this.txtRegistrazDataGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtRegistrazDataGG.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtRegistrazDataGG.Location = new System.Drawing.Point(438, 48);
			
			this.txtRegistrazDataGG.Name = "txtRegistrazDataGG";
			this.txtRegistrazDataGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtRegistrazDataGG.Size = new System.Drawing.Size(25, 25);
            this.txtRegistrazDataGG.StylePriority.UseFont = false;
            this.txtRegistrazDataGG.StylePriority.UseForeColor = false;
			this.txtRegistrazDataGG.StylePriority.UseTextAlignment = false;
			this.txtRegistrazDataGG.Text = "_";
			this.txtRegistrazDataGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtRegistrazDataGG.WordWrap = false;
			// 
			// txtAttribuzQuotaD6
			// 
			this.txtAttribuzQuotaD6.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaD6.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaD6.Location = new System.Drawing.Point(558, 202);
			
			this.txtAttribuzQuotaD6.Name = "txtAttribuzQuotaD6";
			this.txtAttribuzQuotaD6.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaD6.Size = new System.Drawing.Size(67, 25);
			this.txtAttribuzQuotaD6.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaD6.StylePriority.UseFont = false;
            this.txtAttribuzQuotaD6.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaD6.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaD6.Text = "_";
			this.txtAttribuzQuotaD6.WordWrap = false;
			// 
			// txtAttribuzRigo6
			// 
			this.txtAttribuzRigo6.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzRigo6.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzRigo6.Location = new System.Drawing.Point(383, 202);
			
			this.txtAttribuzRigo6.Name = "txtAttribuzRigo6";
			this.txtAttribuzRigo6.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzRigo6.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzRigo6.StyleName = "xrControlStyle1";
            this.txtAttribuzRigo6.StylePriority.UseFont = false;
            this.txtAttribuzRigo6.StylePriority.UseForeColor = false;
			this.txtAttribuzRigo6.StylePriority.UseTextAlignment = false;
			this.txtAttribuzRigo6.Text = "_";
			this.txtAttribuzRigo6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzRigo6.WordWrap = false;
			// 
			// txtAttribuzQuotaN6
			// 
			this.txtAttribuzQuotaN6.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaN6.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaN6.Location = new System.Drawing.Point(483, 202);
			
			this.txtAttribuzQuotaN6.Name = "txtAttribuzQuotaN6";
			this.txtAttribuzQuotaN6.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaN6.Size = new System.Drawing.Size(60, 25);
			this.txtAttribuzQuotaN6.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaN6.StylePriority.UseFont = false;
            this.txtAttribuzQuotaN6.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaN6.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaN6.Text = "_";
			this.txtAttribuzQuotaN6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtAttribuzQuotaN6.WordWrap = false;
			// 
			// txtAttribuzMod6
			// 
			this.txtAttribuzMod6.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzMod6.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzMod6.Location = new System.Drawing.Point(425, 202);
			
			this.txtAttribuzMod6.Name = "txtAttribuzMod6";
			this.txtAttribuzMod6.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzMod6.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzMod6.StyleName = "xrControlStyle1";
            this.txtAttribuzMod6.StylePriority.UseFont = false;
            this.txtAttribuzMod6.StylePriority.UseForeColor = false;
			this.txtAttribuzMod6.StylePriority.UseTextAlignment = false;
			this.txtAttribuzMod6.Text = "_";
			this.txtAttribuzMod6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzMod6.WordWrap = false;
			// 
			// txtAttribuzQuotaD5
			// 
			this.txtAttribuzQuotaD5.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaD5.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaD5.Location = new System.Drawing.Point(558, 170);
			
			this.txtAttribuzQuotaD5.Name = "txtAttribuzQuotaD5";
			this.txtAttribuzQuotaD5.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaD5.Size = new System.Drawing.Size(67, 25);
			this.txtAttribuzQuotaD5.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaD5.StylePriority.UseFont = false;
            this.txtAttribuzQuotaD5.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaD5.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaD5.Text = "_";
			this.txtAttribuzQuotaD5.WordWrap = false;
			// 
			// txtAttribuzRigo5
			// 
			this.txtAttribuzRigo5.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzRigo5.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzRigo5.Location = new System.Drawing.Point(383, 170);
			
			this.txtAttribuzRigo5.Name = "txtAttribuzRigo5";
			this.txtAttribuzRigo5.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzRigo5.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzRigo5.StyleName = "xrControlStyle1";
            this.txtAttribuzRigo5.StylePriority.UseFont = false;
            this.txtAttribuzRigo5.StylePriority.UseForeColor = false;
			this.txtAttribuzRigo5.StylePriority.UseTextAlignment = false;
			this.txtAttribuzRigo5.Text = "_";
			this.txtAttribuzRigo5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzRigo5.WordWrap = false;
			// 
			// txtAttribuzQuotaN5
			// 
			this.txtAttribuzQuotaN5.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaN5.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaN5.Location = new System.Drawing.Point(483, 170);
			
			this.txtAttribuzQuotaN5.Name = "txtAttribuzQuotaN5";
			this.txtAttribuzQuotaN5.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaN5.Size = new System.Drawing.Size(60, 25);
			this.txtAttribuzQuotaN5.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaN5.StylePriority.UseFont = false;
            this.txtAttribuzQuotaN5.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaN5.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaN5.Text = "_";
			this.txtAttribuzQuotaN5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtAttribuzQuotaN5.WordWrap = false;
			// 
			// txtAttribuzMod5
			// 
			this.txtAttribuzMod5.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzMod5.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzMod5.Location = new System.Drawing.Point(425, 170);
			
			this.txtAttribuzMod5.Name = "txtAttribuzMod5";
			this.txtAttribuzMod5.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzMod5.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzMod5.StyleName = "xrControlStyle1";
            this.txtAttribuzMod5.StylePriority.UseFont = false;
            this.txtAttribuzMod5.StylePriority.UseForeColor = false;
			this.txtAttribuzMod5.StylePriority.UseTextAlignment = false;
			this.txtAttribuzMod5.Text = "_";
			this.txtAttribuzMod5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzMod5.WordWrap = false;
			// 
			// txtAttribuzQuotaD4
			// 
			this.txtAttribuzQuotaD4.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaD4.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaD4.Location = new System.Drawing.Point(558, 140);
			
			this.txtAttribuzQuotaD4.Name = "txtAttribuzQuotaD4";
			this.txtAttribuzQuotaD4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaD4.Size = new System.Drawing.Size(67, 25);
			this.txtAttribuzQuotaD4.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaD4.StylePriority.UseFont = false;
            this.txtAttribuzQuotaD4.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaD4.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaD4.Text = "_";
			this.txtAttribuzQuotaD4.WordWrap = false;
			// 
			// txtAttribuzRigo4
			// 
			this.txtAttribuzRigo4.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzRigo4.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzRigo4.Location = new System.Drawing.Point(383, 140);
			
			this.txtAttribuzRigo4.Name = "txtAttribuzRigo4";
			this.txtAttribuzRigo4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzRigo4.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzRigo4.StyleName = "xrControlStyle1";
            this.txtAttribuzRigo4.StylePriority.UseFont = false;
            this.txtAttribuzRigo4.StylePriority.UseForeColor = false;
			this.txtAttribuzRigo4.StylePriority.UseTextAlignment = false;
			this.txtAttribuzRigo4.Text = "_";
			this.txtAttribuzRigo4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzRigo4.WordWrap = false;
			// 
			// txtAttribuzQuotaN4
			// 
			this.txtAttribuzQuotaN4.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaN4.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaN4.Location = new System.Drawing.Point(483, 140);
			
			this.txtAttribuzQuotaN4.Name = "txtAttribuzQuotaN4";
			this.txtAttribuzQuotaN4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaN4.Size = new System.Drawing.Size(60, 25);
			this.txtAttribuzQuotaN4.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaN4.StylePriority.UseFont = false;
            this.txtAttribuzQuotaN4.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaN4.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaN4.Text = "_";
			this.txtAttribuzQuotaN4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtAttribuzQuotaN4.WordWrap = false;
			// 
			// txtAttribuzMod4
			// 
			this.txtAttribuzMod4.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzMod4.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzMod4.Location = new System.Drawing.Point(425, 140);
			
			this.txtAttribuzMod4.Name = "txtAttribuzMod4";
			this.txtAttribuzMod4.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzMod4.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzMod4.StyleName = "xrControlStyle1";
            this.txtAttribuzMod4.StylePriority.UseFont = false;
            this.txtAttribuzMod4.StylePriority.UseForeColor = false;
			this.txtAttribuzMod4.StylePriority.UseTextAlignment = false;
			this.txtAttribuzMod4.Text = "_";
			this.txtAttribuzMod4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzMod4.WordWrap = false;
			// 
			// txtAttribuzContinua
			// 
			this.txtAttribuzContinua.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzContinua.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzContinua.Location = new System.Drawing.Point(667, 202);
			
			this.txtAttribuzContinua.Name = "txtAttribuzContinua";
			this.txtAttribuzContinua.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzContinua.Size = new System.Drawing.Size(25, 25);
			this.txtAttribuzContinua.StyleName = "xrControlStyle1";
            this.txtAttribuzContinua.StylePriority.UseFont = false;
            this.txtAttribuzContinua.StylePriority.UseForeColor = false;
			this.txtAttribuzContinua.StylePriority.UseTextAlignment = false;
			this.txtAttribuzContinua.Text = "_";
			this.txtAttribuzContinua.WordWrap = false;
			// 
			// txtAttribuzQuotaD3
			// 
			this.txtAttribuzQuotaD3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaD3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaD3.Location = new System.Drawing.Point(250, 202);
			
			this.txtAttribuzQuotaD3.Name = "txtAttribuzQuotaD3";
			this.txtAttribuzQuotaD3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaD3.Size = new System.Drawing.Size(67, 25);
			this.txtAttribuzQuotaD3.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaD3.StylePriority.UseFont = false;
            this.txtAttribuzQuotaD3.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaD3.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaD3.Text = "_";
			this.txtAttribuzQuotaD3.WordWrap = false;
			// 
			// txtAttribuzRigo3
			// 
			this.txtAttribuzRigo3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzRigo3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzRigo3.Location = new System.Drawing.Point(75, 202);
			
			this.txtAttribuzRigo3.Name = "txtAttribuzRigo3";
			this.txtAttribuzRigo3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzRigo3.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzRigo3.StyleName = "xrControlStyle1";
            this.txtAttribuzRigo3.StylePriority.UseFont = false;
            this.txtAttribuzRigo3.StylePriority.UseForeColor = false;
			this.txtAttribuzRigo3.StylePriority.UseTextAlignment = false;
			this.txtAttribuzRigo3.Text = "_";
			this.txtAttribuzRigo3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzRigo3.WordWrap = false;
			// 
			// txtAttribuzQuotaN3
			// 
			this.txtAttribuzQuotaN3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaN3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaN3.Location = new System.Drawing.Point(175, 202);
			
			this.txtAttribuzQuotaN3.Name = "txtAttribuzQuotaN3";
			this.txtAttribuzQuotaN3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaN3.Size = new System.Drawing.Size(60, 25);
			this.txtAttribuzQuotaN3.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaN3.StylePriority.UseFont = false;
            this.txtAttribuzQuotaN3.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaN3.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaN3.Text = "_";
			this.txtAttribuzQuotaN3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtAttribuzQuotaN3.WordWrap = false;
			// 
			// txtAttribuzMod3
			// 
			this.txtAttribuzMod3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzMod3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzMod3.Location = new System.Drawing.Point(117, 202);
			
			this.txtAttribuzMod3.Name = "txtAttribuzMod3";
			this.txtAttribuzMod3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzMod3.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzMod3.StyleName = "xrControlStyle1";
            this.txtAttribuzMod3.StylePriority.UseFont = false;
            this.txtAttribuzMod3.StylePriority.UseForeColor = false;
			this.txtAttribuzMod3.StylePriority.UseTextAlignment = false;
			this.txtAttribuzMod3.Text = "_";
			this.txtAttribuzMod3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzMod3.WordWrap = false;
			// 
			// txtAttribuzQuotaD2
			// 
			this.txtAttribuzQuotaD2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaD2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaD2.Location = new System.Drawing.Point(250, 170);
			
			this.txtAttribuzQuotaD2.Name = "txtAttribuzQuotaD2";
			this.txtAttribuzQuotaD2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaD2.Size = new System.Drawing.Size(67, 25);
			this.txtAttribuzQuotaD2.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaD2.StylePriority.UseFont = false;
            this.txtAttribuzQuotaD2.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaD2.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaD2.Text = "_";
			this.txtAttribuzQuotaD2.WordWrap = false;
			// 
			// txtAttribuzRigo2
			// 
			this.txtAttribuzRigo2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzRigo2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzRigo2.Location = new System.Drawing.Point(75, 170);
			
			this.txtAttribuzRigo2.Name = "txtAttribuzRigo2";
			this.txtAttribuzRigo2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzRigo2.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzRigo2.StyleName = "xrControlStyle1";
            this.txtAttribuzRigo2.StylePriority.UseFont = false;
            this.txtAttribuzRigo2.StylePriority.UseForeColor = false;
			this.txtAttribuzRigo2.StylePriority.UseTextAlignment = false;
			this.txtAttribuzRigo2.Text = "_";
			this.txtAttribuzRigo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzRigo2.WordWrap = false;
			// 
			// txtAttribuzQuotaN2
			// 
			this.txtAttribuzQuotaN2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaN2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaN2.Location = new System.Drawing.Point(175, 170);
			
			this.txtAttribuzQuotaN2.Name = "txtAttribuzQuotaN2";
			this.txtAttribuzQuotaN2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaN2.Size = new System.Drawing.Size(60, 25);
			this.txtAttribuzQuotaN2.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaN2.StylePriority.UseFont = false;
            this.txtAttribuzQuotaN2.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaN2.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaN2.Text = "_";
			this.txtAttribuzQuotaN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtAttribuzQuotaN2.WordWrap = false;
			// 
			// txtAttribuzMod2
			// 
			this.txtAttribuzMod2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzMod2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzMod2.Location = new System.Drawing.Point(117, 170);
			
			this.txtAttribuzMod2.Name = "txtAttribuzMod2";
			this.txtAttribuzMod2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzMod2.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzMod2.StyleName = "xrControlStyle1";
            this.txtAttribuzMod2.StylePriority.UseFont = false;
            this.txtAttribuzMod2.StylePriority.UseForeColor = false;
			this.txtAttribuzMod2.StylePriority.UseTextAlignment = false;
			this.txtAttribuzMod2.Text = "_";
			this.txtAttribuzMod2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzMod2.WordWrap = false;
			// 
			// txtAttribuzQuotaD1
			// 
			this.txtAttribuzQuotaD1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaD1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaD1.Location = new System.Drawing.Point(250, 140);
			
			this.txtAttribuzQuotaD1.Name = "txtAttribuzQuotaD1";
			this.txtAttribuzQuotaD1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaD1.Size = new System.Drawing.Size(67, 25);
			this.txtAttribuzQuotaD1.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaD1.StylePriority.UseFont = false;
            this.txtAttribuzQuotaD1.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaD1.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaD1.Text = "_";
			this.txtAttribuzQuotaD1.WordWrap = false;
			// 
			// txtAttribuzRigo1
			// 
			this.txtAttribuzRigo1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzRigo1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzRigo1.Location = new System.Drawing.Point(75, 140);
			
			this.txtAttribuzRigo1.Name = "txtAttribuzRigo1";
			this.txtAttribuzRigo1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzRigo1.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzRigo1.StyleName = "xrControlStyle1";
            this.txtAttribuzRigo1.StylePriority.UseFont = false;
            this.txtAttribuzRigo1.StylePriority.UseForeColor = false;
			this.txtAttribuzRigo1.StylePriority.UseTextAlignment = false;
			this.txtAttribuzRigo1.Text = "_";
			this.txtAttribuzRigo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzRigo1.WordWrap = false;
			// 
			// txtAttribuzQuotaN1
			// 
			this.txtAttribuzQuotaN1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzQuotaN1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzQuotaN1.Location = new System.Drawing.Point(175, 140);
			
			this.txtAttribuzQuotaN1.Name = "txtAttribuzQuotaN1";
			this.txtAttribuzQuotaN1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzQuotaN1.Size = new System.Drawing.Size(60, 25);
			this.txtAttribuzQuotaN1.StyleName = "xrControlStyle1";
            this.txtAttribuzQuotaN1.StylePriority.UseFont = false;
            this.txtAttribuzQuotaN1.StylePriority.UseForeColor = false;
			this.txtAttribuzQuotaN1.StylePriority.UseTextAlignment = false;
			this.txtAttribuzQuotaN1.Text = "_";
			this.txtAttribuzQuotaN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtAttribuzQuotaN1.WordWrap = false;
			// 
			// txtAttribuzMod1
			// 
			this.txtAttribuzMod1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtAttribuzMod1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAttribuzMod1.Location = new System.Drawing.Point(117, 140);
			
			this.txtAttribuzMod1.Name = "txtAttribuzMod1";
			this.txtAttribuzMod1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAttribuzMod1.Size = new System.Drawing.Size(33, 25);
			this.txtAttribuzMod1.StyleName = "xrControlStyle1";
            this.txtAttribuzMod1.StylePriority.UseFont = false;
            this.txtAttribuzMod1.StylePriority.UseForeColor = false;
			this.txtAttribuzMod1.StylePriority.UseTextAlignment = false;
			this.txtAttribuzMod1.Text = "_";
			this.txtAttribuzMod1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtAttribuzMod1.WordWrap = false;
			// 
			// txtValoreAttuale
			// 
			this.txtValoreAttuale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValoreAttuale.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtValoreAttuale.Location = new System.Drawing.Point(497, 77);
			
			this.txtValoreAttuale.Name = "txtValoreAttuale";
			this.txtValoreAttuale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtValoreAttuale.Size = new System.Drawing.Size(186, 25);
			this.txtValoreAttuale.StyleName = "xrControlStyle1";
            this.txtValoreAttuale.StylePriority.UseFont = false;
            this.txtValoreAttuale.StylePriority.UseForeColor = false;
			this.txtValoreAttuale.StylePriority.UseTextAlignment = false;
			this.txtValoreAttuale.Text = "_";
			this.txtValoreAttuale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtValoreAttuale.WordWrap = false;
			// 
			// txtValore
			// 
			this.txtValore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValore.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtValore.Location = new System.Drawing.Point(57, 77);
			
			this.txtValore.Name = "txtValore";
			this.txtValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtValore.Size = new System.Drawing.Size(183, 25);
			this.txtValore.StyleName = "xrControlStyle1";
            this.txtValore.StylePriority.UseFont = false;
            this.txtValore.StylePriority.UseForeColor = false;
			this.txtValore.StylePriority.UseTextAlignment = false;
			this.txtValore.Text = "_";
			this.txtValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtValore.WordWrap = false;
			// 
			// txtSottonumero
			// 
			this.txtSottonumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSottonumero.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtSottonumero.Location = new System.Drawing.Point(317, 44);
			
			this.txtSottonumero.Name = "txtSottonumero";
			this.txtSottonumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtSottonumero.Size = new System.Drawing.Size(83, 25);
			this.txtSottonumero.StyleName = "xrControlStyle1";
            this.txtSottonumero.StylePriority.UseFont = false;
            this.txtSottonumero.StylePriority.UseForeColor = false;
			this.txtSottonumero.StylePriority.UseTextAlignment = false;
			this.txtSottonumero.Text = "_";
			this.txtSottonumero.WordWrap = false;
			// 
			// txtNumero
			// 
			this.txtNumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtNumero.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtNumero.Location = new System.Drawing.Point(200, 44);
			
			this.txtNumero.Name = "txtNumero";
			this.txtNumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtNumero.Size = new System.Drawing.Size(83, 25);
			this.txtNumero.StyleName = "xrControlStyle1";
            this.txtNumero.StylePriority.UseFont = false;
            this.txtNumero.StylePriority.UseForeColor = false;
			this.txtNumero.StylePriority.UseTextAlignment = false;
			this.txtNumero.Text = "_";
			this.txtNumero.WordWrap = false;
			// 
			// txtSerie
			// 
			this.txtSerie.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSerie.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtSerie.Location = new System.Drawing.Point(133, 44);
			
			this.txtSerie.Name = "txtSerie";
			this.txtSerie.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtSerie.Size = new System.Drawing.Size(42, 25);
			this.txtSerie.StyleName = "xrControlStyle1";
            this.txtSerie.StylePriority.UseFont = false;
            this.txtSerie.StylePriority.UseForeColor = false;
			this.txtSerie.StylePriority.UseTextAlignment = false;
			this.txtSerie.Text = "_";
			this.txtSerie.WordWrap = false;
			// 
			// txtUfficio
			// 
			this.txtUfficio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtUfficio.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtUfficio.Location = new System.Drawing.Point(58, 44);
			
			this.txtUfficio.Name = "txtUfficio";
			this.txtUfficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtUfficio.Size = new System.Drawing.Size(67, 25);
			this.txtUfficio.StyleName = "xrControlStyle1";
            this.txtUfficio.StylePriority.UseFont = false;
            this.txtUfficio.StylePriority.UseForeColor = false;
			this.txtUfficio.StylePriority.UseTextAlignment = false;
			this.txtUfficio.Text = "_";
			this.txtUfficio.WordWrap = false;
			// 
			// txtCodDiritto
			// 
			this.txtCodDiritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodDiritto.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtCodDiritto.Location = new System.Drawing.Point(667, 0);
			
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
			// txtDescrizione
			// 
			this.txtDescrizione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDescrizione.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDescrizione.Location = new System.Drawing.Point(108, 0);
			
			this.txtDescrizione.Name = "txtDescrizione";
			this.txtDescrizione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDescrizione.Size = new System.Drawing.Size(542, 25);
			this.txtDescrizione.StyleName = "xrControlStyle1";
            this.txtDescrizione.StylePriority.UseFont = false;
            this.txtDescrizione.StylePriority.UseForeColor = false;
			this.txtDescrizione.StylePriority.UseTextAlignment = false;
			this.txtDescrizione.Text = "_";
			this.txtDescrizione.WordWrap = false;
			// 
			// txtOggettoDonazione
			// 
			this.txtOggettoDonazione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtOggettoDonazione.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtOggettoDonazione.Location = new System.Drawing.Point(58, 0);
			
			this.txtOggettoDonazione.Name = "txtOggettoDonazione";
			this.txtOggettoDonazione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtOggettoDonazione.Size = new System.Drawing.Size(42, 25);
			this.txtOggettoDonazione.StyleName = "xrControlStyle1";
            this.txtOggettoDonazione.StylePriority.UseFont = false;
            this.txtOggettoDonazione.StylePriority.UseForeColor = false;
			this.txtOggettoDonazione.StylePriority.UseTextAlignment = false;
			this.txtOggettoDonazione.Text = "_";
			this.txtOggettoDonazione.WordWrap = false;
			// 
			// PageHeader
			// 
			this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtModulo,
            this.txtCodiceFiscaleDeCuius});
			this.PageHeader.Height = 191;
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
			this.txtModulo.Text = "_";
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
			this.txtCodiceFiscaleDeCuius.Text = "1234567890123456789012345678901234567890";
			this.txtCodiceFiscaleDeCuius.WordWrap = false;
			// 
			// xrControlStyle1
			// 
			this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
			this.xrControlStyle1.Name = "xrControlStyle1";
			// 
			// SRQuadroES
			// 
        this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
			this.Detail,
			this.PageHeader});
        this.Margins = new System.Drawing.Printing.Margins(100, 24, 100, 100);
        this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
			this.xrControlStyle1});
		this.Version = "8.2";
		((System.ComponentModel.ISupportInitialize)(this)).EndInit();

		}		
		#endregion

		/// <summary>
		/// Builds the bands, labels and style sheet; all labels start with "_" text until SetFields
		/// replaces it.
		/// </summary>
		public SRQuadroES() {
			// Required for Windows Form Designer support			
			InitializeComponent(); 		
		}

        /// <summary>
        /// Must be set before SetFields, because SetFields reads the backing field each time it
        /// rebuilds a label font.
        /// </summary>
        public System.Drawing.FontStyle FontStyleText
        {
            get
            {
                return this.m_FontStyleText;
            }
            set
            {
                this.m_FontStyleText = value;
            }
        }

        /// <summary>
        /// pIndexModulo selects the module inside QuadroES and also drives the printed module
        /// number; pIndexDonazioni selects the donation inside that module. The header is filled
        /// unconditionally, while the detail fields are filled only when the declaration carries a
        /// QuadroES.
        /// </summary>
        public void SetFields(Fornitura pFornitura, int pIndexModulo, int pIndexDonazioni)
        {
			
			// intestazione
            this.txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            // The Font(Font, FontStyle) constructor keeps the label's family and size and swaps
            // only the style.
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleText);
            // Called after the text and font are final, so the helper receives the values that
            // will print.
            Utils.LabelSpaced(Bands, BandKind.PageHeader, this.txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);



            this.txtModulo.Font = new System.Drawing.Font(txtModulo.Font, m_FontStyleText);
			// Zero-based index to three-digit, one-based text, e.g. pIndexModulo 0 gives "001" and
			// 11 gives "012".
			this.txtModulo.Text = string.Format("{0:000}", (pIndexModulo+1));
            Utils.LabelSpaced(Bands, BandKind.PageHeader, this.txtModulo, "mod", 21);



			// Both Specified flags must be true; otherwise every detail label keeps "_" and is
			// blanked by the final loop.
			if (pFornitura.DichiarazioneSpecified && pFornitura.Dichiarazione.QuadroESSpecified)
            {
				// dettagli per modulo quadro ES
				try
				{
                    Dichiarazione_SUC_TypeModuloDonazioni vModuloDonazioni = new Dichiarazione_SUC_TypeModuloDonazioni();
                    // Indexes module first, then donation; an out-of-range index or a null nested
                    // object throws. Any exception inside this block ends the filling, and the
                    // catch continues with the labels set so far.
                    vModuloDonazioni = pFornitura.Dichiarazione.QuadroES[pIndexModulo][pIndexDonazioni];

                    // Specified flag guards the value, so an absent OggettoDonazione leaves the
                    // placeholder.
                    if (vModuloDonazioni.OggettoDonazioneSpecified)
                    {
                        this.txtOggettoDonazione.Text = vModuloDonazioni.OggettoDonazione.ToString();
                    }

                    this.txtDescrizione.Text = vModuloDonazioni.Descrizione;

                    if (vModuloDonazioni.CodiceDiritto_P != null)
                    {
                        this.txtCodDiritto.Text = vModuloDonazioni.CodiceDiritto_P.ToString();
                    }

                    // EstremiRegistrazione is dereferenced without a check; if it is null, the
                    // catch below takes over.
                    this.txtUfficio.Text = vModuloDonazioni.EstremiRegistrazione.UfficioDiRegistrazione;

                    this.txtSerie.Text = vModuloDonazioni.EstremiRegistrazione.Serie;

                    this.txtNumero.Text = vModuloDonazioni.EstremiRegistrazione.NumeroRegistrazione;

                    this.txtSottonumero.Text = vModuloDonazioni.EstremiRegistrazione.SottonumeroRegistrazione;

                    // The date is read as day, month, year: from "25121998", characters 0–1 give
                    // day "25", characters 2–3 give month "12", and everything from index 4 gives
                    // year "1998".
                    if (vModuloDonazioni.EstremiRegistrazione.DataRegistrazione != null)
                    {
                        this.txtRegistrazDataAA.Text = vModuloDonazioni.EstremiRegistrazione.DataRegistrazione.Substring(4);

                        this.txtRegistrazDataGG.Text = vModuloDonazioni.EstremiRegistrazione.DataRegistrazione.Substring(0, 2);

                        this.txtRegistrazDataMM.Text = vModuloDonazioni.EstremiRegistrazione.DataRegistrazione.Substring(2, 2);
                    }

                    // Same split as the registration date; a string shorter than four characters
                    // throws and ends the filling through the catch.
                    if (vModuloDonazioni.EstremiRegistrazione.DataStipula != null)
                    {
                        this.txtDataStipulaAA.Text = vModuloDonazioni.EstremiRegistrazione.DataStipula.Substring(4);

                        this.txtDataStipulaGG.Text = vModuloDonazioni.EstremiRegistrazione.DataStipula.Substring(0, 2);

                        this.txtDataStipulaMM.Text = vModuloDonazioni.EstremiRegistrazione.DataStipula.Substring(2, 2);
                    }

                    this.txtValore.Text = vModuloDonazioni.EstremiRegistrazione.Valore;

                    this.txtValoreAttuale.Text = vModuloDonazioni.EstremiRegistrazione.ValoreAttualizzato;

                    if (vModuloDonazioni.AttribuzioneESSpecified)
                    {
                        // The string CheckBoolean returns for the continuation flag goes into the
                        // single box beside the sixth attribution row.
                        this.txtAttribuzContinua.Text = Utils.CheckBoolean(vModuloDonazioni.AttribuzioneES.Continuazione);

                        Attribuzione_Type tmpAttribuzione = new Attribuzione_Type();
                        tmpAttribuzione = vModuloDonazioni.AttribuzioneES;

                        List<Attribuzione_TypeAttribuzione> tmpListAttribuz = new List<Attribuzione_TypeAttribuzione>();
                        tmpListAttribuz = tmpAttribuzione.Attribuzione;
                        
                        // Starts at 1 so each case number matches the label suffix: the first list
                        // entry fills the ...1 labels and the sixth fills the ...6 labels. Entries
                        // past the sixth match no case and print nothing.
                        int index = 1;
                        foreach (Attribuzione_TypeAttribuzione tmpAttribuz in tmpListAttribuz)
                        {
                            IdentificazioneRigo_Type tmpIdenRigo = new IdentificazioneRigo_Type();
                            tmpIdenRigo = tmpAttribuz.IdentificazioneSoggetto;

                            switch (index)
                            {
                                case 1:
                                    // Rows 1–3 sit in the left column at heights 140, 170 and 202;
                                    // rows 4–6 use the same heights in the right column.
                                    this.txtAttribuzRigo1.Text = tmpIdenRigo.Rigo;
                                    this.txtAttribuzMod1.Text = tmpIdenRigo.Modulo;
                                    this.txtAttribuzQuotaN1.Text = tmpAttribuz.QuotaElementi.QuotaNumeratore;
                                    this.txtAttribuzQuotaD1.Text = tmpAttribuz.QuotaElementi.QuotaDenominatore;
                                    break;
                                case 2:
                                    this.txtAttribuzRigo2.Text = tmpIdenRigo.Rigo;
                                    this.txtAttribuzMod2.Text = tmpIdenRigo.Modulo;
                                    this.txtAttribuzQuotaN2.Text = tmpAttribuz.QuotaElementi.QuotaNumeratore;
                                    this.txtAttribuzQuotaD2.Text = tmpAttribuz.QuotaElementi.QuotaDenominatore;
                                    break;
                                case 3:
                                    this.txtAttribuzRigo3.Text = tmpIdenRigo.Rigo;
                                    this.txtAttribuzMod3.Text = tmpIdenRigo.Modulo;
                                    this.txtAttribuzQuotaN3.Text = tmpAttribuz.QuotaElementi.QuotaNumeratore;
                                    this.txtAttribuzQuotaD3.Text = tmpAttribuz.QuotaElementi.QuotaDenominatore;
                                    break;
                                case 4:
                                    this.txtAttribuzRigo4.Text = tmpIdenRigo.Rigo;
                                    this.txtAttribuzMod4.Text = tmpIdenRigo.Modulo;
                                    this.txtAttribuzQuotaN4.Text = tmpAttribuz.QuotaElementi.QuotaNumeratore;
                                    this.txtAttribuzQuotaD4.Text = tmpAttribuz.QuotaElementi.QuotaDenominatore;
                                    break;
                                case 5:
                                    this.txtAttribuzRigo5.Text = tmpIdenRigo.Rigo;
                                    this.txtAttribuzMod5.Text = tmpIdenRigo.Modulo;
                                    this.txtAttribuzQuotaN5.Text = tmpAttribuz.QuotaElementi.QuotaNumeratore;
                                    this.txtAttribuzQuotaD5.Text = tmpAttribuz.QuotaElementi.QuotaDenominatore;
                                    break;
                                case 6:
                                    this.txtAttribuzRigo6.Text = tmpIdenRigo.Rigo;
                                    this.txtAttribuzMod6.Text = tmpIdenRigo.Modulo;
                                    this.txtAttribuzQuotaN6.Text = tmpAttribuz.QuotaElementi.QuotaNumeratore;
                                    this.txtAttribuzQuotaD6.Text = tmpAttribuz.QuotaElementi.QuotaDenominatore;
                                    break;
                            }

                            tmpIdenRigo = null;

                            index++;
                        }
                    }
				}
				catch (Exception)
				{
				}
			}

            // Mail 14.12.2010
            // Per amministrazioni funzionario tutti i testi in grassetto
            foreach (object ctrl in Bands[BandKind.Detail].Controls)
            {
                // Exact type comparison, so only plain XRLabel instances in the detail band are
                // processed; header labels keep their earlier formatting.
                if (ctrl.GetType() == typeof(XRLabel))
                {
                    XRLabel lbl = (XRLabel)ctrl;
                    // Empty text and the untouched "_" placeholder both become a single space, so
                    // unfilled boxes print blank.
                    if (lbl.Text == string.Empty || lbl.Text == "_")
                    {
                        lbl.Text = " ";
                    }
                    // Overrides the ControlText colour set in the designer for every detail label.
                    lbl.ForeColor = Color.Black;
                    lbl.Font = new System.Drawing.Font(lbl.Font, m_FontStyleText);
                    
                        lbl.AnchorVertical = VerticalAnchorStyles.Top;

                    // Measures the final text in the current font; text that fits keeps its
                    // designed font size and alignment.
                    int width = TextRenderer.MeasureText(lbl.Text, lbl.Font).Width;
                    if (width > lbl.Width)
                    {
                        // Too-wide text switches the label to wrapping and growth, aligns it
                        // top-left and drops it to 6 points.
                        lbl.WordWrap = true;
                        lbl.Multiline = true;
                        lbl.CanGrow = true;
                        lbl.CanShrink = true;
                        lbl.TextAlignment = TextAlignment.TopLeft;
                        lbl.Font = new System.Drawing.Font(lbl.Font.Name, 6, m_FontStyleText);
                        // NrLines measures with the 6-point font just assigned; more than two
                        // estimated lines lowers the font again, to 5 points.
                        if (NrLines(lbl) > 2)
                        {
                            lbl.Font = new System.Drawing.Font(lbl.Font.Name, 5, m_FontStyleText);
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Simulates greedy word wrapping to count lines, starting at 1. Words are joined with
        /// trailing spaces, and the running text is measured against the label width minus 50.
        /// Example with width 200: the threshold is 150; once the accumulated text measures 160,
        /// the count becomes 2 and the next line restarts from that word.
        /// </summary>
        private int NrLines(XRLabel pLbl)
        {
            int width = 0;
            int line = 1;
            string[] words = pLbl.Text.Split(new char[] { ' ' });
            string lineText = string.Empty;
            foreach (string word in words)
            {
                lineText = lineText + word + " ";
                width = TextRenderer.MeasureText(lineText, pLbl.Font).Width;
                // On reaching the threshold a new line is counted. If the text overshoots, the
                // last word starts the next line's text; if it is exactly at the threshold, the
                // next line starts empty.
                if (width >= pLbl.Width - 50)
                {
                    line++;
                    if (width > pLbl.Width - 50)
                    {
                        lineText = word;
                    }
                    else
                    {
                        lineText = string.Empty;
                    }
                }
            }
            // Gives at least 1, even for a single space.
            return line;
        }
    }
}
