/*
 * Fills one page of the EH form: the page header with the deceased's tax code and a module number,
 * and the detail band with section III (tax credit and purchase/sale registration details) and, on
 * the first module only, section IV (exemptions, flags and reductions). The constructor builds the
 * fixed-position layout with "_" placeholders. The caller should set FontStyleText and then call
 * SetFields once per page, passing -1 for the first module or an index into QuadroEH.Modulo.
 * SetFields copies values from the Fornitura object into the labels, then normalizes every detail
 * label's text, colour, font and wrapping. It reports whether any section data was present.
 */
namespace GartaLix
{
    using DevExpress.XtraReports.UI;
    using DevExpress.XtraPrinting;
    using System;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Drawing;
    using System.Xml.Serialization;
    using System.Reflection;
    using System.Windows.Forms;
    /// <summary>
    /// QUADRO EH
    /// </summary>
    public class SRQuadroEH_d : XtraReport
    {
        /// <summary>
        /// Style applied by SetFields to every font it rebuilds. Its default is FontStyle.Regular,
        /// which replaces the Bold set in InitializeComponent unless the caller assigns another
        /// style first.
        /// </summary>
        private FontStyle m_FontStyleText;

        private System.ComponentModel.IContainer components;
        /// <summary>
        /// The only public label; it sits in the page header with txtModulo, so the loop at the end
        /// of SetFields does not restyle it.
        /// </summary>
        public XRLabel txtCodiceFiscaleDeCuius;
        private XRLabel txtModulo;
        private XRLabel txtSezIIIImpSerie;
        private XRLabel txtSezIIIImpUfficio;
        private XRLabel txtGiaRidottiUfficio;
        private XRLabel txtSezIIIImpSottonumero;
        private XRLabel txtSezIIIImpNumero;
        private XRLabel txtSezIIIImposta;
        private XRLabel txtSezIIIVenditaGG;
        private XRLabel txtSezIIIVenditaMM;
        private XRLabel txtSezIIIVenditaAA;
        private XRLabel txtSezIIIVenditaSottonumero;
        private XRLabel txtSezIIIVenditaNumero;
        private XRLabel txtSezIIIVenditaSerie;
        private XRLabel txtSezIIIVenditaUfficio;
        private XRLabel txtSezIIITipoImposta;
        private XRLabel txtSezIIIImpGG;
        private XRLabel txtSezIIIImpMM;
        private XRLabel txtSezIIIImpAA;
        private XRLabel txtGiaRidottiVolume;
        private XRLabel txtGiaRidottiAnno;
        private XRLabel txtGiaRidottiNumero;
        private XRLabel txtFlagAgevQ;
        private XRLabel txtFlagAgevE;
        private XRLabel txtFlagAgevD;
        private XRLabel txtFlagAgevC;
        private XRLabel txtSezIVAgevLGG;
        private XRLabel txtSezIVAgevLMM;
        private XRLabel txtSezIVAgevLAA;
        private XRLabel txtSezIVAgevLProtocollo;
        private XRLabel txtSezIVFlagAgevL;
        private XRLabel txtSezIVAgevAGG;
        private XRLabel txtSezIVAgevAMM;
        private XRLabel txtSezIVAgevAAA;
        private XRLabel txtSezIVAgevAProtocollo;
        private XRLabel txtSezIVFlagAgevA;
        /// <summary>
        /// Shared style named by every label, but each label turns off its font and colour
        /// priority, so the label's own font and ControlText colour take effect instead.
        /// </summary>
        private XRControlStyle xrControlStyle1;
        private XRLabel txtDonazPrecSottonumero;
        private XRLabel txtDonazPrecNumero;
        private XRLabel txtDonazPrecSerie;
        private XRLabel txtDonazPrecUfficio;
        /// <summary>
        /// Holds every data label; SetFields' final loop scans only this band.
        /// </summary>
        private DetailBand Detail;
        private PageHeaderBand PageHeader;

        /// <summary>
        /// Read by SetFields, so it must be assigned before that call to take effect.
        /// </summary>
        public FontStyle FontStyleText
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

        public SRQuadroEH_d()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Returns true only when section data was found. For the first module that means either
        /// section's Specified flag is set; for other modules it means a purchase or sale
        /// registration is present. It returns false when QuadroEH is absent or when an exception
        /// occurs before ret is set.
        /// </summary>
        public bool SetFields(Fornitura pFornitura, int pIndexModulo)
        {
            bool ret = false;
            int indxMod = pIndexModulo;
            // Printed module number: -1 gives 1, 0 gives 2, 3 gives 5. Any negative value prints
            // 001, but only -1 takes the first-module branch below.
            indxMod = (indxMod < 0 ? 1 : indxMod + 2);


            txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            txtCodiceFiscaleDeCuius.Font = new Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleText);
            // Header labels are filled and spaced before the data check, so they are set even when
            // QuadroEH is absent.
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, txtCodiceFiscaleDeCuius, "CodFisDeCuius", 16, 2);
            txtModulo.Font = new Font(txtModulo.Font, m_FontStyleText);

