namespace GartaLix
{
    partial class SRDatiGenerali
    {
        #region Component Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtDataOpzioneAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDataOpzioneMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDataOpzioneGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtLeggeEstera = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDataImpegnoGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDataImpegnoMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDataImpegnoAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFlagViaTelematica = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodFisIntermediario = new DevExpress.XtraReports.UI.XRLabel();
            this.txtNrCopie = new DevExpress.XtraReports.UI.XRLabel();
            this.txtVoltureCatastali = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaES = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaER = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEQ = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEP = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEO = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEN = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEL = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEI = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEH = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEF = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEE = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaED = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEC = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEB = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFirmaCasellaEA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsteroIndirizzo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsteroStatoFederato = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsteroCodice = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsteroLocalita = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsteroStato = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreCodFisRappr = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreEmail = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreTelefono = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreNascitaProv = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreNascitaLuogo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreCognome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreNome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreSesso = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreNascitaGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreNascitaMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreNascitaAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreDecorrenzaAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreDecorrenzaMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreDecorrenzaGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreCodCarica = new DevExpress.XtraReports.UI.XRLabel();
            this.txtPresentatoreCodFis = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamentoEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamRegistrAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamRegistrMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamRegistrGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamRegistrSottoNr = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamRegistrNumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamRegistrSerie = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamRegistrUfficio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamPubblicAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamPubblicMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamPubblicGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTestamPubblicoUfficiale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiarazEventi = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiarazTestam = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiarazPerLegge = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiarazSostit = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiarazPrima = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiarazNumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiarazVolume = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiarazAnnoPrima = new DevExpress.XtraReports.UI.XRLabel();
            this.txtBeneficiariNr = new DevExpress.XtraReports.UI.XRLabel();
            this.txtBeneficiariBenInv = new DevExpress.XtraReports.UI.XRLabel();
            this.txtBeneficiariLegatari = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusStatoCivile = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusResidEE = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusNascitaProv = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusNascitaLuogo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusCognome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusNome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusSesso = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusNascitaGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusNascitaMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusNascitaAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusMorteGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusMorteMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDeCuiusMorteAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtDataOpzioneAA,
            this.txtDataOpzioneMM,
            this.txtDataOpzioneGG,
            this.txtLeggeEstera,
            this.txtDataImpegnoGG,
            this.txtDataImpegnoMM,
            this.txtDataImpegnoAA,
            this.txtFlagViaTelematica,
            this.txtCodFisIntermediario,
            this.txtNrCopie,
            this.txtVoltureCatastali,
            this.txtFirmaCasellaES,
            this.txtFirmaCasellaER,
            this.txtFirmaCasellaEQ,
            this.txtFirmaCasellaEP,
            this.txtFirmaCasellaEO,
            this.txtFirmaCasellaEN,
            this.txtFirmaCasellaEM,
            this.txtFirmaCasellaEL,
            this.txtFirmaCasellaEI,
            this.txtFirmaCasellaEH,
            this.txtFirmaCasellaEG,
            this.txtFirmaCasellaEF,
            this.txtFirmaCasellaEE,
            this.txtFirmaCasellaED,
            this.txtFirmaCasellaEC,
            this.txtFirmaCasellaEB,
            this.txtFirmaCasellaEA,
            this.txtEsteroIndirizzo,
            this.txtEsteroStatoFederato,
            this.txtEsteroCodice,
            this.txtEsteroLocalita,
            this.txtEsteroStato,
            this.txtPresentatoreCodFisRappr,
            this.txtPresentatoreEmail,
            this.txtPresentatoreTelefono,
            this.txtPresentatoreNascitaProv,
            this.txtPresentatoreNascitaLuogo,
            this.txtPresentatoreCognome,
            this.txtPresentatoreNome,
            this.txtPresentatoreSesso,
            this.txtPresentatoreNascitaGG,
            this.txtPresentatoreNascitaMM,
            this.txtPresentatoreNascitaAA,
            this.txtPresentatoreDecorrenzaAA,
            this.txtPresentatoreDecorrenzaMM,
            this.txtPresentatoreDecorrenzaGG,
            this.txtPresentatoreCodCarica,
            this.txtPresentatoreCodFis,
            this.txtTestamentoEstero,
            this.txtTestamRegistrAA,
            this.txtTestamRegistrMM,
            this.txtTestamRegistrGG,
            this.txtTestamRegistrSottoNr,
            this.txtTestamRegistrNumero,
            this.txtTestamRegistrSerie,
            this.txtTestamRegistrUfficio,
            this.txtTestamPubblicAA,
            this.txtTestamPubblicMM,
            this.txtTestamPubblicGG,
            this.txtTestamPubblicoUfficiale,
            this.txtDichiarazEventi,
            this.txtDichiarazTestam,
            this.txtDichiarazPerLegge,
            this.txtDichiarazSostit,
            this.txtDichiarazPrima,
            this.txtDichiarazNumero,
            this.txtDichiarazVolume,
            this.txtDichiarazAnnoPrima,
            this.txtBeneficiariNr,
            this.txtBeneficiariBenInv,
            this.txtBeneficiariLegatari,
            this.txtDeCuiusStatoCivile,
            this.txtDeCuiusResidEE,
            this.txtDeCuiusNascitaProv,
            this.txtDeCuiusNascitaLuogo,
            this.txtDeCuiusCognome,
            this.txtDeCuiusNome,
            this.txtDeCuiusSesso,
            this.txtDeCuiusNascitaGG,
            this.txtDeCuiusNascitaMM,
            this.txtDeCuiusNascitaAA,
            this.txtDeCuiusMorteGG,
            this.txtDeCuiusMorteMM,
            this.txtDeCuiusMorteAA});
            this.Detail.Font = new System.Drawing.Font("Times New Roman", 9.75F);
            this.Detail.Height = 778;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.StylePriority.UseFont = false;
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtDataOpzioneAA
            // 
            this.txtDataOpzioneAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDataOpzioneAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDataOpzioneAA.Location = new System.Drawing.Point(650, 0);
            this.txtDataOpzioneAA.Multiline = true;
            this.txtDataOpzioneAA.Name = "txtDataOpzioneAA";
            this.txtDataOpzioneAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataOpzioneAA.Size = new System.Drawing.Size(42, 25);
            this.txtDataOpzioneAA.StyleName = "xrControlStyle1";
            this.txtDataOpzioneAA.StylePriority.UseFont = false;
            this.txtDataOpzioneAA.StylePriority.UseForeColor = false;
            this.txtDataOpzioneAA.StylePriority.UseTextAlignment = false;
            this.txtDataOpzioneAA.Text = "_";
            this.txtDataOpzioneAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDataOpzioneAA.WordWrap = false;
            // 
            // txtDataOpzioneMM
            // 
            this.txtDataOpzioneMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDataOpzioneMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDataOpzioneMM.Location = new System.Drawing.Point(600, 0);
            this.txtDataOpzioneMM.Name = "txtDataOpzioneMM";
            this.txtDataOpzioneMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataOpzioneMM.Size = new System.Drawing.Size(25, 25);
            this.txtDataOpzioneMM.StyleName = "xrControlStyle1";
            this.txtDataOpzioneMM.StylePriority.UseFont = false;
            this.txtDataOpzioneMM.StylePriority.UseForeColor = false;
            this.txtDataOpzioneMM.StylePriority.UseTextAlignment = false;
            this.txtDataOpzioneMM.Text = "_";
            this.txtDataOpzioneMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDataOpzioneMM.WordWrap = false;
            // 
            // txtDataOpzioneGG
            // 
            this.txtDataOpzioneGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDataOpzioneGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDataOpzioneGG.Location = new System.Drawing.Point(561, 0);
            this.txtDataOpzioneGG.Name = "txtDataOpzioneGG";
            this.txtDataOpzioneGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataOpzioneGG.Size = new System.Drawing.Size(25, 25);
            this.txtDataOpzioneGG.StyleName = "xrControlStyle1";
            this.txtDataOpzioneGG.StylePriority.UseFont = false;
            this.txtDataOpzioneGG.StylePriority.UseForeColor = false;
            this.txtDataOpzioneGG.StylePriority.UseTextAlignment = false;
            this.txtDataOpzioneGG.Text = "_";
            this.txtDataOpzioneGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDataOpzioneGG.WordWrap = false;
            // 
            // txtLeggeEstera
            // 
            this.txtLeggeEstera.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtLeggeEstera.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtLeggeEstera.Location = new System.Drawing.Point(400, 0);
            this.txtLeggeEstera.Name = "txtLeggeEstera";
            this.txtLeggeEstera.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtLeggeEstera.Size = new System.Drawing.Size(25, 25);
            this.txtLeggeEstera.StyleName = "xrControlStyle1";
            this.txtLeggeEstera.StylePriority.UseFont = false;
            this.txtLeggeEstera.StylePriority.UseForeColor = false;
            this.txtLeggeEstera.StylePriority.UseTextAlignment = false;
            this.txtLeggeEstera.Text = "_";
            this.txtLeggeEstera.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtLeggeEstera.WordWrap = false;
            // 
            // txtDataImpegnoGG
            // 
            this.txtDataImpegnoGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDataImpegnoGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDataImpegnoGG.Location = new System.Drawing.Point(150, 750);
            this.txtDataImpegnoGG.Name = "txtDataImpegnoGG";
            this.txtDataImpegnoGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataImpegnoGG.Size = new System.Drawing.Size(25, 25);
            this.txtDataImpegnoGG.StyleName = "xrControlStyle1";
            this.txtDataImpegnoGG.StylePriority.UseFont = false;
            this.txtDataImpegnoGG.StylePriority.UseForeColor = false;
            this.txtDataImpegnoGG.StylePriority.UseTextAlignment = false;
            this.txtDataImpegnoGG.Text = "_";
            this.txtDataImpegnoGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDataImpegnoGG.WordWrap = false;
            // 
            // txtDataImpegnoMM
            // 
            this.txtDataImpegnoMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDataImpegnoMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDataImpegnoMM.Location = new System.Drawing.Point(183, 750);
            this.txtDataImpegnoMM.Name = "txtDataImpegnoMM";
            this.txtDataImpegnoMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataImpegnoMM.Size = new System.Drawing.Size(25, 25);
            this.txtDataImpegnoMM.StyleName = "xrControlStyle1";
            this.txtDataImpegnoMM.StylePriority.UseFont = false;
            this.txtDataImpegnoMM.StylePriority.UseForeColor = false;
            this.txtDataImpegnoMM.StylePriority.UseTextAlignment = false;
            this.txtDataImpegnoMM.Text = "_";
            this.txtDataImpegnoMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDataImpegnoMM.WordWrap = false;
            // 
            // txtDataImpegnoAA
            // 
            this.txtDataImpegnoAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDataImpegnoAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDataImpegnoAA.Location = new System.Drawing.Point(217, 750);
            this.txtDataImpegnoAA.Name = "txtDataImpegnoAA";
            this.txtDataImpegnoAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataImpegnoAA.Size = new System.Drawing.Size(42, 25);
            this.txtDataImpegnoAA.StyleName = "xrControlStyle1";
            this.txtDataImpegnoAA.StylePriority.UseFont = false;
            this.txtDataImpegnoAA.StylePriority.UseForeColor = false;
            this.txtDataImpegnoAA.StylePriority.UseTextAlignment = false;
            this.txtDataImpegnoAA.Text = "_";
            this.txtDataImpegnoAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDataImpegnoAA.WordWrap = false;
            // 
            // txtFlagViaTelematica
            // 
            this.txtFlagViaTelematica.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFlagViaTelematica.Location = new System.Drawing.Point(679, 688);
            this.txtFlagViaTelematica.Name = "txtFlagViaTelematica";
            this.txtFlagViaTelematica.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFlagViaTelematica.Size = new System.Drawing.Size(20, 25);
            this.txtFlagViaTelematica.StyleName = "xrControlStyle1";
            this.txtFlagViaTelematica.StylePriority.UseFont = false;
            this.txtFlagViaTelematica.StylePriority.UseForeColor = false;
            this.txtFlagViaTelematica.StylePriority.UseTextAlignment = false;
            this.txtFlagViaTelematica.Text = "_";
            this.txtFlagViaTelematica.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFlagViaTelematica.WordWrap = false;
            // 
            // txtCodFisIntermediario
            // 
            this.txtCodFisIntermediario.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodFisIntermediario.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodFisIntermediario.Location = new System.Drawing.Point(417, 653);
            this.txtCodFisIntermediario.Name = "txtCodFisIntermediario";
            this.txtCodFisIntermediario.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodFisIntermediario.Size = new System.Drawing.Size(283, 25);
            this.txtCodFisIntermediario.StyleName = "xrControlStyle1";
            this.txtCodFisIntermediario.StylePriority.UseFont = false;
            this.txtCodFisIntermediario.StylePriority.UseForeColor = false;
            this.txtCodFisIntermediario.StylePriority.UseTextAlignment = false;
            this.txtCodFisIntermediario.Text = "_";
            this.txtCodFisIntermediario.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtCodFisIntermediario.WordWrap = false;
            // 
            // txtNrCopie
            // 
            this.txtNrCopie.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtNrCopie.Location = new System.Drawing.Point(334, 612);
            this.txtNrCopie.Name = "txtNrCopie";
            this.txtNrCopie.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtNrCopie.Size = new System.Drawing.Size(33, 25);
            this.txtNrCopie.StyleName = "xrControlStyle1";
            this.txtNrCopie.StylePriority.UseFont = false;
            this.txtNrCopie.StylePriority.UseForeColor = false;
            this.txtNrCopie.StylePriority.UseTextAlignment = false;
            this.txtNrCopie.Text = "_";
            this.txtNrCopie.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtNrCopie.WordWrap = false;
            // 
            // txtVoltureCatastali
            // 
            this.txtVoltureCatastali.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtVoltureCatastali.Location = new System.Drawing.Point(350, 563);
            this.txtVoltureCatastali.Name = "txtVoltureCatastali";
            this.txtVoltureCatastali.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtVoltureCatastali.Size = new System.Drawing.Size(25, 25);
            this.txtVoltureCatastali.StyleName = "xrControlStyle1";
            this.txtVoltureCatastali.StylePriority.UseFont = false;
            this.txtVoltureCatastali.StylePriority.UseForeColor = false;
            this.txtVoltureCatastali.StylePriority.UseTextAlignment = false;
            this.txtVoltureCatastali.Text = "_";
            this.txtVoltureCatastali.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtVoltureCatastali.WordWrap = false;
            // 
            // txtFirmaCasellaES
            // 
            this.txtFirmaCasellaES.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaES.Location = new System.Drawing.Point(596, 470);
            this.txtFirmaCasellaES.Name = "txtFirmaCasellaES";
            this.txtFirmaCasellaES.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaES.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaES.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaES.StylePriority.UseFont = false;
            this.txtFirmaCasellaES.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaES.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaES.Text = "_";
            this.txtFirmaCasellaES.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaES.WordWrap = false;
            // 
            // txtFirmaCasellaER
            // 
            this.txtFirmaCasellaER.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaER.Location = new System.Drawing.Point(563, 470);
            this.txtFirmaCasellaER.Name = "txtFirmaCasellaER";
            this.txtFirmaCasellaER.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaER.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaER.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaER.StylePriority.UseFont = false;
            this.txtFirmaCasellaER.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaER.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaER.Text = "_";
            this.txtFirmaCasellaER.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaER.WordWrap = false;
            // 
            // txtFirmaCasellaEQ
            // 
            this.txtFirmaCasellaEQ.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEQ.Location = new System.Drawing.Point(533, 470);
            this.txtFirmaCasellaEQ.Name = "txtFirmaCasellaEQ";
            this.txtFirmaCasellaEQ.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEQ.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEQ.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEQ.StylePriority.UseFont = false;
            this.txtFirmaCasellaEQ.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEQ.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEQ.Text = "_";
            this.txtFirmaCasellaEQ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEQ.WordWrap = false;
            // 
            // txtFirmaCasellaEP
            // 
            this.txtFirmaCasellaEP.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEP.Location = new System.Drawing.Point(503, 470);
            this.txtFirmaCasellaEP.Name = "txtFirmaCasellaEP";
            this.txtFirmaCasellaEP.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEP.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEP.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEP.StylePriority.UseFont = false;
            this.txtFirmaCasellaEP.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEP.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEP.Text = "_";
            this.txtFirmaCasellaEP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEP.WordWrap = false;
            // 
            // txtFirmaCasellaEO
            // 
            this.txtFirmaCasellaEO.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEO.Location = new System.Drawing.Point(473, 470);
            this.txtFirmaCasellaEO.Name = "txtFirmaCasellaEO";
            this.txtFirmaCasellaEO.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEO.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEO.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEO.StylePriority.UseFont = false;
            this.txtFirmaCasellaEO.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEO.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEO.Text = "_";
            this.txtFirmaCasellaEO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEO.WordWrap = false;
            // 
            // txtFirmaCasellaEN
            // 
            this.txtFirmaCasellaEN.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEN.Location = new System.Drawing.Point(443, 470);
            this.txtFirmaCasellaEN.Name = "txtFirmaCasellaEN";
            this.txtFirmaCasellaEN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEN.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEN.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEN.StylePriority.UseFont = false;
            this.txtFirmaCasellaEN.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEN.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEN.Text = "_";
            this.txtFirmaCasellaEN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEN.WordWrap = false;
            // 
            // txtFirmaCasellaEM
            // 
            this.txtFirmaCasellaEM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEM.Location = new System.Drawing.Point(413, 470);
            this.txtFirmaCasellaEM.Name = "txtFirmaCasellaEM";
            this.txtFirmaCasellaEM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEM.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEM.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEM.StylePriority.UseFont = false;
            this.txtFirmaCasellaEM.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEM.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEM.Text = "_";
            this.txtFirmaCasellaEM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEM.WordWrap = false;
            // 
            // txtFirmaCasellaEL
            // 
            this.txtFirmaCasellaEL.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEL.Location = new System.Drawing.Point(383, 470);
            this.txtFirmaCasellaEL.Name = "txtFirmaCasellaEL";
            this.txtFirmaCasellaEL.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEL.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEL.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEL.StylePriority.UseFont = false;
            this.txtFirmaCasellaEL.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEL.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEL.Text = "_";
            this.txtFirmaCasellaEL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEL.WordWrap = false;
            // 
            // txtFirmaCasellaEI
            // 
            this.txtFirmaCasellaEI.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEI.Location = new System.Drawing.Point(353, 470);
            this.txtFirmaCasellaEI.Name = "txtFirmaCasellaEI";
            this.txtFirmaCasellaEI.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEI.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEI.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEI.StylePriority.UseFont = false;
            this.txtFirmaCasellaEI.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEI.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEI.Text = "_";
            this.txtFirmaCasellaEI.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEI.WordWrap = false;
            // 
            // txtFirmaCasellaEH
            // 
            this.txtFirmaCasellaEH.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEH.Location = new System.Drawing.Point(323, 470);
            this.txtFirmaCasellaEH.Name = "txtFirmaCasellaEH";
            this.txtFirmaCasellaEH.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEH.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEH.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEH.StylePriority.UseFont = false;
            this.txtFirmaCasellaEH.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEH.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEH.Text = "_";
            this.txtFirmaCasellaEH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEH.WordWrap = false;
            // 
            // txtFirmaCasellaEG
            // 
            this.txtFirmaCasellaEG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEG.Location = new System.Drawing.Point(293, 470);
            this.txtFirmaCasellaEG.Name = "txtFirmaCasellaEG";
            this.txtFirmaCasellaEG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEG.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEG.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEG.StylePriority.UseFont = false;
            this.txtFirmaCasellaEG.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEG.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEG.Text = "_";
            this.txtFirmaCasellaEG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEG.WordWrap = false;
            // 
            // txtFirmaCasellaEF
            // 
            this.txtFirmaCasellaEF.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEF.Location = new System.Drawing.Point(263, 470);
            this.txtFirmaCasellaEF.Name = "txtFirmaCasellaEF";
            this.txtFirmaCasellaEF.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEF.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEF.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEF.StylePriority.UseFont = false;
            this.txtFirmaCasellaEF.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEF.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEF.Text = "_";
            this.txtFirmaCasellaEF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEF.WordWrap = false;
            // 
            // txtFirmaCasellaEE
            // 
            this.txtFirmaCasellaEE.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEE.Location = new System.Drawing.Point(233, 470);
            this.txtFirmaCasellaEE.Name = "txtFirmaCasellaEE";
            this.txtFirmaCasellaEE.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEE.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEE.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEE.StylePriority.UseFont = false;
            this.txtFirmaCasellaEE.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEE.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEE.Text = "_";
            this.txtFirmaCasellaEE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEE.WordWrap = false;
            // 
            // txtFirmaCasellaED
            // 
            this.txtFirmaCasellaED.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaED.Location = new System.Drawing.Point(203, 470);
            this.txtFirmaCasellaED.Name = "txtFirmaCasellaED";
            this.txtFirmaCasellaED.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaED.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaED.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaED.StylePriority.UseFont = false;
            this.txtFirmaCasellaED.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaED.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaED.Text = "_";
            this.txtFirmaCasellaED.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaED.WordWrap = false;
            // 
            // txtFirmaCasellaEC
            // 
            this.txtFirmaCasellaEC.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEC.Location = new System.Drawing.Point(173, 470);
            this.txtFirmaCasellaEC.Name = "txtFirmaCasellaEC";
            this.txtFirmaCasellaEC.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEC.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEC.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEC.StylePriority.UseFont = false;
            this.txtFirmaCasellaEC.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEC.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEC.Text = "_";
            this.txtFirmaCasellaEC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEC.WordWrap = false;
            // 
            // txtFirmaCasellaEB
            // 
            this.txtFirmaCasellaEB.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEB.Location = new System.Drawing.Point(143, 470);
            this.txtFirmaCasellaEB.Name = "txtFirmaCasellaEB";
            this.txtFirmaCasellaEB.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEB.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEB.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEB.StylePriority.UseFont = false;
            this.txtFirmaCasellaEB.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEB.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEB.Text = "_";
            this.txtFirmaCasellaEB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEB.WordWrap = false;
            // 
            // txtFirmaCasellaEA
            // 
            this.txtFirmaCasellaEA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFirmaCasellaEA.Location = new System.Drawing.Point(113, 470);
            this.txtFirmaCasellaEA.Name = "txtFirmaCasellaEA";
            this.txtFirmaCasellaEA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFirmaCasellaEA.Size = new System.Drawing.Size(20, 25);
            this.txtFirmaCasellaEA.StyleName = "xrControlStyle1";
            this.txtFirmaCasellaEA.StylePriority.UseFont = false;
            this.txtFirmaCasellaEA.StylePriority.UseForeColor = false;
            this.txtFirmaCasellaEA.StylePriority.UseTextAlignment = false;
            this.txtFirmaCasellaEA.Text = "_";
            this.txtFirmaCasellaEA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtFirmaCasellaEA.WordWrap = false;
            // 
            // txtEsteroIndirizzo
            // 
            this.txtEsteroIndirizzo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEsteroIndirizzo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsteroIndirizzo.Location = new System.Drawing.Point(375, 438);
            this.txtEsteroIndirizzo.Name = "txtEsteroIndirizzo";
            this.txtEsteroIndirizzo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsteroIndirizzo.Size = new System.Drawing.Size(325, 25);
            this.txtEsteroIndirizzo.StyleName = "xrControlStyle1";
            this.txtEsteroIndirizzo.StylePriority.UseFont = false;
            this.txtEsteroIndirizzo.StylePriority.UseForeColor = false;
            this.txtEsteroIndirizzo.StylePriority.UseTextAlignment = false;
            this.txtEsteroIndirizzo.Text = "_";
            this.txtEsteroIndirizzo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtEsteroIndirizzo.WordWrap = false;
            // 
            // txtEsteroStatoFederato
            // 
            this.txtEsteroStatoFederato.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEsteroStatoFederato.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsteroStatoFederato.Location = new System.Drawing.Point(483, 405);
            this.txtEsteroStatoFederato.Name = "txtEsteroStatoFederato";
            this.txtEsteroStatoFederato.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsteroStatoFederato.Size = new System.Drawing.Size(217, 25);
            this.txtEsteroStatoFederato.StyleName = "xrControlStyle1";
            this.txtEsteroStatoFederato.StylePriority.UseFont = false;
            this.txtEsteroStatoFederato.StylePriority.UseForeColor = false;
            this.txtEsteroStatoFederato.StylePriority.UseTextAlignment = false;
            this.txtEsteroStatoFederato.Text = "_";
            this.txtEsteroStatoFederato.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtEsteroStatoFederato.WordWrap = false;
            // 
            // txtEsteroCodice
            // 
            this.txtEsteroCodice.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEsteroCodice.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsteroCodice.Location = new System.Drawing.Point(375, 405);
            this.txtEsteroCodice.Name = "txtEsteroCodice";
            this.txtEsteroCodice.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsteroCodice.Size = new System.Drawing.Size(92, 25);
            this.txtEsteroCodice.StyleName = "xrControlStyle1";
            this.txtEsteroCodice.StylePriority.UseFont = false;
            this.txtEsteroCodice.StylePriority.UseForeColor = false;
            this.txtEsteroCodice.StylePriority.UseTextAlignment = false;
            this.txtEsteroCodice.Text = "_";
            this.txtEsteroCodice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtEsteroCodice.WordWrap = false;
            // 
            // txtEsteroLocalita
            // 
            this.txtEsteroLocalita.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEsteroLocalita.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsteroLocalita.Location = new System.Drawing.Point(58, 438);
            this.txtEsteroLocalita.Name = "txtEsteroLocalita";
            this.txtEsteroLocalita.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsteroLocalita.Size = new System.Drawing.Size(308, 25);
            this.txtEsteroLocalita.StyleName = "xrControlStyle1";
            this.txtEsteroLocalita.StylePriority.UseFont = false;
            this.txtEsteroLocalita.StylePriority.UseForeColor = false;
            this.txtEsteroLocalita.StylePriority.UseTextAlignment = false;
            this.txtEsteroLocalita.Text = "_";
            this.txtEsteroLocalita.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtEsteroLocalita.WordWrap = false;
            // 
            // txtEsteroStato
            // 
            this.txtEsteroStato.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtEsteroStato.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsteroStato.Location = new System.Drawing.Point(58, 405);
            this.txtEsteroStato.Name = "txtEsteroStato";
            this.txtEsteroStato.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsteroStato.Size = new System.Drawing.Size(308, 25);
            this.txtEsteroStato.StyleName = "xrControlStyle1";
            this.txtEsteroStato.StylePriority.UseFont = false;
            this.txtEsteroStato.StylePriority.UseForeColor = false;
            this.txtEsteroStato.StylePriority.UseTextAlignment = false;
            this.txtEsteroStato.Text = "_";
            this.txtEsteroStato.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtEsteroStato.WordWrap = false;
            // 
            // txtPresentatoreCodFisRappr
            // 
            this.txtPresentatoreCodFisRappr.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreCodFisRappr.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreCodFisRappr.Location = new System.Drawing.Point(58, 374);
            this.txtPresentatoreCodFisRappr.Name = "txtPresentatoreCodFisRappr";
            this.txtPresentatoreCodFisRappr.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreCodFisRappr.Size = new System.Drawing.Size(333, 25);
            this.txtPresentatoreCodFisRappr.StyleName = "xrControlStyle1";
            this.txtPresentatoreCodFisRappr.StylePriority.UseFont = false;
            this.txtPresentatoreCodFisRappr.StylePriority.UseForeColor = false;
            this.txtPresentatoreCodFisRappr.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreCodFisRappr.Text = "_";
            this.txtPresentatoreCodFisRappr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreCodFisRappr.WordWrap = false;
            // 
            // txtPresentatoreEmail
            // 
            this.txtPresentatoreEmail.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreEmail.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreEmail.Location = new System.Drawing.Point(217, 343);
            this.txtPresentatoreEmail.Name = "txtPresentatoreEmail";
            this.txtPresentatoreEmail.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreEmail.Size = new System.Drawing.Size(483, 25);
            this.txtPresentatoreEmail.StyleName = "xrControlStyle1";
            this.txtPresentatoreEmail.StylePriority.UseFont = false;
            this.txtPresentatoreEmail.StylePriority.UseForeColor = false;
            this.txtPresentatoreEmail.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreEmail.Text = "_";
            this.txtPresentatoreEmail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreEmail.WordWrap = false;
            // 
            // txtPresentatoreTelefono
            // 
            this.txtPresentatoreTelefono.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreTelefono.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreTelefono.Location = new System.Drawing.Point(58, 343);
            this.txtPresentatoreTelefono.Name = "txtPresentatoreTelefono";
            this.txtPresentatoreTelefono.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreTelefono.Size = new System.Drawing.Size(150, 25);
            this.txtPresentatoreTelefono.StyleName = "xrControlStyle1";
            this.txtPresentatoreTelefono.StylePriority.UseFont = false;
            this.txtPresentatoreTelefono.StylePriority.UseForeColor = false;
            this.txtPresentatoreTelefono.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreTelefono.Text = "_";
            this.txtPresentatoreTelefono.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreTelefono.WordWrap = false;
            // 
            // txtPresentatoreNascitaProv
            // 
            this.txtPresentatoreNascitaProv.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreNascitaProv.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreNascitaProv.Location = new System.Drawing.Point(650, 313);
            this.txtPresentatoreNascitaProv.Name = "txtPresentatoreNascitaProv";
            this.txtPresentatoreNascitaProv.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreNascitaProv.Size = new System.Drawing.Size(50, 25);
            this.txtPresentatoreNascitaProv.StyleName = "xrControlStyle1";
            this.txtPresentatoreNascitaProv.StylePriority.UseFont = false;
            this.txtPresentatoreNascitaProv.StylePriority.UseForeColor = false;
            this.txtPresentatoreNascitaProv.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreNascitaProv.Text = "_";
            this.txtPresentatoreNascitaProv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreNascitaProv.WordWrap = false;
            // 
            // txtPresentatoreNascitaLuogo
            // 
            this.txtPresentatoreNascitaLuogo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreNascitaLuogo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreNascitaLuogo.Location = new System.Drawing.Point(217, 313);
            this.txtPresentatoreNascitaLuogo.Name = "txtPresentatoreNascitaLuogo";
            this.txtPresentatoreNascitaLuogo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreNascitaLuogo.Size = new System.Drawing.Size(408, 25);
            this.txtPresentatoreNascitaLuogo.StyleName = "xrControlStyle1";
            this.txtPresentatoreNascitaLuogo.StylePriority.UseFont = false;
            this.txtPresentatoreNascitaLuogo.StylePriority.UseForeColor = false;
            this.txtPresentatoreNascitaLuogo.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreNascitaLuogo.Text = "_";
            this.txtPresentatoreNascitaLuogo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreNascitaLuogo.WordWrap = false;
            // 
            // txtPresentatoreCognome
            // 
            this.txtPresentatoreCognome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreCognome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreCognome.Location = new System.Drawing.Point(58, 281);
            this.txtPresentatoreCognome.Name = "txtPresentatoreCognome";
            this.txtPresentatoreCognome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreCognome.Size = new System.Drawing.Size(300, 25);
            this.txtPresentatoreCognome.StyleName = "xrControlStyle1";
            this.txtPresentatoreCognome.StylePriority.UseFont = false;
            this.txtPresentatoreCognome.StylePriority.UseForeColor = false;
            this.txtPresentatoreCognome.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreCognome.Text = "_";
            this.txtPresentatoreCognome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreCognome.WordWrap = false;
            // 
            // txtPresentatoreNome
            // 
            this.txtPresentatoreNome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreNome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreNome.Location = new System.Drawing.Point(375, 281);
            this.txtPresentatoreNome.Name = "txtPresentatoreNome";
            this.txtPresentatoreNome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreNome.Size = new System.Drawing.Size(292, 25);
            this.txtPresentatoreNome.StyleName = "xrControlStyle1";
            this.txtPresentatoreNome.StylePriority.UseFont = false;
            this.txtPresentatoreNome.StylePriority.UseForeColor = false;
            this.txtPresentatoreNome.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreNome.Text = "_";
            this.txtPresentatoreNome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreNome.WordWrap = false;
            // 
            // txtPresentatoreSesso
            // 
            this.txtPresentatoreSesso.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreSesso.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreSesso.Location = new System.Drawing.Point(677, 281);
            this.txtPresentatoreSesso.Name = "txtPresentatoreSesso";
            this.txtPresentatoreSesso.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreSesso.Size = new System.Drawing.Size(25, 25);
            this.txtPresentatoreSesso.StyleName = "xrControlStyle1";
            this.txtPresentatoreSesso.StylePriority.UseFont = false;
            this.txtPresentatoreSesso.StylePriority.UseForeColor = false;
            this.txtPresentatoreSesso.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreSesso.Text = "_";
            this.txtPresentatoreSesso.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtPresentatoreSesso.WordWrap = false;
            // 
            // txtPresentatoreNascitaGG
            // 
            this.txtPresentatoreNascitaGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreNascitaGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreNascitaGG.Location = new System.Drawing.Point(64, 313);
            this.txtPresentatoreNascitaGG.Name = "txtPresentatoreNascitaGG";
            this.txtPresentatoreNascitaGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreNascitaGG.Size = new System.Drawing.Size(25, 25);
            this.txtPresentatoreNascitaGG.StyleName = "xrControlStyle1";
            this.txtPresentatoreNascitaGG.StylePriority.UseFont = false;
            this.txtPresentatoreNascitaGG.StylePriority.UseForeColor = false;
            this.txtPresentatoreNascitaGG.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreNascitaGG.Text = "_";
            this.txtPresentatoreNascitaGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreNascitaGG.WordWrap = false;
            // 
            // txtPresentatoreNascitaMM
            // 
            this.txtPresentatoreNascitaMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreNascitaMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreNascitaMM.Location = new System.Drawing.Point(100, 313);
            this.txtPresentatoreNascitaMM.Name = "txtPresentatoreNascitaMM";
            this.txtPresentatoreNascitaMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreNascitaMM.Size = new System.Drawing.Size(25, 25);
            this.txtPresentatoreNascitaMM.StyleName = "xrControlStyle1";
            this.txtPresentatoreNascitaMM.StylePriority.UseFont = false;
            this.txtPresentatoreNascitaMM.StylePriority.UseForeColor = false;
            this.txtPresentatoreNascitaMM.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreNascitaMM.Text = "_";
            this.txtPresentatoreNascitaMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreNascitaMM.WordWrap = false;
            // 
            // txtPresentatoreNascitaAA
            // 
            this.txtPresentatoreNascitaAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreNascitaAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreNascitaAA.Location = new System.Drawing.Point(150, 313);
            this.txtPresentatoreNascitaAA.Name = "txtPresentatoreNascitaAA";
            this.txtPresentatoreNascitaAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreNascitaAA.Size = new System.Drawing.Size(42, 25);
            this.txtPresentatoreNascitaAA.StyleName = "xrControlStyle1";
            this.txtPresentatoreNascitaAA.StylePriority.UseFont = false;
            this.txtPresentatoreNascitaAA.StylePriority.UseForeColor = false;
            this.txtPresentatoreNascitaAA.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreNascitaAA.Text = "_";
            this.txtPresentatoreNascitaAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreNascitaAA.WordWrap = false;
            // 
            // txtPresentatoreDecorrenzaAA
            // 
            this.txtPresentatoreDecorrenzaAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreDecorrenzaAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreDecorrenzaAA.Location = new System.Drawing.Point(650, 250);
            this.txtPresentatoreDecorrenzaAA.Name = "txtPresentatoreDecorrenzaAA";
            this.txtPresentatoreDecorrenzaAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreDecorrenzaAA.Size = new System.Drawing.Size(42, 25);
            this.txtPresentatoreDecorrenzaAA.StyleName = "xrControlStyle1";
            this.txtPresentatoreDecorrenzaAA.StylePriority.UseFont = false;
            this.txtPresentatoreDecorrenzaAA.StylePriority.UseForeColor = false;
            this.txtPresentatoreDecorrenzaAA.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreDecorrenzaAA.Text = "_";
            this.txtPresentatoreDecorrenzaAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreDecorrenzaAA.WordWrap = false;
            // 
            // txtPresentatoreDecorrenzaMM
            // 
            this.txtPresentatoreDecorrenzaMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreDecorrenzaMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreDecorrenzaMM.Location = new System.Drawing.Point(600, 250);
            this.txtPresentatoreDecorrenzaMM.Name = "txtPresentatoreDecorrenzaMM";
            this.txtPresentatoreDecorrenzaMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreDecorrenzaMM.Size = new System.Drawing.Size(25, 25);
            this.txtPresentatoreDecorrenzaMM.StyleName = "xrControlStyle1";
            this.txtPresentatoreDecorrenzaMM.StylePriority.UseFont = false;
            this.txtPresentatoreDecorrenzaMM.StylePriority.UseForeColor = false;
            this.txtPresentatoreDecorrenzaMM.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreDecorrenzaMM.Text = "_";
            this.txtPresentatoreDecorrenzaMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreDecorrenzaMM.WordWrap = false;
            // 
            // txtPresentatoreDecorrenzaGG
            // 
            this.txtPresentatoreDecorrenzaGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreDecorrenzaGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreDecorrenzaGG.Location = new System.Drawing.Point(565, 250);
            this.txtPresentatoreDecorrenzaGG.Name = "txtPresentatoreDecorrenzaGG";
            this.txtPresentatoreDecorrenzaGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreDecorrenzaGG.Size = new System.Drawing.Size(25, 25);
            this.txtPresentatoreDecorrenzaGG.StyleName = "xrControlStyle1";
            this.txtPresentatoreDecorrenzaGG.StylePriority.UseFont = false;
            this.txtPresentatoreDecorrenzaGG.StylePriority.UseForeColor = false;
            this.txtPresentatoreDecorrenzaGG.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreDecorrenzaGG.Text = "_";
            this.txtPresentatoreDecorrenzaGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreDecorrenzaGG.WordWrap = false;
            // 
            // txtPresentatoreCodCarica
            // 
            this.txtPresentatoreCodCarica.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreCodCarica.Location = new System.Drawing.Point(446, 248);
            this.txtPresentatoreCodCarica.Name = "txtPresentatoreCodCarica";
            this.txtPresentatoreCodCarica.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreCodCarica.Size = new System.Drawing.Size(25, 25);
            this.txtPresentatoreCodCarica.StyleName = "xrControlStyle1";
            this.txtPresentatoreCodCarica.StylePriority.UseFont = false;
            this.txtPresentatoreCodCarica.StylePriority.UseForeColor = false;
            this.txtPresentatoreCodCarica.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreCodCarica.Text = "_";
            this.txtPresentatoreCodCarica.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtPresentatoreCodCarica.WordWrap = false;
            // 
            // txtPresentatoreCodFis
            // 
            this.txtPresentatoreCodFis.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtPresentatoreCodFis.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtPresentatoreCodFis.Location = new System.Drawing.Point(58, 253);
            this.txtPresentatoreCodFis.Name = "txtPresentatoreCodFis";
            this.txtPresentatoreCodFis.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPresentatoreCodFis.Size = new System.Drawing.Size(333, 25);
            this.txtPresentatoreCodFis.StyleName = "xrControlStyle1";
            this.txtPresentatoreCodFis.StylePriority.UseFont = false;
            this.txtPresentatoreCodFis.StylePriority.UseForeColor = false;
            this.txtPresentatoreCodFis.StylePriority.UseTextAlignment = false;
            this.txtPresentatoreCodFis.Text = "_";
            this.txtPresentatoreCodFis.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtPresentatoreCodFis.WordWrap = false;
            // 
            // txtTestamentoEstero
            // 
            this.txtTestamentoEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtTestamentoEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamentoEstero.Location = new System.Drawing.Point(72, 204);
            this.txtTestamentoEstero.Name = "txtTestamentoEstero";
            this.txtTestamentoEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamentoEstero.Size = new System.Drawing.Size(25, 25);
            this.txtTestamentoEstero.StyleName = "xrControlStyle1";
            this.txtTestamentoEstero.StylePriority.UseFont = false;
            this.txtTestamentoEstero.StylePriority.UseForeColor = false;
            this.txtTestamentoEstero.StylePriority.UseTextAlignment = false;
            this.txtTestamentoEstero.Text = "_";
            this.txtTestamentoEstero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtTestamentoEstero.WordWrap = false;
            // 
            // txtTestamRegistrAA
            // 
            this.txtTestamRegistrAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtTestamRegistrAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamRegistrAA.Location = new System.Drawing.Point(650, 218);
            this.txtTestamRegistrAA.Name = "txtTestamRegistrAA";
            this.txtTestamRegistrAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamRegistrAA.Size = new System.Drawing.Size(42, 25);
            this.txtTestamRegistrAA.StyleName = "xrControlStyle1";
            this.txtTestamRegistrAA.StylePriority.UseFont = false;
            this.txtTestamRegistrAA.StylePriority.UseForeColor = false;
            this.txtTestamRegistrAA.StylePriority.UseTextAlignment = false;
            this.txtTestamRegistrAA.Text = "_";
            this.txtTestamRegistrAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamRegistrAA.WordWrap = false;
            // 
            // txtTestamRegistrMM
            // 
            this.txtTestamRegistrMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtTestamRegistrMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamRegistrMM.Location = new System.Drawing.Point(600, 218);
            this.txtTestamRegistrMM.Name = "txtTestamRegistrMM";
            this.txtTestamRegistrMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamRegistrMM.Size = new System.Drawing.Size(25, 25);
            this.txtTestamRegistrMM.StyleName = "xrControlStyle1";
            this.txtTestamRegistrMM.StylePriority.UseFont = false;
            this.txtTestamRegistrMM.StylePriority.UseForeColor = false;
            this.txtTestamRegistrMM.StylePriority.UseTextAlignment = false;
            this.txtTestamRegistrMM.Text = "_";
            this.txtTestamRegistrMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamRegistrMM.WordWrap = false;
            // 
            // txtTestamRegistrGG
            // 
            this.txtTestamRegistrGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtTestamRegistrGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamRegistrGG.Location = new System.Drawing.Point(565, 218);
            this.txtTestamRegistrGG.Name = "txtTestamRegistrGG";
            this.txtTestamRegistrGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamRegistrGG.Size = new System.Drawing.Size(25, 25);
            this.txtTestamRegistrGG.StyleName = "xrControlStyle1";
            this.txtTestamRegistrGG.StylePriority.UseFont = false;
            this.txtTestamRegistrGG.StylePriority.UseForeColor = false;
            this.txtTestamRegistrGG.StylePriority.UseTextAlignment = false;
            this.txtTestamRegistrGG.Text = "_";
            this.txtTestamRegistrGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamRegistrGG.WordWrap = false;
            // 
            // txtTestamRegistrSottoNr
            // 
            this.txtTestamRegistrSottoNr.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtTestamRegistrSottoNr.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamRegistrSottoNr.Location = new System.Drawing.Point(492, 218);
            this.txtTestamRegistrSottoNr.Name = "txtTestamRegistrSottoNr";
            this.txtTestamRegistrSottoNr.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamRegistrSottoNr.Size = new System.Drawing.Size(58, 25);
            this.txtTestamRegistrSottoNr.StyleName = "xrControlStyle1";
            this.txtTestamRegistrSottoNr.StylePriority.UseFont = false;
            this.txtTestamRegistrSottoNr.StylePriority.UseForeColor = false;
            this.txtTestamRegistrSottoNr.StylePriority.UseTextAlignment = false;
            this.txtTestamRegistrSottoNr.Text = "_";
            this.txtTestamRegistrSottoNr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamRegistrSottoNr.WordWrap = false;
            // 
            // txtTestamRegistrNumero
            // 
            this.txtTestamRegistrNumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtTestamRegistrNumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamRegistrNumero.Location = new System.Drawing.Point(333, 218);
            this.txtTestamRegistrNumero.Name = "txtTestamRegistrNumero";
            this.txtTestamRegistrNumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamRegistrNumero.Size = new System.Drawing.Size(117, 25);
            this.txtTestamRegistrNumero.StyleName = "xrControlStyle1";
            this.txtTestamRegistrNumero.StylePriority.UseFont = false;
            this.txtTestamRegistrNumero.StylePriority.UseForeColor = false;
            this.txtTestamRegistrNumero.StylePriority.UseTextAlignment = false;
            this.txtTestamRegistrNumero.Text = "_";
            this.txtTestamRegistrNumero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamRegistrNumero.WordWrap = false;
            // 
            // txtTestamRegistrSerie
            // 
            this.txtTestamRegistrSerie.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtTestamRegistrSerie.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamRegistrSerie.Location = new System.Drawing.Point(242, 218);
            this.txtTestamRegistrSerie.Name = "txtTestamRegistrSerie";
            this.txtTestamRegistrSerie.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamRegistrSerie.Size = new System.Drawing.Size(42, 25);
            this.txtTestamRegistrSerie.StyleName = "xrControlStyle1";
            this.txtTestamRegistrSerie.StylePriority.UseFont = false;
            this.txtTestamRegistrSerie.StylePriority.UseForeColor = false;
            this.txtTestamRegistrSerie.StylePriority.UseTextAlignment = false;
            this.txtTestamRegistrSerie.Text = "_";
            this.txtTestamRegistrSerie.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamRegistrSerie.WordWrap = false;
            // 
            // txtTestamRegistrUfficio
            // 
            this.txtTestamRegistrUfficio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtTestamRegistrUfficio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamRegistrUfficio.Location = new System.Drawing.Point(125, 218);
            this.txtTestamRegistrUfficio.Name = "txtTestamRegistrUfficio";
            this.txtTestamRegistrUfficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamRegistrUfficio.Size = new System.Drawing.Size(67, 25);
            this.txtTestamRegistrUfficio.StyleName = "xrControlStyle1";
            this.txtTestamRegistrUfficio.StylePriority.UseFont = false;
            this.txtTestamRegistrUfficio.StylePriority.UseForeColor = false;
            this.txtTestamRegistrUfficio.StylePriority.UseTextAlignment = false;
            this.txtTestamRegistrUfficio.Text = "_";
            this.txtTestamRegistrUfficio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamRegistrUfficio.WordWrap = false;
            // 
            // txtTestamPubblicAA
            // 
            this.txtTestamPubblicAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtTestamPubblicAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamPubblicAA.Location = new System.Drawing.Point(650, 188);
            this.txtTestamPubblicAA.Multiline = true;
            this.txtTestamPubblicAA.Name = "txtTestamPubblicAA";
            this.txtTestamPubblicAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamPubblicAA.Size = new System.Drawing.Size(42, 25);
            this.txtTestamPubblicAA.StyleName = "xrControlStyle1";
            this.txtTestamPubblicAA.StylePriority.UseFont = false;
            this.txtTestamPubblicAA.StylePriority.UseForeColor = false;
            this.txtTestamPubblicAA.StylePriority.UseTextAlignment = false;
            this.txtTestamPubblicAA.Text = "_";
            this.txtTestamPubblicAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamPubblicAA.WordWrap = false;
            // 
            // txtTestamPubblicMM
            // 
            this.txtTestamPubblicMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtTestamPubblicMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamPubblicMM.Location = new System.Drawing.Point(600, 188);
            this.txtTestamPubblicMM.Name = "txtTestamPubblicMM";
            this.txtTestamPubblicMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamPubblicMM.Size = new System.Drawing.Size(25, 25);
            this.txtTestamPubblicMM.StyleName = "xrControlStyle1";
            this.txtTestamPubblicMM.StylePriority.UseFont = false;
            this.txtTestamPubblicMM.StylePriority.UseForeColor = false;
            this.txtTestamPubblicMM.StylePriority.UseTextAlignment = false;
            this.txtTestamPubblicMM.Text = "_";
            this.txtTestamPubblicMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamPubblicMM.WordWrap = false;
            // 
            // txtTestamPubblicGG
            // 
            this.txtTestamPubblicGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtTestamPubblicGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamPubblicGG.Location = new System.Drawing.Point(565, 188);
            this.txtTestamPubblicGG.Name = "txtTestamPubblicGG";
            this.txtTestamPubblicGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamPubblicGG.Size = new System.Drawing.Size(25, 25);
            this.txtTestamPubblicGG.StyleName = "xrControlStyle1";
            this.txtTestamPubblicGG.StylePriority.UseFont = false;
            this.txtTestamPubblicGG.StylePriority.UseForeColor = false;
            this.txtTestamPubblicGG.StylePriority.UseTextAlignment = false;
            this.txtTestamPubblicGG.Text = "_";
            this.txtTestamPubblicGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamPubblicGG.WordWrap = false;
            // 
            // txtTestamPubblicoUfficiale
            // 
            this.txtTestamPubblicoUfficiale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtTestamPubblicoUfficiale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTestamPubblicoUfficiale.Location = new System.Drawing.Point(125, 187);
            this.txtTestamPubblicoUfficiale.Name = "txtTestamPubblicoUfficiale";
            this.txtTestamPubblicoUfficiale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTestamPubblicoUfficiale.Size = new System.Drawing.Size(425, 25);
            this.txtTestamPubblicoUfficiale.StyleName = "xrControlStyle1";
            this.txtTestamPubblicoUfficiale.StylePriority.UseFont = false;
            this.txtTestamPubblicoUfficiale.StylePriority.UseForeColor = false;
            this.txtTestamPubblicoUfficiale.StylePriority.UseTextAlignment = false;
            this.txtTestamPubblicoUfficiale.Text = "_";
            this.txtTestamPubblicoUfficiale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtTestamPubblicoUfficiale.WordWrap = false;
            // 
            // txtDichiarazEventi
            // 
            this.txtDichiarazEventi.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDichiarazEventi.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiarazEventi.Location = new System.Drawing.Point(481, 0);
            this.txtDichiarazEventi.Name = "txtDichiarazEventi";
            this.txtDichiarazEventi.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiarazEventi.Size = new System.Drawing.Size(25, 25);
            this.txtDichiarazEventi.StyleName = "xrControlStyle1";
            this.txtDichiarazEventi.StylePriority.UseFont = false;
            this.txtDichiarazEventi.StylePriority.UseForeColor = false;
            this.txtDichiarazEventi.StylePriority.UseTextAlignment = false;
            this.txtDichiarazEventi.Text = "_";
            this.txtDichiarazEventi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDichiarazEventi.WordWrap = false;
            // 
            // txtDichiarazTestam
            // 
            this.txtDichiarazTestam.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDichiarazTestam.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiarazTestam.Location = new System.Drawing.Point(326, 0);
            this.txtDichiarazTestam.Name = "txtDichiarazTestam";
            this.txtDichiarazTestam.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiarazTestam.Size = new System.Drawing.Size(25, 25);
            this.txtDichiarazTestam.StyleName = "xrControlStyle1";
            this.txtDichiarazTestam.StylePriority.UseFont = false;
            this.txtDichiarazTestam.StylePriority.UseForeColor = false;
            this.txtDichiarazTestam.StylePriority.UseTextAlignment = false;
            this.txtDichiarazTestam.Text = "_";
            this.txtDichiarazTestam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDichiarazTestam.WordWrap = false;
            // 
            // txtDichiarazPerLegge
            // 
            this.txtDichiarazPerLegge.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDichiarazPerLegge.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiarazPerLegge.Location = new System.Drawing.Point(265, 0);
            this.txtDichiarazPerLegge.Name = "txtDichiarazPerLegge";
            this.txtDichiarazPerLegge.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiarazPerLegge.Size = new System.Drawing.Size(25, 25);
            this.txtDichiarazPerLegge.StyleName = "xrControlStyle1";
            this.txtDichiarazPerLegge.StylePriority.UseFont = false;
            this.txtDichiarazPerLegge.StylePriority.UseForeColor = false;
            this.txtDichiarazPerLegge.StylePriority.UseTextAlignment = false;
            this.txtDichiarazPerLegge.Text = "_";
            this.txtDichiarazPerLegge.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDichiarazPerLegge.WordWrap = false;
            // 
            // txtDichiarazSostit
            // 
            this.txtDichiarazSostit.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDichiarazSostit.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiarazSostit.Location = new System.Drawing.Point(182, 0);
            this.txtDichiarazSostit.Name = "txtDichiarazSostit";
            this.txtDichiarazSostit.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiarazSostit.Size = new System.Drawing.Size(25, 25);
            this.txtDichiarazSostit.StyleName = "xrControlStyle1";
            this.txtDichiarazSostit.StylePriority.UseFont = false;
            this.txtDichiarazSostit.StylePriority.UseForeColor = false;
            this.txtDichiarazSostit.StylePriority.UseTextAlignment = false;
            this.txtDichiarazSostit.Text = "_";
            this.txtDichiarazSostit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDichiarazSostit.WordWrap = false;
            // 
            // txtDichiarazPrima
            // 
            this.txtDichiarazPrima.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDichiarazPrima.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiarazPrima.Location = new System.Drawing.Point(85, 0);
            this.txtDichiarazPrima.Name = "txtDichiarazPrima";
            this.txtDichiarazPrima.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiarazPrima.Size = new System.Drawing.Size(25, 25);
            this.txtDichiarazPrima.StyleName = "xrControlStyle1";
            this.txtDichiarazPrima.StylePriority.UseFont = false;
            this.txtDichiarazPrima.StylePriority.UseForeColor = false;
            this.txtDichiarazPrima.StylePriority.UseTextAlignment = false;
            this.txtDichiarazPrima.Text = "_";
            this.txtDichiarazPrima.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDichiarazPrima.WordWrap = false;
            // 
            // txtDichiarazNumero
            // 
            this.txtDichiarazNumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDichiarazNumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiarazNumero.Location = new System.Drawing.Point(592, 29);
            this.txtDichiarazNumero.Name = "txtDichiarazNumero";
            this.txtDichiarazNumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiarazNumero.Size = new System.Drawing.Size(108, 25);
            this.txtDichiarazNumero.StyleName = "xrControlStyle1";
            this.txtDichiarazNumero.StylePriority.UseFont = false;
            this.txtDichiarazNumero.StylePriority.UseForeColor = false;
            this.txtDichiarazNumero.StylePriority.UseTextAlignment = false;
            this.txtDichiarazNumero.Text = "_";
            this.txtDichiarazNumero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDichiarazNumero.WordWrap = false;
            // 
            // txtDichiarazVolume
            // 
            this.txtDichiarazVolume.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDichiarazVolume.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiarazVolume.Location = new System.Drawing.Point(397, 29);
            this.txtDichiarazVolume.Name = "txtDichiarazVolume";
            this.txtDichiarazVolume.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiarazVolume.Size = new System.Drawing.Size(92, 25);
            this.txtDichiarazVolume.StyleName = "xrControlStyle1";
            this.txtDichiarazVolume.StylePriority.UseFont = false;
            this.txtDichiarazVolume.StylePriority.UseForeColor = false;
            this.txtDichiarazVolume.StylePriority.UseTextAlignment = false;
            this.txtDichiarazVolume.Text = "_";
            this.txtDichiarazVolume.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDichiarazVolume.WordWrap = false;
            // 
            // txtDichiarazAnnoPrima
            // 
            this.txtDichiarazAnnoPrima.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDichiarazAnnoPrima.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiarazAnnoPrima.Location = new System.Drawing.Point(158, 29);
            this.txtDichiarazAnnoPrima.Name = "txtDichiarazAnnoPrima";
            this.txtDichiarazAnnoPrima.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiarazAnnoPrima.Size = new System.Drawing.Size(67, 25);
            this.txtDichiarazAnnoPrima.StyleName = "xrControlStyle1";
            this.txtDichiarazAnnoPrima.StylePriority.UseFont = false;
            this.txtDichiarazAnnoPrima.StylePriority.UseForeColor = false;
            this.txtDichiarazAnnoPrima.StylePriority.UseTextAlignment = false;
            this.txtDichiarazAnnoPrima.Text = "_";
            this.txtDichiarazAnnoPrima.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDichiarazAnnoPrima.WordWrap = false;
            // 
            // txtBeneficiariNr
            // 
            this.txtBeneficiariNr.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtBeneficiariNr.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtBeneficiariNr.Location = new System.Drawing.Point(158, 59);
            this.txtBeneficiariNr.Name = "txtBeneficiariNr";
            this.txtBeneficiariNr.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtBeneficiariNr.Size = new System.Drawing.Size(50, 25);
            this.txtBeneficiariNr.StyleName = "xrControlStyle1";
            this.txtBeneficiariNr.StylePriority.UseFont = false;
            this.txtBeneficiariNr.StylePriority.UseForeColor = false;
            this.txtBeneficiariNr.StylePriority.UseTextAlignment = false;
            this.txtBeneficiariNr.Text = "_";
            this.txtBeneficiariNr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtBeneficiariNr.WordWrap = false;
            // 
            // txtBeneficiariBenInv
            // 
            this.txtBeneficiariBenInv.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtBeneficiariBenInv.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtBeneficiariBenInv.Location = new System.Drawing.Point(676, 59);
            this.txtBeneficiariBenInv.Name = "txtBeneficiariBenInv";
            this.txtBeneficiariBenInv.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtBeneficiariBenInv.Size = new System.Drawing.Size(25, 25);
            this.txtBeneficiariBenInv.StyleName = "xrControlStyle1";
            this.txtBeneficiariBenInv.StylePriority.UseFont = false;
            this.txtBeneficiariBenInv.StylePriority.UseForeColor = false;
            this.txtBeneficiariBenInv.StylePriority.UseTextAlignment = false;
            this.txtBeneficiariBenInv.Text = "_";
            this.txtBeneficiariBenInv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtBeneficiariBenInv.WordWrap = false;
            // 
            // txtBeneficiariLegatari
            // 
            this.txtBeneficiariLegatari.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtBeneficiariLegatari.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtBeneficiariLegatari.Location = new System.Drawing.Point(375, 59);
            this.txtBeneficiariLegatari.Name = "txtBeneficiariLegatari";
            this.txtBeneficiariLegatari.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtBeneficiariLegatari.Size = new System.Drawing.Size(67, 25);
            this.txtBeneficiariLegatari.StyleName = "xrControlStyle1";
            this.txtBeneficiariLegatari.StylePriority.UseFont = false;
            this.txtBeneficiariLegatari.StylePriority.UseForeColor = false;
            this.txtBeneficiariLegatari.StylePriority.UseTextAlignment = false;
            this.txtBeneficiariLegatari.Text = "_";
            this.txtBeneficiariLegatari.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtBeneficiariLegatari.WordWrap = false;
            // 
            // txtDeCuiusStatoCivile
            // 
            this.txtDeCuiusStatoCivile.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusStatoCivile.Location = new System.Drawing.Point(677, 154);
            this.txtDeCuiusStatoCivile.Name = "txtDeCuiusStatoCivile";
            this.txtDeCuiusStatoCivile.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusStatoCivile.Size = new System.Drawing.Size(25, 25);
            this.txtDeCuiusStatoCivile.StyleName = "xrControlStyle1";
            this.txtDeCuiusStatoCivile.StylePriority.UseFont = false;
            this.txtDeCuiusStatoCivile.StylePriority.UseForeColor = false;
            this.txtDeCuiusStatoCivile.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusStatoCivile.Text = "_";
            this.txtDeCuiusStatoCivile.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDeCuiusStatoCivile.WordWrap = false;
            // 
            // txtDeCuiusResidEE
            // 
            this.txtDeCuiusResidEE.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusResidEE.Location = new System.Drawing.Point(393, 154);
            this.txtDeCuiusResidEE.Name = "txtDeCuiusResidEE";
            this.txtDeCuiusResidEE.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusResidEE.Size = new System.Drawing.Size(20, 25);
            this.txtDeCuiusResidEE.StyleName = "xrControlStyle1";
            this.txtDeCuiusResidEE.StylePriority.UseFont = false;
            this.txtDeCuiusResidEE.StylePriority.UseForeColor = false;
            this.txtDeCuiusResidEE.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusResidEE.Text = "_";
            this.txtDeCuiusResidEE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDeCuiusResidEE.WordWrap = false;
            // 
            // txtDeCuiusNascitaProv
            // 
            this.txtDeCuiusNascitaProv.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusNascitaProv.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusNascitaProv.Location = new System.Drawing.Point(642, 122);
            this.txtDeCuiusNascitaProv.Name = "txtDeCuiusNascitaProv";
            this.txtDeCuiusNascitaProv.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusNascitaProv.Size = new System.Drawing.Size(58, 25);
            this.txtDeCuiusNascitaProv.StyleName = "xrControlStyle1";
            this.txtDeCuiusNascitaProv.StylePriority.UseFont = false;
            this.txtDeCuiusNascitaProv.StylePriority.UseForeColor = false;
            this.txtDeCuiusNascitaProv.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusNascitaProv.Text = "_";
            this.txtDeCuiusNascitaProv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDeCuiusNascitaProv.WordWrap = false;
            // 
            // txtDeCuiusNascitaLuogo
            // 
            this.txtDeCuiusNascitaLuogo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusNascitaLuogo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusNascitaLuogo.Location = new System.Drawing.Point(233, 122);
            this.txtDeCuiusNascitaLuogo.Name = "txtDeCuiusNascitaLuogo";
            this.txtDeCuiusNascitaLuogo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusNascitaLuogo.Size = new System.Drawing.Size(383, 25);
            this.txtDeCuiusNascitaLuogo.StyleName = "xrControlStyle1";
            this.txtDeCuiusNascitaLuogo.StylePriority.UseFont = false;
            this.txtDeCuiusNascitaLuogo.StylePriority.UseForeColor = false;
            this.txtDeCuiusNascitaLuogo.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusNascitaLuogo.Text = "_";
            this.txtDeCuiusNascitaLuogo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDeCuiusNascitaLuogo.WordWrap = false;
            // 
            // txtDeCuiusCognome
            // 
            this.txtDeCuiusCognome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusCognome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusCognome.Location = new System.Drawing.Point(58, 92);
            this.txtDeCuiusCognome.Name = "txtDeCuiusCognome";
            this.txtDeCuiusCognome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusCognome.Size = new System.Drawing.Size(300, 25);
            this.txtDeCuiusCognome.StyleName = "xrControlStyle1";
            this.txtDeCuiusCognome.StylePriority.UseFont = false;
            this.txtDeCuiusCognome.StylePriority.UseForeColor = false;
            this.txtDeCuiusCognome.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusCognome.Text = "_";
            this.txtDeCuiusCognome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDeCuiusCognome.WordWrap = false;
            // 
            // txtDeCuiusNome
            // 
            this.txtDeCuiusNome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusNome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusNome.Location = new System.Drawing.Point(375, 92);
            this.txtDeCuiusNome.Name = "txtDeCuiusNome";
            this.txtDeCuiusNome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusNome.Size = new System.Drawing.Size(292, 25);
            this.txtDeCuiusNome.StyleName = "xrControlStyle1";
            this.txtDeCuiusNome.StylePriority.UseFont = false;
            this.txtDeCuiusNome.StylePriority.UseForeColor = false;
            this.txtDeCuiusNome.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusNome.Text = "_";
            this.txtDeCuiusNome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDeCuiusNome.WordWrap = false;
            // 
            // txtDeCuiusSesso
            // 
            this.txtDeCuiusSesso.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusSesso.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusSesso.Location = new System.Drawing.Point(676, 92);
            this.txtDeCuiusSesso.Name = "txtDeCuiusSesso";
            this.txtDeCuiusSesso.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusSesso.Size = new System.Drawing.Size(25, 25);
            this.txtDeCuiusSesso.StyleName = "xrControlStyle1";
            this.txtDeCuiusSesso.StylePriority.UseFont = false;
            this.txtDeCuiusSesso.StylePriority.UseForeColor = false;
            this.txtDeCuiusSesso.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusSesso.Text = "_";
            this.txtDeCuiusSesso.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDeCuiusSesso.WordWrap = false;
            // 
            // txtDeCuiusNascitaGG
            // 
            this.txtDeCuiusNascitaGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusNascitaGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusNascitaGG.Location = new System.Drawing.Point(64, 124);
            this.txtDeCuiusNascitaGG.Name = "txtDeCuiusNascitaGG";
            this.txtDeCuiusNascitaGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusNascitaGG.Size = new System.Drawing.Size(25, 25);
            this.txtDeCuiusNascitaGG.StyleName = "xrControlStyle1";
            this.txtDeCuiusNascitaGG.StylePriority.UseFont = false;
            this.txtDeCuiusNascitaGG.StylePriority.UseForeColor = false;
            this.txtDeCuiusNascitaGG.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusNascitaGG.Text = "_";
            this.txtDeCuiusNascitaGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDeCuiusNascitaGG.WordWrap = false;
            // 
            // txtDeCuiusNascitaMM
            // 
            this.txtDeCuiusNascitaMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusNascitaMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusNascitaMM.Location = new System.Drawing.Point(100, 124);
            this.txtDeCuiusNascitaMM.Name = "txtDeCuiusNascitaMM";
            this.txtDeCuiusNascitaMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusNascitaMM.Size = new System.Drawing.Size(25, 25);
            this.txtDeCuiusNascitaMM.StyleName = "xrControlStyle1";
            this.txtDeCuiusNascitaMM.StylePriority.UseFont = false;
            this.txtDeCuiusNascitaMM.StylePriority.UseForeColor = false;
            this.txtDeCuiusNascitaMM.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusNascitaMM.Text = "_";
            this.txtDeCuiusNascitaMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDeCuiusNascitaMM.WordWrap = false;
            // 
            // txtDeCuiusNascitaAA
            // 
            this.txtDeCuiusNascitaAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusNascitaAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusNascitaAA.Location = new System.Drawing.Point(150, 124);
            this.txtDeCuiusNascitaAA.Name = "txtDeCuiusNascitaAA";
            this.txtDeCuiusNascitaAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusNascitaAA.Size = new System.Drawing.Size(42, 25);
            this.txtDeCuiusNascitaAA.StyleName = "xrControlStyle1";
            this.txtDeCuiusNascitaAA.StylePriority.UseFont = false;
            this.txtDeCuiusNascitaAA.StylePriority.UseForeColor = false;
            this.txtDeCuiusNascitaAA.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusNascitaAA.Text = "_";
            this.txtDeCuiusNascitaAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDeCuiusNascitaAA.WordWrap = false;
            // 
            // txtDeCuiusMorteGG
            // 
            this.txtDeCuiusMorteGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusMorteGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusMorteGG.Location = new System.Drawing.Point(64, 156);
            this.txtDeCuiusMorteGG.Name = "txtDeCuiusMorteGG";
            this.txtDeCuiusMorteGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusMorteGG.Size = new System.Drawing.Size(25, 25);
            this.txtDeCuiusMorteGG.StyleName = "xrControlStyle1";
            this.txtDeCuiusMorteGG.StylePriority.UseFont = false;
            this.txtDeCuiusMorteGG.StylePriority.UseForeColor = false;
            this.txtDeCuiusMorteGG.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusMorteGG.Text = "_";
            this.txtDeCuiusMorteGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDeCuiusMorteGG.WordWrap = false;
            // 
            // txtDeCuiusMorteMM
            // 
            this.txtDeCuiusMorteMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusMorteMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusMorteMM.Location = new System.Drawing.Point(100, 156);
            this.txtDeCuiusMorteMM.Name = "txtDeCuiusMorteMM";
            this.txtDeCuiusMorteMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusMorteMM.Size = new System.Drawing.Size(25, 25);
            this.txtDeCuiusMorteMM.StyleName = "xrControlStyle1";
            this.txtDeCuiusMorteMM.StylePriority.UseFont = false;
            this.txtDeCuiusMorteMM.StylePriority.UseForeColor = false;
            this.txtDeCuiusMorteMM.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusMorteMM.Text = "_";
            this.txtDeCuiusMorteMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDeCuiusMorteMM.WordWrap = false;
            // 
            // txtDeCuiusMorteAA
            // 
            this.txtDeCuiusMorteAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtDeCuiusMorteAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDeCuiusMorteAA.Location = new System.Drawing.Point(150, 156);
            this.txtDeCuiusMorteAA.Name = "txtDeCuiusMorteAA";
            this.txtDeCuiusMorteAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDeCuiusMorteAA.Size = new System.Drawing.Size(42, 25);
            this.txtDeCuiusMorteAA.StyleName = "xrControlStyle1";
            this.txtDeCuiusMorteAA.StylePriority.UseFont = false;
            this.txtDeCuiusMorteAA.StylePriority.UseForeColor = false;
            this.txtDeCuiusMorteAA.StylePriority.UseTextAlignment = false;
            this.txtDeCuiusMorteAA.Text = "_";
            this.txtDeCuiusMorteAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDeCuiusMorteAA.WordWrap = false;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(383, 117);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(317, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseTextAlignment = false;
            this.txtCodiceFiscaleDeCuius.Text = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtCodiceFiscaleDeCuius});
            this.PageHeader.Height = 255;
            this.PageHeader.Name = "PageHeader";
            // 
            // SRDatiGenerali
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(0, 0, 0, 0);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            this.BeforePrint += new System.Drawing.Printing.PrintEventHandler(this.SubReportDatiGenerali_BeforePrint);
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();

        }

        #endregion
    }
}
