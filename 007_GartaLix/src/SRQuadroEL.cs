/*
 * Fills one page of a printed report from a single land entry in a declaration. The caller sets
 * FontStyleText first, because every font built in SetFields reads it. SetFields then writes the
 * page header and picks the entry at pFornitura.Dichiarazione.QuadroEL[pIndexModulo][pIndexTerr].
 * It copies that entry's fields into the detail-band labels, one optional group at a time, each
 * gated by its own Specified flag. Last, it loops over the detail labels: a label still holding
 * the placeholder gets a blank, every label gets black text, and any text too wide for its label
 * is shrunk and wrapped.
 */
namespace GartaLix {
	using System;
	using DevExpress.XtraReports.UI;

	public partial class SRQuadroEL : DevExpress.XtraReports.UI.XtraReport {

        /// <summary>
        /// Style that SetFields merges into each font it builds. Until the property is set it holds
        /// default(FontStyle), which is Regular.
        /// </summary>
        private System.Drawing.FontStyle m_FontStyleText;

		[System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Usage", "CA2214:DoNotCallOverridableMethodsInConstructors")]
		public SRQuadroEL() {
			InitializeComponent();
		}

        /// <summary>
        /// Set this before SetFields, because SetFields reads the backing field and never reads it
        /// again afterwards.
        /// </summary>
        public System.Drawing.FontStyle FontStyleText {
            get { return this.m_FontStyleText; }
            set { this.m_FontStyleText = value; }
        }

        /// <summary>
        /// Both indexes are zero-based; one out of range makes the QuadroEL indexer throw. The
        /// header labels are written before any Specified check, so they are filled even when the
        /// body stays empty.
        /// </summary>
        public void SetFields(Fornitura pFornitura, int pIndexModulo, int pIndexTerr) {

            this.txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            // The Font(Font, FontStyle) constructor keeps the designer's Arial 12 family and size
            // and swaps only the style.
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font(this.txtCodiceFiscaleDeCuius.Font, this.m_FontStyleText);
            Utils.LabelSpaced(Bands, DevExpress.XtraReports.UI.BandKind.PageHeader, txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);

            this.txtModulo.Font = new System.Drawing.Font(this.txtModulo.Font, this.m_FontStyleText);
            // The "000" format pads the one-based module number to three digits: pIndexModulo 0
            // prints "001" and 11 prints "012", while 999 prints "1000" without truncation.
            this.txtModulo.Text = string.Format("{0:000}", pIndexModulo + 1);
            Utils.LabelSpaced(Bands, DevExpress.XtraReports.UI.BandKind.PageHeader, txtModulo, "mod", 21);

            if (pFornitura.DichiarazioneSpecified) {
                if (pFornitura.Dichiarazione.QuadroELSpecified) {

                    // The new instance is replaced at once by the entry indexed as module, then
                    // item within the module.
                    Dichiarazione_SUC_TypeModuloTerreniTavolare item = new Dichiarazione_SUC_TypeModuloTerreniTavolare();
                    item = pFornitura.Dichiarazione.QuadroEL[pIndexModulo][pIndexTerr];

                    // Plain string fields are copied as they are; a null leaves the label text
                    // null, and the final loop only blanks an empty string or the "_" placeholder.
                    this.txtCodDiritto.Text = item.CodiceDiritto_P;
                    this.txtBeneAziendale.Text = Utils.CheckBoolean(item.BeneAziendale);

                    this.txtPossessoNumerat.Text = item.Possesso.PossessoNumeratore;
                    this.txtPossessoDenominat.Text = item.Possesso.PossessoDenominatore;

                    this.txtValore.Text = item.Valore;
                    this.txtValorePrecSucc.Text = item.ValorePrecSucc;

                    if (item.TipologiaTerrenoSpecified) {
                        // Turns the enum value into the Name of its XmlEnumAttribute, the code as
                        // it appears in the XML. A member without that attribute makes the [0]
                        // index throw.
                        this.txtTipologiaTerreno.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(TerrenoEdificabile_Type).GetMember(item.TipologiaTerreno.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                    }

                    // The location labels are filled only when this flag is set; otherwise they
                    // keep "_" until the final loop blanks them.
                    if (item.LuogoTavolareSpecified) {
                        LuogoTavolareType lT = new LuogoTavolareType();
                        lT = item.LuogoTavolare;

                        this.txtProvincia.Text = lT.Provincia;
                        this.txtComune.Text = lT.ComuneAmministrativo;
                        this.txtComuneCod.Text = lT.CodiceComune;
                        this.txtComuneCatastale.Text = lT.ComuneCatastale;
                        this.txtComuneCatastaleCod.Text = lT.CodiceComuneCatastale;
                        this.txtVia.Text = lT.Indirizzo;
                    }

                    if (item.DatiTerreniTavolareSpecified) {
                        // These three fields are read whenever DatiTerreniTavolare is specified,
                        // without the inner DatiTerreniSpecified check used below.
                        this.txtRedditoDominicale.Text = item.DatiTerreniTavolare.DatiTerreni.RedditoDominicale;
                        this.txtCorpoTavolare.Text = item.DatiTerreniTavolare.DatiTerreni.CorpoTavolare;
                        this.txtPartitaTavolare.Text = item.DatiTerreniTavolare.DatiTerreni.PartitaTavolare;

                        DatiTerreniTavolare_Type DTT = new DatiTerreniTavolare_Type();
                        DTT = item.DatiTerreniTavolare;
                        // Under this flag the block reads DatiCatastali, for sheet, parcel and
                        // sub-unit, as well as DatiTerreni, for nature and the four surface parts.
                        if (DTT.DatiTerreniSpecified) {
                            DatiCatastaliTavolare_Type dCT = new DatiCatastaliTavolare_Type();
                            dCT = item.DatiTerreniTavolare.DatiCatastali;

                            this.txtFoglio.Text = dCT.Foglio;
                            this.txtPart01.Text = dCT.Particella;
                            this.txtPart02.Text = dCT.Particella_Denominatore;
                            this.txtSubalterno.Text = dCT.Subalterno;
                            this.txtNatura.Text = item.DatiTerreniTavolare.DatiTerreni.Natura;
                            this.txtSuperficieHa.Text = item.DatiTerreniTavolare.DatiTerreni.Superficie.SuperficieEttari;
                            this.txtSuperficieAre.Text = item.DatiTerreniTavolare.DatiTerreni.Superficie.SuperficieAre;
                            this.txtSuperficieCa.Text = item.DatiTerreniTavolare.DatiTerreni.Superficie.SuperficieCentiare;
                            this.txtSuperficieMq.Text = item.DatiTerreniTavolare.DatiTerreni.Superficie.SuperficieMetriQuadri;
                            dCT = null;
                        }
                        DTT = null;
                    }

                    if (item.DevoluzioneELSpecified) {

                        DevoluzioneImmobili_Type d = new DevoluzioneImmobili_Type();
                        d = item.DevoluzioneEL;

                        if (d.DevoluzioneSpecified) {
                            // The continuation flag is printed whenever the Devoluzione list is
                            // specified, even if the list has no entries.
                            this.txtContinuazDevoluz.Text = Utils.CheckBoolean(d.Continuazione);

                            System.Collections.Generic.List<DevoluzioneImmobili_TypeDevoluzione> lista = new System.Collections.Generic.List<DevoluzioneImmobili_TypeDevoluzione>();
                            // One-based position in the list, used by the switch to choose which
                            // row of labels gets this entry.
                            int i = 1;
                            lista = d.Devoluzione;

                            foreach (DevoluzioneImmobili_TypeDevoluzione dd in lista) {
                                IdentificazioneRigo_Type rigo = new IdentificazioneRigo_Type();
                                rigo = dd.IdentificazioneSoggetto;

                                // Only the first three entries are printed, to rows 1, 2 and 3. A
                                // fourth or later entry falls to default and is dropped, yet i
                                // still increases.
                                switch (i) {
                                    # region rigo 1

                                    case 1:

                                        this.txtDevoluz1Rigo.Text = rigo.Rigo;
                                        this.txtDevoluz1Mod.Text = rigo.Modulo;

                                        this.txtDevoluz1Agevolaz.Text = dd.Agevolazioni;

                                        this.txtDevoluz1QuotaN.Text = dd.Quota.QuotaElementi.QuotaNumeratore;
                                        this.txtDevoluz1QuotaD.Text = dd.Quota.QuotaElementi.QuotaDenominatore;
                                        this.txtDevoluz1Diritto.Text = dd.CodiceDiritto_Rip;

                                        // The quota value goes through PrintUtils.ValoreQuota, not
                                        // a direct copy like the numerator and denominator above.
                                        this.txtDevoluz1Valore.Text = PrintUtils.ValoreQuota(dd.Quota.QuotaValore);

                                        if (dd.RiduzioniSpecified) {
                                            // Same XmlEnum lookup as the land type, here for the
                                            // reduction code; the label keeps its placeholder when
                                            // RiduzioniSpecified is false.
                                            this.txtDevoluz1Riduzioni.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(dd.Riduzioni.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                                        }

                                        break;

                                    # endregion

                                    #region rigo 2

                                    case 2:

                                        this.txtDevoluz2Rigo.Text = rigo.Rigo;
                                        this.txtDevoluz2Mod.Text = rigo.Modulo;

                                        this.txtDevoluz2Agevolaz.Text = dd.Agevolazioni;

                                        this.txtDevoluz2QuotaN.Text = dd.Quota.QuotaElementi.QuotaNumeratore;
                                        this.txtDevoluz2QuotaD.Text = dd.Quota.QuotaElementi.QuotaDenominatore;
                                        this.txtDevoluz2Diritto.Text = dd.CodiceDiritto_Rip;

                                        this.txtDevoluz2Valore.Text = PrintUtils.ValoreQuota(dd.Quota.QuotaValore);

                                        if (dd.RiduzioniSpecified) {
                                            this.txtDevoluz2Riduzioni.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(dd.Riduzioni.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                                        }

                                        break;

                                    # endregion

                                    #region rigo 3

                                    case 3:

                                        this.txtDevoluz3Rigo.Text = rigo.Rigo;
                                        this.txtDevoluz3Mod.Text = rigo.Modulo;

                                        this.txtDevoluz3Agevolaz.Text = dd.Agevolazioni;

                                        this.txtDevoluz3QuotaN.Text = dd.Quota.QuotaElementi.QuotaNumeratore;
                                        this.txtDevoluz3QuotaD.Text = dd.Quota.QuotaElementi.QuotaDenominatore;
                                        this.txtDevoluz3Diritto.Text = dd.CodiceDiritto_Rip;

                                        this.txtDevoluz3Valore.Text = PrintUtils.ValoreQuota(dd.Quota.QuotaValore);

                                        if (dd.RiduzioniSpecified) {
                                            this.txtDevoluz3Riduzioni.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(dd.Riduzioni.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                                        }

                                        break;

                                    # endregion

                                    default:
                                        break;
                                }
                                rigo = null;
                                i++;
                            }
                            lista = null;
                        }
                        d = null;
                    }
                }
            }

            // This loop runs after all data is assigned, so it also reaches labels whose groups
            // were skipped. It covers only the Detail band, so the header labels keep their own
            // settings.
            foreach (Object c in Detail.Controls) {

                // An exact type match, so a control derived from XRLabel would not be normalized.
                if (c.GetType() == typeof(DevExpress.XtraReports.UI.XRLabel)) {

                    DevExpress.XtraReports.UI.XRLabel xlbl = (DevExpress.XtraReports.UI.XRLabel)c;

                    // "_" is the text every detail label gets in InitializeComponent. A label
                    // never filled, or set to an empty string, is given a single space so it
                    // prints blank; a null Text matches neither test and is left as it is.
                    if (xlbl.Text == string.Empty || xlbl.Text == "_") {
                        xlbl.Text = " ";
                    }
                    // Replaces the ControlText colour set in the designer, so printed values are
                    // always black.
                    xlbl.ForeColor = System.Drawing.Color.Black;
                    xlbl.Font = new System.Drawing.Font(xlbl.Font, this.m_FontStyleText);

                    System.Drawing.Size size = System.Windows.Forms.TextRenderer.MeasureText(xlbl.Text, xlbl.Font);

                    int width = size.Width;

                    // TextRenderer measures the text in the current font, style included, and
                    // wrapping starts only when that width is greater than the label's Width.
                    // Example: a 250-wide street name in the 247-wide txtVia label gets wrapped.
                    if (System.Windows.Forms.TextRenderer.MeasureText(xlbl.Text, xlbl.Font).Width > xlbl.Width) {

                        xlbl.WordWrap = true;
                        xlbl.Multiline = true;
                        xlbl.CanGrow = true;

                        xlbl.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
                        // An overflowing label drops to 7 points and top-left alignment, keeping
                        // the style. CanGrow lets it get taller instead of clipping its lines.
                        xlbl.Font = new System.Drawing.Font(xlbl.Font.Name, 7f, this.m_FontStyleText);
                    }
                }
            }
        }
    }
}
