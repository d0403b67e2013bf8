/*
 * Fills the designer-built report for one aircraft module from a Fornitura object and then tidies
 * the Detail band before printing. The page header gets the deceased's tax code and a three-digit
 * module number. The Detail band gets the aircraft's data and up to three devolution rows from the
 * selected QuadroEP entry. The designer seeds most labels with "_", and any label still holding
 * it, or holding an empty string, is printed blank. FontStyleText must be set before SetFields,
 * because SetFields reads it when it rebuilds each font.
 */
namespace GartaLix
{
    using System.Collections.Generic;
    using System.Drawing;
    using System.Windows.Forms;
    using System.Xml.Serialization;
    using DevExpress.XtraPrinting;
    using DevExpress.XtraReports.UI;
    using GALBEVIOCalcoloImposta;

    public partial class SRQuadroEP : DevExpress.XtraReports.UI.XtraReport
    {
        #region membri
        /// <summary>
        /// Style applied to every label font that SetFields rebuilds. It defaults to
        /// FontStyle.Regular, so the designer's bold is dropped unless a caller sets this. Changing
        /// it after SetFields has no effect on fonts already assigned.
        /// </summary>
        private System.Drawing.FontStyle m_FontStyleText;
        #endregion

        #region Proprietà
        public System.Drawing.FontStyle FontStyleText { get => m_FontStyleText; set => m_FontStyleText = value; }
        #endregion

        #region Costruttori
        public SRQuadroEP()
        {
            InitializeComponent();
        }
        #endregion

        /// <summary>
        /// pIndexAerei is zero-based. It selects the entry in QuadroEP and also sets the printed
        /// module number, so one report instance shows one aircraft.
        /// </summary>
        public void SetFields(Fornitura pFornitura,int pIndexAerei)
        {
            // The header is filled before the Specified checks below, so it is written regardless
            // of those flags.
            this.txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            this.txtCodiceFiscaleDeCuius.Font = new Font(this.txtCodiceFiscaleDeCuius.Font, this.m_FontStyleText);
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtCodiceFiscaleDeCuius,"CodFisDeCuius", 21);

            this.txtModulo.Font = new Font(this.txtModulo.Font, this.m_FontStyleText);
            // The "000" format pads to three digits: index 0 prints "001" and index 11 prints
            // "012". Values above 999 print with more digits.
            this.txtModulo.Text = $"{pIndexAerei + 1:000}";
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtModulo, "mod", 21);

