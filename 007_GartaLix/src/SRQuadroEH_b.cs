/*
 * Fills one printed page of a declaration's quadro EH: a page header shows the
 * CodiceFiscaleDefunto value and a three-digit module number, and a detail band shows flags,
 * registration data, dates and identifiers at fixed positions. A caller creates the report, may
 * set FontStyleText, then calls SetFields with the supply object and a module index. An index of
 * -1 reads PrimoModulo; any other value indexes the Modulo list. SetFields copies values into the
 * labels, then a pass over the detail band blanks placeholders, forces black text and shrinks
 * labels whose text overflows.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraReports.UI;
using System.Resources;

namespace GartaLix {
	/// <summary>
	/// Every label is designed with the placeholder text "_". SetFields overwrites the labels it
	/// has data for, and its final pass turns any remaining "_" or empty text into a single space,
	/// so unfilled boxes print blank.
	/// </summary>
	public class SRQuadroEH_b : DevExpress.XtraReports.UI.XtraReport {
		private DevExpress.XtraReports.UI.DetailBand Detail;
		private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
		private System.ComponentModel.IContainer components = null;

		public DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
		private DevExpress.XtraReports.UI.XRLabel txtEH7_Flag;
		private DevExpress.XtraReports.UI.XRLabel txtEH7_DataGG;
		private DevExpress.XtraReports.UI.XRLabel txtEH7_DataMM;
		private DevExpress.XtraReports.UI.XRLabel txtEH7_DataAA;
		private DevExpress.XtraReports.UI.XRLabel txtEH7_Sottonumero;
		private DevExpress.XtraReports.UI.XRLabel txtEH7_Numero;
		private DevExpress.XtraReports.UI.XRLabel txtEH7_Serie;
		private DevExpress.XtraReports.UI.XRLabel txtEH7_Ufficio;
		private DevExpress.XtraReports.UI.XRLabel txtEH8_Certificato;
		private DevExpress.XtraReports.UI.XRLabel txtEH8_ErediNr;
		private DevExpress.XtraReports.UI.XRLabel txtEH8_ErediRigo;
		private DevExpress.XtraReports.UI.XRLabel txtEH8_FlagEredi;
		private DevExpress.XtraReports.UI.XRLabel txtEH8_FlagNoEredi;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_ErediNr;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_ErediRigo;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_FlagRinuncia;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_FlagNoRinuncia;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_DataGG;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_DataMM;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_DataAA;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_Sottonumero;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_Numero;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_Serie;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_Ufficio;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_Flag3;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_Flag2;
		private DevExpress.XtraReports.UI.XRLabel txtEH9_Flag1;
		private DevExpress.XtraReports.UI.XRLabel txtEH10_CameraCommercio;
		private DevExpress.XtraReports.UI.XRLabel txtEH10_DataGG;
		private DevExpress.XtraReports.UI.XRLabel txtEH10_DataMM;
		private DevExpress.XtraReports.UI.XRLabel txtEH10_DataAA;
		private DevExpress.XtraReports.UI.XRLabel txtEH10_FlagBilancio;
		private DevExpress.XtraReports.UI.XRLabel txtEH12_NumeroIscrizione;
		private DevExpress.XtraReports.UI.XRLabel txtEH12_AnnoIscrizione;
		private DevExpress.XtraReports.UI.XRLabel txtEH12_SiglaUfficio;
		private DevExpress.XtraReports.UI.XRLabel txtEH12_FlagNavi;
		private DevExpress.XtraReports.UI.XRLabel txtEH11_Flag3;
		private DevExpress.XtraReports.UI.XRLabel txtEH11_Flag2;
		private DevExpress.XtraReports.UI.XRLabel txtEH11_Flag1;
		private DevExpress.XtraReports.UI.XRLabel txtEH13_NrImmatricolaz;
		private DevExpress.XtraReports.UI.XRLabel txtEH13_Anno;
		private DevExpress.XtraReports.UI.XRLabel txtEH13_Nazione;
		private DevExpress.XtraReports.UI.XRLabel txtEH13_FlagAeromobili;
		/// <summary>
		/// Every label names this style, but each also sets StylePriority.UseFont and UseForeColor
		/// to false, so the label's own font and colour win over the style's.
		/// </summary>
		private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
		private DevExpress.XtraReports.UI.XRLabel txtModulo;

		
		
		
		/// <summary>
		/// SetFields rebuilds each filled label's font with this style. Its default is
		/// FontStyle.Regular (value 0), so if the property is left unset it replaces the designer's
		/// Bold.
		/// </summary>
		private System.Drawing.FontStyle m_FontStyleText;



		/// <summary>
		/// Releases the designer container only when disposing is true, then defers to the base
		/// report.
		/// </summary>
		protected override void Dispose( bool disposing ) {
			if( disposing && (components != null) ) {
				components.Dispose();
			}
			base.Dispose( disposing );
		}

		#region Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent() {
			this.Detail = new DevExpress.XtraReports.UI.DetailBand();
			this.txtEH13_NrImmatricolaz = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH13_Anno = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH13_Nazione = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH13_FlagAeromobili = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH12_NumeroIscrizione = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH12_AnnoIscrizione = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH12_SiglaUfficio = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH12_FlagNavi = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH11_Flag3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH11_Flag2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH11_Flag1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH10_CameraCommercio = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH10_DataGG = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH10_DataMM = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH10_DataAA = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH10_FlagBilancio = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_Flag3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_Flag2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_Flag1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_DataGG = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_DataMM = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_DataAA = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_Sottonumero = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_Numero = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_Serie = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_Ufficio = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_ErediNr = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_ErediRigo = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_FlagRinuncia = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH9_FlagNoRinuncia = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH8_Certificato = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH8_ErediNr = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH8_ErediRigo = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH8_FlagEredi = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH8_FlagNoEredi = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH7_Flag = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH7_DataGG = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH7_DataMM = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH7_DataAA = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH7_Sottonumero = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH7_Numero = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH7_Serie = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEH7_Ufficio = new DevExpress.XtraReports.UI.XRLabel();
			this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
			this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
			this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
			this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
			((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
			// 
			// Detail
			// 
			this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
																						this.txtEH13_NrImmatricolaz,
																						this.txtEH13_Anno,
																						this.txtEH13_Nazione,
																						this.txtEH13_FlagAeromobili,
																						this.txtEH12_NumeroIscrizione,
																						this.txtEH12_AnnoIscrizione,
																						this.txtEH12_SiglaUfficio,
																						this.txtEH12_FlagNavi,
																						this.txtEH11_Flag3,
																						this.txtEH11_Flag2,
																						this.txtEH11_Flag1,
																						this.txtEH10_CameraCommercio,
																						this.txtEH10_DataGG,
																						this.txtEH10_DataMM,
																						this.txtEH10_DataAA,
																						this.txtEH10_FlagBilancio,
																						this.txtEH9_Flag3,
																						this.txtEH9_Flag2,
																						this.txtEH9_Flag1,
																						this.txtEH9_DataGG,
																						this.txtEH9_DataMM,
																						this.txtEH9_DataAA,
																						this.txtEH9_Sottonumero,
																						this.txtEH9_Numero,
																						this.txtEH9_Serie,
																						this.txtEH9_Ufficio,
																						this.txtEH9_ErediNr,
																						this.txtEH9_ErediRigo,
																						this.txtEH9_FlagRinuncia,
																						this.txtEH9_FlagNoRinuncia,
																						this.txtEH8_Certificato,
																						this.txtEH8_ErediNr,
																						this.txtEH8_ErediRigo,
																						this.txtEH8_FlagEredi,
																						this.txtEH8_FlagNoEredi,
																						this.txtEH7_Flag,
																						this.txtEH7_DataGG,
																						this.txtEH7_DataMM,
																						this.txtEH7_DataAA,
																						this.txtEH7_Sottonumero,
																						this.txtEH7_Numero,
																						this.txtEH7_Serie,
																						this.txtEH7_Ufficio});
			this.Detail.Height = 895;
			this.Detail.Name = "Detail";
			this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
			this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
			// 
			// txtEH13_NrImmatricolaz
			// 
			this.txtEH13_NrImmatricolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH13_NrImmatricolaz.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH13_NrImmatricolaz.Location = new System.Drawing.Point(400, 775);
			this.txtEH13_NrImmatricolaz.Name = "txtEH13_NrImmatricolaz";
			this.txtEH13_NrImmatricolaz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH13_NrImmatricolaz.Size = new System.Drawing.Size(125, 25);
			this.txtEH13_NrImmatricolaz.StyleName = "xrControlStyle1";
			this.txtEH13_NrImmatricolaz.StylePriority.UseFont = false;
			this.txtEH13_NrImmatricolaz.StylePriority.UseForeColor = false;
			this.txtEH13_NrImmatricolaz.StylePriority.UseTextAlignment = false;
			this.txtEH13_NrImmatricolaz.Text = "_";
			this.txtEH13_NrImmatricolaz.WordWrap = false;
			// 
			// txtEH13_Anno
			// 
			this.txtEH13_Anno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH13_Anno.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH13_Anno.Location = new System.Drawing.Point(258, 775);
			this.txtEH13_Anno.Name = "txtEH13_Anno";
			this.txtEH13_Anno.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH13_Anno.Size = new System.Drawing.Size(92, 25);
			this.txtEH13_Anno.StyleName = "xrControlStyle1";
			this.txtEH13_Anno.StylePriority.UseFont = false;
			this.txtEH13_Anno.StylePriority.UseForeColor = false;
			this.txtEH13_Anno.StylePriority.UseTextAlignment = false;
			this.txtEH13_Anno.Text = "_";
			this.txtEH13_Anno.WordWrap = false;
			// 
			// txtEH13_Nazione
			// 
			this.txtEH13_Nazione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH13_Nazione.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH13_Nazione.Location = new System.Drawing.Point(92, 775);
			this.txtEH13_Nazione.Name = "txtEH13_Nazione";
			this.txtEH13_Nazione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH13_Nazione.Size = new System.Drawing.Size(108, 25);
			this.txtEH13_Nazione.StyleName = "xrControlStyle1";
			this.txtEH13_Nazione.StylePriority.UseFont = false;
			this.txtEH13_Nazione.StylePriority.UseForeColor = false;
			this.txtEH13_Nazione.StylePriority.UseTextAlignment = false;
			this.txtEH13_Nazione.Text = "_";
			this.txtEH13_Nazione.WordWrap = false;
			// 
			// txtEH13_FlagAeromobili
			// 
			this.txtEH13_FlagAeromobili.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH13_FlagAeromobili.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH13_FlagAeromobili.Location = new System.Drawing.Point(58, 752);
			this.txtEH13_FlagAeromobili.Name = "txtEH13_FlagAeromobili";
			this.txtEH13_FlagAeromobili.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH13_FlagAeromobili.Size = new System.Drawing.Size(25, 25);
			this.txtEH13_FlagAeromobili.StyleName = "xrControlStyle1";
			this.txtEH13_FlagAeromobili.StylePriority.UseFont = false;
			this.txtEH13_FlagAeromobili.StylePriority.UseForeColor = false;
			this.txtEH13_FlagAeromobili.StylePriority.UseTextAlignment = false;
			this.txtEH13_FlagAeromobili.Text = "_";
			this.txtEH13_FlagAeromobili.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
			this.txtEH13_FlagAeromobili.WordWrap = false;
			// 
			// txtEH12_NumeroIscrizione
			// 
			this.txtEH12_NumeroIscrizione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH12_NumeroIscrizione.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH12_NumeroIscrizione.Location = new System.Drawing.Point(400, 700);
			this.txtEH12_NumeroIscrizione.Name = "txtEH12_NumeroIscrizione";
			this.txtEH12_NumeroIscrizione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH12_NumeroIscrizione.Size = new System.Drawing.Size(125, 25);
			this.txtEH12_NumeroIscrizione.StyleName = "xrControlStyle1";
			this.txtEH12_NumeroIscrizione.StylePriority.UseFont = false;
			this.txtEH12_NumeroIscrizione.StylePriority.UseForeColor = false;
			this.txtEH12_NumeroIscrizione.StylePriority.UseTextAlignment = false;
			this.txtEH12_NumeroIscrizione.Text = "_";
			this.txtEH12_NumeroIscrizione.WordWrap = false;
			// 
			// txtEH12_AnnoIscrizione
			// 
			this.txtEH12_AnnoIscrizione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH12_AnnoIscrizione.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH12_AnnoIscrizione.Location = new System.Drawing.Point(258, 700);
			this.txtEH12_AnnoIscrizione.Name = "txtEH12_AnnoIscrizione";
			this.txtEH12_AnnoIscrizione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH12_AnnoIscrizione.Size = new System.Drawing.Size(92, 25);
			this.txtEH12_AnnoIscrizione.StyleName = "xrControlStyle1";
			this.txtEH12_AnnoIscrizione.StylePriority.UseFont = false;
			this.txtEH12_AnnoIscrizione.StylePriority.UseForeColor = false;
			this.txtEH12_AnnoIscrizione.StylePriority.UseTextAlignment = false;
			this.txtEH12_AnnoIscrizione.Text = "_";
			this.txtEH12_AnnoIscrizione.WordWrap = false;
			// 
			// txtEH12_SiglaUfficio
			// 
			this.txtEH12_SiglaUfficio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH12_SiglaUfficio.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH12_SiglaUfficio.Location = new System.Drawing.Point(92, 700);
			this.txtEH12_SiglaUfficio.Name = "txtEH12_SiglaUfficio";
			this.txtEH12_SiglaUfficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH12_SiglaUfficio.Size = new System.Drawing.Size(108, 25);
			this.txtEH12_SiglaUfficio.StyleName = "xrControlStyle1";
			this.txtEH12_SiglaUfficio.StylePriority.UseFont = false;
			this.txtEH12_SiglaUfficio.StylePriority.UseForeColor = false;
			this.txtEH12_SiglaUfficio.StylePriority.UseTextAlignment = false;
			this.txtEH12_SiglaUfficio.Text = "_";
			this.txtEH12_SiglaUfficio.WordWrap = false;
			// 
			// txtEH12_FlagNavi
			// 
			this.txtEH12_FlagNavi.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH12_FlagNavi.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH12_FlagNavi.Location = new System.Drawing.Point(58, 650);
			this.txtEH12_FlagNavi.Name = "txtEH12_FlagNavi";
			this.txtEH12_FlagNavi.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH12_FlagNavi.Size = new System.Drawing.Size(25, 25);
			this.txtEH12_FlagNavi.StyleName = "xrControlStyle1";
			this.txtEH12_FlagNavi.StylePriority.UseFont = false;
			this.txtEH12_FlagNavi.StylePriority.UseForeColor = false;
			this.txtEH12_FlagNavi.StylePriority.UseTextAlignment = false;
			this.txtEH12_FlagNavi.Text = "_";
			this.txtEH12_FlagNavi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtEH12_FlagNavi.WordWrap = false;
			// 
			// txtEH11_Flag3
			// 
			this.txtEH11_Flag3.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH11_Flag3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH11_Flag3.Location = new System.Drawing.Point(58, 595);
			this.txtEH11_Flag3.Name = "txtEH11_Flag3";
			this.txtEH11_Flag3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH11_Flag3.Size = new System.Drawing.Size(25, 25);
			this.txtEH11_Flag3.StyleName = "xrControlStyle1";
			this.txtEH11_Flag3.StylePriority.UseFont = false;
			this.txtEH11_Flag3.StylePriority.UseForeColor = false;
			this.txtEH11_Flag3.StylePriority.UseTextAlignment = false;
			this.txtEH11_Flag3.Text = "_";
			this.txtEH11_Flag3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
			this.txtEH11_Flag3.WordWrap = false;
			// 
			// txtEH11_Flag2
			// 
			this.txtEH11_Flag2.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH11_Flag2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH11_Flag2.Location = new System.Drawing.Point(58, 557);
			this.txtEH11_Flag2.Name = "txtEH11_Flag2";
			this.txtEH11_Flag2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH11_Flag2.Size = new System.Drawing.Size(25, 25);
			this.txtEH11_Flag2.StyleName = "xrControlStyle1";
			this.txtEH11_Flag2.StylePriority.UseFont = false;
			this.txtEH11_Flag2.StylePriority.UseForeColor = false;
			this.txtEH11_Flag2.StylePriority.UseTextAlignment = false;
			this.txtEH11_Flag2.Text = "_";
			this.txtEH11_Flag2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtEH11_Flag2.WordWrap = false;
			// 
			// txtEH11_Flag1
			// 
			this.txtEH11_Flag1.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH11_Flag1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH11_Flag1.Location = new System.Drawing.Point(58, 525);
			this.txtEH11_Flag1.Name = "txtEH11_Flag1";
			this.txtEH11_Flag1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH11_Flag1.Size = new System.Drawing.Size(25, 25);
			this.txtEH11_Flag1.StyleName = "xrControlStyle1";
			this.txtEH11_Flag1.StylePriority.UseFont = false;
			this.txtEH11_Flag1.StylePriority.UseForeColor = false;
			this.txtEH11_Flag1.StylePriority.UseTextAlignment = false;
			this.txtEH11_Flag1.Text = "_";
			this.txtEH11_Flag1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtEH11_Flag1.WordWrap = false;
			// 
			// txtEH10_CameraCommercio
			// 
			this.txtEH10_CameraCommercio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH10_CameraCommercio.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH10_CameraCommercio.Location = new System.Drawing.Point(558, 483);
			this.txtEH10_CameraCommercio.Name = "txtEH10_CameraCommercio";
			this.txtEH10_CameraCommercio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH10_CameraCommercio.Size = new System.Drawing.Size(108, 25);
			this.txtEH10_CameraCommercio.StyleName = "xrControlStyle1";
			this.txtEH10_CameraCommercio.StylePriority.UseFont = false;
			this.txtEH10_CameraCommercio.StylePriority.UseForeColor = false;
			this.txtEH10_CameraCommercio.StylePriority.UseTextAlignment = false;
			this.txtEH10_CameraCommercio.Text = "_";
			this.txtEH10_CameraCommercio.WordWrap = false;
			// 
			// txtEH10_DataGG
			// 
			this.txtEH10_DataGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH10_DataGG.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH10_DataGG.Location = new System.Drawing.Point(567, 458);
			this.txtEH10_DataGG.Name = "txtEH10_DataGG";
			this.txtEH10_DataGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH10_DataGG.Size = new System.Drawing.Size(25, 25);
			this.txtEH10_DataGG.StyleName = "xrControlStyle1";
			this.txtEH10_DataGG.StylePriority.UseFont = false;
			this.txtEH10_DataGG.StylePriority.UseForeColor = false;
			this.txtEH10_DataGG.StylePriority.UseTextAlignment = false;
			this.txtEH10_DataGG.Text = "_";
			this.txtEH10_DataGG.WordWrap = false;
			// 
			// txtEH10_DataMM
			// 
			this.txtEH10_DataMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH10_DataMM.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH10_DataMM.Location = new System.Drawing.Point(600, 458);
			this.txtEH10_DataMM.Name = "txtEH10_DataMM";
			this.txtEH10_DataMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH10_DataMM.Size = new System.Drawing.Size(25, 25);
			this.txtEH10_DataMM.StyleName = "xrControlStyle1";
			this.txtEH10_DataMM.StylePriority.UseFont = false;
			this.txtEH10_DataMM.StylePriority.UseForeColor = false;
			this.txtEH10_DataMM.StylePriority.UseTextAlignment = false;
			this.txtEH10_DataMM.Text = "_";
			this.txtEH10_DataMM.WordWrap = false;
			// 
			// txtEH10_DataAA
			// 
			this.txtEH10_DataAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH10_DataAA.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH10_DataAA.Location = new System.Drawing.Point(650, 458);
			this.txtEH10_DataAA.Name = "txtEH10_DataAA";
			this.txtEH10_DataAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH10_DataAA.Size = new System.Drawing.Size(40, 25);
			this.txtEH10_DataAA.StyleName = "xrControlStyle1";
			this.txtEH10_DataAA.StylePriority.UseFont = false;
			this.txtEH10_DataAA.StylePriority.UseForeColor = false;
			this.txtEH10_DataAA.StylePriority.UseTextAlignment = false;
			this.txtEH10_DataAA.Text = "_";
			this.txtEH10_DataAA.WordWrap = false;
			// 
			// txtEH10_FlagBilancio
			// 
			this.txtEH10_FlagBilancio.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH10_FlagBilancio.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH10_FlagBilancio.Location = new System.Drawing.Point(58, 458);
			this.txtEH10_FlagBilancio.Name = "txtEH10_FlagBilancio";
			this.txtEH10_FlagBilancio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH10_FlagBilancio.Size = new System.Drawing.Size(25, 25);
			this.txtEH10_FlagBilancio.StyleName = "xrControlStyle1";
			this.txtEH10_FlagBilancio.StylePriority.UseFont = false;
			this.txtEH10_FlagBilancio.StylePriority.UseForeColor = false;
			this.txtEH10_FlagBilancio.StylePriority.UseTextAlignment = false;
			this.txtEH10_FlagBilancio.Text = "_";
			this.txtEH10_FlagBilancio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
			this.txtEH10_FlagBilancio.WordWrap = false;
			// 
			// txtEH9_Flag3
			// 
			this.txtEH9_Flag3.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH9_Flag3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_Flag3.Location = new System.Drawing.Point(58, 410);
			this.txtEH9_Flag3.Name = "txtEH9_Flag3";
			this.txtEH9_Flag3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_Flag3.Size = new System.Drawing.Size(25, 25);
			this.txtEH9_Flag3.StyleName = "xrControlStyle1";
			this.txtEH9_Flag3.StylePriority.UseFont = false;
			this.txtEH9_Flag3.StylePriority.UseForeColor = false;
			this.txtEH9_Flag3.StylePriority.UseTextAlignment = false;
			this.txtEH9_Flag3.Text = "_";
			this.txtEH9_Flag3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
			this.txtEH9_Flag3.WordWrap = false;
			// 
			// txtEH9_Flag2
			// 
			this.txtEH9_Flag2.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH9_Flag2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_Flag2.Location = new System.Drawing.Point(58, 378);
			this.txtEH9_Flag2.Name = "txtEH9_Flag2";
			this.txtEH9_Flag2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_Flag2.Size = new System.Drawing.Size(25, 25);
			this.txtEH9_Flag2.StyleName = "xrControlStyle1";
			this.txtEH9_Flag2.StylePriority.UseFont = false;
			this.txtEH9_Flag2.StylePriority.UseForeColor = false;
			this.txtEH9_Flag2.StylePriority.UseTextAlignment = false;
			this.txtEH9_Flag2.Text = "_";
			this.txtEH9_Flag2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
			this.txtEH9_Flag2.WordWrap = false;
			// 
			// txtEH9_Flag1
			// 
			this.txtEH9_Flag1.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH9_Flag1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_Flag1.Location = new System.Drawing.Point(58, 342);
			this.txtEH9_Flag1.Name = "txtEH9_Flag1";
			this.txtEH9_Flag1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_Flag1.Size = new System.Drawing.Size(25, 25);
			this.txtEH9_Flag1.StyleName = "xrControlStyle1";
			this.txtEH9_Flag1.StylePriority.UseFont = false;
			this.txtEH9_Flag1.StylePriority.UseForeColor = false;
			this.txtEH9_Flag1.StylePriority.UseTextAlignment = false;
			this.txtEH9_Flag1.Text = "_";
			this.txtEH9_Flag1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
			this.txtEH9_Flag1.WordWrap = false;
			// 
			// txtEH9_DataGG
			// 
			this.txtEH9_DataGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH9_DataGG.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_DataGG.Location = new System.Drawing.Point(588, 315);
			this.txtEH9_DataGG.Name = "txtEH9_DataGG";
			this.txtEH9_DataGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_DataGG.Size = new System.Drawing.Size(25, 25);
			this.txtEH9_DataGG.StyleName = "xrControlStyle1";
			this.txtEH9_DataGG.StylePriority.UseFont = false;
			this.txtEH9_DataGG.StylePriority.UseForeColor = false;
			this.txtEH9_DataGG.StylePriority.UseTextAlignment = false;
			this.txtEH9_DataGG.Text = "_";
			this.txtEH9_DataGG.WordWrap = false;
			// 
			// txtEH9_DataMM
			// 
			this.txtEH9_DataMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH9_DataMM.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_DataMM.Location = new System.Drawing.Point(625, 315);
			this.txtEH9_DataMM.Name = "txtEH9_DataMM";
			this.txtEH9_DataMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_DataMM.Size = new System.Drawing.Size(25, 25);
			this.txtEH9_DataMM.StyleName = "xrControlStyle1";
			this.txtEH9_DataMM.StylePriority.UseFont = false;
			this.txtEH9_DataMM.StylePriority.UseForeColor = false;
			this.txtEH9_DataMM.StylePriority.UseTextAlignment = false;
			this.txtEH9_DataMM.Text = "_";
			this.txtEH9_DataMM.WordWrap = false;
			// 
			// txtEH9_DataAA
			// 
			this.txtEH9_DataAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH9_DataAA.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_DataAA.Location = new System.Drawing.Point(658, 315);
			this.txtEH9_DataAA.Name = "txtEH9_DataAA";
			this.txtEH9_DataAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_DataAA.Size = new System.Drawing.Size(40, 25);
			this.txtEH9_DataAA.StyleName = "xrControlStyle1";
			this.txtEH9_DataAA.StylePriority.UseFont = false;
			this.txtEH9_DataAA.StylePriority.UseForeColor = false;
			this.txtEH9_DataAA.StylePriority.UseTextAlignment = false;
			this.txtEH9_DataAA.Text = "_";
			this.txtEH9_DataAA.WordWrap = false;
			// 
			// txtEH9_Sottonumero
			// 
			this.txtEH9_Sottonumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH9_Sottonumero.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_Sottonumero.Location = new System.Drawing.Point(433, 308);
			this.txtEH9_Sottonumero.Name = "txtEH9_Sottonumero";
			this.txtEH9_Sottonumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_Sottonumero.Size = new System.Drawing.Size(83, 25);
			this.txtEH9_Sottonumero.StyleName = "xrControlStyle1";
			this.txtEH9_Sottonumero.StylePriority.UseFont = false;
			this.txtEH9_Sottonumero.StylePriority.UseForeColor = false;
			this.txtEH9_Sottonumero.StylePriority.UseTextAlignment = false;
			this.txtEH9_Sottonumero.Text = "_";
			this.txtEH9_Sottonumero.WordWrap = false;
			// 
			// txtEH9_Numero
			// 
			this.txtEH9_Numero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH9_Numero.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_Numero.Location = new System.Drawing.Point(292, 308);
			this.txtEH9_Numero.Name = "txtEH9_Numero";
			this.txtEH9_Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_Numero.Size = new System.Drawing.Size(83, 25);
			this.txtEH9_Numero.StyleName = "xrControlStyle1";
			this.txtEH9_Numero.StylePriority.UseFont = false;
			this.txtEH9_Numero.StylePriority.UseForeColor = false;
			this.txtEH9_Numero.StylePriority.UseTextAlignment = false;
			this.txtEH9_Numero.Text = "_";
			this.txtEH9_Numero.WordWrap = false;
			// 
			// txtEH9_Serie
			// 
			this.txtEH9_Serie.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH9_Serie.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_Serie.Location = new System.Drawing.Point(192, 308);
			this.txtEH9_Serie.Name = "txtEH9_Serie";
			this.txtEH9_Serie.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_Serie.Size = new System.Drawing.Size(50, 25);
			this.txtEH9_Serie.StyleName = "xrControlStyle1";
			this.txtEH9_Serie.StylePriority.UseFont = false;
			this.txtEH9_Serie.StylePriority.UseForeColor = false;
			this.txtEH9_Serie.StylePriority.UseTextAlignment = false;
			this.txtEH9_Serie.Text = "_";
			this.txtEH9_Serie.WordWrap = false;
			// 
			// txtEH9_Ufficio
			// 
			this.txtEH9_Ufficio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH9_Ufficio.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_Ufficio.Location = new System.Drawing.Point(58, 308);
			this.txtEH9_Ufficio.Name = "txtEH9_Ufficio";
			this.txtEH9_Ufficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_Ufficio.Size = new System.Drawing.Size(67, 25);
			this.txtEH9_Ufficio.StyleName = "xrControlStyle1";
			this.txtEH9_Ufficio.StylePriority.UseFont = false;
			this.txtEH9_Ufficio.StylePriority.UseForeColor = false;
			this.txtEH9_Ufficio.StylePriority.UseTextAlignment = false;
			this.txtEH9_Ufficio.Text = "_";
			this.txtEH9_Ufficio.WordWrap = false;
			// 
			// txtEH9_ErediNr
			// 
			this.txtEH9_ErediNr.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH9_ErediNr.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_ErediNr.Location = new System.Drawing.Point(308, 250);
			this.txtEH9_ErediNr.Name = "txtEH9_ErediNr";
			this.txtEH9_ErediNr.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_ErediNr.Size = new System.Drawing.Size(25, 25);
			this.txtEH9_ErediNr.StyleName = "xrControlStyle1";
			this.txtEH9_ErediNr.StylePriority.UseFont = false;
			this.txtEH9_ErediNr.StylePriority.UseForeColor = false;
			this.txtEH9_ErediNr.StylePriority.UseTextAlignment = false;
			this.txtEH9_ErediNr.Text = "_";
			this.txtEH9_ErediNr.WordWrap = false;
			// 
			// txtEH9_ErediRigo
			// 
			this.txtEH9_ErediRigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH9_ErediRigo.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_ErediRigo.Location = new System.Drawing.Point(250, 250);
			this.txtEH9_ErediRigo.Name = "txtEH9_ErediRigo";
			this.txtEH9_ErediRigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_ErediRigo.Size = new System.Drawing.Size(25, 25);
			this.txtEH9_ErediRigo.StyleName = "xrControlStyle1";
			this.txtEH9_ErediRigo.StylePriority.UseFont = false;
			this.txtEH9_ErediRigo.StylePriority.UseForeColor = false;
			this.txtEH9_ErediRigo.StylePriority.UseTextAlignment = false;
			this.txtEH9_ErediRigo.Text = "_";
			this.txtEH9_ErediRigo.WordWrap = false;
			// 
			// txtEH9_FlagRinuncia
			// 
			this.txtEH9_FlagRinuncia.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH9_FlagRinuncia.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_FlagRinuncia.Location = new System.Drawing.Point(58, 250);
			this.txtEH9_FlagRinuncia.Name = "txtEH9_FlagRinuncia";
			this.txtEH9_FlagRinuncia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_FlagRinuncia.Size = new System.Drawing.Size(25, 25);
			this.txtEH9_FlagRinuncia.StyleName = "xrControlStyle1";
			this.txtEH9_FlagRinuncia.StylePriority.UseFont = false;
			this.txtEH9_FlagRinuncia.StylePriority.UseForeColor = false;
			this.txtEH9_FlagRinuncia.StylePriority.UseTextAlignment = false;
			this.txtEH9_FlagRinuncia.Text = "_";
			this.txtEH9_FlagRinuncia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
			this.txtEH9_FlagRinuncia.WordWrap = false;
			// 
			// txtEH9_FlagNoRinuncia
			// 
			this.txtEH9_FlagNoRinuncia.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH9_FlagNoRinuncia.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH9_FlagNoRinuncia.Location = new System.Drawing.Point(58, 217);
			this.txtEH9_FlagNoRinuncia.Name = "txtEH9_FlagNoRinuncia";
			this.txtEH9_FlagNoRinuncia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH9_FlagNoRinuncia.Size = new System.Drawing.Size(25, 25);
			this.txtEH9_FlagNoRinuncia.StyleName = "xrControlStyle1";
			this.txtEH9_FlagNoRinuncia.StylePriority.UseFont = false;
			this.txtEH9_FlagNoRinuncia.StylePriority.UseForeColor = false;
			this.txtEH9_FlagNoRinuncia.StylePriority.UseTextAlignment = false;
			this.txtEH9_FlagNoRinuncia.Text = "_";
			this.txtEH9_FlagNoRinuncia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
			this.txtEH9_FlagNoRinuncia.WordWrap = false;
			// 
			// txtEH8_Certificato
			// 
			this.txtEH8_Certificato.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH8_Certificato.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH8_Certificato.Location = new System.Drawing.Point(58, 173);
			this.txtEH8_Certificato.Name = "txtEH8_Certificato";
			this.txtEH8_Certificato.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH8_Certificato.Size = new System.Drawing.Size(642, 25);
			this.txtEH8_Certificato.StyleName = "xrControlStyle1";
			this.txtEH8_Certificato.StylePriority.UseFont = false;
			this.txtEH8_Certificato.StylePriority.UseForeColor = false;
			this.txtEH8_Certificato.StylePriority.UseTextAlignment = false;
			this.txtEH8_Certificato.Text = "_";
			this.txtEH8_Certificato.WordWrap = false;
			// 
			// txtEH8_ErediNr
			// 
			this.txtEH8_ErediNr.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH8_ErediNr.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH8_ErediNr.Location = new System.Drawing.Point(308, 142);
			this.txtEH8_ErediNr.Name = "txtEH8_ErediNr";
			this.txtEH8_ErediNr.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH8_ErediNr.Size = new System.Drawing.Size(25, 25);
			this.txtEH8_ErediNr.StyleName = "xrControlStyle1";
			this.txtEH8_ErediNr.StylePriority.UseFont = false;
			this.txtEH8_ErediNr.StylePriority.UseForeColor = false;
			this.txtEH8_ErediNr.StylePriority.UseTextAlignment = false;
			this.txtEH8_ErediNr.Text = "_";
			this.txtEH8_ErediNr.WordWrap = false;
			// 
			// txtEH8_ErediRigo
			// 
			this.txtEH8_ErediRigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH8_ErediRigo.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH8_ErediRigo.Location = new System.Drawing.Point(250, 142);
			this.txtEH8_ErediRigo.Name = "txtEH8_ErediRigo";
			this.txtEH8_ErediRigo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH8_ErediRigo.Size = new System.Drawing.Size(25, 25);
			this.txtEH8_ErediRigo.StyleName = "xrControlStyle1";
			this.txtEH8_ErediRigo.StylePriority.UseFont = false;
			this.txtEH8_ErediRigo.StylePriority.UseForeColor = false;
			this.txtEH8_ErediRigo.StylePriority.UseTextAlignment = false;
			this.txtEH8_ErediRigo.Text = "_";
			this.txtEH8_ErediRigo.WordWrap = false;
			// 
			// txtEH8_FlagEredi
			// 
			this.txtEH8_FlagEredi.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH8_FlagEredi.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH8_FlagEredi.Location = new System.Drawing.Point(58, 143);
			this.txtEH8_FlagEredi.Name = "txtEH8_FlagEredi";
			this.txtEH8_FlagEredi.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH8_FlagEredi.Size = new System.Drawing.Size(25, 25);
			this.txtEH8_FlagEredi.StyleName = "xrControlStyle1";
			this.txtEH8_FlagEredi.StylePriority.UseFont = false;
			this.txtEH8_FlagEredi.StylePriority.UseForeColor = false;
			this.txtEH8_FlagEredi.StylePriority.UseTextAlignment = false;
			this.txtEH8_FlagEredi.Text = "_";
			this.txtEH8_FlagEredi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
			this.txtEH8_FlagEredi.WordWrap = false;
			// 
			// txtEH8_FlagNoEredi
			// 
			this.txtEH8_FlagNoEredi.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH8_FlagNoEredi.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH8_FlagNoEredi.Location = new System.Drawing.Point(58, 110);
			this.txtEH8_FlagNoEredi.Name = "txtEH8_FlagNoEredi";
			this.txtEH8_FlagNoEredi.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH8_FlagNoEredi.Size = new System.Drawing.Size(25, 25);
			this.txtEH8_FlagNoEredi.StyleName = "xrControlStyle1";
			this.txtEH8_FlagNoEredi.StylePriority.UseFont = false;
			this.txtEH8_FlagNoEredi.StylePriority.UseForeColor = false;
			this.txtEH8_FlagNoEredi.StylePriority.UseTextAlignment = false;
			this.txtEH8_FlagNoEredi.Text = "_";
			this.txtEH8_FlagNoEredi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
			this.txtEH8_FlagNoEredi.WordWrap = false;
			// 
			// txtEH7_Flag
			// 
			this.txtEH7_Flag.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH7_Flag.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH7_Flag.Location = new System.Drawing.Point(58, 0);
			this.txtEH7_Flag.Name = "txtEH7_Flag";
			this.txtEH7_Flag.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH7_Flag.Size = new System.Drawing.Size(25, 25);
			this.txtEH7_Flag.StyleName = "xrControlStyle1";
			this.txtEH7_Flag.StylePriority.UseFont = false;
			this.txtEH7_Flag.StylePriority.UseForeColor = false;
			this.txtEH7_Flag.StylePriority.UseTextAlignment = false;
			this.txtEH7_Flag.Text = "_";
			this.txtEH7_Flag.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
			this.txtEH7_Flag.WordWrap = false;
			// 
			// txtEH7_DataGG
			// 
			this.txtEH7_DataGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH7_DataGG.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH7_DataGG.Location = new System.Drawing.Point(586, 60);
			this.txtEH7_DataGG.Name = "txtEH7_DataGG";
			this.txtEH7_DataGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH7_DataGG.Size = new System.Drawing.Size(25, 25);
			this.txtEH7_DataGG.StyleName = "xrControlStyle1";
			this.txtEH7_DataGG.StylePriority.UseFont = false;
			this.txtEH7_DataGG.StylePriority.UseForeColor = false;
			this.txtEH7_DataGG.StylePriority.UseTextAlignment = false;
			this.txtEH7_DataGG.Text = "_";
			this.txtEH7_DataGG.WordWrap = false;
			// 
			// txtEH7_DataMM
			// 
			this.txtEH7_DataMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH7_DataMM.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH7_DataMM.Location = new System.Drawing.Point(625, 60);
			this.txtEH7_DataMM.Name = "txtEH7_DataMM";
			this.txtEH7_DataMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH7_DataMM.Size = new System.Drawing.Size(25, 25);
			this.txtEH7_DataMM.StyleName = "xrControlStyle1";
			this.txtEH7_DataMM.StylePriority.UseFont = false;
			this.txtEH7_DataMM.StylePriority.UseForeColor = false;
			this.txtEH7_DataMM.StylePriority.UseTextAlignment = false;
			this.txtEH7_DataMM.Text = "_";
			this.txtEH7_DataMM.WordWrap = false;
			// 
			// txtEH7_DataAA
			// 
			this.txtEH7_DataAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
			this.txtEH7_DataAA.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH7_DataAA.Location = new System.Drawing.Point(658, 60);
			this.txtEH7_DataAA.Name = "txtEH7_DataAA";
			this.txtEH7_DataAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH7_DataAA.Size = new System.Drawing.Size(40, 25);
			this.txtEH7_DataAA.StyleName = "xrControlStyle1";
			this.txtEH7_DataAA.StylePriority.UseFont = false;
			this.txtEH7_DataAA.StylePriority.UseForeColor = false;
			this.txtEH7_DataAA.StylePriority.UseTextAlignment = false;
			this.txtEH7_DataAA.Text = "_";
			this.txtEH7_DataAA.WordWrap = false;
			// 
			// txtEH7_Sottonumero
			// 
			this.txtEH7_Sottonumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH7_Sottonumero.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH7_Sottonumero.Location = new System.Drawing.Point(433, 58);
			this.txtEH7_Sottonumero.Name = "txtEH7_Sottonumero";
			this.txtEH7_Sottonumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH7_Sottonumero.Size = new System.Drawing.Size(83, 25);
			this.txtEH7_Sottonumero.StyleName = "xrControlStyle1";
			this.txtEH7_Sottonumero.StylePriority.UseFont = false;
			this.txtEH7_Sottonumero.StylePriority.UseForeColor = false;
			this.txtEH7_Sottonumero.StylePriority.UseTextAlignment = false;
			this.txtEH7_Sottonumero.Text = "_";
			this.txtEH7_Sottonumero.WordWrap = false;
			// 
			// txtEH7_Numero
			// 
			this.txtEH7_Numero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH7_Numero.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH7_Numero.Location = new System.Drawing.Point(292, 58);
			this.txtEH7_Numero.Name = "txtEH7_Numero";
			this.txtEH7_Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH7_Numero.Size = new System.Drawing.Size(83, 25);
			this.txtEH7_Numero.StyleName = "xrControlStyle1";
			this.txtEH7_Numero.StylePriority.UseFont = false;
			this.txtEH7_Numero.StylePriority.UseForeColor = false;
			this.txtEH7_Numero.StylePriority.UseTextAlignment = false;
			this.txtEH7_Numero.Text = "_";
			this.txtEH7_Numero.WordWrap = false;
			// 
			// txtEH7_Serie
			// 
			this.txtEH7_Serie.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH7_Serie.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH7_Serie.Location = new System.Drawing.Point(192, 58);
			this.txtEH7_Serie.Name = "txtEH7_Serie";
			this.txtEH7_Serie.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH7_Serie.Size = new System.Drawing.Size(50, 25);
			this.txtEH7_Serie.StyleName = "xrControlStyle1";
			this.txtEH7_Serie.StylePriority.UseFont = false;
			this.txtEH7_Serie.StylePriority.UseForeColor = false;
			this.txtEH7_Serie.StylePriority.UseTextAlignment = false;
			this.txtEH7_Serie.Text = "_";
			this.txtEH7_Serie.WordWrap = false;
			// 
			// txtEH7_Ufficio
			// 
			this.txtEH7_Ufficio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtEH7_Ufficio.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEH7_Ufficio.Location = new System.Drawing.Point(58, 58);
			this.txtEH7_Ufficio.Name = "txtEH7_Ufficio";
			this.txtEH7_Ufficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEH7_Ufficio.Size = new System.Drawing.Size(67, 25);
			this.txtEH7_Ufficio.StyleName = "xrControlStyle1";
			this.txtEH7_Ufficio.StylePriority.UseFont = false;
			this.txtEH7_Ufficio.StylePriority.UseForeColor = false;
			this.txtEH7_Ufficio.StylePriority.UseTextAlignment = false;
			this.txtEH7_Ufficio.Text = "_";
			this.txtEH7_Ufficio.WordWrap = false;
			// 
			// PageHeader
			// 
			this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
																							this.txtModulo,
																							this.txtCodiceFiscaleDeCuius});
			this.PageHeader.Height = 58;
			this.PageHeader.Name = "PageHeader";
			this.PageHeader.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
			this.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
			// 
			// txtModulo
			// 
			this.txtModulo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.txtModulo.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtModulo.Location = new System.Drawing.Point(642, 15);
			this.txtModulo.Name = "txtModulo";
			this.txtModulo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtModulo.Size = new System.Drawing.Size(42, 25);
			this.txtModulo.StyleName = "xrControlStyle1";
			this.txtModulo.StylePriority.UseFont = false;
			this.txtModulo.StylePriority.UseForeColor = false;
			this.txtModulo.StylePriority.UseTextAlignment = false;
			this.txtModulo.Text = "txtModulo";
			this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
			this.txtModulo.WordWrap = false;
			// 
			// txtCodiceFiscaleDeCuius
			// 
			this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 9.34F, System.Drawing.FontStyle.Bold);
			this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(50, 16);
			this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
			this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(281, 25);
			this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
			this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
			this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
			this.txtCodiceFiscaleDeCuius.Text = "XXXYYY00A00H000X";
			this.txtCodiceFiscaleDeCuius.WordWrap = false;
			// 
			// xrControlStyle1
			// 
			this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
			this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
			this.xrControlStyle1.Name = "xrControlStyle1";
			// 
			// SRQuadroEH_b
			// 
			this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
																		 this.Detail,
																		 this.PageHeader});
			this.Font = new System.Drawing.Font("Times New Roman", 9.36F);
			this.Margins = new System.Drawing.Printing.Margins(100, 30, 25, 100);
			this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
																						this.xrControlStyle1});
			this.Version = "8.2";
			((System.ComponentModel.ISupportInitialize)(this)).EndInit();

		}
		#endregion




		/// <summary>
		/// Set this before calling SetFields, which reads it when rebuilding fonts; changing it
		/// afterwards does not restyle labels that are already filled.
		/// </summary>
		public System.Drawing.FontStyle FontStyleText {
			get { return m_FontStyleText; }
			set { m_FontStyleText = value; }
		}




		/// <summary>
		/// Builds all bands and labels with placeholder text; no data is shown until SetFields
		/// runs.
		/// </summary>
		public SRQuadroEH_b() {
			InitializeComponent();
		}




		/// <summary>
		/// Returns true only when some section was copied. For the first module that means
		/// SezioneI_DichSost is specified; for later modules it means any of ReintegroDiritti,
		/// PresenzaInterdetti, PresenzaRinuncia, Aziende, Navi or Aeromobili is specified. The
		/// header and the final formatting pass run whatever the result.
		/// </summary>
		public bool SetFields(Fornitura pFornitura, int pIndexModulo) {
			bool ret = false;
			// Maps the index to the printed module number: -1 gives 1 ("001"), 0 gives 2 ("002"),
			// 3 gives 5 ("005"). Modulo[0] therefore prints as module 2, because the first module
			// takes number 1.
			int mIndexModulo = pIndexModulo;

			// Recupero l'indice del modulo corrente ( -1 = Primo modulo)
			mIndexModulo = (mIndexModulo < 0) ? 1 : mIndexModulo + 2;

			//Codice Fiscale De Cuius
			this.txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
			// The header labels sit outside the detail band, so the closing loop never reaches
			// them; their font style has to be applied here.
			txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font(this.txtCodiceFiscaleDeCuius.Font, m_FontStyleText);
			Utils.LabelSpaced(Bands,BandKind.PageHeader,this.txtCodiceFiscaleDeCuius, "CodFisDeCuius", 16, 2);

			//Numero del Modulo
			this.txtModulo.Font = new System.Drawing.Font(this.txtModulo.Font, m_FontStyleText);
			// The format pads to at least three digits; numbers above 999 print in full.
			this.txtModulo.Text = string.Format("{0:000}", mIndexModulo);
			Utils.LabelSpaced(Bands,BandKind.PageHeader,this.txtModulo, "mod", 21);
			
			//Quadro EH
			if (pFornitura.Dichiarazione.QuadroEHSpecified) {
				// Any exception inside the try is swallowed, such as an index past the end of
				// Modulo, a null nested object or a date shorter than four characters. Labels
				// filled before the failure keep their text, ret keeps its current value, and the
				// formatting pass still runs.
				try {
					Dichiarazione_SUC_TypeQuadroEH eh = pFornitura.Dichiarazione.QuadroEH;
					if (pIndexModulo == -1) {
						if (eh.PrimoModulo.SezioneI_DichSostSpecified) {
							Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSost SezioneI = eh.PrimoModulo.SezioneI_DichSost;

							// The null check only guards Substring. The first two characters go to
							// DataGG, the next two to DataMM and the rest to DataAA, so "15032021"
							// gives "15", "03" and "2021".
							if (SezioneI.ReintegroDiritti.RegistrazioneReintegroDiritti.DataRegistrazione != null) {
								this.txtEH7_DataGG.Text = SezioneI.ReintegroDiritti.RegistrazioneReintegroDiritti.DataRegistrazione.Substring(0, 2);
								this.txtEH7_DataMM.Text = SezioneI.ReintegroDiritti.RegistrazioneReintegroDiritti.DataRegistrazione.Substring(2, 2);
								this.txtEH7_DataAA.Text = SezioneI.ReintegroDiritti.RegistrazioneReintegroDiritti.DataRegistrazione.Substring(4);
							}

							// When FlagReintegroSpecified is false the label keeps "_", and the
							// final pass prints it blank.
							if (SezioneI.ReintegroDiritti.FlagReintegroSpecified) {
								this.txtEH7_Flag.Text = Utils.CheckBoolean(SezioneI.ReintegroDiritti.FlagReintegro);
							}

							// These are read without a Specified check, so they rely on
							// ReintegroDiritti and its registration object being present; a
							// missing one throws into the catch and skips every later field.
							this.txtEH7_Numero.Text = SezioneI.ReintegroDiritti.RegistrazioneReintegroDiritti.NumeroRegistrazione;
							this.txtEH7_Serie.Text = SezioneI.ReintegroDiritti.RegistrazioneReintegroDiritti.Serie;
							this.txtEH7_Sottonumero.Text = SezioneI.ReintegroDiritti.RegistrazioneReintegroDiritti.SottonumeroRegistrazione;
							this.txtEH7_Ufficio.Text = SezioneI.ReintegroDiritti.RegistrazioneReintegroDiritti.UfficioDiRegistrazione;

							if (SezioneI.InterdettiSpecified) {
								// Item holds one of two shapes. An SByte is a bare flag shown in
								// FlagNoEredi; anything else is cast to the presence record, whose
								// certifier, module, row and flag fill the rest of EH8.
								if (SezioneI.Interdetti.Item.GetType() == typeof(SByte)) {
									this.txtEH8_FlagNoEredi.Text = Utils.CheckBoolean((SByte)SezioneI.Interdetti.Item);
								} else {
									Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostInterdettiPresenzaInterdetti Interdetti = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostInterdettiPresenzaInterdetti();
									Interdetti = (Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostInterdettiPresenzaInterdetti)SezioneI.Interdetti.Item;
							
									this.txtEH8_Certificato.Text = Interdetti.Certificatore;
									
									this.txtEH8_ErediNr.Text = Interdetti.IdentificazioneSoggetto.Modulo;
									this.txtEH8_ErediRigo.Text = Interdetti.IdentificazioneSoggetto.Rigo;
									
									this.txtEH8_FlagEredi.Text = Utils.CheckBoolean(Interdetti.FlagInterdetti);
								}
							}

							if (SezioneI.RinunciaSpecified) {
								// Rinuncia follows the same choice pattern: an SByte goes to
								// FlagNoRinuncia, and otherwise the presence record supplies the
								// registration data, the subject's module and row, and the
								// optional flag.
								if (SezioneI.Rinuncia.Item.GetType() == typeof(SByte)) {
									this.txtEH9_FlagNoRinuncia.Text = Utils.CheckBoolean((SByte)SezioneI.Rinuncia.Item);
								} else {
									Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostRinunciaPresenzaRinuncia Rinuncia = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostRinunciaPresenzaRinuncia();
									Rinuncia = (Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostRinunciaPresenzaRinuncia)SezioneI.Rinuncia.Item;

									if (Rinuncia.RegistrazioneRinuncia.DataRegistrazione != null) {
										this.txtEH9_DataGG.Text = Rinuncia.RegistrazioneRinuncia.DataRegistrazione.Substring(0, 2);
										this.txtEH9_DataMM.Text = Rinuncia.RegistrazioneRinuncia.DataRegistrazione.Substring(2, 2);
										this.txtEH9_DataAA.Text = Rinuncia.RegistrazioneRinuncia.DataRegistrazione.Substring(4);
									}
							
									if (Rinuncia.FlagRinunciaSpecified) {
										this.txtEH9_FlagRinuncia.Text = Utils.CheckBoolean(Rinuncia.FlagRinuncia);
									}
							
									this.txtEH9_ErediNr.Text = Rinuncia.IdentificazioneSoggetto.Modulo;
									this.txtEH9_ErediRigo.Text = Rinuncia.IdentificazioneSoggetto.Rigo;
							
									this.txtEH9_Numero.Text = Rinuncia.RegistrazioneRinuncia.NumeroRegistrazione;
									this.txtEH9_Serie.Text = Rinuncia.RegistrazioneRinuncia.Serie;
									this.txtEH9_Sottonumero.Text = Rinuncia.RegistrazioneRinuncia.SottonumeroRegistrazione;
									this.txtEH9_Ufficio.Text = Rinuncia.RegistrazioneRinuncia.UfficioDiRegistrazione;
								}
							}

							if (SezioneI.SeparazioneSpecified) {
								// ItemElementName tells which choice element Item holds.
								// FlagSeparazione goes to Flag1 and any other element to Flag2;
								// both branches cast Item to SByte.
								if (SezioneI.Separazione.ItemElementName == ItemChoiceType1.FlagSeparazione) {
									this.txtEH9_Flag1.Text = Utils.CheckBoolean((SByte)SezioneI.Separazione.Item);
								} else {
									this.txtEH9_Flag2.Text = Utils.CheckBoolean((SByte)SezioneI.Separazione.Item);
								}
							}

							if (SezioneI.FlagNoScioglimentoUnioneCivileSpecified) {
								this.txtEH9_Flag3.Text = Utils.CheckBoolean(SezioneI.FlagNoScioglimentoUnioneCivile);
							}

							if (SezioneI.AziendeSpecified) {
								// The flag and CameraCommercio are copied whenever Aziende is
								// specified; the deposit date is split as above only when it is
								// not null.
								this.txtEH10_FlagBilancio.Text = Utils.CheckBoolean(SezioneI.Aziende.FlagAzienda);
								this.txtEH10_CameraCommercio.Text = SezioneI.Aziende.CameraCommercio;
								if (SezioneI.Aziende.DataDeposito != null) {
									this.txtEH10_DataGG.Text = SezioneI.Aziende.DataDeposito.Substring(0, 2);
									this.txtEH10_DataMM.Text = SezioneI.Aziende.DataDeposito.Substring(2, 2);
									this.txtEH10_DataAA.Text = SezioneI.Aziende.DataDeposito.Substring(4);
								}
							}

							if (SezioneI.FlagProspettoSpecified) {
								this.txtEH11_Flag1.Text = Utils.CheckBoolean(SezioneI.FlagProspetto);
							}

							if (SezioneI.FlagInventariSpecified) {
								this.txtEH11_Flag2.Text = Utils.CheckBoolean(SezioneI.FlagInventari);
							}

							if (SezioneI.FlagPassivitaSpecified) {
								this.txtEH11_Flag3.Text = Utils.CheckBoolean(SezioneI.FlagPassivita);
							}
							
							if (SezioneI.NaviSpecified) {
								this.txtEH12_FlagNavi.Text = Utils.CheckBoolean(SezioneI.Navi.FlagNavi);
								this.txtEH12_NumeroIscrizione.Text = SezioneI.Navi.NumeroIscrizione;
								this.txtEH12_SiglaUfficio.Text = SezioneI.Navi.SiglaUfficioIscrizione;
								this.txtEH12_AnnoIscrizione.Text = SezioneI.Navi.AnnoIscrizione;
							}

							if (SezioneI.AeromobiliSpecified) {
								this.txtEH13_Anno.Text = SezioneI.Aeromobili.AnnoImmatricolazione;
								this.txtEH13_FlagAeromobili.Text = Utils.CheckBoolean(SezioneI.Aeromobili.FlagAeromobili);
								this.txtEH13_Nazione.Text = SezioneI.Aeromobili.Nazionalita;
								this.txtEH13_NrImmatricolaz.Text = SezioneI.Aeromobili.NumeroImmatricolazione;
							}

							// Set once SezioneI_DichSost is specified, even if none of its
							// subsections were.
							ret = true;
						}
					} else {
						// Later modules use a different type with no flag fields for these
						// subsections. Reaching a subsection through its Specified property is
						// itself what marks the box.
						Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSost SezioneI = eh.Modulo[pIndexModulo].SezioneI_DichSost;

						if (SezioneI.ReintegroDirittiSpecified) {
							if (SezioneI.ReintegroDiritti.DataRegistrazione != null) {
								this.txtEH7_DataGG.Text = SezioneI.ReintegroDiritti.DataRegistrazione.Substring(0, 2);
								this.txtEH7_DataMM.Text = SezioneI.ReintegroDiritti.DataRegistrazione.Substring(2, 2);
								this.txtEH7_DataAA.Text = SezioneI.ReintegroDiritti.DataRegistrazione.Substring(4);
							}
							
							if (SezioneI.ReintegroDirittiSpecified) {
								// Prints the same mark as a flag value of 1, because a specified
								// ReintegroDiritti implies the box is ticked.
								this.txtEH7_Flag.Text = Utils.CheckBoolean((SByte)1);
							}
							
							this.txtEH7_Numero.Text = SezioneI.ReintegroDiritti.NumeroRegistrazione;
							this.txtEH7_Serie.Text = SezioneI.ReintegroDiritti.Serie;
							this.txtEH7_Sottonumero.Text = SezioneI.ReintegroDiritti.SottonumeroRegistrazione;
							this.txtEH7_Ufficio.Text = SezioneI.ReintegroDiritti.UfficioDiRegistrazione;

							ret = true;
						}

						if (SezioneI.PresenzaInterdettiSpecified) {
							this.txtEH8_Certificato.Text = SezioneI.PresenzaInterdetti.Certificatore;
							
							this.txtEH8_ErediNr.Text = SezioneI.PresenzaInterdetti.IdentificazioneSoggetto.Modulo;
							this.txtEH8_ErediRigo.Text = SezioneI.PresenzaInterdetti.IdentificazioneSoggetto.Rigo;
							
							// As with EH7, a specified PresenzaInterdetti stands for a ticked
							// flag.
							this.txtEH8_FlagEredi.Text = Utils.CheckBoolean((SByte)1);

							ret = true;
						}

						if (SezioneI.PresenzaRinunciaSpecified) {
							Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaRinuncia Rinuncia = new Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSostPresenzaRinuncia();
							Rinuncia = SezioneI.PresenzaRinuncia;
							
							if (Rinuncia.RegistrazioneRinuncia.DataRegistrazione != null) {
								this.txtEH9_DataGG.Text = Rinuncia.RegistrazioneRinuncia.DataRegistrazione.Substring(0, 2);
								this.txtEH9_DataMM.Text = Rinuncia.RegistrazioneRinuncia.DataRegistrazione.Substring(2, 2);
								this.txtEH9_DataAA.Text = Rinuncia.RegistrazioneRinuncia.DataRegistrazione.Substring(4);
							}

							this.txtEH9_ErediNr.Text = Rinuncia.IdentificazioneSoggetto.Modulo;
							this.txtEH9_ErediRigo.Text = Rinuncia.IdentificazioneSoggetto.Rigo;
							
							this.txtEH9_Numero.Text = Rinuncia.RegistrazioneRinuncia.NumeroRegistrazione;
							this.txtEH9_Serie.Text = Rinuncia.RegistrazioneRinuncia.Serie;
							this.txtEH9_Sottonumero.Text = Rinuncia.RegistrazioneRinuncia.SottonumeroRegistrazione;
							this.txtEH9_Ufficio.Text = Rinuncia.RegistrazioneRinuncia.UfficioDiRegistrazione;

							ret = true;
						}

						// Later modules never set FlagBilancio, the EH9 and EH11 flags, FlagNavi
						// or FlagAeromobili, so those labels keep "_" and print blank.
						if (SezioneI.AziendeSpecified) {
							this.txtEH10_CameraCommercio.Text = SezioneI.Aziende.CameraCommercio;

							if (SezioneI.Aziende.DataDeposito != null) {
								this.txtEH10_DataGG.Text = SezioneI.Aziende.DataDeposito.Substring(0, 2);
								this.txtEH10_DataMM.Text = SezioneI.Aziende.DataDeposito.Substring(2, 2);
								this.txtEH10_DataAA.Text = SezioneI.Aziende.DataDeposito.Substring(4);
							}

							ret = true;
						}

						if (SezioneI.NaviSpecified) {
							this.txtEH12_NumeroIscrizione.Text = SezioneI.Navi.NumeroIscrizione;
							this.txtEH12_SiglaUfficio.Text = SezioneI.Navi.SiglaUfficioIscrizione;
							this.txtEH12_AnnoIscrizione.Text = SezioneI.Navi.AnnoIscrizione;
							ret = true;
						}

						if (SezioneI.AeromobiliSpecified) {
							this.txtEH13_Anno.Text = SezioneI.Aeromobili.AnnoImmatricolazione;
							this.txtEH13_Nazione.Text = SezioneI.Aeromobili.Nazionalita;
							this.txtEH13_NrImmatricolaz.Text = SezioneI.Aeromobili.NumeroImmatricolazione;
							ret = true;
						}
					}
				} catch (Exception) {
				}
			}

			//Rendo visibili i campi oppure mostro uno spazio
			foreach (object o in Bands[BandKind.Detail].Controls) {
				// The type comparison is exact, so a control of any XRLabel subclass would be
				// skipped; only the detail band is visited.
				if (o.GetType() == typeof(DevExpress.XtraReports.UI.XRLabel)) {
					DevExpress.XtraReports.UI.XRLabel mLabel = (DevExpress.XtraReports.UI.XRLabel)o;
					// A label still showing the designer's "_", or an empty text, becomes a single
					// space so nothing prints in that box.
					if (mLabel.Text == string.Empty  || mLabel.Text == "_") 
						mLabel.Text = " ";
					
					// Replaces the designer's ControlText colour, so printed output is black.
					mLabel.ForeColor = System.Drawing.Color.Black;
					//Setto lo stile del text
					mLabel.Font = new System.Drawing.Font(mLabel.Font, m_FontStyleText);
					//Setto manualmente l'ancoraggio
					mLabel.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top;
					//Se il testo e' ancora piu' lungo del campo
					int liTextSize;
					// The width is measured with the font just rebuilt from m_FontStyleText. If it
					// exceeds the label width, the label switches to wrapped, growing, top-left
					// text at a smaller size.
					liTextSize = System.Windows.Forms.TextRenderer.MeasureText(mLabel.Text, mLabel.Font).Width;
					if (liTextSize > mLabel.Width) {
						//Rimpicciolisco e setto la crescita a piu righe
						mLabel.WordWrap = true;
						mLabel.Multiline = true;
						mLabel.CanGrow = true;

						mLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
						// Keeps the font family and the configured style; only the size drops to
						// 7.
						mLabel.Font = new System.Drawing.Font(mLabel.Font.Name, 7.0f, m_FontStyleText);
					}
				}
			}

			// Reports whether any quadro EH data was placed. Header labels are filled even when
			// this is false.
			return ret;
		}
	}
}
