/*
 * Copies the general data of one declaration from a Fornitura into the labels of this DevExpress
 * report, then gives every Detail-band label a common look. SetFields does the work in one pass:
 * it reads the Frontespizio and writes text into the labels. Dates are split into day, month and
 * year labels, flags go through Utils.CheckBoolean, and enum values are shown by their XmlEnum
 * names. FontStyleText must be set before SetFields is called, because SetFields reads it when it
 * builds each label's font. A separate BeforePrint handler fixes the page margins of the printing
 * system.
 */
using System;
using DevExpress.XtraReports.UI;
using System.Drawing.Printing;
using System.Drawing;
using System.Windows.Forms;

namespace GartaLix
{
    public partial class SRDatiGenerali : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Backs FontStyleText and is read by SetFields for every font it creates; if it is never
        /// set, it keeps the enum default FontStyle.Regular.
        /// </summary>
        private FontStyle m_FontStyleText;
        /// <summary>
        /// Designer container; Dispose releases it only when it is not null.
        /// </summary>
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Replaced at the start of SetFields by PrintUtils.StyleBlackNormal().
        /// </summary>
        private XRControlStyle xrControlStyle1;
        private DetailBand Detail;
        private XRLabel txtDeCuiusCognome;
        private XRLabel txtDeCuiusNome;
        private XRLabel txtDeCuiusSesso;
        private XRLabel txtDeCuiusNascitaGG;
        private XRLabel txtDeCuiusNascitaMM;
        private XRLabel txtDeCuiusNascitaAA;
        private XRLabel txtDeCuiusMorteGG;
        private XRLabel txtDeCuiusMorteMM;
        private XRLabel txtDeCuiusMorteAA;
        private XRLabel txtDeCuiusNascitaProv;
        private XRLabel txtDeCuiusNascitaLuogo;
        private XRLabel txtDeCuiusStatoCivile;
        private XRLabel txtDeCuiusResidEE;
        private XRLabel txtBeneficiariNr;
        private XRLabel txtBeneficiariBenInv;
        private XRLabel txtBeneficiariLegatari;
        private XRLabel txtDichiarazNumero;
        private XRLabel txtDichiarazVolume;
        private XRLabel txtDichiarazAnnoPrima;
        private XRLabel txtDichiarazPrima;
        private XRLabel txtDichiarazEventi;
        private XRLabel txtDichiarazTestam;
        private XRLabel txtDichiarazPerLegge;
        private XRLabel txtDichiarazSostit;
        private XRLabel txtTestamPubblicAA;
        private XRLabel txtTestamPubblicMM;
        private XRLabel txtTestamPubblicGG;
        private XRLabel txtTestamPubblicoUfficiale;
        private XRLabel txtTestamRegistrAA;
        private XRLabel txtTestamRegistrMM;
        private XRLabel txtTestamRegistrGG;
        private XRLabel txtTestamRegistrSottoNr;
        private XRLabel txtTestamRegistrNumero;
        private XRLabel txtTestamRegistrSerie;
        private XRLabel txtTestamRegistrUfficio;
        private XRLabel txtTestamentoEstero;
        private XRLabel txtPresentatoreNascitaProv;
        private XRLabel txtPresentatoreNascitaLuogo;
        private XRLabel txtPresentatoreCognome;
        private XRLabel txtPresentatoreNome;
        private XRLabel txtPresentatoreSesso;
        private XRLabel txtPresentatoreNascitaGG;
        private XRLabel txtPresentatoreNascitaMM;
        private XRLabel txtPresentatoreNascitaAA;
        private XRLabel txtPresentatoreDecorrenzaAA;
        private XRLabel txtPresentatoreDecorrenzaMM;
        private XRLabel txtPresentatoreDecorrenzaGG;
        private XRLabel txtPresentatoreCodCarica;
        private XRLabel txtPresentatoreCodFis;
        private XRLabel txtPresentatoreCodFisRappr;
        private XRLabel txtPresentatoreEmail;
        private XRLabel txtPresentatoreTelefono;
        private XRLabel txtEsteroIndirizzo;
        private XRLabel txtEsteroStatoFederato;
        private XRLabel txtEsteroCodice;
        private XRLabel txtEsteroLocalita;
        private XRLabel txtEsteroStato;
        private XRLabel txtFirmaCasellaEN;
        private XRLabel txtFirmaCasellaEM;
        private XRLabel txtFirmaCasellaEL;
        private XRLabel txtFirmaCasellaEI;
        private XRLabel txtFirmaCasellaEH;
        private XRLabel txtFirmaCasellaEG;
        private XRLabel txtFirmaCasellaEF;
        private XRLabel txtFirmaCasellaEE;
        private XRLabel txtFirmaCasellaED;
        private XRLabel txtFirmaCasellaEC;
        private XRLabel txtFirmaCasellaEB;
        private XRLabel txtFirmaCasellaEA;
        private XRLabel txtFirmaCasellaES;
        private XRLabel txtFirmaCasellaER;
        private XRLabel txtFirmaCasellaEQ;
        private XRLabel txtFirmaCasellaEP;
        private XRLabel txtFirmaCasellaEO;
        /// <summary>
        /// The only public label; SetFields fills it with the deceased's fiscal code and then
        /// passes it to Utils.LabelSpaced for the page header band.
        /// </summary>
        public XRLabel txtCodiceFiscaleDeCuius;
        private PageHeaderBand PageHeader;
        private XRLabel txtDataImpegnoGG;
        private XRLabel txtDataImpegnoMM;
        private XRLabel txtDataImpegnoAA;
        private XRLabel txtFlagViaTelematica;
        private XRLabel txtCodFisIntermediario;
        private XRLabel txtNrCopie;
        private XRLabel txtVoltureCatastali;
        private XRLabel txtLeggeEstera;
        private XRLabel txtDataOpzioneAA;
        private XRLabel txtDataOpzioneMM;
        private XRLabel txtDataOpzioneGG;

