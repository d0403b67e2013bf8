/*
 * Fills one page of a DevExpress report with the EH section of a declaration: a page header
 * holding a tax code and a three-digit page number, and a detail band of property rows and
 * tick-box flags. A caller creates the report, sets FontStyleText, then calls SetFields with the
 * Fornitura data and a page index. SetFields reads m_FontStyleText, so a style set after the call
 * does not reach labels it has already rebuilt. Index -1 fills the first page from PrimoModulo,
 * and a non-negative index fills a later page from the Modulo list. Every Detail label is then
 * normalised for blanks, colour, font and overflow, and the method returns whether any data group
 * was written.
 */
using DevExpress.XtraReports.UI;
using DevExpress.XtraPrinting;
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using WKSystem.WKServicesLibrary;



namespace GartaLix
{
    public class SRQuadroEH_c : DevExpress.XtraReports.UI.XtraReport
    {
        #region Variabili private
        #endregion
        /// <summary>
        /// Font style applied to both header labels and to every Detail label in SetFields. Left
        /// unset it is FontStyle.Regular, the enum's zero value.
        /// </summary>
        private FontStyle m_FontStyleText;
        #region Proprietà pubbliche
        /// <summary>
        /// Only read while SetFields runs, so it must be assigned before that call to take effect.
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
        #endregion

        public SRQuadroEH_c()
        {
            InitializeComponent();
        }

