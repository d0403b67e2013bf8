/*
 * Prints one entry of the QuadroEO section of a Fornitura as a DevExpress report page: the header
 * band carries CodiceFiscaleDefunto and a three-digit module number, and the detail band carries
 * one titles entry with up to three devolution rows. A caller constructs the report, sets
 * FontStyleText, then calls SetFields once. SetFields copies values from
 * Dichiarazione.QuadroEO[module][entry] straight into the labels, turning enum values into their
 * XML codes through reflection. It then runs a formatting pass over the detail labels that blanks
 * untouched placeholders, applies the chosen font style, and shrinks any text wider than its
 * label, using NrLines to estimate the wrapped line count.
 */
namespace GartaLix
{
    using DevExpress.XtraPrinting;
	using DevExpress.XtraReports.UI;
	using System;
    using System.Collections;
	using System.Collections.Generic;
	using System.Drawing;
    using System.Windows.Forms;

    /// <summary>
    /// No data source is bound in InitializeComponent; every printed value is pushed into label
    /// Text by SetFields, so the report shows only what that call wrote.
    /// </summary>
    public class SRQuadroEO : XtraReport
    {
        /// <summary>
        /// Defaults to FontStyle.Regular (enum value 0) until set. SetFields builds each label's
        /// font from it, replacing the Bold style the designer gives every label.
        /// </summary>
        private FontStyle m_FontStyleText;
        private System.ComponentModel.IContainer components = null;
        private DetailBand Detail;
        private PageHeaderBand PageHeader;
        public XRLabel txtCodiceFiscaleDeCuius;
        private XRLabel txtDescrizione;
        private XRLabel txtTitolo;
        private XRLabel txtDevoluzRiduzioni1;
        private XRLabel txtDevoluzMod1;
        private XRLabel txtDevoluzQuotaN1;
        private XRLabel txtDevoluzDiritto1;
        private XRLabel txtDevoluzValore1;
        private XRLabel txtDevoluzAgevolaz1;
        private XRLabel txtDevoluzRigo1;
        private XRLabel txtDevoluzQuotaD1;
        private XRLabel txtDevoluzRiduzioni2;
        private XRLabel txtDevoluzMod2;
        private XRLabel txtDevoluzQuotaN2;
        private XRLabel txtDevoluzDiritto2;
        private XRLabel txtDevoluzValore2;
        private XRLabel txtDevoluzAgevolaz2;
        private XRLabel txtDevoluzRigo2;
        private XRLabel txtDevoluzQuotaD2;
        private XRLabel txtDevoluzRiduzioni3;
        private XRLabel txtDevoluzMod3;
        private XRLabel txtDevoluzQuotaN3;
        private XRLabel txtDevoluzDiritto3;
        private XRLabel txtDevoluzValore3;
        private XRLabel txtDevoluzAgevolaz3;
        private XRLabel txtDevoluzRigo3;
        private XRLabel txtDevoluzQuotaD3;
        private XRLabel txtContinuazioneDevoluz;
        private XRLabel txtCodFiscaleSocieta;
        private XRLabel txtCodDiritto;
        private XRLabel txtTipoDocumento;
        private XRLabel txtQuantita;
        private XRLabel txtCodTitolo;
        private XRLabel txtValore;
        private XRLabel txtValoreEsente;
        private XRLabel txtImpostaEstero;
        private XRLabel txtBeneEstero;
        private XRLabel txtPossessoD;
        private XRLabel txtPossessoN;
        private XRLabel txtDataDocAA;
        private XRLabel txtDataDocMM;
        private XRLabel txtDataDocGG;
        private XRControlStyle xrControlStyle1;
        private XRLabel txtModulo;
        private XRLabel txtValorePrecSucc;

        /// <summary>
        /// Read only inside SetFields, so it must be assigned before that call; changing it
        /// afterwards does not restyle labels already filled.
        /// </summary>
        public FontStyle FontStyleText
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

        public SRQuadroEO()
        {
            this.InitializeComponent();
        }

		/// <summary>
		/// pIndexModulo and pIndexAzioni are zero-based indexes into the outer and inner QuadroEO
		/// collections. The header labels are filled before DichiarazioneSpecified is checked, so
		/// Dichiarazione.Frontespizio is read on every call.
		/// </summary>
		public void SetFields(Fornitura pFornitura, int pIndexModulo,int pIndexAzioni)
		{
            this.txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
			this.txtCodiceFiscaleDeCuius.Font = new Font(this.txtCodiceFiscaleDeCuius.Font, this.m_FontStyleText);
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);  
			this.txtModulo.Font = new Font(this.txtModulo.Font, this.m_FontStyleText);
            // Pads the one-based module number to three digits: pIndexModulo 0 prints "001", 11
            // prints "012". Values above 999 print all their digits.
            this.txtModulo.Text = String.Format("{0:000}", (pIndexModulo+1));
		    Utils.LabelSpaced(this.Bands, BandKind.PageHeader, this.txtModulo, "mod", 21);