            if (pFornitura.DichiarazioneSpecified)
            {
                if (pFornitura.Dichiarazione.QuadroEPSpecified)
                {
                    Dichiarazione_SUC_TypeModulo8 lQuadroEP = new Dichiarazione_SUC_TypeModulo8();
                    Dichiarazione_SUC_TypeModuloAeromobili lAeromobile = new Dichiarazione_SUC_TypeModuloAeromobili();

                    // Indexing past the end of QuadroEP throws, so callers must keep pIndexAerei
                    // within its range.
                    lQuadroEP = pFornitura.Dichiarazione.QuadroEP[pIndexAerei];
                    lAeromobile = lQuadroEP.Aeromobili;
                    this.txtMarcaModello.Text = lAeromobile.Tipo.MarcaModello;
                    this.txtAnnoCostruzione.Text = lAeromobile.Tipo.AnnoCostruzione;
                    this.txtNazionalita.Text = lAeromobile.Tipo.Nazionalita;
                    this.txtAnnoImmatricolaz.Text = lAeromobile.Tipo.AnnoImmatricolazione;
                    this.txtNrImmatricolaz.Text = lAeromobile.Tipo.NumeroImmatricolazione;
                    this.txtPossessoD.Text = lAeromobile.Possesso.PossessoDenominatore;
                    this.txtPossessoN.Text = lAeromobile.Possesso.PossessoNumeratore;
                    // The label shows the XmlEnum name of the enum member, meaning the code
                    // written in the XML rather than the C# identifier. When the flag is unset,
                    // the label keeps "_" and the final pass prints it blank.
                    if (lAeromobile.CodiceDiritto_PSpecified)
                    {
                        this.txtCodDiritto.Text = ((XmlEnumAttribute)typeof(CodiciDirittoNonImmobili).GetMember(lAeromobile.CodiceDiritto_P.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                    }

                    this.txtBeneEstero.Text = Utils.CheckBoolean(lAeromobile.BeniEsteri.BeneSitoEstero);
                    this.txtImpostaEstero.Text = lAeromobile.BeniEsteri.ImpostaVersataEstero;

                    this.txtValore.Text = lAeromobile.Valore;
                    this.txtValorePrecSucc.Text = lAeromobile.ValorePrecSucc;
                    if (lAeromobile.DevoluzioneEPSpecified)
                    {
                        DevoluzioneNonImmobili_Type lDevoluzione = new DevoluzioneNonImmobili_Type();
                        DevoluzioneNonImmobili_TypeDevoluzione lRigoDevoluzione = new DevoluzioneNonImmobili_TypeDevoluzione();
                        lDevoluzione = lAeromobile.DevoluzioneEP;
                        // When no devolution rows are present, txtDevoluzContinuaz and all row
                        // labels keep "_" and end up blank.
                        if (lDevoluzione.DevoluzioneSpecified)
                        {
                            this.txtDevoluzContinuaz.Text = Utils.CheckBoolean(lDevoluzione.Continuazione);
                            
                            List<DevoluzioneNonImmobili_TypeDevoluzione> lRigoDevoluzService = new List<DevoluzioneNonImmobili_TypeDevoluzione>();
                            // index is the 1-based printed row. It rises once per item, so the
                            // fourth and later items match no case and are not printed.
                            int index = 1;
                            lRigoDevoluzService = lDevoluzione.Devoluzione;

                            foreach (DevoluzioneNonImmobili_TypeDevoluzione item in lRigoDevoluzService)
                            {
                                var rigo = new IdentificazioneRigo_Type();


                                // This gives the rigo and modulo that identify the row's subject.
                                rigo = item.IdentificazioneSoggetto;

                                switch (index)
                                {
                                    case 1:
                                        this.txtDevoluzRiga1.Text = rigo.Rigo;
                                        this.txtDevoluzMod1.Text = rigo.Modulo;

                                        this.txtDevoluzAgevolaz1.Text = item.Agevolazioni;
                                        this.txtDevoluzQuotaN1.Text = item.Quota.QuotaElementi.QuotaNumeratore;
                                        this.txtDevoluzQuotaD1.Text = item.Quota.QuotaElementi.QuotaDenominatore;
                                        // Unlike the reductions code below, the right code is
                                        // converted without a Specified check. GetMember(...)[0]
                                        // needs the value to be a named member of the enum.
                                        this.txtDevoluzDiritto1.Text = ((XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(item.CodiceDiritto_Rip.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;

                                        this.txtDevoluzValore1.Text = PrintUtils.ValoreQuota(item.Quota.QuotaValore);
                                        // The reduction code prints only when flagged; otherwise
                                        // the label stays "_" and is blanked later.
                                        if (item.RiduzioniSpecified)
                                        {
                                            this.txtDevoluzRiduzioni1.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(item.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;

                                    case 2:
                                        this.txtDevoluzRiga2.Text = rigo.Rigo;
                                        this.txtDevoluzMod2.Text = rigo.Modulo;

                                        this.txtDevoluzAgevolaz2.Text = item.Agevolazioni;
                                        this.txtDevoluzQuotaN2.Text = item.Quota.QuotaElementi.QuotaNumeratore;
                                        this.txtDevoluzQuotaD2.Text = item.Quota.QuotaElementi.QuotaDenominatore;
                                        this.txtDevoluzDiritto2.Text = ((XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(item.CodiceDiritto_Rip.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;

                                        this.txtDevoluzValore2.Text = PrintUtils.ValoreQuota(item.Quota.QuotaValore);
                                        if (item.RiduzioniSpecified)
                                        {
                                            this.txtDevoluzRiduzioni2.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(item.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;

                                    case 3:
                                        this.txtDevoluzRiga3.Text = rigo.Rigo;
                                        this.txtDevoluzMod3.Text = rigo.Modulo;

                                        this.txtDevoluzAgevolaz3.Text = item.Agevolazioni;
                                        this.txtDevoluzQuotaN3.Text = item.Quota.QuotaElementi.QuotaNumeratore;
                                        this.txtDevoluzQuotaD3.Text = item.Quota.QuotaElementi.QuotaDenominatore;
                                        this.txtDevoluzDiritto3.Text = ((XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(item.CodiceDiritto_Rip.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;

                                        this.txtDevoluzValore3.Text = PrintUtils.ValoreQuota(item.Quota.QuotaValore);
                                        if (item.RiduzioniSpecified)
                                        {
                                            this.txtDevoluzRiduzioni3.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(item.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;
                                }
                                index++;
                            }
                        }
                    }
                }
            }

            // The pass covers only the Detail band, so header labels keep their own text and
            // colour. The exact type check skips any control that is not exactly an XRLabel.
            foreach (object c in Bands[BandKind.Detail].Controls)
            {
                if (c.GetType() == typeof(XRLabel))
                {
                    XRLabel label = (XRLabel)c;
                    // This turns unfilled "_" placeholders and empty strings into a single space,
                    // so nothing visible prints in those boxes.
                    if (label.Text == string.Empty || label.Text == "_")
                    {
                        label.Text = " ";
                    }
                    // This overrides the ControlText colour set by the designer, so printed text
                    // is always black.
                    label.ForeColor = Color.Black;
                    label.Font = new Font(label.Font, this.m_FontStyleText);
                    Size textsize = TextRenderer.MeasureText(label.Text, label.Font);
                    int textwidth = textsize.Width;
                    // Text is measured with its current font against the label's width. When it
                    // overflows, for example a long value in one of the 33-wide code boxes, the
                    // label switches to wrapping, grows downward and is top-aligned.
                    if (TextRenderer.MeasureText(label.Text, label.Font).Width > label.Width)
                    {
                        label.WordWrap = true;
                        label.Multiline = true;
                        label.CanGrow = true;
                        label.TextAlignment = TextAlignment.TopLeft;
                        // The font is rebuilt from its name alone, so the 12pt designer size drops
                        // to 7pt while the chosen style is kept.
                        label.Font = new Font(label.Font.Name, 7f, this.m_FontStyleText);
                    }
                }
            }
        }
    }
}