        public bool SetFields(Fornitura pFornitura, int pIndexModulo)
        {
            bool _ResultFillFieldsOk = false;

            int IndexModulo = pIndexModulo;
            // Turns the caller's index into the printed page number, e.g. -1 gives 1, 0 gives 2
            // and 3 gives 5, so the first additional module prints as page 2.
            IndexModulo = IndexModulo < 0 ? 1 : IndexModulo + 2;  // gestisce la numerazione in automatico 

            #region Intestazione

            // Codice fiscale del De Cuius
            this.txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            // Building a Font from the existing one keeps its family and size and swaps only the
            // style.
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font(this.txtCodiceFiscaleDeCuius.Font, m_FontStyleText);
            Utils.LabelSpaced(Bands, DevExpress.XtraReports.UI.BandKind.PageHeader, txtCodiceFiscaleDeCuius, "CodFisDeCuius", 16, 2);

            this.txtModulo.Font = new System.Drawing.Font(this.txtModulo.Font, m_FontStyleText);
            // The "000" format pads to three digits, e.g. 1 becomes "001" and 12 becomes "012". A
            // number with more digits is printed in full.
            this.txtModulo.Text = string.Format("{0:000}", IndexModulo);
            Utils.LabelSpaced(Bands, DevExpress.XtraReports.UI.BandKind.PageHeader, txtModulo, "mod", 20);

            #endregion



            // The empty catch swallows any exception raised while reading the data, e.g. a null
            // sub-object or an index past the end of Modulo. Labels filled before the failure keep
            // their text, the result keeps its current value, and the normalisation loop below
            // still runs.
            try
            {
                // When the EH section is absent only the header is set, and the method returns
                // false.
                if (pFornitura.Dichiarazione.QuadroEHSpecified)
                {
                    // Imposto le label del quadro EH
                    Dichiarazione_SUC_TypeQuadroEH _Quadro = pFornitura.Dichiarazione.QuadroEH;

                    // Only -1 takes the first-page branch; any other value indexes the
                    // additional-module list.
                    if (pIndexModulo == -1) // imposta il primo modulo
                    {
                        //  carica i dati

                        //  QUADRO EH  -  SEZIONE II
                        Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneII_AgevPrimaCasa SezioneII = _Quadro.PrimoModulo.SezioneII_AgevPrimaCasa;

                        // QUADRO EH - IMMOBILE USO ABITATIVO - no Escluso pertinenze
                        if (SezioneII.ImmobilePrincipale.Count > 0)
                        {
                            // Only the first ImmobilePrincipale entry is printed, into row EH14,
                            // and further entries are ignored on this page.
                            this.txtEH14_Comune.Text = SezioneII.ImmobilePrincipale[0].Luogo.Comune;
                            this.txtEH14_Foglio.Text = SezioneII.ImmobilePrincipale[0].DatiCatastali.Foglio;
                            this.txtEH14_Indirizzo.Text = SezioneII.ImmobilePrincipale[0].Luogo.Indirizzo;
                            this.txtEH14_Particella.Text = SezioneII.ImmobilePrincipale[0].DatiCatastali.Particella;
                            this.txtEH14_Provincia.Text = SezioneII.ImmobilePrincipale[0].Luogo.Provincia;
                            this.txtEH14_Sezione.Text = SezioneII.ImmobilePrincipale[0].SezioneUrbana;
                            this.txtEH14_Subalterno.Text = SezioneII.ImmobilePrincipale[0].DatiCatastali.Subalterno;

                            _ResultFillFieldsOk = true;
                        }

                        // Immobili Contigui Specified

                        WKLogService.WriteLog("SRQuadroEH_c --> sezioneII.FlagContiguiSpecified: ", SezioneII.ImmobileContiguoSpecified.ToString());

                        // The contiguous property goes into row EH15 without setting the result
                        // flag, so a first page with only this data returns false.
                        if (SezioneII.ImmobileContiguoSpecified)
                        {
                            this.txtEH15_Provincia.Text = SezioneII.ImmobileContiguo.Luogo.Provincia;
                            this.txtEH15_Comune.Text = SezioneII.ImmobileContiguo.Luogo.Comune;
                            this.txtEH15_Indirizzo.Text = SezioneII.ImmobileContiguo.Luogo.Indirizzo;
                            this.txtEH15_Sezione.Text = SezioneII.ImmobileContiguo.SezioneUrbana;
                            this.txtEH15_Foglio.Text = SezioneII.ImmobileContiguo.DatiCatastali.Foglio;
                            this.txtEH15_Particella.Text = SezioneII.ImmobileContiguo.DatiCatastali.Particella;
                            this.txtEH15_Subalterno.Text = SezioneII.ImmobileContiguo.DatiCatastali.Subalterno;
                        }

                        // QUADRO EH - IMMOBILE PERTINENZE - no Escluso imm principale
                        if (SezioneII.PertinenzaSpecified)
                        {
                            // Cont numbers the pertinences from 1 and routes them to rows EH16,
                            // EH17 and EH18 in list order. A fourth or later entry falls into
                            // default and is not printed. The result becomes true once the flag is
                            // specified, even for an empty list.
                            var Cont = 1;
                            foreach (var Perti in SezioneII.Pertinenza)
                            {
                                switch (Cont)
                                {
                                    case 1:
                                        this.txtEH16_Comune.Text = Perti.Luogo.Comune;
                                        this.txtEH16_Foglio.Text = Perti.DatiCatastali.Foglio;
                                        this.txtEH16_Indirizzo.Text = Perti.Luogo.Indirizzo;
                                        this.txtEH16_Particella.Text = Perti.DatiCatastali.Particella;
                                        this.txtEH16_Provincia.Text = Perti.Luogo.Provincia;
                                        this.txtEH16_Sezione.Text = Perti.SezioneUrbana;
                                        this.txtEH16_Subalterno.Text = Perti.DatiCatastali.Subalterno;
                                        break;

                                    case 2:
                                        this.txtEH17_Comune.Text = Perti.Luogo.Comune;
                                        this.txtEH17_Foglio.Text = Perti.DatiCatastali.Foglio;
                                        this.txtEH17_Indirizzo.Text = Perti.Luogo.Indirizzo;
                                        this.txtEH17_Particella.Text = Perti.DatiCatastali.Particella;
                                        this.txtEH17_Provincia.Text = Perti.Luogo.Provincia;
                                        this.txtEH17_Sezione.Text = Perti.SezioneUrbana;
                                        this.txtEH17_Subalterno.Text = Perti.DatiCatastali.Subalterno;
                                        break;

                                    case 3:
                                        this.txtEH18_Comune.Text = Perti.Luogo.Comune;
                                        this.txtEH18_Foglio.Text = Perti.DatiCatastali.Foglio;
                                        this.txtEH18_Indirizzo.Text = Perti.Luogo.Indirizzo;
                                        this.txtEH18_Particella.Text = Perti.DatiCatastali.Particella;
                                        this.txtEH18_Provincia.Text = Perti.Luogo.Provincia;
                                        this.txtEH18_Sezione.Text = Perti.SezioneUrbana;
                                        this.txtEH18_Subalterno.Text = Perti.DatiCatastali.Subalterno;
                                        break;

                                    default:
                                        break;
                                }

                                Cont += 1;
                            }
                            _ResultFillFieldsOk = true;
                        }

                        //  QUADRO EH  -  SEZIONE II      quadro EH - altro immobile  - Opzioni
                        if (SezioneII.OpzioniSpecified)
                        {
                            // Opzioni is a choice element, and ItemElementName tells which flag
                            // was chosen. Exactly one of the six labels A1, A2, A3, F, G or H gets
                            // the Utils.CheckBoolean(1) mark; an unlisted value ticks none but
                            // still sets the result.
                            var FlagOpzioni = SezioneII.Opzioni.ItemElementName;
                            switch (FlagOpzioni)
                            {
                                case ItemChoiceType2.FlagComuneResidenza:
                                    this.txtEH18_FlagA1.Text = Utils.CheckBoolean(1);
                                    break;
                                case ItemChoiceType2.FlagComuneAttivita:
                                    this.txtEH18_FlagA2.Text = Utils.CheckBoolean(1);
                                    break;
                                case ItemChoiceType2.FlagCambioResidenza:
                                    this.txtEH18_FlagA3.Text = Utils.CheckBoolean(1);
                                    break;
                                case ItemChoiceType2.FlagTrasferitoEstero:
                                    this.txtEH18_FlagF.Text = Utils.CheckBoolean(1);
                                    break;
                                case ItemChoiceType2.FlagResidenteEstero:
                                    this.txtEH18_FlagG.Text = Utils.CheckBoolean(1);
                                    break;
                                case ItemChoiceType2.FlagForzeArmate:
                                    this.txtEH18_FlagH.Text = Utils.CheckBoolean(1);
                                    break;
                                default:
                                    break;
                            }
                            _ResultFillFieldsOk = true;
                        }

                        // Flag B is ticked from the Specified switch alone and does not affect the
                        // result.
                        if (SezioneII.FlagNessunaAltraCasaComuneSpecified)
                        {
                            this.txtEH18_FlagB.Text = Utils.CheckBoolean(1);
                        }

                        if (SezioneII.AltraCasaSpecified)
                        {
                            // Same choice pattern as Opzioni: FlagNessunaAltraCasa ticks C and
                            // FlagVenditaAltraCasa ticks D.
                            var FlagAltraCasa = SezioneII.AltraCasa.ItemElementName;
                            switch (FlagAltraCasa)
                            {
                                case ItemChoiceType3.FlagNessunaAltraCasa:
                                    this.txtEH18_FlagC.Text = Utils.CheckBoolean(1);
                                    break;
                                case ItemChoiceType3.FlagVenditaAltraCasa:
                                    this.txtEH18_FlagD.Text = Utils.CheckBoolean(1);
                                    break;
                                default:
                                    break;
                            }
                            _ResultFillFieldsOk = true;
                        }

                        //  QUADRO EH  -  SEZIONE II      quadro EH - altro immobile  - Contiguo

                        this.txtEH18_FlagI.Text = Utils.CheckBoolean(SezioneII.FlagContigui);

                        // Clears only the local reference; the Fornitura data is not changed.
                        SezioneII = null;
                    }
                    else
                    {  // ModuliAggiuntivi 
                        // Indexed directly with pIndexModulo, so index 0 is the first additional
                        // module, printed as page 002. An index past the end throws into the catch
                        // and leaves only the header filled.
                        var _Modulo = _Quadro.Modulo[pIndexModulo];

                        // QUADRO EH  -  SEZIONE II      
                        List<Dichiarazione_SUC_TypeQuadroEHModuloImmobilePrincipale> _Sezione2 = _Modulo.SezioneII_AgevPrimaCasa;

                        //  QUADRO EH  -  SEZIONE II      quadro EH - altro immobile  - Immobile
                        if (_Sezione2.Count > 0)
                        {
                            // On additional pages the first entry goes into row EH15, not EH14.
                            // Rows EH14 and EH16 to EH18 and all flags keep their "_" placeholder,
                            // which the loop below turns into a blank.
                            this.txtEH15_Comune.Text = _Sezione2[0].Luogo.Comune;
                            this.txtEH15_Foglio.Text = _Sezione2[0].DatiCatastali.Foglio;
                            this.txtEH15_Indirizzo.Text = _Sezione2[0].Luogo.Indirizzo;
                            this.txtEH15_Particella.Text = _Sezione2[0].DatiCatastali.Particella;
                            this.txtEH15_Provincia.Text = _Sezione2[0].Luogo.Provincia;
                            this.txtEH15_Sezione.Text = _Sezione2[0].SezioneUrbana;
                            this.txtEH15_Subalterno.Text = _Sezione2[0].DatiCatastali.Subalterno;
                            _ResultFillFieldsOk = true;
                        }
                    }
                    // Clears only the local reference, as above.
                    _Quadro = null;
                }
            }
            catch (Exception)
            {
            }

            // Rimuove gli spazi per non fare cadere la validazione
            foreach (var _Label in Detail.Controls)
            {
                // Matches the exact XRLabel type, so subclasses are skipped. Only Detail controls
                // are visited, so the two header labels keep the settings made at the top of the
                // method.
                if (_Label.GetType() == (typeof(XRLabel)))
                {
                    XRLabel _tmpLabel = (XRLabel)(_Label);
                    // The designer gives every Detail label "_" as its text. Whatever SetFields
                    // did not overwrite, and any empty value from the data, becomes a single
                    // space.
                    if (_tmpLabel.Text == string.Empty || _tmpLabel.Text == "_")
                    {
                        _tmpLabel.Text = " ";
                    }
                    // Fixed black overrides the ActiveCaption colour of xrControlStyle1.
                    _tmpLabel.ForeColor = System.Drawing.Color.Black;
                    _tmpLabel.Font = new System.Drawing.Font(_tmpLabel.Font, m_FontStyleText);
                    _tmpLabel.AnchorVertical = VerticalAnchorStyles.Top;

                    // A value wider than its label, e.g. a long Indirizzo in the 273-wide label,
                    // switches that label to wrapping, growing, top-left text in a smaller font.
                    // Labels that fit keep their single-line designer layout.
                    if (TextRenderer.MeasureText(_tmpLabel.Text, _tmpLabel.Font).Width > _tmpLabel.Width)
                    {
                        _tmpLabel.WordWrap = true;
                        _tmpLabel.Multiline = true;
                        _tmpLabel.CanGrow = true;
                        _tmpLabel.TextAlignment = TextAlignment.TopLeft;
                        // Drops the designer's 12-point size to a fixed 7 points, keeping the font
                        // name and the chosen style.
                        _tmpLabel.Font = new System.Drawing.Font(_tmpLabel.Font.Name, 7.0F, m_FontStyleText);
                    }
                }
            }

            // False when the section was absent, when nothing counted as data was found, or when
            // an exception occurred before any group was written.
            return _ResultFillFieldsOk;
        }

