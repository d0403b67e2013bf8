/*
 * Fills a two-band XtraReport page from one entry of the declaration's QuadroEN data and prints it
 * with a caller-chosen font style. The caller sets FontStyleText first, then calls SetFields once
 * per page with a page index and an entry index. Every label starts as "_" from
 * InitializeComponent. SetFields overwrites the labels the data covers, up to nine
 * ImmobiliAziendali slots and three Devoluzione rows. A final pass over the Detail band blanks any
 * label still showing the placeholder, forces black text and shrinks any label whose text
 * overflows its width.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.ComponentModel;
using DevExpress.XtraReports.UI;
using DevExpress.Utils;
using System.Windows.Forms;
using System.Xml.Serialization;

namespace GartaLix
{
    /// <summary>
    /// One report instance lays out one page; the header holds the CodiceFiscaleDefunto and page
    /// number, and the Detail band holds the entry's fields.
    /// </summary>
    public class SRQuadroEN : XtraReport
    {
        /// <summary>
        /// Read by every font rebuild in SetFields, so it must be assigned before SetFields runs;
        /// left unset it is FontStyle.Regular, the enum's zero value.
        /// </summary>
        private FontStyle m_FontStyleText;
        private System.ComponentModel.IContainer components;
        private DevExpress.XtraReports.UI.DetailBand Detail;
        private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
        /// <summary>
        /// The only public label; every other control is reachable only through SetFields or the
        /// band's control collection.
        /// </summary>
        public DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
        private DevExpress.XtraReports.UI.XRLabel txtBeneEstero;
        private DevExpress.XtraReports.UI.XRLabel txtContinuazioneImmobili;
        private DevExpress.XtraReports.UI.XRLabel txtModulo01;
        private DevExpress.XtraReports.UI.XRLabel txtQuadro01;
        private DevExpress.XtraReports.UI.XRLabel txtContinuazioneDevoluz;
        private DevExpress.XtraReports.UI.XRLabel txtImpostaEstero;
        /// <summary>
        /// The Devoluz labels form three rows of eight, suffix 1 to 3, laid out at heights 234, 266
        /// and 298 in the Detail band.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaD3;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRigo3;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzAgevolaz3;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzValore3;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzDiritto3;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaN3;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzMod3;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiduzioni3;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaD2;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRigo2;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzAgevolaz2;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzValore2;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzDiritto2;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaN2;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzMod2;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiduzioni2;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaD1;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRigo1;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzAgevolaz1;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzValore1;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzDiritto1;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaN1;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzMod1;
        private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiduzioni1;
        private DevExpress.XtraReports.UI.XRLabel txtValore;
        private DevExpress.XtraReports.UI.XRLabel txtCodiceDiritto;
        private DevExpress.XtraReports.UI.XRLabel txtInventario;
        private DevExpress.XtraReports.UI.XRLabel txtCodFiscaleAzienda;
        private DevExpress.XtraReports.UI.XRLabel txtDenominazione;
        private DevExpress.XtraReports.UI.XRLabel txtInventarioGG;
        private DevExpress.XtraReports.UI.XRLabel txtInventarioMM;
        private DevExpress.XtraReports.UI.XRLabel txtInventarioAA;
        /// <summary>
        /// The Quadro/Riga/Modulo triples form nine slots; slots 1, 4 and 7 sit at height 110,
        /// slots 2, 5 and 8 at 142, and slots 3, 6 and 9 at 173, so consecutive items fill a column
        /// top to bottom before moving right.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtRiga07;
        private DevExpress.XtraReports.UI.XRLabel txtModulo07;
        private DevExpress.XtraReports.UI.XRLabel txtQuadro07;
        private DevExpress.XtraReports.UI.XRLabel txtRiga04;
        private DevExpress.XtraReports.UI.XRLabel txtModulo04;
        private DevExpress.XtraReports.UI.XRLabel txtQuadro04;
        private DevExpress.XtraReports.UI.XRLabel txtRiga01;
        private DevExpress.XtraReports.UI.XRLabel txtQuadro03;
        private DevExpress.XtraReports.UI.XRLabel txtModulo03;
        private DevExpress.XtraReports.UI.XRLabel txtRiga03;
        private DevExpress.XtraReports.UI.XRLabel txtQuadro06;
        private DevExpress.XtraReports.UI.XRLabel txtModulo06;
        private DevExpress.XtraReports.UI.XRLabel txtRiga06;
        private DevExpress.XtraReports.UI.XRLabel txtQuadro09;
        private DevExpress.XtraReports.UI.XRLabel txtModulo09;
        private DevExpress.XtraReports.UI.XRLabel txtRiga09;
        private DevExpress.XtraReports.UI.XRLabel txtQuadro02;
        private DevExpress.XtraReports.UI.XRLabel txtModulo02;
        private DevExpress.XtraReports.UI.XRLabel txtRiga02;
        private DevExpress.XtraReports.UI.XRLabel txtQuadro05;
        private DevExpress.XtraReports.UI.XRLabel txtModulo05;
        private DevExpress.XtraReports.UI.XRLabel txtRiga05;
        private DevExpress.XtraReports.UI.XRLabel txtQuadro08;
        private DevExpress.XtraReports.UI.XRLabel txtModulo08;
        private DevExpress.XtraReports.UI.XRLabel txtRiga08;
        /// <summary>
        /// Shared style named by every label, but each label sets StylePriority.UseFont and
        /// UseForeColor to false, so its own font and color win over this style.
        /// </summary>
        private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
        private DevExpress.XtraReports.UI.XRLabel txtModulo;
        private DevExpress.XtraReports.UI.XRLabel txtValorePrecSucc;

        /// <summary>
        /// Changing this after SetFields has run does not restyle labels already built; only the
        /// next SetFields call picks it up.
        /// </summary>
        public FontStyle FontStyleText
        {
            get { return m_FontStyleText; }
            set { m_FontStyleText = value; }
        }
        /// <summary>
        /// InitializeComponent creates the bands and labels; SetFields must be called afterwards on
        /// the same instance to give them real values.
        /// </summary>
        public SRQuadroEN()
        {
            InitializeComponent();
        }

        /// <summary>
        /// pIndexModulo serves twice: as the printed page number and as the outer index into
        /// QuadroEN; pIndexAzienda is the inner index into that page's entries.
        /// </summary>
        public void SetFields(Fornitura pFornitura,
            int pIndexModulo,    //indice della pagina del modello
            int pIndexAzienda)   //indice del rigo del quadro EN del modulo
        {
            //intestazione codice fiscale del de cuius
            txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            // A new Font is built from the designer font so only the style changes; size and
            // family stay Arial 12.
            txtCodiceFiscaleDeCuius.Font = new Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleText);
            // Text and font are both set before the label is passed to LabelSpaced, so the helper
            // sees the final values.
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);

            txtModulo.Font = new Font(txtModulo.Font, m_FontStyleText);
            // Zero-based index shown one-based and padded to three digits: index 0 prints "001",
            // index 11 prints "012".
            txtModulo.Text = string.Format("{0:000}", pIndexModulo + 1);
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, txtModulo, "mod", 21);

            // If the declaration or QuadroEN is absent, only the header is filled and every Detail
            // label keeps "_", which the final pass turns into a blank.
            if (pFornitura.DichiarazioneSpecified)
            {
                if (pFornitura.Dichiarazione.QuadroENSpecified)
                {
                    Dichiarazione_SUC_TypeModuloAziende quadroEN = new Dichiarazione_SUC_TypeModuloAziende();
                    quadroEN = pFornitura.Dichiarazione.QuadroEN[pIndexModulo][pIndexAzienda];

                    txtDenominazione.Text = quadroEN.Descrizione.Denominazione;
                    txtCodFiscaleAzienda.Text = quadroEN.Descrizione.CodiceFiscale;
                    txtValore.Text = quadroEN.Valore;
                    txtValorePrecSucc.Text = quadroEN.ValorePrecSucc;
                    txtBeneEstero.Text = Utils.CheckBoolean(quadroEN.BeniEsteri.BeneSitoEstero);
                    txtImpostaEstero.Text = quadroEN.BeniEsteri.ImpostaVersataEstero;
                    // The date is split positionally: for "05031998" the labels get "05", "03" and
                    // "1998"; a value shorter than four characters makes Substring throw.
                    if (quadroEN.Inventario.DataRedazioneInventarioSpecified)
                    {
                        txtInventarioGG.Text = quadroEN.Inventario.DataRedazioneInventario.Substring(0, 2);
                        txtInventarioMM.Text = quadroEN.Inventario.DataRedazioneInventario.Substring(2, 2);
                        txtInventarioAA.Text = quadroEN.Inventario.DataRedazioneInventario.Substring(4);
                    }
                    txtInventario.Text = Utils.CheckBoolean(quadroEN.Inventario.Inventario);
                    if (quadroEN.CodiceDiritto_PSpecified)
                    {
                        // Reflection finds the enum member by name and prints its XmlEnumAttribute
                        // name, so the label shows the serialized XML code, not the C# identifier;
                        // a member without that attribute makes the [0] index throw.
                        txtCodiceDiritto.Text = ((XmlEnumAttribute)typeof(CodiciDirittoNonImmobili).GetMember(quadroEN.CodiceDiritto_P.ToString())[0].
                            GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                    }

                    // Slot counter starts at 1 because the switch cases are numbered 1 to 9.
                    int IndiceImmobili = 1;
                    txtContinuazioneImmobili.Text = Utils.CheckBoolean(quadroEN.ContinuazioneImmobiliAziendali);
                    foreach (Dichiarazione_SUC_TypeModuloAziendeImmobiliAziendali immobile in quadroEN.ImmobiliAziendali)
                    {
                        // Post-increment: the first item matches case 1 and the counter is already
                        // 2 for the next one; items past the ninth match no case and are silently
                        // not printed.
                        switch (IndiceImmobili++)
                        {
                            case 1:
                                txtQuadro01.Text = immobile.Quadro.ToString();
                                txtRiga01.Text = immobile.Identificativo.Rigo;
                                txtModulo01.Text = immobile.Identificativo.Modulo;
                                break;
                            case 2:
                                txtQuadro02.Text = immobile.Quadro.ToString();
                                txtRiga02.Text = immobile.Identificativo.Rigo;
                                txtModulo02.Text = immobile.Identificativo.Modulo;
                                break;
                            case 3:
                                txtQuadro03.Text = immobile.Quadro.ToString();
                                txtRiga03.Text = immobile.Identificativo.Rigo;
                                txtModulo03.Text = immobile.Identificativo.Modulo;
                                break;
                            case 4:
                                txtQuadro04.Text = immobile.Quadro.ToString();
                                txtRiga04.Text = immobile.Identificativo.Rigo;
                                txtModulo04.Text = immobile.Identificativo.Modulo;
                                break;
                            case 5:
                                txtQuadro05.Text = immobile.Quadro.ToString();
                                txtRiga05.Text = immobile.Identificativo.Rigo;
                                txtModulo05.Text = immobile.Identificativo.Modulo;
                                break;
                            case 6:
                                txtQuadro06.Text = immobile.Quadro.ToString();
                                txtRiga06.Text = immobile.Identificativo.Rigo;
                                txtModulo06.Text = immobile.Identificativo.Modulo;
                                break;
                            case 7:
                                txtQuadro07.Text = immobile.Quadro.ToString();
                                txtRiga07.Text = immobile.Identificativo.Rigo;
                                txtModulo07.Text = immobile.Identificativo.Modulo;
                                break;
                            case 8:
                                txtQuadro08.Text = immobile.Quadro.ToString();
                                txtRiga08.Text = immobile.Identificativo.Rigo;
                                txtModulo08.Text = immobile.Identificativo.Modulo;
                                break;
                            case 9:
                                txtQuadro09.Text = immobile.Quadro.ToString();
                                txtRiga09.Text = immobile.Identificativo.Rigo;
                                txtModulo09.Text = immobile.Identificativo.Modulo;
                                break;
                        }
                    }
                    // Two nested flags must both be set before any devolution row is written;
                    // otherwise those labels stay as placeholders.
                    if (quadroEN.DevoluzioneENSpecified)
                    {
                        DevoluzioneNonImmobili_Type devoluzione = new DevoluzioneNonImmobili_Type();
                        devoluzione = quadroEN.DevoluzioneEN;
                        if (devoluzione.DevoluzioneSpecified)
                        {
                            txtContinuazioneDevoluz.Text = Utils.CheckBoolean(devoluzione.Continuazione);

                            IdentificazioneRigo_Type Riga = new IdentificazioneRigo_Type();
                            List<DevoluzioneNonImmobili_TypeDevoluzione> lstDevoluzione = new List<DevoluzioneNonImmobili_TypeDevoluzione>();
                            lstDevoluzione = devoluzione.Devoluzione;
                            int cnt = 1;
                            foreach (DevoluzioneNonImmobili_TypeDevoluzione devoluz in lstDevoluzione)
                            {
                                Riga = devoluz.IdentificazioneSoggetto;
                                // Only three rows exist on the page, so a fourth or later
                                // Devoluzione item is skipped while cnt keeps counting.
                                switch (cnt)
                                {
                                    case 1:
                                        txtDevoluzRigo1.Text = Riga.Rigo;
                                        txtDevoluzMod1.Text = Riga.Modulo;
                                        txtDevoluzAgevolaz1.Text = devoluz.Agevolazioni;
                                        txtDevoluzQuotaN1.Text = devoluz.Quota.QuotaElementi.QuotaNumeratore;
                                        txtDevoluzQuotaD1.Text = devoluz.Quota.QuotaElementi.QuotaDenominatore;
                                        // Same XmlEnum lookup as the right code above, but against
                                        // the devolution enum, so the printed code is the XML
                                        // value.
                                        txtDevoluzDiritto1.Text = ((XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(devoluz.CodiceDiritto_Rip.ToString())[0].
                                            GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        txtDevoluzValore1.Text = PrintUtils.ValoreQuota(devoluz.Quota.QuotaValore);
                                        // Riduzioni is optional per row; when not specified the
                                        // label keeps "_" and is blanked by the final pass.
                                        if (devoluz.RiduzioniSpecified)
                                        {
                                            txtDevoluzRiduzioni1.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(devoluz.Riduzioni.ToString())[0].
                                                 GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            
                                        }
                                        break;
                                    case 2:
                                        txtDevoluzRigo2.Text = Riga.Rigo;
                                        txtDevoluzMod2.Text = Riga.Modulo;
                                        txtDevoluzAgevolaz2.Text = devoluz.Agevolazioni;
                                        txtDevoluzQuotaN2.Text = devoluz.Quota.QuotaElementi.QuotaNumeratore;
                                        txtDevoluzQuotaD2.Text = devoluz.Quota.QuotaElementi.QuotaDenominatore;
                                        txtDevoluzDiritto2.Text = ((XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(devoluz.CodiceDiritto_Rip.ToString())[0].
                                            GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        txtDevoluzValore2.Text = PrintUtils.ValoreQuota(devoluz.Quota.QuotaValore);
                                        if (devoluz.RiduzioniSpecified)
                                        {
                                            txtDevoluzRiduzioni2.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(devoluz.Riduzioni.ToString())[0].
                                                 GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;
                                    case 3:
                                        txtDevoluzRigo3.Text = Riga.Rigo;
                                        txtDevoluzMod3.Text = Riga.Modulo;
                                        txtDevoluzAgevolaz3.Text = devoluz.Agevolazioni;
                                        txtDevoluzQuotaN3.Text = devoluz.Quota.QuotaElementi.QuotaNumeratore;
                                        txtDevoluzQuotaD3.Text = devoluz.Quota.QuotaElementi.QuotaDenominatore;
                                        txtDevoluzDiritto3.Text = ((XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(devoluz.CodiceDiritto_Rip.ToString())[0].
                                            GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        txtDevoluzValore3.Text = PrintUtils.ValoreQuota(devoluz.Quota.QuotaValore);
                                        if (devoluz.RiduzioniSpecified)
                                        {
                                            txtDevoluzRiduzioni3.Text = ((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(devoluz.Riduzioni.ToString())[0].
                                                 GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                        }
                                        break;

                                }
                                Riga = null;
                                // cnt advances after the switch, so the first list item lands in
                                // row 1.
                                cnt += 1;
                            }

                        }
                        devoluzione = null;
                    }
                }
            }

            // Runs whether or not data was found and only over the Detail band; the two header
            // labels got their font earlier at the top of the method.
            foreach (object ctl in this.Bands[BandKind.Detail].Controls)
            {
                // Exact type comparison, so a control deriving from XRLabel would be skipped by
                // this pass.
                if (ctl.GetType() == typeof(XRLabel))
                {
                    XRLabel lbl = (XRLabel)ctl;
                    // "_" is the designer placeholder every label starts with, so any field the
                    // data never touched is printed as a blank instead.
                    if (lbl.Text == string.Empty || lbl.Text == "_")
                    {
                        lbl.Text = " ";
                    }
                    // Overrides the ControlText color set in the designer so all printed values
                    // come out black.
                    lbl.ForeColor = Color.Black;
                    lbl.Font = new Font(lbl.Font, m_FontStyleText);
                    // Width is measured with the font just applied, so a bold style that widens
                    // text can tip a label into the overflow branch.
                    if (TextRenderer.MeasureText(lbl.Text, lbl.Font).Width > lbl.Width)
                    {
                        lbl.WordWrap = true;
                        lbl.Multiline = true;
                        lbl.CanGrow = true;
                        lbl.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
                        // Overflowing labels drop to 7-point text in the same family and style,
                        // wrap from the top-left and may grow in height instead of being clipped.
                        lbl.Font = new Font(lbl.Font.Name, 7, m_FontStyleText);
                    }
                }
            }
        }
        
        /// <summary>
        /// Standard designer disposal: the component container is released only on explicit
        /// disposal, then the base report cleans up its bands.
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
        /// Creates every label with "_" as text, which SetFields relies on to detect unfilled
        /// fields; the Detail band is 344 units tall and the header 175, and label positions here
        /// fix where each data field lands.
        /// </summary>
        private void InitializeComponent()
        {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtValorePrecSucc = new DevExpress.XtraReports.UI.XRLabel();
            this.txtQuadro03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRiga03 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtQuadro06 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo06 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRiga06 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtQuadro09 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo09 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRiga09 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtQuadro02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRiga02 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtQuadro05 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo05 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRiga05 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtQuadro08 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo08 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRiga08 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDenominazione = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodFiscaleAzienda = new DevExpress.XtraReports.UI.XRLabel();
            this.txtInventario = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceDiritto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtValore = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRiduzioni1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzMod1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaN1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzDiritto1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzValore1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzAgevolaz1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRigo1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaD1 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRiduzioni2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzMod2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaN2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzDiritto2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzValore2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzAgevolaz2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRigo2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaD2 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRiduzioni3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzMod3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaN3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzDiritto3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzValore3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzAgevolaz3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzRigo3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDevoluzQuotaD3 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtImpostaEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtContinuazioneDevoluz = new DevExpress.XtraReports.UI.XRLabel();
            this.txtQuadro01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtContinuazioneImmobili = new DevExpress.XtraReports.UI.XRLabel();
            this.txtBeneEstero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtInventarioAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtInventarioMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtInventarioGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRiga01 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtQuadro04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRiga04 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtQuadro07 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo07 = new DevExpress.XtraReports.UI.XRLabel();
            this.txtRiga07 = new DevExpress.XtraReports.UI.XRLabel();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtValorePrecSucc,
            this.txtQuadro03,
            this.txtModulo03,
            this.txtRiga03,
            this.txtQuadro06,
            this.txtModulo06,
            this.txtRiga06,
            this.txtQuadro09,
            this.txtModulo09,
            this.txtRiga09,
            this.txtQuadro02,
            this.txtModulo02,
            this.txtRiga02,
            this.txtQuadro05,
            this.txtModulo05,
            this.txtRiga05,
            this.txtQuadro08,
            this.txtModulo08,
            this.txtRiga08,
            this.txtDenominazione,
            this.txtCodFiscaleAzienda,
            this.txtInventario,
            this.txtCodiceDiritto,
            this.txtValore,
            this.txtDevoluzRiduzioni1,
            this.txtDevoluzMod1,
            this.txtDevoluzQuotaN1,
            this.txtDevoluzDiritto1,
            this.txtDevoluzValore1,
            this.txtDevoluzAgevolaz1,
            this.txtDevoluzRigo1,
            this.txtDevoluzQuotaD1,
            this.txtDevoluzRiduzioni2,
            this.txtDevoluzMod2,
            this.txtDevoluzQuotaN2,
            this.txtDevoluzDiritto2,
            this.txtDevoluzValore2,
            this.txtDevoluzAgevolaz2,
            this.txtDevoluzRigo2,
            this.txtDevoluzQuotaD2,
            this.txtDevoluzRiduzioni3,
            this.txtDevoluzMod3,
            this.txtDevoluzQuotaN3,
            this.txtDevoluzDiritto3,
            this.txtDevoluzValore3,
            this.txtDevoluzAgevolaz3,
            this.txtDevoluzRigo3,
            this.txtDevoluzQuotaD3,
            this.txtImpostaEstero,
            this.txtContinuazioneDevoluz,
            this.txtQuadro01,
            this.txtModulo01,
            this.txtContinuazioneImmobili,
            this.txtBeneEstero,
            this.txtInventarioAA,
            this.txtInventarioMM,
            this.txtInventarioGG,
            this.txtRiga01,
            this.txtQuadro04,
            this.txtModulo04,
            this.txtRiga04,
            this.txtQuadro07,
            this.txtModulo07,
            this.txtRiga07});
            this.Detail.Height = 344;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.StylePriority.UseTextAlignment = false;
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            // 
            // txtValorePrecSucc
            // 
            this.txtValorePrecSucc.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValorePrecSucc.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValorePrecSucc.Location = new System.Drawing.Point(331, 78);
            this.txtValorePrecSucc.Name = "txtValorePrecSucc";
            this.txtValorePrecSucc.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValorePrecSucc.Size = new System.Drawing.Size(133, 25);
            this.txtValorePrecSucc.StyleName = "xrControlStyle1";
            this.txtValorePrecSucc.StylePriority.UseFont = false;
            this.txtValorePrecSucc.StylePriority.UseForeColor = false;
            this.txtValorePrecSucc.StylePriority.UseTextAlignment = false;
            this.txtValorePrecSucc.Text = "_";
            this.txtValorePrecSucc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtValorePrecSucc.WordWrap = false;
            // 
            // txtQuadro03
            // 
            this.txtQuadro03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtQuadro03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtQuadro03.Location = new System.Drawing.Point(117, 173);
            this.txtQuadro03.Name = "txtQuadro03";
            this.txtQuadro03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtQuadro03.Size = new System.Drawing.Size(33, 25);
            this.txtQuadro03.StyleName = "xrControlStyle1";
            this.txtQuadro03.StylePriority.UseFont = false;
            this.txtQuadro03.StylePriority.UseForeColor = false;
            this.txtQuadro03.StylePriority.UseTextAlignment = false;
            this.txtQuadro03.Text = "_";
            this.txtQuadro03.WordWrap = false;
            // 
            // txtModulo03
            // 
            this.txtModulo03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtModulo03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo03.Location = new System.Drawing.Point(208, 173);
            this.txtModulo03.Name = "txtModulo03";
            this.txtModulo03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo03.Size = new System.Drawing.Size(58, 25);
            this.txtModulo03.StyleName = "xrControlStyle1";
            this.txtModulo03.StylePriority.UseFont = false;
            this.txtModulo03.StylePriority.UseForeColor = false;
            this.txtModulo03.StylePriority.UseTextAlignment = false;
            this.txtModulo03.Text = "_";
            this.txtModulo03.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtModulo03.WordWrap = false;
            // 
            // txtRiga03
            // 
            this.txtRiga03.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRiga03.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRiga03.Location = new System.Drawing.Point(167, 173);
            this.txtRiga03.Name = "txtRiga03";
            this.txtRiga03.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRiga03.Size = new System.Drawing.Size(25, 25);
            this.txtRiga03.StyleName = "xrControlStyle1";
            this.txtRiga03.StylePriority.UseFont = false;
            this.txtRiga03.StylePriority.UseForeColor = false;
            this.txtRiga03.StylePriority.UseTextAlignment = false;
            this.txtRiga03.Text = "_";
            this.txtRiga03.WordWrap = false;
            // 
            // txtQuadro06
            // 
            this.txtQuadro06.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtQuadro06.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtQuadro06.Location = new System.Drawing.Point(292, 173);
            this.txtQuadro06.Name = "txtQuadro06";
            this.txtQuadro06.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtQuadro06.Size = new System.Drawing.Size(33, 25);
            this.txtQuadro06.StyleName = "xrControlStyle1";
            this.txtQuadro06.StylePriority.UseFont = false;
            this.txtQuadro06.StylePriority.UseForeColor = false;
            this.txtQuadro06.StylePriority.UseTextAlignment = false;
            this.txtQuadro06.Text = "_";
            this.txtQuadro06.WordWrap = false;
            // 
            // txtModulo06
            // 
            this.txtModulo06.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtModulo06.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo06.Location = new System.Drawing.Point(383, 173);
            this.txtModulo06.Name = "txtModulo06";
            this.txtModulo06.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo06.Size = new System.Drawing.Size(58, 25);
            this.txtModulo06.StyleName = "xrControlStyle1";
            this.txtModulo06.StylePriority.UseFont = false;
            this.txtModulo06.StylePriority.UseForeColor = false;
            this.txtModulo06.StylePriority.UseTextAlignment = false;
            this.txtModulo06.Text = "_";
            this.txtModulo06.WordWrap = false;
            // 
            // txtRiga06
            // 
            this.txtRiga06.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRiga06.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRiga06.Location = new System.Drawing.Point(333, 173);
            this.txtRiga06.Name = "txtRiga06";
            this.txtRiga06.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRiga06.Size = new System.Drawing.Size(25, 25);
            this.txtRiga06.StyleName = "xrControlStyle1";
            this.txtRiga06.StylePriority.UseFont = false;
            this.txtRiga06.StylePriority.UseForeColor = false;
            this.txtRiga06.StylePriority.UseTextAlignment = false;
            this.txtRiga06.Text = "_";
            this.txtRiga06.WordWrap = false;
            // 
            // txtQuadro09
            // 
            this.txtQuadro09.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtQuadro09.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtQuadro09.Location = new System.Drawing.Point(467, 173);
            this.txtQuadro09.Name = "txtQuadro09";
            this.txtQuadro09.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtQuadro09.Size = new System.Drawing.Size(33, 25);
            this.txtQuadro09.StyleName = "xrControlStyle1";
            this.txtQuadro09.StylePriority.UseFont = false;
            this.txtQuadro09.StylePriority.UseForeColor = false;
            this.txtQuadro09.StylePriority.UseTextAlignment = false;
            this.txtQuadro09.Text = "_";
            this.txtQuadro09.WordWrap = false;
            // 
            // txtModulo09
            // 
            this.txtModulo09.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtModulo09.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo09.Location = new System.Drawing.Point(550, 173);
            this.txtModulo09.Name = "txtModulo09";
            this.txtModulo09.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo09.Size = new System.Drawing.Size(58, 25);
            this.txtModulo09.StyleName = "xrControlStyle1";
            this.txtModulo09.StylePriority.UseFont = false;
            this.txtModulo09.StylePriority.UseForeColor = false;
            this.txtModulo09.StylePriority.UseTextAlignment = false;
            this.txtModulo09.Text = "_";
            this.txtModulo09.WordWrap = false;
            // 
            // txtRiga09
            // 
            this.txtRiga09.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRiga09.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRiga09.Location = new System.Drawing.Point(514, 173);
            this.txtRiga09.Name = "txtRiga09";
            this.txtRiga09.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRiga09.Size = new System.Drawing.Size(25, 25);
            this.txtRiga09.StyleName = "xrControlStyle1";
            this.txtRiga09.StylePriority.UseFont = false;
            this.txtRiga09.StylePriority.UseForeColor = false;
            this.txtRiga09.StylePriority.UseTextAlignment = false;
            this.txtRiga09.Text = "_";
            this.txtRiga09.WordWrap = false;
            // 
            // txtQuadro02
            // 
            this.txtQuadro02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtQuadro02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtQuadro02.Location = new System.Drawing.Point(117, 142);
            this.txtQuadro02.Name = "txtQuadro02";
            this.txtQuadro02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtQuadro02.Size = new System.Drawing.Size(33, 25);
            this.txtQuadro02.StyleName = "xrControlStyle1";
            this.txtQuadro02.StylePriority.UseFont = false;
            this.txtQuadro02.StylePriority.UseForeColor = false;
            this.txtQuadro02.StylePriority.UseTextAlignment = false;
            this.txtQuadro02.Text = "_";
            this.txtQuadro02.WordWrap = false;
            // 
            // txtModulo02
            // 
            this.txtModulo02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtModulo02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo02.Location = new System.Drawing.Point(208, 142);
            this.txtModulo02.Name = "txtModulo02";
            this.txtModulo02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo02.Size = new System.Drawing.Size(58, 25);
            this.txtModulo02.StyleName = "xrControlStyle1";
            this.txtModulo02.StylePriority.UseFont = false;
            this.txtModulo02.StylePriority.UseForeColor = false;
            this.txtModulo02.StylePriority.UseTextAlignment = false;
            this.txtModulo02.Text = "_";
            this.txtModulo02.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtModulo02.WordWrap = false;
            // 
            // txtRiga02
            // 
            this.txtRiga02.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRiga02.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRiga02.Location = new System.Drawing.Point(167, 142);
            this.txtRiga02.Name = "txtRiga02";
            this.txtRiga02.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRiga02.Size = new System.Drawing.Size(25, 25);
            this.txtRiga02.StyleName = "xrControlStyle1";
            this.txtRiga02.StylePriority.UseFont = false;
            this.txtRiga02.StylePriority.UseForeColor = false;
            this.txtRiga02.StylePriority.UseTextAlignment = false;
            this.txtRiga02.Text = "_";
            this.txtRiga02.WordWrap = false;
            // 
            // txtQuadro05
            // 
            this.txtQuadro05.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtQuadro05.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtQuadro05.Location = new System.Drawing.Point(292, 142);
            this.txtQuadro05.Name = "txtQuadro05";
            this.txtQuadro05.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtQuadro05.Size = new System.Drawing.Size(33, 25);
            this.txtQuadro05.StyleName = "xrControlStyle1";
            this.txtQuadro05.StylePriority.UseFont = false;
            this.txtQuadro05.StylePriority.UseForeColor = false;
            this.txtQuadro05.StylePriority.UseTextAlignment = false;
            this.txtQuadro05.Text = "_";
            this.txtQuadro05.WordWrap = false;
            // 
            // txtModulo05
            // 
            this.txtModulo05.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtModulo05.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo05.Location = new System.Drawing.Point(383, 142);
            this.txtModulo05.Name = "txtModulo05";
            this.txtModulo05.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo05.Size = new System.Drawing.Size(58, 25);
            this.txtModulo05.StyleName = "xrControlStyle1";
            this.txtModulo05.StylePriority.UseFont = false;
            this.txtModulo05.StylePriority.UseForeColor = false;
            this.txtModulo05.StylePriority.UseTextAlignment = false;
            this.txtModulo05.Text = "_";
            this.txtModulo05.WordWrap = false;
            // 
            // txtRiga05
            // 
            this.txtRiga05.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRiga05.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRiga05.Location = new System.Drawing.Point(333, 142);
            this.txtRiga05.Name = "txtRiga05";
            this.txtRiga05.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRiga05.Size = new System.Drawing.Size(25, 25);
            this.txtRiga05.StyleName = "xrControlStyle1";
            this.txtRiga05.StylePriority.UseFont = false;
            this.txtRiga05.StylePriority.UseForeColor = false;
            this.txtRiga05.StylePriority.UseTextAlignment = false;
            this.txtRiga05.Text = "_";
            this.txtRiga05.WordWrap = false;
            // 
            // txtQuadro08
            // 
            this.txtQuadro08.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtQuadro08.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtQuadro08.Location = new System.Drawing.Point(467, 142);
            this.txtQuadro08.Name = "txtQuadro08";
            this.txtQuadro08.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtQuadro08.Size = new System.Drawing.Size(33, 25);
            this.txtQuadro08.StyleName = "xrControlStyle1";
            this.txtQuadro08.StylePriority.UseFont = false;
            this.txtQuadro08.StylePriority.UseForeColor = false;
            this.txtQuadro08.StylePriority.UseTextAlignment = false;
            this.txtQuadro08.Text = "_";
            this.txtQuadro08.WordWrap = false;
            // 
            // txtModulo08
            // 
            this.txtModulo08.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtModulo08.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo08.Location = new System.Drawing.Point(550, 142);
            this.txtModulo08.Name = "txtModulo08";
            this.txtModulo08.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo08.Size = new System.Drawing.Size(58, 25);
            this.txtModulo08.StyleName = "xrControlStyle1";
            this.txtModulo08.StylePriority.UseFont = false;
            this.txtModulo08.StylePriority.UseForeColor = false;
            this.txtModulo08.StylePriority.UseTextAlignment = false;
            this.txtModulo08.Text = "_";
            this.txtModulo08.WordWrap = false;
            // 
            // txtRiga08
            // 
            this.txtRiga08.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRiga08.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRiga08.Location = new System.Drawing.Point(514, 142);
            this.txtRiga08.Name = "txtRiga08";
            this.txtRiga08.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRiga08.Size = new System.Drawing.Size(25, 25);
            this.txtRiga08.StyleName = "xrControlStyle1";
            this.txtRiga08.StylePriority.UseFont = false;
            this.txtRiga08.StylePriority.UseForeColor = false;
            this.txtRiga08.StylePriority.UseTextAlignment = false;
            this.txtRiga08.Text = "_";
            this.txtRiga08.WordWrap = false;
            // 
            // txtDenominazione
            // 
            this.txtDenominazione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDenominazione.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDenominazione.Location = new System.Drawing.Point(60, 0);
            this.txtDenominazione.Name = "txtDenominazione";
            this.txtDenominazione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDenominazione.Size = new System.Drawing.Size(637, 25);
            this.txtDenominazione.StyleName = "xrControlStyle1";
            this.txtDenominazione.StylePriority.UseFont = false;
            this.txtDenominazione.StylePriority.UseForeColor = false;
            this.txtDenominazione.StylePriority.UseTextAlignment = false;
            this.txtDenominazione.Text = "_";
            this.txtDenominazione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtDenominazione.WordWrap = false;
            // 
            // txtCodFiscaleAzienda
            // 
            this.txtCodFiscaleAzienda.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodFiscaleAzienda.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodFiscaleAzienda.Location = new System.Drawing.Point(60, 31);
            this.txtCodFiscaleAzienda.Name = "txtCodFiscaleAzienda";
            this.txtCodFiscaleAzienda.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodFiscaleAzienda.Size = new System.Drawing.Size(383, 25);
            this.txtCodFiscaleAzienda.StyleName = "xrControlStyle1";
            this.txtCodFiscaleAzienda.StylePriority.UseFont = false;
            this.txtCodFiscaleAzienda.StylePriority.UseForeColor = false;
            this.txtCodFiscaleAzienda.StylePriority.UseTextAlignment = false;
            this.txtCodFiscaleAzienda.Text = "_";
            this.txtCodFiscaleAzienda.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtCodFiscaleAzienda.WordWrap = false;
            // 
            // txtInventario
            // 
            this.txtInventario.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtInventario.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtInventario.Location = new System.Drawing.Point(508, 31);
            this.txtInventario.Name = "txtInventario";
            this.txtInventario.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtInventario.Size = new System.Drawing.Size(25, 25);
            this.txtInventario.StyleName = "xrControlStyle1";
            this.txtInventario.StylePriority.UseFont = false;
            this.txtInventario.StylePriority.UseForeColor = false;
            this.txtInventario.StylePriority.UseTextAlignment = false;
            this.txtInventario.Text = "_";
            this.txtInventario.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtInventario.WordWrap = false;
            // 
            // txtCodiceDiritto
            // 
            this.txtCodiceDiritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceDiritto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceDiritto.Location = new System.Drawing.Point(117, 78);
            this.txtCodiceDiritto.Name = "txtCodiceDiritto";
            this.txtCodiceDiritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceDiritto.Size = new System.Drawing.Size(33, 25);
            this.txtCodiceDiritto.StyleName = "xrControlStyle1";
            this.txtCodiceDiritto.StylePriority.UseFont = false;
            this.txtCodiceDiritto.StylePriority.UseForeColor = false;
            this.txtCodiceDiritto.StylePriority.UseTextAlignment = false;
            this.txtCodiceDiritto.Text = "_";
            this.txtCodiceDiritto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtCodiceDiritto.WordWrap = false;
            // 
            // txtValore
            // 
            this.txtValore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtValore.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtValore.Location = new System.Drawing.Point(178, 78);
            this.txtValore.Name = "txtValore";
            this.txtValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtValore.Size = new System.Drawing.Size(130, 25);
            this.txtValore.StyleName = "xrControlStyle1";
            this.txtValore.StylePriority.UseFont = false;
            this.txtValore.StylePriority.UseForeColor = false;
            this.txtValore.StylePriority.UseTextAlignment = false;
            this.txtValore.Text = "_";
            this.txtValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtValore.WordWrap = false;
            // 
            // txtDevoluzRiduzioni1
            // 
            this.txtDevoluzRiduzioni1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRiduzioni1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRiduzioni1.Location = new System.Drawing.Point(615, 234);
            this.txtDevoluzRiduzioni1.Name = "txtDevoluzRiduzioni1";
            this.txtDevoluzRiduzioni1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni1.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRiduzioni1.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni1.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni1.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni1.Text = "_";
            this.txtDevoluzRiduzioni1.WordWrap = false;
            // 
            // txtDevoluzMod1
            // 
            this.txtDevoluzMod1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzMod1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzMod1.Location = new System.Drawing.Point(119, 234);
            this.txtDevoluzMod1.Name = "txtDevoluzMod1";
            this.txtDevoluzMod1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod1.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzMod1.StyleName = "xrControlStyle1";
            this.txtDevoluzMod1.StylePriority.UseFont = false;
            this.txtDevoluzMod1.StylePriority.UseForeColor = false;
            this.txtDevoluzMod1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod1.Text = "_";
            this.txtDevoluzMod1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzMod1.WordWrap = false;
            // 
            // txtDevoluzQuotaN1
            // 
            this.txtDevoluzQuotaN1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaN1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaN1.Location = new System.Drawing.Point(177, 234);
            this.txtDevoluzQuotaN1.Name = "txtDevoluzQuotaN1";
            this.txtDevoluzQuotaN1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN1.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluzQuotaN1.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN1.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN1.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN1.Text = "_";
            this.txtDevoluzQuotaN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzQuotaN1.WordWrap = false;
            // 
            // txtDevoluzDiritto1
            // 
            this.txtDevoluzDiritto1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzDiritto1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzDiritto1.Location = new System.Drawing.Point(342, 234);
            this.txtDevoluzDiritto1.Name = "txtDevoluzDiritto1";
            this.txtDevoluzDiritto1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto1.Size = new System.Drawing.Size(42, 25);
            this.txtDevoluzDiritto1.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto1.StylePriority.UseFont = false;
            this.txtDevoluzDiritto1.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto1.Text = "_";
            this.txtDevoluzDiritto1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzDiritto1.WordWrap = false;
            // 
            // txtDevoluzValore1
            // 
            this.txtDevoluzValore1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzValore1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzValore1.Location = new System.Drawing.Point(394, 234);
            this.txtDevoluzValore1.Name = "txtDevoluzValore1";
            this.txtDevoluzValore1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore1.Size = new System.Drawing.Size(133, 25);
            this.txtDevoluzValore1.StyleName = "xrControlStyle1";
            this.txtDevoluzValore1.StylePriority.UseFont = false;
            this.txtDevoluzValore1.StylePriority.UseForeColor = false;
            this.txtDevoluzValore1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore1.Text = "_";
            this.txtDevoluzValore1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzValore1.WordWrap = false;
            // 
            // txtDevoluzAgevolaz1
            // 
            this.txtDevoluzAgevolaz1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzAgevolaz1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzAgevolaz1.Location = new System.Drawing.Point(550, 234);
            this.txtDevoluzAgevolaz1.Name = "txtDevoluzAgevolaz1";
            this.txtDevoluzAgevolaz1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz1.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzAgevolaz1.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz1.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz1.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz1.Text = "_";
            this.txtDevoluzAgevolaz1.WordWrap = false;
            // 
            // txtDevoluzRigo1
            // 
            this.txtDevoluzRigo1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRigo1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRigo1.Location = new System.Drawing.Point(75, 234);
            this.txtDevoluzRigo1.Name = "txtDevoluzRigo1";
            this.txtDevoluzRigo1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRigo1.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRigo1.StyleName = "xrControlStyle1";
            this.txtDevoluzRigo1.StylePriority.UseFont = false;
            this.txtDevoluzRigo1.StylePriority.UseForeColor = false;
            this.txtDevoluzRigo1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRigo1.Text = "_";
            this.txtDevoluzRigo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzRigo1.WordWrap = false;
            // 
            // txtDevoluzQuotaD1
            // 
            this.txtDevoluzQuotaD1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaD1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaD1.Location = new System.Drawing.Point(250, 234);
            this.txtDevoluzQuotaD1.Name = "txtDevoluzQuotaD1";
            this.txtDevoluzQuotaD1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD1.Size = new System.Drawing.Size(67, 25);
            this.txtDevoluzQuotaD1.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD1.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD1.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD1.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD1.Text = "_";
            this.txtDevoluzQuotaD1.WordWrap = false;
            // 
            // txtDevoluzRiduzioni2
            // 
            this.txtDevoluzRiduzioni2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRiduzioni2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRiduzioni2.Location = new System.Drawing.Point(615, 266);
            this.txtDevoluzRiduzioni2.Name = "txtDevoluzRiduzioni2";
            this.txtDevoluzRiduzioni2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni2.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRiduzioni2.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni2.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni2.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni2.Text = "_";
            this.txtDevoluzRiduzioni2.WordWrap = false;
            // 
            // txtDevoluzMod2
            // 
            this.txtDevoluzMod2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzMod2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzMod2.Location = new System.Drawing.Point(119, 266);
            this.txtDevoluzMod2.Name = "txtDevoluzMod2";
            this.txtDevoluzMod2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod2.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzMod2.StyleName = "xrControlStyle1";
            this.txtDevoluzMod2.StylePriority.UseFont = false;
            this.txtDevoluzMod2.StylePriority.UseForeColor = false;
            this.txtDevoluzMod2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod2.Text = "_";
            this.txtDevoluzMod2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzMod2.WordWrap = false;
            // 
            // txtDevoluzQuotaN2
            // 
            this.txtDevoluzQuotaN2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaN2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaN2.Location = new System.Drawing.Point(177, 266);
            this.txtDevoluzQuotaN2.Name = "txtDevoluzQuotaN2";
            this.txtDevoluzQuotaN2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN2.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluzQuotaN2.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN2.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN2.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN2.Text = "_";
            this.txtDevoluzQuotaN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzQuotaN2.WordWrap = false;
            // 
            // txtDevoluzDiritto2
            // 
            this.txtDevoluzDiritto2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzDiritto2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzDiritto2.Location = new System.Drawing.Point(342, 266);
            this.txtDevoluzDiritto2.Name = "txtDevoluzDiritto2";
            this.txtDevoluzDiritto2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto2.Size = new System.Drawing.Size(42, 25);
            this.txtDevoluzDiritto2.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto2.StylePriority.UseFont = false;
            this.txtDevoluzDiritto2.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto2.Text = "_";
            this.txtDevoluzDiritto2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzDiritto2.WordWrap = false;
            // 
            // txtDevoluzValore2
            // 
            this.txtDevoluzValore2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzValore2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzValore2.Location = new System.Drawing.Point(394, 266);
            this.txtDevoluzValore2.Name = "txtDevoluzValore2";
            this.txtDevoluzValore2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore2.Size = new System.Drawing.Size(133, 25);
            this.txtDevoluzValore2.StyleName = "xrControlStyle1";
            this.txtDevoluzValore2.StylePriority.UseFont = false;
            this.txtDevoluzValore2.StylePriority.UseForeColor = false;
            this.txtDevoluzValore2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore2.Text = "_";
            this.txtDevoluzValore2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzValore2.WordWrap = false;
            // 
            // txtDevoluzAgevolaz2
            // 
            this.txtDevoluzAgevolaz2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzAgevolaz2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzAgevolaz2.Location = new System.Drawing.Point(550, 266);
            this.txtDevoluzAgevolaz2.Name = "txtDevoluzAgevolaz2";
            this.txtDevoluzAgevolaz2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz2.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzAgevolaz2.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz2.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz2.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz2.Text = "_";
            this.txtDevoluzAgevolaz2.WordWrap = false;
            // 
            // txtDevoluzRigo2
            // 
            this.txtDevoluzRigo2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRigo2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRigo2.Location = new System.Drawing.Point(75, 266);
            this.txtDevoluzRigo2.Name = "txtDevoluzRigo2";
            this.txtDevoluzRigo2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRigo2.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRigo2.StyleName = "xrControlStyle1";
            this.txtDevoluzRigo2.StylePriority.UseFont = false;
            this.txtDevoluzRigo2.StylePriority.UseForeColor = false;
            this.txtDevoluzRigo2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRigo2.Text = "_";
            this.txtDevoluzRigo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzRigo2.WordWrap = false;
            // 
            // txtDevoluzQuotaD2
            // 
            this.txtDevoluzQuotaD2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaD2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaD2.Location = new System.Drawing.Point(250, 266);
            this.txtDevoluzQuotaD2.Name = "txtDevoluzQuotaD2";
            this.txtDevoluzQuotaD2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD2.Size = new System.Drawing.Size(67, 25);
            this.txtDevoluzQuotaD2.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD2.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD2.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD2.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD2.Text = "_";
            this.txtDevoluzQuotaD2.WordWrap = false;
            // 
            // txtDevoluzRiduzioni3
            // 
            this.txtDevoluzRiduzioni3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRiduzioni3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRiduzioni3.Location = new System.Drawing.Point(615, 298);
            this.txtDevoluzRiduzioni3.Name = "txtDevoluzRiduzioni3";
            this.txtDevoluzRiduzioni3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRiduzioni3.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRiduzioni3.StyleName = "xrControlStyle1";
            this.txtDevoluzRiduzioni3.StylePriority.UseFont = false;
            this.txtDevoluzRiduzioni3.StylePriority.UseForeColor = false;
            this.txtDevoluzRiduzioni3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRiduzioni3.Text = "_";
            this.txtDevoluzRiduzioni3.WordWrap = false;
            // 
            // txtDevoluzMod3
            // 
            this.txtDevoluzMod3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzMod3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzMod3.Location = new System.Drawing.Point(119, 298);
            this.txtDevoluzMod3.Name = "txtDevoluzMod3";
            this.txtDevoluzMod3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzMod3.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzMod3.StyleName = "xrControlStyle1";
            this.txtDevoluzMod3.StylePriority.UseFont = false;
            this.txtDevoluzMod3.StylePriority.UseForeColor = false;
            this.txtDevoluzMod3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzMod3.Text = "_";
            this.txtDevoluzMod3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzMod3.WordWrap = false;
            // 
            // txtDevoluzQuotaN3
            // 
            this.txtDevoluzQuotaN3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaN3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaN3.Location = new System.Drawing.Point(177, 298);
            this.txtDevoluzQuotaN3.Name = "txtDevoluzQuotaN3";
            this.txtDevoluzQuotaN3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaN3.Size = new System.Drawing.Size(60, 25);
            this.txtDevoluzQuotaN3.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaN3.StylePriority.UseFont = false;
            this.txtDevoluzQuotaN3.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaN3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaN3.Text = "_";
            this.txtDevoluzQuotaN3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzQuotaN3.WordWrap = false;
            // 
            // txtDevoluzDiritto3
            // 
            this.txtDevoluzDiritto3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzDiritto3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzDiritto3.Location = new System.Drawing.Point(342, 298);
            this.txtDevoluzDiritto3.Name = "txtDevoluzDiritto3";
            this.txtDevoluzDiritto3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzDiritto3.Size = new System.Drawing.Size(42, 25);
            this.txtDevoluzDiritto3.StyleName = "xrControlStyle1";
            this.txtDevoluzDiritto3.StylePriority.UseFont = false;
            this.txtDevoluzDiritto3.StylePriority.UseForeColor = false;
            this.txtDevoluzDiritto3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzDiritto3.Text = "_";
            this.txtDevoluzDiritto3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzDiritto3.WordWrap = false;
            // 
            // txtDevoluzValore3
            // 
            this.txtDevoluzValore3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzValore3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzValore3.Location = new System.Drawing.Point(394, 298);
            this.txtDevoluzValore3.Name = "txtDevoluzValore3";
            this.txtDevoluzValore3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzValore3.Size = new System.Drawing.Size(133, 25);
            this.txtDevoluzValore3.StyleName = "xrControlStyle1";
            this.txtDevoluzValore3.StylePriority.UseFont = false;
            this.txtDevoluzValore3.StylePriority.UseForeColor = false;
            this.txtDevoluzValore3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzValore3.Text = "_";
            this.txtDevoluzValore3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtDevoluzValore3.WordWrap = false;
            // 
            // txtDevoluzAgevolaz3
            // 
            this.txtDevoluzAgevolaz3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzAgevolaz3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzAgevolaz3.Location = new System.Drawing.Point(550, 298);
            this.txtDevoluzAgevolaz3.Name = "txtDevoluzAgevolaz3";
            this.txtDevoluzAgevolaz3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzAgevolaz3.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzAgevolaz3.StyleName = "xrControlStyle1";
            this.txtDevoluzAgevolaz3.StylePriority.UseFont = false;
            this.txtDevoluzAgevolaz3.StylePriority.UseForeColor = false;
            this.txtDevoluzAgevolaz3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzAgevolaz3.Text = "_";
            this.txtDevoluzAgevolaz3.WordWrap = false;
            // 
            // txtDevoluzRigo3
            // 
            this.txtDevoluzRigo3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzRigo3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzRigo3.Location = new System.Drawing.Point(75, 298);
            this.txtDevoluzRigo3.Name = "txtDevoluzRigo3";
            this.txtDevoluzRigo3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzRigo3.Size = new System.Drawing.Size(33, 25);
            this.txtDevoluzRigo3.StyleName = "xrControlStyle1";
            this.txtDevoluzRigo3.StylePriority.UseFont = false;
            this.txtDevoluzRigo3.StylePriority.UseForeColor = false;
            this.txtDevoluzRigo3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzRigo3.Text = "_";
            this.txtDevoluzRigo3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtDevoluzRigo3.WordWrap = false;
            // 
            // txtDevoluzQuotaD3
            // 
            this.txtDevoluzQuotaD3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtDevoluzQuotaD3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDevoluzQuotaD3.Location = new System.Drawing.Point(250, 298);
            this.txtDevoluzQuotaD3.Name = "txtDevoluzQuotaD3";
            this.txtDevoluzQuotaD3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDevoluzQuotaD3.Size = new System.Drawing.Size(67, 25);
            this.txtDevoluzQuotaD3.StyleName = "xrControlStyle1";
            this.txtDevoluzQuotaD3.StylePriority.UseFont = false;
            this.txtDevoluzQuotaD3.StylePriority.UseForeColor = false;
            this.txtDevoluzQuotaD3.StylePriority.UseTextAlignment = false;
            this.txtDevoluzQuotaD3.Text = "_";
            this.txtDevoluzQuotaD3.WordWrap = false;
            // 
            // txtImpostaEstero
            // 
            this.txtImpostaEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtImpostaEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtImpostaEstero.Location = new System.Drawing.Point(575, 78);
            this.txtImpostaEstero.Name = "txtImpostaEstero";
            this.txtImpostaEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtImpostaEstero.Size = new System.Drawing.Size(111, 25);
            this.txtImpostaEstero.StyleName = "xrControlStyle1";
            this.txtImpostaEstero.StylePriority.UseFont = false;
            this.txtImpostaEstero.StylePriority.UseForeColor = false;
            this.txtImpostaEstero.StylePriority.UseTextAlignment = false;
            this.txtImpostaEstero.Text = "_";
            this.txtImpostaEstero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
            this.txtImpostaEstero.WordWrap = false;
            // 
            // txtContinuazioneDevoluz
            // 
            this.txtContinuazioneDevoluz.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtContinuazioneDevoluz.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtContinuazioneDevoluz.Location = new System.Drawing.Point(667, 298);
            this.txtContinuazioneDevoluz.Name = "txtContinuazioneDevoluz";
            this.txtContinuazioneDevoluz.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtContinuazioneDevoluz.Size = new System.Drawing.Size(25, 25);
            this.txtContinuazioneDevoluz.StyleName = "xrControlStyle1";
            this.txtContinuazioneDevoluz.StylePriority.UseFont = false;
            this.txtContinuazioneDevoluz.StylePriority.UseForeColor = false;
            this.txtContinuazioneDevoluz.StylePriority.UseTextAlignment = false;
            this.txtContinuazioneDevoluz.Text = "_";
            this.txtContinuazioneDevoluz.WordWrap = false;
            // 
            // txtQuadro01
            // 
            this.txtQuadro01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtQuadro01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtQuadro01.Location = new System.Drawing.Point(117, 110);
            this.txtQuadro01.Name = "txtQuadro01";
            this.txtQuadro01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtQuadro01.Size = new System.Drawing.Size(33, 25);
            this.txtQuadro01.StyleName = "xrControlStyle1";
            this.txtQuadro01.StylePriority.UseFont = false;
            this.txtQuadro01.StylePriority.UseForeColor = false;
            this.txtQuadro01.StylePriority.UseTextAlignment = false;
            this.txtQuadro01.Text = "_";
            this.txtQuadro01.WordWrap = false;
            // 
            // txtModulo01
            // 
            this.txtModulo01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtModulo01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo01.Location = new System.Drawing.Point(208, 110);
            this.txtModulo01.Name = "txtModulo01";
            this.txtModulo01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo01.Size = new System.Drawing.Size(58, 25);
            this.txtModulo01.StyleName = "xrControlStyle1";
            this.txtModulo01.StylePriority.UseFont = false;
            this.txtModulo01.StylePriority.UseForeColor = false;
            this.txtModulo01.StylePriority.UseTextAlignment = false;
            this.txtModulo01.Text = "_";
            this.txtModulo01.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtModulo01.WordWrap = false;
            // 
            // txtContinuazioneImmobili
            // 
            this.txtContinuazioneImmobili.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtContinuazioneImmobili.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtContinuazioneImmobili.Location = new System.Drawing.Point(669, 173);
            this.txtContinuazioneImmobili.Name = "txtContinuazioneImmobili";
            this.txtContinuazioneImmobili.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtContinuazioneImmobili.Size = new System.Drawing.Size(25, 25);
            this.txtContinuazioneImmobili.StyleName = "xrControlStyle1";
            this.txtContinuazioneImmobili.StylePriority.UseFont = false;
            this.txtContinuazioneImmobili.StylePriority.UseForeColor = false;
            this.txtContinuazioneImmobili.StylePriority.UseTextAlignment = false;
            this.txtContinuazioneImmobili.Text = "_";
            this.txtContinuazioneImmobili.WordWrap = false;
            // 
            // txtBeneEstero
            // 
            this.txtBeneEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtBeneEstero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtBeneEstero.Location = new System.Drawing.Point(508, 78);
            this.txtBeneEstero.Name = "txtBeneEstero";
            this.txtBeneEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtBeneEstero.Size = new System.Drawing.Size(25, 25);
            this.txtBeneEstero.StyleName = "xrControlStyle1";
            this.txtBeneEstero.StylePriority.UseFont = false;
            this.txtBeneEstero.StylePriority.UseForeColor = false;
            this.txtBeneEstero.StylePriority.UseTextAlignment = false;
            this.txtBeneEstero.Text = "_";
            this.txtBeneEstero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
            this.txtBeneEstero.WordWrap = false;
            // 
            // txtInventarioAA
            // 
            this.txtInventarioAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtInventarioAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtInventarioAA.Location = new System.Drawing.Point(658, 31);
            this.txtInventarioAA.Name = "txtInventarioAA";
            this.txtInventarioAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtInventarioAA.Size = new System.Drawing.Size(38, 25);
            this.txtInventarioAA.StyleName = "xrControlStyle1";
            this.txtInventarioAA.StylePriority.UseFont = false;
            this.txtInventarioAA.StylePriority.UseForeColor = false;
            this.txtInventarioAA.StylePriority.UseTextAlignment = false;
            this.txtInventarioAA.Text = "_";
            this.txtInventarioAA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtInventarioAA.WordWrap = false;
            // 
            // txtInventarioMM
            // 
            this.txtInventarioMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtInventarioMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtInventarioMM.Location = new System.Drawing.Point(625, 31);
            this.txtInventarioMM.Name = "txtInventarioMM";
            this.txtInventarioMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtInventarioMM.Size = new System.Drawing.Size(25, 25);
            this.txtInventarioMM.StyleName = "xrControlStyle1";
            this.txtInventarioMM.StylePriority.UseFont = false;
            this.txtInventarioMM.StylePriority.UseForeColor = false;
            this.txtInventarioMM.StylePriority.UseTextAlignment = false;
            this.txtInventarioMM.Text = "_";
            this.txtInventarioMM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtInventarioMM.WordWrap = false;
            // 
            // txtInventarioGG
            // 
            this.txtInventarioGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.txtInventarioGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtInventarioGG.Location = new System.Drawing.Point(592, 31);
            this.txtInventarioGG.Name = "txtInventarioGG";
            this.txtInventarioGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtInventarioGG.Size = new System.Drawing.Size(25, 25);
            this.txtInventarioGG.StyleName = "xrControlStyle1";
            this.txtInventarioGG.StylePriority.UseFont = false;
            this.txtInventarioGG.StylePriority.UseForeColor = false;
            this.txtInventarioGG.StylePriority.UseTextAlignment = false;
            this.txtInventarioGG.Text = "_";
            this.txtInventarioGG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
            this.txtInventarioGG.WordWrap = false;
            // 
            // txtRiga01
            // 
            this.txtRiga01.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRiga01.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRiga01.Location = new System.Drawing.Point(167, 110);
            this.txtRiga01.Name = "txtRiga01";
            this.txtRiga01.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRiga01.Size = new System.Drawing.Size(25, 25);
            this.txtRiga01.StyleName = "xrControlStyle1";
            this.txtRiga01.StylePriority.UseFont = false;
            this.txtRiga01.StylePriority.UseForeColor = false;
            this.txtRiga01.StylePriority.UseTextAlignment = false;
            this.txtRiga01.Text = "_";
            this.txtRiga01.WordWrap = false;
            // 
            // txtQuadro04
            // 
            this.txtQuadro04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtQuadro04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtQuadro04.Location = new System.Drawing.Point(292, 110);
            this.txtQuadro04.Name = "txtQuadro04";
            this.txtQuadro04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtQuadro04.Size = new System.Drawing.Size(33, 25);
            this.txtQuadro04.StyleName = "xrControlStyle1";
            this.txtQuadro04.StylePriority.UseFont = false;
            this.txtQuadro04.StylePriority.UseForeColor = false;
            this.txtQuadro04.StylePriority.UseTextAlignment = false;
            this.txtQuadro04.Text = "_";
            this.txtQuadro04.WordWrap = false;
            // 
            // txtModulo04
            // 
            this.txtModulo04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtModulo04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo04.Location = new System.Drawing.Point(383, 110);
            this.txtModulo04.Name = "txtModulo04";
            this.txtModulo04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo04.Size = new System.Drawing.Size(58, 25);
            this.txtModulo04.StyleName = "xrControlStyle1";
            this.txtModulo04.StylePriority.UseFont = false;
            this.txtModulo04.StylePriority.UseForeColor = false;
            this.txtModulo04.StylePriority.UseTextAlignment = false;
            this.txtModulo04.Text = "_";
            this.txtModulo04.WordWrap = false;
            // 
            // txtRiga04
            // 
            this.txtRiga04.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRiga04.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRiga04.Location = new System.Drawing.Point(333, 110);
            this.txtRiga04.Name = "txtRiga04";
            this.txtRiga04.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRiga04.Size = new System.Drawing.Size(25, 25);
            this.txtRiga04.StyleName = "xrControlStyle1";
            this.txtRiga04.StylePriority.UseFont = false;
            this.txtRiga04.StylePriority.UseForeColor = false;
            this.txtRiga04.StylePriority.UseTextAlignment = false;
            this.txtRiga04.Text = "_";
            this.txtRiga04.WordWrap = false;
            // 
            // txtQuadro07
            // 
            this.txtQuadro07.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtQuadro07.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtQuadro07.Location = new System.Drawing.Point(467, 110);
            this.txtQuadro07.Name = "txtQuadro07";
            this.txtQuadro07.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtQuadro07.Size = new System.Drawing.Size(33, 25);
            this.txtQuadro07.StyleName = "xrControlStyle1";
            this.txtQuadro07.StylePriority.UseFont = false;
            this.txtQuadro07.StylePriority.UseForeColor = false;
            this.txtQuadro07.StylePriority.UseTextAlignment = false;
            this.txtQuadro07.Text = "_";
            this.txtQuadro07.WordWrap = false;
            // 
            // txtModulo07
            // 
            this.txtModulo07.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtModulo07.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo07.Location = new System.Drawing.Point(550, 110);
            this.txtModulo07.Name = "txtModulo07";
            this.txtModulo07.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo07.Size = new System.Drawing.Size(58, 25);
            this.txtModulo07.StyleName = "xrControlStyle1";
            this.txtModulo07.StylePriority.UseFont = false;
            this.txtModulo07.StylePriority.UseForeColor = false;
            this.txtModulo07.StylePriority.UseTextAlignment = false;
            this.txtModulo07.Text = "_";
            this.txtModulo07.WordWrap = false;
            // 
            // txtRiga07
            // 
            this.txtRiga07.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtRiga07.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtRiga07.Location = new System.Drawing.Point(514, 110);
            this.txtRiga07.Name = "txtRiga07";
            this.txtRiga07.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtRiga07.Size = new System.Drawing.Size(25, 25);
            this.txtRiga07.StyleName = "xrControlStyle1";
            this.txtRiga07.StylePriority.UseFont = false;
            this.txtRiga07.StylePriority.UseForeColor = false;
            this.txtRiga07.StylePriority.UseTextAlignment = false;
            this.txtRiga07.Text = "_";
            this.txtRiga07.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtModulo,
            this.txtCodiceFiscaleDeCuius});
            this.PageHeader.Height = 175;
            this.PageHeader.Name = "PageHeader";
            this.PageHeader.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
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
            this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtModulo.WordWrap = false;
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(250, 70);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(325, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.Text = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // SRQuadroEN
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 19, 100, 100);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();

        }

       
    }
}