        /// <summary>
        /// Style applied to every label font SetFields creates, including the 7-point font used for
        /// overflowing text, so assign it before calling SetFields.
        /// </summary>
        public FontStyle FontStyleText
        {
            get { return m_FontStyleText; }
            set { m_FontStyleText = value; }
        }

        /// <summary>
        /// InitializeComponent creates the bands and labels declared above, so they exist before
        /// SetFields writes into them.
        /// </summary>
        public SRDatiGenerali()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Only the top, bottom and right margins are set, each to 20, on the PrintingSystem page
        /// settings; the left margin keeps whatever the report already has.
        /// </summary>
        private void SubReportDatiGenerali_BeforePrint(object sender, PrintEventArgs e)
        {
            // per Adobe PDF - imposto i margini per tutte le pagine, perche' cambiando le impostazioni nella pagina del report
            // le dimensioni degli altri subreport cambiano e la posizione dei campi si sballa
            this.PrintingSystem.PageSettings.TopMargin = 20;
            this.PrintingSystem.PageSettings.BottomMargin = 20;
            this.PrintingSystem.PageSettings.RightMargin = 20;
        }


        /// <summary>
        /// If DichiarazioneSpecified is false, no field is copied and only the final styling loop
        /// runs. Inside the branch, some sub-objects are read without a Specified or null check
        /// (Beneficiari, DataDecesso, Devoluzione, CasiParticolari, ImpegnoATrasmettere), so they
        /// must be present or a NullReferenceException is thrown.
        /// </summary>
        public void SetFields(Fornitura pFornitura)
        {
            xrControlStyle1 = PrintUtils.StyleBlackNormal();

            // Every field copy depends on this flag; without it the labels keep their designed
            // text.
            if (pFornitura.DichiarazioneSpecified)
            {
                FrontespizioSUC_Type FrontespizioSUC = new FrontespizioSUC_Type();
                Sesso_Type Sesso = Sesso_Type.M;
                
                
                FrontespizioSUC = pFornitura.Dichiarazione.Frontespizio;
				// Sex and marital status are read first. Sex is printed later with ToString, which
				// gives the C# member name.
				Sesso=FrontespizioSUC.DatiDefunto.DatiAnagrafici.Sesso;
				StatoCivile_Type statoCivile = FrontespizioSUC.DatiDefunto.UlterioriDati.StatoCivile;
				// Reflection finds the enum field named by the value and takes the Name of its
				// first XmlEnumAttribute. This gives the text used in the XML, not the C# name; a
				// member Item1 marked XmlEnum("1") would yield "1".
				string statoCivileString = ((System.Xml.Serialization.XmlEnumAttribute)statoCivile.GetType().GetField(statoCivile.ToString()).GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), true)[0]).Name;