        #region "Componenti Designer dichiarazioneSemplificata"

        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        protected override void Dispose(bool disposing) {
            // Disposes the designer container only on an explicit Dispose, then lets the base
            // report release its own resources.
            if (disposing && this.components != null) {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }

        private DevExpress.XtraReports.UI.DetailBand Detail;
        private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
        /// <summary>
        /// The only public label; every other label is reachable only through SetFields.
        /// </summary>
        public DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
        /// <summary>
        /// Detail labels come in rows EH14 to EH18, each with Provincia, Comune, Indirizzo,
        /// Sezione, Foglio, Particella and Subalterno. Row EH18 also owns the tick-box flags A1 to
        /// I.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtEH14_Particella;
        private DevExpress.XtraReports.UI.XRLabel txtEH14_Foglio;
        private DevExpress.XtraReports.UI.XRLabel txtEH14_Sezione;
        private DevExpress.XtraReports.UI.XRLabel txtEH14_Indirizzo;
        private DevExpress.XtraReports.UI.XRLabel txtEH14_Comune;
        private DevExpress.XtraReports.UI.XRLabel txtEH14_Provincia;
        private DevExpress.XtraReports.UI.XRLabel txtEH14_Subalterno;
        private DevExpress.XtraReports.UI.XRLabel txtEH17_Subalterno;
        private DevExpress.XtraReports.UI.XRLabel txtEH17_Particella;
        private DevExpress.XtraReports.UI.XRLabel txtEH17_Foglio;
        private DevExpress.XtraReports.UI.XRLabel txtEH17_Sezione;
        private DevExpress.XtraReports.UI.XRLabel txtEH17_Indirizzo;
        private DevExpress.XtraReports.UI.XRLabel txtEH17_Comune;
        private DevExpress.XtraReports.UI.XRLabel txtEH17_Provincia;
        private DevExpress.XtraReports.UI.XRLabel txtEH16_Subalterno;
        private DevExpress.XtraReports.UI.XRLabel txtEH16_Particella;
        private DevExpress.XtraReports.UI.XRLabel txtEH16_Foglio;
        private DevExpress.XtraReports.UI.XRLabel txtEH16_Sezione;
        private DevExpress.XtraReports.UI.XRLabel txtEH16_Indirizzo;
        private DevExpress.XtraReports.UI.XRLabel txtEH16_Comune;
        private DevExpress.XtraReports.UI.XRLabel txtEH16_Provincia;
        private DevExpress.XtraReports.UI.XRLabel txtEH15_Subalterno;
        private DevExpress.XtraReports.UI.XRLabel txtEH15_Particella;
        private DevExpress.XtraReports.UI.XRLabel txtEH15_Foglio;
        private DevExpress.XtraReports.UI.XRLabel txtEH15_Sezione;
        private DevExpress.XtraReports.UI.XRLabel txtEH15_Indirizzo;
        private DevExpress.XtraReports.UI.XRLabel txtEH15_Comune;
        private DevExpress.XtraReports.UI.XRLabel txtEH15_Provincia;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_Subalterno;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_Particella;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_Foglio;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_Sezione;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_Indirizzo;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_Comune;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_Provincia;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_FlagA2;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_FlagA1;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_FlagD;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_FlagC;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_FlagA3;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_FlagH;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_FlagG;
        private DevExpress.XtraReports.UI.XRLabel txtEH18_FlagF;
        /// <summary>
        /// Shared style named by every label. Each label turns off style use for font, colour and
        /// alignment, and SetFields then overrides the font and the colour.
        /// </summary>
        private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
        /// <summary>
        /// Header label for the three-digit page number written by SetFields.
        /// </summary>
        private XRLabel txtModulo;
        private XRLabel txtEH18_FlagI;
        private XRLabel txtEH18_FlagB;

        /// <summary>
        /// / NOTE: The following procedure is required by the Designer
        /// </summary>
        private void InitializeComponent() {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtEH18_FlagB = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_FlagI = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_FlagH = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_FlagG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_FlagF = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_FlagD = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_FlagC = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_FlagA3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_FlagA2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_FlagA1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_Subalterno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_Particella = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_Foglio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_Sezione = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_Indirizzo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_Comune = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH18_Provincia = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH17_Subalterno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH17_Particella = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH17_Foglio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH17_Sezione = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH17_Indirizzo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH17_Comune = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH17_Provincia = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH16_Subalterno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH16_Particella = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH16_Foglio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH16_Sezione = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH16_Indirizzo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH16_Comune = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH16_Provincia = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH15_Subalterno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH15_Particella = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH15_Foglio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH15_Sezione = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH15_Indirizzo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH15_Comune = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH15_Provincia = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH14_Subalterno = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH14_Particella = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH14_Foglio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH14_Sezione = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH14_Indirizzo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH14_Comune = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH14_Provincia = new DevExpress.XtraReports.UI.XRLabel();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtEH18_FlagB,
            this.txtEH18_FlagI,
            this.txtEH18_FlagH,
            this.txtEH18_FlagG,
            this.txtEH18_FlagF,
            this.txtEH18_FlagD,
            this.txtEH18_FlagC,
            this.txtEH18_FlagA3,
            this.txtEH18_FlagA2,
            this.txtEH18_FlagA1,
            this.txtEH18_Subalterno,
            this.txtEH18_Particella,
            this.txtEH18_Foglio,
            this.txtEH18_Sezione,
            this.txtEH18_Indirizzo,
            this.txtEH18_Comune,
            this.txtEH18_Provincia,
            this.txtEH17_Subalterno,
            this.txtEH17_Particella,
            this.txtEH17_Foglio,
            this.txtEH17_Sezione,
            this.txtEH17_Indirizzo,
            this.txtEH17_Comune,
            this.txtEH17_Provincia,
            this.txtEH16_Subalterno,
            this.txtEH16_Particella,
            this.txtEH16_Foglio,
            this.txtEH16_Sezione,
            this.txtEH16_Indirizzo,
            this.txtEH16_Comune,
            this.txtEH16_Provincia,
            this.txtEH15_Subalterno,
            this.txtEH15_Particella,
            this.txtEH15_Foglio,
            this.txtEH15_Sezione,
            this.txtEH15_Indirizzo,
            this.txtEH15_Comune,
            this.txtEH15_Provincia,
            this.txtEH14_Subalterno,
            this.txtEH14_Particella,
            this.txtEH14_Foglio,
            this.txtEH14_Sezione,
            this.txtEH14_Indirizzo,
            this.txtEH14_Comune,
            this.txtEH14_Provincia});
            this.Detail.Height = 950;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtEH18_FlagB
            // 
            this.txtEH18_FlagB.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_FlagB.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_FlagB.Location = new System.Drawing.Point(92, 655);
            this.txtEH18_FlagB.Name = "txtEH18_FlagB";
            this.txtEH18_FlagB.StylePriority.UseFont = false;
            this.txtEH18_FlagB.StylePriority.UseForeColor = false;
            this.txtEH18_FlagB.StylePriority.UseTextAlignment = false;
            this.txtEH18_FlagB.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_FlagB.Size = new System.Drawing.Size(17, 25);
            this.txtEH18_FlagB.StyleName = "xrControlStyle1";
            this.txtEH18_FlagB.Text = "_";
            this.txtEH18_FlagB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_FlagB.WordWrap = false;
            // 
            // txtEH18_FlagI
            // 
            this.txtEH18_FlagI.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_FlagI.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_FlagI.Location = new System.Drawing.Point(92, 921);
            this.txtEH18_FlagI.Name = "txtEH18_FlagI";
            this.txtEH18_FlagI.StylePriority.UseFont = false;
            this.txtEH18_FlagI.StylePriority.UseForeColor = false;
            this.txtEH18_FlagI.StylePriority.UseTextAlignment = false;
            this.txtEH18_FlagI.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_FlagI.Size = new System.Drawing.Size(17, 25);
            this.txtEH18_FlagI.StyleName = "xrControlStyle1";
            this.txtEH18_FlagI.Text = "_";
            this.txtEH18_FlagI.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_FlagI.WordWrap = false;
            // 
            // txtEH18_FlagH
            // 
            this.txtEH18_FlagH.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_FlagH.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_FlagH.Location = new System.Drawing.Point(92, 883);
            this.txtEH18_FlagH.Name = "txtEH18_FlagH";
            this.txtEH18_FlagH.StylePriority.UseFont = false;
            this.txtEH18_FlagH.StylePriority.UseForeColor = false;
            this.txtEH18_FlagH.StylePriority.UseTextAlignment = false;
            this.txtEH18_FlagH.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_FlagH.Size = new System.Drawing.Size(17, 25);
            this.txtEH18_FlagH.StyleName = "xrControlStyle1";
            this.txtEH18_FlagH.Text = "_";
            this.txtEH18_FlagH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_FlagH.WordWrap = false;
            // 
            // txtEH18_FlagG
            // 
            this.txtEH18_FlagG.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_FlagG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_FlagG.Location = new System.Drawing.Point(92, 854);
            this.txtEH18_FlagG.Name = "txtEH18_FlagG";
            this.txtEH18_FlagG.StylePriority.UseFont = false;
            this.txtEH18_FlagG.StylePriority.UseForeColor = false;
            this.txtEH18_FlagG.StylePriority.UseTextAlignment = false;
            this.txtEH18_FlagG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_FlagG.Size = new System.Drawing.Size(17, 25);
            this.txtEH18_FlagG.StyleName = "xrControlStyle1";
            this.txtEH18_FlagG.Text = "_";
            this.txtEH18_FlagG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_FlagG.WordWrap = false;
            // 
            // txtEH18_FlagF
            // 
            this.txtEH18_FlagF.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_FlagF.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_FlagF.Location = new System.Drawing.Point(92, 820);
            this.txtEH18_FlagF.Name = "txtEH18_FlagF";
            this.txtEH18_FlagF.StylePriority.UseFont = false;
            this.txtEH18_FlagF.StylePriority.UseForeColor = false;
            this.txtEH18_FlagF.StylePriority.UseTextAlignment = false;
            this.txtEH18_FlagF.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_FlagF.Size = new System.Drawing.Size(17, 25);
            this.txtEH18_FlagF.StyleName = "xrControlStyle1";
            this.txtEH18_FlagF.Text = "_";
            this.txtEH18_FlagF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_FlagF.WordWrap = false;
            // 
            // txtEH18_FlagD
            // 
            this.txtEH18_FlagD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_FlagD.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_FlagD.Location = new System.Drawing.Point(92, 761);
            this.txtEH18_FlagD.Name = "txtEH18_FlagD";
            this.txtEH18_FlagD.StylePriority.UseFont = false;
            this.txtEH18_FlagD.StylePriority.UseForeColor = false;
            this.txtEH18_FlagD.StylePriority.UseTextAlignment = false;
            this.txtEH18_FlagD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_FlagD.Size = new System.Drawing.Size(17, 25);
            this.txtEH18_FlagD.StyleName = "xrControlStyle1";
            this.txtEH18_FlagD.Text = "_";
            this.txtEH18_FlagD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_FlagD.WordWrap = false;
            // 
            // txtEH18_FlagC
            // 
            this.txtEH18_FlagC.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_FlagC.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_FlagC.Location = new System.Drawing.Point(92, 688);
            this.txtEH18_FlagC.Name = "txtEH18_FlagC";
            this.txtEH18_FlagC.StylePriority.UseFont = false;
            this.txtEH18_FlagC.StylePriority.UseForeColor = false;
            this.txtEH18_FlagC.StylePriority.UseTextAlignment = false;
            this.txtEH18_FlagC.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_FlagC.Size = new System.Drawing.Size(17, 25);
            this.txtEH18_FlagC.StyleName = "xrControlStyle1";
            this.txtEH18_FlagC.Text = "_";
            this.txtEH18_FlagC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_FlagC.WordWrap = false;
            // 
            // txtEH18_FlagA3
            // 
            this.txtEH18_FlagA3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_FlagA3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_FlagA3.Location = new System.Drawing.Point(92, 626);
            this.txtEH18_FlagA3.Name = "txtEH18_FlagA3";
            this.txtEH18_FlagA3.StylePriority.UseFont = false;
            this.txtEH18_FlagA3.StylePriority.UseForeColor = false;
            this.txtEH18_FlagA3.StylePriority.UseTextAlignment = false;
            this.txtEH18_FlagA3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_FlagA3.Size = new System.Drawing.Size(17, 25);
            this.txtEH18_FlagA3.StyleName = "xrControlStyle1";
            this.txtEH18_FlagA3.Text = "_";
            this.txtEH18_FlagA3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_FlagA3.WordWrap = false;
            // 
            // txtEH18_FlagA2
            // 
            this.txtEH18_FlagA2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_FlagA2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_FlagA2.Location = new System.Drawing.Point(92, 594);
            this.txtEH18_FlagA2.Name = "txtEH18_FlagA2";
            this.txtEH18_FlagA2.StylePriority.UseFont = false;
            this.txtEH18_FlagA2.StylePriority.UseForeColor = false;
            this.txtEH18_FlagA2.StylePriority.UseTextAlignment = false;
            this.txtEH18_FlagA2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_FlagA2.Size = new System.Drawing.Size(17, 25);
            this.txtEH18_FlagA2.StyleName = "xrControlStyle1";
            this.txtEH18_FlagA2.Text = "_";
            this.txtEH18_FlagA2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_FlagA2.WordWrap = false;
            // 
            // txtEH18_FlagA1
            // 
            this.txtEH18_FlagA1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_FlagA1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_FlagA1.Location = new System.Drawing.Point(92, 563);
            this.txtEH18_FlagA1.Name = "txtEH18_FlagA1";
            this.txtEH18_FlagA1.StylePriority.UseFont = false;
            this.txtEH18_FlagA1.StylePriority.UseForeColor = false;
            this.txtEH18_FlagA1.StylePriority.UseTextAlignment = false;
            this.txtEH18_FlagA1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_FlagA1.Size = new System.Drawing.Size(17, 25);
            this.txtEH18_FlagA1.StyleName = "xrControlStyle1";
            this.txtEH18_FlagA1.Text = "_";
            this.txtEH18_FlagA1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_FlagA1.WordWrap = false;
            // 
            // txtEH18_Subalterno
            // 
            this.txtEH18_Subalterno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_Subalterno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_Subalterno.Location = new System.Drawing.Point(392, 492);
            this.txtEH18_Subalterno.Name = "txtEH18_Subalterno";
            this.txtEH18_Subalterno.StylePriority.UseFont = false;
            this.txtEH18_Subalterno.StylePriority.UseForeColor = false;
            this.txtEH18_Subalterno.StylePriority.UseTextAlignment = false;
            this.txtEH18_Subalterno.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_Subalterno.Size = new System.Drawing.Size(92, 25);
            this.txtEH18_Subalterno.StyleName = "xrControlStyle1";
            this.txtEH18_Subalterno.Text = "_";
            this.txtEH18_Subalterno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_Subalterno.WordWrap = false;
            // 
            // txtEH18_Particella
            // 
            this.txtEH18_Particella.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_Particella.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_Particella.Location = new System.Drawing.Point(258, 492);
            this.txtEH18_Particella.Name = "txtEH18_Particella";
            this.txtEH18_Particella.StylePriority.UseFont = false;
            this.txtEH18_Particella.StylePriority.UseForeColor = false;
            this.txtEH18_Particella.StylePriority.UseTextAlignment = false;
            this.txtEH18_Particella.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_Particella.Size = new System.Drawing.Size(108, 25);
            this.txtEH18_Particella.StyleName = "xrControlStyle1";
            this.txtEH18_Particella.Text = "_";
            this.txtEH18_Particella.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_Particella.WordWrap = false;
            // 
            // txtEH18_Foglio
            // 
            this.txtEH18_Foglio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_Foglio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_Foglio.Location = new System.Drawing.Point(150, 492);
            this.txtEH18_Foglio.Name = "txtEH18_Foglio";
            this.txtEH18_Foglio.StylePriority.UseFont = false;
            this.txtEH18_Foglio.StylePriority.UseForeColor = false;
            this.txtEH18_Foglio.StylePriority.UseTextAlignment = false;
            this.txtEH18_Foglio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_Foglio.Size = new System.Drawing.Size(83, 25);
            this.txtEH18_Foglio.StyleName = "xrControlStyle1";
            this.txtEH18_Foglio.Text = "_";
            this.txtEH18_Foglio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_Foglio.WordWrap = false;
            // 
            // txtEH18_Sezione
            // 
            this.txtEH18_Sezione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_Sezione.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_Sezione.Location = new System.Drawing.Point(58, 492);
            this.txtEH18_Sezione.Name = "txtEH18_Sezione";
            this.txtEH18_Sezione.StylePriority.UseFont = false;
            this.txtEH18_Sezione.StylePriority.UseForeColor = false;
            this.txtEH18_Sezione.StylePriority.UseTextAlignment = false;
            this.txtEH18_Sezione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_Sezione.Size = new System.Drawing.Size(58, 25);
            this.txtEH18_Sezione.StyleName = "xrControlStyle1";
            this.txtEH18_Sezione.Text = "_";
            this.txtEH18_Sezione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_Sezione.WordWrap = false;
            // 
            // txtEH18_Indirizzo
            // 
            this.txtEH18_Indirizzo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_Indirizzo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_Indirizzo.Location = new System.Drawing.Point(425, 458);
            this.txtEH18_Indirizzo.Name = "txtEH18_Indirizzo";
            this.txtEH18_Indirizzo.StylePriority.UseFont = false;
            this.txtEH18_Indirizzo.StylePriority.UseForeColor = false;
            this.txtEH18_Indirizzo.StylePriority.UseTextAlignment = false;
            this.txtEH18_Indirizzo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_Indirizzo.Size = new System.Drawing.Size(273, 25);
            this.txtEH18_Indirizzo.StyleName = "xrControlStyle1";
            this.txtEH18_Indirizzo.Text = "_";
            this.txtEH18_Indirizzo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_Indirizzo.WordWrap = false;
            // 
            // txtEH18_Comune
            // 
            this.txtEH18_Comune.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_Comune.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_Comune.Location = new System.Drawing.Point(150, 458);
            this.txtEH18_Comune.Name = "txtEH18_Comune";
            this.txtEH18_Comune.StylePriority.UseFont = false;
            this.txtEH18_Comune.StylePriority.UseForeColor = false;
            this.txtEH18_Comune.StylePriority.UseTextAlignment = false;
            this.txtEH18_Comune.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_Comune.Size = new System.Drawing.Size(267, 25);
            this.txtEH18_Comune.StyleName = "xrControlStyle1";
            this.txtEH18_Comune.Text = "_";
            this.txtEH18_Comune.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_Comune.WordWrap = false;
            // 
            // txtEH18_Provincia
            // 
            this.txtEH18_Provincia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH18_Provincia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH18_Provincia.Location = new System.Drawing.Point(58, 458);
            this.txtEH18_Provincia.Name = "txtEH18_Provincia";
            this.txtEH18_Provincia.StylePriority.UseFont = false;
            this.txtEH18_Provincia.StylePriority.UseForeColor = false;
            this.txtEH18_Provincia.StylePriority.UseTextAlignment = false;
            this.txtEH18_Provincia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH18_Provincia.Size = new System.Drawing.Size(83, 25);
            this.txtEH18_Provincia.StyleName = "xrControlStyle1";
            this.txtEH18_Provincia.Text = "_";
            this.txtEH18_Provincia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH18_Provincia.WordWrap = false;
            // 
            // txtEH17_Subalterno
            // 
            this.txtEH17_Subalterno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH17_Subalterno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH17_Subalterno.Location = new System.Drawing.Point(392, 383);
            this.txtEH17_Subalterno.Name = "txtEH17_Subalterno";
            this.txtEH17_Subalterno.StylePriority.UseFont = false;
            this.txtEH17_Subalterno.StylePriority.UseForeColor = false;
            this.txtEH17_Subalterno.StylePriority.UseTextAlignment = false;
            this.txtEH17_Subalterno.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH17_Subalterno.Size = new System.Drawing.Size(92, 25);
            this.txtEH17_Subalterno.StyleName = "xrControlStyle1";
            this.txtEH17_Subalterno.Text = "_";
            this.txtEH17_Subalterno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH17_Subalterno.WordWrap = false;
            // 
            // txtEH17_Particella
            // 
            this.txtEH17_Particella.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH17_Particella.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH17_Particella.Location = new System.Drawing.Point(258, 383);
            this.txtEH17_Particella.Name = "txtEH17_Particella";
            this.txtEH17_Particella.StylePriority.UseFont = false;
            this.txtEH17_Particella.StylePriority.UseForeColor = false;
            this.txtEH17_Particella.StylePriority.UseTextAlignment = false;
            this.txtEH17_Particella.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH17_Particella.Size = new System.Drawing.Size(108, 25);
            this.txtEH17_Particella.StyleName = "xrControlStyle1";
            this.txtEH17_Particella.Text = "_";
            this.txtEH17_Particella.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH17_Particella.WordWrap = false;
            // 
            // txtEH17_Foglio
            // 
            this.txtEH17_Foglio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH17_Foglio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH17_Foglio.Location = new System.Drawing.Point(150, 383);
            this.txtEH17_Foglio.Name = "txtEH17_Foglio";
            this.txtEH17_Foglio.StylePriority.UseFont = false;
            this.txtEH17_Foglio.StylePriority.UseForeColor = false;
            this.txtEH17_Foglio.StylePriority.UseTextAlignment = false;
            this.txtEH17_Foglio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH17_Foglio.Size = new System.Drawing.Size(83, 25);
            this.txtEH17_Foglio.StyleName = "xrControlStyle1";
            this.txtEH17_Foglio.Text = "_";
            this.txtEH17_Foglio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH17_Foglio.WordWrap = false;
            // 
            // txtEH17_Sezione
            // 
            this.txtEH17_Sezione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH17_Sezione.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH17_Sezione.Location = new System.Drawing.Point(58, 383);
            this.txtEH17_Sezione.Name = "txtEH17_Sezione";
            this.txtEH17_Sezione.StylePriority.UseFont = false;
            this.txtEH17_Sezione.StylePriority.UseForeColor = false;
            this.txtEH17_Sezione.StylePriority.UseTextAlignment = false;
            this.txtEH17_Sezione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH17_Sezione.Size = new System.Drawing.Size(58, 25);
            this.txtEH17_Sezione.StyleName = "xrControlStyle1";
            this.txtEH17_Sezione.Text = "_";
            this.txtEH17_Sezione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH17_Sezione.WordWrap = false;
            // 
            // txtEH17_Indirizzo
            // 
            this.txtEH17_Indirizzo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH17_Indirizzo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH17_Indirizzo.Location = new System.Drawing.Point(425, 350);
            this.txtEH17_Indirizzo.Name = "txtEH17_Indirizzo";
            this.txtEH17_Indirizzo.StylePriority.UseFont = false;
            this.txtEH17_Indirizzo.StylePriority.UseForeColor = false;
            this.txtEH17_Indirizzo.StylePriority.UseTextAlignment = false;
            this.txtEH17_Indirizzo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH17_Indirizzo.Size = new System.Drawing.Size(273, 25);
            this.txtEH17_Indirizzo.StyleName = "xrControlStyle1";
            this.txtEH17_Indirizzo.Text = "_";
            this.txtEH17_Indirizzo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH17_Indirizzo.WordWrap = false;
            // 
            // txtEH17_Comune
            // 
            this.txtEH17_Comune.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH17_Comune.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH17_Comune.Location = new System.Drawing.Point(150, 350);
            this.txtEH17_Comune.Name = "txtEH17_Comune";
            this.txtEH17_Comune.StylePriority.UseFont = false;
            this.txtEH17_Comune.StylePriority.UseForeColor = false;
            this.txtEH17_Comune.StylePriority.UseTextAlignment = false;
            this.txtEH17_Comune.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH17_Comune.Size = new System.Drawing.Size(267, 25);
            this.txtEH17_Comune.StyleName = "xrControlStyle1";
            this.txtEH17_Comune.Text = "_";
            this.txtEH17_Comune.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH17_Comune.WordWrap = false;
            // 
            // txtEH17_Provincia
            // 
            this.txtEH17_Provincia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH17_Provincia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH17_Provincia.Location = new System.Drawing.Point(58, 350);
            this.txtEH17_Provincia.Name = "txtEH17_Provincia";
            this.txtEH17_Provincia.StylePriority.UseFont = false;
            this.txtEH17_Provincia.StylePriority.UseForeColor = false;
            this.txtEH17_Provincia.StylePriority.UseTextAlignment = false;
            this.txtEH17_Provincia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH17_Provincia.Size = new System.Drawing.Size(83, 25);
            this.txtEH17_Provincia.StyleName = "xrControlStyle1";
            this.txtEH17_Provincia.Text = "_";
            this.txtEH17_Provincia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH17_Provincia.WordWrap = false;
            // 
            // txtEH16_Subalterno
            // 
            this.txtEH16_Subalterno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH16_Subalterno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH16_Subalterno.Location = new System.Drawing.Point(392, 275);
            this.txtEH16_Subalterno.Name = "txtEH16_Subalterno";
            this.txtEH16_Subalterno.StylePriority.UseFont = false;
            this.txtEH16_Subalterno.StylePriority.UseForeColor = false;
            this.txtEH16_Subalterno.StylePriority.UseTextAlignment = false;
            this.txtEH16_Subalterno.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH16_Subalterno.Size = new System.Drawing.Size(92, 25);
            this.txtEH16_Subalterno.StyleName = "xrControlStyle1";
            this.txtEH16_Subalterno.Text = "_";
            this.txtEH16_Subalterno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH16_Subalterno.WordWrap = false;
            // 
            // txtEH16_Particella
            // 
            this.txtEH16_Particella.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH16_Particella.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH16_Particella.Location = new System.Drawing.Point(258, 275);
            this.txtEH16_Particella.Name = "txtEH16_Particella";
            this.txtEH16_Particella.StylePriority.UseFont = false;
            this.txtEH16_Particella.StylePriority.UseForeColor = false;
            this.txtEH16_Particella.StylePriority.UseTextAlignment = false;
            this.txtEH16_Particella.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH16_Particella.Size = new System.Drawing.Size(108, 25);
            this.txtEH16_Particella.StyleName = "xrControlStyle1";
            this.txtEH16_Particella.Text = "_";
            this.txtEH16_Particella.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH16_Particella.WordWrap = false;
            // 
            // txtEH16_Foglio
            // 
            this.txtEH16_Foglio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH16_Foglio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH16_Foglio.Location = new System.Drawing.Point(150, 275);
            this.txtEH16_Foglio.Name = "txtEH16_Foglio";
            this.txtEH16_Foglio.StylePriority.UseFont = false;
            this.txtEH16_Foglio.StylePriority.UseForeColor = false;
            this.txtEH16_Foglio.StylePriority.UseTextAlignment = false;
            this.txtEH16_Foglio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH16_Foglio.Size = new System.Drawing.Size(83, 25);
            this.txtEH16_Foglio.StyleName = "xrControlStyle1";
            this.txtEH16_Foglio.Text = "_";
            this.txtEH16_Foglio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH16_Foglio.WordWrap = false;
            // 
            // txtEH16_Sezione
            // 
            this.txtEH16_Sezione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH16_Sezione.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH16_Sezione.Location = new System.Drawing.Point(58, 275);
            this.txtEH16_Sezione.Name = "txtEH16_Sezione";
            this.txtEH16_Sezione.StylePriority.UseFont = false;
            this.txtEH16_Sezione.StylePriority.UseForeColor = false;
            this.txtEH16_Sezione.StylePriority.UseTextAlignment = false;
            this.txtEH16_Sezione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH16_Sezione.Size = new System.Drawing.Size(58, 25);
            this.txtEH16_Sezione.StyleName = "xrControlStyle1";
            this.txtEH16_Sezione.Text = "_";
            this.txtEH16_Sezione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH16_Sezione.WordWrap = false;
            // 
            // txtEH16_Indirizzo
            // 
            this.txtEH16_Indirizzo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH16_Indirizzo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH16_Indirizzo.Location = new System.Drawing.Point(425, 242);
            this.txtEH16_Indirizzo.Name = "txtEH16_Indirizzo";
            this.txtEH16_Indirizzo.StylePriority.UseFont = false;
            this.txtEH16_Indirizzo.StylePriority.UseForeColor = false;
            this.txtEH16_Indirizzo.StylePriority.UseTextAlignment = false;
            this.txtEH16_Indirizzo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH16_Indirizzo.Size = new System.Drawing.Size(273, 25);
            this.txtEH16_Indirizzo.StyleName = "xrControlStyle1";
            this.txtEH16_Indirizzo.Text = "_";
            this.txtEH16_Indirizzo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH16_Indirizzo.WordWrap = false;
            // 
            // txtEH16_Comune
            // 
            this.txtEH16_Comune.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH16_Comune.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH16_Comune.Location = new System.Drawing.Point(150, 242);
            this.txtEH16_Comune.Name = "txtEH16_Comune";
            this.txtEH16_Comune.StylePriority.UseFont = false;
            this.txtEH16_Comune.StylePriority.UseForeColor = false;
            this.txtEH16_Comune.StylePriority.UseTextAlignment = false;
            this.txtEH16_Comune.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH16_Comune.Size = new System.Drawing.Size(267, 25);
            this.txtEH16_Comune.StyleName = "xrControlStyle1";
            this.txtEH16_Comune.Text = "_";
            this.txtEH16_Comune.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH16_Comune.WordWrap = false;
            // 
            // txtEH16_Provincia
            // 
            this.txtEH16_Provincia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH16_Provincia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH16_Provincia.Location = new System.Drawing.Point(58, 242);
            this.txtEH16_Provincia.Name = "txtEH16_Provincia";
            this.txtEH16_Provincia.StylePriority.UseFont = false;
            this.txtEH16_Provincia.StylePriority.UseForeColor = false;
            this.txtEH16_Provincia.StylePriority.UseTextAlignment = false;
            this.txtEH16_Provincia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH16_Provincia.Size = new System.Drawing.Size(83, 25);
            this.txtEH16_Provincia.StyleName = "xrControlStyle1";
            this.txtEH16_Provincia.Text = "_";
            this.txtEH16_Provincia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH16_Provincia.WordWrap = false;
            // 
            // txtEH15_Subalterno
            // 
            this.txtEH15_Subalterno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH15_Subalterno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH15_Subalterno.Location = new System.Drawing.Point(392, 158);
            this.txtEH15_Subalterno.Name = "txtEH15_Subalterno";
            this.txtEH15_Subalterno.StylePriority.UseFont = false;
            this.txtEH15_Subalterno.StylePriority.UseForeColor = false;
            this.txtEH15_Subalterno.StylePriority.UseTextAlignment = false;
            this.txtEH15_Subalterno.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH15_Subalterno.Size = new System.Drawing.Size(92, 25);
            this.txtEH15_Subalterno.StyleName = "xrControlStyle1";
            this.txtEH15_Subalterno.Text = "_";
            this.txtEH15_Subalterno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH15_Subalterno.WordWrap = false;
            // 
            // txtEH15_Particella
            // 
            this.txtEH15_Particella.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH15_Particella.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH15_Particella.Location = new System.Drawing.Point(258, 158);
            this.txtEH15_Particella.Name = "txtEH15_Particella";
            this.txtEH15_Particella.StylePriority.UseFont = false;
            this.txtEH15_Particella.StylePriority.UseForeColor = false;
            this.txtEH15_Particella.StylePriority.UseTextAlignment = false;
            this.txtEH15_Particella.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH15_Particella.Size = new System.Drawing.Size(108, 25);
            this.txtEH15_Particella.StyleName = "xrControlStyle1";
            this.txtEH15_Particella.Text = "_";
            this.txtEH15_Particella.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH15_Particella.WordWrap = false;
            // 
            // txtEH15_Foglio
            // 
            this.txtEH15_Foglio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH15_Foglio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH15_Foglio.Location = new System.Drawing.Point(150, 158);
            this.txtEH15_Foglio.Name = "txtEH15_Foglio";
            this.txtEH15_Foglio.StylePriority.UseFont = false;
            this.txtEH15_Foglio.StylePriority.UseForeColor = false;
            this.txtEH15_Foglio.StylePriority.UseTextAlignment = false;
            this.txtEH15_Foglio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH15_Foglio.Size = new System.Drawing.Size(83, 25);
            this.txtEH15_Foglio.StyleName = "xrControlStyle1";
            this.txtEH15_Foglio.Text = "_";
            this.txtEH15_Foglio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH15_Foglio.WordWrap = false;
            // 
            // txtEH15_Sezione
            // 
            this.txtEH15_Sezione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH15_Sezione.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH15_Sezione.Location = new System.Drawing.Point(58, 158);
            this.txtEH15_Sezione.Name = "txtEH15_Sezione";
            this.txtEH15_Sezione.StylePriority.UseFont = false;
            this.txtEH15_Sezione.StylePriority.UseForeColor = false;
            this.txtEH15_Sezione.StylePriority.UseTextAlignment = false;
            this.txtEH15_Sezione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH15_Sezione.Size = new System.Drawing.Size(58, 25);
            this.txtEH15_Sezione.StyleName = "xrControlStyle1";
            this.txtEH15_Sezione.Text = "_";
            this.txtEH15_Sezione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH15_Sezione.WordWrap = false;
            // 
            // txtEH15_Indirizzo
            // 
            this.txtEH15_Indirizzo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH15_Indirizzo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH15_Indirizzo.Location = new System.Drawing.Point(425, 125);
            this.txtEH15_Indirizzo.Name = "txtEH15_Indirizzo";
            this.txtEH15_Indirizzo.StylePriority.UseFont = false;
            this.txtEH15_Indirizzo.StylePriority.UseForeColor = false;
            this.txtEH15_Indirizzo.StylePriority.UseTextAlignment = false;
            this.txtEH15_Indirizzo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH15_Indirizzo.Size = new System.Drawing.Size(273, 25);
            this.txtEH15_Indirizzo.StyleName = "xrControlStyle1";
            this.txtEH15_Indirizzo.Text = "_";
            this.txtEH15_Indirizzo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH15_Indirizzo.WordWrap = false;
            // 
            // txtEH15_Comune
            // 
            this.txtEH15_Comune.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH15_Comune.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH15_Comune.Location = new System.Drawing.Point(150, 125);
            this.txtEH15_Comune.Name = "txtEH15_Comune";
            this.txtEH15_Comune.StylePriority.UseFont = false;
            this.txtEH15_Comune.StylePriority.UseForeColor = false;
            this.txtEH15_Comune.StylePriority.UseTextAlignment = false;
            this.txtEH15_Comune.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH15_Comune.Size = new System.Drawing.Size(267, 25);
            this.txtEH15_Comune.StyleName = "xrControlStyle1";
            this.txtEH15_Comune.Text = "_";
            this.txtEH15_Comune.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH15_Comune.WordWrap = false;
            // 
            // txtEH15_Provincia
            // 
            this.txtEH15_Provincia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH15_Provincia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH15_Provincia.Location = new System.Drawing.Point(58, 125);
            this.txtEH15_Provincia.Name = "txtEH15_Provincia";
            this.txtEH15_Provincia.StylePriority.UseFont = false;
            this.txtEH15_Provincia.StylePriority.UseForeColor = false;
            this.txtEH15_Provincia.StylePriority.UseTextAlignment = false;
            this.txtEH15_Provincia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH15_Provincia.Size = new System.Drawing.Size(83, 25);
            this.txtEH15_Provincia.StyleName = "xrControlStyle1";
            this.txtEH15_Provincia.Text = "_";
            this.txtEH15_Provincia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH15_Provincia.WordWrap = false;
            // 
            // txtEH14_Subalterno
            // 
            this.txtEH14_Subalterno.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH14_Subalterno.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH14_Subalterno.Location = new System.Drawing.Point(392, 53);
            this.txtEH14_Subalterno.Name = "txtEH14_Subalterno";
            this.txtEH14_Subalterno.StylePriority.UseFont = false;
            this.txtEH14_Subalterno.StylePriority.UseForeColor = false;
            this.txtEH14_Subalterno.StylePriority.UseTextAlignment = false;
            this.txtEH14_Subalterno.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH14_Subalterno.Size = new System.Drawing.Size(92, 25);
            this.txtEH14_Subalterno.StyleName = "xrControlStyle1";
            this.txtEH14_Subalterno.Text = "_";
            this.txtEH14_Subalterno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH14_Subalterno.WordWrap = false;
            // 
            // txtEH14_Particella
            // 
            this.txtEH14_Particella.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH14_Particella.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH14_Particella.Location = new System.Drawing.Point(258, 53);
            this.txtEH14_Particella.Name = "txtEH14_Particella";
            this.txtEH14_Particella.StylePriority.UseFont = false;
            this.txtEH14_Particella.StylePriority.UseForeColor = false;
            this.txtEH14_Particella.StylePriority.UseTextAlignment = false;
            this.txtEH14_Particella.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH14_Particella.Size = new System.Drawing.Size(108, 25);
            this.txtEH14_Particella.StyleName = "xrControlStyle1";
            this.txtEH14_Particella.Text = "_";
            this.txtEH14_Particella.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH14_Particella.WordWrap = false;
            // 
            // txtEH14_Foglio
            // 
            this.txtEH14_Foglio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH14_Foglio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH14_Foglio.Location = new System.Drawing.Point(150, 53);
            this.txtEH14_Foglio.Name = "txtEH14_Foglio";
            this.txtEH14_Foglio.StylePriority.UseFont = false;
            this.txtEH14_Foglio.StylePriority.UseForeColor = false;
            this.txtEH14_Foglio.StylePriority.UseTextAlignment = false;
            this.txtEH14_Foglio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH14_Foglio.Size = new System.Drawing.Size(83, 25);
            this.txtEH14_Foglio.StyleName = "xrControlStyle1";
            this.txtEH14_Foglio.Text = "_";
            this.txtEH14_Foglio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH14_Foglio.WordWrap = false;
            // 
            // txtEH14_Sezione
            // 
            this.txtEH14_Sezione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH14_Sezione.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH14_Sezione.Location = new System.Drawing.Point(58, 53);
            this.txtEH14_Sezione.Name = "txtEH14_Sezione";
            this.txtEH14_Sezione.StylePriority.UseFont = false;
            this.txtEH14_Sezione.StylePriority.UseForeColor = false;
            this.txtEH14_Sezione.StylePriority.UseTextAlignment = false;
            this.txtEH14_Sezione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH14_Sezione.Size = new System.Drawing.Size(58, 25);
            this.txtEH14_Sezione.StyleName = "xrControlStyle1";
            this.txtEH14_Sezione.Text = "_";
            this.txtEH14_Sezione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH14_Sezione.WordWrap = false;
            // 
            // txtEH14_Indirizzo
            // 
            this.txtEH14_Indirizzo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH14_Indirizzo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH14_Indirizzo.Location = new System.Drawing.Point(425, 21);
            this.txtEH14_Indirizzo.Name = "txtEH14_Indirizzo";
            this.txtEH14_Indirizzo.StylePriority.UseFont = false;
            this.txtEH14_Indirizzo.StylePriority.UseForeColor = false;
            this.txtEH14_Indirizzo.StylePriority.UseTextAlignment = false;
            this.txtEH14_Indirizzo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH14_Indirizzo.Size = new System.Drawing.Size(273, 25);
            this.txtEH14_Indirizzo.StyleName = "xrControlStyle1";
            this.txtEH14_Indirizzo.Text = "_";
            this.txtEH14_Indirizzo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH14_Indirizzo.WordWrap = false;
            // 
            // txtEH14_Comune
            // 
            this.txtEH14_Comune.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH14_Comune.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH14_Comune.Location = new System.Drawing.Point(150, 21);
            this.txtEH14_Comune.Name = "txtEH14_Comune";
            this.txtEH14_Comune.StylePriority.UseFont = false;
            this.txtEH14_Comune.StylePriority.UseForeColor = false;
            this.txtEH14_Comune.StylePriority.UseTextAlignment = false;
            this.txtEH14_Comune.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH14_Comune.Size = new System.Drawing.Size(267, 25);
            this.txtEH14_Comune.StyleName = "xrControlStyle1";
            this.txtEH14_Comune.Text = "_";
            this.txtEH14_Comune.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH14_Comune.WordWrap = false;
            // 
            // txtEH14_Provincia
            // 
            this.txtEH14_Provincia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH14_Provincia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH14_Provincia.Location = new System.Drawing.Point(58, 21);
            this.txtEH14_Provincia.Name = "txtEH14_Provincia";
            this.txtEH14_Provincia.StylePriority.UseFont = false;
            this.txtEH14_Provincia.StylePriority.UseForeColor = false;
            this.txtEH14_Provincia.StylePriority.UseTextAlignment = false;
            this.txtEH14_Provincia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH14_Provincia.Size = new System.Drawing.Size(83, 25);
            this.txtEH14_Provincia.StyleName = "xrControlStyle1";
            this.txtEH14_Provincia.Text = "_";
            this.txtEH14_Provincia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtEH14_Provincia.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtModulo,
            this.txtCodiceFiscaleDeCuius});
            this.PageHeader.Height = 80;
            this.PageHeader.Name = "PageHeader";
            this.PageHeader.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtModulo
            // 
            this.txtModulo.Font = new System.Drawing.Font("Arial", 13F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtModulo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo.Location = new System.Drawing.Point(642, 15);
            this.txtModulo.Name = "txtModulo";
            this.txtModulo.StylePriority.UseFont = false;
            this.txtModulo.StylePriority.UseForeColor = false;
            this.txtModulo.StylePriority.UseTextAlignment = false;
            this.txtModulo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo.Size = new System.Drawing.Size(42, 25);
            this.txtModulo.StyleName = "xrControlStyle1";
            this.txtModulo.Text = "txtModulo";
            this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtModulo.WordWrap = false;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 9.36F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(50, 16);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(273, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.Text = "1234567890";
            this.txtCodiceFiscaleDeCuius.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // SRQuadroEH_c
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Font = new System.Drawing.Font("Times New Roman", 9.25F);
            this.Margins = new System.Drawing.Printing.Margins(100, 30, 25, 100);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();
        }

        #endregion
    }
}
