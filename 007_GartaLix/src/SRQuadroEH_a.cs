/*
 * Fills one printable page of the EH section of a succession declaration from a Fornitura object.
 * The report holds one XRLabel per printed box, laid out by InitializeComponent in a PageHeader
 * band (deceased's tax code and module number) and a Detail band (everything else). Each label
 * starts with the designer text "_". A caller sets FontStyleText, then calls SetFields with a
 * module index. The index -1 selects the first module, with presenter, deceased, heir and will
 * data; 0 and up select an entry of the Modulo list, with only heirs and will registrations. After
 * copying, SetFields restyles every Detail label, blanking unused boxes and shrinking text that
 * overflows.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Drawing.Printing;
using System.Drawing;
using System.Xml.Serialization;
using GartaLix;
using GartaLix.Funzioni;
using GartaLix.GestioneStampa;
using DevExpress.XtraReports.UI;
using DevExpress.XtraPrinting;

namespace GartaLix
{
    /// <summary>
    /// One instance prints one page. SetFields only writes labels and never clears them, so a
    /// reused instance would keep the previous page's values in any box the new data leaves
    /// untouched.
    /// </summary>
    public class SRQuadroEH_a : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Style read by SetFields when it rebuilds each label's font. It holds FontStyle.Regular,
        /// the enum's zero value, until the setter runs, and it replaces the bold style the
        /// designer gives every label.
        /// </summary>
        private System.Drawing.FontStyle m_FontStyleText;
        /// <summary>
        /// InitializeComponent never assigns this, so it stays null after construction and Dispose
        /// skips it.
        /// </summary>
        private System.ComponentModel.IContainer components = null;
        /// <summary>
        /// SetFields reaches the bands again through this.Bands by BandKind rather than through
        /// these two fields.
        /// </summary>
        private DevExpress.XtraReports.UI.DetailBand Detail;
        private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
        /// <summary>
        /// Public, unlike the other labels, so code outside the class can reach the deceased's tax
        /// code box in the page header.
        /// </summary>
        public DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
        /// <summary>
        /// Shared style applied by name to most labels. Each label clears StylePriority.UseFont and
        /// UseForeColor, so its own font and color win over the style's.
        /// </summary>
        private DevExpress.XtraReports.UI.XRControlStyle xrControlStyle1;
        /// <summary>
        /// Presenter boxes, filled only for the first module; the birth date is split across
        /// separate day, month and year boxes.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtDichNascitaAA;
        private DevExpress.XtraReports.UI.XRLabel txtDichNascitaProv;
        private DevExpress.XtraReports.UI.XRLabel txtDichNascitaComune;
        private DevExpress.XtraReports.UI.XRLabel txtDichiaranteCognome;
        private DevExpress.XtraReports.UI.XRLabel txtDichiaranteNome;
        private DevExpress.XtraReports.UI.XRLabel txtDichiaranteSesso;
        private DevExpress.XtraReports.UI.XRLabel txtDichNascitaGG;
        private DevExpress.XtraReports.UI.XRLabel txtDichNascitaMM;
        private DevExpress.XtraReports.UI.XRLabel txtDichCodiceFiscale;
        /// <summary>
        /// Deceased's personal data boxes, filled only for the first module.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtSostDataNasAA;
        private DevExpress.XtraReports.UI.XRLabel txtSostNasProvincia;
        private DevExpress.XtraReports.UI.XRLabel txtSostNasComune;
        private DevExpress.XtraReports.UI.XRLabel txtSostCognome;
        private DevExpress.XtraReports.UI.XRLabel txtSostNome;
        private DevExpress.XtraReports.UI.XRLabel txtSostSesso;
        private DevExpress.XtraReports.UI.XRLabel txtSostDataNasGG;
        private DevExpress.XtraReports.UI.XRLabel txtSostDataNasMM;
        /// <summary>
        /// Filled only when the deceased's Item is the death-record type. The Tribunale boxes below
        /// are filled only for the presumed-death type, so on a filled first page one of the two
        /// groups prints blank.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtSostDeceduto;
        private DevExpress.XtraReports.UI.XRLabel txtDataMorteAA;
        private DevExpress.XtraReports.UI.XRLabel txtProvinciaMorte;
        private DevExpress.XtraReports.UI.XRLabel txtComuneMorte;
        private DevExpress.XtraReports.UI.XRLabel txtDataMorteGG;
        private DevExpress.XtraReports.UI.XRLabel txtDataMorteMM;
        private DevExpress.XtraReports.UI.XRLabel txtTribunaleAssenza;
        private DevExpress.XtraReports.UI.XRLabel txtTribunaleDataAA;
        private DevExpress.XtraReports.UI.XRLabel txtTribunaleSentenza;
        private DevExpress.XtraReports.UI.XRLabel txtTribunaleLuogo;
        private DevExpress.XtraReports.UI.XRLabel txtTribunaleDataGG;
        private DevExpress.XtraReports.UI.XRLabel txtTribunaleDataMM;
        /// <summary>
        /// First heir row. EH2 and EH3 repeat the same layout lower on the page, one row per heir
        /// in list order.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtEH1_CodFis;
        private DevExpress.XtraReports.UI.XRLabel txtEH1_NascitaAA;
        private DevExpress.XtraReports.UI.XRLabel txtEH1_NascitaProv;
        private DevExpress.XtraReports.UI.XRLabel txtEH1_NascitaLuogo;
        private DevExpress.XtraReports.UI.XRLabel txtEH1_Cognome;
        private DevExpress.XtraReports.UI.XRLabel txtEH1_Nome;
        private DevExpress.XtraReports.UI.XRLabel txtEH1_Sesso;
        private DevExpress.XtraReports.UI.XRLabel txtEH1_NascitaGG;
        private DevExpress.XtraReports.UI.XRLabel txtEH1_NascitaMM;
        /// <summary>
        /// Only one of these two flags is filled, chosen by the element name of the Dichiarante
        /// choice.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtEsclusoDichiarante;
        private DevExpress.XtraReports.UI.XRLabel txtFlagInclusoDichiarante;
        private DevExpress.XtraReports.UI.XRLabel txtEH1_GradoParentela;
        private DevExpress.XtraReports.UI.XRLabel txtEH2_GradoParentela;
        private DevExpress.XtraReports.UI.XRLabel txtEH2_CodFis;
        private DevExpress.XtraReports.UI.XRLabel txtEH2_NascitaAA;
        private DevExpress.XtraReports.UI.XRLabel txtEH2_NascitaProv;
        private DevExpress.XtraReports.UI.XRLabel txtEH2_NascitaLuogo;
        private DevExpress.XtraReports.UI.XRLabel txtEH2_Cognome;
        private DevExpress.XtraReports.UI.XRLabel txtEH2_Nome;
        private DevExpress.XtraReports.UI.XRLabel txtEH2_Sesso;
        private DevExpress.XtraReports.UI.XRLabel txtEH2_NascitaGG;
        private DevExpress.XtraReports.UI.XRLabel txtEH2_NascitaMM;
        private DevExpress.XtraReports.UI.XRLabel txtEH3_GradoParentela;
        private DevExpress.XtraReports.UI.XRLabel txtEH3_CodFis;
        private DevExpress.XtraReports.UI.XRLabel txtEH3_NascitaAA;
        private DevExpress.XtraReports.UI.XRLabel txtEH3_NascitaProv;
        private DevExpress.XtraReports.UI.XRLabel txtEH3_Luogo;
        private DevExpress.XtraReports.UI.XRLabel txtEH3_Cognome;
        private DevExpress.XtraReports.UI.XRLabel txtEH3_Nome;
        private DevExpress.XtraReports.UI.XRLabel txtEH3_Sesso;
        private DevExpress.XtraReports.UI.XRLabel txtEH3_NascitaGG;
        private DevExpress.XtraReports.UI.XRLabel txtEH3_NascitaMM;
        /// <summary>
        /// First will registration row. EH5 holds the second, and any further registrations are not
        /// printed.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtEH4_DataGG;
        private DevExpress.XtraReports.UI.XRLabel txtEH4_DataMM;
        private DevExpress.XtraReports.UI.XRLabel txtEH4_DataAA;
        private DevExpress.XtraReports.UI.XRLabel txtEH4_Sottonumero;
        private DevExpress.XtraReports.UI.XRLabel txtEH4_Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEH4_Serie;
        private DevExpress.XtraReports.UI.XRLabel txtEH4_Ufficio;
        private DevExpress.XtraReports.UI.XRLabel txtEH5_DataGG;
        private DevExpress.XtraReports.UI.XRLabel txtEH5_DataMM;
        private DevExpress.XtraReports.UI.XRLabel txtEH5_DataAA;
        private DevExpress.XtraReports.UI.XRLabel txtEH5_Sottonumero;
        private DevExpress.XtraReports.UI.XRLabel txtEH5_Numero;
        private DevExpress.XtraReports.UI.XRLabel txtEH5_Serie;
        private DevExpress.XtraReports.UI.XRLabel txtEH5_Ufficio;
        /// <summary>
        /// On the first module either the no-will box or the will-present box is filled;
        /// continuation modules only set the will-present box.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtFlagNoTestamento;
        private DevExpress.XtraReports.UI.XRLabel txtFlagTestamentoMulti;
        /// <summary>
        /// Module number in the page header, written by SetFields as three digits.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel txtModulo;

        /// <summary>
        /// Must be set before SetFields, which reads the backing field while rebuilding every
        /// label's font. Setting it afterwards leaves labels already restyled unchanged.
        /// </summary>
        public System.Drawing.FontStyle FontStyleText
        {
            get { return m_FontStyleText; }
            set
            {                
                    m_FontStyleText = value;
                
            }
        }

        /// <summary>
        /// Builds the layout only; every data label shows "_" until SetFields runs.
        /// </summary>
        public SRQuadroEH_a()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Compila l'intera struttura della pagina del quadro eh con i dati provenienti dall'oggetto Fornitura instanziato
        /// </summary>
        /// <returns>bool</returns>
        public bool SetFields(Fornitura pFornitura, int pIndexModulo)
        {
            // Stays false unless a branch below gets far enough to set it. A page with no EH
            // section, or whose data throws early, returns false but is still restyled by the loop
            // at the end.
            bool returnValue = false;
            // Mapping below: -1 gives 1 (first module), 0 gives 2, 3 gives 5; any index below -1
            // also gives 1.
            int numeroPagina = pIndexModulo;
            // +1 per la pagina unica iniziale, +1 perchè devo saltare la prima pag all'inizio
            numeroPagina = (numeroPagina < 0 ? 1 : numeroPagina + 2);			

			#region dati frontespizio
            // CODICE FISCALE DEL DEFUNTO
            txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
            // Rebuilds the font with the chosen style, keeping the 12.25 point Arial family and
            // size from the designer.
            txtCodiceFiscaleDeCuius.Font = new Font(txtCodiceFiscaleDeCuius.Font, this.m_FontStyleText);
            // Called with the header band, the label, a name and the length 21, after the text is
            // assigned, as at every tax-code box in this method.
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, txtCodiceFiscaleDeCuius, "CodFisDeCuius", 21);
            // NUMERO DEL MODULO
            txtModulo.Font = new Font(txtModulo.Font, this.m_FontStyleText);
            // "{0:000}" pads to three digits, so page 5 prints as "005"; a value above 999 prints
            // all its digits.
            txtModulo.Text = string.Format("{0:000}", numeroPagina);
            Utils.LabelSpaced(this.Bands, BandKind.PageHeader, txtModulo, "mod", 21);
            #endregion            

            #region dati generali
            // Without an EH section only the two header boxes are filled. Every Detail label keeps
            // "_", which the restyling loop turns into a blank.
            if (pFornitura.Dichiarazione.QuadroEHSpecified)
            {
                // Any exception in the data copy is absorbed by the empty catch, such as a null
                // sub-object, a date string under 4 characters, a failed cast or an enum member
                // without an XmlEnum attribute. Labels filled before the throw keep their values
                // and the rest keep "_".
                try
                {
                    // Local alias for the section; both branches below read from it.
                    Dichiarazione_SUC_TypeQuadroEH quadroEH = pFornitura.Dichiarazione.QuadroEH;

                    // -1 is the only index that reads PrimoModulo. Every other value indexes the
                    // Modulo list, so an index outside it throws and is caught below.
                    if (pIndexModulo == -1)
                    {
                        // If the first module has no section I, nothing in the Detail band is
                        // filled and returnValue stays false.
                        if (quadroEH.PrimoModulo.SezioneI_DichSostSpecified)
                        {
                            // All first-module data comes from this object. A null Presentatore,
                            // DatiDefunto or Dichiarante throws and ends the copy.
                            Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSost primoModulo = quadroEH.PrimoModulo.SezioneI_DichSost;

                            // PRESENTATORE INFO
                            txtDichCodiceFiscale.Text = primoModulo.Presentatore.CodiceFiscale;// campo fisso da 21
                            // Same call as for the header tax code, but with the Detail band,
                            // since this box lives in the Detail area.
                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtDichCodiceFiscale, "CodFisDeDich", 21);
                            txtDichiaranteCognome.Text = primoModulo.Presentatore.Cognome;
                            txtDichiaranteNome.Text = primoModulo.Presentatore.Nome;
                            txtDichiaranteSesso.Text = primoModulo.Presentatore.Sesso.ToString();
                            // Dates are read as day (characters 0-1), month (2-3) and the rest as
                            // year: "01021980" gives "01", "02", "1980". A null date leaves the
                            // three boxes blank; a non-null string under 4 characters throws.
                            if (primoModulo.Presentatore.DataNascita != null)
                            {
                                txtDichNascitaGG.Text = primoModulo.Presentatore.DataNascita.Substring(0, 2);
                                txtDichNascitaMM.Text = primoModulo.Presentatore.DataNascita.Substring(2, 2);
                                txtDichNascitaAA.Text = primoModulo.Presentatore.DataNascita.Substring(4);
                            }

                            txtDichNascitaComune.Text = primoModulo.Presentatore.ComuneNascita;
                            txtDichNascitaProv.Text = primoModulo.Presentatore.ProvinciaNascita;

                            // DATI DEFUNTO per primo modulo
                            txtSostCognome.Text = primoModulo.DatiDefunto.DatiAnagrafici.Cognome;
                            // Same day, month and year split as the presenter's birth date, with
                            // the same null test.
                            if (primoModulo.DatiDefunto.DatiAnagrafici.DataNascita != null)
                            {
                                txtSostDataNasGG.Text = primoModulo.DatiDefunto.DatiAnagrafici.DataNascita.Substring(0, 2);
                                txtSostDataNasMM.Text = primoModulo.DatiDefunto.DatiAnagrafici.DataNascita.Substring(2, 2);
                                txtSostDataNasAA.Text = primoModulo.DatiDefunto.DatiAnagrafici.DataNascita.Substring(4);
                            }
                            txtSostNasComune.Text = primoModulo.DatiDefunto.DatiAnagrafici.ComuneNascita;
                            txtSostNasProvincia.Text = primoModulo.DatiDefunto.DatiAnagrafici.ProvinciaNascita;
                            txtSostNome.Text = primoModulo.DatiDefunto.DatiAnagrafici.Nome;
                            txtSostSesso.Text = primoModulo.DatiDefunto.DatiAnagrafici.Sesso.ToString();
                            // With no Dichiarante item specified, both inclusion boxes keep "_"
                            // and print blank.
                            if (primoModulo.Dichiarante.ItemSpecified)
                            {
                                // ItemElementName records which XML element the choice Item came
                                // from. The same converted value lands in the included box or the
                                // excluded box depending on that element.
                                if (primoModulo.Dichiarante.ItemElementName == ItemChoiceType.PresenzaDichiarante)
                                {
                                    // PRESENTATORE INCLUSO TRA GLI EREDI
                                    txtFlagInclusoDichiarante.Text = Utils.CheckBoolean(Convert.ToSByte(primoModulo.Dichiarante.Item));
                                }
                                else
                                {
                                    // PRESENTATORE NON INCLUSO TRA GLI EREDI
                                    txtEsclusoDichiarante.Text = Utils.CheckBoolean(Convert.ToSByte(primoModulo.Dichiarante.Item));
                                }
                            }

                            // Exact runtime type match. Any Item that is not the presumed-death
                            // type goes to the death branch and is cast there, so a third type
                            // throws InvalidCastException, and a null Item throws on GetType.
                            if (primoModulo.DatiDefunto.Item.GetType() == typeof(Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoMortePresunta))
                            {
                                // DEFUNTO MORTE PRESUNTA
                                Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoMortePresunta datiDefuntoMortePresunta = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoMortePresunta();
                                datiDefuntoMortePresunta = (Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoMortePresunta)primoModulo.DatiDefunto.Item;
                                txtTribunaleAssenza.Text = Utils.CheckBoolean(datiDefuntoMortePresunta.FlagAssenza);

                                if (datiDefuntoMortePresunta.DataDeposito != null)
                                {
                                    txtTribunaleDataGG.Text = datiDefuntoMortePresunta.DataDeposito.Substring(0, 2);
                                    txtTribunaleDataMM.Text = datiDefuntoMortePresunta.DataDeposito.Substring(2, 2);
                                    txtTribunaleDataAA.Text = datiDefuntoMortePresunta.DataDeposito.Substring(4);
                                }

                                // Tribunal name and sentence are copied as given; the three
                                // deposit date boxes stay blank when DataDeposito is null.
                                txtTribunaleLuogo.Text = datiDefuntoMortePresunta.Tribunale;
                                txtTribunaleSentenza.Text = datiDefuntoMortePresunta.Sentenza;
                                datiDefuntoMortePresunta = null;
                            }
                            else
                            {
                                // DEFUNTO DECEDUTO
                                Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoDecesso datiDefuntoDeceduto = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoDecesso();
                                datiDefuntoDeceduto = (Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostDatiDefuntoDecesso)primoModulo.DatiDefunto.Item;

                                txtSostDeceduto.Text = Utils.CheckBoolean(datiDefuntoDeceduto.FlagDeceduto);
                                // Province and comune of death go on the same row as the death
                                // date.
                                txtProvinciaMorte.Text = datiDefuntoDeceduto.Provincia;
                                txtComuneMorte.Text = datiDefuntoDeceduto.Comune;

                                if (datiDefuntoDeceduto.DataDecesso != null)
                                {
                                    txtDataMorteGG.Text = datiDefuntoDeceduto.DataDecesso.Substring(0, 2);
                                    txtDataMorteMM.Text = datiDefuntoDeceduto.DataDecesso.Substring(2, 2);
                                    txtDataMorteAA.Text = datiDefuntoDeceduto.DataDecesso.Substring(4);
                                }
                            }


                            // Counts heirs from 1; only positions 1 to 3 have boxes on this page.
                            int counterEH = 1;
                            //Gestione Eredi - prime tre sezioni
                            foreach (Soggetto2_Type Erede in primoModulo.Eredi)
                            {
                                // Heirs after the third fall to default and are not printed.
                                switch (counterEH)
                                {
                                    #region erede 1
                                    case 1:
                                        // A string Item is treated as the whole name and written
                                        // only to the surname box, so that row's first name, sex
                                        // and birth boxes print blank. Any other Item is cast to
                                        // Dati_Anagrafici_Type.
                                        if (Erede.Item.GetType() == typeof(string))
                                        {
                                            txtEH1_Cognome.Text = (string)Erede.Item;
                                            // Converts the enum value to its XML code. ToString
                                            // gives the member's C# name, GetMember finds that
                                            // member, and the first XmlEnumAttribute's Name is the
                                            // serialized value printed. A member without the
                                            // attribute throws on the [0] index.
                                            txtEH1_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH1_CodFis.Text = Erede.CodiceFiscale;
                                            // Passes the heir label's own name, unlike the header
                                            // calls, which use short names.
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH1_CodFis, "txtEH1_CodFis", 21);
                                        }
                                        else
                                        {
                                            Dati_Anagrafici_Type datiAnagrafici = new Dati_Anagrafici_Type();
                                            // Direct cast, so an Item of any other non-string type
                                            // throws InvalidCastException.
                                            datiAnagrafici = (Dati_Anagrafici_Type)Erede.Item;
                                            txtEH1_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH1_CodFis, "txtEH1_CodFis", 21);
                                            txtEH1_Cognome.Text = datiAnagrafici.Cognome;
                                            txtEH1_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            // The heir's birth date is split without a null test.
                                            // A null or short value throws here, and the copy
                                            // stops for this heir, the later heirs and the will
                                            // data.
                                            txtEH1_NascitaGG.Text = datiAnagrafici.DataNascita.Substring(0, 2);
                                            txtEH1_NascitaMM.Text = datiAnagrafici.DataNascita.Substring(2, 2);
                                            txtEH1_NascitaAA.Text = datiAnagrafici.DataNascita.Substring(4);
                                            txtEH1_NascitaLuogo.Text = datiAnagrafici.ComuneNascita;
                                            txtEH1_NascitaProv.Text = datiAnagrafici.ProvinciaNascita;
                                            txtEH1_Nome.Text = datiAnagrafici.Nome;
                                            txtEH1_Sesso.Text = datiAnagrafici.Sesso.ToString();
                                        }
                                        break;
                                    #endregion
                                    #region erede 2
                                    // Same mapping as the first heir, written into the second row.
                                    case 2:

                                        if (Erede.Item.GetType() == typeof(string))
                                        {
                                            txtEH2_Cognome.Text = (string)Erede.Item;
                                            txtEH2_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH2_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH2_CodFis, "txtEH2_CodFis", 21);
                                        }
                                        else
                                        {
                                            Dati_Anagrafici_Type datiAnagrafici = new Dati_Anagrafici_Type();
                                            datiAnagrafici = (Dati_Anagrafici_Type)Erede.Item;
                                            txtEH2_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH2_CodFis, "txtEH2_CodFis", 21);
                                            txtEH2_Cognome.Text = datiAnagrafici.Cognome;
                                            txtEH2_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH2_NascitaGG.Text = datiAnagrafici.DataNascita.Substring(0, 2);
                                            txtEH2_NascitaMM.Text = datiAnagrafici.DataNascita.Substring(2, 2);
                                            txtEH2_NascitaAA.Text = datiAnagrafici.DataNascita.Substring(4);
                                            txtEH2_NascitaLuogo.Text = datiAnagrafici.ComuneNascita;
                                            txtEH2_NascitaProv.Text = datiAnagrafici.ProvinciaNascita;
                                            txtEH2_Nome.Text = datiAnagrafici.Nome;
                                            txtEH2_Sesso.Text = datiAnagrafici.Sesso.ToString();
                                        }
                                        break;
                                    #endregion
                                    #region erede 3
                                    // Same mapping as the first heir, written into the third row.
                                    case 3:

                                        if (Erede.Item.GetType() == typeof(string))
                                        {
                                            txtEH3_Cognome.Text = (string)Erede.Item;
                                            txtEH3_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH3_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH3_CodFis, "txtEH3_CodFis", 21);
                                        }
                                        else
                                        {
                                            Dati_Anagrafici_Type datiAnagrafici = new Dati_Anagrafici_Type();
                                            datiAnagrafici = (Dati_Anagrafici_Type)Erede.Item;
                                            txtEH3_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH3_CodFis, "txtEH3_CodFis", 21);
                                            txtEH3_Cognome.Text = datiAnagrafici.Cognome;
                                            txtEH3_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH3_NascitaGG.Text = datiAnagrafici.DataNascita.Substring(0, 2);
                                            txtEH3_NascitaMM.Text = datiAnagrafici.DataNascita.Substring(2, 2);
                                            txtEH3_NascitaAA.Text = datiAnagrafici.DataNascita.Substring(4);
                                            txtEH3_Luogo.Text = datiAnagrafici.ComuneNascita;
                                            txtEH3_NascitaProv.Text = datiAnagrafici.ProvinciaNascita;
                                            txtEH3_Nome.Text = datiAnagrafici.Nome;
                                            txtEH3_Sesso.Text = datiAnagrafici.Sesso.ToString();
                                        }
                                        break;
                                    #endregion
                                    default:
                                        break;
                                }
                                // Incremented for every heir, including those past the third, so
                                // later heirs keep landing in default.
                                counterEH += 1;
                            }

                            //Gestione registrazioni Testamenti
                            if (primoModulo.TestamentoSpecified)
                            {
                                // Testamento is an XML choice: an sbyte Item is the no-will flag,
                                // and any other Item is cast to the will-present object with its
                                // registration list.
                                Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamento datiTestamenti = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamento();
                                datiTestamenti = primoModulo.Testamento;

                                // Decided by runtime type alone; a null Item throws on GetType.
                                if (datiTestamenti.Item.GetType() == typeof(sbyte))
                                {
                                    // non presenza di testamento
                                    txtFlagNoTestamento.Text = Utils.CheckBoolean((sbyte)datiTestamenti.Item);

                                }
                                else
                                {
                                    // presenza di testamento
                                    Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamentoPresenzaTestamento presenzaTestamento = new Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamentoPresenzaTestamento();
                                    // FlagTestamento goes into the will-present box, and the
                                    // no-will box keeps "_".
                                    presenzaTestamento = (Dichiarazione_SUC_TypeQuadroEHPrimoModuloSezioneI_DichSostTestamentoPresenzaTestamento)datiTestamenti.Item;
                                    txtFlagTestamentoMulti.Text = Utils.CheckBoolean(presenzaTestamento.FlagTestamento);
                                    // Zero-based, unlike the heir counter: index 0 fills row EH4,
                                    // index 1 fills EH5, and later registrations are ignored.
                                    int countReg = 0;
                                    foreach (EstremiRegistrazione_Type regTestam in presenzaTestamento.RegistrazioneTestamento)
                                    {
                                        #region estremi fino a due testamenti
                                        switch (countReg)
                                        {
                                            case 0:
                                                // DataRegistrazione uses the same day, month and
                                                // year split as the birth dates, without a null
                                                // test.
                                                txtEH4_DataGG.Text = regTestam.DataRegistrazione.Substring(0, 2);
                                                txtEH4_DataMM.Text = regTestam.DataRegistrazione.Substring(2, 2);
                                                txtEH4_DataAA.Text = regTestam.DataRegistrazione.Substring(4);
                                                txtEH4_Numero.Text = regTestam.NumeroRegistrazione;
                                                txtEH4_Serie.Text = regTestam.Serie;
                                                txtEH4_Sottonumero.Text = regTestam.SottonumeroRegistrazione;
                                                txtEH4_Ufficio.Text = regTestam.UfficioDiRegistrazione;
                                                break;
                                            case 1:
                                                txtEH5_DataGG.Text = regTestam.DataRegistrazione.Substring(0, 2);
                                                txtEH5_DataMM.Text = regTestam.DataRegistrazione.Substring(2, 2);
                                                txtEH5_DataAA.Text = regTestam.DataRegistrazione.Substring(4);
                                                txtEH5_Numero.Text = regTestam.NumeroRegistrazione;
                                                txtEH5_Serie.Text = regTestam.Serie;
                                                txtEH5_Sottonumero.Text = regTestam.SottonumeroRegistrazione;
                                                txtEH5_Ufficio.Text = regTestam.UfficioDiRegistrazione;
                                                break;
                                            default:
                                                break;
                                        }
                                        countReg += 1;
                                        #endregion
                                    }
                                }
                            }
                            // Reached only if every step of the first module ran without throwing.
                            returnValue = true;
                        }
                    }
                    else
                    {
                        #region modulo eh diverso da quello con tutti i dati
                        // Continuation modules carry no presenter or deceased data, so those boxes
                        // keep "_" and print blank on these pages.
                        if (quadroEH.Modulo[pIndexModulo].SezioneI_DichSostSpecified)
                        {
                            Dichiarazione_SUC_TypeQuadroEHModuloSezioneI_DichSost altriModuli = quadroEH.Modulo[pIndexModulo].SezioneI_DichSost;                            
                            // Same three-row heir mapping as the first module. This switch has no
                            // default, and heirs past the third match no case.
                            int counterEH = 1;
                            // EREDI

                            foreach (Soggetto2_Type Erede in altriModuli.Eredi)
                            {
                                switch (counterEH)
                                {
                                    #region erede 1
                                    case 1:
                                        if (Erede.Item.GetType() == typeof(string))
                                        {
                                            txtEH1_Cognome.Text = (string)Erede.Item;
                                            txtEH1_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH1_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH1_CodFis, "txtEH1_CodFis", 21);
                                        }
                                        else
                                        {
                                            Dati_Anagrafici_Type datiAnagrafici = new Dati_Anagrafici_Type();
                                            datiAnagrafici = (Dati_Anagrafici_Type)Erede.Item;
                                            txtEH1_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH1_CodFis, "txtEH1_CodFis", 21);
                                            txtEH1_Cognome.Text = datiAnagrafici.Cognome;
                                            txtEH1_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH1_NascitaGG.Text = datiAnagrafici.DataNascita.Substring(0, 2);
                                            txtEH1_NascitaMM.Text = datiAnagrafici.DataNascita.Substring(2, 2);
                                            txtEH1_NascitaAA.Text = datiAnagrafici.DataNascita.Substring(4);
                                            txtEH1_NascitaLuogo.Text = datiAnagrafici.ComuneNascita;
                                            txtEH1_NascitaProv.Text = datiAnagrafici.ProvinciaNascita;
                                            txtEH1_Nome.Text = datiAnagrafici.Nome;
                                            txtEH1_Sesso.Text = datiAnagrafici.Sesso.ToString();
                                        }
                                        break;
                                    #endregion
                                    #region erede 2
                                    case 2:

                                        if (Erede.Item.GetType() == typeof(string))
                                        {
                                            txtEH2_Cognome.Text = (string)Erede.Item;
                                            txtEH2_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH2_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH2_CodFis, "txtEH2_CodFis", 21);
                                        }
                                        else
                                        {
                                            Dati_Anagrafici_Type datiAnagrafici = new Dati_Anagrafici_Type();
                                            datiAnagrafici = (Dati_Anagrafici_Type)Erede.Item;
                                            txtEH2_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH2_CodFis, "txtEH2_CodFis", 21);
                                            txtEH2_Cognome.Text = datiAnagrafici.Cognome;
                                            txtEH2_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH2_NascitaGG.Text = datiAnagrafici.DataNascita.Substring(0, 2);
                                            txtEH2_NascitaMM.Text = datiAnagrafici.DataNascita.Substring(2, 2);
                                            txtEH2_NascitaAA.Text = datiAnagrafici.DataNascita.Substring(4);
                                            txtEH2_NascitaLuogo.Text = datiAnagrafici.ComuneNascita;
                                            txtEH2_NascitaProv.Text = datiAnagrafici.ProvinciaNascita;
                                            txtEH2_Nome.Text = datiAnagrafici.Nome;
                                            txtEH2_Sesso.Text = datiAnagrafici.Sesso.ToString();
                                        }
                                        break;
                                    #endregion
                                    #region erede 3
                                    case 3:

                                        if (Erede.Item.GetType() == typeof(string))
                                        {
                                            txtEH3_Cognome.Text = (string)Erede.Item;
                                            txtEH3_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH3_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH3_CodFis, "txtEH3_CodFis", 21);
                                        }
                                        else
                                        {
                                            Dati_Anagrafici_Type datiAnagrafici = new Dati_Anagrafici_Type();
                                            datiAnagrafici = (Dati_Anagrafici_Type)Erede.Item;
                                            txtEH3_CodFis.Text = Erede.CodiceFiscale;
                                            Utils.LabelSpaced(this.Bands, BandKind.Detail, txtEH3_CodFis, "txtEH3_CodFis", 21);
                                            txtEH3_Cognome.Text = datiAnagrafici.Cognome;
                                            txtEH3_GradoParentela.Text = ((XmlEnumAttribute)typeof(GradoParentela_Type).GetMember(Erede.GradoParentela.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute), false)[0]).Name;
                                            txtEH3_NascitaGG.Text = datiAnagrafici.DataNascita.Substring(0, 2);
                                            txtEH3_NascitaMM.Text = datiAnagrafici.DataNascita.Substring(2, 2);
                                            txtEH3_NascitaAA.Text = datiAnagrafici.DataNascita.Substring(4);
                                            txtEH3_Luogo.Text = datiAnagrafici.ComuneNascita;
                                            txtEH3_NascitaProv.Text = datiAnagrafici.ProvinciaNascita;
                                            txtEH3_Nome.Text = datiAnagrafici.Nome;
                                            txtEH3_Sesso.Text = datiAnagrafici.Sesso.ToString();
                                        }
                                        break;
                                    #endregion
                                }
                                counterEH += 1;
                                // Set inside the loop, so a module with at least one heir reports
                                // true even if the registration step later throws. A module with
                                // no heirs relies on the registration branch for a true result.
                                returnValue = true;
                            }

                            // REGISTRAZIONE TESTAMENTI
                            if (altriModuli.RegistrazioneTestamentoSpecified)
                            {
                                List<EstremiRegistrazione_Type> estremiReg = new List<EstremiRegistrazione_Type>();
                                // Entries are read in list order; the first two fill rows EH4 and
                                // EH5.
                                estremiReg = altriModuli.RegistrazioneTestamento;
                                // presenza di testamento
                                txtFlagTestamentoMulti.Text = Utils.CheckBoolean(Convert.ToSByte(1));
                                int countReg = 0;
                                foreach (EstremiRegistrazione_Type regTestam in estremiReg)
                                {
                                    #region estremi fino a due testamenti
                                    switch (countReg)
                                    {
                                        case 0:
                                            txtEH4_DataGG.Text = regTestam.DataRegistrazione.Substring(0, 2);
                                            txtEH4_DataMM.Text = regTestam.DataRegistrazione.Substring(2, 2);
                                            txtEH4_DataAA.Text = regTestam.DataRegistrazione.Substring(4);
                                            txtEH4_Numero.Text = regTestam.NumeroRegistrazione;
                                            txtEH4_Serie.Text = regTestam.Serie;
                                            txtEH4_Sottonumero.Text = regTestam.SottonumeroRegistrazione;
                                            txtEH4_Ufficio.Text = regTestam.UfficioDiRegistrazione;
                                            break;
                                        case 1:
                                            txtEH5_DataGG.Text = regTestam.DataRegistrazione.Substring(0, 2);
                                            txtEH5_DataMM.Text = regTestam.DataRegistrazione.Substring(2, 2);
                                            txtEH5_DataAA.Text = regTestam.DataRegistrazione.Substring(4);
                                            txtEH5_Numero.Text = regTestam.NumeroRegistrazione;
                                            txtEH5_Serie.Text = regTestam.Serie;
                                            txtEH5_Sottonumero.Text = regTestam.SottonumeroRegistrazione;
                                            txtEH5_Ufficio.Text = regTestam.UfficioDiRegistrazione;
                                            break;
                                        default:
                                            break;
                                    }
                                    countReg += 1;
                                    #endregion
                                }
                                // Reports true for a module with registrations but no heirs.
                                returnValue = true;
                            }
                        }
                        #endregion
                    }
                }
                catch (Exception ex)
                { }
            }
            #endregion
            #region ADEGUAMENTO DIMENSIONE TESTO
            // Runs whether or not any data was copied, and covers only direct children of the
            // Detail band. The two header labels were styled earlier.
            foreach (Object Ctrl in this.Bands[BandKind.Detail].Controls)
            {
                // Exact type comparison, so controls of any other type, including an XRLabel
                // subclass, are left as they are.
                if (Ctrl.GetType() == typeof(XRLabel))
                {
                    XRLabel txt = (XRLabel)Ctrl;
                    // Turns the designer "_" and empty values into a single space so unused boxes
                    // print blank.
                    if (txt.Text == string.Empty || txt.Text == "_")
                    {
                        txt.Text = " ";
                    }

                    // Forces black, overriding the designer's ControlText and the shared style's
                    // ActiveCaption color.
                    txt.ForeColor = System.Drawing.Color.Black;
                    // Keeps each label's family and size and applies FontStyleText.
                    txt.Font = new Font(txt.Font, this.m_FontStyleText);
                    txt.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top;
                    // Measured with the restyled font, before any shrinking. Example: a surname
                    // wider than the 300-wide surname box takes the branch below.
                    int textWidth = TextRenderer.MeasureText(txt.Text, txt.Font).Width;
                    if (textWidth > txt.Width)
                    {
                        txt.WordWrap = true;
                        txt.Multiline = true;
                        txt.CanGrow = true;
                        txt.TextAlignment = TextAlignment.TopLeft;
                        // Drops to 8 point with the same family and style. Word wrap, Multiline
                        // and CanGrow let the text take extra lines instead of being cut off.
                        txt.Font = new Font(txt.Font.Name, 8, this.m_FontStyleText);
                    }

                }
            }			
            #endregion
            // Reports whether data was copied; the page has been restyled either way.
            return returnValue;
        }

        /// <summary>
        /// Disposes the container only on an explicit dispose and when it is non-null, then lets
        /// the base report release its bands and controls.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Codice generato da Progettazione componenti
        /// <summary>
        /// Designer layout. It creates every label, places it in Detail or PageHeader at fixed
        /// coordinates, and gives each data label the text "_" with word wrap off. Heir rows start
        /// about 110 units apart (375, 483, 592), and the two registration rows sit at 756 and 800.
        /// BeginInit and EndInit bracket the property setup. txtModulo gets no text here, and
        /// txtCodiceFiscaleDeCuius starts with its own name; SetFields replaces both.
        /// </summary>
        private void InitializeComponent()
        {
            this.Detail = new DevExpress.XtraReports.UI.DetailBand();
            this.txtFlagTestamentoMulti = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFlagNoTestamento = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH4_DataGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH4_DataMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH4_DataAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH4_Sottonumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH4_Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH4_Serie = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH4_Ufficio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH5_DataGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH5_DataMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH5_DataAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH5_Sottonumero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH5_Numero = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH5_Serie = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH5_Ufficio = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH3_GradoParentela = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH3_CodFis = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH3_NascitaAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH3_NascitaProv = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH3_Luogo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH3_Cognome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH3_Nome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH3_Sesso = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH3_NascitaGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH3_NascitaMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH2_GradoParentela = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH2_CodFis = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH2_NascitaAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH2_NascitaProv = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH2_NascitaLuogo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH2_Cognome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH2_Nome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH2_Sesso = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH2_NascitaGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH2_NascitaMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH1_GradoParentela = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH1_CodFis = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH1_NascitaAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH1_NascitaProv = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH1_NascitaLuogo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH1_Cognome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH1_Nome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH1_Sesso = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH1_NascitaGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEH1_NascitaMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtEsclusoDichiarante = new DevExpress.XtraReports.UI.XRLabel();
            this.txtFlagInclusoDichiarante = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTribunaleAssenza = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTribunaleDataAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTribunaleSentenza = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTribunaleLuogo = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTribunaleDataGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtTribunaleDataMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSostDeceduto = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDataMorteAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtProvinciaMorte = new DevExpress.XtraReports.UI.XRLabel();
            this.txtComuneMorte = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDataMorteGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDataMorteMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSostDataNasAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSostNasProvincia = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSostNasComune = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSostCognome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSostNome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSostSesso = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSostDataNasGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtSostDataNasMM = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichCodiceFiscale = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichNascitaAA = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichNascitaProv = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichNascitaComune = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiaranteCognome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiaranteNome = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichiaranteSesso = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichNascitaGG = new DevExpress.XtraReports.UI.XRLabel();
            this.txtDichNascitaMM = new DevExpress.XtraReports.UI.XRLabel();
            this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
            this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
            this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
            this.xrControlStyle1 = new DevExpress.XtraReports.UI.XRControlStyle();
            ((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtFlagTestamentoMulti,
            this.txtFlagNoTestamento,
            this.txtEH4_DataGG,
            this.txtEH4_DataMM,
            this.txtEH4_DataAA,
            this.txtEH4_Sottonumero,
            this.txtEH4_Numero,
            this.txtEH4_Serie,
            this.txtEH4_Ufficio,
            this.txtEH5_DataGG,
            this.txtEH5_DataMM,
            this.txtEH5_DataAA,
            this.txtEH5_Sottonumero,
            this.txtEH5_Numero,
            this.txtEH5_Serie,
            this.txtEH5_Ufficio,
            this.txtEH3_GradoParentela,
            this.txtEH3_CodFis,
            this.txtEH3_NascitaAA,
            this.txtEH3_NascitaProv,
            this.txtEH3_Luogo,
            this.txtEH3_Cognome,
            this.txtEH3_Nome,
            this.txtEH3_Sesso,
            this.txtEH3_NascitaGG,
            this.txtEH3_NascitaMM,
            this.txtEH2_GradoParentela,
            this.txtEH2_CodFis,
            this.txtEH2_NascitaAA,
            this.txtEH2_NascitaProv,
            this.txtEH2_NascitaLuogo,
            this.txtEH2_Cognome,
            this.txtEH2_Nome,
            this.txtEH2_Sesso,
            this.txtEH2_NascitaGG,
            this.txtEH2_NascitaMM,
            this.txtEH1_GradoParentela,
            this.txtEH1_CodFis,
            this.txtEH1_NascitaAA,
            this.txtEH1_NascitaProv,
            this.txtEH1_NascitaLuogo,
            this.txtEH1_Cognome,
            this.txtEH1_Nome,
            this.txtEH1_Sesso,
            this.txtEH1_NascitaGG,
            this.txtEH1_NascitaMM,
            this.txtEsclusoDichiarante,
            this.txtFlagInclusoDichiarante,
            this.txtTribunaleAssenza,
            this.txtTribunaleDataAA,
            this.txtTribunaleSentenza,
            this.txtTribunaleLuogo,
            this.txtTribunaleDataGG,
            this.txtTribunaleDataMM,
            this.txtSostDeceduto,
            this.txtDataMorteAA,
            this.txtProvinciaMorte,
            this.txtComuneMorte,
            this.txtDataMorteGG,
            this.txtDataMorteMM,
            this.txtSostDataNasAA,
            this.txtSostNasProvincia,
            this.txtSostNasComune,
            this.txtSostCognome,
            this.txtSostNome,
            this.txtSostSesso,
            this.txtSostDataNasGG,
            this.txtSostDataNasMM,
            this.txtDichCodiceFiscale,
            this.txtDichNascitaAA,
            this.txtDichNascitaProv,
            this.txtDichNascitaComune,
            this.txtDichiaranteCognome,
            this.txtDichiaranteNome,
            this.txtDichiaranteSesso,
            this.txtDichNascitaGG,
            this.txtDichNascitaMM});
            this.Detail.Height = 828;
            this.Detail.Name = "Detail";
            this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
            this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            // 
            // txtFlagTestamentoMulti
            // 
            this.txtFlagTestamentoMulti.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtFlagTestamentoMulti.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFlagTestamentoMulti.Location = new System.Drawing.Point(225, 692);
            this.txtFlagTestamentoMulti.Name = "txtFlagTestamentoMulti";
            this.txtFlagTestamentoMulti.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFlagTestamentoMulti.Size = new System.Drawing.Size(25, 25);
            this.txtFlagTestamentoMulti.StyleName = "xrControlStyle1";
            this.txtFlagTestamentoMulti.StylePriority.UseFont = false;
            this.txtFlagTestamentoMulti.StylePriority.UseForeColor = false;
            this.txtFlagTestamentoMulti.StylePriority.UseTextAlignment = false;
            this.txtFlagTestamentoMulti.Text = "_";
            this.txtFlagTestamentoMulti.WordWrap = false;
            // 
            // txtFlagNoTestamento
            // 
            this.txtFlagNoTestamento.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtFlagNoTestamento.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFlagNoTestamento.Location = new System.Drawing.Point(58, 692);
            this.txtFlagNoTestamento.Name = "txtFlagNoTestamento";
            this.txtFlagNoTestamento.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFlagNoTestamento.Size = new System.Drawing.Size(25, 25);
            this.txtFlagNoTestamento.StyleName = "xrControlStyle1";
            this.txtFlagNoTestamento.StylePriority.UseFont = false;
            this.txtFlagNoTestamento.StylePriority.UseForeColor = false;
            this.txtFlagNoTestamento.StylePriority.UseTextAlignment = false;
            this.txtFlagNoTestamento.Text = "_";
            this.txtFlagNoTestamento.WordWrap = false;
            // 
            // txtEH4_DataGG
            // 
            this.txtEH4_DataGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH4_DataGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH4_DataGG.Location = new System.Drawing.Point(592, 758);
            this.txtEH4_DataGG.Name = "txtEH4_DataGG";
            this.txtEH4_DataGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH4_DataGG.Size = new System.Drawing.Size(25, 25);
            this.txtEH4_DataGG.StylePriority.UseFont = false;
            this.txtEH4_DataGG.StylePriority.UseForeColor = false;
            this.txtEH4_DataGG.StylePriority.UseTextAlignment = false;
            this.txtEH4_DataGG.Text = "_";
            this.txtEH4_DataGG.WordWrap = false;
            // 
            // txtEH4_DataMM
            // 
            this.txtEH4_DataMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH4_DataMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH4_DataMM.Location = new System.Drawing.Point(625, 758);
            this.txtEH4_DataMM.Name = "txtEH4_DataMM";
            this.txtEH4_DataMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH4_DataMM.Size = new System.Drawing.Size(25, 25);
            this.txtEH4_DataMM.StylePriority.UseFont = false;
            this.txtEH4_DataMM.StylePriority.UseForeColor = false;
            this.txtEH4_DataMM.StylePriority.UseTextAlignment = false;
            this.txtEH4_DataMM.Text = "_";
            this.txtEH4_DataMM.WordWrap = false;
            // 
            // txtEH4_DataAA
            // 
            this.txtEH4_DataAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH4_DataAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH4_DataAA.Location = new System.Drawing.Point(658, 758);
            this.txtEH4_DataAA.Name = "txtEH4_DataAA";
            this.txtEH4_DataAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH4_DataAA.Size = new System.Drawing.Size(40, 25);
            this.txtEH4_DataAA.StylePriority.UseFont = false;
            this.txtEH4_DataAA.StylePriority.UseForeColor = false;
            this.txtEH4_DataAA.StylePriority.UseTextAlignment = false;
            this.txtEH4_DataAA.Text = "_";
            this.txtEH4_DataAA.WordWrap = false;
            // 
            // txtEH4_Sottonumero
            // 
            this.txtEH4_Sottonumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH4_Sottonumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH4_Sottonumero.Location = new System.Drawing.Point(433, 756);
            this.txtEH4_Sottonumero.Name = "txtEH4_Sottonumero";
            this.txtEH4_Sottonumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH4_Sottonumero.Size = new System.Drawing.Size(83, 25);
            this.txtEH4_Sottonumero.StylePriority.UseFont = false;
            this.txtEH4_Sottonumero.StylePriority.UseForeColor = false;
            this.txtEH4_Sottonumero.StylePriority.UseTextAlignment = false;
            this.txtEH4_Sottonumero.Text = "_";
            this.txtEH4_Sottonumero.WordWrap = false;
            // 
            // txtEH4_Numero
            // 
            this.txtEH4_Numero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH4_Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH4_Numero.Location = new System.Drawing.Point(292, 756);
            this.txtEH4_Numero.Name = "txtEH4_Numero";
            this.txtEH4_Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH4_Numero.Size = new System.Drawing.Size(83, 25);
            this.txtEH4_Numero.StylePriority.UseFont = false;
            this.txtEH4_Numero.StylePriority.UseForeColor = false;
            this.txtEH4_Numero.StylePriority.UseTextAlignment = false;
            this.txtEH4_Numero.Text = "_";
            this.txtEH4_Numero.WordWrap = false;
            // 
            // txtEH4_Serie
            // 
            this.txtEH4_Serie.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH4_Serie.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH4_Serie.Location = new System.Drawing.Point(192, 756);
            this.txtEH4_Serie.Name = "txtEH4_Serie";
            this.txtEH4_Serie.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH4_Serie.Size = new System.Drawing.Size(50, 25);
            this.txtEH4_Serie.StylePriority.UseFont = false;
            this.txtEH4_Serie.StylePriority.UseForeColor = false;
            this.txtEH4_Serie.StylePriority.UseTextAlignment = false;
            this.txtEH4_Serie.Text = "_";
            this.txtEH4_Serie.WordWrap = false;
            // 
            // txtEH4_Ufficio
            // 
            this.txtEH4_Ufficio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH4_Ufficio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH4_Ufficio.Location = new System.Drawing.Point(58, 756);
            this.txtEH4_Ufficio.Name = "txtEH4_Ufficio";
            this.txtEH4_Ufficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH4_Ufficio.Size = new System.Drawing.Size(67, 25);
            this.txtEH4_Ufficio.StylePriority.UseFont = false;
            this.txtEH4_Ufficio.StylePriority.UseForeColor = false;
            this.txtEH4_Ufficio.StylePriority.UseTextAlignment = false;
            this.txtEH4_Ufficio.Text = "_";
            this.txtEH4_Ufficio.WordWrap = false;
            // 
            // txtEH5_DataGG
            // 
            this.txtEH5_DataGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH5_DataGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH5_DataGG.Location = new System.Drawing.Point(592, 803);
            this.txtEH5_DataGG.Name = "txtEH5_DataGG";
            this.txtEH5_DataGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH5_DataGG.Size = new System.Drawing.Size(25, 25);
            this.txtEH5_DataGG.StylePriority.UseFont = false;
            this.txtEH5_DataGG.StylePriority.UseForeColor = false;
            this.txtEH5_DataGG.StylePriority.UseTextAlignment = false;
            this.txtEH5_DataGG.Text = "_";
            this.txtEH5_DataGG.WordWrap = false;
            // 
            // txtEH5_DataMM
            // 
            this.txtEH5_DataMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH5_DataMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH5_DataMM.Location = new System.Drawing.Point(625, 803);
            this.txtEH5_DataMM.Name = "txtEH5_DataMM";
            this.txtEH5_DataMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH5_DataMM.Size = new System.Drawing.Size(25, 25);
            this.txtEH5_DataMM.StylePriority.UseFont = false;
            this.txtEH5_DataMM.StylePriority.UseForeColor = false;
            this.txtEH5_DataMM.StylePriority.UseTextAlignment = false;
            this.txtEH5_DataMM.Text = "_";
            this.txtEH5_DataMM.WordWrap = false;
            // 
            // txtEH5_DataAA
            // 
            this.txtEH5_DataAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH5_DataAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH5_DataAA.Location = new System.Drawing.Point(658, 803);
            this.txtEH5_DataAA.Name = "txtEH5_DataAA";
            this.txtEH5_DataAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH5_DataAA.Size = new System.Drawing.Size(40, 25);
            this.txtEH5_DataAA.StylePriority.UseFont = false;
            this.txtEH5_DataAA.StylePriority.UseForeColor = false;
            this.txtEH5_DataAA.StylePriority.UseTextAlignment = false;
            this.txtEH5_DataAA.Text = "_";
            this.txtEH5_DataAA.WordWrap = false;
            // 
            // txtEH5_Sottonumero
            // 
            this.txtEH5_Sottonumero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH5_Sottonumero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH5_Sottonumero.Location = new System.Drawing.Point(433, 800);
            this.txtEH5_Sottonumero.Name = "txtEH5_Sottonumero";
            this.txtEH5_Sottonumero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH5_Sottonumero.Size = new System.Drawing.Size(83, 25);
            this.txtEH5_Sottonumero.StylePriority.UseFont = false;
            this.txtEH5_Sottonumero.StylePriority.UseForeColor = false;
            this.txtEH5_Sottonumero.StylePriority.UseTextAlignment = false;
            this.txtEH5_Sottonumero.Text = "_";
            this.txtEH5_Sottonumero.WordWrap = false;
            // 
            // txtEH5_Numero
            // 
            this.txtEH5_Numero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH5_Numero.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH5_Numero.Location = new System.Drawing.Point(292, 800);
            this.txtEH5_Numero.Name = "txtEH5_Numero";
            this.txtEH5_Numero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH5_Numero.Size = new System.Drawing.Size(83, 25);
            this.txtEH5_Numero.StylePriority.UseFont = false;
            this.txtEH5_Numero.StylePriority.UseForeColor = false;
            this.txtEH5_Numero.StylePriority.UseTextAlignment = false;
            this.txtEH5_Numero.Text = "_";
            this.txtEH5_Numero.WordWrap = false;
            // 
            // txtEH5_Serie
            // 
            this.txtEH5_Serie.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH5_Serie.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH5_Serie.Location = new System.Drawing.Point(192, 800);
            this.txtEH5_Serie.Name = "txtEH5_Serie";
            this.txtEH5_Serie.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH5_Serie.Size = new System.Drawing.Size(50, 25);
            this.txtEH5_Serie.StylePriority.UseFont = false;
            this.txtEH5_Serie.StylePriority.UseForeColor = false;
            this.txtEH5_Serie.StylePriority.UseTextAlignment = false;
            this.txtEH5_Serie.Text = "_";
            this.txtEH5_Serie.WordWrap = false;
            // 
            // txtEH5_Ufficio
            // 
            this.txtEH5_Ufficio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH5_Ufficio.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH5_Ufficio.Location = new System.Drawing.Point(58, 800);
            this.txtEH5_Ufficio.Name = "txtEH5_Ufficio";
            this.txtEH5_Ufficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH5_Ufficio.Size = new System.Drawing.Size(67, 25);
            this.txtEH5_Ufficio.StylePriority.UseFont = false;
            this.txtEH5_Ufficio.StylePriority.UseForeColor = false;
            this.txtEH5_Ufficio.StylePriority.UseTextAlignment = false;
            this.txtEH5_Ufficio.Text = "_";
            this.txtEH5_Ufficio.WordWrap = false;
            // 
            // txtEH3_GradoParentela
            // 
            this.txtEH3_GradoParentela.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH3_GradoParentela.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH3_GradoParentela.Location = new System.Drawing.Point(600, 658);
            this.txtEH3_GradoParentela.Name = "txtEH3_GradoParentela";
            this.txtEH3_GradoParentela.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH3_GradoParentela.Size = new System.Drawing.Size(67, 25);
            this.txtEH3_GradoParentela.StyleName = "xrControlStyle1";
            this.txtEH3_GradoParentela.StylePriority.UseFont = false;
            this.txtEH3_GradoParentela.StylePriority.UseForeColor = false;
            this.txtEH3_GradoParentela.StylePriority.UseTextAlignment = false;
            this.txtEH3_GradoParentela.Text = "_";
            this.txtEH3_GradoParentela.WordWrap = false;
            // 
            // txtEH3_CodFis
            // 
            this.txtEH3_CodFis.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH3_CodFis.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH3_CodFis.Location = new System.Drawing.Point(225, 658);
            this.txtEH3_CodFis.Name = "txtEH3_CodFis";
            this.txtEH3_CodFis.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH3_CodFis.Size = new System.Drawing.Size(333, 25);
            this.txtEH3_CodFis.StyleName = "xrControlStyle1";
            this.txtEH3_CodFis.StylePriority.UseFont = false;
            this.txtEH3_CodFis.StylePriority.UseForeColor = false;
            this.txtEH3_CodFis.StylePriority.UseTextAlignment = false;
            this.txtEH3_CodFis.Text = "_";
            this.txtEH3_CodFis.WordWrap = false;
            // 
            // txtEH3_NascitaAA
            // 
            this.txtEH3_NascitaAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH3_NascitaAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH3_NascitaAA.Location = new System.Drawing.Point(142, 629);
            this.txtEH3_NascitaAA.Name = "txtEH3_NascitaAA";
            this.txtEH3_NascitaAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH3_NascitaAA.Size = new System.Drawing.Size(42, 25);
            this.txtEH3_NascitaAA.StyleName = "xrControlStyle1";
            this.txtEH3_NascitaAA.StylePriority.UseFont = false;
            this.txtEH3_NascitaAA.StylePriority.UseForeColor = false;
            this.txtEH3_NascitaAA.StylePriority.UseTextAlignment = false;
            this.txtEH3_NascitaAA.Text = "_";
            this.txtEH3_NascitaAA.WordWrap = false;
            // 
            // txtEH3_NascitaProv
            // 
            this.txtEH3_NascitaProv.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH3_NascitaProv.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH3_NascitaProv.Location = new System.Drawing.Point(58, 658);
            this.txtEH3_NascitaProv.Name = "txtEH3_NascitaProv";
            this.txtEH3_NascitaProv.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH3_NascitaProv.Size = new System.Drawing.Size(83, 25);
            this.txtEH3_NascitaProv.StyleName = "xrControlStyle1";
            this.txtEH3_NascitaProv.StylePriority.UseFont = false;
            this.txtEH3_NascitaProv.StylePriority.UseForeColor = false;
            this.txtEH3_NascitaProv.StylePriority.UseTextAlignment = false;
            this.txtEH3_NascitaProv.Text = "_";
            this.txtEH3_NascitaProv.WordWrap = false;
            // 
            // txtEH3_Luogo
            // 
            this.txtEH3_Luogo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH3_Luogo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH3_Luogo.Location = new System.Drawing.Point(225, 625);
            this.txtEH3_Luogo.Name = "txtEH3_Luogo";
            this.txtEH3_Luogo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH3_Luogo.Size = new System.Drawing.Size(433, 25);
            this.txtEH3_Luogo.StyleName = "xrControlStyle1";
            this.txtEH3_Luogo.StylePriority.UseFont = false;
            this.txtEH3_Luogo.StylePriority.UseForeColor = false;
            this.txtEH3_Luogo.StylePriority.UseTextAlignment = false;
            this.txtEH3_Luogo.Text = "_";
            this.txtEH3_Luogo.WordWrap = false;
            // 
            // txtEH3_Cognome
            // 
            this.txtEH3_Cognome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH3_Cognome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH3_Cognome.Location = new System.Drawing.Point(58, 592);
            this.txtEH3_Cognome.Name = "txtEH3_Cognome";
            this.txtEH3_Cognome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH3_Cognome.Size = new System.Drawing.Size(300, 25);
            this.txtEH3_Cognome.StyleName = "xrControlStyle1";
            this.txtEH3_Cognome.StylePriority.UseFont = false;
            this.txtEH3_Cognome.StylePriority.UseForeColor = false;
            this.txtEH3_Cognome.StylePriority.UseTextAlignment = false;
            this.txtEH3_Cognome.Text = "_";
            this.txtEH3_Cognome.WordWrap = false;
            // 
            // txtEH3_Nome
            // 
            this.txtEH3_Nome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH3_Nome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH3_Nome.Location = new System.Drawing.Point(375, 592);
            this.txtEH3_Nome.Name = "txtEH3_Nome";
            this.txtEH3_Nome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH3_Nome.Size = new System.Drawing.Size(283, 25);
            this.txtEH3_Nome.StyleName = "xrControlStyle1";
            this.txtEH3_Nome.StylePriority.UseFont = false;
            this.txtEH3_Nome.StylePriority.UseForeColor = false;
            this.txtEH3_Nome.StylePriority.UseTextAlignment = false;
            this.txtEH3_Nome.Text = "_";
            this.txtEH3_Nome.WordWrap = false;
            // 
            // txtEH3_Sesso
            // 
            this.txtEH3_Sesso.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH3_Sesso.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH3_Sesso.Location = new System.Drawing.Point(683, 592);
            this.txtEH3_Sesso.Name = "txtEH3_Sesso";
            this.txtEH3_Sesso.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH3_Sesso.Size = new System.Drawing.Size(15, 25);
            this.txtEH3_Sesso.StyleName = "xrControlStyle1";
            this.txtEH3_Sesso.StylePriority.UseFont = false;
            this.txtEH3_Sesso.StylePriority.UseForeColor = false;
            this.txtEH3_Sesso.StylePriority.UseTextAlignment = false;
            this.txtEH3_Sesso.Text = "_";
            this.txtEH3_Sesso.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
            this.txtEH3_Sesso.WordWrap = false;
            // 
            // txtEH3_NascitaGG
            // 
            this.txtEH3_NascitaGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH3_NascitaGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH3_NascitaGG.Location = new System.Drawing.Point(67, 629);
            this.txtEH3_NascitaGG.Name = "txtEH3_NascitaGG";
            this.txtEH3_NascitaGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH3_NascitaGG.Size = new System.Drawing.Size(25, 25);
            this.txtEH3_NascitaGG.StyleName = "xrControlStyle1";
            this.txtEH3_NascitaGG.StylePriority.UseFont = false;
            this.txtEH3_NascitaGG.StylePriority.UseForeColor = false;
            this.txtEH3_NascitaGG.StylePriority.UseTextAlignment = false;
            this.txtEH3_NascitaGG.Text = "_";
            this.txtEH3_NascitaGG.WordWrap = false;
            // 
            // txtEH3_NascitaMM
            // 
            this.txtEH3_NascitaMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH3_NascitaMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH3_NascitaMM.Location = new System.Drawing.Point(100, 629);
            this.txtEH3_NascitaMM.Name = "txtEH3_NascitaMM";
            this.txtEH3_NascitaMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH3_NascitaMM.Size = new System.Drawing.Size(25, 25);
            this.txtEH3_NascitaMM.StyleName = "xrControlStyle1";
            this.txtEH3_NascitaMM.StylePriority.UseFont = false;
            this.txtEH3_NascitaMM.StylePriority.UseForeColor = false;
            this.txtEH3_NascitaMM.StylePriority.UseTextAlignment = false;
            this.txtEH3_NascitaMM.Text = "_";
            this.txtEH3_NascitaMM.WordWrap = false;
            // 
            // txtEH2_GradoParentela
            // 
            this.txtEH2_GradoParentela.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH2_GradoParentela.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH2_GradoParentela.Location = new System.Drawing.Point(600, 549);
            this.txtEH2_GradoParentela.Name = "txtEH2_GradoParentela";
            this.txtEH2_GradoParentela.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH2_GradoParentela.Size = new System.Drawing.Size(67, 25);
            this.txtEH2_GradoParentela.StyleName = "xrControlStyle1";
            this.txtEH2_GradoParentela.StylePriority.UseFont = false;
            this.txtEH2_GradoParentela.StylePriority.UseForeColor = false;
            this.txtEH2_GradoParentela.StylePriority.UseTextAlignment = false;
            this.txtEH2_GradoParentela.Text = "_";
            this.txtEH2_GradoParentela.WordWrap = false;
            // 
            // txtEH2_CodFis
            // 
            this.txtEH2_CodFis.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH2_CodFis.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH2_CodFis.Location = new System.Drawing.Point(225, 549);
            this.txtEH2_CodFis.Name = "txtEH2_CodFis";
            this.txtEH2_CodFis.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH2_CodFis.Size = new System.Drawing.Size(333, 25);
            this.txtEH2_CodFis.StyleName = "xrControlStyle1";
            this.txtEH2_CodFis.StylePriority.UseFont = false;
            this.txtEH2_CodFis.StylePriority.UseForeColor = false;
            this.txtEH2_CodFis.StylePriority.UseTextAlignment = false;
            this.txtEH2_CodFis.Text = "_";
            this.txtEH2_CodFis.WordWrap = false;
            // 
            // txtEH2_NascitaAA
            // 
            this.txtEH2_NascitaAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH2_NascitaAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH2_NascitaAA.Location = new System.Drawing.Point(142, 521);
            this.txtEH2_NascitaAA.Name = "txtEH2_NascitaAA";
            this.txtEH2_NascitaAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH2_NascitaAA.Size = new System.Drawing.Size(42, 25);
            this.txtEH2_NascitaAA.StyleName = "xrControlStyle1";
            this.txtEH2_NascitaAA.StylePriority.UseFont = false;
            this.txtEH2_NascitaAA.StylePriority.UseForeColor = false;
            this.txtEH2_NascitaAA.StylePriority.UseTextAlignment = false;
            this.txtEH2_NascitaAA.Text = "_";
            this.txtEH2_NascitaAA.WordWrap = false;
            // 
            // txtEH2_NascitaProv
            // 
            this.txtEH2_NascitaProv.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH2_NascitaProv.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH2_NascitaProv.Location = new System.Drawing.Point(58, 549);
            this.txtEH2_NascitaProv.Name = "txtEH2_NascitaProv";
            this.txtEH2_NascitaProv.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH2_NascitaProv.Size = new System.Drawing.Size(83, 25);
            this.txtEH2_NascitaProv.StyleName = "xrControlStyle1";
            this.txtEH2_NascitaProv.StylePriority.UseFont = false;
            this.txtEH2_NascitaProv.StylePriority.UseForeColor = false;
            this.txtEH2_NascitaProv.StylePriority.UseTextAlignment = false;
            this.txtEH2_NascitaProv.Text = "_";
            this.txtEH2_NascitaProv.WordWrap = false;
            // 
            // txtEH2_NascitaLuogo
            // 
            this.txtEH2_NascitaLuogo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH2_NascitaLuogo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH2_NascitaLuogo.Location = new System.Drawing.Point(225, 517);
            this.txtEH2_NascitaLuogo.Name = "txtEH2_NascitaLuogo";
            this.txtEH2_NascitaLuogo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH2_NascitaLuogo.Size = new System.Drawing.Size(433, 25);
            this.txtEH2_NascitaLuogo.StyleName = "xrControlStyle1";
            this.txtEH2_NascitaLuogo.StylePriority.UseFont = false;
            this.txtEH2_NascitaLuogo.StylePriority.UseForeColor = false;
            this.txtEH2_NascitaLuogo.StylePriority.UseTextAlignment = false;
            this.txtEH2_NascitaLuogo.Text = "_";
            this.txtEH2_NascitaLuogo.WordWrap = false;
            // 
            // txtEH2_Cognome
            // 
            this.txtEH2_Cognome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH2_Cognome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH2_Cognome.Location = new System.Drawing.Point(58, 483);
            this.txtEH2_Cognome.Name = "txtEH2_Cognome";
            this.txtEH2_Cognome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH2_Cognome.Size = new System.Drawing.Size(300, 25);
            this.txtEH2_Cognome.StyleName = "xrControlStyle1";
            this.txtEH2_Cognome.StylePriority.UseFont = false;
            this.txtEH2_Cognome.StylePriority.UseForeColor = false;
            this.txtEH2_Cognome.StylePriority.UseTextAlignment = false;
            this.txtEH2_Cognome.Text = "_";
            this.txtEH2_Cognome.WordWrap = false;
            // 
            // txtEH2_Nome
            // 
            this.txtEH2_Nome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH2_Nome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH2_Nome.Location = new System.Drawing.Point(375, 483);
            this.txtEH2_Nome.Name = "txtEH2_Nome";
            this.txtEH2_Nome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH2_Nome.Size = new System.Drawing.Size(283, 25);
            this.txtEH2_Nome.StyleName = "xrControlStyle1";
            this.txtEH2_Nome.StylePriority.UseFont = false;
            this.txtEH2_Nome.StylePriority.UseForeColor = false;
            this.txtEH2_Nome.StylePriority.UseTextAlignment = false;
            this.txtEH2_Nome.Text = "_";
            this.txtEH2_Nome.WordWrap = false;
            // 
            // txtEH2_Sesso
            // 
            this.txtEH2_Sesso.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH2_Sesso.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH2_Sesso.Location = new System.Drawing.Point(683, 483);
            this.txtEH2_Sesso.Name = "txtEH2_Sesso";
            this.txtEH2_Sesso.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH2_Sesso.Size = new System.Drawing.Size(15, 25);
            this.txtEH2_Sesso.StyleName = "xrControlStyle1";
            this.txtEH2_Sesso.StylePriority.UseFont = false;
            this.txtEH2_Sesso.StylePriority.UseForeColor = false;
            this.txtEH2_Sesso.StylePriority.UseTextAlignment = false;
            this.txtEH2_Sesso.Text = "_";
            this.txtEH2_Sesso.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
            this.txtEH2_Sesso.WordWrap = false;
            // 
            // txtEH2_NascitaGG
            // 
            this.txtEH2_NascitaGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH2_NascitaGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH2_NascitaGG.Location = new System.Drawing.Point(67, 521);
            this.txtEH2_NascitaGG.Name = "txtEH2_NascitaGG";
            this.txtEH2_NascitaGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH2_NascitaGG.Size = new System.Drawing.Size(25, 25);
            this.txtEH2_NascitaGG.StyleName = "xrControlStyle1";
            this.txtEH2_NascitaGG.StylePriority.UseFont = false;
            this.txtEH2_NascitaGG.StylePriority.UseForeColor = false;
            this.txtEH2_NascitaGG.StylePriority.UseTextAlignment = false;
            this.txtEH2_NascitaGG.Text = "_";
            this.txtEH2_NascitaGG.WordWrap = false;
            // 
            // txtEH2_NascitaMM
            // 
            this.txtEH2_NascitaMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH2_NascitaMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH2_NascitaMM.Location = new System.Drawing.Point(100, 521);
            this.txtEH2_NascitaMM.Name = "txtEH2_NascitaMM";
            this.txtEH2_NascitaMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH2_NascitaMM.Size = new System.Drawing.Size(25, 25);
            this.txtEH2_NascitaMM.StyleName = "xrControlStyle1";
            this.txtEH2_NascitaMM.StylePriority.UseFont = false;
            this.txtEH2_NascitaMM.StylePriority.UseForeColor = false;
            this.txtEH2_NascitaMM.StylePriority.UseTextAlignment = false;
            this.txtEH2_NascitaMM.Text = "_";
            this.txtEH2_NascitaMM.WordWrap = false;
            // 
            // txtEH1_GradoParentela
            // 
            this.txtEH1_GradoParentela.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH1_GradoParentela.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH1_GradoParentela.Location = new System.Drawing.Point(600, 439);
            this.txtEH1_GradoParentela.Name = "txtEH1_GradoParentela";
            this.txtEH1_GradoParentela.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH1_GradoParentela.Size = new System.Drawing.Size(67, 25);
            this.txtEH1_GradoParentela.StyleName = "xrControlStyle1";
            this.txtEH1_GradoParentela.StylePriority.UseFont = false;
            this.txtEH1_GradoParentela.StylePriority.UseForeColor = false;
            this.txtEH1_GradoParentela.StylePriority.UseTextAlignment = false;
            this.txtEH1_GradoParentela.Text = "_";
            this.txtEH1_GradoParentela.WordWrap = false;
            // 
            // txtEH1_CodFis
            // 
            this.txtEH1_CodFis.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH1_CodFis.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH1_CodFis.Location = new System.Drawing.Point(225, 439);
            this.txtEH1_CodFis.Name = "txtEH1_CodFis";
            this.txtEH1_CodFis.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH1_CodFis.Size = new System.Drawing.Size(333, 25);
            this.txtEH1_CodFis.StyleName = "xrControlStyle1";
            this.txtEH1_CodFis.StylePriority.UseFont = false;
            this.txtEH1_CodFis.StylePriority.UseForeColor = false;
            this.txtEH1_CodFis.StylePriority.UseTextAlignment = false;
            this.txtEH1_CodFis.Text = "_";
            this.txtEH1_CodFis.WordWrap = false;
            // 
            // txtEH1_NascitaAA
            // 
            this.txtEH1_NascitaAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH1_NascitaAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH1_NascitaAA.Location = new System.Drawing.Point(142, 412);
            this.txtEH1_NascitaAA.Name = "txtEH1_NascitaAA";
            this.txtEH1_NascitaAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH1_NascitaAA.Size = new System.Drawing.Size(42, 25);
            this.txtEH1_NascitaAA.StyleName = "xrControlStyle1";
            this.txtEH1_NascitaAA.StylePriority.UseFont = false;
            this.txtEH1_NascitaAA.StylePriority.UseForeColor = false;
            this.txtEH1_NascitaAA.StylePriority.UseTextAlignment = false;
            this.txtEH1_NascitaAA.Text = "_";
            this.txtEH1_NascitaAA.WordWrap = false;
            // 
            // txtEH1_NascitaProv
            // 
            this.txtEH1_NascitaProv.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH1_NascitaProv.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH1_NascitaProv.Location = new System.Drawing.Point(58, 439);
            this.txtEH1_NascitaProv.Name = "txtEH1_NascitaProv";
            this.txtEH1_NascitaProv.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH1_NascitaProv.Size = new System.Drawing.Size(83, 25);
            this.txtEH1_NascitaProv.StyleName = "xrControlStyle1";
            this.txtEH1_NascitaProv.StylePriority.UseFont = false;
            this.txtEH1_NascitaProv.StylePriority.UseForeColor = false;
            this.txtEH1_NascitaProv.StylePriority.UseTextAlignment = false;
            this.txtEH1_NascitaProv.Text = "_";
            this.txtEH1_NascitaProv.WordWrap = false;
            // 
            // txtEH1_NascitaLuogo
            // 
            this.txtEH1_NascitaLuogo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH1_NascitaLuogo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH1_NascitaLuogo.Location = new System.Drawing.Point(225, 408);
            this.txtEH1_NascitaLuogo.Name = "txtEH1_NascitaLuogo";
            this.txtEH1_NascitaLuogo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH1_NascitaLuogo.Size = new System.Drawing.Size(433, 25);
            this.txtEH1_NascitaLuogo.StyleName = "xrControlStyle1";
            this.txtEH1_NascitaLuogo.StylePriority.UseFont = false;
            this.txtEH1_NascitaLuogo.StylePriority.UseForeColor = false;
            this.txtEH1_NascitaLuogo.StylePriority.UseTextAlignment = false;
            this.txtEH1_NascitaLuogo.Text = "_";
            this.txtEH1_NascitaLuogo.WordWrap = false;
            // 
            // txtEH1_Cognome
            // 
            this.txtEH1_Cognome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH1_Cognome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH1_Cognome.Location = new System.Drawing.Point(58, 375);
            this.txtEH1_Cognome.Name = "txtEH1_Cognome";
            this.txtEH1_Cognome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH1_Cognome.Size = new System.Drawing.Size(300, 25);
            this.txtEH1_Cognome.StyleName = "xrControlStyle1";
            this.txtEH1_Cognome.StylePriority.UseFont = false;
            this.txtEH1_Cognome.StylePriority.UseForeColor = false;
            this.txtEH1_Cognome.StylePriority.UseTextAlignment = false;
            this.txtEH1_Cognome.Text = "_";
            this.txtEH1_Cognome.WordWrap = false;
            // 
            // txtEH1_Nome
            // 
            this.txtEH1_Nome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH1_Nome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH1_Nome.Location = new System.Drawing.Point(375, 375);
            this.txtEH1_Nome.Name = "txtEH1_Nome";
            this.txtEH1_Nome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH1_Nome.Size = new System.Drawing.Size(283, 25);
            this.txtEH1_Nome.StyleName = "xrControlStyle1";
            this.txtEH1_Nome.StylePriority.UseFont = false;
            this.txtEH1_Nome.StylePriority.UseForeColor = false;
            this.txtEH1_Nome.StylePriority.UseTextAlignment = false;
            this.txtEH1_Nome.Text = "_";
            this.txtEH1_Nome.WordWrap = false;
            // 
            // txtEH1_Sesso
            // 
            this.txtEH1_Sesso.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH1_Sesso.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH1_Sesso.Location = new System.Drawing.Point(683, 375);
            this.txtEH1_Sesso.Name = "txtEH1_Sesso";
            this.txtEH1_Sesso.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH1_Sesso.Size = new System.Drawing.Size(15, 25);
            this.txtEH1_Sesso.StyleName = "xrControlStyle1";
            this.txtEH1_Sesso.StylePriority.UseFont = false;
            this.txtEH1_Sesso.StylePriority.UseForeColor = false;
            this.txtEH1_Sesso.StylePriority.UseTextAlignment = false;
            this.txtEH1_Sesso.Text = "_";
            this.txtEH1_Sesso.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
            this.txtEH1_Sesso.WordWrap = false;
            // 
            // txtEH1_NascitaGG
            // 
            this.txtEH1_NascitaGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH1_NascitaGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH1_NascitaGG.Location = new System.Drawing.Point(67, 412);
            this.txtEH1_NascitaGG.Name = "txtEH1_NascitaGG";
            this.txtEH1_NascitaGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH1_NascitaGG.Size = new System.Drawing.Size(25, 25);
            this.txtEH1_NascitaGG.StyleName = "xrControlStyle1";
            this.txtEH1_NascitaGG.StylePriority.UseFont = false;
            this.txtEH1_NascitaGG.StylePriority.UseForeColor = false;
            this.txtEH1_NascitaGG.StylePriority.UseTextAlignment = false;
            this.txtEH1_NascitaGG.Text = "_";
            this.txtEH1_NascitaGG.WordWrap = false;
            // 
            // txtEH1_NascitaMM
            // 
            this.txtEH1_NascitaMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEH1_NascitaMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEH1_NascitaMM.Location = new System.Drawing.Point(100, 412);
            this.txtEH1_NascitaMM.Name = "txtEH1_NascitaMM";
            this.txtEH1_NascitaMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEH1_NascitaMM.Size = new System.Drawing.Size(25, 25);
            this.txtEH1_NascitaMM.StyleName = "xrControlStyle1";
            this.txtEH1_NascitaMM.StylePriority.UseFont = false;
            this.txtEH1_NascitaMM.StylePriority.UseForeColor = false;
            this.txtEH1_NascitaMM.StylePriority.UseTextAlignment = false;
            this.txtEH1_NascitaMM.Text = "_";
            this.txtEH1_NascitaMM.WordWrap = false;
            // 
            // txtEsclusoDichiarante
            // 
            this.txtEsclusoDichiarante.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtEsclusoDichiarante.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtEsclusoDichiarante.Location = new System.Drawing.Point(487, 336);
            this.txtEsclusoDichiarante.Name = "txtEsclusoDichiarante";
            this.txtEsclusoDichiarante.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtEsclusoDichiarante.Size = new System.Drawing.Size(25, 25);
            this.txtEsclusoDichiarante.StyleName = "xrControlStyle1";
            this.txtEsclusoDichiarante.StylePriority.UseFont = false;
            this.txtEsclusoDichiarante.StylePriority.UseForeColor = false;
            this.txtEsclusoDichiarante.StylePriority.UseTextAlignment = false;
            this.txtEsclusoDichiarante.Text = "_";
            this.txtEsclusoDichiarante.WordWrap = false;
            // 
            // txtFlagInclusoDichiarante
            // 
            this.txtFlagInclusoDichiarante.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtFlagInclusoDichiarante.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtFlagInclusoDichiarante.Location = new System.Drawing.Point(375, 336);
            this.txtFlagInclusoDichiarante.Name = "txtFlagInclusoDichiarante";
            this.txtFlagInclusoDichiarante.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtFlagInclusoDichiarante.Size = new System.Drawing.Size(25, 25);
            this.txtFlagInclusoDichiarante.StyleName = "xrControlStyle1";
            this.txtFlagInclusoDichiarante.StylePriority.UseFont = false;
            this.txtFlagInclusoDichiarante.StylePriority.UseForeColor = false;
            this.txtFlagInclusoDichiarante.StylePriority.UseTextAlignment = false;
            this.txtFlagInclusoDichiarante.Text = "_";
            this.txtFlagInclusoDichiarante.WordWrap = false;
            // 
            // txtTribunaleAssenza
            // 
            this.txtTribunaleAssenza.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtTribunaleAssenza.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTribunaleAssenza.Location = new System.Drawing.Point(58, 283);
            this.txtTribunaleAssenza.Name = "txtTribunaleAssenza";
            this.txtTribunaleAssenza.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTribunaleAssenza.Size = new System.Drawing.Size(25, 25);
            this.txtTribunaleAssenza.StyleName = "xrControlStyle1";
            this.txtTribunaleAssenza.StylePriority.UseFont = false;
            this.txtTribunaleAssenza.StylePriority.UseForeColor = false;
            this.txtTribunaleAssenza.StylePriority.UseTextAlignment = false;
            this.txtTribunaleAssenza.Text = "_";
            this.txtTribunaleAssenza.WordWrap = false;
            // 
            // txtTribunaleDataAA
            // 
            this.txtTribunaleDataAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtTribunaleDataAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTribunaleDataAA.Location = new System.Drawing.Point(425, 319);
            this.txtTribunaleDataAA.Name = "txtTribunaleDataAA";
            this.txtTribunaleDataAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTribunaleDataAA.Size = new System.Drawing.Size(42, 18);
            this.txtTribunaleDataAA.StyleName = "xrControlStyle1";
            this.txtTribunaleDataAA.StylePriority.UseFont = false;
            this.txtTribunaleDataAA.StylePriority.UseForeColor = false;
            this.txtTribunaleDataAA.StylePriority.UseTextAlignment = false;
            this.txtTribunaleDataAA.Text = "_";
            this.txtTribunaleDataAA.WordWrap = false;
            // 
            // txtTribunaleSentenza
            // 
            this.txtTribunaleSentenza.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtTribunaleSentenza.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTribunaleSentenza.Location = new System.Drawing.Point(600, 317);
            this.txtTribunaleSentenza.Name = "txtTribunaleSentenza";
            this.txtTribunaleSentenza.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTribunaleSentenza.Size = new System.Drawing.Size(98, 25);
            this.txtTribunaleSentenza.StyleName = "xrControlStyle1";
            this.txtTribunaleSentenza.StylePriority.UseFont = false;
            this.txtTribunaleSentenza.StylePriority.UseForeColor = false;
            this.txtTribunaleSentenza.StylePriority.UseTextAlignment = false;
            this.txtTribunaleSentenza.Text = "_";
            this.txtTribunaleSentenza.WordWrap = false;
            // 
            // txtTribunaleLuogo
            // 
            this.txtTribunaleLuogo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtTribunaleLuogo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTribunaleLuogo.Location = new System.Drawing.Point(58, 317);
            this.txtTribunaleLuogo.Name = "txtTribunaleLuogo";
            this.txtTribunaleLuogo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTribunaleLuogo.Size = new System.Drawing.Size(142, 25);
            this.txtTribunaleLuogo.StyleName = "xrControlStyle1";
            this.txtTribunaleLuogo.StylePriority.UseFont = false;
            this.txtTribunaleLuogo.StylePriority.UseForeColor = false;
            this.txtTribunaleLuogo.StylePriority.UseTextAlignment = false;
            this.txtTribunaleLuogo.Text = "_";
            this.txtTribunaleLuogo.WordWrap = false;
            // 
            // txtTribunaleDataGG
            // 
            this.txtTribunaleDataGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtTribunaleDataGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTribunaleDataGG.Location = new System.Drawing.Point(342, 319);
            this.txtTribunaleDataGG.Name = "txtTribunaleDataGG";
            this.txtTribunaleDataGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTribunaleDataGG.Size = new System.Drawing.Size(25, 18);
            this.txtTribunaleDataGG.StyleName = "xrControlStyle1";
            this.txtTribunaleDataGG.StylePriority.UseFont = false;
            this.txtTribunaleDataGG.StylePriority.UseForeColor = false;
            this.txtTribunaleDataGG.StylePriority.UseTextAlignment = false;
            this.txtTribunaleDataGG.Text = "_";
            this.txtTribunaleDataGG.WordWrap = false;
            // 
            // txtTribunaleDataMM
            // 
            this.txtTribunaleDataMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtTribunaleDataMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtTribunaleDataMM.Location = new System.Drawing.Point(383, 319);
            this.txtTribunaleDataMM.Name = "txtTribunaleDataMM";
            this.txtTribunaleDataMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtTribunaleDataMM.Size = new System.Drawing.Size(25, 18);
            this.txtTribunaleDataMM.StyleName = "xrControlStyle1";
            this.txtTribunaleDataMM.StylePriority.UseFont = false;
            this.txtTribunaleDataMM.StylePriority.UseForeColor = false;
            this.txtTribunaleDataMM.StylePriority.UseTextAlignment = false;
            this.txtTribunaleDataMM.Text = "_";
            this.txtTribunaleDataMM.WordWrap = false;
            // 
            // txtSostDeceduto
            // 
            this.txtSostDeceduto.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSostDeceduto.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSostDeceduto.Location = new System.Drawing.Point(58, 219);
            this.txtSostDeceduto.Name = "txtSostDeceduto";
            this.txtSostDeceduto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSostDeceduto.Size = new System.Drawing.Size(25, 25);
            this.txtSostDeceduto.StyleName = "xrControlStyle1";
            this.txtSostDeceduto.StylePriority.UseFont = false;
            this.txtSostDeceduto.StylePriority.UseForeColor = false;
            this.txtSostDeceduto.StylePriority.UseTextAlignment = false;
            this.txtSostDeceduto.Text = "_";
            this.txtSostDeceduto.WordWrap = false;
            // 
            // txtDataMorteAA
            // 
            this.txtDataMorteAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDataMorteAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDataMorteAA.Location = new System.Drawing.Point(142, 254);
            this.txtDataMorteAA.Name = "txtDataMorteAA";
            this.txtDataMorteAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataMorteAA.Size = new System.Drawing.Size(42, 25);
            this.txtDataMorteAA.StyleName = "xrControlStyle1";
            this.txtDataMorteAA.StylePriority.UseFont = false;
            this.txtDataMorteAA.StylePriority.UseForeColor = false;
            this.txtDataMorteAA.StylePriority.UseTextAlignment = false;
            this.txtDataMorteAA.Text = "_";
            this.txtDataMorteAA.WordWrap = false;
            // 
            // txtProvinciaMorte
            // 
            this.txtProvinciaMorte.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtProvinciaMorte.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtProvinciaMorte.Location = new System.Drawing.Point(625, 250);
            this.txtProvinciaMorte.Name = "txtProvinciaMorte";
            this.txtProvinciaMorte.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtProvinciaMorte.Size = new System.Drawing.Size(67, 25);
            this.txtProvinciaMorte.StyleName = "xrControlStyle1";
            this.txtProvinciaMorte.StylePriority.UseFont = false;
            this.txtProvinciaMorte.StylePriority.UseForeColor = false;
            this.txtProvinciaMorte.StylePriority.UseTextAlignment = false;
            this.txtProvinciaMorte.Text = "_";
            this.txtProvinciaMorte.WordWrap = false;
            // 
            // txtComuneMorte
            // 
            this.txtComuneMorte.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtComuneMorte.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtComuneMorte.Location = new System.Drawing.Point(225, 250);
            this.txtComuneMorte.Name = "txtComuneMorte";
            this.txtComuneMorte.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtComuneMorte.Size = new System.Drawing.Size(375, 25);
            this.txtComuneMorte.StyleName = "xrControlStyle1";
            this.txtComuneMorte.StylePriority.UseFont = false;
            this.txtComuneMorte.StylePriority.UseForeColor = false;
            this.txtComuneMorte.StylePriority.UseTextAlignment = false;
            this.txtComuneMorte.Text = "_";
            this.txtComuneMorte.WordWrap = false;
            // 
            // txtDataMorteGG
            // 
            this.txtDataMorteGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDataMorteGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDataMorteGG.Location = new System.Drawing.Point(67, 254);
            this.txtDataMorteGG.Name = "txtDataMorteGG";
            this.txtDataMorteGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataMorteGG.Size = new System.Drawing.Size(25, 25);
            this.txtDataMorteGG.StyleName = "xrControlStyle1";
            this.txtDataMorteGG.StylePriority.UseFont = false;
            this.txtDataMorteGG.StylePriority.UseForeColor = false;
            this.txtDataMorteGG.StylePriority.UseTextAlignment = false;
            this.txtDataMorteGG.Text = "_";
            this.txtDataMorteGG.WordWrap = false;
            // 
            // txtDataMorteMM
            // 
            this.txtDataMorteMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDataMorteMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDataMorteMM.Location = new System.Drawing.Point(100, 254);
            this.txtDataMorteMM.Name = "txtDataMorteMM";
            this.txtDataMorteMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDataMorteMM.Size = new System.Drawing.Size(25, 25);
            this.txtDataMorteMM.StyleName = "xrControlStyle1";
            this.txtDataMorteMM.StylePriority.UseFont = false;
            this.txtDataMorteMM.StylePriority.UseForeColor = false;
            this.txtDataMorteMM.StylePriority.UseTextAlignment = false;
            this.txtDataMorteMM.Text = "_";
            this.txtDataMorteMM.WordWrap = false;
            // 
            // txtSostDataNasAA
            // 
            this.txtSostDataNasAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSostDataNasAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSostDataNasAA.Location = new System.Drawing.Point(142, 192);
            this.txtSostDataNasAA.Name = "txtSostDataNasAA";
            this.txtSostDataNasAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSostDataNasAA.Size = new System.Drawing.Size(42, 25);
            this.txtSostDataNasAA.StyleName = "xrControlStyle1";
            this.txtSostDataNasAA.StylePriority.UseFont = false;
            this.txtSostDataNasAA.StylePriority.UseForeColor = false;
            this.txtSostDataNasAA.StylePriority.UseTextAlignment = false;
            this.txtSostDataNasAA.Text = "_";
            this.txtSostDataNasAA.WordWrap = false;
            // 
            // txtSostNasProvincia
            // 
            this.txtSostNasProvincia.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSostNasProvincia.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSostNasProvincia.Location = new System.Drawing.Point(625, 192);
            this.txtSostNasProvincia.Name = "txtSostNasProvincia";
            this.txtSostNasProvincia.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSostNasProvincia.Size = new System.Drawing.Size(67, 25);
            this.txtSostNasProvincia.StyleName = "xrControlStyle1";
            this.txtSostNasProvincia.StylePriority.UseFont = false;
            this.txtSostNasProvincia.StylePriority.UseForeColor = false;
            this.txtSostNasProvincia.StylePriority.UseTextAlignment = false;
            this.txtSostNasProvincia.Text = "_";
            this.txtSostNasProvincia.WordWrap = false;
            // 
            // txtSostNasComune
            // 
            this.txtSostNasComune.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSostNasComune.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSostNasComune.Location = new System.Drawing.Point(225, 192);
            this.txtSostNasComune.Name = "txtSostNasComune";
            this.txtSostNasComune.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSostNasComune.Size = new System.Drawing.Size(375, 25);
            this.txtSostNasComune.StyleName = "xrControlStyle1";
            this.txtSostNasComune.StylePriority.UseFont = false;
            this.txtSostNasComune.StylePriority.UseForeColor = false;
            this.txtSostNasComune.StylePriority.UseTextAlignment = false;
            this.txtSostNasComune.Text = "_";
            this.txtSostNasComune.WordWrap = false;
            // 
            // txtSostCognome
            // 
            this.txtSostCognome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSostCognome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSostCognome.Location = new System.Drawing.Point(58, 158);
            this.txtSostCognome.Name = "txtSostCognome";
            this.txtSostCognome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSostCognome.Size = new System.Drawing.Size(300, 25);
            this.txtSostCognome.StyleName = "xrControlStyle1";
            this.txtSostCognome.StylePriority.UseFont = false;
            this.txtSostCognome.StylePriority.UseForeColor = false;
            this.txtSostCognome.StylePriority.UseTextAlignment = false;
            this.txtSostCognome.Text = "_";
            this.txtSostCognome.WordWrap = false;
            // 
            // txtSostNome
            // 
            this.txtSostNome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSostNome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSostNome.Location = new System.Drawing.Point(375, 158);
            this.txtSostNome.Name = "txtSostNome";
            this.txtSostNome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSostNome.Size = new System.Drawing.Size(283, 25);
            this.txtSostNome.StyleName = "xrControlStyle1";
            this.txtSostNome.StylePriority.UseFont = false;
            this.txtSostNome.StylePriority.UseForeColor = false;
            this.txtSostNome.StylePriority.UseTextAlignment = false;
            this.txtSostNome.Text = "_";
            this.txtSostNome.WordWrap = false;
            // 
            // txtSostSesso
            // 
            this.txtSostSesso.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSostSesso.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSostSesso.Location = new System.Drawing.Point(675, 158);
            this.txtSostSesso.Name = "txtSostSesso";
            this.txtSostSesso.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSostSesso.Size = new System.Drawing.Size(17, 25);
            this.txtSostSesso.StyleName = "xrControlStyle1";
            this.txtSostSesso.StylePriority.UseFont = false;
            this.txtSostSesso.StylePriority.UseForeColor = false;
            this.txtSostSesso.StylePriority.UseTextAlignment = false;
            this.txtSostSesso.Text = "_";
            this.txtSostSesso.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
            this.txtSostSesso.WordWrap = false;
            // 
            // txtSostDataNasGG
            // 
            this.txtSostDataNasGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSostDataNasGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSostDataNasGG.Location = new System.Drawing.Point(67, 192);
            this.txtSostDataNasGG.Name = "txtSostDataNasGG";
            this.txtSostDataNasGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSostDataNasGG.Size = new System.Drawing.Size(25, 25);
            this.txtSostDataNasGG.StyleName = "xrControlStyle1";
            this.txtSostDataNasGG.StylePriority.UseFont = false;
            this.txtSostDataNasGG.StylePriority.UseForeColor = false;
            this.txtSostDataNasGG.StylePriority.UseTextAlignment = false;
            this.txtSostDataNasGG.Text = "_";
            this.txtSostDataNasGG.WordWrap = false;
            // 
            // txtSostDataNasMM
            // 
            this.txtSostDataNasMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtSostDataNasMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtSostDataNasMM.Location = new System.Drawing.Point(100, 192);
            this.txtSostDataNasMM.Name = "txtSostDataNasMM";
            this.txtSostDataNasMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtSostDataNasMM.Size = new System.Drawing.Size(25, 25);
            this.txtSostDataNasMM.StyleName = "xrControlStyle1";
            this.txtSostDataNasMM.StylePriority.UseFont = false;
            this.txtSostDataNasMM.StylePriority.UseForeColor = false;
            this.txtSostDataNasMM.StylePriority.UseTextAlignment = false;
            this.txtSostDataNasMM.Text = "_";
            this.txtSostDataNasMM.WordWrap = false;
            // 
            // txtDichCodiceFiscale
            // 
            this.txtDichCodiceFiscale.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDichCodiceFiscale.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichCodiceFiscale.Location = new System.Drawing.Point(208, 65);
            this.txtDichCodiceFiscale.Name = "txtDichCodiceFiscale";
            this.txtDichCodiceFiscale.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichCodiceFiscale.Size = new System.Drawing.Size(333, 25);
            this.txtDichCodiceFiscale.StyleName = "xrControlStyle1";
            this.txtDichCodiceFiscale.StylePriority.UseFont = false;
            this.txtDichCodiceFiscale.StylePriority.UseForeColor = false;
            this.txtDichCodiceFiscale.StylePriority.UseTextAlignment = false;
            this.txtDichCodiceFiscale.Text = "_";
            this.txtDichCodiceFiscale.WordWrap = false;
            // 
            // txtDichNascitaAA
            // 
            this.txtDichNascitaAA.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDichNascitaAA.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichNascitaAA.Location = new System.Drawing.Point(142, 36);
            this.txtDichNascitaAA.Name = "txtDichNascitaAA";
            this.txtDichNascitaAA.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichNascitaAA.Size = new System.Drawing.Size(42, 25);
            this.txtDichNascitaAA.StyleName = "xrControlStyle1";
            this.txtDichNascitaAA.StylePriority.UseFont = false;
            this.txtDichNascitaAA.StylePriority.UseForeColor = false;
            this.txtDichNascitaAA.StylePriority.UseTextAlignment = false;
            this.txtDichNascitaAA.Text = "_";
            this.txtDichNascitaAA.WordWrap = false;
            // 
            // txtDichNascitaProv
            // 
            this.txtDichNascitaProv.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDichNascitaProv.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichNascitaProv.Location = new System.Drawing.Point(58, 65);
            this.txtDichNascitaProv.Name = "txtDichNascitaProv";
            this.txtDichNascitaProv.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichNascitaProv.Size = new System.Drawing.Size(117, 25);
            this.txtDichNascitaProv.StyleName = "xrControlStyle1";
            this.txtDichNascitaProv.StylePriority.UseFont = false;
            this.txtDichNascitaProv.StylePriority.UseForeColor = false;
            this.txtDichNascitaProv.StylePriority.UseTextAlignment = false;
            this.txtDichNascitaProv.Text = "_";
            this.txtDichNascitaProv.WordWrap = false;
            // 
            // txtDichNascitaComune
            // 
            this.txtDichNascitaComune.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDichNascitaComune.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichNascitaComune.Location = new System.Drawing.Point(267, 33);
            this.txtDichNascitaComune.Name = "txtDichNascitaComune";
            this.txtDichNascitaComune.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichNascitaComune.Size = new System.Drawing.Size(425, 25);
            this.txtDichNascitaComune.StyleName = "xrControlStyle1";
            this.txtDichNascitaComune.StylePriority.UseFont = false;
            this.txtDichNascitaComune.StylePriority.UseForeColor = false;
            this.txtDichNascitaComune.StylePriority.UseTextAlignment = false;
            this.txtDichNascitaComune.Text = "_";
            this.txtDichNascitaComune.WordWrap = false;
            // 
            // txtDichiaranteCognome
            // 
            this.txtDichiaranteCognome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDichiaranteCognome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiaranteCognome.Location = new System.Drawing.Point(58, 0);
            this.txtDichiaranteCognome.Name = "txtDichiaranteCognome";
            this.txtDichiaranteCognome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiaranteCognome.Size = new System.Drawing.Size(300, 25);
            this.txtDichiaranteCognome.StyleName = "xrControlStyle1";
            this.txtDichiaranteCognome.StylePriority.UseFont = false;
            this.txtDichiaranteCognome.StylePriority.UseForeColor = false;
            this.txtDichiaranteCognome.StylePriority.UseTextAlignment = false;
            this.txtDichiaranteCognome.Text = "_";
            this.txtDichiaranteCognome.WordWrap = false;
            // 
            // txtDichiaranteNome
            // 
            this.txtDichiaranteNome.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDichiaranteNome.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiaranteNome.Location = new System.Drawing.Point(375, 0);
            this.txtDichiaranteNome.Name = "txtDichiaranteNome";
            this.txtDichiaranteNome.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiaranteNome.Size = new System.Drawing.Size(283, 25);
            this.txtDichiaranteNome.StyleName = "xrControlStyle1";
            this.txtDichiaranteNome.StylePriority.UseFont = false;
            this.txtDichiaranteNome.StylePriority.UseForeColor = false;
            this.txtDichiaranteNome.StylePriority.UseTextAlignment = false;
            this.txtDichiaranteNome.Text = "_";
            this.txtDichiaranteNome.WordWrap = false;
            // 
            // txtDichiaranteSesso
            // 
            this.txtDichiaranteSesso.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDichiaranteSesso.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichiaranteSesso.Location = new System.Drawing.Point(675, 0);
            this.txtDichiaranteSesso.Name = "txtDichiaranteSesso";
            this.txtDichiaranteSesso.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichiaranteSesso.Size = new System.Drawing.Size(17, 25);
            this.txtDichiaranteSesso.StyleName = "xrControlStyle1";
            this.txtDichiaranteSesso.StylePriority.UseFont = false;
            this.txtDichiaranteSesso.StylePriority.UseForeColor = false;
            this.txtDichiaranteSesso.StylePriority.UseTextAlignment = false;
            this.txtDichiaranteSesso.Text = "_";
            this.txtDichiaranteSesso.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter;
            this.txtDichiaranteSesso.WordWrap = false;
            // 
            // txtDichNascitaGG
            // 
            this.txtDichNascitaGG.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDichNascitaGG.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichNascitaGG.Location = new System.Drawing.Point(67, 36);
            this.txtDichNascitaGG.Name = "txtDichNascitaGG";
            this.txtDichNascitaGG.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichNascitaGG.Size = new System.Drawing.Size(25, 25);
            this.txtDichNascitaGG.StyleName = "xrControlStyle1";
            this.txtDichNascitaGG.StylePriority.UseFont = false;
            this.txtDichNascitaGG.StylePriority.UseForeColor = false;
            this.txtDichNascitaGG.StylePriority.UseTextAlignment = false;
            this.txtDichNascitaGG.Text = "_";
            this.txtDichNascitaGG.WordWrap = false;
            // 
            // txtDichNascitaMM
            // 
            this.txtDichNascitaMM.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtDichNascitaMM.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtDichNascitaMM.Location = new System.Drawing.Point(100, 36);
            this.txtDichNascitaMM.Name = "txtDichNascitaMM";
            this.txtDichNascitaMM.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtDichNascitaMM.Size = new System.Drawing.Size(25, 25);
            this.txtDichNascitaMM.StyleName = "xrControlStyle1";
            this.txtDichNascitaMM.StylePriority.UseFont = false;
            this.txtDichNascitaMM.StylePriority.UseForeColor = false;
            this.txtDichNascitaMM.StylePriority.UseTextAlignment = false;
            this.txtDichNascitaMM.Text = "_";
            this.txtDichNascitaMM.WordWrap = false;
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
            this.txtCodiceFiscaleDeCuius,
            this.txtModulo});
            this.PageHeader.Height = 195;
            this.PageHeader.Name = "PageHeader";
            // 
            // txtCodiceFiscaleDeCuius
            // 
            this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(252, 69);
            this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(340, 25);
            this.txtCodiceFiscaleDeCuius.StyleName = "xrControlStyle1";
            this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
            this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
            this.txtCodiceFiscaleDeCuius.Text = "txtCodiceFiscaleDeCuius";
            this.txtCodiceFiscaleDeCuius.WordWrap = false;
            // 
            // txtModulo
            // 
            this.txtModulo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtModulo.ForeColor = System.Drawing.SystemColors.ControlText;
            this.txtModulo.Location = new System.Drawing.Point(642, 117);
            this.txtModulo.Name = "txtModulo";
            this.txtModulo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
            this.txtModulo.Size = new System.Drawing.Size(42, 25);
            this.txtModulo.StyleName = "xrControlStyle1";
            this.txtModulo.StylePriority.UseFont = false;
            this.txtModulo.StylePriority.UseForeColor = false;
            this.txtModulo.StylePriority.UseTextAlignment = false;
            this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
            this.txtModulo.WordWrap = false;
            // 
            // xrControlStyle1
            // 
            this.xrControlStyle1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.xrControlStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaption;
            this.xrControlStyle1.Name = "xrControlStyle1";
            // 
            // SRQuadroEH_a
            // 
            this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
            this.Detail,
            this.PageHeader});
            this.Margins = new System.Drawing.Printing.Margins(100, 30, 25, 100);
            this.StyleSheet.AddRange(new DevExpress.XtraReports.UI.XRControlStyle[] {
            this.xrControlStyle1});
            this.Version = "8.2";
            ((System.ComponentModel.ISupportInitialize)(this)).EndInit();

        }
        #endregion
    }
}
