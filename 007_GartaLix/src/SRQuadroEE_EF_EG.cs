/*
 * Prints one page of a declaration as a DevExpress report: a page header holding one label for
 * CodiceFiscaleDefunto, and a detail band of small right-aligned labels placed at fixed
 * coordinates. The constructor builds that layout with "_" in every label. SetFields then copies
 * string values from the Fornitura's QuadroEE, QuadroEF and QuadroEG sections into the labels, and
 * recolours and restyles every detail label. FontStyleText is read only inside SetFields, so it
 * has to be assigned before SetFields is called.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;

namespace GartaLix
{
    public class SRQuadroEE_EF_EG : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Style that SetFields applies to the header label and to each detail label. Left unset,
        /// it is FontStyle.Regular, which replaces the Bold style the designer gives the labels.
        /// </summary>
        private FontStyle m_FontStyleText;

        private System.ComponentModel.IContainer components = null;
        private DevExpress.XtraReports.UI.DetailBand Detail;
        private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
        private DevExpress.XtraReports.UI.XRLabel txtEE1Totale;
        private DevExpress.XtraReports.UI.XRLabel txtEE5Totale;
        private DevExpress.XtraReports.UI.XRLabel txtEE6Totale;
        private DevExpress.XtraReports.UI.XRLabel txtEE7Totale;
        private DevExpress.XtraReports.UI.XRLabel txtEE2Totale;
        private DevExpress.XtraReports.UI.XRLabel txtEE3Totale;
        private DevExpress.XtraReports.UI.XRLabel txtEE4Totale;
        private DevExpress.XtraReports.UI.XRLabel txtEF7Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF4Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF5Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF6Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF3Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF1Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF2Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEE8Totale;
        private DevExpress.XtraReports.UI.XRLabel txtEF3Valore;
        private DevExpress.XtraReports.UI.XRLabel txtEF2Valore;
        private DevExpress.XtraReports.UI.XRLabel txtEF1Valore;
        private DevExpress.XtraReports.UI.XRLabel txtEF4Valore;
        private DevExpress.XtraReports.UI.XRLabel txtEF4Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEF9Valore;
        private DevExpress.XtraReports.UI.XRLabel txtEF11Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF8Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF9Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF10Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF19Importo;
        private DevExpress.XtraReports.UI.XRLabel txtEF16Copia;
        private DevExpress.XtraReports.UI.XRLabel txtEF18Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEF18Importo;
        private DevExpress.XtraReports.UI.XRLabel txtEF17Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEF17Importo;
        private DevExpress.XtraReports.UI.XRLabel txtEF16Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEF16Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF15Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEF15Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF14Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF12Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF13Imposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF24Sanzioni;
        private DevExpress.XtraReports.UI.XRLabel txtEF23Sanzioni;
        private DevExpress.XtraReports.UI.XRLabel txtEF20Sanzioni;
        private DevExpress.XtraReports.UI.XRLabel txtEF21Sanzioni;
        private DevExpress.XtraReports.UI.XRLabel txtEF22Sanzioni;
        private DevExpress.XtraReports.UI.XRLabel txtEF24Interessi;
        private DevExpress.XtraReports.UI.XRLabel txtEF23Interessi;
        private DevExpress.XtraReports.UI.XRLabel txtEF20Interessi;
        private DevExpress.XtraReports.UI.XRLabel txtEF21Interessi;
        private DevExpress.XtraReports.UI.XRLabel txtEF22Interessi;
        private DevExpress.XtraReports.UI.XRLabel txtEG8Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEG7Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEG6Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEG5Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEG4Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEG3Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEG2Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEG1Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEG10Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEG9Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEG11Numero;
        private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
        public DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
        private DevExpress.XtraReports.UI.XRLabel txtEF3BisImposta;
        private DevExpress.XtraReports.UI.XRLabel txtEF3BisValore;
        private DevExpress.XtraReports.UI.XRLabel txtEF10BisValore;
        private DevExpress.XtraReports.UI.XRLabel txtEF10BisImposta;

        /// <summary>
        /// Changing this after SetFields has run does not restyle labels that are already filled;
        /// call SetFields again to apply it.
        /// </summary>
        public FontStyle FontStyleText
        {
            get { return m_FontStyleText; }
            set { m_FontStyleText = value; }
        }

        /// <summary>
        /// After construction every detail label shows "_", and the header label shows its own
        /// name, until SetFields replaces them.
        /// </summary>
        public SRQuadroEE_EF_EG()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Requires pFornitura.Dichiarazione, its Frontespizio, the three Quadro objects and every
        /// nested section read below to be non-null. A null at any step throws
        /// NullReferenceException, leaving the labels before it filled and the rest unchanged.
        /// </summary>
        public void SetFields(Fornitura pFornitura)
        {
            Dichiarazione_SUC_TypeQuadroEE quadro_EE = new Dichiarazione_SUC_TypeQuadroEE();
            Dichiarazione_SUC_TypeQuadroEF quadro_EF = new Dichiarazione_SUC_TypeQuadroEF();
            Dichiarazione_SUC_TypeQuadroEG quadro_EG = new Dichiarazione_SUC_TypeQuadroEG();


            txtCodiceFiscaleDeCuius.Text = txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            // new Font(font, style) keeps the family and size (Arial 12) and swaps only the style.
            // This label sits in PageHeader, not Detail, so the loop at the end of the method
            // never reaches it and it has to be styled here.
            txtCodiceFiscaleDeCuius.Font = new Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleText);
            // Called after the text and font are set, so LabelSpaced receives the label's final
            // values together with the report's Bands and the PageHeader band kind.
            Utils.LabelSpaced(Bands, BandKind.PageHeader, txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);

            quadro_EE = pFornitura.Dichiarazione.QuadroEE;
            quadro_EF = pFornitura.Dichiarazione.QuadroEF;
            quadro_EG = pFornitura.Dichiarazione.QuadroEG;

            // Values are copied as strings exactly as supplied. Nothing here parses, formats or
            // adds them, so EE6 to EE8 print whatever the source holds, even if they disagree with
            // EE1 to EE5.
            txtEE1Totale.Text = quadro_EE.TotaleValoreImmobili;
            txtEE2Totale.Text = quadro_EE.TotaleValoreAziende;
            txtEE3Totale.Text = quadro_EE.TotaleValoreTitoli;
            txtEE4Totale.Text = quadro_EE.TotaleValoreAereiNavi;
            txtEE5Totale.Text = quadro_EE.TotaleValoreAltriBeni;
            txtEE6Totale.Text = quadro_EE.TotaleAttivo;
            txtEE7Totale.Text = quadro_EE.TotalePassivo;
            txtEE8Totale.Text = quadro_EE.TotaleValoreAsseEreditarioNetto;

            txtEF1Valore.Text = quadro_EF.SezioneI_ImpostaIpotecaria.ImpostaProporzionale.ImpostaProporzionale_Imponibile;
            txtEF1Imposta.Text = quadro_EF.SezioneI_ImpostaIpotecaria.ImpostaProporzionale.ImpostaProporzionale_Imposta;

            txtEF2Valore.Text = quadro_EF.SezioneI_ImpostaIpotecaria.AgevolazioneG.AgevolazioneG_Valore;
            txtEF2Imposta.Text = quadro_EF.SezioneI_ImpostaIpotecaria.AgevolazioneG.AgevolazioneG_Imposta;
            
            txtEF3Valore.Text = quadro_EF.SezioneI_ImpostaIpotecaria.AgevolazioneM.AgevolazioneM_Valore;
            txtEF3Imposta.Text = quadro_EF.SezioneI_ImpostaIpotecaria.AgevolazioneM.AgevolazioneM_Imposta;

            txtEF3BisValore.Text = quadro_EF.SezioneI_ImpostaIpotecaria.TrustDisab.TrustDisab_Valore;
            txtEF3BisImposta.Text = quadro_EF.SezioneI_ImpostaIpotecaria.TrustDisab.TrustDisab_Imposta;

            txtEF4Numero.Text = quadro_EF.SezioneI_ImpostaIpotecaria.PrimaCasa.PrimaCasa_Numero;
            txtEF4Valore.Text = quadro_EF.SezioneI_ImpostaIpotecaria.PrimaCasa.AgevolazionePX_Valore;
            txtEF4Imposta.Text = quadro_EF.SezioneI_ImpostaIpotecaria.PrimaCasa.PrimaCasa_Imposta;
            txtEF5Imposta.Text = quadro_EF.SezioneI_ImpostaIpotecaria.ImpostaIpotecariaDovuta;
            txtEF6Imposta.Text = quadro_EF.SezioneI_ImpostaIpotecaria.ImpostaIpotecariaVersata;
            txtEF7Imposta.Text = quadro_EF.SezioneI_ImpostaIpotecaria.CreditoImposta;
            txtEF8Imposta.Text = quadro_EF.SezioneI_ImpostaIpotecaria.ImpostaIpotecariaDaVersare;

            // Section II follows the same two-column layout: EF9 on y=293, EF10 (tax only) on
            // y=308, EF10 bis on y=323, and EF11 to EF14 in the tax column from y=338 down to
            // y=383.
            txtEF9Valore.Text = quadro_EF.SezioneII_ImpostaCatastale.ImpostaProporzionale.ImpostaProporzionale_Imponibile;
            txtEF9Imposta.Text = quadro_EF.SezioneII_ImpostaCatastale.ImpostaProporzionale.ImpostaProporzionale_Imposta;

            txtEF10Imposta.Text = quadro_EF.SezioneII_ImpostaCatastale.ImpostaCatastaleFissa;

            txtEF10BisValore.Text = quadro_EF.SezioneII_ImpostaCatastale.ImpostaCatastaleTrustDisab.ImpostaCatastaleTrustDisab_Valore;
            txtEF10BisImposta.Text = quadro_EF.SezioneII_ImpostaCatastale.ImpostaCatastaleTrustDisab.ImpostaCatastaleTrustDisab_Imposta;

            txtEF11Imposta.Text = quadro_EF.SezioneII_ImpostaCatastale.ImpostaCatastaleDovuta;
            txtEF12Imposta.Text = quadro_EF.SezioneII_ImpostaCatastale.ImpostaCatastaleVersata;
            txtEF13Imposta.Text = quadro_EF.SezioneII_ImpostaCatastale.CreditoImposta;
            txtEF14Imposta.Text = quadro_EF.SezioneII_ImpostaCatastale.ImpostaCatastaleDaVersare;

            // Sections III to V put counts in 33-wide labels at x=550 and amounts at x=597 or
            // x=608. EF16 also has a copy field at x=425. EF19 at x=608, y=515 holds the overall
            // total from QuadroEF.TotaleDaVersare.
            txtEF15Numero.Text = quadro_EF.SezioneIII_TassaIpotecaria.Circoscrizioni_Numero;
            txtEF15Imposta.Text = quadro_EF.SezioneIII_TassaIpotecaria.Circoscrizioni_Imposta;

            txtEF16Copia.Text = quadro_EF.SezioneIV_ImpostaBollo.ImpostaBollo_CopiaConforme;
            txtEF16Numero.Text = quadro_EF.SezioneIV_ImpostaBollo.Circoscrizioni_Numero;
            txtEF16Imposta.Text = quadro_EF.SezioneIV_ImpostaBollo.Circoscrizioni_Imposta;

            txtEF17Numero.Text = quadro_EF.SezioneV_TributiSpeciali.FormalitaIpotecarie.Circoscrizioni_Numero;
            txtEF17Importo.Text = quadro_EF.SezioneV_TributiSpeciali.FormalitaIpotecarie.Circoscrizioni_Importo;
            txtEF18Numero.Text = quadro_EF.SezioneV_TributiSpeciali.CopiaConforme.Pagine_Numero;
            txtEF18Importo.Text = quadro_EF.SezioneV_TributiSpeciali.CopiaConforme.CopiaConforme_Importo;

            txtEF19Importo.Text = quadro_EF.TotaleDaVersare;

            // Section VI pairs penalties at x=483 with interest at x=608. Rows 20 to 24 step 15
            // units down from y=545, so EF24 lands on y=605.
            txtEF20Sanzioni.Text = quadro_EF.SezioneVI_SanzioniInteressi.ImpostaIpotecaria.ImpostaIpotecaria_Sanzioni;
            txtEF20Interessi.Text = quadro_EF.SezioneVI_SanzioniInteressi.ImpostaIpotecaria.ImpostaIpotecaria_Interessi;
            txtEF21Sanzioni.Text = quadro_EF.SezioneVI_SanzioniInteressi.ImpostaCatastale.ImpostaCatastale_Sanzioni;
            txtEF21Interessi.Text = quadro_EF.SezioneVI_SanzioniInteressi.ImpostaCatastale.ImpostaCatastale_Interessi;
            txtEF22Sanzioni.Text = quadro_EF.SezioneVI_SanzioniInteressi.TassaIpotecaria.TassaIpotecaria_Sanzioni;
            txtEF22Interessi.Text = quadro_EF.SezioneVI_SanzioniInteressi.TassaIpotecaria.TassaIpotecaria_Interessi;
            txtEF23Sanzioni.Text = quadro_EF.SezioneVI_SanzioniInteressi.ImpostaBollo.ImpostaBollo_Sanzioni;
            txtEF23Interessi.Text = quadro_EF.SezioneVI_SanzioniInteressi.ImpostaBollo.ImpostaBollo_Interessi;
            txtEF24Sanzioni.Text = quadro_EF.SezioneVI_SanzioniInteressi.TotaleDaVersare.TotaleDaVersare_Sanzioni;
            txtEF24Interessi.Text = quadro_EF.SezioneVI_SanzioniInteressi.TotaleDaVersare.TotaleDaVersare_Interessi;

            // The eleven EG counts print in 25-wide labels at x=676, from y=637 down to y=787 in
            // steps of 15. Each EG row keeps its number on its own line.
            txtEG1Numero.Text = quadro_EG.DichSost.DichSostNum;
            txtEG2Numero.Text = quadro_EG.Testamento.TestamentoNum;
            txtEG3Numero.Text = quadro_EG.Inventario.InventarioNum;
            txtEG4Numero.Text = quadro_EG.CertificazioneImpostaVersataEstero.CertificazioneImpostaVersataEsteroNum;
            txtEG5Numero.Text = quadro_EG.DocumentiPassivita.DocumentiPassivitaNum;
            txtEG6Numero.Text = quadro_EG.AlberoGenealogico.AlberoGenealogicoNum;
            txtEG7Numero.Text = quadro_EG.DocumentiIdentita.DocumentiIdentitaNum;
            txtEG8Numero.Text = quadro_EG.Altro.AltroNum;
            txtEG9Numero.Text = quadro_EG.PrimaCasa.PrimaCasaNum;
            txtEG10Numero.Text = quadro_EG.AgevolazioniImposteIpocatastali.AgevolazioniImposteIpocatastaliNum;
            txtEG11Numero.Text = quadro_EG.RiduzioniImposteSuccessione.RiduzioniImposteSuccessioneNum;

            quadro_EE = null; quadro_EF = null; quadro_EG = null;

            // The exact-type test (GetType() ==) selects only plain XRLabel instances; a subclass
            // of XRLabel in the band would be skipped. Only Detail's controls are visited.
            foreach (Object obj in Detail.Controls)
                if (obj.GetType() == typeof(XRLabel))
                {
                    XRLabel xrlLabel = (XRLabel)obj;
                    // An empty value is replaced by one space, so the label still carries text
                    // instead of an empty string.
                    if (xrlLabel.Text == string.Empty)
                        xrlLabel.Text = " ";

                    // Replaces the designer's ControlText colour with black and rebuilds each font
                    // with m_FontStyleText, keeping Arial 8.25. For example, with FontStyleText
                    // left unset, every figure prints Arial 8.25 Regular.
                    xrlLabel.ForeColor = Color.Black;
                    xrlLabel.Font = new Font(xrlLabel.Font, m_FontStyleText);
                }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Each detail label is Arial 8.25 bold, top-right aligned and without word wrap. Its
        /// StylePriority flags are false, so the label's own font, colour and alignment override
        /// xrControlStyle1 (Arial 12, ActiveCaption). The Detail band is 830 high and the
        /// PageHeader 171. The labels are created and added to their bands between BeginInit and
        /// EndInit.
        /// </summary>
        private void InitializeComponent()
        {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtEF10BisValore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF10BisImposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF3BisImposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF3BisValore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEE1Totale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEE4Totale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEE3Totale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEE2Totale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEE7Totale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEE6Totale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEE5Totale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEE8Totale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF2Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF1Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF3Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF6Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF5Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF4Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF7Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF1Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF2Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF3Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF4Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF4Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF10Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF9Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF8Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF11Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF9Valore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF13Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF12Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF14Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF15Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF15Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF16Imposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF16Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF17Importo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF17Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF18Importo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF18Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF16Copia = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF19Importo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF22Interessi = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF21Interessi = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF20Interessi = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF23Interessi = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF24Interessi = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF22Sanzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF21Sanzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF20Sanzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF23Sanzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEF24Sanzioni = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG1Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG2Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG3Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG4Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG5Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG6Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG7Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG8Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG9Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG10Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEG11Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtEF10BisValore,
            this.txtEF10BisImposta,
            this.txtEF3BisImposta,
            this.txtEF3BisValore,
            this.txtEE1Totale,
            this.txtEE4Totale,
            this.txtEE3Totale,
            this.txtEE2Totale,
            this.txtEE7Totale,
            this.txtEE6Totale,
            this.txtEE5Totale,
            this.txtEE8Totale,
            this.txtEF2Imposta,
            this.txtEF1Imposta,
            this.txtEF3Imposta,
            this.txtEF6Imposta,
            this.txtEF5Imposta,
            this.txtEF4Imposta,
            this.txtEF7Imposta,
            this.txtEF1Valore,
            this.txtEF2Valore,
            this.txtEF3Valore,
            this.txtEF4Valore,
            this.txtEF4Numero,
            this.txtEF10Imposta,
            this.txtEF9Imposta,
            this.txtEF8Imposta,
            this.txtEF11Imposta,
            this.txtEF9Valore,
            this.txtEF13Imposta,
            this.txtEF12Imposta,
            this.txtEF14Imposta,
            this.txtEF15Imposta,
            this.txtEF15Numero,
            this.txtEF16Imposta,
            this.txtEF16Numero,
            this.txtEF17Importo,
            this.txtEF17Numero,
            this.txtEF18Importo,
            this.txtEF18Numero,
            this.txtEF16Copia,
            this.txtEF19Importo,
            this.txtEF22Interessi,
            this.txtEF21Interessi,
            this.txtEF20Interessi,
            this.txtEF23Interessi,
            this.txtEF24Interessi,
            this.txtEF22Sanzioni,
            this.txtEF21Sanzioni,
            this.txtEF20Sanzioni,
            this.txtEF23Sanzioni,
            this.txtEF24Sanzioni,
            this.txtEG1Numero,
            this.txtEG2Numero,
            this.txtEG3Numero,
            this.txtEG4Numero,
            this.txtEG5Numero,
            this.txtEG6Numero,
            this.txtEG7Numero,
            this.txtEG8Numero,
            this.txtEG9Numero,
            this.txtEG10Numero,
            this.txtEG11Numero});
            this.Detail.Height = 830;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtEF10BisValore
            // 
            this.txtEF10BisValore.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF10BisValore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF10BisValore.Location = new System.Drawing.Point(475, 323);
            this.txtEF10BisValore.Name = "txtEF10BisValore";
            this.txtEF10BisValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF10BisValore.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF10BisValore.Size = new System.Drawing.Size(90, 14);
            this.txtEF10BisValore.StyleName = "xrControlStyle1";
            this.txtEF10BisValore.StylePriority.UseFont = false;
            this.txtEF10BisValore.StylePriority.UseForeColor = false;
            this.txtEF10BisValore.StylePriority.UseTextAlignment = false;
            this.txtEF10BisValore.Text = "_";
            this.txtEF10BisValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF10BisValore.WordWrap = false;
            // 
            // txtEF10BisImposta
            // 
            this.txtEF10BisImposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF10BisImposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF10BisImposta.Location = new System.Drawing.Point(597, 323);
            this.txtEF10BisImposta.Name = "txtEF10BisImposta";
            this.txtEF10BisImposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF10BisImposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF10BisImposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF10BisImposta.StyleName = "xrControlStyle1";
            this.txtEF10BisImposta.StylePriority.UseFont = false;
            this.txtEF10BisImposta.StylePriority.UseForeColor = false;
            this.txtEF10BisImposta.StylePriority.UseTextAlignment = false;
            this.txtEF10BisImposta.Text = "_";
            this.txtEF10BisImposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF10BisImposta.WordWrap = false;
            // 
            // txtEF3BisImposta
            // 
            this.txtEF3BisImposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF3BisImposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF3BisImposta.Location = new System.Drawing.Point(597, 176);
            this.txtEF3BisImposta.Name = "txtEF3BisImposta";
            this.txtEF3BisImposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF3BisImposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF3BisImposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF3BisImposta.StyleName = "xrControlStyle1";
            this.txtEF3BisImposta.StylePriority.UseFont = false;
            this.txtEF3BisImposta.StylePriority.UseForeColor = false;
            this.txtEF3BisImposta.StylePriority.UseTextAlignment = false;
            this.txtEF3BisImposta.Text = "_";
            this.txtEF3BisImposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF3BisImposta.WordWrap = false;
            // 
            // txtEF3BisValore
            // 
            this.txtEF3BisValore.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF3BisValore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF3BisValore.Location = new System.Drawing.Point(475, 176);
            this.txtEF3BisValore.Name = "txtEF3BisValore";
            this.txtEF3BisValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF3BisValore.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF3BisValore.Size = new System.Drawing.Size(90, 14);
            this.txtEF3BisValore.StyleName = "xrControlStyle1";
            this.txtEF3BisValore.StylePriority.UseFont = false;
            this.txtEF3BisValore.StylePriority.UseForeColor = false;
            this.txtEF3BisValore.StylePriority.UseTextAlignment = false;
            this.txtEF3BisValore.Text = "_";
            this.txtEF3BisValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF3BisValore.WordWrap = false;
            // 
            // txtEE1Totale
            // 
            this.txtEE1Totale.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEE1Totale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEE1Totale.Location = new System.Drawing.Point(597, 0);
            this.txtEE1Totale.Name = "txtEE1Totale";
            this.txtEE1Totale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEE1Totale.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEE1Totale.Size = new System.Drawing.Size(90, 14);
            this.txtEE1Totale.StyleName = "xrControlStyle1";
            this.txtEE1Totale.StylePriority.UseFont = false;
            this.txtEE1Totale.StylePriority.UseForeColor = false;
            this.txtEE1Totale.StylePriority.UseTextAlignment = false;
            this.txtEE1Totale.Text = "_";
            this.txtEE1Totale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEE1Totale.WordWrap = false;
            // 
            // txtEE4Totale
            // 
            this.txtEE4Totale.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEE4Totale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEE4Totale.Location = new System.Drawing.Point(597, 41);
            this.txtEE4Totale.Name = "txtEE4Totale";
            this.txtEE4Totale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEE4Totale.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEE4Totale.Size = new System.Drawing.Size(90, 14);
            this.txtEE4Totale.StyleName = "xrControlStyle1";
            this.txtEE4Totale.StylePriority.UseFont = false;
            this.txtEE4Totale.StylePriority.UseForeColor = false;
            this.txtEE4Totale.StylePriority.UseTextAlignment = false;
            this.txtEE4Totale.Text = "_";
            this.txtEE4Totale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEE4Totale.WordWrap = false;
            // 
            // txtEE3Totale
            // 
            this.txtEE3Totale.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEE3Totale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEE3Totale.Location = new System.Drawing.Point(597, 26);
            this.txtEE3Totale.Name = "txtEE3Totale";
            this.txtEE3Totale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEE3Totale.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEE3Totale.Size = new System.Drawing.Size(90, 14);
            this.txtEE3Totale.StyleName = "xrControlStyle1";
            this.txtEE3Totale.StylePriority.UseFont = false;
            this.txtEE3Totale.StylePriority.UseForeColor = false;
            this.txtEE3Totale.StylePriority.UseTextAlignment = false;
            this.txtEE3Totale.Text = "_";
            this.txtEE3Totale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEE3Totale.WordWrap = false;
            // 
            // txtEE2Totale
            // 
            this.txtEE2Totale.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEE2Totale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEE2Totale.Location = new System.Drawing.Point(597, 14);
            this.txtEE2Totale.Name = "txtEE2Totale";
            this.txtEE2Totale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEE2Totale.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEE2Totale.Size = new System.Drawing.Size(90, 11);
            this.txtEE2Totale.StyleName = "xrControlStyle1";
            this.txtEE2Totale.StylePriority.UseFont = false;
            this.txtEE2Totale.StylePriority.UseForeColor = false;
            this.txtEE2Totale.StylePriority.UseTextAlignment = false;
            this.txtEE2Totale.Text = "_";
            this.txtEE2Totale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEE2Totale.WordWrap = false;
            // 
            // txtEE7Totale
            // 
            this.txtEE7Totale.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEE7Totale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEE7Totale.Location = new System.Drawing.Point(597, 84);
            this.txtEE7Totale.Name = "txtEE7Totale";
            this.txtEE7Totale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEE7Totale.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEE7Totale.Size = new System.Drawing.Size(90, 14);
            this.txtEE7Totale.StyleName = "xrControlStyle1";
            this.txtEE7Totale.StylePriority.UseFont = false;
            this.txtEE7Totale.StylePriority.UseForeColor = false;
            this.txtEE7Totale.StylePriority.UseTextAlignment = false;
            this.txtEE7Totale.Text = "_";
            this.txtEE7Totale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEE7Totale.WordWrap = false;
            // 
            // txtEE6Totale
            // 
            this.txtEE6Totale.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEE6Totale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEE6Totale.Location = new System.Drawing.Point(597, 70);
            this.txtEE6Totale.Name = "txtEE6Totale";
            this.txtEE6Totale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEE6Totale.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEE6Totale.Size = new System.Drawing.Size(90, 14);
            this.txtEE6Totale.StyleName = "xrControlStyle1";
            this.txtEE6Totale.StylePriority.UseFont = false;
            this.txtEE6Totale.StylePriority.UseForeColor = false;
            this.txtEE6Totale.StylePriority.UseTextAlignment = false;
            this.txtEE6Totale.Text = "_";
            this.txtEE6Totale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEE6Totale.WordWrap = false;
            // 
            // txtEE5Totale
            // 
            this.txtEE5Totale.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEE5Totale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEE5Totale.Location = new System.Drawing.Point(597, 56);
            this.txtEE5Totale.Name = "txtEE5Totale";
            this.txtEE5Totale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEE5Totale.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEE5Totale.Size = new System.Drawing.Size(90, 14);
            this.txtEE5Totale.StyleName = "xrControlStyle1";
            this.txtEE5Totale.StylePriority.UseFont = false;
            this.txtEE5Totale.StylePriority.UseForeColor = false;
            this.txtEE5Totale.StylePriority.UseTextAlignment = false;
            this.txtEE5Totale.Text = "_";
            this.txtEE5Totale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEE5Totale.WordWrap = false;
            // 
            // txtEE8Totale
            // 
            this.txtEE8Totale.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEE8Totale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEE8Totale.Location = new System.Drawing.Point(597, 98);
            this.txtEE8Totale.Name = "txtEE8Totale";
            this.txtEE8Totale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEE8Totale.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEE8Totale.Size = new System.Drawing.Size(90, 14);
            this.txtEE8Totale.StyleName = "xrControlStyle1";
            this.txtEE8Totale.StylePriority.UseFont = false;
            this.txtEE8Totale.StylePriority.UseForeColor = false;
            this.txtEE8Totale.StylePriority.UseTextAlignment = false;
            this.txtEE8Totale.Text = "_";
            this.txtEE8Totale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEE8Totale.WordWrap = false;
            // 
            // txtEF2Imposta
            // 
            this.txtEF2Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF2Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF2Imposta.Location = new System.Drawing.Point(597, 145);
            this.txtEF2Imposta.Name = "txtEF2Imposta";
            this.txtEF2Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF2Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF2Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF2Imposta.StyleName = "xrControlStyle1";
            this.txtEF2Imposta.StylePriority.UseFont = false;
            this.txtEF2Imposta.StylePriority.UseForeColor = false;
            this.txtEF2Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF2Imposta.Text = "_";
            this.txtEF2Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF2Imposta.WordWrap = false;
            // 
            // txtEF1Imposta
            // 
            this.txtEF1Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF1Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF1Imposta.Location = new System.Drawing.Point(597, 130);
            this.txtEF1Imposta.Name = "txtEF1Imposta";
            this.txtEF1Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF1Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF1Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF1Imposta.StyleName = "xrControlStyle1";
            this.txtEF1Imposta.StylePriority.UseFont = false;
            this.txtEF1Imposta.StylePriority.UseForeColor = false;
            this.txtEF1Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF1Imposta.Text = "_";
            this.txtEF1Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF1Imposta.WordWrap = false;
            // 
            // txtEF3Imposta
            // 
            this.txtEF3Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF3Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF3Imposta.Location = new System.Drawing.Point(597, 161);
            this.txtEF3Imposta.Name = "txtEF3Imposta";
            this.txtEF3Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF3Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF3Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF3Imposta.StyleName = "xrControlStyle1";
            this.txtEF3Imposta.StylePriority.UseFont = false;
            this.txtEF3Imposta.StylePriority.UseForeColor = false;
            this.txtEF3Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF3Imposta.Text = "_";
            this.txtEF3Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF3Imposta.WordWrap = false;
            // 
            // txtEF6Imposta
            // 
            this.txtEF6Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF6Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF6Imposta.Location = new System.Drawing.Point(597, 236);
            this.txtEF6Imposta.Name = "txtEF6Imposta";
            this.txtEF6Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF6Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF6Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF6Imposta.StyleName = "xrControlStyle1";
            this.txtEF6Imposta.StylePriority.UseFont = false;
            this.txtEF6Imposta.StylePriority.UseForeColor = false;
            this.txtEF6Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF6Imposta.Text = "_";
            this.txtEF6Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF6Imposta.WordWrap = false;
            // 
            // txtEF5Imposta
            // 
            this.txtEF5Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF5Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF5Imposta.Location = new System.Drawing.Point(597, 220);
            this.txtEF5Imposta.Name = "txtEF5Imposta";
            this.txtEF5Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF5Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF5Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF5Imposta.StyleName = "xrControlStyle1";
            this.txtEF5Imposta.StylePriority.UseFont = false;
            this.txtEF5Imposta.StylePriority.UseForeColor = false;
            this.txtEF5Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF5Imposta.Text = "_";
            this.txtEF5Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF5Imposta.WordWrap = false;
            // 
            // txtEF4Imposta
            // 
            this.txtEF4Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF4Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF4Imposta.Location = new System.Drawing.Point(597, 205);
            this.txtEF4Imposta.Name = "txtEF4Imposta";
            this.txtEF4Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF4Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF4Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF4Imposta.StyleName = "xrControlStyle1";
            this.txtEF4Imposta.StylePriority.UseFont = false;
            this.txtEF4Imposta.StylePriority.UseForeColor = false;
            this.txtEF4Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF4Imposta.Text = "_";
            this.txtEF4Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF4Imposta.WordWrap = false;
            // 
            // txtEF7Imposta
            // 
            this.txtEF7Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF7Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF7Imposta.Location = new System.Drawing.Point(597, 250);
            this.txtEF7Imposta.Name = "txtEF7Imposta";
            this.txtEF7Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF7Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF7Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF7Imposta.StyleName = "xrControlStyle1";
            this.txtEF7Imposta.StylePriority.UseFont = false;
            this.txtEF7Imposta.StylePriority.UseForeColor = false;
            this.txtEF7Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF7Imposta.Text = "_";
            this.txtEF7Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF7Imposta.WordWrap = false;
            // 
            // txtEF1Valore
            // 
            this.txtEF1Valore.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF1Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF1Valore.Location = new System.Drawing.Point(475, 130);
            this.txtEF1Valore.Name = "txtEF1Valore";
            this.txtEF1Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF1Valore.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF1Valore.Size = new System.Drawing.Size(90, 14);
            this.txtEF1Valore.StyleName = "xrControlStyle1";
            this.txtEF1Valore.StylePriority.UseFont = false;
            this.txtEF1Valore.StylePriority.UseForeColor = false;
            this.txtEF1Valore.StylePriority.UseTextAlignment = false;
            this.txtEF1Valore.Text = "_";
            this.txtEF1Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF1Valore.WordWrap = false;
            // 
            // txtEF2Valore
            // 
            this.txtEF2Valore.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF2Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF2Valore.Location = new System.Drawing.Point(475, 145);
            this.txtEF2Valore.Name = "txtEF2Valore";
            this.txtEF2Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF2Valore.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF2Valore.Size = new System.Drawing.Size(90, 14);
            this.txtEF2Valore.StyleName = "xrControlStyle1";
            this.txtEF2Valore.StylePriority.UseFont = false;
            this.txtEF2Valore.StylePriority.UseForeColor = false;
            this.txtEF2Valore.StylePriority.UseTextAlignment = false;
            this.txtEF2Valore.Text = "_";
            this.txtEF2Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF2Valore.WordWrap = false;
            // 
            // txtEF3Valore
            // 
            this.txtEF3Valore.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF3Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF3Valore.Location = new System.Drawing.Point(475, 161);
            this.txtEF3Valore.Name = "txtEF3Valore";
            this.txtEF3Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF3Valore.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF3Valore.Size = new System.Drawing.Size(90, 14);
            this.txtEF3Valore.StyleName = "xrControlStyle1";
            this.txtEF3Valore.StylePriority.UseFont = false;
            this.txtEF3Valore.StylePriority.UseForeColor = false;
            this.txtEF3Valore.StylePriority.UseTextAlignment = false;
            this.txtEF3Valore.Text = "_";
            this.txtEF3Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF3Valore.WordWrap = false;
            // 
            // txtEF4Valore
            // 
            this.txtEF4Valore.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF4Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF4Valore.Location = new System.Drawing.Point(475, 205);
            this.txtEF4Valore.Name = "txtEF4Valore";
            this.txtEF4Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF4Valore.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF4Valore.Size = new System.Drawing.Size(90, 14);
            this.txtEF4Valore.StyleName = "xrControlStyle1";
            this.txtEF4Valore.StylePriority.UseFont = false;
            this.txtEF4Valore.StylePriority.UseForeColor = false;
            this.txtEF4Valore.StylePriority.UseTextAlignment = false;
            this.txtEF4Valore.Text = "_";
            this.txtEF4Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF4Valore.WordWrap = false;
            // 
            // txtEF4Numero
            // 
            this.txtEF4Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF4Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF4Numero.Location = new System.Drawing.Point(408, 205);
            this.txtEF4Numero.Name = "txtEF4Numero";
            this.txtEF4Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF4Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF4Numero.Size = new System.Drawing.Size(33, 14);
            this.txtEF4Numero.StyleName = "xrControlStyle1";
            this.txtEF4Numero.StylePriority.UseFont = false;
            this.txtEF4Numero.StylePriority.UseForeColor = false;
            this.txtEF4Numero.StylePriority.UseTextAlignment = false;
            this.txtEF4Numero.Text = "_";
            this.txtEF4Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF4Numero.WordWrap = false;
            // 
            // txtEF10Imposta
            // 
            this.txtEF10Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF10Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF10Imposta.Location = new System.Drawing.Point(597, 308);
            this.txtEF10Imposta.Name = "txtEF10Imposta";
            this.txtEF10Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF10Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF10Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF10Imposta.StyleName = "xrControlStyle1";
            this.txtEF10Imposta.StylePriority.UseFont = false;
            this.txtEF10Imposta.StylePriority.UseForeColor = false;
            this.txtEF10Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF10Imposta.Text = "_";
            this.txtEF10Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF10Imposta.WordWrap = false;
            // 
            // txtEF9Imposta
            // 
            this.txtEF9Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF9Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF9Imposta.Location = new System.Drawing.Point(597, 293);
            this.txtEF9Imposta.Name = "txtEF9Imposta";
            this.txtEF9Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF9Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF9Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF9Imposta.StyleName = "xrControlStyle1";
            this.txtEF9Imposta.StylePriority.UseFont = false;
            this.txtEF9Imposta.StylePriority.UseForeColor = false;
            this.txtEF9Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF9Imposta.Text = "_";
            this.txtEF9Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF9Imposta.WordWrap = false;
            // 
            // txtEF8Imposta
            // 
            this.txtEF8Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF8Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF8Imposta.Location = new System.Drawing.Point(597, 265);
            this.txtEF8Imposta.Name = "txtEF8Imposta";
            this.txtEF8Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF8Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF8Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF8Imposta.StyleName = "xrControlStyle1";
            this.txtEF8Imposta.StylePriority.UseFont = false;
            this.txtEF8Imposta.StylePriority.UseForeColor = false;
            this.txtEF8Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF8Imposta.Text = "_";
            this.txtEF8Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF8Imposta.WordWrap = false;
            // 
            // txtEF11Imposta
            // 
            this.txtEF11Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF11Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF11Imposta.Location = new System.Drawing.Point(597, 338);
            this.txtEF11Imposta.Name = "txtEF11Imposta";
            this.txtEF11Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF11Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF11Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF11Imposta.StyleName = "xrControlStyle1";
            this.txtEF11Imposta.StylePriority.UseFont = false;
            this.txtEF11Imposta.StylePriority.UseForeColor = false;
            this.txtEF11Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF11Imposta.Text = "_";
            this.txtEF11Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF11Imposta.WordWrap = false;
            // 
            // txtEF9Valore
            // 
            this.txtEF9Valore.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF9Valore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF9Valore.Location = new System.Drawing.Point(475, 293);
            this.txtEF9Valore.Name = "txtEF9Valore";
            this.txtEF9Valore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF9Valore.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF9Valore.Size = new System.Drawing.Size(90, 14);
            this.txtEF9Valore.StyleName = "xrControlStyle1";
            this.txtEF9Valore.StylePriority.UseFont = false;
            this.txtEF9Valore.StylePriority.UseForeColor = false;
            this.txtEF9Valore.StylePriority.UseTextAlignment = false;
            this.txtEF9Valore.Text = "_";
            this.txtEF9Valore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF9Valore.WordWrap = false;
            // 
            // txtEF13Imposta
            // 
            this.txtEF13Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF13Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF13Imposta.Location = new System.Drawing.Point(597, 368);
            this.txtEF13Imposta.Name = "txtEF13Imposta";
            this.txtEF13Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF13Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF13Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF13Imposta.StyleName = "xrControlStyle1";
            this.txtEF13Imposta.StylePriority.UseFont = false;
            this.txtEF13Imposta.StylePriority.UseForeColor = false;
            this.txtEF13Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF13Imposta.Text = "_";
            this.txtEF13Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF13Imposta.WordWrap = false;
            // 
            // txtEF12Imposta
            // 
            this.txtEF12Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF12Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF12Imposta.Location = new System.Drawing.Point(597, 354);
            this.txtEF12Imposta.Name = "txtEF12Imposta";
            this.txtEF12Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF12Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF12Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF12Imposta.StyleName = "xrControlStyle1";
            this.txtEF12Imposta.StylePriority.UseFont = false;
            this.txtEF12Imposta.StylePriority.UseForeColor = false;
            this.txtEF12Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF12Imposta.Text = "_";
            this.txtEF12Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF12Imposta.WordWrap = false;
            // 
            // txtEF14Imposta
            // 
            this.txtEF14Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF14Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF14Imposta.Location = new System.Drawing.Point(597, 383);
            this.txtEF14Imposta.Name = "txtEF14Imposta";
            this.txtEF14Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF14Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF14Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF14Imposta.StyleName = "xrControlStyle1";
            this.txtEF14Imposta.StylePriority.UseFont = false;
            this.txtEF14Imposta.StylePriority.UseForeColor = false;
            this.txtEF14Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF14Imposta.Text = "_";
            this.txtEF14Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF14Imposta.WordWrap = false;
            // 
            // txtEF15Imposta
            // 
            this.txtEF15Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF15Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF15Imposta.Location = new System.Drawing.Point(597, 410);
            this.txtEF15Imposta.Name = "txtEF15Imposta";
            this.txtEF15Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF15Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF15Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF15Imposta.StyleName = "xrControlStyle1";
            this.txtEF15Imposta.StylePriority.UseFont = false;
            this.txtEF15Imposta.StylePriority.UseForeColor = false;
            this.txtEF15Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF15Imposta.Text = "_";
            this.txtEF15Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF15Imposta.WordWrap = false;
            // 
            // txtEF15Numero
            // 
            this.txtEF15Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF15Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF15Numero.Location = new System.Drawing.Point(550, 410);
            this.txtEF15Numero.Name = "txtEF15Numero";
            this.txtEF15Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF15Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF15Numero.Size = new System.Drawing.Size(33, 14);
            this.txtEF15Numero.StyleName = "xrControlStyle1";
            this.txtEF15Numero.StylePriority.UseFont = false;
            this.txtEF15Numero.StylePriority.UseForeColor = false;
            this.txtEF15Numero.StylePriority.UseTextAlignment = false;
            this.txtEF15Numero.Text = "_";
            this.txtEF15Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF15Numero.WordWrap = false;
            // 
            // txtEF16Imposta
            // 
            this.txtEF16Imposta.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF16Imposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF16Imposta.Location = new System.Drawing.Point(597, 441);
            this.txtEF16Imposta.Name = "txtEF16Imposta";
            this.txtEF16Imposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF16Imposta.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF16Imposta.Size = new System.Drawing.Size(90, 14);
            this.txtEF16Imposta.StyleName = "xrControlStyle1";
            this.txtEF16Imposta.StylePriority.UseFont = false;
            this.txtEF16Imposta.StylePriority.UseForeColor = false;
            this.txtEF16Imposta.StylePriority.UseTextAlignment = false;
            this.txtEF16Imposta.Text = "_";
            this.txtEF16Imposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF16Imposta.WordWrap = false;
            // 
            // txtEF16Numero
            // 
            this.txtEF16Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF16Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF16Numero.Location = new System.Drawing.Point(550, 441);
            this.txtEF16Numero.Name = "txtEF16Numero";
            this.txtEF16Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF16Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF16Numero.Size = new System.Drawing.Size(33, 14);
            this.txtEF16Numero.StyleName = "xrControlStyle1";
            this.txtEF16Numero.StylePriority.UseFont = false;
            this.txtEF16Numero.StylePriority.UseForeColor = false;
            this.txtEF16Numero.StylePriority.UseTextAlignment = false;
            this.txtEF16Numero.Text = "_";
            this.txtEF16Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF16Numero.WordWrap = false;
            // 
            // txtEF17Importo
            // 
            this.txtEF17Importo.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF17Importo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF17Importo.Location = new System.Drawing.Point(608, 471);
            this.txtEF17Importo.Name = "txtEF17Importo";
            this.txtEF17Importo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF17Importo.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF17Importo.Size = new System.Drawing.Size(90, 14);
            this.txtEF17Importo.StyleName = "xrControlStyle1";
            this.txtEF17Importo.StylePriority.UseFont = false;
            this.txtEF17Importo.StylePriority.UseForeColor = false;
            this.txtEF17Importo.StylePriority.UseTextAlignment = false;
            this.txtEF17Importo.Text = "_";
            this.txtEF17Importo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF17Importo.WordWrap = false;
            // 
            // txtEF17Numero
            // 
            this.txtEF17Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF17Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF17Numero.Location = new System.Drawing.Point(550, 471);
            this.txtEF17Numero.Name = "txtEF17Numero";
            this.txtEF17Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF17Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF17Numero.Size = new System.Drawing.Size(33, 14);
            this.txtEF17Numero.StyleName = "xrControlStyle1";
            this.txtEF17Numero.StylePriority.UseFont = false;
            this.txtEF17Numero.StylePriority.UseForeColor = false;
            this.txtEF17Numero.StylePriority.UseTextAlignment = false;
            this.txtEF17Numero.Text = "_";
            this.txtEF17Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF17Numero.WordWrap = false;
            // 
            // txtEF18Importo
            // 
            this.txtEF18Importo.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF18Importo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF18Importo.Location = new System.Drawing.Point(608, 501);
            this.txtEF18Importo.Name = "txtEF18Importo";
            this.txtEF18Importo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF18Importo.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF18Importo.Size = new System.Drawing.Size(90, 14);
            this.txtEF18Importo.StyleName = "xrControlStyle1";
            this.txtEF18Importo.StylePriority.UseFont = false;
            this.txtEF18Importo.StylePriority.UseForeColor = false;
            this.txtEF18Importo.StylePriority.UseTextAlignment = false;
            this.txtEF18Importo.Text = "_";
            this.txtEF18Importo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF18Importo.WordWrap = false;
            // 
            // txtEF18Numero
            // 
            this.txtEF18Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF18Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF18Numero.Location = new System.Drawing.Point(550, 501);
            this.txtEF18Numero.Name = "txtEF18Numero";
            this.txtEF18Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF18Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF18Numero.Size = new System.Drawing.Size(33, 14);
            this.txtEF18Numero.StyleName = "xrControlStyle1";
            this.txtEF18Numero.StylePriority.UseFont = false;
            this.txtEF18Numero.StylePriority.UseForeColor = false;
            this.txtEF18Numero.StylePriority.UseTextAlignment = false;
            this.txtEF18Numero.Text = "_";
            this.txtEF18Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF18Numero.WordWrap = false;
            // 
            // txtEF16Copia
            // 
            this.txtEF16Copia.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF16Copia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF16Copia.Location = new System.Drawing.Point(425, 441);
            this.txtEF16Copia.Name = "txtEF16Copia";
            this.txtEF16Copia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF16Copia.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF16Copia.Size = new System.Drawing.Size(33, 14);
            this.txtEF16Copia.StyleName = "xrControlStyle1";
            this.txtEF16Copia.StylePriority.UseFont = false;
            this.txtEF16Copia.StylePriority.UseForeColor = false;
            this.txtEF16Copia.StylePriority.UseTextAlignment = false;
            this.txtEF16Copia.Text = "_";
            this.txtEF16Copia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF16Copia.WordWrap = false;
            // 
            // txtEF19Importo
            // 
            this.txtEF19Importo.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF19Importo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF19Importo.Location = new System.Drawing.Point(608, 515);
            this.txtEF19Importo.Name = "txtEF19Importo";
            this.txtEF19Importo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF19Importo.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF19Importo.Size = new System.Drawing.Size(90, 14);
            this.txtEF19Importo.StyleName = "xrControlStyle1";
            this.txtEF19Importo.StylePriority.UseFont = false;
            this.txtEF19Importo.StylePriority.UseForeColor = false;
            this.txtEF19Importo.StylePriority.UseTextAlignment = false;
            this.txtEF19Importo.Text = "_";
            this.txtEF19Importo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF19Importo.WordWrap = false;
            // 
            // txtEF22Interessi
            // 
            this.txtEF22Interessi.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF22Interessi.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF22Interessi.Location = new System.Drawing.Point(608, 575);
            this.txtEF22Interessi.Name = "txtEF22Interessi";
            this.txtEF22Interessi.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF22Interessi.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF22Interessi.Size = new System.Drawing.Size(90, 14);
            this.txtEF22Interessi.StyleName = "xrControlStyle1";
            this.txtEF22Interessi.StylePriority.UseFont = false;
            this.txtEF22Interessi.StylePriority.UseForeColor = false;
            this.txtEF22Interessi.StylePriority.UseTextAlignment = false;
            this.txtEF22Interessi.Text = "_";
            this.txtEF22Interessi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF22Interessi.WordWrap = false;
            // 
            // txtEF21Interessi
            // 
            this.txtEF21Interessi.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF21Interessi.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF21Interessi.Location = new System.Drawing.Point(608, 560);
            this.txtEF21Interessi.Name = "txtEF21Interessi";
            this.txtEF21Interessi.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF21Interessi.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF21Interessi.Size = new System.Drawing.Size(90, 14);
            this.txtEF21Interessi.StyleName = "xrControlStyle1";
            this.txtEF21Interessi.StylePriority.UseFont = false;
            this.txtEF21Interessi.StylePriority.UseForeColor = false;
            this.txtEF21Interessi.StylePriority.UseTextAlignment = false;
            this.txtEF21Interessi.Text = "_";
            this.txtEF21Interessi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF21Interessi.WordWrap = false;
            // 
            // txtEF20Interessi
            // 
            this.txtEF20Interessi.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF20Interessi.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF20Interessi.Location = new System.Drawing.Point(608, 545);
            this.txtEF20Interessi.Name = "txtEF20Interessi";
            this.txtEF20Interessi.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF20Interessi.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF20Interessi.Size = new System.Drawing.Size(90, 14);
            this.txtEF20Interessi.StyleName = "xrControlStyle1";
            this.txtEF20Interessi.StylePriority.UseFont = false;
            this.txtEF20Interessi.StylePriority.UseForeColor = false;
            this.txtEF20Interessi.StylePriority.UseTextAlignment = false;
            this.txtEF20Interessi.Text = "_";
            this.txtEF20Interessi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF20Interessi.WordWrap = false;
            // 
            // txtEF23Interessi
            // 
            this.txtEF23Interessi.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF23Interessi.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF23Interessi.Location = new System.Drawing.Point(608, 590);
            this.txtEF23Interessi.Name = "txtEF23Interessi";
            this.txtEF23Interessi.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF23Interessi.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF23Interessi.Size = new System.Drawing.Size(90, 14);
            this.txtEF23Interessi.StyleName = "xrControlStyle1";
            this.txtEF23Interessi.StylePriority.UseFont = false;
            this.txtEF23Interessi.StylePriority.UseForeColor = false;
            this.txtEF23Interessi.StylePriority.UseTextAlignment = false;
            this.txtEF23Interessi.Text = "_";
            this.txtEF23Interessi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF23Interessi.WordWrap = false;
            // 
            // txtEF24Interessi
            // 
            this.txtEF24Interessi.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF24Interessi.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF24Interessi.Location = new System.Drawing.Point(608, 605);
            this.txtEF24Interessi.Name = "txtEF24Interessi";
            this.txtEF24Interessi.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF24Interessi.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF24Interessi.Size = new System.Drawing.Size(90, 14);
            this.txtEF24Interessi.StyleName = "xrControlStyle1";
            this.txtEF24Interessi.StylePriority.UseFont = false;
            this.txtEF24Interessi.StylePriority.UseForeColor = false;
            this.txtEF24Interessi.StylePriority.UseTextAlignment = false;
            this.txtEF24Interessi.Text = "_";
            this.txtEF24Interessi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF24Interessi.WordWrap = false;
            // 
            // txtEF22Sanzioni
            // 
            this.txtEF22Sanzioni.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF22Sanzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF22Sanzioni.Location = new System.Drawing.Point(483, 575);
            this.txtEF22Sanzioni.Name = "txtEF22Sanzioni";
            this.txtEF22Sanzioni.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF22Sanzioni.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF22Sanzioni.Size = new System.Drawing.Size(90, 14);
            this.txtEF22Sanzioni.StyleName = "xrControlStyle1";
            this.txtEF22Sanzioni.StylePriority.UseFont = false;
            this.txtEF22Sanzioni.StylePriority.UseForeColor = false;
            this.txtEF22Sanzioni.StylePriority.UseTextAlignment = false;
            this.txtEF22Sanzioni.Text = "_";
            this.txtEF22Sanzioni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF22Sanzioni.WordWrap = false;
            // 
            // txtEF21Sanzioni
            // 
            this.txtEF21Sanzioni.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF21Sanzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF21Sanzioni.Location = new System.Drawing.Point(483, 560);
            this.txtEF21Sanzioni.Name = "txtEF21Sanzioni";
            this.txtEF21Sanzioni.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF21Sanzioni.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF21Sanzioni.Size = new System.Drawing.Size(90, 14);
            this.txtEF21Sanzioni.StyleName = "xrControlStyle1";
            this.txtEF21Sanzioni.StylePriority.UseFont = false;
            this.txtEF21Sanzioni.StylePriority.UseForeColor = false;
            this.txtEF21Sanzioni.StylePriority.UseTextAlignment = false;
            this.txtEF21Sanzioni.Text = "_";
            this.txtEF21Sanzioni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF21Sanzioni.WordWrap = false;
            // 
            // txtEF20Sanzioni
            // 
            this.txtEF20Sanzioni.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF20Sanzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF20Sanzioni.Location = new System.Drawing.Point(483, 545);
            this.txtEF20Sanzioni.Name = "txtEF20Sanzioni";
            this.txtEF20Sanzioni.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF20Sanzioni.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF20Sanzioni.Size = new System.Drawing.Size(90, 14);
            this.txtEF20Sanzioni.StyleName = "xrControlStyle1";
            this.txtEF20Sanzioni.StylePriority.UseFont = false;
            this.txtEF20Sanzioni.StylePriority.UseForeColor = false;
            this.txtEF20Sanzioni.StylePriority.UseTextAlignment = false;
            this.txtEF20Sanzioni.Text = "_";
            this.txtEF20Sanzioni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF20Sanzioni.WordWrap = false;
            // 
            // txtEF23Sanzioni
            // 
            this.txtEF23Sanzioni.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF23Sanzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF23Sanzioni.Location = new System.Drawing.Point(483, 590);
            this.txtEF23Sanzioni.Name = "txtEF23Sanzioni";
            this.txtEF23Sanzioni.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF23Sanzioni.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF23Sanzioni.Size = new System.Drawing.Size(90, 14);
            this.txtEF23Sanzioni.StyleName = "xrControlStyle1";
            this.txtEF23Sanzioni.StylePriority.UseFont = false;
            this.txtEF23Sanzioni.StylePriority.UseForeColor = false;
            this.txtEF23Sanzioni.StylePriority.UseTextAlignment = false;
            this.txtEF23Sanzioni.Text = "_";
            this.txtEF23Sanzioni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF23Sanzioni.WordWrap = false;
            // 
            // txtEF24Sanzioni
            // 
            this.txtEF24Sanzioni.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEF24Sanzioni.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEF24Sanzioni.Location = new System.Drawing.Point(483, 605);
            this.txtEF24Sanzioni.Name = "txtEF24Sanzioni";
            this.txtEF24Sanzioni.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEF24Sanzioni.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEF24Sanzioni.Size = new System.Drawing.Size(90, 14);
            this.txtEF24Sanzioni.StyleName = "xrControlStyle1";
            this.txtEF24Sanzioni.StylePriority.UseFont = false;
            this.txtEF24Sanzioni.StylePriority.UseForeColor = false;
            this.txtEF24Sanzioni.StylePriority.UseTextAlignment = false;
            this.txtEF24Sanzioni.Text = "_";
            this.txtEF24Sanzioni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEF24Sanzioni.WordWrap = false;
            // 
            // txtEG1Numero
            // 
            this.txtEG1Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG1Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG1Numero.Location = new System.Drawing.Point(676, 637);
            this.txtEG1Numero.Name = "txtEG1Numero";
            this.txtEG1Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG1Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG1Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG1Numero.StyleName = "xrControlStyle1";
            this.txtEG1Numero.StylePriority.UseFont = false;
            this.txtEG1Numero.StylePriority.UseForeColor = false;
            this.txtEG1Numero.StylePriority.UseTextAlignment = false;
            this.txtEG1Numero.Text = "_";
            this.txtEG1Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG1Numero.WordWrap = false;
            // 
            // txtEG2Numero
            // 
            this.txtEG2Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG2Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG2Numero.Location = new System.Drawing.Point(676, 652);
            this.txtEG2Numero.Name = "txtEG2Numero";
            this.txtEG2Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG2Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG2Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG2Numero.StyleName = "xrControlStyle1";
            this.txtEG2Numero.StylePriority.UseFont = false;
            this.txtEG2Numero.StylePriority.UseForeColor = false;
            this.txtEG2Numero.StylePriority.UseTextAlignment = false;
            this.txtEG2Numero.Text = "_";
            this.txtEG2Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG2Numero.WordWrap = false;
            // 
            // txtEG3Numero
            // 
            this.txtEG3Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG3Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG3Numero.Location = new System.Drawing.Point(676, 667);
            this.txtEG3Numero.Name = "txtEG3Numero";
            this.txtEG3Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG3Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG3Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG3Numero.StyleName = "xrControlStyle1";
            this.txtEG3Numero.StylePriority.UseFont = false;
            this.txtEG3Numero.StylePriority.UseForeColor = false;
            this.txtEG3Numero.StylePriority.UseTextAlignment = false;
            this.txtEG3Numero.Text = "_";
            this.txtEG3Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG3Numero.WordWrap = false;
            // 
            // txtEG4Numero
            // 
            this.txtEG4Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG4Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG4Numero.Location = new System.Drawing.Point(676, 682);
            this.txtEG4Numero.Name = "txtEG4Numero";
            this.txtEG4Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG4Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG4Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG4Numero.StyleName = "xrControlStyle1";
            this.txtEG4Numero.StylePriority.UseFont = false;
            this.txtEG4Numero.StylePriority.UseForeColor = false;
            this.txtEG4Numero.StylePriority.UseTextAlignment = false;
            this.txtEG4Numero.Text = "_";
            this.txtEG4Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG4Numero.WordWrap = false;
            // 
            // txtEG5Numero
            // 
            this.txtEG5Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG5Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG5Numero.Location = new System.Drawing.Point(676, 697);
            this.txtEG5Numero.Name = "txtEG5Numero";
            this.txtEG5Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG5Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG5Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG5Numero.StyleName = "xrControlStyle1";
            this.txtEG5Numero.StylePriority.UseFont = false;
            this.txtEG5Numero.StylePriority.UseForeColor = false;
            this.txtEG5Numero.StylePriority.UseTextAlignment = false;
            this.txtEG5Numero.Text = "_";
            this.txtEG5Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG5Numero.WordWrap = false;
            // 
            // txtEG6Numero
            // 
            this.txtEG6Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG6Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG6Numero.Location = new System.Drawing.Point(676, 712);
            this.txtEG6Numero.Name = "txtEG6Numero";
            this.txtEG6Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG6Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG6Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG6Numero.StyleName = "xrControlStyle1";
            this.txtEG6Numero.StylePriority.UseFont = false;
            this.txtEG6Numero.StylePriority.UseForeColor = false;
            this.txtEG6Numero.StylePriority.UseTextAlignment = false;
            this.txtEG6Numero.Text = "_";
            this.txtEG6Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG6Numero.WordWrap = false;
            // 
            // txtEG7Numero
            // 
            this.txtEG7Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG7Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG7Numero.Location = new System.Drawing.Point(676, 727);
            this.txtEG7Numero.Name = "txtEG7Numero";
            this.txtEG7Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG7Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG7Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG7Numero.StyleName = "xrControlStyle1";
            this.txtEG7Numero.StylePriority.UseFont = false;
            this.txtEG7Numero.StylePriority.UseForeColor = false;
            this.txtEG7Numero.StylePriority.UseTextAlignment = false;
            this.txtEG7Numero.Text = "_";
            this.txtEG7Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG7Numero.WordWrap = false;
            // 
            // txtEG8Numero
            // 
            this.txtEG8Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG8Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG8Numero.Location = new System.Drawing.Point(676, 742);
            this.txtEG8Numero.Name = "txtEG8Numero";
            this.txtEG8Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG8Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG8Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG8Numero.StyleName = "xrControlStyle1";
            this.txtEG8Numero.StylePriority.UseFont = false;
            this.txtEG8Numero.StylePriority.UseForeColor = false;
            this.txtEG8Numero.StylePriority.UseTextAlignment = false;
            this.txtEG8Numero.Text = "_";
            this.txtEG8Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG8Numero.WordWrap = false;
            // 
            // txtEG9Numero
            // 
            this.txtEG9Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG9Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG9Numero.Location = new System.Drawing.Point(676, 757);
            this.txtEG9Numero.Name = "txtEG9Numero";
            this.txtEG9Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG9Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG9Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG9Numero.StyleName = "xrControlStyle1";
            this.txtEG9Numero.StylePriority.UseFont = false;
            this.txtEG9Numero.StylePriority.UseForeColor = false;
            this.txtEG9Numero.StylePriority.UseTextAlignment = false;
            this.txtEG9Numero.Text = "_";
            this.txtEG9Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG9Numero.WordWrap = false;
            // 
            // txtEG10Numero
            // 
            this.txtEG10Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG10Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG10Numero.Location = new System.Drawing.Point(676, 772);
            this.txtEG10Numero.Name = "txtEG10Numero";
            this.txtEG10Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG10Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG10Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG10Numero.StyleName = "xrControlStyle1";
            this.txtEG10Numero.StylePriority.UseFont = false;
            this.txtEG10Numero.StylePriority.UseForeColor = false;
            this.txtEG10Numero.StylePriority.UseTextAlignment = false;
            this.txtEG10Numero.Text = "_";
            this.txtEG10Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG10Numero.WordWrap = false;
            // 
            // txtEG11Numero
            // 
            this.txtEG11Numero.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEG11Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEG11Numero.Location = new System.Drawing.Point(676, 787);
            this.txtEG11Numero.Name = "txtEG11Numero";
            this.txtEG11Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEG11Numero.ProcessNullValues = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink;
            this.txtEG11Numero.Size = new System.Drawing.Size(25, 14);
            this.txtEG11Numero.StyleName = "xrControlStyle1";
            this.txtEG11Numero.StylePriority.UseFont = false;
            this.txtEG11Numero.StylePriority.UseForeColor = false;
            this.txtEG11Numero.StylePriority.UseTextAlignment = false;
            this.txtEG11Numero.Text = "_";
            this.txtEG11Numero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight;
            this.txtEG11Numero.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtCodiceFiscaleDeCuius});
            this.PageHeader.Height = 171;
            this.PageHeader.Name = "PageHeader";
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(250, 70);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(392, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.Text = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // SRQuadroEE_EF_EG
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 49, 20, 21);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();
        }
    }
}
