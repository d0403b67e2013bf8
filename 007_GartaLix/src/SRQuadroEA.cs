/*
 * Fills and prints one heir page of a succession return. The layout is a page header with the
 * deceased's tax code and the module number, plus a detail band with the heir's data,
 * representation, trust and foreign-residence fields. Callers set FontStyleText before calling
 * SetFields, because each label's font is rebuilt with that style. SetFields fills the header,
 * then the chosen subject's labels, then reformats every detail-band label, blanking placeholders
 * and shrinking text that overflows.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;

using DevExpress.XtraReports.UI;



namespace GartaLix
{
	/// <summary>
	/// Summary description for SRQuadroEA.
	/// </summary>
	public class SRQuadroEA : XtraReport
	{
		#region " GENERATED CODE "

		private System.ComponentModel.IContainer components = null;
		private DevExpress.XtraReports.UI.DetailBand Detail;
		private XRLabel txtEredeNascitaProv;
		private XRLabel txtEredeNascitaLuogo;
		private XRLabel txtEredeCognome;
		private XRLabel txtEredeNome;
		private XRLabel txtEredeSesso;
		private XRLabel txtEredeNascitaGG;
		private XRLabel txtEredeNascitaMM;
		private XRLabel txtEredeNascitaAA;
		private XRControlStyle xrControlStyle1;
		private XRLabel txtEredeCodFiscale;
		private XRLabel txtEredeGradoParentela;
		private XRLabel txtEredeDisabilita;
		private XRLabel txtEredeRinuncia;
		private XRLabel txtEredeTipoSoggetto;
		private XRLabel txtCodFisBeneficiarioFinale;
		private XRLabel txtGradoParentela;
		private XRLabel txtCodFisTrust;
		private XRLabel txtEsteroIndirizzo;
		private XRLabel txtEsteroLocalita;
		private XRLabel txtEsteroStatoFederato;
		private XRLabel txtEsteroStatoResid;
		private XRLabel txtEsteroCodStato;
		private XRLabel txtCodFisRappresentato;
		public XRLabel txtCodiceFiscaleDeCuius;
		private PageHeaderBand PageHeader;
		private XRLabel txtModulo;

		/// <summary>
		/// Every detail and module label starts with the text "_", which SetFields treats as empty.
		/// StylePriority.UseFont and UseForeColor are false, so each label's own font and color win
		/// over xrControlStyle1.
		/// </summary>
		private void InitializeComponent() {
			this.Detail = new DevExpress.XtraReports.UI.DetailBand();
			this.txtCodFisRappresentato = new DevExpress.XtraReports.UI.XRLabel();
			this.txtCodFisBeneficiarioFinale = new DevExpress.XtraReports.UI.XRLabel();
			this.txtGradoParentela = new DevExpress.XtraReports.UI.XRLabel();
			this.txtCodFisTrust = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEsteroIndirizzo = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEsteroLocalita = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEsteroStatoFederato = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEsteroStatoResid = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEsteroCodStato = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeGradoParentela = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeDisabilita = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeRinuncia = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeTipoSoggetto = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeCodFiscale = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeNascitaProv = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeNascitaLuogo = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeCognome = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeNome = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeSesso = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeNascitaGG = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeNascitaMM = new DevExpress.XtraReports.UI.XRLabel();
			this.txtEredeNascitaAA = new DevExpress.XtraReports.UI.XRLabel();
			this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
			this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
			this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
			this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
			((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
			// 
			// Detail
			// 
			this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
																						this.txtCodFisRappresentato,
																						this.txtCodFisBeneficiarioFinale,
																						this.txtGradoParentela,
																						this.txtCodFisTrust,
																						this.txtEsteroIndirizzo,
																						this.txtEsteroLocalita,
																						this.txtEsteroStatoFederato,
																						this.txtEsteroStatoResid,
																						this.txtEsteroCodStato,
																						this.txtEredeGradoParentela,
																						this.txtEredeDisabilita,
																						this.txtEredeRinuncia,
																						this.txtEredeTipoSoggetto,
																						this.txtEredeCodFiscale,
																						this.txtEredeNascitaProv,
																						this.txtEredeNascitaLuogo,
																						this.txtEredeCognome,
																						this.txtEredeNome,
																						this.txtEredeSesso,
																						this.txtEredeNascitaGG,
																						this.txtEredeNascitaMM,
																						this.txtEredeNascitaAA});
			this.Detail.Height = 266;
			this.Detail.Name = "Detail";
			this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
			this.Detail.StylePriority.UseTextAlignment = false;
			this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			// 
			// txtCodFisRappresentato
			// 
			this.txtCodFisRappresentato.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtCodFisRappresentato.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtCodFisRappresentato.Location = new System.Drawing.Point(116, 161);
			this.txtCodFisRappresentato.Name = "txtCodFisRappresentato";
			this.txtCodFisRappresentato.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtCodFisRappresentato.Size = new System.Drawing.Size(358, 25);
			this.txtCodFisRappresentato.StyleName = "xrControlStyle1";
			this.txtCodFisRappresentato.StylePriority.UseFont = false;
			this.txtCodFisRappresentato.StylePriority.UseForeColor = false;
			this.txtCodFisRappresentato.StylePriority.UseTextAlignment = false;
			this.txtCodFisRappresentato.Text = "_";
			this.txtCodFisRappresentato.WordWrap = false;
			// 
			// txtCodFisBeneficiarioFinale
			// 
			this.txtCodFisBeneficiarioFinale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtCodFisBeneficiarioFinale.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtCodFisBeneficiarioFinale.Location = new System.Drawing.Point(116, 223);
			this.txtCodFisBeneficiarioFinale.Name = "txtCodFisBeneficiarioFinale";
			this.txtCodFisBeneficiarioFinale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtCodFisBeneficiarioFinale.Size = new System.Drawing.Size(358, 25);
			this.txtCodFisBeneficiarioFinale.StyleName = "xrControlStyle1";
			this.txtCodFisBeneficiarioFinale.StylePriority.UseFont = false;
			this.txtCodFisBeneficiarioFinale.StylePriority.UseForeColor = false;
			this.txtCodFisBeneficiarioFinale.StylePriority.UseTextAlignment = false;
			this.txtCodFisBeneficiarioFinale.Text = "_";
			this.txtCodFisBeneficiarioFinale.WordWrap = false;
			// 
			// txtGradoParentela
			// 
			this.txtGradoParentela.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtGradoParentela.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtGradoParentela.Location = new System.Drawing.Point(492, 158);
			this.txtGradoParentela.Name = "txtGradoParentela";
			this.txtGradoParentela.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtGradoParentela.Size = new System.Drawing.Size(50, 25);
			this.txtGradoParentela.StyleName = "xrControlStyle1";
			this.txtGradoParentela.StylePriority.UseFont = false;
			this.txtGradoParentela.StylePriority.UseForeColor = false;
			this.txtGradoParentela.StylePriority.UseTextAlignment = false;
			this.txtGradoParentela.Text = "_";
			this.txtGradoParentela.WordWrap = false;
			// 
			// txtCodFisTrust
			// 
			this.txtCodFisTrust.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtCodFisTrust.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtCodFisTrust.Location = new System.Drawing.Point(116, 193);
			this.txtCodFisTrust.Name = "txtCodFisTrust";
			this.txtCodFisTrust.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtCodFisTrust.Size = new System.Drawing.Size(358, 25);
			this.txtCodFisTrust.StyleName = "xrControlStyle1";
			this.txtCodFisTrust.StylePriority.UseFont = false;
			this.txtCodFisTrust.StylePriority.UseForeColor = false;
			this.txtCodFisTrust.StylePriority.UseTextAlignment = false;
			this.txtCodFisTrust.Text = "_";
			this.txtCodFisTrust.WordWrap = false;
			// 
			// txtEsteroIndirizzo
			// 
			this.txtEsteroIndirizzo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEsteroIndirizzo.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEsteroIndirizzo.Location = new System.Drawing.Point(492, 125);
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
			// txtEsteroLocalita
			// 
			this.txtEsteroLocalita.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEsteroLocalita.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEsteroLocalita.Location = new System.Drawing.Point(125, 125);
			this.txtEsteroLocalita.Name = "txtEsteroLocalita";
			this.txtEsteroLocalita.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEsteroLocalita.Size = new System.Drawing.Size(350, 25);
			this.txtEsteroLocalita.StyleName = "xrControlStyle1";
			this.txtEsteroLocalita.StylePriority.UseFont = false;
			this.txtEsteroLocalita.StylePriority.UseForeColor = false;
			this.txtEsteroLocalita.StylePriority.UseTextAlignment = false;
			this.txtEsteroLocalita.Text = "_";
			this.txtEsteroLocalita.WordWrap = false;
			// 
			// txtEsteroStatoFederato
			// 
			this.txtEsteroStatoFederato.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEsteroStatoFederato.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEsteroStatoFederato.Location = new System.Drawing.Point(492, 95);
			this.txtEsteroStatoFederato.Name = "txtEsteroStatoFederato";
			this.txtEsteroStatoFederato.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEsteroStatoFederato.Size = new System.Drawing.Size(208, 25);
			this.txtEsteroStatoFederato.StyleName = "xrControlStyle1";
			this.txtEsteroStatoFederato.StylePriority.UseFont = false;
			this.txtEsteroStatoFederato.StylePriority.UseForeColor = false;
			this.txtEsteroStatoFederato.StylePriority.UseTextAlignment = false;
			this.txtEsteroStatoFederato.Text = "_";
			this.txtEsteroStatoFederato.WordWrap = false;
			// 
			// txtEsteroStatoResid
			// 
			this.txtEsteroStatoResid.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEsteroStatoResid.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEsteroStatoResid.Location = new System.Drawing.Point(225, 95);
			this.txtEsteroStatoResid.Name = "txtEsteroStatoResid";
			this.txtEsteroStatoResid.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEsteroStatoResid.Size = new System.Drawing.Size(242, 25);
			this.txtEsteroStatoResid.StyleName = "xrControlStyle1";
			this.txtEsteroStatoResid.StylePriority.UseFont = false;
			this.txtEsteroStatoResid.StylePriority.UseForeColor = false;
			this.txtEsteroStatoResid.StylePriority.UseTextAlignment = false;
			this.txtEsteroStatoResid.Text = "_";
			this.txtEsteroStatoResid.WordWrap = false;
			// 
			// txtEsteroCodStato
			// 
			this.txtEsteroCodStato.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEsteroCodStato.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEsteroCodStato.Location = new System.Drawing.Point(126, 95);
			this.txtEsteroCodStato.Name = "txtEsteroCodStato";
			this.txtEsteroCodStato.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEsteroCodStato.Size = new System.Drawing.Size(80, 25);
			this.txtEsteroCodStato.StyleName = "xrControlStyle1";
			this.txtEsteroCodStato.StylePriority.UseFont = false;
			this.txtEsteroCodStato.StylePriority.UseForeColor = false;
			this.txtEsteroCodStato.StylePriority.UseTextAlignment = false;
			this.txtEsteroCodStato.Text = "_";
			this.txtEsteroCodStato.WordWrap = false;
			// 
			// txtEredeGradoParentela
			// 
			this.txtEredeGradoParentela.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeGradoParentela.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeGradoParentela.Location = new System.Drawing.Point(617, 0);
			this.txtEredeGradoParentela.Name = "txtEredeGradoParentela";
			this.txtEredeGradoParentela.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeGradoParentela.Size = new System.Drawing.Size(42, 25);
			this.txtEredeGradoParentela.StyleName = "xrControlStyle1";
			this.txtEredeGradoParentela.StylePriority.UseFont = false;
			this.txtEredeGradoParentela.StylePriority.UseForeColor = false;
			this.txtEredeGradoParentela.StylePriority.UseTextAlignment = false;
			this.txtEredeGradoParentela.Text = "_";
			this.txtEredeGradoParentela.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtEredeGradoParentela.WordWrap = false;
			// 
			// txtEredeDisabilita
			// 
			this.txtEredeDisabilita.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeDisabilita.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeDisabilita.Location = new System.Drawing.Point(679, 0);
			this.txtEredeDisabilita.Name = "txtEredeDisabilita";
			this.txtEredeDisabilita.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeDisabilita.Size = new System.Drawing.Size(22, 25);
			this.txtEredeDisabilita.StyleName = "xrControlStyle1";
			this.txtEredeDisabilita.StylePriority.UseFont = false;
			this.txtEredeDisabilita.StylePriority.UseForeColor = false;
			this.txtEredeDisabilita.StylePriority.UseTextAlignment = false;
			this.txtEredeDisabilita.Text = "_";
			this.txtEredeDisabilita.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtEredeDisabilita.WordWrap = false;
			// 
			// txtEredeRinuncia
			// 
			this.txtEredeRinuncia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeRinuncia.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeRinuncia.Location = new System.Drawing.Point(558, 0);
			this.txtEredeRinuncia.Name = "txtEredeRinuncia";
			this.txtEredeRinuncia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeRinuncia.Size = new System.Drawing.Size(25, 25);
			this.txtEredeRinuncia.StyleName = "xrControlStyle1";
			this.txtEredeRinuncia.StylePriority.UseFont = false;
			this.txtEredeRinuncia.StylePriority.UseForeColor = false;
			this.txtEredeRinuncia.StylePriority.UseTextAlignment = false;
			this.txtEredeRinuncia.Text = "_";
			this.txtEredeRinuncia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtEredeRinuncia.WordWrap = false;
			// 
			// txtEredeTipoSoggetto
			// 
			this.txtEredeTipoSoggetto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeTipoSoggetto.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeTipoSoggetto.Location = new System.Drawing.Point(517, 0);
			this.txtEredeTipoSoggetto.Name = "txtEredeTipoSoggetto";
			this.txtEredeTipoSoggetto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeTipoSoggetto.Size = new System.Drawing.Size(25, 25);
			this.txtEredeTipoSoggetto.StyleName = "xrControlStyle1";
			this.txtEredeTipoSoggetto.StylePriority.UseFont = false;
			this.txtEredeTipoSoggetto.StylePriority.UseForeColor = false;
			this.txtEredeTipoSoggetto.StylePriority.UseTextAlignment = false;
			this.txtEredeTipoSoggetto.Text = "_";
			this.txtEredeTipoSoggetto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtEredeTipoSoggetto.WordWrap = false;
			// 
			// txtEredeCodFiscale
			// 
			this.txtEredeCodFiscale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeCodFiscale.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeCodFiscale.Location = new System.Drawing.Point(59, 3);
			this.txtEredeCodFiscale.Name = "txtEredeCodFiscale";
			this.txtEredeCodFiscale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeCodFiscale.Size = new System.Drawing.Size(416, 25);
			this.txtEredeCodFiscale.StyleName = "xrControlStyle1";
			this.txtEredeCodFiscale.StylePriority.UseFont = false;
			this.txtEredeCodFiscale.StylePriority.UseForeColor = false;
			this.txtEredeCodFiscale.StylePriority.UseTextAlignment = false;
			this.txtEredeCodFiscale.Text = "_";
			this.txtEredeCodFiscale.WordWrap = false;
			// 
			// txtEredeNascitaProv
			// 
			this.txtEredeNascitaProv.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeNascitaProv.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeNascitaProv.Location = new System.Drawing.Point(640, 63);
			this.txtEredeNascitaProv.Name = "txtEredeNascitaProv";
			this.txtEredeNascitaProv.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeNascitaProv.Size = new System.Drawing.Size(50, 25);
			this.txtEredeNascitaProv.StyleName = "xrControlStyle1";
			this.txtEredeNascitaProv.StylePriority.UseFont = false;
			this.txtEredeNascitaProv.StylePriority.UseForeColor = false;
			this.txtEredeNascitaProv.StylePriority.UseTextAlignment = false;
			this.txtEredeNascitaProv.Text = "_";
			this.txtEredeNascitaProv.WordWrap = false;
			// 
			// txtEredeNascitaLuogo
			// 
			this.txtEredeNascitaLuogo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeNascitaLuogo.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeNascitaLuogo.Location = new System.Drawing.Point(183, 63);
			this.txtEredeNascitaLuogo.Name = "txtEredeNascitaLuogo";
			this.txtEredeNascitaLuogo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeNascitaLuogo.Size = new System.Drawing.Size(442, 25);
			this.txtEredeNascitaLuogo.StyleName = "xrControlStyle1";
			this.txtEredeNascitaLuogo.StylePriority.UseFont = false;
			this.txtEredeNascitaLuogo.StylePriority.UseForeColor = false;
			this.txtEredeNascitaLuogo.StylePriority.UseTextAlignment = false;
			this.txtEredeNascitaLuogo.Text = "_";
			this.txtEredeNascitaLuogo.WordWrap = false;
			// 
			// txtEredeCognome
			// 
			this.txtEredeCognome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeCognome.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeCognome.Location = new System.Drawing.Point(67, 33);
			this.txtEredeCognome.Name = "txtEredeCognome";
			this.txtEredeCognome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeCognome.Size = new System.Drawing.Size(283, 25);
			this.txtEredeCognome.StyleName = "xrControlStyle1";
			this.txtEredeCognome.StylePriority.UseFont = false;
			this.txtEredeCognome.StylePriority.UseForeColor = false;
			this.txtEredeCognome.StylePriority.UseTextAlignment = false;
			this.txtEredeCognome.Text = "_";
			this.txtEredeCognome.WordWrap = false;
			// 
			// txtEredeNome
			// 
			this.txtEredeNome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeNome.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeNome.Location = new System.Drawing.Point(375, 33);
			this.txtEredeNome.Name = "txtEredeNome";
			this.txtEredeNome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeNome.Size = new System.Drawing.Size(300, 25);
			this.txtEredeNome.StyleName = "xrControlStyle1";
			this.txtEredeNome.StylePriority.UseFont = false;
			this.txtEredeNome.StylePriority.UseForeColor = false;
			this.txtEredeNome.StylePriority.UseTextAlignment = false;
			this.txtEredeNome.Text = "_";
			this.txtEredeNome.WordWrap = false;
			// 
			// txtEredeSesso
			// 
			this.txtEredeSesso.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeSesso.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeSesso.Location = new System.Drawing.Point(679, 33);
			this.txtEredeSesso.Name = "txtEredeSesso";
			this.txtEredeSesso.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeSesso.Size = new System.Drawing.Size(22, 25);
			this.txtEredeSesso.StyleName = "xrControlStyle1";
			this.txtEredeSesso.StylePriority.UseFont = false;
			this.txtEredeSesso.StylePriority.UseForeColor = false;
			this.txtEredeSesso.StylePriority.UseTextAlignment = false;
			this.txtEredeSesso.Text = "_";
			this.txtEredeSesso.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtEredeSesso.WordWrap = false;
			// 
			// txtEredeNascitaGG
			// 
			this.txtEredeNascitaGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeNascitaGG.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeNascitaGG.Location = new System.Drawing.Point(67, 63);
			this.txtEredeNascitaGG.Name = "txtEredeNascitaGG";
			this.txtEredeNascitaGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeNascitaGG.Size = new System.Drawing.Size(25, 25);
			this.txtEredeNascitaGG.StyleName = "xrControlStyle1";
			this.txtEredeNascitaGG.StylePriority.UseFont = false;
			this.txtEredeNascitaGG.StylePriority.UseForeColor = false;
			this.txtEredeNascitaGG.StylePriority.UseTextAlignment = false;
			this.txtEredeNascitaGG.Text = "_";
			this.txtEredeNascitaGG.WordWrap = false;
			// 
			// txtEredeNascitaMM
			// 
			this.txtEredeNascitaMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeNascitaMM.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeNascitaMM.Location = new System.Drawing.Point(100, 63);
			this.txtEredeNascitaMM.Name = "txtEredeNascitaMM";
			this.txtEredeNascitaMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeNascitaMM.Size = new System.Drawing.Size(25, 25);
			this.txtEredeNascitaMM.StyleName = "xrControlStyle1";
			this.txtEredeNascitaMM.StylePriority.UseFont = false;
			this.txtEredeNascitaMM.StylePriority.UseForeColor = false;
			this.txtEredeNascitaMM.StylePriority.UseTextAlignment = false;
			this.txtEredeNascitaMM.Text = "_";
			this.txtEredeNascitaMM.WordWrap = false;
			// 
			// txtEredeNascitaAA
			// 
			this.txtEredeNascitaAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtEredeNascitaAA.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtEredeNascitaAA.Location = new System.Drawing.Point(133, 63);
			this.txtEredeNascitaAA.Name = "txtEredeNascitaAA";
			this.txtEredeNascitaAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtEredeNascitaAA.Size = new System.Drawing.Size(40, 25);
			this.txtEredeNascitaAA.StyleName = "xrControlStyle1";
			this.txtEredeNascitaAA.StylePriority.UseFont = false;
			this.txtEredeNascitaAA.StylePriority.UseForeColor = false;
			this.txtEredeNascitaAA.StylePriority.UseTextAlignment = false;
			this.txtEredeNascitaAA.Text = "_";
			this.txtEredeNascitaAA.WordWrap = false;
			// 
			// xrControlStyle1
			// 
			this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
			this.xrControlStyle1.Name = "xrControlStyle1";
			// 
			// txtCodiceFiscaleDeCuius
			// 
			this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(250, 68);
			this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
			this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(450, 25);
			this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
			this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
			this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
			this.txtCodiceFiscaleDeCuius.Text = "txtCodiceFiscaleDeCuius";
			this.txtCodiceFiscaleDeCuius.WordWrap = false;
			// 
			// PageHeader
			// 
			this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
																							this.txtModulo,
																							this.txtCodiceFiscaleDeCuius});
			this.PageHeader.Height = 175;
			this.PageHeader.Name = "PageHeader";
			// 
			// txtModulo
			// 
			this.txtModulo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.txtModulo.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtModulo.Location = new System.Drawing.Point(642, 115);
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
			// SRQuadroEA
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

		#region Fields
		/// <summary>
		/// If FontStyleText is never set, this stays at the enum default, FontStyle.Regular.
		/// </summary>
		private System.Drawing.FontStyle m_FontStyleText;

		#endregion

		#region Properties
		public System.Drawing.FontStyle FontStyleText
		{
			set { m_FontStyleText = value;}
			get { return m_FontStyleText;}
		}

		#endregion

		#region Constructors and Destructors
		public SRQuadroEA()
		{
			// This call is required by the Windows Form Designer.
			this.InitializeComponent();
		}

		/// <summary> 
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if(disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}
		#endregion
		#region Public Methods
		/// <summary>
		/// pIndexModulo picks a row of QuadroEA and is also printed one-based. pIndexSogg picks the
		/// subject inside that row.
		/// </summary>
		public void SetFields(Fornitura pFornitura, int pIndexModulo, int pIndexSogg)
		{
			int _indice;
			Soggetto_Type _sogg;
			Dati_Anagrafici_Type _anag;

			txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
			txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleText);
			// Called after the text is assigned, with the header band as the target.
			Utils.LabelSpaced(this.Bands, DevExpress.XtraReports.UI.BandKind.PageHeader, txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);

			txtModulo.Font = new System.Drawing.Font(txtModulo.Font, m_FontStyleText);
			// The index is one-based and zero-padded to three digits, so pIndexModulo 4 prints
			// "005".
			txtModulo.Text = string.Format("{0:000}", pIndexModulo + 1);
			Utils.LabelSpaced(this.Bands, DevExpress.XtraReports.UI.BandKind.PageHeader, txtModulo, "mod", 21);

			if (pFornitura.Dichiarazione.QuadroEASpecified)
			{
				// The loop only acts when _indice equals pIndexSogg. If pIndexSogg is outside the
				// row, no subject label is filled, and all of them end up blank in the final pass.
				for(_indice = 0; _indice < pFornitura.Dichiarazione.QuadroEA[pIndexModulo].Length; _indice++)
				{
					if (_indice == pIndexSogg )
					{
						_sogg = new Soggetto_Type();
						_sogg = pFornitura.Dichiarazione.QuadroEA[pIndexModulo][_indice];

						txtCodFisRappresentato.Text = _sogg.SuccessionePerRappresentazione.CodiceFiscaleSoggettoRappresentato;
						Utils.LabelSpaced(this.Bands, DevExpress.XtraReports.UI.BandKind.Detail, txtCodFisRappresentato, "CodFisRappr", 21);
						// When GradoParentela is not specified, the label keeps "_" and is blanked
						// later.
						if (_sogg.SuccessionePerRappresentazione.GradoParentelaSpecified)
						{
							// Reflection reads the enum member's XmlEnum name, so the label shows
							// the value as written in the XML rather than the C# identifier.
							txtGradoParentela.Text = ((System.Xml.Serialization.XmlEnumAttribute)
								typeof(GradoParentela_Type).GetMember(_sogg.SuccessionePerRappresentazione.GradoParentela.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
						}

						txtCodFisBeneficiarioFinale.Text = _sogg.Trust.CodiceFiscaleBeneficiario;
						Utils.LabelSpaced(this.Bands, DevExpress.XtraReports.UI.BandKind.Detail, txtCodFisBeneficiarioFinale, "CodFisBenef", 21);
						txtCodFisTrust.Text = _sogg.Trust.CodiceFiscaleTrust;
						Utils.LabelSpaced(this.Bands, DevExpress.XtraReports.UI.BandKind.Detail, txtCodFisTrust, "CodFisTrust", 21);

						// These foreign-residence fields are assigned plainly, without a
						// LabelSpaced call.
						txtEsteroCodStato.Text = _sogg.ResidenzaEstera.CodiceStatoEstero;
						txtEsteroIndirizzo.Text = _sogg.ResidenzaEstera.IndirizzoEstero;
						txtEsteroLocalita.Text = _sogg.ResidenzaEstera.LocalitaEstero;
						txtEsteroStatoFederato.Text = _sogg.ResidenzaEstera.StatoFederato;
						txtEsteroStatoResid.Text = _sogg.ResidenzaEstera.StatoEstero;

						txtEredeCodFiscale.Text = _sogg.CodiceFiscale;
						Utils.LabelSpaced(this.Bands, DevExpress.XtraReports.UI.BandKind.Detail, txtEredeCodFiscale, "CodFisErede", 21);
						txtEredeTipoSoggetto.Text = ((System.Xml.Serialization.XmlEnumAttribute)
							typeof(TipoSoggetto_Type).GetMember(_sogg.TipoSoggetto.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;

						txtEredeRinuncia.Text = Utils.CheckBoolean(_sogg.Rinuncia);
						if (_sogg.GradoParentelaSpecified)
						{
							txtEredeGradoParentela.Text = ((System.Xml.Serialization.XmlEnumAttribute)
								typeof(GradoParentela_Type).GetMember(_sogg.GradoParentela.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
						}
						txtEredeDisabilita.Text = Utils.CheckBoolean(_sogg.PortatoreHandicap);

						// Item holds either a Dati_Anagrafici_Type record or a plain string. A
						// string goes into the surname label.
						if (_sogg.ItemSpecified)
						{
							if(_sogg.Item.GetType() == typeof(Dati_Anagrafici_Type))
							{
								try
								{
									_anag = new Dati_Anagrafici_Type();
									_anag = (Dati_Anagrafici_Type)_sogg.Item;
									txtEredeCognome.Text = _anag.Cognome;
									txtEredeNome.Text = _anag.Nome;
									txtEredeSesso.Text = _anag.Sesso.ToString();
									// DataNascita is split as two-digit day, two-digit month and
									// the remainder as year: "25121960" gives "25", "12" and
									// "1960". If the split throws, the catch keeps the surname,
									// name and sex already set, and the later fields keep "_".
									txtEredeNascitaGG.Text = _anag.DataNascita.Substring(0, 2);
									txtEredeNascitaMM.Text = _anag.DataNascita.Substring(2, 2);
									txtEredeNascitaAA.Text = _anag.DataNascita.Substring(4);
									txtEredeNascitaLuogo.Text = _anag.ComuneNascita;
									txtEredeNascitaProv.Text = _anag.ProvinciaNascita;
									_anag = null;
								}
								catch (Exception)
								{ }
							}
							else if(_sogg.Item.GetType() == typeof(string))
							{
								txtEredeCognome.Text = _sogg.Item.ToString();
							}
						}
					}
				}
			}

			// Only detail-band labels get this pass. The header labels keep the formatting set
			// above.
			foreach (object _oggetto in Bands[DevExpress.XtraReports.UI.BandKind.Detail].Controls)
			{
				if (_oggetto.GetType() == typeof(XRLabel))
				{
					XRLabel lbl = (XRLabel)_oggetto;
					// Both unfilled ("_") and empty labels become a single space.
					if (lbl.Text == string.Empty || lbl.Text == "_")
					{
						lbl.Text = " ";
					}
					lbl.ForeColor = System.Drawing.Color.Black;
					lbl.Font = new System.Drawing.Font(lbl.Font, m_FontStyleText);
					lbl.AnchorVertical = VerticalAnchorStyles.Top;
					Graphics grf;
					// Text is measured with a Graphics from the desktop window handle and compared
					// against the label's design width.
					grf = Graphics.FromHwnd(IntPtr.Zero);
					double textWidth = grf.MeasureString(lbl.Text, lbl.Font).Width;
					// For example, a code that measures 400 wide in a 358-wide label switches to
					// wrapped, growable, top-aligned 8-point text.
					if ((textWidth > System.Convert.ToDouble(lbl.Width)))
					{
						lbl.WordWrap = true;
						lbl.Multiline = true;
						lbl.CanGrow = true;
						lbl.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
						// The new font keeps the family and FontStyleText and changes only the
						// size.
						lbl.Font = new System.Drawing.Font(lbl.Font.Name, 8, m_FontStyleText);
					}
				}
			}

		}

		#endregion
	}
}