            if (pFornitura.DichiarazioneSpecified)
            {
                if (pFornitura.Dichiarazione.QuadroEOSpecified)
                {
                    Dichiarazione_SUC_TypeModuloTitoli Quadro = new Dichiarazione_SUC_TypeModuloTitoli();
                    // An index outside either QuadroEO collection throws here, and none of the
                    // detail fields are filled.
                    Quadro = pFornitura.Dichiarazione.QuadroEO[pIndexModulo][pIndexAzioni];
                    if (Quadro.TipoTitoloSpecified)
                    {
                        // Looks up the enum member named by TipoTitolo.ToString() and prints the
                        // Name of its XmlEnumAttribute, which is the code used in the XML rather
                        // than the C# identifier. A member without that attribute makes the [0]
                        // index throw. Every later enum-to-code lookup in this method works the
                        // same way.
                        this.txtTitolo.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(Titoli_Type).GetMember(Quadro.TipoTitolo.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                    }
                    this.txtCodTitolo.Text = Quadro.CodiceTitolo;
                    this.txtCodFiscaleSocieta.Text = Quadro.CodiceFiscale;
                    this.txtQuantita.Text = Quadro.Quantita;
                    this.txtDescrizione.Text = Quadro.Descrizione;

                    if (Quadro.TipoDocumentoSpecified)
                    {
                        this.txtTipoDocumento.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(TipoDocumento_Type).GetMember(Quadro.TipoDocumento.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                    }
                    if (Quadro.DataDocumentoSpecified)
                    {
                        // DataDocumento is split by position: characters 0–1 go to the GG label,
                        // 2–3 to MM, and the rest to AA. For example, "25031998" gives "25", "03",
                        // "1998". A string shorter than four characters throws.
                        this.txtDataDocGG.Text = Quadro.DataDocumento.Substring(0, 2);
                        this.txtDataDocMM.Text = Quadro.DataDocumento.Substring(2, 2);
                        this.txtDataDocAA.Text = Quadro.DataDocumento.Substring(4);
                    }

                    // Possesso and BeniEsteri are dereferenced without any Specified check.
                    this.txtPossessoN.Text = Quadro.Possesso.PossessoNumeratore;
                    this.txtPossessoD.Text = Quadro.Possesso.PossessoDenominatore;

                    if (Quadro.CodiceDiritto_CSpecified)
                    {
                        this.txtCodDiritto.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciDirittoNonImmobili).GetMember(Quadro.CodiceDiritto_C.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                    }

                    this.txtValore.Text = Quadro.Possesso.Valore;
                    this.txtValoreEsente.Text = Quadro.Possesso.ValoreEsente;
                    this.txtValorePrecSucc.Text = Quadro.Possesso.ValorePrecSucc;

                    this.txtBeneEstero.Text = Utils.CheckBoolean(Quadro.BeniEsteri.BeneSitoEstero);
                    this.txtImpostaEstero.Text = Quadro.BeniEsteri.ImpostaVersataEstero;
                    // Continuazione is printed from DevoluzioneEO before DevoluzioneEOSpecified is
                    // tested. The branch below writes the same value again only when
                    // DevoluzioneSpecified also holds.
                    this.txtContinuazioneDevoluz.Text = Utils.CheckBoolean(Quadro.DevoluzioneEO.Continuazione);

                    if (Quadro.DevoluzioneEOSpecified)
                    {
                        DevoluzioneNonImmobili_Type Devoluzioni = new DevoluzioneNonImmobili_Type();
                        DevoluzioneNonImmobili_TypeDevoluzione Devoluzione = new DevoluzioneNonImmobili_TypeDevoluzione();
                        Devoluzioni = Quadro.DevoluzioneEO;
                        if (Devoluzioni.DevoluzioneSpecified)
                        {
                            this.txtContinuazioneDevoluz.Text = Utils.CheckBoolean(Devoluzioni.Continuazione);
                            List<DevoluzioneNonImmobili_TypeDevoluzione> Listadevoluzioni = new List<DevoluzioneNonImmobili_TypeDevoluzione>();
                            // indice numbers the devolution entries from 1, and the switch maps
                            // entries 1, 2 and 3 to the three label rows at heights 173, 205 and
                            // 235. A fourth or later entry matches no case, so it is read but
                            // never printed.
                            int indice = 1;

                            Listadevoluzioni = Devoluzioni.Devoluzione;
                            foreach (DevoluzioneNonImmobili_TypeDevoluzione elem in Listadevoluzioni)
                            {
                                IdentificazioneRigo_Type ident = new IdentificazioneRigo_Type();
                                ident = elem.IdentificazioneSoggetto;
                                int num = indice;
                                switch (num)
                                {
                                    case 1:
                                        this.txtDevoluzRigo1.Text = ident.Rigo;
                                        this.txtDevoluzMod1.Text = ident.Modulo;
                                        this.txtDevoluzAgevolaz1.Text = elem.Agevolazioni;
                                        this.txtDevoluzQuotaN1.Text = elem.Quota.QuotaElementi.QuotaNumeratore;
                                        this.txtDevoluzQuotaD1.Text = elem.Quota.QuotaElementi.QuotaDenominatore;
                                        // CodiceDiritto_Rip is converted without a Specified
                                        // check, unlike Riduzioni below.
                                        this.txtDevoluzDiritto1.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(elem.CodiceDiritto_Rip.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                                        this.txtDevoluzValore1.Text = PrintUtils.ValoreQuota(elem.Quota.QuotaValore);
                                        // When Riduzioni is not specified, the label keeps its "_"
                                        // placeholder, and the formatting pass at the end turns
                                        // that into a blank.
                                        if (elem.RiduzioniSpecified)
                                        {
                                            this.txtDevoluzRiduzioni1.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(elem.Riduzioni.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;
                                    case 2:
                                        this.txtDevoluzRigo2.Text = ident.Rigo;
                                        this.txtDevoluzMod2.Text = ident.Modulo;
                                        this.txtDevoluzAgevolaz2.Text = elem.Agevolazioni;
                                        this.txtDevoluzQuotaN2.Text = elem.Quota.QuotaElementi.QuotaNumeratore;
                                        this.txtDevoluzQuotaD2.Text = elem.Quota.QuotaElementi.QuotaDenominatore;
                                        this.txtDevoluzDiritto2.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(elem.CodiceDiritto_Rip.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                                        this.txtDevoluzValore2.Text = PrintUtils.ValoreQuota(elem.Quota.QuotaValore);
                                        if (elem.RiduzioniSpecified)
                                        {
                                            this.txtDevoluzRiduzioni2.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(elem.Riduzioni.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;
                                    case 3:
                                        this.txtDevoluzRigo3.Text = ident.Rigo;
                                        this.txtDevoluzMod3.Text = ident.Modulo;
                                        this.txtDevoluzAgevolaz3.Text = elem.Agevolazioni;
                                        this.txtDevoluzQuotaN3.Text = elem.Quota.QuotaElementi.QuotaNumeratore;
                                        this.txtDevoluzQuotaD3.Text = elem.Quota.QuotaElementi.QuotaDenominatore;
                                        this.txtDevoluzDiritto3.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(elem.CodiceDiritto_Rip.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                                        this.txtDevoluzValore3.Text = PrintUtils.ValoreQuota(elem.Quota.QuotaValore);
                                        if (elem.RiduzioniSpecified)
                                        {
                                            this.txtDevoluzRiduzioni3.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(elem.Riduzioni.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;
                                }
                                ident = null;
                                indice++;
                            }

                        }
                        Devoluzioni = null;
                    
                    }
                }
            }
            // Only Detail controls are visited, so the header labels keep the style and colour set
            // earlier. The exact type comparison skips any control derived from XRLabel. This pass
            // must run after all Text assignments, because it measures the final text.
            foreach (object obj2 in (IEnumerable)this.Detail.Controls)
			{
				if (obj2.GetType() == typeof(XRLabel))
				{
					XRLabel Lbl = (XRLabel)obj2;
					// "_" is the designer placeholder every label starts with. Placeholder and
					// empty text both become a single space, so unfilled boxes print empty.
					if (Lbl.Text == string.Empty || Lbl.Text == "_")
					{
						Lbl.Text = " ";
					}
					// Black overrides both the designer's ControlText and the style sheet's
					// ActiveCaption colour.
					Lbl.ForeColor = Color.Black;
					// Keeps the designed family and size but swaps in the chosen style. The font
					// is set before measuring, so the width check uses the style that will print.
					Lbl.Font = new Font(Lbl.Font, this.m_FontStyleText);
					Lbl.AnchorVertical = VerticalAnchorStyles.Top;
                    // TextRenderer measures in GDI pixels, and the result is compared directly
                    // with the label's Width.
                    int textWidth = TextRenderer.MeasureText(Lbl.Text, Lbl.Font).Width;
					// For overflowing text, the label is moved 3 units right, wrapping and growing
					// are enabled, and the font drops to 6pt. If NrLines then estimates more than
					// two lines, it drops again to 5pt. The second check uses the 6pt font, since
					// NrLines measures with the label's current font.
					if (textWidth > Lbl.Width)
					{
						Lbl.Left += 3;
						Lbl.WordWrap = true;
                        Lbl.Multiline = true;
						Lbl.CanGrow = true;
						Lbl.CanShrink = true;
						Lbl.TextAlignment = TextAlignment.TopLeft;
						Lbl.Font = new Font(Lbl.Font.Name, 6f, this.m_FontStyleText);
						if (this.NrLines(Lbl) > 2)
						{
							Lbl.Font = new Font(Lbl.Font.Name, 5f, m_FontStyleText);
						}
					}
				}
			}
		}

		/// <summary>
		/// Estimates wrapped lines by greedy word filling against an effective width of Width−50
		/// (589 for the 639-wide description label). Words are split on single spaces, and each
		/// word is appended with a trailing space. When the buffer measures at or past the limit, a
		/// line is counted: if strictly past, the overflowing word starts the next buffer; if
		/// exactly at the limit, the buffer restarts empty. The count starts at 1, so a single
		/// short word or empty text returns 1. Consecutive spaces yield empty words, each adding
		/// one space of width.
		/// </summary>
		private int NrLines(XRLabel pLbl)
		{
			int textWidth = 0;
            int nrlines = 1;
			string[] words = pLbl.Text.Split(new char[] { ' ' });
            string buffer = string.Empty;
            foreach (string elem in words)
            {
                buffer = buffer + elem + " ";              
                textWidth = TextRenderer.MeasureText(buffer, pLbl.Font).Width;
                if (textWidth >= pLbl.Width-50)
                {
                    nrlines++;
                    if (textWidth > pLbl.Width-50)
                    {
                        buffer = elem;
                    }
                    else
                    {
                        buffer = string.Empty;
                    }
                }

            }
			return nrlines;
		}

        /// <summary>
        /// Releases the designer component container, if one was created, before the base report
        /// disposes its bands and controls.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if ((disposing && this.components != null))
            {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }

		/// <summary>
		/// Designer layout: every detail label starts as bold 12pt Arial with text "_", except
		/// CodTitolo at 11pt and the three date labels at 9.75pt. Labels have WordWrap off until
		/// SetFields finds overflow. The detail band is 282 high with KeepTogether set, so one
		/// entry is not split across pages. The header band holds only the module and fiscal-code
		/// labels.
		/// </summary>
		private void InitializeComponent()
		{
            this.Detail = new DetailBand();
            this.txtContinuazioneDevoluz = new XRLabel();
            this.txtDevoluzQuotaD3 = new XRLabel();
            this.txtDevoluzRigo3 = new XRLabel();
            this.txtDevoluzAgevolaz3 = new XRLabel();
            this.txtDevoluzValore3 = new XRLabel();
            this.txtDevoluzDiritto3 = new XRLabel();
            this.txtDevoluzQuotaN3 = new XRLabel();
            this.txtDevoluzMod3 = new XRLabel();
            this.txtDevoluzRiduzioni3 = new XRLabel();
            this.txtDevoluzQuotaD2 = new XRLabel();
            this.txtDevoluzRigo2 = new XRLabel();
            this.txtDevoluzAgevolaz2 = new XRLabel();
            this.txtDevoluzValore2 = new XRLabel();
            this.txtDevoluzDiritto2 = new XRLabel();
            this.txtDevoluzQuotaN2 = new XRLabel();
            this.txtDevoluzMod2 = new XRLabel();
            this.txtDevoluzRiduzioni2 = new XRLabel();
            this.txtDevoluzQuotaD1 = new XRLabel();
            this.txtDevoluzRigo1 = new XRLabel();
            this.txtDevoluzAgevolaz1 = new XRLabel();
            this.txtDevoluzValore1 = new XRLabel();
            this.txtDevoluzDiritto1 = new XRLabel();
            this.txtDevoluzQuotaN1 = new XRLabel();
            this.txtDevoluzMod1 = new XRLabel();
            this.txtDevoluzRiduzioni1 = new XRLabel();
            this.txtTitolo = new XRLabel();
            this.txtDescrizione = new XRLabel();
            this.txtCodFiscaleSocieta = new XRLabel();
            this.txtCodTitolo = new XRLabel();
            this.txtQuantita = new XRLabel();
            this.txtTipoDocumento = new XRLabel();
            this.txtCodDiritto = new XRLabel();
            this.txtDataDocGG = new XRLabel();
            this.txtDataDocMM = new XRLabel();
            this.txtDataDocAA = new XRLabel();
            this.txtPossessoN = new XRLabel();
            this.txtPossessoD = new XRLabel();
            this.txtBeneEstero = new XRLabel();
            this.txtImpostaEstero = new XRLabel();
            this.txtValoreEsente = new XRLabel();
            this.txtValore = new XRLabel();
            this.txtValorePrecSucc = new XRLabel();
            this.PageHeader = new PageHeaderBand();
            this.txtModulo = new XRLabel();
            this.txtCodiceFiscaleDeCuius = new XRLabel();
            this.xrControlStyle1 = new XRControlStyle();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new XRControl[] {
            this.txtContinuazioneDevoluz,
            this.txtDevoluzQuotaD3,
            this.txtDevoluzRigo3,
            this.txtDevoluzAgevolaz3,
            this.txtDevoluzValore3,
            this.txtDevoluzDiritto3,
            this.txtDevoluzQuotaN3,
            this.txtDevoluzMod3,
            this.txtDevoluzRiduzioni3,
            this.txtDevoluzQuotaD2,
            this.txtDevoluzRigo2,
            this.txtDevoluzAgevolaz2,
            this.txtDevoluzValore2,
            this.txtDevoluzDiritto2,
            this.txtDevoluzQuotaN2,
            this.txtDevoluzMod2,
            this.txtDevoluzRiduzioni2,
            this.txtDevoluzQuotaD1,
            this.txtDevoluzRigo1,
            this.txtDevoluzAgevolaz1,
            this.txtDevoluzValore1,
            this.txtDevoluzDiritto1,
            this.txtDevoluzQuotaN1,
            this.txtDevoluzMod1,
            this.txtDevoluzRiduzioni1,
            this.txtTitolo,
            this.txtDescrizione,
            this.txtCodFiscaleSocieta,
            this.txtCodTitolo,
            this.txtQuantita,
            this.txtTipoDocumento,
            this.txtCodDiritto,
            this.txtDataDocGG,
            this.txtDataDocMM,
            this.txtDataDocAA,
            this.txtPossessoN,
            this.txtPossessoD,
            this.txtBeneEstero,
            this.txtImpostaEstero,
            this.txtValoreEsente,
            this.txtValore,
            this.txtValorePrecSucc});
            this.Detail.Height = 282;
            this.Detail.KeepTogether = true;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.StylePriority.UseTextAlignment = false;
            this.Detail.TextAlignment = TextAlignment.TopCenter;
            // 
            // txtContinuazioneDevoluz
            // 
            this.txtContinuazioneDevoluz.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtContinuazioneDevoluz.ForeColor = SystemColors.ControlText;
            this.txtContinuazioneDevoluz.Location = new Point(667, 235);
            this.txtContinuazioneDevoluz.Name = "txtContinuazioneDevoluz";
            this.txtContinuazioneDevoluz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtContinuazioneDevoluz.Size = new Size(25, 25);
            this.txtContinuazioneDevoluz.StyleName = "xrControlStyle1";
            this.txtContinuazioneDevoluz.StylePriority.UseFont = false;
            this.txtContinuazioneDevoluz.StylePriority.UseForeColor = false;
            this.txtContinuazioneDevoluz.StylePriority.UseTextAlignment = false;
            this.txtContinuazioneDevoluz.Text = "_";
            this.txtContinuazioneDevoluz.WordWrap = false;
            // 
            // txtDevoluzQuotaD3
            // 
            this.txtDevoluzQuotaD3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaD3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaD3.Location = new Point(250, 235);
            this.txtDevoluzQuotaD3.Name = "txtDevoluzQuotaD3";
            this.txtDevoluzQuotaD3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD3.Size = new Size(67, 25);
            this.txtDevoluzQuotaD3.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD3.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD3.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD3.Text = "_";
            this.txtDevoluzQuotaD3.WordWrap = false;
            // 
            // txtDevoluzRigo3
            // 
            this.txtDevoluzRigo3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRigo3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRigo3.Location = new Point(75, 235);
            this.txtDevoluzRigo3.Name = "txtDevoluzRigo3";
            this.txtDevoluzRigo3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRigo3.Size = new Size(33, 25);
            this.txtDevoluzRigo3.StyleName = "xrControlStyle1";
            this.txtDevoluzRigo3.StylePriority.UseFont = false;
            this.txtDevoluzRigo3.StylePriority.UseForeColor = false;
            this.txtDevoluzRigo3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRigo3.Text = "_";
            this.txtDevoluzRigo3.WordWrap = false;
            // 
            // txtDevoluzAgevolaz3
            // 
            this.txtDevoluzAgevolaz3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzAgevolaz3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzAgevolaz3.Location = new Point(557, 235);
            this.txtDevoluzAgevolaz3.Name = "txtDevoluzAgevolaz3";
            this.txtDevoluzAgevolaz3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz3.Size = new Size(33, 25);
            this.txtDevoluzAgevolaz3.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz3.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz3.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz3.Text = "_";
            this.txtDevoluzAgevolaz3.WordWrap = false;
            // 
            // txtDevoluzValore3
            // 
            this.txtDevoluzValore3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzValore3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzValore3.Location = new Point(400, 235);
            this.txtDevoluzValore3.Name = "txtDevoluzValore3";
            this.txtDevoluzValore3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore3.Size = new Size(133, 25);
            this.txtDevoluzValore3.StyleName = "xrControlStyle1";
            this.txtDevoluzValore3.StylePriority.UseFont = false;
            this.txtDevoluzValore3.StylePriority.UseForeColor = false;
            this.txtDevoluzValore3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore3.Text = "_";
            this.txtDevoluzValore3.TextAlignment = TextAlignment.TopRight;
            this.txtDevoluzValore3.WordWrap = false;
            // 
            // txtDevoluzDiritto3
            // 
            this.txtDevoluzDiritto3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzDiritto3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzDiritto3.Location = new Point(342, 235);
            this.txtDevoluzDiritto3.Name = "txtDevoluzDiritto3";
            this.txtDevoluzDiritto3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto3.Size = new Size(42, 25);
            this.txtDevoluzDiritto3.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto3.StylePriority.UseFont = false;
            this.txtDevoluzDiritto3.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto3.Text = "_";
            this.txtDevoluzDiritto3.TextAlignment = TextAlignment.TopCenter;
            this.txtDevoluzDiritto3.WordWrap = false;
            // 
            // txtDevoluzQuotaN3
            // 
            this.txtDevoluzQuotaN3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaN3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaN3.Location = new Point(179, 235);
            this.txtDevoluzQuotaN3.Name = "txtDevoluzQuotaN3";
            this.txtDevoluzQuotaN3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN3.Size = new Size(60, 25);
            this.txtDevoluzQuotaN3.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN3.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN3.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN3.Text = "_";
            this.txtDevoluzQuotaN3.TextAlignment = TextAlignment.TopRight;
            this.txtDevoluzQuotaN3.WordWrap = false;
            // 
            // txtDevoluzMod3
            // 
            this.txtDevoluzMod3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzMod3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzMod3.Location = new Point(117, 235);
            this.txtDevoluzMod3.Name = "txtDevoluzMod3";
            this.txtDevoluzMod3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod3.Size = new Size(33, 25);
            this.txtDevoluzMod3.StyleName = "xrControlStyle1";
            this.txtDevoluzMod3.StylePriority.UseFont = false;
            this.txtDevoluzMod3.StylePriority.UseForeColor = false;
            this.txtDevoluzMod3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod3.Text = "_";
            this.txtDevoluzMod3.WordWrap = false;
            // 
            // txtDevoluzRiduzioni3
            // 
            this.txtDevoluzRiduzioni3.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRiduzioni3.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRiduzioni3.Location = new Point(611, 235);
            this.txtDevoluzRiduzioni3.Name = "txtDevoluzRiduzioni3";
            this.txtDevoluzRiduzioni3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni3.Size = new Size(33, 25);
            this.txtDevoluzRiduzioni3.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni3.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni3.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni3.Text = "_";
            this.txtDevoluzRiduzioni3.WordWrap = false;
            // 
            // txtDevoluzQuotaD2
            // 
            this.txtDevoluzQuotaD2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaD2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaD2.Location = new Point(250, 205);
            this.txtDevoluzQuotaD2.Name = "txtDevoluzQuotaD2";
            this.txtDevoluzQuotaD2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD2.Size = new Size(67, 25);
            this.txtDevoluzQuotaD2.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD2.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD2.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD2.Text = "_";
            this.txtDevoluzQuotaD2.WordWrap = false;
            // 
            // txtDevoluzRigo2
            // 
            this.txtDevoluzRigo2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRigo2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRigo2.Location = new Point(75, 205);
            this.txtDevoluzRigo2.Name = "txtDevoluzRigo2";
            this.txtDevoluzRigo2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRigo2.Size = new Size(33, 25);
            this.txtDevoluzRigo2.StyleName = "xrControlStyle1";
            this.txtDevoluzRigo2.StylePriority.UseFont = false;
            this.txtDevoluzRigo2.StylePriority.UseForeColor = false;
            this.txtDevoluzRigo2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRigo2.Text = "_";
            this.txtDevoluzRigo2.WordWrap = false;
            // 
            // txtDevoluzAgevolaz2
            // 
            this.txtDevoluzAgevolaz2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzAgevolaz2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzAgevolaz2.Location = new Point(557, 205);
            this.txtDevoluzAgevolaz2.Name = "txtDevoluzAgevolaz2";
            this.txtDevoluzAgevolaz2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz2.Size = new Size(33, 25);
            this.txtDevoluzAgevolaz2.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz2.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz2.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz2.Text = "_";
            this.txtDevoluzAgevolaz2.WordWrap = false;
            // 
            // txtDevoluzValore2
            // 
            this.txtDevoluzValore2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzValore2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzValore2.Location = new Point(400, 205);
            this.txtDevoluzValore2.Name = "txtDevoluzValore2";
            this.txtDevoluzValore2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore2.Size = new Size(133, 25);
            this.txtDevoluzValore2.StyleName = "xrControlStyle1";
            this.txtDevoluzValore2.StylePriority.UseFont = false;
            this.txtDevoluzValore2.StylePriority.UseForeColor = false;
            this.txtDevoluzValore2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore2.Text = "_";
            this.txtDevoluzValore2.TextAlignment = TextAlignment.TopRight;
            this.txtDevoluzValore2.WordWrap = false;
            // 
            // txtDevoluzDiritto2
            // 
            this.txtDevoluzDiritto2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzDiritto2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzDiritto2.Location = new Point(342, 205);
            this.txtDevoluzDiritto2.Name = "txtDevoluzDiritto2";
            this.txtDevoluzDiritto2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto2.Size = new Size(42, 25);
            this.txtDevoluzDiritto2.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto2.StylePriority.UseFont = false;
            this.txtDevoluzDiritto2.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto2.Text = "_";
            this.txtDevoluzDiritto2.TextAlignment = TextAlignment.TopCenter;
            this.txtDevoluzDiritto2.WordWrap = false;
            // 
            // txtDevoluzQuotaN2
            // 
            this.txtDevoluzQuotaN2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaN2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaN2.Location = new Point(179, 205);
            this.txtDevoluzQuotaN2.Name = "txtDevoluzQuotaN2";
            this.txtDevoluzQuotaN2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN2.Size = new Size(60, 25);
            this.txtDevoluzQuotaN2.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN2.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN2.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN2.Text = "_";
            this.txtDevoluzQuotaN2.TextAlignment = TextAlignment.TopRight;
            this.txtDevoluzQuotaN2.WordWrap = false;
            // 
            // txtDevoluzMod2
            // 
            this.txtDevoluzMod2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzMod2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzMod2.Location = new Point(117, 205);
            this.txtDevoluzMod2.Name = "txtDevoluzMod2";
            this.txtDevoluzMod2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod2.Size = new Size(33, 25);
            this.txtDevoluzMod2.StyleName = "xrControlStyle1";
            this.txtDevoluzMod2.StylePriority.UseFont = false;
            this.txtDevoluzMod2.StylePriority.UseForeColor = false;
            this.txtDevoluzMod2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod2.Text = "_";
            this.txtDevoluzMod2.WordWrap = false;
            // 
            // txtDevoluzRiduzioni2
            // 
            this.txtDevoluzRiduzioni2.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRiduzioni2.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRiduzioni2.Location = new Point(611, 205);
            this.txtDevoluzRiduzioni2.Name = "txtDevoluzRiduzioni2";
            this.txtDevoluzRiduzioni2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni2.Size = new Size(33, 25);
            this.txtDevoluzRiduzioni2.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni2.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni2.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni2.Text = "_";
            this.txtDevoluzRiduzioni2.WordWrap = false;
            // 
            // txtDevoluzQuotaD1
            // 
            this.txtDevoluzQuotaD1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaD1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaD1.Location = new Point(250, 173);
            this.txtDevoluzQuotaD1.Name = "txtDevoluzQuotaD1";
            this.txtDevoluzQuotaD1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD1.Size = new Size(67, 25);
            this.txtDevoluzQuotaD1.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD1.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD1.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD1.Text = "_";
            this.txtDevoluzQuotaD1.WordWrap = false;
            // 
            // txtDevoluzRigo1
            // 
            this.txtDevoluzRigo1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRigo1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRigo1.Location = new Point(75, 173);
            this.txtDevoluzRigo1.Name = "txtDevoluzRigo1";
            this.txtDevoluzRigo1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRigo1.Size = new Size(33, 25);
            this.txtDevoluzRigo1.StyleName = "xrControlStyle1";
            this.txtDevoluzRigo1.StylePriority.UseFont = false;
            this.txtDevoluzRigo1.StylePriority.UseForeColor = false;
            this.txtDevoluzRigo1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRigo1.Text = "_";
            this.txtDevoluzRigo1.WordWrap = false;
            // 
            // txtDevoluzAgevolaz1
            // 
            this.txtDevoluzAgevolaz1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzAgevolaz1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzAgevolaz1.Location = new Point(557, 173);
            this.txtDevoluzAgevolaz1.Name = "txtDevoluzAgevolaz1";
            this.txtDevoluzAgevolaz1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz1.Size = new Size(33, 25);
            this.txtDevoluzAgevolaz1.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz1.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz1.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz1.Text = "_";
            this.txtDevoluzAgevolaz1.WordWrap = false;
            // 
            // txtDevoluzValore1
            // 
            this.txtDevoluzValore1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzValore1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzValore1.Location = new Point(400, 173);
            this.txtDevoluzValore1.Name = "txtDevoluzValore1";
            this.txtDevoluzValore1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore1.Size = new Size(133, 25);
            this.txtDevoluzValore1.StyleName = "xrControlStyle1";
            this.txtDevoluzValore1.StylePriority.UseFont = false;
            this.txtDevoluzValore1.StylePriority.UseForeColor = false;
            this.txtDevoluzValore1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore1.Text = "_";
            this.txtDevoluzValore1.TextAlignment = TextAlignment.TopRight;
            this.txtDevoluzValore1.WordWrap = false;
            // 
            // txtDevoluzDiritto1
            // 
            this.txtDevoluzDiritto1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzDiritto1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzDiritto1.Location = new Point(342, 173);
            this.txtDevoluzDiritto1.Name = "txtDevoluzDiritto1";
            this.txtDevoluzDiritto1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto1.Size = new Size(42, 25);
            this.txtDevoluzDiritto1.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto1.StylePriority.UseFont = false;
            this.txtDevoluzDiritto1.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto1.Text = "_";
            this.txtDevoluzDiritto1.TextAlignment = TextAlignment.TopCenter;
            this.txtDevoluzDiritto1.WordWrap = false;
            // 
            // txtDevoluzQuotaN1
            // 
            this.txtDevoluzQuotaN1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzQuotaN1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzQuotaN1.Location = new Point(179, 173);
            this.txtDevoluzQuotaN1.Name = "txtDevoluzQuotaN1";
            this.txtDevoluzQuotaN1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN1.Size = new Size(60, 25);
            this.txtDevoluzQuotaN1.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN1.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN1.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN1.Text = "_";
            this.txtDevoluzQuotaN1.TextAlignment = TextAlignment.TopRight;
            this.txtDevoluzQuotaN1.WordWrap = false;
            // 
            // txtDevoluzMod1
            // 
            this.txtDevoluzMod1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzMod1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzMod1.Location = new Point(117, 173);
            this.txtDevoluzMod1.Name = "txtDevoluzMod1";
            this.txtDevoluzMod1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod1.Size = new Size(33, 25);
            this.txtDevoluzMod1.StyleName = "xrControlStyle1";
            this.txtDevoluzMod1.StylePriority.UseFont = false;
            this.txtDevoluzMod1.StylePriority.UseForeColor = false;
            this.txtDevoluzMod1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod1.Text = "_";
            this.txtDevoluzMod1.WordWrap = false;
            // 
            // txtDevoluzRiduzioni1
            // 
            this.txtDevoluzRiduzioni1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDevoluzRiduzioni1.ForeColor = SystemColors.ControlText;
            this.txtDevoluzRiduzioni1.Location = new Point(611, 173);
            this.txtDevoluzRiduzioni1.Name = "txtDevoluzRiduzioni1";
            this.txtDevoluzRiduzioni1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni1.Size = new Size(33, 25);
            this.txtDevoluzRiduzioni1.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni1.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni1.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni1.Text = "_";
            this.txtDevoluzRiduzioni1.WordWrap = false;
            // 
            // txtTitolo
            // 
            this.txtTitolo.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtTitolo.ForeColor = SystemColors.ControlText;
            this.txtTitolo.Location = new Point(57, 1);
            this.txtTitolo.Name = "txtTitolo";
            this.txtTitolo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTitolo.Size = new Size(33, 25);
            this.txtTitolo.StyleName = "xrControlStyle1";
            this.txtTitolo.StylePriority.UseFont = false;
            this.txtTitolo.StylePriority.UseForeColor = false;
            this.txtTitolo.StylePriority.UseTextAlignment = false;
            this.txtTitolo.Text = "_";
            this.txtTitolo.WordWrap = false;
            // 
            // txtDescrizione
            // 
            this.txtDescrizione.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDescrizione.ForeColor = SystemColors.ControlText;
            this.txtDescrizione.Location = new Point(57, 32);
            this.txtDescrizione.Name = "txtDescrizione";
            this.txtDescrizione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDescrizione.Size = new Size(639, 25);
            this.txtDescrizione.StyleName = "xrControlStyle1";
            this.txtDescrizione.StylePriority.UseFont = false;
            this.txtDescrizione.StylePriority.UseForeColor = false;
            this.txtDescrizione.StylePriority.UseTextAlignment = false;
            this.txtDescrizione.Text = "_";
            this.txtDescrizione.TextAlignment = TextAlignment.TopLeft;
            this.txtDescrizione.WordWrap = false;
            // 
            // txtCodFiscaleSocieta
            // 
            this.txtCodFiscaleSocieta.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtCodFiscaleSocieta.ForeColor = SystemColors.ControlText;
            this.txtCodFiscaleSocieta.Location = new Point(100, 1);
            this.txtCodFiscaleSocieta.Name = "txtCodFiscaleSocieta";
            this.txtCodFiscaleSocieta.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodFiscaleSocieta.Size = new Size(333, 25);
            this.txtCodFiscaleSocieta.StyleName = "xrControlStyle1";
            this.txtCodFiscaleSocieta.StylePriority.UseFont = false;
            this.txtCodFiscaleSocieta.StylePriority.UseForeColor = false;
            this.txtCodFiscaleSocieta.StylePriority.UseTextAlignment = false;
            this.txtCodFiscaleSocieta.Text = "_";
            this.txtCodFiscaleSocieta.TextAlignment = TextAlignment.TopLeft;
            this.txtCodFiscaleSocieta.WordWrap = false;
            // 
            // txtCodTitolo
            // 
            this.txtCodTitolo.Font = new Font("Arial", 11F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtCodTitolo.ForeColor = SystemColors.ControlText;
            this.txtCodTitolo.Location = new Point(581, 1);
            this.txtCodTitolo.Name = "txtCodTitolo";
            this.txtCodTitolo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodTitolo.Size = new Size(118, 25);
            this.txtCodTitolo.StyleName = "xrControlStyle1";
            this.txtCodTitolo.StylePriority.UseFont = false;
            this.txtCodTitolo.StylePriority.UseForeColor = false;
            this.txtCodTitolo.StylePriority.UseTextAlignment = false;
            this.txtCodTitolo.Text = "_";
            this.txtCodTitolo.TextAlignment = TextAlignment.TopLeft;
            this.txtCodTitolo.WordWrap = false;
            // 
            // txtQuantita
            // 
            this.txtQuantita.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtQuantita.ForeColor = SystemColors.ControlText;
            this.txtQuantita.Location = new Point(442, 1);
            this.txtQuantita.Name = "txtQuantita";
            this.txtQuantita.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtQuantita.Size = new Size(117, 25);
            this.txtQuantita.StyleName = "xrControlStyle1";
            this.txtQuantita.StylePriority.UseFont = false;
            this.txtQuantita.StylePriority.UseForeColor = false;
            this.txtQuantita.StylePriority.UseTextAlignment = false;
            this.txtQuantita.Text = "_";
            this.txtQuantita.TextAlignment = TextAlignment.TopLeft;
            this.txtQuantita.WordWrap = false;
            // 
            // txtTipoDocumento
            // 
            this.txtTipoDocumento.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtTipoDocumento.ForeColor = SystemColors.ControlText;
            this.txtTipoDocumento.Location = new Point(57, 62);
            this.txtTipoDocumento.Name = "txtTipoDocumento";
            this.txtTipoDocumento.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTipoDocumento.Size = new Size(33, 25);
            this.txtTipoDocumento.StyleName = "xrControlStyle1";
            this.txtTipoDocumento.StylePriority.UseFont = false;
            this.txtTipoDocumento.StylePriority.UseForeColor = false;
            this.txtTipoDocumento.StylePriority.UseTextAlignment = false;
            this.txtTipoDocumento.Text = "_";
            this.txtTipoDocumento.WordWrap = false;
            // 
            // txtCodDiritto
            // 
            this.txtCodDiritto.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtCodDiritto.ForeColor = SystemColors.ControlText;
            this.txtCodDiritto.Location = new Point(57, 111);
            this.txtCodDiritto.Name = "txtCodDiritto";
            this.txtCodDiritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodDiritto.Size = new Size(33, 25);
            this.txtCodDiritto.StyleName = "xrControlStyle1";
            this.txtCodDiritto.StylePriority.UseFont = false;
            this.txtCodDiritto.StylePriority.UseForeColor = false;
            this.txtCodDiritto.StylePriority.UseTextAlignment = false;
            this.txtCodDiritto.Text = "_";
            this.txtCodDiritto.WordWrap = false;
            // 
            // txtDataDocGG
            // 
            this.txtDataDocGG.Font = new Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDataDocGG.ForeColor = SystemColors.ControlText;
            this.txtDataDocGG.Location = new Point(192, 64);
            this.txtDataDocGG.Name = "txtDataDocGG";
            this.txtDataDocGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataDocGG.Size = new Size(25, 25);
            this.txtDataDocGG.StyleName = "xrControlStyle1";
            this.txtDataDocGG.StylePriority.UseFont = false;
            this.txtDataDocGG.StylePriority.UseForeColor = false;
            this.txtDataDocGG.StylePriority.UseTextAlignment = false;
            this.txtDataDocGG.Text = "_";
            this.txtDataDocGG.TextAlignment = TextAlignment.TopLeft;
            this.txtDataDocGG.WordWrap = false;
            // 
            // txtDataDocMM
            // 
            this.txtDataDocMM.Font = new Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDataDocMM.ForeColor = SystemColors.ControlText;
            this.txtDataDocMM.Location = new Point(225, 64);
            this.txtDataDocMM.Name = "txtDataDocMM";
            this.txtDataDocMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataDocMM.Size = new Size(25, 25);
            this.txtDataDocMM.StyleName = "xrControlStyle1";
            this.txtDataDocMM.StylePriority.UseFont = false;
            this.txtDataDocMM.StylePriority.UseForeColor = false;
            this.txtDataDocMM.StylePriority.UseTextAlignment = false;
            this.txtDataDocMM.Text = "_";
            this.txtDataDocMM.TextAlignment = TextAlignment.TopLeft;
            this.txtDataDocMM.WordWrap = false;
            // 
            // txtDataDocAA
            // 
            this.txtDataDocAA.Font = new Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtDataDocAA.ForeColor = SystemColors.ControlText;
            this.txtDataDocAA.Location = new Point(258, 64);
            this.txtDataDocAA.Name = "txtDataDocAA";
            this.txtDataDocAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataDocAA.Size = new Size(40, 25);
            this.txtDataDocAA.StyleName = "xrControlStyle1";
            this.txtDataDocAA.StylePriority.UseFont = false;
            this.txtDataDocAA.StylePriority.UseForeColor = false;
            this.txtDataDocAA.StylePriority.UseTextAlignment = false;
            this.txtDataDocAA.Text = "_";
            this.txtDataDocAA.TextAlignment = TextAlignment.TopLeft;
            this.txtDataDocAA.WordWrap = false;
            // 
            // txtPossessoN
            // 
            this.txtPossessoN.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtPossessoN.ForeColor = SystemColors.ControlText;
            this.txtPossessoN.Location = new Point(388, 62);
            this.txtPossessoN.Name = "txtPossessoN";
            this.txtPossessoN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoN.Size = new Size(150, 25);
            this.txtPossessoN.StyleName = "xrControlStyle1";
            this.txtPossessoN.StylePriority.UseFont = false;
            this.txtPossessoN.StylePriority.UseForeColor = false;
            this.txtPossessoN.StylePriority.UseTextAlignment = false;
            this.txtPossessoN.Text = "_";
            this.txtPossessoN.TextAlignment = TextAlignment.TopRight;
            this.txtPossessoN.WordWrap = false;
            // 
            // txtPossessoD
            // 
            this.txtPossessoD.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtPossessoD.ForeColor = SystemColors.ControlText;
            this.txtPossessoD.Location = new Point(558, 62);
            this.txtPossessoD.Name = "txtPossessoD";
            this.txtPossessoD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtPossessoD.Size = new Size(133, 25);
            this.txtPossessoD.StyleName = "xrControlStyle1";
            this.txtPossessoD.StylePriority.UseFont = false;
            this.txtPossessoD.StylePriority.UseForeColor = false;
            this.txtPossessoD.StylePriority.UseTextAlignment = false;
            this.txtPossessoD.Text = "_";
            this.txtPossessoD.TextAlignment = TextAlignment.TopLeft;
            this.txtPossessoD.WordWrap = false;
            // 
            // txtBeneEstero
            // 
            this.txtBeneEstero.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtBeneEstero.ForeColor = SystemColors.ControlText;
            this.txtBeneEstero.Location = new Point(558, 111);
            this.txtBeneEstero.Name = "txtBeneEstero";
            this.txtBeneEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtBeneEstero.Size = new Size(33, 25);
            this.txtBeneEstero.StyleName = "xrControlStyle1";
            this.txtBeneEstero.StylePriority.UseFont = false;
            this.txtBeneEstero.StylePriority.UseForeColor = false;
            this.txtBeneEstero.StylePriority.UseTextAlignment = false;
            this.txtBeneEstero.Text = "_";
            this.txtBeneEstero.TextAlignment = TextAlignment.TopCenter;
            this.txtBeneEstero.WordWrap = false;
            // 
            // txtImpostaEstero
            // 
            this.txtImpostaEstero.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtImpostaEstero.ForeColor = SystemColors.ControlText;
            this.txtImpostaEstero.Location = new Point(605, 111);
            this.txtImpostaEstero.Name = "txtImpostaEstero";
            this.txtImpostaEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtImpostaEstero.Size = new Size(83, 25);
            this.txtImpostaEstero.StyleName = "xrControlStyle1";
            this.txtImpostaEstero.StylePriority.UseFont = false;
            this.txtImpostaEstero.StylePriority.UseForeColor = false;
            this.txtImpostaEstero.StylePriority.UseTextAlignment = false;
            this.txtImpostaEstero.Text = "_";
            this.txtImpostaEstero.TextAlignment = TextAlignment.TopRight;
            this.txtImpostaEstero.WordWrap = false;
            // 
            // txtValoreEsente
            // 
            this.txtValoreEsente.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtValoreEsente.ForeColor = SystemColors.ControlText;
            this.txtValoreEsente.Location = new Point(248, 111);
            this.txtValoreEsente.Name = "txtValoreEsente";
            this.txtValoreEsente.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValoreEsente.Size = new Size(123, 25);
            this.txtValoreEsente.StyleName = "xrControlStyle1";
            this.txtValoreEsente.StylePriority.UseFont = false;
            this.txtValoreEsente.StylePriority.UseForeColor = false;
            this.txtValoreEsente.StylePriority.UseTextAlignment = false;
            this.txtValoreEsente.Text = "_";
            this.txtValoreEsente.TextAlignment = TextAlignment.TopRight;
            this.txtValoreEsente.WordWrap = false;
            // 
            // txtValore
            // 
            this.txtValore.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtValore.ForeColor = SystemColors.ControlText;
            this.txtValore.Location = new Point(103, 111);
            this.txtValore.Name = "txtValore";
            this.txtValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValore.Size = new Size(123, 25);
            this.txtValore.StyleName = "xrControlStyle1";
            this.txtValore.StylePriority.UseFont = false;
            this.txtValore.StylePriority.UseForeColor = false;
            this.txtValore.StylePriority.UseTextAlignment = false;
            this.txtValore.Text = "_";
            this.txtValore.TextAlignment = TextAlignment.TopRight;
            this.txtValore.WordWrap = false;
            // 
            // txtValorePrecSucc
            // 
            this.txtValorePrecSucc.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtValorePrecSucc.ForeColor = SystemColors.ControlText;
            this.txtValorePrecSucc.Location = new Point(398, 111);
            this.txtValorePrecSucc.Name = "txtValorePrecSucc";
            this.txtValorePrecSucc.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValorePrecSucc.Size = new Size(123, 25);
            this.txtValorePrecSucc.StyleName = "xrControlStyle1";
            this.txtValorePrecSucc.StylePriority.UseFont = false;
            this.txtValorePrecSucc.StylePriority.UseForeColor = false;
            this.txtValorePrecSucc.StylePriority.UseTextAlignment = false;
            this.txtValorePrecSucc.Text = "_";
            this.txtValorePrecSucc.TextAlignment = TextAlignment.TopRight;
            this.txtValorePrecSucc.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new XRControl[] {
            this.txtModulo,
            this.txtCodiceFiscaleDeCuius});
            this.PageHeader.Height = 174;
            this.PageHeader.Name = "PageHeader";
            this.PageHeader.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.PageHeader.TextAlignment = TextAlignment.MiddleCenter;
            // 
            // txtModulo
            // 
            this.txtModulo.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtModulo.ForeColor = SystemColors.ControlText;
            this.txtModulo.Location = new Point(642, 117);
            this.txtModulo.Name = "txtModulo";
            this.txtModulo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo.Size = new Size(42, 25);
            this.txtModulo.StyleName = "xrControlStyle1";
            this.txtModulo.StylePriority.UseFont = false;
            this.txtModulo.StylePriority.UseForeColor = false;
            this.txtModulo.StylePriority.UseTextAlignment = false;
            this.txtModulo.Text = "_";
            this.txtModulo.TextAlignment = TextAlignment.TopCenter;
            this.txtModulo.WordWrap = false;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.txtCodiceFiscaleDeCuius.ForeColor = SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new Point(250, 70);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new Size(325, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.Text = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
            this.xrControlStyle1.ForeColor = SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // SRQuadroEO
            // 
            this.Bands.AddRange(new Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 10, 100, 100);
            this.StyleSheet.AddRange(new XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();
		}
    }
}
