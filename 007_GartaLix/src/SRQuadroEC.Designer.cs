using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using System.Xml.Serialization;
using DevExpress.XtraReports.UI;
using WKSystem.WKServicesLibrary;

namespace GartaLix {
    public class SRQuadroEC : DevExpress.XtraReports.UI.XtraReport {
        private IContainer components;
        private DetailBand Detail;
        private XRControlStyle xrControlStyle1;
        private PageHeaderBand PageHeader;
        public XRLabel txtCodiceFiscaleDeCuius;
        private XRLabel txtDevoluz3QuotaD;
        private XRLabel txtDevoluz3Rigo;
        private XRLabel txtDevoluz3Agevolaz;
        private XRLabel txtDevoluz3Valore;
        private XRLabel txtDevoluz3Diritto;
        private XRLabel txtDevoluz3QuotaN;
        private XRLabel txtDevoluz3Mod;
        private XRLabel txtDevoluz3Riduzioni;
        private XRLabel txtDevoluz2QuotaD;
        private XRLabel txtDevoluz2Rigo;
        private XRLabel txtDevoluz2Agevolaz;
        private XRLabel txtDevoluz2Valore;
        private XRLabel txtDevoluz2Diritto;
        private XRLabel txtDevoluz2QuotaN;
        private XRLabel txtDevoluz2Mod;
        private XRLabel txtDevoluz2Riduzioni;
        private XRLabel txtDevoluz1QuotaD;
        private XRLabel txtDevoluz1Rigo;
        private XRLabel txtDevoluz1Agevolaz;
        private XRLabel txtDevoluz1Valore;
        private XRLabel txtDevoluz1Diritto;
        private XRLabel txtDevoluz1QuotaN;
        private XRLabel txtDevoluz1Mod;
        private XRLabel txtDevoluz1Riduzioni;
        private XRLabel txtPassaggiSenzaAL;
        private XRLabel txtDiscordanzaDati;
        private XRLabel txtValore;
        private XRLabel txtDeterminazRendita;
        private XRLabel txtLocalitaEstero;
        private XRLabel txtStatoEstero;
        private XRLabel txtCodStatoEstero;
        private XRLabel txtConsistenza;
        private XRLabel txtCategoria;
        private XRLabel txtZonaCensuaria;
        private XRLabel txtParticella;
        private XRLabel txtFoglio;
        private XRLabel txtSezUrbana;
        private XRLabel txtIndirizzo;
        private XRLabel txtCodiceComune;
        private XRLabel txtComuneAmmin;
        private XRLabel txtProvincia;
        private XRLabel txtClasse;
        private XRLabel txtCodDiritto;
        private XRLabel txtBeneAziendale;
        private XRLabel txtContinuazDevoluz;
        private XRLabel txtDirittoAbitaz;
        private XRLabel txtImportoEstero;
        private XRLabel txtIndirizzoEstero;
        private XRLabel txtStatoFederato;
        private XRLabel txtRenditaCatastal;
        private XRLabel txtSubalterno;
        private XRLabel txtDecuiusPossNum;
        private XRLabel txtDecuiusPossDen;
        private XRLabel txtSez02;
        private XRLabel txtSez01;
        private XRLabel txtSubalterno04;
        private XRLabel txtSubalterno03;
        private XRLabel txtParticella04;
        private XRLabel txtParticella03;
        private XRLabel txtFoglio04;
        private XRLabel txtFoglio03;
        private XRLabel txtSez04;
        private XRLabel txtSez03;
        private XRLabel txtSubalterno02;
        private XRLabel txtSubalterno01;
        private XRLabel txtParticella02;
        private XRLabel txtParticella01;
        private XRLabel txtFoglio02;
        private XRLabel txtFoglio01;
        private XRLabel txtContinuazImmobili;
        private XRLabel txtModulo;
        private XRLabel txtValorePrecSucc;
        private System.Drawing.FontStyle m_FontStyleText;
        protected override void Dispose(bool disposing){
            if (disposing && (components != null)) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        #region Designer generated code
        private void InitializeComponent(){
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtProvincia = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneAmmin = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceComune = new DevExpress.XtraReports.UI.XRLabel();
            this.txtIndirizzo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezUrbana = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticella = new DevExpress.XtraReports.UI.XRLabel();
            this.txtZonaCensuaria = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCategoria = new DevExpress.XtraReports.UI.XRLabel();
            this.txtConsistenza = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodStatoEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtStatoEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtLocalitaEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeterminazRendita = new DevExpress.XtraReports.UI.XRLabel();
            this.txtValore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDiscordanzaDati = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPassaggiSenzaAL = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Riduzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Diritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Agevolaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1Rigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz1QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Riduzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Diritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Agevolaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2Rigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz2QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Riduzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Mod = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3QuotaN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Diritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Agevolaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3Rigo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluz3QuotaD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtClasse = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodDiritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtBeneAziendale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRenditaCatastal = new DevExpress.XtraReports.UI.XRLabel();
            this.txtStatoFederato = new DevExpress.XtraReports.UI.XRLabel();
            this.txtIndirizzoEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtImportoEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDirittoAbitaz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtContinuazDevoluz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDecuiusPossDen = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDecuiusPossNum = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSez01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSez02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticella01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticella02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSez03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSez04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFoglio04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticella03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtParticella04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSubalterno04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtContinuazImmobili = new DevExpress.XtraReports.UI.XRLabel();
            this.txtValorePrecSucc = new DevExpress.XtraReports.UI.XRLabel();
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtProvincia,
            this.txtComuneAmmin,
            this.txtCodiceComune,
            this.txtIndirizzo,
            this.txtSezUrbana,
            this.txtFoglio,
            this.txtParticella,
            this.txtZonaCensuaria,
            this.txtCategoria,
            this.txtConsistenza,
            this.txtCodStatoEstero,
            this.txtStatoEstero,
            this.txtLocalitaEstero,
            this.txtDeterminazRendita,
            this.txtValore,
            this.txtDiscordanzaDati,
            this.txtPassaggiSenzaAL,
            this.txtDevoluz1Riduzioni,
            this.txtDevoluz1Mod,
            this.txtDevoluz1QuotaN,
            this.txtDevoluz1Diritto,
            this.txtDevoluz1Valore,
            this.txtDevoluz1Agevolaz,
            this.txtDevoluz1Rigo,
            this.txtDevoluz1QuotaD,
            this.txtDevoluz2Riduzioni,
            this.txtDevoluz2Mod,
            this.txtDevoluz2QuotaN,
            this.txtDevoluz2Diritto,
            this.txtDevoluz2Valore,
            this.txtDevoluz2Agevolaz,
            this.txtDevoluz2Rigo,
            this.txtDevoluz2QuotaD,
            this.txtDevoluz3Riduzioni,
            this.txtDevoluz3Mod,
            this.txtDevoluz3QuotaN,
            this.txtDevoluz3Diritto,
            this.txtDevoluz3Valore,
            this.txtDevoluz3Agevolaz,
            this.txtDevoluz3Rigo,
            this.txtDevoluz3QuotaD,
            this.txtClasse,
            this.txtCodDiritto,
            this.txtBeneAziendale,
            this.txtSubalterno,
            this.txtRenditaCatastal,
            this.txtStatoFederato,
            this.txtIndirizzoEstero,
            this.txtImportoEstero,
            this.txtDirittoAbitaz,
            this.txtContinuazDevoluz,
            this.txtDecuiusPossDen,
            this.txtDecuiusPossNum,
            this.txtSez01,
            this.txtSez02,
            this.txtFoglio01,
            this.txtFoglio02,
            this.txtParticella01,
            this.txtParticella02,
            this.txtSubalterno01,
            this.txtSubalterno02,
            this.txtSez03,
            this.txtSez04,
            this.txtFoglio03,
            this.txtFoglio04,
            this.txtParticella03,
            this.txtParticella04,
            this.txtSubalterno03,
            this.txtSubalterno04,
            this.txtContinuazImmobili,
            this.txtValorePrecSucc});
            this.Detail.Height = 438;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.StylePriority.UseTextAlignment = false;
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtProvincia
            // 
            this.txtProvincia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtProvincia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtProvincia.Location = new System.Drawing.Point(62, 0);
            this.txtProvincia.Name = "txtProvincia";
            this.txtProvincia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtProvincia.Size = new System.Drawing.Size(50, 25);
            this.txtProvincia.StyleName = "xrControlStyle1";
            this.txtProvincia.StylePriority.UseFont = false;
            this.txtProvincia.StylePriority.UseForeColor = false;
            this.txtProvincia.StylePriority.UseTextAlignment = false;
            this.txtProvincia.Text = "_";
            this.txtProvincia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
            this.txtProvincia.WordWrap = false;
            // 
            // txtComuneAmmin
            // 
            this.txtComuneAmmin.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtComuneAmmin.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneAmmin.Location = new System.Drawing.Point(158, 0);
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
            // txtCodiceComune
            // 
            this.txtCodiceComune.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceComune.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceComune.Location = new System.Drawing.Point(508, 0);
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
            // txtIndirizzo
            // 
            this.txtIndirizzo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtIndirizzo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtIndirizzo.Location = new System.Drawing.Point(58, 30);
            this.txtIndirizzo.Name = "txtIndirizzo";
            this.txtIndirizzo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtIndirizzo.Size = new System.Drawing.Size(283, 25);
            this.txtIndirizzo.StyleName = "xrControlStyle1";
            this.txtIndirizzo.StylePriority.UseFont = false;
            this.txtIndirizzo.StylePriority.UseForeColor = false;
            this.txtIndirizzo.StylePriority.UseTextAlignment = false;
            this.txtIndirizzo.Text = "_";
            this.txtIndirizzo.WordWrap = false;
            // 
            // txtSezUrbana
            // 
            this.txtSezUrbana.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSezUrbana.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezUrbana.Location = new System.Drawing.Point(342, 30);
            this.txtSezUrbana.Name = "txtSezUrbana";
            this.txtSezUrbana.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezUrbana.Size = new System.Drawing.Size(67, 25);
            this.txtSezUrbana.StyleName = "xrControlStyle1";
            this.txtSezUrbana.StylePriority.UseFont = false;
            this.txtSezUrbana.StylePriority.UseForeColor = false;
            this.txtSezUrbana.StylePriority.UseTextAlignment = false;
            this.txtSezUrbana.Text = "_";
            this.txtSezUrbana.WordWrap = false;
            // 
            // txtFoglio
            // 
            this.txtFoglio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio.Location = new System.Drawing.Point(417, 30);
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
            this.txtParticella.Location = new System.Drawing.Point(508, 30);
            this.txtParticella.Name = "txtParticella";
            this.txtParticella.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticella.Size = new System.Drawing.Size(100, 25);
            this.txtParticella.StyleName = "xrControlStyle1";
            this.txtParticella.StylePriority.UseFont = false;
            this.txtParticella.StylePriority.UseForeColor = false;
            this.txtParticella.StylePriority.UseTextAlignment = false;
            this.txtParticella.Text = "_";
            this.txtParticella.WordWrap = false;
            // 
            // txtZonaCensuaria
            // 
            this.txtZonaCensuaria.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtZonaCensuaria.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtZonaCensuaria.Location = new System.Drawing.Point(58, 62);
            this.txtZonaCensuaria.Name = "txtZonaCensuaria";
            this.txtZonaCensuaria.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtZonaCensuaria.Size = new System.Drawing.Size(83, 25);
            this.txtZonaCensuaria.StyleName = "xrControlStyle1";
            this.txtZonaCensuaria.StylePriority.UseFont = false;
            this.txtZonaCensuaria.StylePriority.UseForeColor = false;
            this.txtZonaCensuaria.StylePriority.UseTextAlignment = false;
            this.txtZonaCensuaria.Text = "_";
            this.txtZonaCensuaria.WordWrap = false;
            // 
            // txtCategoria
            // 
            this.txtCategoria.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCategoria.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCategoria.Location = new System.Drawing.Point(155, 62);
            this.txtCategoria.Name = "txtCategoria";
            this.txtCategoria.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCategoria.Size = new System.Drawing.Size(75, 25);
            this.txtCategoria.StyleName = "xrControlStyle1";
            this.txtCategoria.StylePriority.UseFont = false;
            this.txtCategoria.StylePriority.UseForeColor = false;
            this.txtCategoria.StylePriority.UseTextAlignment = false;
            this.txtCategoria.Text = "_";
            this.txtCategoria.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
            this.txtCategoria.WordWrap = false;
            // 
            // txtConsistenza
            // 
            this.txtConsistenza.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtConsistenza.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtConsistenza.Location = new System.Drawing.Point(348, 62);
            this.txtConsistenza.Name = "txtConsistenza";
            this.txtConsistenza.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtConsistenza.Size = new System.Drawing.Size(200, 25);
            this.txtConsistenza.StyleName = "xrControlStyle1";
            this.txtConsistenza.StylePriority.UseFont = false;
            this.txtConsistenza.StylePriority.UseForeColor = false;
            this.txtConsistenza.StylePriority.UseTextAlignment = false;
            this.txtConsistenza.Text = "_";
            this.txtConsistenza.WordWrap = false;
            // 
            // txtCodStatoEstero
            // 
            this.txtCodStatoEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodStatoEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodStatoEstero.Location = new System.Drawing.Point(117, 93);
            this.txtCodStatoEstero.Name = "txtCodStatoEstero";
            this.txtCodStatoEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodStatoEstero.Size = new System.Drawing.Size(92, 25);
            this.txtCodStatoEstero.StyleName = "xrControlStyle1";
            this.txtCodStatoEstero.StylePriority.UseFont = false;
            this.txtCodStatoEstero.StylePriority.UseForeColor = false;
            this.txtCodStatoEstero.StylePriority.UseTextAlignment = false;
            this.txtCodStatoEstero.Text = "_";
            this.txtCodStatoEstero.WordWrap = false;
            // 
            // txtStatoEstero
            // 
            this.txtStatoEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtStatoEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtStatoEstero.Location = new System.Drawing.Point(225, 93);
            this.txtStatoEstero.Name = "txtStatoEstero";
            this.txtStatoEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtStatoEstero.Size = new System.Drawing.Size(250, 25);
            this.txtStatoEstero.StyleName = "xrControlStyle1";
            this.txtStatoEstero.StylePriority.UseFont = false;
            this.txtStatoEstero.StylePriority.UseForeColor = false;
            this.txtStatoEstero.StylePriority.UseTextAlignment = false;
            this.txtStatoEstero.Text = "_";
            this.txtStatoEstero.WordWrap = false;
            // 
            // txtLocalitaEstero
            // 
            this.txtLocalitaEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtLocalitaEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtLocalitaEstero.Location = new System.Drawing.Point(117, 125);
            this.txtLocalitaEstero.Name = "txtLocalitaEstero";
            this.txtLocalitaEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtLocalitaEstero.Size = new System.Drawing.Size(358, 25);
            this.txtLocalitaEstero.StyleName = "xrControlStyle1";
            this.txtLocalitaEstero.StylePriority.UseFont = false;
            this.txtLocalitaEstero.StylePriority.UseForeColor = false;
            this.txtLocalitaEstero.StylePriority.UseTextAlignment = false;
            this.txtLocalitaEstero.Text = "_";
            this.txtLocalitaEstero.WordWrap = false;
            // 
            // txtDeterminazRendita
            // 
            this.txtDeterminazRendita.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDeterminazRendita.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeterminazRendita.Location = new System.Drawing.Point(97, 218);
            this.txtDeterminazRendita.Name = "txtDeterminazRendita";
            this.txtDeterminazRendita.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeterminazRendita.Size = new System.Drawing.Size(25, 25);
            this.txtDeterminazRendita.StyleName = "xrControlStyle1";
            this.txtDeterminazRendita.StylePriority.UseFont = false;
            this.txtDeterminazRendita.StylePriority.UseForeColor = false;
            this.txtDeterminazRendita.StylePriority.UseTextAlignment = false;
            this.txtDeterminazRendita.Text = "_";
            this.txtDeterminazRendita.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtDeterminazRendita.WordWrap = false;
            // 
            // txtValore
            // 
            this.txtValore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValore.Location = new System.Drawing.Point(133, 218);
            this.txtValore.Name = "txtValore";
            this.txtValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValore.Size = new System.Drawing.Size(125, 25);
            this.txtValore.StyleName = "xrControlStyle1";
            this.txtValore.StylePriority.UseFont = false;
            this.txtValore.StylePriority.UseForeColor = false;
            this.txtValore.StylePriority.UseTextAlignment = false;
            this.txtValore.Text = "_";
            this.txtValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtValore.WordWrap = false;
            // 
            // txtDiscordanzaDati
            // 
            this.txtDiscordanzaDati.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDiscordanzaDati.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDiscordanzaDati.Location = new System.Drawing.Point(465, 218);
            this.txtDiscordanzaDati.Name = "txtDiscordanzaDati";
            this.txtDiscordanzaDati.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDiscordanzaDati.Size = new System.Drawing.Size(33, 25);
            this.txtDiscordanzaDati.StyleName = "xrControlStyle1";
            this.txtDiscordanzaDati.StylePriority.UseFont = false;
            this.txtDiscordanzaDati.StylePriority.UseForeColor = false;
            this.txtDiscordanzaDati.StylePriority.UseTextAlignment = false;
            this.txtDiscordanzaDati.Text = "_";
            this.txtDiscordanzaDati.WordWrap = false;
            // 
            // txtPassaggiSenzaAL
            // 
            this.txtPassaggiSenzaAL.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPassaggiSenzaAL.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPassaggiSenzaAL.Location = new System.Drawing.Point(555, 218);
            this.txtPassaggiSenzaAL.Name = "txtPassaggiSenzaAL";
            this.txtPassaggiSenzaAL.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPassaggiSenzaAL.Size = new System.Drawing.Size(33, 25);
            this.txtPassaggiSenzaAL.StyleName = "xrControlStyle1";
            this.txtPassaggiSenzaAL.StylePriority.UseFont = false;
            this.txtPassaggiSenzaAL.StylePriority.UseForeColor = false;
            this.txtPassaggiSenzaAL.StylePriority.UseTextAlignment = false;
            this.txtPassaggiSenzaAL.Text = "_";
            this.txtPassaggiSenzaAL.WordWrap = false;
            // 
            // txtDevoluz1Riduzioni
            // 
            this.txtDevoluz1Riduzioni.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Riduzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Riduzioni.Location = new System.Drawing.Point(615, 329);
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
            // txtDevoluz1Mod
            // 
            this.txtDevoluz1Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Mod.Location = new System.Drawing.Point(117, 329);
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
            this.txtDevoluz1QuotaN.Location = new System.Drawing.Point(175, 329);
            this.txtDevoluz1QuotaN.Name = "txtDevoluz1QuotaN";
            this.txtDevoluz1QuotaN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1QuotaN.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluz1QuotaN.StyleName = "xrControlStyle1";
            this.txtDevoluz1QuotaN.StylePriority.UseFont = false;
            this.txtDevoluz1QuotaN.StylePriority.UseForeColor = false;
            this.txtDevoluz1QuotaN.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1QuotaN.Text = "_";
            this.txtDevoluz1QuotaN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtDevoluz1QuotaN.WordWrap = false;
            // 
            // txtDevoluz1Diritto
            // 
            this.txtDevoluz1Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Diritto.Location = new System.Drawing.Point(342, 329);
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
            // txtDevoluz1Valore
            // 
            this.txtDevoluz1Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Valore.Location = new System.Drawing.Point(408, 329);
            this.txtDevoluz1Valore.Name = "txtDevoluz1Valore";
            this.txtDevoluz1Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz1Valore.Size = new System.Drawing.Size(117, 25);
            this.txtDevoluz1Valore.StyleName = "xrControlStyle1";
            this.txtDevoluz1Valore.StylePriority.UseFont = false;
            this.txtDevoluz1Valore.StylePriority.UseForeColor = false;
            this.txtDevoluz1Valore.StylePriority.UseTextAlignment = false;
            this.txtDevoluz1Valore.Text = "_";
            this.txtDevoluz1Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtDevoluz1Valore.WordWrap = false;
            // 
            // txtDevoluz1Agevolaz
            // 
            this.txtDevoluz1Agevolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Agevolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Agevolaz.Location = new System.Drawing.Point(547, 329);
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
            // txtDevoluz1Rigo
            // 
            this.txtDevoluz1Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1Rigo.Location = new System.Drawing.Point(75, 329);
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
            // txtDevoluz1QuotaD
            // 
            this.txtDevoluz1QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz1QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz1QuotaD.Location = new System.Drawing.Point(250, 329);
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
            // txtDevoluz2Riduzioni
            // 
            this.txtDevoluz2Riduzioni.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Riduzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Riduzioni.Location = new System.Drawing.Point(615, 361);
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
            // txtDevoluz2Mod
            // 
            this.txtDevoluz2Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Mod.Location = new System.Drawing.Point(117, 361);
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
            this.txtDevoluz2QuotaN.Location = new System.Drawing.Point(175, 361);
            this.txtDevoluz2QuotaN.Name = "txtDevoluz2QuotaN";
            this.txtDevoluz2QuotaN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2QuotaN.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluz2QuotaN.StyleName = "xrControlStyle1";
            this.txtDevoluz2QuotaN.StylePriority.UseFont = false;
            this.txtDevoluz2QuotaN.StylePriority.UseForeColor = false;
            this.txtDevoluz2QuotaN.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2QuotaN.Text = "_";
            this.txtDevoluz2QuotaN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtDevoluz2QuotaN.WordWrap = false;
            // 
            // txtDevoluz2Diritto
            // 
            this.txtDevoluz2Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Diritto.Location = new System.Drawing.Point(342, 361);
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
            // txtDevoluz2Valore
            // 
            this.txtDevoluz2Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Valore.Location = new System.Drawing.Point(408, 361);
            this.txtDevoluz2Valore.Name = "txtDevoluz2Valore";
            this.txtDevoluz2Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz2Valore.Size = new System.Drawing.Size(117, 25);
            this.txtDevoluz2Valore.StyleName = "xrControlStyle1";
            this.txtDevoluz2Valore.StylePriority.UseFont = false;
            this.txtDevoluz2Valore.StylePriority.UseForeColor = false;
            this.txtDevoluz2Valore.StylePriority.UseTextAlignment = false;
            this.txtDevoluz2Valore.Text = "_";
            this.txtDevoluz2Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtDevoluz2Valore.WordWrap = false;
            // 
            // txtDevoluz2Agevolaz
            // 
            this.txtDevoluz2Agevolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Agevolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Agevolaz.Location = new System.Drawing.Point(547, 361);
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
            // txtDevoluz2Rigo
            // 
            this.txtDevoluz2Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2Rigo.Location = new System.Drawing.Point(75, 361);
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
            // txtDevoluz2QuotaD
            // 
            this.txtDevoluz2QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz2QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz2QuotaD.Location = new System.Drawing.Point(250, 361);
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
            // txtDevoluz3Riduzioni
            // 
            this.txtDevoluz3Riduzioni.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Riduzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Riduzioni.Location = new System.Drawing.Point(615, 392);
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
            // txtDevoluz3Mod
            // 
            this.txtDevoluz3Mod.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Mod.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Mod.Location = new System.Drawing.Point(117, 392);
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
            this.txtDevoluz3QuotaN.Location = new System.Drawing.Point(175, 392);
            this.txtDevoluz3QuotaN.Name = "txtDevoluz3QuotaN";
            this.txtDevoluz3QuotaN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3QuotaN.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluz3QuotaN.StyleName = "xrControlStyle1";
            this.txtDevoluz3QuotaN.StylePriority.UseFont = false;
            this.txtDevoluz3QuotaN.StylePriority.UseForeColor = false;
            this.txtDevoluz3QuotaN.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3QuotaN.Text = "_";
            this.txtDevoluz3QuotaN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtDevoluz3QuotaN.WordWrap = false;
            // 
            // txtDevoluz3Diritto
            // 
            this.txtDevoluz3Diritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Diritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Diritto.Location = new System.Drawing.Point(342, 392);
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
            // txtDevoluz3Valore
            // 
            this.txtDevoluz3Valore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Valore.Location = new System.Drawing.Point(408, 392);
            this.txtDevoluz3Valore.Name = "txtDevoluz3Valore";
            this.txtDevoluz3Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluz3Valore.Size = new System.Drawing.Size(117, 25);
            this.txtDevoluz3Valore.StyleName = "xrControlStyle1";
            this.txtDevoluz3Valore.StylePriority.UseFont = false;
            this.txtDevoluz3Valore.StylePriority.UseForeColor = false;
            this.txtDevoluz3Valore.StylePriority.UseTextAlignment = false;
            this.txtDevoluz3Valore.Text = "_";
            this.txtDevoluz3Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtDevoluz3Valore.WordWrap = false;
            // 
            // txtDevoluz3Agevolaz
            // 
            this.txtDevoluz3Agevolaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Agevolaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Agevolaz.Location = new System.Drawing.Point(547, 392);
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
            // txtDevoluz3Rigo
            // 
            this.txtDevoluz3Rigo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3Rigo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3Rigo.Location = new System.Drawing.Point(75, 392);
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
            // txtDevoluz3QuotaD
            // 
            this.txtDevoluz3QuotaD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluz3QuotaD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluz3QuotaD.Location = new System.Drawing.Point(250, 392);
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
            // txtClasse
            // 
            this.txtClasse.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtClasse.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtClasse.Location = new System.Drawing.Point(250, 62);
            this.txtClasse.Name = "txtClasse";
            this.txtClasse.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtClasse.Size = new System.Drawing.Size(75, 25);
            this.txtClasse.StyleName = "xrControlStyle1";
            this.txtClasse.StylePriority.UseFont = false;
            this.txtClasse.StylePriority.UseForeColor = false;
            this.txtClasse.StylePriority.UseTextAlignment = false;
            this.txtClasse.Text = "_";
            this.txtClasse.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
            this.txtClasse.WordWrap = false;
            // 
            // txtCodDiritto
            // 
            this.txtCodDiritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodDiritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodDiritto.Location = new System.Drawing.Point(405, 171);
            this.txtCodDiritto.Name = "txtCodDiritto";
            this.txtCodDiritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodDiritto.Size = new System.Drawing.Size(42, 25);
            this.txtCodDiritto.StyleName = "xrControlStyle1";
            this.txtCodDiritto.StylePriority.UseFont = false;
            this.txtCodDiritto.StylePriority.UseForeColor = false;
            this.txtCodDiritto.StylePriority.UseTextAlignment = false;
            this.txtCodDiritto.Text = "_";
            this.txtCodDiritto.WordWrap = false;
            // 
            // txtBeneAziendale
            // 
            this.txtBeneAziendale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtBeneAziendale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtBeneAziendale.Location = new System.Drawing.Point(490, 171);
            this.txtBeneAziendale.Name = "txtBeneAziendale";
            this.txtBeneAziendale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtBeneAziendale.Size = new System.Drawing.Size(25, 25);
            this.txtBeneAziendale.StyleName = "xrControlStyle1";
            this.txtBeneAziendale.StylePriority.UseFont = false;
            this.txtBeneAziendale.StylePriority.UseForeColor = false;
            this.txtBeneAziendale.StylePriority.UseTextAlignment = false;
            this.txtBeneAziendale.Text = "_";
            this.txtBeneAziendale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtBeneAziendale.WordWrap = false;
            // 
            // txtSubalterno
            // 
            this.txtSubalterno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno.Location = new System.Drawing.Point(617, 30);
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
            // txtRenditaCatastal
            // 
            this.txtRenditaCatastal.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRenditaCatastal.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRenditaCatastal.Location = new System.Drawing.Point(562, 62);
            this.txtRenditaCatastal.Name = "txtRenditaCatastal";
            this.txtRenditaCatastal.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRenditaCatastal.Size = new System.Drawing.Size(138, 25);
            this.txtRenditaCatastal.StyleName = "xrControlStyle1";
            this.txtRenditaCatastal.StylePriority.UseFont = false;
            this.txtRenditaCatastal.StylePriority.UseForeColor = false;
            this.txtRenditaCatastal.StylePriority.UseTextAlignment = false;
            this.txtRenditaCatastal.Text = "_";
            this.txtRenditaCatastal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtRenditaCatastal.WordWrap = false;
            // 
            // txtStatoFederato
            // 
            this.txtStatoFederato.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtStatoFederato.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtStatoFederato.Location = new System.Drawing.Point(488, 93);
            this.txtStatoFederato.Name = "txtStatoFederato";
            this.txtStatoFederato.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtStatoFederato.Size = new System.Drawing.Size(212, 25);
            this.txtStatoFederato.StyleName = "xrControlStyle1";
            this.txtStatoFederato.StylePriority.UseFont = false;
            this.txtStatoFederato.StylePriority.UseForeColor = false;
            this.txtStatoFederato.StylePriority.UseTextAlignment = false;
            this.txtStatoFederato.Text = "_";
            this.txtStatoFederato.WordWrap = false;
            // 
            // txtIndirizzoEstero
            // 
            this.txtIndirizzoEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtIndirizzoEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtIndirizzoEstero.Location = new System.Drawing.Point(488, 125);
            this.txtIndirizzoEstero.Name = "txtIndirizzoEstero";
            this.txtIndirizzoEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtIndirizzoEstero.Size = new System.Drawing.Size(212, 25);
            this.txtIndirizzoEstero.StyleName = "xrControlStyle1";
            this.txtIndirizzoEstero.StylePriority.UseFont = false;
            this.txtIndirizzoEstero.StylePriority.UseForeColor = false;
            this.txtIndirizzoEstero.StylePriority.UseTextAlignment = false;
            this.txtIndirizzoEstero.Text = "_";
            this.txtIndirizzoEstero.WordWrap = false;
            // 
            // txtImportoEstero
            // 
            this.txtImportoEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtImportoEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtImportoEstero.Location = new System.Drawing.Point(563, 171);
            this.txtImportoEstero.Name = "txtImportoEstero";
            this.txtImportoEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtImportoEstero.Size = new System.Drawing.Size(125, 25);
            this.txtImportoEstero.StyleName = "xrControlStyle1";
            this.txtImportoEstero.StylePriority.UseFont = false;
            this.txtImportoEstero.StylePriority.UseForeColor = false;
            this.txtImportoEstero.StylePriority.UseTextAlignment = false;
            this.txtImportoEstero.Text = "_";
            this.txtImportoEstero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtImportoEstero.WordWrap = false;
            // 
            // txtDirittoAbitaz
            // 
            this.txtDirittoAbitaz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDirittoAbitaz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDirittoAbitaz.Location = new System.Drawing.Point(667, 218);
            this.txtDirittoAbitaz.Name = "txtDirittoAbitaz";
            this.txtDirittoAbitaz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDirittoAbitaz.Size = new System.Drawing.Size(25, 25);
            this.txtDirittoAbitaz.StyleName = "xrControlStyle1";
            this.txtDirittoAbitaz.StylePriority.UseFont = false;
            this.txtDirittoAbitaz.StylePriority.UseForeColor = false;
            this.txtDirittoAbitaz.StylePriority.UseTextAlignment = false;
            this.txtDirittoAbitaz.Text = "_";
            this.txtDirittoAbitaz.WordWrap = false;
            // 
            // txtContinuazDevoluz
            // 
            this.txtContinuazDevoluz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtContinuazDevoluz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtContinuazDevoluz.Location = new System.Drawing.Point(670, 392);
            this.txtContinuazDevoluz.Name = "txtContinuazDevoluz";
            this.txtContinuazDevoluz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtContinuazDevoluz.Size = new System.Drawing.Size(25, 25);
            this.txtContinuazDevoluz.StyleName = "xrControlStyle1";
            this.txtContinuazDevoluz.StylePriority.UseFont = false;
            this.txtContinuazDevoluz.StylePriority.UseForeColor = false;
            this.txtContinuazDevoluz.StylePriority.UseTextAlignment = false;
            this.txtContinuazDevoluz.Text = "_";
            this.txtContinuazDevoluz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtContinuazDevoluz.WordWrap = false;
            // 
            // txtDecuiusPossDen
            // 
            this.txtDecuiusPossDen.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDecuiusPossDen.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDecuiusPossDen.Location = new System.Drawing.Point(225, 171);
            this.txtDecuiusPossDen.Name = "txtDecuiusPossDen";
            this.txtDecuiusPossDen.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDecuiusPossDen.Size = new System.Drawing.Size(150, 25);
            this.txtDecuiusPossDen.StyleName = "xrControlStyle1";
            this.txtDecuiusPossDen.StylePriority.UseFont = false;
            this.txtDecuiusPossDen.StylePriority.UseForeColor = false;
            this.txtDecuiusPossDen.StylePriority.UseTextAlignment = false;
            this.txtDecuiusPossDen.Text = "_";
            this.txtDecuiusPossDen.WordWrap = false;
            // 
            // txtDecuiusPossNum
            // 
            this.txtDecuiusPossNum.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDecuiusPossNum.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDecuiusPossNum.Location = new System.Drawing.Point(58, 171);
            this.txtDecuiusPossNum.Name = "txtDecuiusPossNum";
            this.txtDecuiusPossNum.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDecuiusPossNum.Size = new System.Drawing.Size(142, 25);
            this.txtDecuiusPossNum.StyleName = "xrControlStyle1";
            this.txtDecuiusPossNum.StylePriority.UseFont = false;
            this.txtDecuiusPossNum.StylePriority.UseForeColor = false;
            this.txtDecuiusPossNum.StylePriority.UseTextAlignment = false;
            this.txtDecuiusPossNum.Text = "_";
            this.txtDecuiusPossNum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtDecuiusPossNum.WordWrap = false;
            // 
            // txtSez01
            // 
            this.txtSez01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSez01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSez01.Location = new System.Drawing.Point(100, 250);
            this.txtSez01.Name = "txtSez01";
            this.txtSez01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSez01.Size = new System.Drawing.Size(67, 25);
            this.txtSez01.StyleName = "xrControlStyle1";
            this.txtSez01.StylePriority.UseFont = false;
            this.txtSez01.StylePriority.UseForeColor = false;
            this.txtSez01.StylePriority.UseTextAlignment = false;
            this.txtSez01.Text = "_";
            this.txtSez01.WordWrap = false;
            // 
            // txtSez02
            // 
            this.txtSez02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSez02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSez02.Location = new System.Drawing.Point(100, 281);
            this.txtSez02.Name = "txtSez02";
            this.txtSez02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSez02.Size = new System.Drawing.Size(67, 25);
            this.txtSez02.StyleName = "xrControlStyle1";
            this.txtSez02.StylePriority.UseFont = false;
            this.txtSez02.StylePriority.UseForeColor = false;
            this.txtSez02.StylePriority.UseTextAlignment = false;
            this.txtSez02.Text = "_";
            this.txtSez02.WordWrap = false;
            // 
            // txtFoglio01
            // 
            this.txtFoglio01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio01.Location = new System.Drawing.Point(169, 250);
            this.txtFoglio01.Name = "txtFoglio01";
            this.txtFoglio01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFoglio01.Size = new System.Drawing.Size(67, 25);
            this.txtFoglio01.StyleName = "xrControlStyle1";
            this.txtFoglio01.StylePriority.UseFont = false;
            this.txtFoglio01.StylePriority.UseForeColor = false;
            this.txtFoglio01.StylePriority.UseTextAlignment = false;
            this.txtFoglio01.Text = "_";
            this.txtFoglio01.WordWrap = false;
            // 
            // txtFoglio02
            // 
            this.txtFoglio02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio02.Location = new System.Drawing.Point(169, 281);
            this.txtFoglio02.Name = "txtFoglio02";
            this.txtFoglio02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFoglio02.Size = new System.Drawing.Size(67, 25);
            this.txtFoglio02.StyleName = "xrControlStyle1";
            this.txtFoglio02.StylePriority.UseFont = false;
            this.txtFoglio02.StylePriority.UseForeColor = false;
            this.txtFoglio02.StylePriority.UseTextAlignment = false;
            this.txtFoglio02.Text = "_";
            this.txtFoglio02.WordWrap = false;
            // 
            // txtParticella01
            // 
            this.txtParticella01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticella01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticella01.Location = new System.Drawing.Point(242, 250);
            this.txtParticella01.Name = "txtParticella01";
            this.txtParticella01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticella01.Size = new System.Drawing.Size(67, 25);
            this.txtParticella01.StyleName = "xrControlStyle1";
            this.txtParticella01.StylePriority.UseFont = false;
            this.txtParticella01.StylePriority.UseForeColor = false;
            this.txtParticella01.StylePriority.UseTextAlignment = false;
            this.txtParticella01.Text = "_";
            this.txtParticella01.WordWrap = false;
            // 
            // txtParticella02
            // 
            this.txtParticella02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticella02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticella02.Location = new System.Drawing.Point(242, 281);
            this.txtParticella02.Name = "txtParticella02";
            this.txtParticella02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticella02.Size = new System.Drawing.Size(67, 25);
            this.txtParticella02.StyleName = "xrControlStyle1";
            this.txtParticella02.StylePriority.UseFont = false;
            this.txtParticella02.StylePriority.UseForeColor = false;
            this.txtParticella02.StylePriority.UseTextAlignment = false;
            this.txtParticella02.Text = "_";
            this.txtParticella02.WordWrap = false;
            // 
            // txtSubalterno01
            // 
            this.txtSubalterno01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno01.Location = new System.Drawing.Point(314, 250);
            this.txtSubalterno01.Name = "txtSubalterno01";
            this.txtSubalterno01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSubalterno01.Size = new System.Drawing.Size(67, 25);
            this.txtSubalterno01.StyleName = "xrControlStyle1";
            this.txtSubalterno01.StylePriority.UseFont = false;
            this.txtSubalterno01.StylePriority.UseForeColor = false;
            this.txtSubalterno01.StylePriority.UseTextAlignment = false;
            this.txtSubalterno01.Text = "_";
            this.txtSubalterno01.WordWrap = false;
            // 
            // txtSubalterno02
            // 
            this.txtSubalterno02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno02.Location = new System.Drawing.Point(314, 281);
            this.txtSubalterno02.Name = "txtSubalterno02";
            this.txtSubalterno02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSubalterno02.Size = new System.Drawing.Size(67, 25);
            this.txtSubalterno02.StyleName = "xrControlStyle1";
            this.txtSubalterno02.StylePriority.UseFont = false;
            this.txtSubalterno02.StylePriority.UseForeColor = false;
            this.txtSubalterno02.StylePriority.UseTextAlignment = false;
            this.txtSubalterno02.Text = "_";
            this.txtSubalterno02.WordWrap = false;
            // 
            // txtSez03
            // 
            this.txtSez03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSez03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSez03.Location = new System.Drawing.Point(388, 250);
            this.txtSez03.Name = "txtSez03";
            this.txtSez03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSez03.Size = new System.Drawing.Size(67, 25);
            this.txtSez03.StyleName = "xrControlStyle1";
            this.txtSez03.StylePriority.UseFont = false;
            this.txtSez03.StylePriority.UseForeColor = false;
            this.txtSez03.StylePriority.UseTextAlignment = false;
            this.txtSez03.Text = "_";
            this.txtSez03.WordWrap = false;
            // 
            // txtSez04
            // 
            this.txtSez04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSez04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSez04.Location = new System.Drawing.Point(388, 281);
            this.txtSez04.Name = "txtSez04";
            this.txtSez04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSez04.Size = new System.Drawing.Size(67, 25);
            this.txtSez04.StyleName = "xrControlStyle1";
            this.txtSez04.StylePriority.UseFont = false;
            this.txtSez04.StylePriority.UseForeColor = false;
            this.txtSez04.StylePriority.UseTextAlignment = false;
            this.txtSez04.Text = "_";
            this.txtSez04.WordWrap = false;
            // 
            // txtFoglio03
            // 
            this.txtFoglio03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio03.Location = new System.Drawing.Point(465, 250);
            this.txtFoglio03.Name = "txtFoglio03";
            this.txtFoglio03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFoglio03.Size = new System.Drawing.Size(52, 25);
            this.txtFoglio03.StyleName = "xrControlStyle1";
            this.txtFoglio03.StylePriority.UseFont = false;
            this.txtFoglio03.StylePriority.UseForeColor = false;
            this.txtFoglio03.StylePriority.UseTextAlignment = false;
            this.txtFoglio03.Text = "_";
            this.txtFoglio03.WordWrap = false;
            // 
            // txtFoglio04
            // 
            this.txtFoglio04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtFoglio04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFoglio04.Location = new System.Drawing.Point(465, 281);
            this.txtFoglio04.Name = "txtFoglio04";
            this.txtFoglio04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFoglio04.Size = new System.Drawing.Size(52, 25);
            this.txtFoglio04.StyleName = "xrControlStyle1";
            this.txtFoglio04.StylePriority.UseFont = false;
            this.txtFoglio04.StylePriority.UseForeColor = false;
            this.txtFoglio04.StylePriority.UseTextAlignment = false;
            this.txtFoglio04.Text = "_";
            this.txtFoglio04.WordWrap = false;
            // 
            // txtParticella03
            // 
            this.txtParticella03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticella03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticella03.Location = new System.Drawing.Point(533, 250);
            this.txtParticella03.Name = "txtParticella03";
            this.txtParticella03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticella03.Size = new System.Drawing.Size(58, 25);
            this.txtParticella03.StyleName = "xrControlStyle1";
            this.txtParticella03.StylePriority.UseFont = false;
            this.txtParticella03.StylePriority.UseForeColor = false;
            this.txtParticella03.StylePriority.UseTextAlignment = false;
            this.txtParticella03.Text = "_";
            this.txtParticella03.WordWrap = false;
            // 
            // txtParticella04
            // 
            this.txtParticella04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtParticella04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtParticella04.Location = new System.Drawing.Point(533, 281);
            this.txtParticella04.Name = "txtParticella04";
            this.txtParticella04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtParticella04.Size = new System.Drawing.Size(58, 25);
            this.txtParticella04.StyleName = "xrControlStyle1";
            this.txtParticella04.StylePriority.UseFont = false;
            this.txtParticella04.StylePriority.UseForeColor = false;
            this.txtParticella04.StylePriority.UseTextAlignment = false;
            this.txtParticella04.Text = "_";
            this.txtParticella04.WordWrap = false;
            // 
            // txtSubalterno03
            // 
            this.txtSubalterno03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno03.Location = new System.Drawing.Point(603, 250);
            this.txtSubalterno03.Name = "txtSubalterno03";
            this.txtSubalterno03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSubalterno03.Size = new System.Drawing.Size(55, 25);
            this.txtSubalterno03.StyleName = "xrControlStyle1";
            this.txtSubalterno03.StylePriority.UseFont = false;
            this.txtSubalterno03.StylePriority.UseForeColor = false;
            this.txtSubalterno03.StylePriority.UseTextAlignment = false;
            this.txtSubalterno03.Text = "_";
            this.txtSubalterno03.WordWrap = false;
            // 
            // txtSubalterno04
            // 
            this.txtSubalterno04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtSubalterno04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSubalterno04.Location = new System.Drawing.Point(603, 281);
            this.txtSubalterno04.Name = "txtSubalterno04";
            this.txtSubalterno04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSubalterno04.Size = new System.Drawing.Size(55, 25);
            this.txtSubalterno04.StyleName = "xrControlStyle1";
            this.txtSubalterno04.StylePriority.UseFont = false;
            this.txtSubalterno04.StylePriority.UseForeColor = false;
            this.txtSubalterno04.StylePriority.UseTextAlignment = false;
            this.txtSubalterno04.Text = "_";
            this.txtSubalterno04.WordWrap = false;
            // 
            // txtContinuazImmobili
            // 
            this.txtContinuazImmobili.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtContinuazImmobili.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtContinuazImmobili.Location = new System.Drawing.Point(670, 281);
            this.txtContinuazImmobili.Name = "txtContinuazImmobili";
            this.txtContinuazImmobili.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtContinuazImmobili.Size = new System.Drawing.Size(25, 25);
            this.txtContinuazImmobili.StyleName = "xrControlStyle1";
            this.txtContinuazImmobili.StylePriority.UseFont = false;
            this.txtContinuazImmobili.StylePriority.UseForeColor = false;
            this.txtContinuazImmobili.StylePriority.UseTextAlignment = false;
            this.txtContinuazImmobili.Text = "_";
            this.txtContinuazImmobili.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtContinuazImmobili.WordWrap = false;
            // 
            // txtValorePrecSucc
            // 
            this.txtValorePrecSucc.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValorePrecSucc.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValorePrecSucc.Location = new System.Drawing.Point(283, 218);
            this.txtValorePrecSucc.Name = "txtValorePrecSucc";
            this.txtValorePrecSucc.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValorePrecSucc.Size = new System.Drawing.Size(125, 25);
            this.txtValorePrecSucc.StyleName = "xrControlStyle1";
            this.txtValorePrecSucc.StylePriority.UseFont = false;
            this.txtValorePrecSucc.StylePriority.UseForeColor = false;
            this.txtValorePrecSucc.StylePriority.UseTextAlignment = false;
            this.txtValorePrecSucc.Text = "_";
            this.txtValorePrecSucc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight;
            this.txtValorePrecSucc.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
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
            this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.txtModulo.WordWrap = false;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(250, 70);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(442, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.Text = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // SRQuadroEC
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 20, 100, 100);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();
        }
        #endregion
        #region Proprieta
        public System.Drawing.FontStyle FontStyleText{
            get{
                return m_FontStyleText;
            }
            set{
                m_FontStyleText = value;
            }
        }
        #endregion
        #region Constructor
        public SRQuadroEC(){
            
            InitializeComponent();
        }
        #endregion
        #region Public Methods
        public void SetFields(Fornitura pFornitura,int pIndexModulo,int pIndexFabb){
            //DATI 
            txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleText); 
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);
            txtModulo.Font = new System.Drawing.Font(txtModulo.Font, m_FontStyleText); 
            txtModulo.Text = String.Format("{0:000}", pIndexModulo + 1);
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtModulo, "mod", 21);
            if (pFornitura.DichiarazioneSpecified == true && pFornitura.Dichiarazione.QuadroECSpecified == true) {
                
                // SEZ. EC
                try{
                    Dichiarazione_SUC_TypeModuloFabbricati oModuloFabbricati = new Dichiarazione_SUC_TypeModuloFabbricati();
                    oModuloFabbricati = pFornitura.Dichiarazione.QuadroEC[pIndexModulo][pIndexFabb];
                    txtCodDiritto.Text = oModuloFabbricati.CodiceDiritto_P;
                    txtBeneAziendale.Text = Utils.CheckBoolean(oModuloFabbricati.BeneAziendale);
                    txtImportoEstero.Text = oModuloFabbricati.ImpostaVersataEstero;
                    txtValore.Text = oModuloFabbricati.Valore;
                    txtValorePrecSucc.Text = oModuloFabbricati.ValorePrecSucc;
                    txtDiscordanzaDati.Text = Utils.CheckBoolean(oModuloFabbricati.DiscordanzaDatiIntestatario);
                    txtPassaggiSenzaAL.Text = Utils.CheckBoolean(oModuloFabbricati.PassaggiSenzaAttiLegali);
                    if(oModuloFabbricati.LuogoSpecified == true){
                        Luogo_Type oLuogo = new Luogo_Type();
                        oLuogo = oModuloFabbricati.Luogo;
                        txtProvincia.Text = oLuogo.Provincia;
                        if (oLuogo.Item != null) {
                            //CASO ESTERO
                            if (oLuogo.Item.GetType() == typeof(Luogo_TypeEstero)) {
                                Luogo_TypeEstero oEstero = new Luogo_TypeEstero();
                                oEstero = (Luogo_TypeEstero)oLuogo.Item;
                                txtStatoEstero.Text = oEstero.StatoEstero;
                                txtStatoFederato.Text = oEstero.StatoFederato;
                                txtIndirizzoEstero.Text = oEstero.IndirizzoEstero;
                                txtLocalitaEstero.Text = oEstero.LocalitaEstero;
                                txtCodStatoEstero.Text = oEstero.CodiceStatoEstero;
                                oEstero = null;
                            }
                            //CASO ITALIA
                            if (oLuogo.Item.GetType() == typeof(ItaliaType)){
                                ItaliaType oItalia = new ItaliaType();
                                oItalia = (ItaliaType)oLuogo.Item;
                                txtComuneAmmin.Text = oItalia.ComuneAmministrativo;
                                txtCodiceComune.Text = oItalia.CodiceComune;
                                txtIndirizzo.Text = oItalia.Indirizzo;
                                oItalia = null;
                            }
                        }
                    }
                    if(oModuloFabbricati.DatiFabbricatiSpecified == true){
                        txtFoglio.Text = oModuloFabbricati.DatiFabbricati.DatiCatastali.Foglio;
                        txtParticella.Text = oModuloFabbricati.DatiFabbricati.DatiCatastali.Particella;
                        txtSubalterno.Text = oModuloFabbricati.DatiFabbricati.DatiCatastali.Subalterno;
                        txtCategoria.Text = oModuloFabbricati.DatiFabbricati.DatiFabbricati.CategoriaCatastale;
                        txtClasse.Text = oModuloFabbricati.DatiFabbricati.DatiFabbricati.Classe;
                        txtConsistenza.Text = oModuloFabbricati.DatiFabbricati.DatiFabbricati.Consistenza;
                        txtRenditaCatastal.Text = oModuloFabbricati.DatiFabbricati.DatiFabbricati.RenditaCatastale;
                        txtSezUrbana.Text = oModuloFabbricati.DatiFabbricati.DatiFabbricati.SezioneUrbana;
                        txtZonaCensuaria.Text = oModuloFabbricati.DatiFabbricati.DatiFabbricati.ZonaCensuaria;
                        if (oModuloFabbricati.DatiFabbricati.DatiFabbricati.DeterminazioneRenditaSpecified == true){
                            txtDeterminazRendita.Text = ((XmlEnumAttribute)typeof(DeterminazioneRendita_Type).GetMember(oModuloFabbricati.DatiFabbricati.DatiFabbricati.DeterminazioneRendita.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                        }
                    }
                    if(oModuloFabbricati.PossessoSpecified == true){
                        txtDecuiusPossDen.Text = oModuloFabbricati.Possesso.PossessoDenominatore;
                        txtDecuiusPossNum.Text = oModuloFabbricati.Possesso.PossessoNumeratore;
                    }
                    if(oModuloFabbricati.DirittoAbitazioneSpecified == true){
                        txtDirittoAbitaz.Text = ((XmlEnumAttribute)typeof(DirittoAbitazione_Type).GetMember(oModuloFabbricati.DirittoAbitazione.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                    }
                    if(oModuloFabbricati.GraffatiSpecified == true){
                        txtContinuazImmobili.Text = Utils.CheckBoolean(oModuloFabbricati.Graffati.ContinuazioneGraffati);
                        System.Collections.Generic.List<GraffatiTypeImmobiliGraffati> oGraffati = new System.Collections.Generic.List<GraffatiTypeImmobiliGraffati>();
                        oGraffati = oModuloFabbricati.Graffati.ImmobiliGraffati;
                        int i = 1;
                        foreach(GraffatiTypeImmobiliGraffati oImmobileGraffato in oGraffati){
                            GraffatiTypeImmobiliGraffatiDatiCatastali oDatiCatastali = new GraffatiTypeImmobiliGraffatiDatiCatastali();
                            oDatiCatastali = oImmobileGraffato.DatiCatastali;
                            switch (i){
                                case 1:
                                    txtSez01.Text = oDatiCatastali.SezioneUrbana;
                                    txtFoglio01.Text = oDatiCatastali.Foglio;
                                    txtParticella01.Text = oDatiCatastali.Particella;
                                    txtSubalterno01.Text = oDatiCatastali.Subalterno;
                                    break;
                                case 2:
                                    txtSez02.Text = oDatiCatastali.SezioneUrbana;
                                    txtFoglio02.Text = oDatiCatastali.Foglio;
                                    txtParticella02.Text = oDatiCatastali.Particella;
                                    txtSubalterno02.Text = oDatiCatastali.Subalterno;
                                    break;
                                case 3:
                                    txtSez03.Text = oDatiCatastali.SezioneUrbana;
                                    txtFoglio03.Text = oDatiCatastali.Foglio;
                                    txtParticella03.Text = oDatiCatastali.Particella;
                                    txtSubalterno03.Text = oDatiCatastali.Subalterno;
                                    break;
                                case 4:
                                    txtSez04.Text = oDatiCatastali.SezioneUrbana;
                                    txtFoglio04.Text = oDatiCatastali.Foglio;
                                    txtParticella04.Text = oDatiCatastali.Particella;
                                    txtSubalterno04.Text = oDatiCatastali.Subalterno;
                                    break;
                            }
                            i = i+1;
                        }
                        oGraffati = null;
                    }
                    if(oModuloFabbricati.DevoluzioneECSpecified == true){
                        DevoluzioneImmobili_Type oDevoluzioneEC = new DevoluzioneImmobili_Type();
                        oDevoluzioneEC = oModuloFabbricati.DevoluzioneEC;
                        if(oDevoluzioneEC.DevoluzioneSpecified == true){
                            txtContinuazDevoluz.Text = Utils.CheckBoolean(oDevoluzioneEC.Continuazione);
                            System.Collections.Generic.List<DevoluzioneImmobili_TypeDevoluzione> colDevoluzioneEC = new System.Collections.Generic.List<DevoluzioneImmobili_TypeDevoluzione>();
                            int i = 1;
                            colDevoluzioneEC = oDevoluzioneEC.Devoluzione;
                            foreach(DevoluzioneImmobili_TypeDevoluzione oDevoluzione in colDevoluzioneEC){
                                IdentificazioneRigo_Type oIdentificazioneSoggetto = new IdentificazioneRigo_Type();
                                oIdentificazioneSoggetto = oDevoluzione.IdentificazioneSoggetto;
                                switch(i){
                                    case 1:
                                        txtDevoluz1Rigo.Text = oIdentificazioneSoggetto.Rigo;
                                        txtDevoluz1Mod.Text = oIdentificazioneSoggetto.Modulo;
                                        txtDevoluz1Agevolaz.Text = oDevoluzione.Agevolazioni;
                                        txtDevoluz1QuotaN.Text = oDevoluzione.Quota.QuotaElementi.QuotaNumeratore;
                                        txtDevoluz1QuotaD.Text = oDevoluzione.Quota.QuotaElementi.QuotaDenominatore;
                                        txtDevoluz1Diritto.Text = oDevoluzione.CodiceDiritto_Rip;
                                        txtDevoluz1Valore.Text = PrintUtils.ValoreQuota(oDevoluzione.Quota.QuotaValore);
                                        if(oDevoluzione.RiduzioniSpecified){
                                            txtDevoluz1Riduzioni.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(oDevoluzione.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;
                                    case 2:
                                        txtDevoluz2Rigo.Text = oIdentificazioneSoggetto.Rigo;
                                        txtDevoluz2Mod.Text = oIdentificazioneSoggetto.Modulo;
                                        txtDevoluz2Agevolaz.Text = oDevoluzione.Agevolazioni;
                                        txtDevoluz2QuotaN.Text = oDevoluzione.Quota.QuotaElementi.QuotaNumeratore;
                                        txtDevoluz2QuotaD.Text = oDevoluzione.Quota.QuotaElementi.QuotaDenominatore;
                                        txtDevoluz2Diritto.Text = oDevoluzione.CodiceDiritto_Rip;
                                        txtDevoluz2Valore.Text = PrintUtils.ValoreQuota(oDevoluzione.Quota.QuotaValore);
                                        if(oDevoluzione.RiduzioniSpecified){
                                            txtDevoluz2Riduzioni.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(oDevoluzione.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;
                                    case 3:
                                        txtDevoluz3Rigo.Text = oIdentificazioneSoggetto.Rigo;
                                        txtDevoluz3Mod.Text = oIdentificazioneSoggetto.Modulo;
                                        txtDevoluz3Agevolaz.Text = oDevoluzione.Agevolazioni;
                                        txtDevoluz3QuotaN.Text = oDevoluzione.Quota.QuotaElementi.QuotaNumeratore;
                                        txtDevoluz3QuotaD.Text = oDevoluzione.Quota.QuotaElementi.QuotaDenominatore;
                                        txtDevoluz3Diritto.Text = oDevoluzione.CodiceDiritto_Rip;
                                        txtDevoluz3Valore.Text = PrintUtils.ValoreQuota(oDevoluzione.Quota.QuotaValore);
                                        if(oDevoluzione.RiduzioniSpecified){
                                            txtDevoluz3Riduzioni.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(oDevoluzione.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;
                                }
                                oIdentificazioneSoggetto = null;
                                i = i+1;
                            }
                            colDevoluzioneEC = null;
                        }
                        oDevoluzioneEC = null;
                    }
                }catch(Exception ex){
                    WKLogService.WriteLog("GartaLix->SRQuadroEC->SetFields", "Errore composizione campi report: " + ex.Message);
                }
            }
            foreach(object obj in this.Bands[BandKind.Detail].Controls){
                if(obj.GetType() == typeof(XRLabel)){
                    XRLabel lb = (XRLabel)obj;
                    if((lb.Text == string.Empty) || (lb.Text == "_")) {
                        lb.Text = " ";
                    }
                    lb.ForeColor = System.Drawing.Color.Black;   
                    lb.Font = new System.Drawing.Font(lb.Font, m_FontStyleText);
                    int LabelWidth = TextRenderer.MeasureText(lb.Text, lb.Font).Width;
                    if (LabelWidth > lb.Width) {
                        lb.WordWrap = true;
                        lb.Multiline = true;
                        lb.CanGrow = true;
                        lb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
                        lb.Font = new System.Drawing.Font(lb.Font.Name, 7, m_FontStyleText);
                    }
                }
            }
        }
        #endregion
        

    }
}