                txtCodiceFiscaleDeCuius.Text = pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
                // The new Font keeps the family and size and takes m_FontStyleText. It is set here
                // because the final loop restyles only controls found in the Detail band.
                txtCodiceFiscaleDeCuius.Font = new Font(txtCodiceFiscaleDeCuius.Font, m_FontStyleText);
                // The font is set before the label is handed to Utils.LabelSpaced for the page
                // header, with the key "CodFisHead" and 21.
                Utils.LabelSpaced(this.Bands, BandKind.PageHeader, txtCodiceFiscaleDeCuius, "CodFisHead",21);
                
                
				// Items holds values of different types, and the branch is chosen by exact runtime
				// type. An sbyte feeds the first-declaration flag, a DichiarazioneSostitutiva_Type
				// feeds the substitute field by its XML name, and an
				// EstremiPrimaDichiarazione_Type feeds year, volume and number. Items of any other
				// type are skipped.
				foreach (object o in FrontespizioSUC.TipoDichiarazione.Items)    
				{
					if (o.GetType() == typeof(System.SByte))
					{
						txtDichiarazPrima.Text = Utils.CheckBoolean(Convert.ToSByte(o));
					}
					else if (o.GetType() == typeof(DichiarazioneSostitutiva_Type))
					{
						// GetMember looks up the enum member named by the value and reads its
						// XmlEnumAttribute. The label shows the XML text, in the same way as the
						// marital status above.
						txtDichiarazSostit.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(DichiarazioneSostitutiva_Type).GetMember(o.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
					}
					else if (o.GetType() == typeof(EstremiPrimaDichiarazione_Type))
					{
						// Any exception while casting or copying is caught and discarded, so the
						// labels already written stay and the loop goes on to the next item.
						try
						{
							EstremiPrimaDichiarazione_Type Estremi = new EstremiPrimaDichiarazione_Type();
							Estremi = (EstremiPrimaDichiarazione_Type)o;

							txtDichiarazAnnoPrima.Text = Estremi.Anno;
							txtDichiarazVolume.Text = Estremi.Volume;
							txtDichiarazNumero.Text = Estremi.Numero;
                            Estremi = null;
                        }
						catch(Exception)
						{ }
					}
				}

                // Inheritance-by-law and by-will flags, plus will details, are filled only when
                // Devoluzione is flagged as present.
                if (FrontespizioSUC.TipoDichiarazione.DevoluzioneSpecified)
                {
                    FrontespizioSUC_TypeTipoDichiarazioneDevoluzione devoluzione = new FrontespizioSUC_TypeTipoDichiarazioneDevoluzione();
                    devoluzione = FrontespizioSUC.TipoDichiarazione.Devoluzione;
                    txtDichiarazPerLegge.Text = Utils.CheckBoolean(devoluzione.DevoluzionePerLegge);
                    txtDichiarazTestam.Text = Utils.CheckBoolean(devoluzione.DevoluzionePerTestamento);

                    // Publication and registration of the will are each guarded by their own
                    // Specified flag, and so are their dates.
                    if (devoluzione.TestamentoSpecified)
                    {
                        txtTestamentoEstero.Text = Utils.CheckBoolean(devoluzione.Testamento.TestamentoEstero);
                        if (devoluzione.Testamento.PubblicazioneSpecified)
                        {
                            txtTestamPubblicoUfficiale.Text = devoluzione.Testamento.Pubblicazione.PubblicoUfficiale;
                            if (devoluzione.Testamento.Pubblicazione.DataPubblicazioneTestamentoSpecified)
                            {
                                // Dates are ddMMyyyy-style text. Characters 0–1 give the day, 2–3
                                // the month, and Substring(4) takes everything left as the year. A
                                // string shorter than four characters throws
                                // ArgumentOutOfRangeException. The same split is used for every
                                // date below.
                                txtTestamPubblicGG.Text = devoluzione.Testamento.Pubblicazione.DataPubblicazioneTestamento.Substring(0, 2);
                                txtTestamPubblicMM.Text = devoluzione.Testamento.Pubblicazione.DataPubblicazioneTestamento.Substring(2, 2);
                                txtTestamPubblicAA.Text = devoluzione.Testamento.Pubblicazione.DataPubblicazioneTestamento.Substring(4);
                            }
                        }

                        if (devoluzione.Testamento.RegistrazioneSpecified)
                        {
                            // Registration office, series, number and sub-number are copied as
                            // plain strings.
                            txtTestamRegistrUfficio.Text = devoluzione.Testamento.Registrazione.UfficioDiRegistrazione;
                            txtTestamRegistrSerie.Text = devoluzione.Testamento.Registrazione.Serie;
                            txtTestamRegistrNumero.Text = devoluzione.Testamento.Registrazione.NumeroRegistrazione;
                            txtTestamRegistrSottoNr.Text = devoluzione.Testamento.Registrazione.SottonumeroRegistrazione;
                            if (devoluzione.Testamento.Registrazione.DataRegistrazioneSpecified)
                            {
                                txtTestamRegistrGG.Text = devoluzione.Testamento.Registrazione.DataRegistrazione.Substring(0, 2);
                                txtTestamRegistrMM.Text = devoluzione.Testamento.Registrazione.DataRegistrazione.Substring(2, 2);
                                txtTestamRegistrAA.Text = devoluzione.Testamento.Registrazione.DataRegistrazione.Substring(4);
                            }
                        }
                    }
                    // Only clears the local variable; the Fornitura still holds the object.
                    devoluzione=null;
                }
				if (FrontespizioSUC.TipoDichiarazione.EventiEccezionaliSpecified)
				{
					// Guarded by its Specified flag, so the label keeps its designed text when the
					// value is absent.
					txtDichiarazEventi.Text = Utils.CheckBoolean(FrontespizioSUC.TipoDichiarazione.EventiEccezionali);
				}

				// Read with no Specified check, so Beneficiari must not be null.
				txtBeneficiariBenInv.Text = Utils.CheckBoolean(FrontespizioSUC.Beneficiari.AccettazioneConBeneficioInventario);
				txtBeneficiariLegatari.Text = FrontespizioSUC.Beneficiari.NumeroLegatari;
				// Heir and legatee counts are already strings and are copied unchanged.
				txtBeneficiariNr.Text = FrontespizioSUC.Beneficiari.NumeroEredi;

				txtDeCuiusCognome.Text = FrontespizioSUC.DatiDefunto.DatiAnagrafici.Cognome;
				txtDeCuiusNome.Text = FrontespizioSUC.DatiDefunto.DatiAnagrafici.Nome;
				txtDeCuiusSesso.Text = Sesso.ToString();
				// Birth date uses a null check rather than a Specified flag. A null value leaves
				// the three labels as designed, and the final loop then turns them into a single
				// space.
				if(FrontespizioSUC.DatiDefunto.DatiAnagrafici.DataNascita!=null)
				{
					txtDeCuiusNascitaGG.Text = FrontespizioSUC.DatiDefunto.DatiAnagrafici.DataNascita.Substring(0,2);
					txtDeCuiusNascitaMM.Text = FrontespizioSUC.DatiDefunto.DatiAnagrafici.DataNascita.Substring(2,2);
					txtDeCuiusNascitaAA.Text = FrontespizioSUC.DatiDefunto.DatiAnagrafici.DataNascita.Substring(4);
				}
				// Death date has no guard and must be at least four characters long.
				txtDeCuiusMorteGG.Text = FrontespizioSUC.DatiDefunto.UlterioriDati.DataDecesso.Substring(0,2);
				txtDeCuiusMorteMM.Text = FrontespizioSUC.DatiDefunto.UlterioriDati.DataDecesso.Substring(2,2);
				txtDeCuiusMorteAA.Text = FrontespizioSUC.DatiDefunto.UlterioriDati.DataDecesso.Substring(4);
				txtDeCuiusNascitaLuogo.Text = FrontespizioSUC.DatiDefunto.DatiAnagrafici.ComuneNascita;
				txtDeCuiusNascitaProv.Text = FrontespizioSUC.DatiDefunto.DatiAnagrafici.ProvinciaNascita;
                // Item1 prints "1" and Item2 prints "2". Any other member leaves the label as
                // designed.
                if (FrontespizioSUC.DatiDefunto.UlterioriDati.ResidenzaEsteraSpecified)
                {
                    if (FrontespizioSUC.DatiDefunto.UlterioriDati.ResidenzaEstera == ResidenzaEstera_Type.Item1)
                    {
                        txtDeCuiusResidEE.Text = "1";
                    }
                    else if (FrontespizioSUC.DatiDefunto.UlterioriDati.ResidenzaEstera == ResidenzaEstera_Type.Item2)
                    {
                        txtDeCuiusResidEE.Text = "2";
                    }
                }
				txtDeCuiusStatoCivile.Text = statoCivileString;

                // Every presenter field, including the foreign-residence block, is filled only
                // inside this branch.
                if (FrontespizioSUC.PresentatoreSpecified)
                {
                    txtPresentatoreCodFis.Text = FrontespizioSUC.Presentatore.CodiceFiscale;
                    // Spaced into the Detail band with the key "CodFisPres" and 21, after its text
                    // is set.
                    Utils.LabelSpaced(this.Bands, BandKind.Detail, txtPresentatoreCodFis, "CodFisPres",21);
                    if (FrontespizioSUC.Presentatore.CodiceCaricaSpecified)
                    {
                        // Enum.Parse on the value's own name returns the same member, and
                        // Convert.ToInt32 gives its underlying number. With default numbering, the
                        // first member (0) prints "1" and the third (2) prints "3".
                        int cod = Convert.ToInt32(Enum.Parse(typeof(CodiciCarica_Type), FrontespizioSUC.Presentatore.CodiceCarica.ToString()));
                        txtPresentatoreCodCarica.Text = (cod + 1).ToString();
                    }

                    if (FrontespizioSUC.Presentatore.DecorrenzaTerminePresentazioneSpecified)
                    {
                        txtPresentatoreDecorrenzaGG.Text = FrontespizioSUC.Presentatore.DecorrenzaTerminePresentazione.Substring(0, 2);
                        txtPresentatoreDecorrenzaMM.Text = FrontespizioSUC.Presentatore.DecorrenzaTerminePresentazione.Substring(2, 2);
                        txtPresentatoreDecorrenzaAA.Text = FrontespizioSUC.Presentatore.DecorrenzaTerminePresentazione.Substring(4);
                    }
                    txtPresentatoreCognome.Text = FrontespizioSUC.Presentatore.DatiAnagrafici.Cognome;
                    txtPresentatoreNome.Text = FrontespizioSUC.Presentatore.DatiAnagrafici.Nome;
                    // Unlike the deceased's sex, this is read directly from the presenter record
                    // at this point.
                    txtPresentatoreSesso.Text = FrontespizioSUC.Presentatore.DatiAnagrafici.Sesso.ToString();
                    // The presenter's birth date is guarded by its Specified flag, unlike the
                    // deceased's.
                    if (FrontespizioSUC.Presentatore.DatiAnagrafici.DataNascitaSpecified)
                    {
                        txtPresentatoreNascitaGG.Text = FrontespizioSUC.Presentatore.DatiAnagrafici.DataNascita.Substring(0, 2);
                        txtPresentatoreNascitaMM.Text = FrontespizioSUC.Presentatore.DatiAnagrafici.DataNascita.Substring(2, 2);
                        txtPresentatoreNascitaAA.Text = FrontespizioSUC.Presentatore.DatiAnagrafici.DataNascita.Substring(4);
                    }
                    txtPresentatoreNascitaLuogo.Text = FrontespizioSUC.Presentatore.DatiAnagrafici.ComuneNascita;
                    txtPresentatoreNascitaProv.Text = FrontespizioSUC.Presentatore.DatiAnagrafici.ProvinciaNascita;
                    txtPresentatoreTelefono.Text = FrontespizioSUC.Presentatore.Telefono;
                    txtPresentatoreEmail.Text = FrontespizioSUC.Presentatore.Email;
                    txtPresentatoreCodFisRappr.Text = FrontespizioSUC.Presentatore.CodiceFiscaleRappresentato;
                    // The represented person's fiscal code is spaced the same way as the
                    // presenter's, with the key "CodFisRappr".
                    Utils.LabelSpaced(this.Bands, BandKind.Detail, txtPresentatoreCodFisRappr, "CodFisRappr",21);

                    // ResidenteEstero is read with no check, so it must exist whenever
                    // Presentatore is flagged as present.
                    txtEsteroStato.Text = FrontespizioSUC.Presentatore.ResidenteEstero.StatoEstero;
                    txtEsteroCodice.Text = FrontespizioSUC.Presentatore.ResidenteEstero.CodiceStatoEstero;
                    txtEsteroIndirizzo.Text = FrontespizioSUC.Presentatore.ResidenteEstero.IndirizzoEstero;
                    txtEsteroLocalita.Text = FrontespizioSUC.Presentatore.ResidenteEstero.LocalitaEstero;
                    txtEsteroStatoFederato.Text = FrontespizioSUC.Presentatore.ResidenteEstero.StatoFederato;
                }
				// Option date, split the same way as the other dates.
				if(FrontespizioSUC.TipoDichiarazione.DataOpzioneSpecified)
				{
					txtDataOpzioneGG.Text = FrontespizioSUC.TipoDichiarazione.DataOpzione.Substring(0,2);
					txtDataOpzioneMM.Text = FrontespizioSUC.TipoDichiarazione.DataOpzione.Substring(2,2);
					txtDataOpzioneAA.Text = FrontespizioSUC.TipoDichiarazione.DataOpzione.Substring(4);
				}

                // This line is outside the DevoluzioneSpecified branch, so the Devoluzione object
                // must exist even when that flag is false.
                txtLeggeEstera.Text = Utils.CheckBoolean(FrontespizioSUC.TipoDichiarazione.Devoluzione.LeggeEstera);
                // Each signature box flag is converted one to one into its own label.
                if (FrontespizioSUC.FirmaModelloSpecified)
                {
                    txtFirmaCasellaEA.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEA);
                    txtFirmaCasellaEB.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEB);
                    txtFirmaCasellaEC.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEC);
                    txtFirmaCasellaED.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaED);
                    txtFirmaCasellaEE.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEE);
                    txtFirmaCasellaEF.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEF);
                    txtFirmaCasellaEG.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEG);
                    txtFirmaCasellaEH.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEH);
                    txtFirmaCasellaEI.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEI);
                    txtFirmaCasellaEL.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEL);
                    txtFirmaCasellaEM.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEM);
                    txtFirmaCasellaEN.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEN);
                    txtFirmaCasellaEO.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEO);
                    txtFirmaCasellaEP.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEP);
                    txtFirmaCasellaEQ.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaEQ);
                    txtFirmaCasellaER.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaER);
                    txtFirmaCasellaES.Text = Utils.CheckBoolean(FrontespizioSUC.FirmaModello.CasellaES);
                }

                // CasiParticolari is read with no guard and must not be null.
                txtVoltureCatastali.Text = Utils.CheckBoolean(FrontespizioSUC.CasiParticolari.CasiParticolari);

                // Any count above zero prints "X", so 2 gives "X". Zero or less gives an empty
                // string, which the final loop turns into a space.
                txtNrCopie.Text = FrontespizioSUC.CasiParticolari.CopiaConforme > 0 ? "X" : "";
                txtCodFisIntermediario.Text = FrontespizioSUC.ImpegnoATrasmettere.CFintermediario;
				// Shows the XML text of the transmission-commitment value, looked up through its
				// XmlEnumAttribute like the other enums.
				txtFlagViaTelematica.Text = ((System.Xml.Serialization.XmlEnumAttribute)typeof(ImpegnoPresentazione_Type).GetMember(FrontespizioSUC.ImpegnoATrasmettere.ImpegnoATrasmettere.ToString())[0].GetCustomAttributes(typeof(System.Xml.Serialization.XmlEnumAttribute), false)[0]).Name;
                // Commitment date, split into day, month and year only when flagged as present.
                if (FrontespizioSUC.ImpegnoATrasmettere.DataImpegnoSpecified)
                {
                    txtDataImpegnoGG.Text = FrontespizioSUC.ImpegnoATrasmettere.DataImpegno.Substring(0, 2);
                    txtDataImpegnoMM.Text = FrontespizioSUC.ImpegnoATrasmettere.DataImpegno.Substring(2, 2);
                    txtDataImpegnoAA.Text = FrontespizioSUC.ImpegnoATrasmettere.DataImpegno.Substring(4);
                }
                // Only clears the local reference.
                FrontespizioSUC = null;
			}
			// Runs even when no declaration was copied, so the designed labels are restyled too.
			// Only controls in the Detail band are visited.
			foreach (object control in this.Bands[BandKind.Detail].Controls)
			{
				// The exact type is compared, so controls of any other type, including subclasses,
				// are left alone.
				if (control.GetType() == typeof(XRLabel))
				{
					XRLabel label = (XRLabel)control;
					// Empty labels and labels holding "_" become a single space, so nothing
					// visible is printed for them.
					if (label.Text == String.Empty || label.Text == "_")
					{
						label.Text = " ";
					}
					// Black is forced on every visited label, whatever the designer set.
					label.ForeColor = System.Drawing.Color.Black;
					// Builds a new Font from the current one with FontStyleText; family and size
					// are kept.
					label.Font = new Font(label.Font, m_FontStyleText);
					// The text is measured with the font just applied. If it is wider than the
					// label (for example 150 against a width of 100), the label switches to
					// wrapped, growing, top-left text.
					int textWidth = TextRenderer.MeasureText(label.Text, label.Font).Width;
					if (textWidth > label.Width)
					{
						label.WordWrap = true;
						label.Multiline = true;
						label.CanGrow = true;
						label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
						// The font drops to 7 points in the same family. The width is not measured
						// again after shrinking.
						label.Font=new Font(label.Font.Name,7,m_FontStyleText);
					}

				}
			}


        }

        /// <summary>
        /// Releases the designer container when disposing, then lets the base report dispose
        /// itself.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