            // Zero-pads to three digits, e.g. 5 becomes "005"; values above 999 print in full.
            txtModulo.Text = String.Format("{0:000}", indxMod);
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, txtModulo, "mod", 21);

            // When QuadroEH is absent, every detail label keeps its "_" placeholder, which the
            // loop below turns into a blank.
            if (pFornitura.Dichiarazione.QuadroEHSpecified == true)
            {
                try
                {
                    Dichiarazione_SUC_TypeQuadroEH MyEH = pFornitura.Dichiarazione.QuadroEH;

                    if (pIndexModulo == -1) // primo Modulo
                    {
                        Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIII_CreditoImposta primsezIII = MyEH.PrimoModulo.SezioneIII_CreditoImposta;
                        Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneIV_AltreAgevRiduz primsezIV = MyEH.PrimoModulo.SezioneIV_AltreAgevRiduz;

                        // The single | evaluates both flags. ret becomes true if either section is
                        // flagged, even though the code below fills all fields regardless of these
                        // flags.
                        ret = MyEH.PrimoModulo.SezioneIII_CreditoImpostaSpecified |
                        MyEH.PrimoModulo.SezioneIV_AltreAgevRiduzSpecified;

                        #region Quadro EH - PrimoMod - Sezione 3 - Credito Imposta
                        //Sezione III
                        txtSezIIIImposta.Text = primsezIII.Imposta;


                        // Imposta above is copied without a Specified check here, unlike the
                        // numbered-module branch.
                        if (primsezIII.TipologiaImpostaSpecified == true)
                        {
                            // Looks up the enum member by name and prints its XmlEnumAttribute
                            // name, so the label shows the serialized code rather than the C#
                            // identifier. If the member has no such attribute, .Name throws, and
                            // the catch below handles it.
                            txtSezIIITipoImposta.Text = typeof(TipoImposta_Type).GetMember(primsezIII.TipologiaImposta.ToString())[0].GetCustomAttribute<XmlEnumAttribute>().Name;

                        }

                        // Splits the date by position: characters 0–1, 2–3, then the rest, e.g.
                        // "12345678" gives "12", "34", "5678". Fewer than four characters makes
                        // Substring throw.
                        if (primsezIII.RegistrazioneAcquisto.DataRegistrazione != null)
                        {
                            txtSezIIIImpGG.Text = primsezIII.RegistrazioneAcquisto.DataRegistrazione.Substring(0, 2);
                            txtSezIIIImpMM.Text = primsezIII.RegistrazioneAcquisto.DataRegistrazione.Substring(2, 2);
                            txtSezIIIImpAA.Text = primsezIII.RegistrazioneAcquisto.DataRegistrazione.Substring(4);
                        }
                        txtSezIIIImpNumero.Text = primsezIII.RegistrazioneAcquisto.NumeroRegistrazione;
                        txtSezIIIImpSerie.Text = primsezIII.RegistrazioneAcquisto.Serie;
                        txtSezIIIImpSottonumero.Text = primsezIII.RegistrazioneAcquisto.SottonumeroRegistrazione;
                        txtSezIIIImpUfficio.Text = primsezIII.RegistrazioneAcquisto.UfficioDiRegistrazione;



                        if (primsezIII.RegistrazioneVendita.DataRegistrazione != null)
                        {
                            txtSezIIIVenditaGG.Text = primsezIII.RegistrazioneVendita.DataRegistrazione.Substring(0, 2);
                            txtSezIIIVenditaMM.Text = primsezIII.RegistrazioneVendita.DataRegistrazione.Substring(2, 2);
                            txtSezIIIVenditaAA.Text = primsezIII.RegistrazioneVendita.DataRegistrazione.Substring(4);
                        }
                        txtSezIIIVenditaNumero.Text = primsezIII.RegistrazioneVendita.NumeroRegistrazione;
                        txtSezIIIVenditaSerie.Text = primsezIII.RegistrazioneVendita.Serie;
                        txtSezIIIVenditaSottonumero.Text = primsezIII.RegistrazioneVendita.SottonumeroRegistrazione;
                        txtSezIIIVenditaUfficio.Text = primsezIII.RegistrazioneVendita.UfficioDiRegistrazione;

                        #endregion

                        #region Quadro EH - PrimoMod - Sezione 4 - Altre agev dir e riduz.
                        //Sezione IV
                        if (primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoASpecified == true)
                        {
                            // Only the flag depends on AgevolazTipoASpecified; the date and
                            // protocol below are read from AgevolazTipoA in any case.
                            txtSezIVFlagAgevA.Text = Utils.CheckBoolean(primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoA.FlagA);
                        }

                        if (primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoA.Data != null)
                        {
                            txtSezIVAgevAGG.Text = primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoA.Data.Substring(0, 2);
                            txtSezIVAgevAMM.Text = primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoA.Data.Substring(2, 2);
                            txtSezIVAgevAAA.Text = primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoA.Data.Substring(4);
                        }
                        txtSezIVAgevAProtocollo.Text = primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoA.NumProtocollo;

                        if (primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoLSpecified == true)
                        {
                            txtSezIVFlagAgevL.Text = Utils.CheckBoolean(primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoL.FlagL);
                        }

                        if (primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoL.Data != null)
                        {
                            txtSezIVAgevLGG.Text = primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoL.Data.Substring(0, 2);
                            txtSezIVAgevLMM.Text = primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoL.Data.Substring(2, 2);
                            txtSezIVAgevLAA.Text = primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoL.Data.Substring(4);
                        }
                        txtSezIVAgevLProtocollo.Text = primsezIV.EsenzioneImpostaSuccessione.AgevolazTipoL.NumProtocollo;



                        // The four flags and the reduction fields are copied unconditionally on
                        // the first module.
                        txtFlagAgevC.Text = Utils.CheckBoolean(primsezIV.Agevolazioni.FlagC);
                        txtFlagAgevD.Text = Utils.CheckBoolean(primsezIV.Agevolazioni.FlagD);
                        txtFlagAgevE.Text = Utils.CheckBoolean(primsezIV.Agevolazioni.FlagE);
                        txtFlagAgevQ.Text = Utils.CheckBoolean(primsezIV.Agevolazioni.FlagQ);

                        txtGiaRidottiUfficio.Text = primsezIV.Riduzioni.UfficioTerritoriale;
                        txtGiaRidottiAnno.Text = primsezIV.Riduzioni.EstremiDichiarazionePrecedente.Anno;
                        txtGiaRidottiVolume.Text = primsezIV.Riduzioni.EstremiDichiarazionePrecedente.Volume;
                        txtGiaRidottiNumero.Text = primsezIV.Riduzioni.EstremiDichiarazionePrecedente.Numero;


                        txtDonazPrecUfficio.Text = primsezIV.Riduzioni.EstremiDonazionePrecedente.UfficioDiRegistrazione;
                        txtDonazPrecSerie.Text = primsezIV.Riduzioni.EstremiDonazionePrecedente.Serie;
                        txtDonazPrecNumero.Text = primsezIV.Riduzioni.EstremiDonazionePrecedente.NumeroRegistrazione;
                        txtDonazPrecSottonumero.Text = primsezIV.Riduzioni.EstremiDonazionePrecedente.SottonumeroRegistrazione;
                        #endregion

                        primsezIII = null;
                        primsezIV = null;
                    }
                    else
                    {
                        Dichiarazione_SUC_TypeQuadroEHModuloSezioneIII_CreditoImposta creditoImposta = new Dichiarazione_SUC_TypeQuadroEHModuloSezioneIII_CreditoImposta();
                        // pIndexModulo indexes Modulo directly; an out-of-range value throws
                        // inside the try, is logged, and leaves ret false.
                        creditoImposta = MyEH.Modulo[pIndexModulo].SezioneIII_CreditoImposta;

                        #region Quadro EH - Sezione 3 - Credito Imposta
                        //Sezione III
                        if (creditoImposta.ImpostaSpecified == true)
                        {
                            txtSezIIIImposta.Text = creditoImposta.Imposta;
                        }

                        if (creditoImposta.TipologiaImpostaSpecified == true)
                        {
                            txtSezIIITipoImposta.Text = typeof(TipoImposta_Type).GetMember(creditoImposta.TipologiaImposta.ToString())[0].GetCustomAttribute<XmlEnumAttribute>().Name;

                        }

                        // Only the registration blocks set ret; Imposta or TipologiaImposta alone
                        // leave it false.
                        if (creditoImposta.RegistrazioneAcquistoSpecified == true)
                        {
                            if (creditoImposta.RegistrazioneAcquisto.DataRegistrazione != null)
                            {
                                txtSezIIIImpGG.Text = creditoImposta.RegistrazioneAcquisto.DataRegistrazione.Substring(0, 2);
                                txtSezIIIImpMM.Text = creditoImposta.RegistrazioneAcquisto.DataRegistrazione.Substring(2, 2);
                                txtSezIIIImpAA.Text = creditoImposta.RegistrazioneAcquisto.DataRegistrazione.Substring(4);
                            }
                            txtSezIIIImpNumero.Text = creditoImposta.RegistrazioneAcquisto.NumeroRegistrazione;
                            txtSezIIIImpSerie.Text = creditoImposta.RegistrazioneAcquisto.Serie;
                            txtSezIIIImpSottonumero.Text = creditoImposta.RegistrazioneAcquisto.SottonumeroRegistrazione;
                            txtSezIIIImpUfficio.Text = creditoImposta.RegistrazioneAcquisto.UfficioDiRegistrazione;
                            ret = true;
                        }

                        if (creditoImposta.RegistrazioneVenditaSpecified == true)
                        {
                            if (creditoImposta.RegistrazioneVendita.DataRegistrazione != null)
                            {
                                txtSezIIIVenditaGG.Text = creditoImposta.RegistrazioneVendita.DataRegistrazione.Substring(0, 2);
                                txtSezIIIVenditaMM.Text = creditoImposta.RegistrazioneVendita.DataRegistrazione.Substring(2, 2);
                                txtSezIIIVenditaAA.Text = creditoImposta.RegistrazioneVendita.DataRegistrazione.Substring(4);
                            }
                            txtSezIIIVenditaNumero.Text = creditoImposta.RegistrazioneVendita.NumeroRegistrazione;
                            txtSezIIIVenditaSerie.Text = creditoImposta.RegistrazioneVendita.Serie;
                            txtSezIIIVenditaSottonumero.Text = creditoImposta.RegistrazioneVendita.SottonumeroRegistrazione;
                            txtSezIIIVenditaUfficio.Text = creditoImposta.RegistrazioneVendita.UfficioDiRegistrazione;
                            ret = true;
                        }

                        #endregion
                    }

                    MyEH = null;
                }
                catch (Exception exc)
                {
                    // Any exception in the data branch is logged and swallowed. Labels filled
                    // before the throw keep their values, and on the first module ret may already
                    // be true from the flag check.
                    WKSystem.WKServicesLibrary.WKLogService.WriteLog("GartaLix->SRQuadroEH_d->SetFields", "Errore composizione campi report: " + exc.Message);
                }
            }


            // Runs whether or not data was found, so every page gets the same formatting.
            foreach (var item in this.Bands[BandKind.Detail].Controls)
            {
                // Exact type match, so subclasses of XRLabel would be skipped.
                if (item.GetType() == typeof(XRLabel))
                {
                    XRLabel campo = (XRLabel)item;
                    // "_" is the design-time placeholder from InitializeComponent. Replacing it,
                    // or empty text, with a space prints unfilled boxes blank.
                    if (campo.Text == string.Empty || campo.Text == "_")
                        campo.Text = " ";

                    // Keeps each label's family and size but forces black and m_FontStyleText,
                    // overriding the designed ControlText colour and Bold.
                    campo.ForeColor = Color.Black;
                    campo.Font = new Font(campo.Font, m_FontStyleText);
                    campo.AnchorVertical = VerticalAnchorStyles.Top;
                    int textWidth = TextRenderer.MeasureText(campo.Text, campo.Font).Width;
                    // Text wider than the box switches the label to wrapping, growing, top-left,
                    // 7-point text. For example, a value measuring 60 in txtSezIIIVenditaSerie
                    // (Width 50) shrinks and wraps instead of overflowing.
                    if (textWidth > campo.Width)
                    {
                        campo.WordWrap = true;
                        campo.Multiline = true;
                        campo.CanGrow = true;
                        campo.TextAlignment = TextAlignment.TopLeft;
                        campo.Font = new Font(campo.Font.Name, 7F, m_FontStyleText);
                    }
                }
            }

            return ret;
        }

        /// <summary>
        /// Disposes the designer container only when one was created, then lets XtraReport release
        /// its own resources.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Builds the layout: a Detail band 850 high with labels at fixed coordinates matching the
        /// printed form, each starting as "_" with WordWrap off, and an 80-high PageHeader with two
        /// labels. Moving a label here moves where its value prints. The width check in SetFields
        /// compares text against these Size widths.
        /// </summary>
        private void InitializeComponent()
        {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtDonazPrecSottonumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDonazPrecNumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDonazPrecSerie = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDonazPrecUfficio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFlagAgevQ = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFlagAgevE = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFlagAgevD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFlagAgevC = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIVAgevLGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIVAgevLMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIVAgevLAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIVAgevLProtocollo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIVFlagAgevL = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIVAgevAGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIVAgevAMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIVAgevAAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIVAgevAProtocollo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIVFlagAgevA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtGiaRidottiVolume = new DevExpress.XtraReports.UI.XRLabel();
            this.txtGiaRidottiAnno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtGiaRidottiNumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIImposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIVenditaGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIVenditaMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIVenditaAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIVenditaSottonumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIVenditaNumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIVenditaSerie = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIVenditaUfficio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIITipoImposta = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIImpGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIImpMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIImpAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIImpSottonumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIImpNumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIImpSerie = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSezIIIImpUfficio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtGiaRidottiUfficio = new DevExpress.XtraReports.UI.XRLabel();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtDonazPrecSottonumero,
            this.txtDonazPrecNumero,
            this.txtDonazPrecSerie,
            this.txtDonazPrecUfficio,
            this.txtFlagAgevQ,
            this.txtFlagAgevE,
            this.txtFlagAgevD,
            this.txtFlagAgevC,
            this.txtSezIVAgevLGG,
            this.txtSezIVAgevLMM,
            this.txtSezIVAgevLAA,
            this.txtSezIVAgevLProtocollo,
            this.txtSezIVFlagAgevL,
            this.txtSezIVAgevAGG,
            this.txtSezIVAgevAMM,
            this.txtSezIVAgevAAA,
            this.txtSezIVAgevAProtocollo,
            this.txtSezIVFlagAgevA,
            this.txtGiaRidottiVolume,
            this.txtGiaRidottiAnno,
            this.txtGiaRidottiNumero,
            this.txtSezIIIImposta,
            this.txtSezIIIVenditaGG,
            this.txtSezIIIVenditaMM,
            this.txtSezIIIVenditaAA,
            this.txtSezIIIVenditaSottonumero,
            this.txtSezIIIVenditaNumero,
            this.txtSezIIIVenditaSerie,
            this.txtSezIIIVenditaUfficio,
            this.txtSezIIITipoImposta,
            this.txtSezIIIImpGG,
            this.txtSezIIIImpMM,
            this.txtSezIIIImpAA,
            this.txtSezIIIImpSottonumero,
            this.txtSezIIIImpNumero,
            this.txtSezIIIImpSerie,
            this.txtSezIIIImpUfficio,
            this.txtGiaRidottiUfficio});
            this.Detail.Height = 850;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // txtDonazPrecSottonumero
            // 
            this.txtDonazPrecSottonumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDonazPrecSottonumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDonazPrecSottonumero.Location = new System.Drawing.Point(585, 823);
            this.txtDonazPrecSottonumero.Name = "txtDonazPrecSottonumero";
            this.txtDonazPrecSottonumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDonazPrecSottonumero.Size = new System.Drawing.Size(116, 25);
            this.txtDonazPrecSottonumero.StyleName = "xrControlStyle1";
            this.txtDonazPrecSottonumero.StylePriority.UseFont = false;
            this.txtDonazPrecSottonumero.StylePriority.UseForeColor = false;
            this.txtDonazPrecSottonumero.StylePriority.UseTextAlignment = false;
            this.txtDonazPrecSottonumero.Text = "_";
            this.txtDonazPrecSottonumero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtDonazPrecSottonumero.WordWrap = false;
            // 
            // txtDonazPrecNumero
            // 
            this.txtDonazPrecNumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDonazPrecNumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDonazPrecNumero.Location = new System.Drawing.Point(393, 823);
            this.txtDonazPrecNumero.Name = "txtDonazPrecNumero";
            this.txtDonazPrecNumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDonazPrecNumero.Size = new System.Drawing.Size(92, 25);
            this.txtDonazPrecNumero.StyleName = "xrControlStyle1";
            this.txtDonazPrecNumero.StylePriority.UseFont = false;
            this.txtDonazPrecNumero.StylePriority.UseForeColor = false;
            this.txtDonazPrecNumero.StylePriority.UseTextAlignment = false;
            this.txtDonazPrecNumero.Text = "_";
            this.txtDonazPrecNumero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtDonazPrecNumero.WordWrap = false;
            // 
            // txtDonazPrecSerie
            // 
            this.txtDonazPrecSerie.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDonazPrecSerie.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDonazPrecSerie.Location = new System.Drawing.Point(204, 823);
            this.txtDonazPrecSerie.Name = "txtDonazPrecSerie";
            this.txtDonazPrecSerie.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDonazPrecSerie.Size = new System.Drawing.Size(73, 25);
            this.txtDonazPrecSerie.StyleName = "xrControlStyle1";
            this.txtDonazPrecSerie.StylePriority.UseFont = false;
            this.txtDonazPrecSerie.StylePriority.UseForeColor = false;
            this.txtDonazPrecSerie.StylePriority.UseTextAlignment = false;
            this.txtDonazPrecSerie.Text = "_";
            this.txtDonazPrecSerie.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtDonazPrecSerie.WordWrap = false;
            // 
            // txtDonazPrecUfficio
            // 
            this.txtDonazPrecUfficio.Font = new System.Drawing.Font("Arial", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDonazPrecUfficio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDonazPrecUfficio.Location = new System.Drawing.Point(54, 823);
            this.txtDonazPrecUfficio.Name = "txtDonazPrecUfficio";
            this.txtDonazPrecUfficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDonazPrecUfficio.Size = new System.Drawing.Size(73, 25);
            this.txtDonazPrecUfficio.StyleName = "xrControlStyle1";
            this.txtDonazPrecUfficio.StylePriority.UseFont = false;
            this.txtDonazPrecUfficio.StylePriority.UseForeColor = false;
            this.txtDonazPrecUfficio.StylePriority.UseTextAlignment = false;
            this.txtDonazPrecUfficio.Text = "_";
            this.txtDonazPrecUfficio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtDonazPrecUfficio.WordWrap = false;
            // 
            // txtFlagAgevQ
            // 
            this.txtFlagAgevQ.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtFlagAgevQ.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFlagAgevQ.Location = new System.Drawing.Point(58, 588);
            this.txtFlagAgevQ.Name = "txtFlagAgevQ";
            this.txtFlagAgevQ.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFlagAgevQ.Size = new System.Drawing.Size(25, 25);
            this.txtFlagAgevQ.StyleName = "xrControlStyle1";
            this.txtFlagAgevQ.StylePriority.UseFont = false;
            this.txtFlagAgevQ.StylePriority.UseForeColor = false;
            this.txtFlagAgevQ.StylePriority.UseTextAlignment = false;
            this.txtFlagAgevQ.Text = "_";
            this.txtFlagAgevQ.WordWrap = false;
            // 
            // txtFlagAgevE
            // 
            this.txtFlagAgevE.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtFlagAgevE.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFlagAgevE.Location = new System.Drawing.Point(58, 550);
            this.txtFlagAgevE.Name = "txtFlagAgevE";
            this.txtFlagAgevE.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFlagAgevE.Size = new System.Drawing.Size(25, 25);
            this.txtFlagAgevE.StyleName = "xrControlStyle1";
            this.txtFlagAgevE.StylePriority.UseFont = false;
            this.txtFlagAgevE.StylePriority.UseForeColor = false;
            this.txtFlagAgevE.StylePriority.UseTextAlignment = false;
            this.txtFlagAgevE.Text = "_";
            this.txtFlagAgevE.WordWrap = false;
            // 
            // txtFlagAgevD
            // 
            this.txtFlagAgevD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtFlagAgevD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFlagAgevD.Location = new System.Drawing.Point(58, 510);
            this.txtFlagAgevD.Name = "txtFlagAgevD";
            this.txtFlagAgevD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFlagAgevD.Size = new System.Drawing.Size(25, 25);
            this.txtFlagAgevD.StyleName = "xrControlStyle1";
            this.txtFlagAgevD.StylePriority.UseFont = false;
            this.txtFlagAgevD.StylePriority.UseForeColor = false;
            this.txtFlagAgevD.StylePriority.UseTextAlignment = false;
            this.txtFlagAgevD.Text = "_";
            this.txtFlagAgevD.WordWrap = false;
            // 
            // txtFlagAgevC
            // 
            this.txtFlagAgevC.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtFlagAgevC.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFlagAgevC.Location = new System.Drawing.Point(58, 478);
            this.txtFlagAgevC.Name = "txtFlagAgevC";
            this.txtFlagAgevC.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFlagAgevC.Size = new System.Drawing.Size(25, 25);
            this.txtFlagAgevC.StyleName = "xrControlStyle1";
            this.txtFlagAgevC.StylePriority.UseFont = false;
            this.txtFlagAgevC.StylePriority.UseForeColor = false;
            this.txtFlagAgevC.StylePriority.UseTextAlignment = false;
            this.txtFlagAgevC.Text = "_";
            this.txtFlagAgevC.WordWrap = false;
            // 
            // txtSezIVAgevLGG
            // 
            this.txtSezIVAgevLGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIVAgevLGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIVAgevLGG.Location = new System.Drawing.Point(592, 354);
            this.txtSezIVAgevLGG.Name = "txtSezIVAgevLGG";
            this.txtSezIVAgevLGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIVAgevLGG.Size = new System.Drawing.Size(25, 25);
            this.txtSezIVAgevLGG.StyleName = "xrControlStyle1";
            this.txtSezIVAgevLGG.StylePriority.UseFont = false;
            this.txtSezIVAgevLGG.StylePriority.UseForeColor = false;
            this.txtSezIVAgevLGG.StylePriority.UseTextAlignment = false;
            this.txtSezIVAgevLGG.Text = "_";
            this.txtSezIVAgevLGG.WordWrap = false;
            // 
            // txtSezIVAgevLMM
            // 
            this.txtSezIVAgevLMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIVAgevLMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIVAgevLMM.Location = new System.Drawing.Point(625, 354);
            this.txtSezIVAgevLMM.Name = "txtSezIVAgevLMM";
            this.txtSezIVAgevLMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIVAgevLMM.Size = new System.Drawing.Size(25, 25);
            this.txtSezIVAgevLMM.StyleName = "xrControlStyle1";
            this.txtSezIVAgevLMM.StylePriority.UseFont = false;
            this.txtSezIVAgevLMM.StylePriority.UseForeColor = false;
            this.txtSezIVAgevLMM.StylePriority.UseTextAlignment = false;
            this.txtSezIVAgevLMM.Text = "_";
            this.txtSezIVAgevLMM.WordWrap = false;
            // 
            // txtSezIVAgevLAA
            // 
            this.txtSezIVAgevLAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIVAgevLAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIVAgevLAA.Location = new System.Drawing.Point(658, 354);
            this.txtSezIVAgevLAA.Name = "txtSezIVAgevLAA";
            this.txtSezIVAgevLAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIVAgevLAA.Size = new System.Drawing.Size(40, 25);
            this.txtSezIVAgevLAA.StyleName = "xrControlStyle1";
            this.txtSezIVAgevLAA.StylePriority.UseFont = false;
            this.txtSezIVAgevLAA.StylePriority.UseForeColor = false;
            this.txtSezIVAgevLAA.StylePriority.UseTextAlignment = false;
            this.txtSezIVAgevLAA.Text = "_";
            this.txtSezIVAgevLAA.WordWrap = false;
            // 
            // txtSezIVAgevLProtocollo
            // 
            this.txtSezIVAgevLProtocollo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIVAgevLProtocollo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIVAgevLProtocollo.Location = new System.Drawing.Point(433, 353);
            this.txtSezIVAgevLProtocollo.Name = "txtSezIVAgevLProtocollo";
            this.txtSezIVAgevLProtocollo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIVAgevLProtocollo.Size = new System.Drawing.Size(133, 25);
            this.txtSezIVAgevLProtocollo.StyleName = "xrControlStyle1";
            this.txtSezIVAgevLProtocollo.StylePriority.UseFont = false;
            this.txtSezIVAgevLProtocollo.StylePriority.UseForeColor = false;
            this.txtSezIVAgevLProtocollo.StylePriority.UseTextAlignment = false;
            this.txtSezIVAgevLProtocollo.Text = "_";
            this.txtSezIVAgevLProtocollo.WordWrap = false;
            // 
            // txtSezIVFlagAgevL
            // 
            this.txtSezIVFlagAgevL.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIVFlagAgevL.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIVFlagAgevL.Location = new System.Drawing.Point(58, 353);
            this.txtSezIVFlagAgevL.Name = "txtSezIVFlagAgevL";
            this.txtSezIVFlagAgevL.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIVFlagAgevL.Size = new System.Drawing.Size(25, 25);
            this.txtSezIVFlagAgevL.StyleName = "xrControlStyle1";
            this.txtSezIVFlagAgevL.StylePriority.UseFont = false;
            this.txtSezIVFlagAgevL.StylePriority.UseForeColor = false;
            this.txtSezIVFlagAgevL.StylePriority.UseTextAlignment = false;
            this.txtSezIVFlagAgevL.Text = "_";
            this.txtSezIVFlagAgevL.WordWrap = false;
            // 
            // txtSezIVAgevAGG
            // 
            this.txtSezIVAgevAGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIVAgevAGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIVAgevAGG.Location = new System.Drawing.Point(592, 307);
            this.txtSezIVAgevAGG.Name = "txtSezIVAgevAGG";
            this.txtSezIVAgevAGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIVAgevAGG.Size = new System.Drawing.Size(25, 25);
            this.txtSezIVAgevAGG.StyleName = "xrControlStyle1";
            this.txtSezIVAgevAGG.StylePriority.UseFont = false;
            this.txtSezIVAgevAGG.StylePriority.UseForeColor = false;
            this.txtSezIVAgevAGG.StylePriority.UseTextAlignment = false;
            this.txtSezIVAgevAGG.Text = "_";
            this.txtSezIVAgevAGG.WordWrap = false;
            // 
            // txtSezIVAgevAMM
            // 
            this.txtSezIVAgevAMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIVAgevAMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIVAgevAMM.Location = new System.Drawing.Point(625, 307);
            this.txtSezIVAgevAMM.Name = "txtSezIVAgevAMM";
            this.txtSezIVAgevAMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIVAgevAMM.Size = new System.Drawing.Size(25, 25);
            this.txtSezIVAgevAMM.StyleName = "xrControlStyle1";
            this.txtSezIVAgevAMM.StylePriority.UseFont = false;
            this.txtSezIVAgevAMM.StylePriority.UseForeColor = false;
            this.txtSezIVAgevAMM.StylePriority.UseTextAlignment = false;
            this.txtSezIVAgevAMM.Text = "_";
            this.txtSezIVAgevAMM.WordWrap = false;
            // 
            // txtSezIVAgevAAA
            // 
            this.txtSezIVAgevAAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIVAgevAAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIVAgevAAA.Location = new System.Drawing.Point(658, 307);
            this.txtSezIVAgevAAA.Name = "txtSezIVAgevAAA";
            this.txtSezIVAgevAAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIVAgevAAA.Size = new System.Drawing.Size(40, 25);
            this.txtSezIVAgevAAA.StyleName = "xrControlStyle1";
            this.txtSezIVAgevAAA.StylePriority.UseFont = false;
            this.txtSezIVAgevAAA.StylePriority.UseForeColor = false;
            this.txtSezIVAgevAAA.StylePriority.UseTextAlignment = false;
            this.txtSezIVAgevAAA.Text = "_";
            this.txtSezIVAgevAAA.WordWrap = false;
            // 
            // txtSezIVAgevAProtocollo
            // 
            this.txtSezIVAgevAProtocollo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIVAgevAProtocollo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIVAgevAProtocollo.Location = new System.Drawing.Point(433, 305);
            this.txtSezIVAgevAProtocollo.Name = "txtSezIVAgevAProtocollo";
            this.txtSezIVAgevAProtocollo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIVAgevAProtocollo.Size = new System.Drawing.Size(133, 25);
            this.txtSezIVAgevAProtocollo.StyleName = "xrControlStyle1";
            this.txtSezIVAgevAProtocollo.StylePriority.UseFont = false;
            this.txtSezIVAgevAProtocollo.StylePriority.UseForeColor = false;
            this.txtSezIVAgevAProtocollo.StylePriority.UseTextAlignment = false;
            this.txtSezIVAgevAProtocollo.Text = "_";
            this.txtSezIVAgevAProtocollo.WordWrap = false;
            // 
            // txtSezIVFlagAgevA
            // 
            this.txtSezIVFlagAgevA.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIVFlagAgevA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIVFlagAgevA.Location = new System.Drawing.Point(58, 306);
            this.txtSezIVFlagAgevA.Name = "txtSezIVFlagAgevA";
            this.txtSezIVFlagAgevA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIVFlagAgevA.Size = new System.Drawing.Size(25, 25);
            this.txtSezIVFlagAgevA.StyleName = "xrControlStyle1";
            this.txtSezIVFlagAgevA.StylePriority.UseFont = false;
            this.txtSezIVFlagAgevA.StylePriority.UseForeColor = false;
            this.txtSezIVFlagAgevA.StylePriority.UseTextAlignment = false;
            this.txtSezIVFlagAgevA.Text = "_";
            this.txtSezIVFlagAgevA.WordWrap = false;
            // 
            // txtGiaRidottiVolume
            // 
            this.txtGiaRidottiVolume.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtGiaRidottiVolume.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtGiaRidottiVolume.Location = new System.Drawing.Point(393, 760);
            this.txtGiaRidottiVolume.Name = "txtGiaRidottiVolume";
            this.txtGiaRidottiVolume.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtGiaRidottiVolume.Size = new System.Drawing.Size(92, 25);
            this.txtGiaRidottiVolume.StyleName = "xrControlStyle1";
            this.txtGiaRidottiVolume.StylePriority.UseFont = false;
            this.txtGiaRidottiVolume.StylePriority.UseForeColor = false;
            this.txtGiaRidottiVolume.StylePriority.UseTextAlignment = false;
            this.txtGiaRidottiVolume.Text = "_";
            this.txtGiaRidottiVolume.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtGiaRidottiVolume.WordWrap = false;
            // 
            // txtGiaRidottiAnno
            // 
            this.txtGiaRidottiAnno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtGiaRidottiAnno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtGiaRidottiAnno.Location = new System.Drawing.Point(204, 760);
            this.txtGiaRidottiAnno.Name = "txtGiaRidottiAnno";
            this.txtGiaRidottiAnno.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtGiaRidottiAnno.Size = new System.Drawing.Size(73, 25);
            this.txtGiaRidottiAnno.StyleName = "xrControlStyle1";
            this.txtGiaRidottiAnno.StylePriority.UseFont = false;
            this.txtGiaRidottiAnno.StylePriority.UseForeColor = false;
            this.txtGiaRidottiAnno.StylePriority.UseTextAlignment = false;
            this.txtGiaRidottiAnno.Text = "_";
            this.txtGiaRidottiAnno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.txtGiaRidottiAnno.WordWrap = false;
            // 
            // txtGiaRidottiNumero
            // 
            this.txtGiaRidottiNumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtGiaRidottiNumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtGiaRidottiNumero.Location = new System.Drawing.Point(585, 760);
            this.txtGiaRidottiNumero.Name = "txtGiaRidottiNumero";
            this.txtGiaRidottiNumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtGiaRidottiNumero.Size = new System.Drawing.Size(116, 25);
            this.txtGiaRidottiNumero.StyleName = "xrControlStyle1";
            this.txtGiaRidottiNumero.StylePriority.UseFont = false;
            this.txtGiaRidottiNumero.StylePriority.UseForeColor = false;
            this.txtGiaRidottiNumero.StylePriority.UseTextAlignment = false;
            this.txtGiaRidottiNumero.Text = "_";
            this.txtGiaRidottiNumero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtGiaRidottiNumero.WordWrap = false;
            // 
            // txtSezIIIImposta
            // 
            this.txtSezIIIImposta.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIImposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIImposta.Location = new System.Drawing.Point(417, 25);
            this.txtSezIIIImposta.Name = "txtSezIIIImposta";
            this.txtSezIIIImposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIImposta.Size = new System.Drawing.Size(167, 25);
            this.txtSezIIIImposta.StyleName = "xrControlStyle1";
            this.txtSezIIIImposta.StylePriority.UseFont = false;
            this.txtSezIIIImposta.StylePriority.UseForeColor = false;
            this.txtSezIIIImposta.StylePriority.UseTextAlignment = false;
            this.txtSezIIIImposta.Text = "_";
            this.txtSezIIIImposta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft;
            this.txtSezIIIImposta.WordWrap = false;
            // 
            // txtSezIIIVenditaGG
            // 
            this.txtSezIIIVenditaGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIVenditaGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIVenditaGG.Location = new System.Drawing.Point(592, 167);
            this.txtSezIIIVenditaGG.Name = "txtSezIIIVenditaGG";
            this.txtSezIIIVenditaGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIVenditaGG.Size = new System.Drawing.Size(25, 25);
            this.txtSezIIIVenditaGG.StyleName = "xrControlStyle1";
            this.txtSezIIIVenditaGG.StylePriority.UseFont = false;
            this.txtSezIIIVenditaGG.StylePriority.UseForeColor = false;
            this.txtSezIIIVenditaGG.StylePriority.UseTextAlignment = false;
            this.txtSezIIIVenditaGG.Text = "_";
            this.txtSezIIIVenditaGG.WordWrap = false;
            // 
            // txtSezIIIVenditaMM
            // 
            this.txtSezIIIVenditaMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIVenditaMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIVenditaMM.Location = new System.Drawing.Point(625, 167);
            this.txtSezIIIVenditaMM.Name = "txtSezIIIVenditaMM";
            this.txtSezIIIVenditaMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIVenditaMM.Size = new System.Drawing.Size(25, 25);
            this.txtSezIIIVenditaMM.StyleName = "xrControlStyle1";
            this.txtSezIIIVenditaMM.StylePriority.UseFont = false;
            this.txtSezIIIVenditaMM.StylePriority.UseForeColor = false;
            this.txtSezIIIVenditaMM.StylePriority.UseTextAlignment = false;
            this.txtSezIIIVenditaMM.Text = "_";
            this.txtSezIIIVenditaMM.WordWrap = false;
            // 
            // txtSezIIIVenditaAA
            // 
            this.txtSezIIIVenditaAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIVenditaAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIVenditaAA.Location = new System.Drawing.Point(658, 167);
            this.txtSezIIIVenditaAA.Name = "txtSezIIIVenditaAA";
            this.txtSezIIIVenditaAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIVenditaAA.Size = new System.Drawing.Size(40, 25);
            this.txtSezIIIVenditaAA.StyleName = "xrControlStyle1";
            this.txtSezIIIVenditaAA.StylePriority.UseFont = false;
            this.txtSezIIIVenditaAA.StylePriority.UseForeColor = false;
            this.txtSezIIIVenditaAA.StylePriority.UseTextAlignment = false;
            this.txtSezIIIVenditaAA.Text = "_";
            this.txtSezIIIVenditaAA.WordWrap = false;
            // 
            // txtSezIIIVenditaSottonumero
            // 
            this.txtSezIIIVenditaSottonumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIVenditaSottonumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIVenditaSottonumero.Location = new System.Drawing.Point(433, 164);
            this.txtSezIIIVenditaSottonumero.Name = "txtSezIIIVenditaSottonumero";
            this.txtSezIIIVenditaSottonumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIVenditaSottonumero.Size = new System.Drawing.Size(83, 25);
            this.txtSezIIIVenditaSottonumero.StyleName = "xrControlStyle1";
            this.txtSezIIIVenditaSottonumero.StylePriority.UseFont = false;
            this.txtSezIIIVenditaSottonumero.StylePriority.UseForeColor = false;
            this.txtSezIIIVenditaSottonumero.StylePriority.UseTextAlignment = false;
            this.txtSezIIIVenditaSottonumero.Text = "_";
            this.txtSezIIIVenditaSottonumero.WordWrap = false;
            // 
            // txtSezIIIVenditaNumero
            // 
            this.txtSezIIIVenditaNumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIVenditaNumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIVenditaNumero.Location = new System.Drawing.Point(292, 164);
            this.txtSezIIIVenditaNumero.Name = "txtSezIIIVenditaNumero";
            this.txtSezIIIVenditaNumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIVenditaNumero.Size = new System.Drawing.Size(83, 25);
            this.txtSezIIIVenditaNumero.StyleName = "xrControlStyle1";
            this.txtSezIIIVenditaNumero.StylePriority.UseFont = false;
            this.txtSezIIIVenditaNumero.StylePriority.UseForeColor = false;
            this.txtSezIIIVenditaNumero.StylePriority.UseTextAlignment = false;
            this.txtSezIIIVenditaNumero.Text = "_";
            this.txtSezIIIVenditaNumero.WordWrap = false;
            // 
            // txtSezIIIVenditaSerie
            // 
            this.txtSezIIIVenditaSerie.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIVenditaSerie.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIVenditaSerie.Location = new System.Drawing.Point(192, 164);
            this.txtSezIIIVenditaSerie.Name = "txtSezIIIVenditaSerie";
            this.txtSezIIIVenditaSerie.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIVenditaSerie.Size = new System.Drawing.Size(50, 25);
            this.txtSezIIIVenditaSerie.StyleName = "xrControlStyle1";
            this.txtSezIIIVenditaSerie.StylePriority.UseFont = false;
            this.txtSezIIIVenditaSerie.StylePriority.UseForeColor = false;
            this.txtSezIIIVenditaSerie.StylePriority.UseTextAlignment = false;
            this.txtSezIIIVenditaSerie.Text = "_";
            this.txtSezIIIVenditaSerie.WordWrap = false;
            // 
            // txtSezIIIVenditaUfficio
            // 
            this.txtSezIIIVenditaUfficio.Font = new System.Drawing.Font("Arial", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIVenditaUfficio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIVenditaUfficio.Location = new System.Drawing.Point(58, 164);
            this.txtSezIIIVenditaUfficio.Name = "txtSezIIIVenditaUfficio";
            this.txtSezIIIVenditaUfficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIVenditaUfficio.Size = new System.Drawing.Size(67, 25);
            this.txtSezIIIVenditaUfficio.StyleName = "xrControlStyle1";
            this.txtSezIIIVenditaUfficio.StylePriority.UseFont = false;
            this.txtSezIIIVenditaUfficio.StylePriority.UseForeColor = false;
            this.txtSezIIIVenditaUfficio.StylePriority.UseTextAlignment = false;
            this.txtSezIIIVenditaUfficio.Text = "_";
            this.txtSezIIIVenditaUfficio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtSezIIIVenditaUfficio.WordWrap = false;
            // 
            // txtSezIIITipoImposta
            // 
            this.txtSezIIITipoImposta.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIITipoImposta.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIITipoImposta.Location = new System.Drawing.Point(58, 25);
            this.txtSezIIITipoImposta.Name = "txtSezIIITipoImposta";
            this.txtSezIIITipoImposta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIITipoImposta.Size = new System.Drawing.Size(100, 25);
            this.txtSezIIITipoImposta.StyleName = "xrControlStyle1";
            this.txtSezIIITipoImposta.StylePriority.UseFont = false;
            this.txtSezIIITipoImposta.StylePriority.UseForeColor = false;
            this.txtSezIIITipoImposta.StylePriority.UseTextAlignment = false;
            this.txtSezIIITipoImposta.Text = "_";
            this.txtSezIIITipoImposta.WordWrap = false;
            // 
            // txtSezIIIImpGG
            // 
            this.txtSezIIIImpGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIImpGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIImpGG.Location = new System.Drawing.Point(592, 88);
            this.txtSezIIIImpGG.Name = "txtSezIIIImpGG";
            this.txtSezIIIImpGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIImpGG.Size = new System.Drawing.Size(25, 25);
            this.txtSezIIIImpGG.StyleName = "xrControlStyle1";
            this.txtSezIIIImpGG.StylePriority.UseFont = false;
            this.txtSezIIIImpGG.StylePriority.UseForeColor = false;
            this.txtSezIIIImpGG.StylePriority.UseTextAlignment = false;
            this.txtSezIIIImpGG.Text = "_";
            this.txtSezIIIImpGG.WordWrap = false;
            // 
            // txtSezIIIImpMM
            // 
            this.txtSezIIIImpMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIImpMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIImpMM.Location = new System.Drawing.Point(625, 88);
            this.txtSezIIIImpMM.Name = "txtSezIIIImpMM";
            this.txtSezIIIImpMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIImpMM.Size = new System.Drawing.Size(25, 25);
            this.txtSezIIIImpMM.StyleName = "xrControlStyle1";
            this.txtSezIIIImpMM.StylePriority.UseFont = false;
            this.txtSezIIIImpMM.StylePriority.UseForeColor = false;
            this.txtSezIIIImpMM.StylePriority.UseTextAlignment = false;
            this.txtSezIIIImpMM.Text = "_";
            this.txtSezIIIImpMM.WordWrap = false;
            // 
            // txtSezIIIImpAA
            // 
            this.txtSezIIIImpAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIImpAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIImpAA.Location = new System.Drawing.Point(658, 88);
            this.txtSezIIIImpAA.Name = "txtSezIIIImpAA";
            this.txtSezIIIImpAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIImpAA.Size = new System.Drawing.Size(40, 25);
            this.txtSezIIIImpAA.StyleName = "xrControlStyle1";
            this.txtSezIIIImpAA.StylePriority.UseFont = false;
            this.txtSezIIIImpAA.StylePriority.UseForeColor = false;
            this.txtSezIIIImpAA.StylePriority.UseTextAlignment = false;
            this.txtSezIIIImpAA.Text = "_";
            this.txtSezIIIImpAA.WordWrap = false;
            // 
            // txtSezIIIImpSottonumero
            // 
            this.txtSezIIIImpSottonumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIImpSottonumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIImpSottonumero.Location = new System.Drawing.Point(433, 85);
            this.txtSezIIIImpSottonumero.Name = "txtSezIIIImpSottonumero";
            this.txtSezIIIImpSottonumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIImpSottonumero.Size = new System.Drawing.Size(83, 25);
            this.txtSezIIIImpSottonumero.StyleName = "xrControlStyle1";
            this.txtSezIIIImpSottonumero.StylePriority.UseFont = false;
            this.txtSezIIIImpSottonumero.StylePriority.UseForeColor = false;
            this.txtSezIIIImpSottonumero.StylePriority.UseTextAlignment = false;
            this.txtSezIIIImpSottonumero.Text = "_";
            this.txtSezIIIImpSottonumero.WordWrap = false;
            // 
            // txtSezIIIImpNumero
            // 
            this.txtSezIIIImpNumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIImpNumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIImpNumero.Location = new System.Drawing.Point(292, 85);
            this.txtSezIIIImpNumero.Name = "txtSezIIIImpNumero";
            this.txtSezIIIImpNumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIImpNumero.Size = new System.Drawing.Size(83, 25);
            this.txtSezIIIImpNumero.StyleName = "xrControlStyle1";
            this.txtSezIIIImpNumero.StylePriority.UseFont = false;
            this.txtSezIIIImpNumero.StylePriority.UseForeColor = false;
            this.txtSezIIIImpNumero.StylePriority.UseTextAlignment = false;
            this.txtSezIIIImpNumero.Text = "_";
            this.txtSezIIIImpNumero.WordWrap = false;
            // 
            // txtSezIIIImpSerie
            // 
            this.txtSezIIIImpSerie.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIImpSerie.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIImpSerie.Location = new System.Drawing.Point(192, 85);
            this.txtSezIIIImpSerie.Name = "txtSezIIIImpSerie";
            this.txtSezIIIImpSerie.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIImpSerie.Size = new System.Drawing.Size(50, 25);
            this.txtSezIIIImpSerie.StyleName = "xrControlStyle1";
            this.txtSezIIIImpSerie.StylePriority.UseFont = false;
            this.txtSezIIIImpSerie.StylePriority.UseForeColor = false;
            this.txtSezIIIImpSerie.StylePriority.UseTextAlignment = false;
            this.txtSezIIIImpSerie.Text = "_";
            this.txtSezIIIImpSerie.WordWrap = false;
            // 
            // txtSezIIIImpUfficio
            // 
            this.txtSezIIIImpUfficio.Font = new System.Drawing.Font("Arial", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSezIIIImpUfficio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSezIIIImpUfficio.Location = new System.Drawing.Point(58, 85);
            this.txtSezIIIImpUfficio.Name = "txtSezIIIImpUfficio";
            this.txtSezIIIImpUfficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSezIIIImpUfficio.Size = new System.Drawing.Size(67, 25);
            this.txtSezIIIImpUfficio.StyleName = "xrControlStyle1";
            this.txtSezIIIImpUfficio.StylePriority.UseFont = false;
            this.txtSezIIIImpUfficio.StylePriority.UseForeColor = false;
            this.txtSezIIIImpUfficio.StylePriority.UseTextAlignment = false;
            this.txtSezIIIImpUfficio.Text = "_";
            this.txtSezIIIImpUfficio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtSezIIIImpUfficio.WordWrap = false;
            // 
            // txtGiaRidottiUfficio
            // 
            this.txtGiaRidottiUfficio.Font = new System.Drawing.Font("Arial", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtGiaRidottiUfficio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtGiaRidottiUfficio.Location = new System.Drawing.Point(54, 760);
            this.txtGiaRidottiUfficio.Name = "txtGiaRidottiUfficio";
            this.txtGiaRidottiUfficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtGiaRidottiUfficio.Size = new System.Drawing.Size(73, 25);
            this.txtGiaRidottiUfficio.StyleName = "xrControlStyle1";
            this.txtGiaRidottiUfficio.StylePriority.UseFont = false;
            this.txtGiaRidottiUfficio.StylePriority.UseForeColor = false;
            this.txtGiaRidottiUfficio.StylePriority.UseTextAlignment = false;
            this.txtGiaRidottiUfficio.Text = "_";
            this.txtGiaRidottiUfficio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtGiaRidottiUfficio.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtModulo,
            this.txtCodiceFiscaleDeCuius});
            this.PageHeader.Height = 80;
            this.PageHeader.Name = "PageHeader";
            this.PageHeader.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            // 
            // txtModulo
            // 
            this.txtModulo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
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
            this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter;
            this.txtModulo.WordWrap = false;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 9.34F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(50, 16);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(265, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.Text = "1234567890123456789012345678901234567890";
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // SRQuadroEH_d
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Font = new System.Drawing.Font("Times New Roman", 9.35F);
            this.Margins = new System.Drawing.Printing.Margins(100, 25, 100, 100);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();

        }
    }
}
