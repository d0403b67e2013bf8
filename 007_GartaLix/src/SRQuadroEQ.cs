/*
 * Fills a printable report form for one vessel entry of the EQ section of a declaration held in a
 * Fornitura object. The constructor builds the page header and detail bands, with every data label
 * showing a "_" placeholder. SetFields then writes the header labels, picks one entry by module
 * and vessel index, copies its fields and up to three devolution rows into the detail labels, and
 * finally restyles those labels. FontStyleText must be set before SetFields, because SetFields
 * reads it and nothing else does.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Xml.Serialization;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;

namespace GartaLix
{
	/// <summary>
	/// Summary description for SRQuadroEQ.
	/// </summary>
	public class SRQuadroEQ : DevExpress.XtraReports.UI.XtraReport
	{
		/// <summary>
		/// Style applied to every label font in SetFields; if never set it keeps the enum default
		/// of zero, which is FontStyle.Regular, replacing the designer's Bold.
		/// </summary>
		private System.Drawing.FontStyle m_FontStyleText;		
		private System.ComponentModel.IContainer components;
		private DevExpress.XtraReports.UI.DetailBand Detail;
		private DevExpress.XtraReports.UI.PageHeaderBand PageHeader;
		public DevExpress.XtraReports.UI.XRLabel txtCodiceFiscaleDeCuius;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiduzioni2;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiduzioni1;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzRiduzioni3;
		private DevExpress.XtraReports.UI.XRLabel txtBeneEstero;
		private DevExpress.XtraReports.UI.XRLabel txtStazza;
		private DevExpress.XtraReports.UI.XRLabel txtLunghezza;
		private DevExpress.XtraReports.UI.XRLabel txtPossessoN;
		private DevExpress.XtraReports.UI.XRLabel txtPossessoD;
		private DevExpress.XtraReports.UI.XRLabel txtValore;
		private DevExpress.XtraReports.UI.XRLabel txtImpostaEstero;
		private DevExpress.XtraReports.UI.XRLabel txtCodDiritto;
		private DevExpress.XtraReports.UI.XRLabel txtNrIscrizione;
		private DevExpress.XtraReports.UI.XRLabel txtTipoUnita;
		private DevExpress.XtraReports.UI.XRLabel txtAnnoCostruzione;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzAgevolaz2;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzDiritto2;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzValore2;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzAgevolaz1;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzDiritto1;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzValore1;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzAgevolaz3;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzDiritto3;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzValore3;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzContinuazione;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaD2;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzRigo2;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaN2;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzMod2;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaD1;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzRigo1;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaN1;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzMod1;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaD3;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzRigo3;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzQuotaN3;
		private DevExpress.XtraReports.UI.XRLabel txtDevoluzMod3;
		private DevExpress.XtraReports.UI.XRLabel txtAnnoIscrizione;
		private DevExpress.XtraReports.UI.XRLabel txtSiglaUfficio;
		private DevExpress.XtraReports.UI.XRLabel txtNazionalita;
		private DevExpress.XtraReports.UI.XRLabel txtModulo;
		private DevExpress.XtraReports.UI.XRLabel txtValorePrecSucc;

		/// <summary>
		/// Only read inside SetFields, so a value assigned after that call does not change fonts
		/// already built.
		/// </summary>
		public FontStyle FontStyleText
		{ 
			get
			{
				return m_FontStyleText;
			}
			set
			{
				m_FontStyleText=value;
			}
		}
				
		/// <summary>
		/// InitializeComponent creates every band and label; SetFields needs them, so it can only
		/// run after this constructor.
		/// </summary>
		public SRQuadroEQ()
		{
			// Required for Designer support
			InitializeComponent();
		}	

		/// <summary>
		/// pIndexModulo is zero-based: it selects the outer QuadroEQ entry and is also printed
		/// one-based in the header. pIndexNavi selects the vessel inside that module. Labels that
		/// get no value keep "_" until the final loop turns them into a blank.
		/// </summary>
		public void SetFields(Fornitura pFornitura, int pIndexModulo, int pIndexNavi)
		{
			txtCodiceFiscaleDeCuius.Text=pFornitura.Dichiarazione.Frontespizio.CodiceFiscaleDefunto;
			txtCodiceFiscaleDeCuius.Font=new Font(txtCodiceFiscaleDeCuius.Font,m_FontStyleText);
			Utils.LabelSpaced(Bands,BandKind.PageHeader,txtCodiceFiscaleDeCuius,"CodFisDeCuius",21);
					
			txtModulo.Font=new Font(txtModulo.Font,m_FontStyleText);
			// The "000" format pads to three digits, so pIndexModulo 0 prints "001" and 11 prints
			// "012".
			txtModulo.Text=string.Format("{0:000}",pIndexModulo+1);
			Utils.LabelSpaced(Bands,BandKind.PageHeader,txtModulo,"mod",21);
				
			// The two unbraced ifs nest; if either flag is false, only the header labels and the
			// final styling loop run.
			if (pFornitura.DichiarazioneSpecified)
				if (pFornitura.Dichiarazione.QuadroEQSpecified)
				{
					//b Imbarcazioni da diporto o navi da diporto
					Dichiarazione_SUC_TypeModuloNavi qGenericoNavi=new Dichiarazione_SUC_TypeModuloNavi();
					// Both indexes are used as given, so they must fall inside the bounds of
					// QuadroEQ and of the chosen module.
					qGenericoNavi=pFornitura.Dichiarazione.QuadroEQ[pIndexModulo][pIndexNavi];

					//r EQ1
					txtAnnoCostruzione.Text=qGenericoNavi.Tipo.AnnoCostruzione;
					txtAnnoIscrizione.Text=qGenericoNavi.Tipo.AnnoIscrizione;
					txtBeneEstero.Text=Utils.CheckBoolean(qGenericoNavi.BeniEsteri.BeneSitoEstero);
					// Turns the enum value into its name, looks up that member and prints the Name
					// of its XmlEnumAttribute, which is the code as serialized rather than the C#
					// identifier. The two [0] lookups require the member to exist and to carry
					// that attribute. The same pattern is used for every coded field below.
					if (qGenericoNavi.CodiceDiritto_PSpecified)
						txtCodDiritto.Text=((XmlEnumAttribute)typeof(CodiciDirittoNonImmobili).GetMember(qGenericoNavi.CodiceDiritto_P.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute),false)[0]).Name;
					txtImpostaEstero.Text=qGenericoNavi.BeniEsteri.ImpostaVersataEstero;
					// Dimensione holds an XML choice: ItemElementName tells which element Item
					// came from. A length goes to txtLunghezza and anything else goes to
					// txtStazza, so one of the two labels always keeps its placeholder.
					if (qGenericoNavi.Tipo.Dimensione.ItemElementName==ItemChoiceType4.Lunghezza)
					{
						if (qGenericoNavi.Tipo.Dimensione.Item!=null)
							txtLunghezza.Text=qGenericoNavi.Tipo.Dimensione.Item.ToString();
					}
					else
					{
						if (qGenericoNavi.Tipo.Dimensione.Item!=null)
							txtStazza.Text=qGenericoNavi.Tipo.Dimensione.Item.ToString();
					}
					txtNazionalita.Text=qGenericoNavi.Tipo.Nazionalita;
					txtNrIscrizione.Text=qGenericoNavi.Tipo.NumeroIscrizione;
					txtPossessoD.Text=qGenericoNavi.Possesso.PossessoDenominatore;
					txtPossessoN.Text=qGenericoNavi.Possesso.PossessoNumeratore;
					txtSiglaUfficio.Text=qGenericoNavi.Tipo.SiglaUfficioIscrizione;
					if (qGenericoNavi.Tipo.TipoUnitaSpecified)
						txtTipoUnita.Text=((XmlEnumAttribute)typeof(TipoUnita_Type).GetMember(qGenericoNavi.Tipo.TipoUnita.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute),false)[0]).Name;
					txtValore.Text=qGenericoNavi.Valore;
					txtValorePrecSucc.Text=qGenericoNavi.ValorePrecSucc;

					//v Devoluzione	
					if (qGenericoNavi.DevoluzioneEQSpecified)
					{
						DevoluzioneNonImmobili_Type qDevoluzione=new DevoluzioneNonImmobili_Type();
						DevoluzioneNonImmobili_TypeDevoluzione qDevoluzioneIns=new DevoluzioneNonImmobili_TypeDevoluzione();
						qDevoluzione=qGenericoNavi.DevoluzioneEQ;
						// Continuazione and the rows are printed only when the inner list is
						// flagged as present; otherwise all devolution labels stay blank.
						if (qDevoluzione.DevoluzioneSpecified)
						{
							txtDevoluzContinuazione.Text=Utils.CheckBoolean(qDevoluzione.Continuazione);
							List<DevoluzioneNonImmobili_TypeDevoluzione> qDevoluzioneList=new List<DevoluzioneNonImmobili_TypeDevoluzione>();
							// A one-based counter maps list position to the first, second or third
							// printed row. Entries past the third match no case and are skipped.
							// For example, with four entries rows 1 to 3 are filled and the fourth
							// is not shown.
							int indexDevoluzione=1;
							qDevoluzioneList=qDevoluzione.Devoluzione;
							foreach( DevoluzioneNonImmobili_TypeDevoluzione dti in qDevoluzioneList)
							{
								IdentificazioneRigo_Type qIdentificazione=new IdentificazioneRigo_Type();
								qIdentificazione=dti.IdentificazioneSoggetto;
																
								switch (indexDevoluzione)
								{
									case 1:
										//b Identificazione soggetti
										txtDevoluzRigo1.Text=qIdentificazione.Rigo;
										txtDevoluzMod1.Text=qIdentificazione.Modulo;
										// An absent Agevolazioni becomes an empty string, which
										// the final loop replaces with a blank.
										txtDevoluzAgevolaz1.Text=dti.AgevolazioniSpecified ? dti.Agevolazioni : string.Empty;
										txtDevoluzQuotaN1.Text=dti.Quota.QuotaElementi.QuotaNumeratore;
										txtDevoluzQuotaD1.Text=dti.Quota.QuotaElementi.QuotaDenominatore;
																					
										// Codes print only when flagged as specified; otherwise
										// the label keeps "_" and is blanked later. The same holds
										// for Riduzioni below.
										if (dti.CodiceDiritto_RipSpecified)
											txtDevoluzDiritto1.Text=((XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(dti.CodiceDiritto_Rip.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute),false)[0]).Name;
										
										//v valore quota
										txtDevoluzValore1.Text=
											PrintUtils.ValoreQuota(dti.Quota.QuotaValore);
										
										if (dti.RiduzioniSpecified)
											txtDevoluzRiduzioni1.Text=((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(dti.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute),false)[0]).Name;
										break;
									// Same mapping as case 1, written to the second row of labels.
									case 2:
										//b Identificazione soggetti
										txtDevoluzRigo2.Text=qIdentificazione.Rigo;
										txtDevoluzMod2.Text=qIdentificazione.Modulo;
										txtDevoluzAgevolaz2.Text=dti.AgevolazioniSpecified ? dti.Agevolazioni : string.Empty;
										txtDevoluzQuotaN2.Text=dti.Quota.QuotaElementi.QuotaNumeratore;
										txtDevoluzQuotaD2.Text=dti.Quota.QuotaElementi.QuotaDenominatore;
																					
										if (dti.CodiceDiritto_RipSpecified)
											txtDevoluzDiritto2.Text=((XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(dti.CodiceDiritto_Rip.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute),false)[0]).Name;
										
										//v valore quota
										txtDevoluzValore2.Text=
											PrintUtils.ValoreQuota(dti.Quota.QuotaValore);
										
										if (dti.RiduzioniSpecified)
											txtDevoluzRiduzioni2.Text=((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(dti.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute),false)[0]).Name;
										break;
									// Same mapping as case 1, written to the third row of labels.
									case 3:
										//b Identificazione soggetti
										txtDevoluzRigo3.Text=qIdentificazione.Rigo;
										txtDevoluzMod3.Text=qIdentificazione.Modulo;
										txtDevoluzAgevolaz3.Text=dti.AgevolazioniSpecified ? dti.Agevolazioni : string.Empty;
										txtDevoluzQuotaN3.Text=dti.Quota.QuotaElementi.QuotaNumeratore;
										txtDevoluzQuotaD3.Text=dti.Quota.QuotaElementi.QuotaDenominatore;
																					
										if (dti.CodiceDiritto_RipSpecified)
											txtDevoluzDiritto3.Text=((XmlEnumAttribute)typeof(CodiciDirittoNonImmobiliDevoluzione).GetMember(dti.CodiceDiritto_Rip.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute),false)[0]).Name;
										
										//v valore quota
										txtDevoluzValore3.Text=
											PrintUtils.ValoreQuota(dti.Quota.QuotaValore);
										
										if (dti.RiduzioniSpecified)
											txtDevoluzRiduzioni3.Text=((XmlEnumAttribute)typeof(CodiciRiduzioni25comma1_Type).GetMember(dti.Riduzioni.ToString())[0].GetCustomAttributes(typeof(XmlEnumAttribute),false)[0]).Name;
										break;
								}

								qIdentificazione=null;
								indexDevoluzione=indexDevoluzione+1;
							}
						}
						qDevoluzione=null;
					}
				}

			//imposta lo stile di scrittura (neretto o normale) per ogni etichetta IMPAGINAZIONE	
			foreach (object wOggetto in ((XRControl)Bands[BandKind.Detail]).Controls)
			{
				// An exact type comparison, so a control whose type derives from XRLabel is not
				// restyled. Only the Detail band is walked; the two header labels received their
				// font earlier, before LabelSpaced ran.
				if (wOggetto.GetType()==typeof(XRLabel))
				{
					XRLabel wEtichetta=(XRLabel)wOggetto;
					// Turns both an unfilled designer placeholder and an empty value into a single
					// space, so no underscore is printed in a field left empty.
					if (wEtichetta.Text==string.Empty || wEtichetta.Text=="_")
						wEtichetta.Text=" ";
					
					// Overrides the designer's ControlText colour with plain black for every
					// detail label.
					wEtichetta.ForeColor=Color.Black;
					wEtichetta.Font=new Font(wEtichetta.Font,m_FontStyleText);							
				}
			}	
		}

		/// <summary> 
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// InitializeComponent never assigns components, so this branch is skipped and only the
			// base disposal runs.
			if( disposing && components != null )
			{
				components.Dispose();
			}
			base.Dispose( disposing );
		}

		#region Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			this.Detail = new DevExpress.XtraReports.UI.DetailBand();
			this.txtDevoluzMod3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzQuotaN3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzRigo3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzQuotaD3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzMod1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzQuotaN1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzRigo1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzQuotaD1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzMod2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzQuotaN2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzRigo2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzQuotaD2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzContinuazione = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzValore3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzDiritto3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzAgevolaz3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzValore1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzDiritto1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzAgevolaz1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzValore2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzDiritto2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzAgevolaz2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAnnoCostruzione = new DevExpress.XtraReports.UI.XRLabel();
			this.txtTipoUnita = new DevExpress.XtraReports.UI.XRLabel();
			this.txtNrIscrizione = new DevExpress.XtraReports.UI.XRLabel();
			this.txtCodDiritto = new DevExpress.XtraReports.UI.XRLabel();
			this.txtImpostaEstero = new DevExpress.XtraReports.UI.XRLabel();
			this.txtValore = new DevExpress.XtraReports.UI.XRLabel();
			this.txtPossessoD = new DevExpress.XtraReports.UI.XRLabel();
			this.txtPossessoN = new DevExpress.XtraReports.UI.XRLabel();
			this.txtLunghezza = new DevExpress.XtraReports.UI.XRLabel();
			this.txtStazza = new DevExpress.XtraReports.UI.XRLabel();
			this.txtBeneEstero = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzRiduzioni3 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzRiduzioni1 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtDevoluzRiduzioni2 = new DevExpress.XtraReports.UI.XRLabel();
			this.txtNazionalita = new DevExpress.XtraReports.UI.XRLabel();
			this.txtSiglaUfficio = new DevExpress.XtraReports.UI.XRLabel();
			this.txtAnnoIscrizione = new DevExpress.XtraReports.UI.XRLabel();
			this.txtValorePrecSucc = new DevExpress.XtraReports.UI.XRLabel();
			this.PageHeader = new DevExpress.XtraReports.UI.PageHeaderBand();
			this.txtModulo = new DevExpress.XtraReports.UI.XRLabel();
			this.txtCodiceFiscaleDeCuius = new DevExpress.XtraReports.UI.XRLabel();
			((System.ComponentModel.ISupportInitialize)(this)).BeginInit();
			// 
			// Detail
			// 
			this.Detail.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
				this.txtDevoluzMod3,
				this.txtDevoluzQuotaN3,
				this.txtDevoluzRigo3,
				this.txtDevoluzQuotaD3,
				this.txtDevoluzMod1,
				this.txtDevoluzQuotaN1,
				this.txtDevoluzRigo1,
				this.txtDevoluzQuotaD1,
				this.txtDevoluzMod2,
				this.txtDevoluzQuotaN2,
				this.txtDevoluzRigo2,
				this.txtDevoluzQuotaD2,
				this.txtDevoluzContinuazione,
				this.txtDevoluzValore3,
				this.txtDevoluzDiritto3,
				this.txtDevoluzAgevolaz3,
				this.txtDevoluzValore1,
				this.txtDevoluzDiritto1,
				this.txtDevoluzAgevolaz1,
				this.txtDevoluzValore2,
				this.txtDevoluzDiritto2,
				this.txtDevoluzAgevolaz2,
				this.txtAnnoCostruzione,
				this.txtTipoUnita,
				this.txtNrIscrizione,
				this.txtCodDiritto,
				this.txtImpostaEstero,
				this.txtValore,
				this.txtPossessoD,
				this.txtPossessoN,
				this.txtLunghezza,
				this.txtStazza,
				this.txtBeneEstero,
				this.txtDevoluzRiduzioni3,
				this.txtDevoluzRiduzioni1,
				this.txtDevoluzRiduzioni2,
				this.txtNazionalita,
				this.txtSiglaUfficio,
				this.txtAnnoIscrizione,
				this.txtValorePrecSucc});
			this.Detail.Height = 251;
			this.Detail.Name = "Detail";
			this.Detail.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
			this.Detail.StylePriority.UseTextAlignment = false;
			this.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			// 
			// txtDevoluzMod3
			// 
			this.txtDevoluzMod3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzMod3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzMod3.Location = new System.Drawing.Point(125, 202);
			this.txtDevoluzMod3.Name = "txtDevoluzMod3";
			this.txtDevoluzMod3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzMod3.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzMod3.StylePriority.UseFont = false;
			this.txtDevoluzMod3.StylePriority.UseForeColor = false;
			this.txtDevoluzMod3.StylePriority.UseTextAlignment = false;
			this.txtDevoluzMod3.Text = "_";
			this.txtDevoluzMod3.WordWrap = false;
			// 
			// txtDevoluzQuotaN3
			// 
			this.txtDevoluzQuotaN3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzQuotaN3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzQuotaN3.Location = new System.Drawing.Point(175, 202);
			this.txtDevoluzQuotaN3.Name = "txtDevoluzQuotaN3";
			this.txtDevoluzQuotaN3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzQuotaN3.Size = new System.Drawing.Size(60, 25);
			this.txtDevoluzQuotaN3.StylePriority.UseFont = false;
			this.txtDevoluzQuotaN3.StylePriority.UseForeColor = false;
			this.txtDevoluzQuotaN3.StylePriority.UseTextAlignment = false;
			this.txtDevoluzQuotaN3.Text = "_";
			this.txtDevoluzQuotaN3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtDevoluzQuotaN3.WordWrap = false;
			// 
			// txtDevoluzRigo3
			// 
			this.txtDevoluzRigo3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzRigo3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzRigo3.Location = new System.Drawing.Point(75, 202);
			this.txtDevoluzRigo3.Name = "txtDevoluzRigo3";
			this.txtDevoluzRigo3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzRigo3.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzRigo3.StylePriority.UseFont = false;
			this.txtDevoluzRigo3.StylePriority.UseForeColor = false;
			this.txtDevoluzRigo3.StylePriority.UseTextAlignment = false;
			this.txtDevoluzRigo3.Text = "_";
			this.txtDevoluzRigo3.WordWrap = false;
			// 
			// txtDevoluzQuotaD3
			// 
			this.txtDevoluzQuotaD3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzQuotaD3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzQuotaD3.Location = new System.Drawing.Point(250, 202);
			this.txtDevoluzQuotaD3.Name = "txtDevoluzQuotaD3";
			this.txtDevoluzQuotaD3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzQuotaD3.Size = new System.Drawing.Size(67, 25);
			this.txtDevoluzQuotaD3.StylePriority.UseFont = false;
			this.txtDevoluzQuotaD3.StylePriority.UseForeColor = false;
			this.txtDevoluzQuotaD3.StylePriority.UseTextAlignment = false;
			this.txtDevoluzQuotaD3.Text = "_";
			this.txtDevoluzQuotaD3.WordWrap = false;
			// 
			// txtDevoluzMod1
			// 
			this.txtDevoluzMod1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzMod1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzMod1.Location = new System.Drawing.Point(125, 140);
			this.txtDevoluzMod1.Name = "txtDevoluzMod1";
			this.txtDevoluzMod1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzMod1.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzMod1.StylePriority.UseFont = false;
			this.txtDevoluzMod1.StylePriority.UseForeColor = false;
			this.txtDevoluzMod1.StylePriority.UseTextAlignment = false;
			this.txtDevoluzMod1.Text = "_";
			this.txtDevoluzMod1.WordWrap = false;
			// 
			// txtDevoluzQuotaN1
			// 
			this.txtDevoluzQuotaN1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzQuotaN1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzQuotaN1.Location = new System.Drawing.Point(175, 140);
			this.txtDevoluzQuotaN1.Name = "txtDevoluzQuotaN1";
			this.txtDevoluzQuotaN1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzQuotaN1.Size = new System.Drawing.Size(60, 25);
			this.txtDevoluzQuotaN1.StylePriority.UseFont = false;
			this.txtDevoluzQuotaN1.StylePriority.UseForeColor = false;
			this.txtDevoluzQuotaN1.StylePriority.UseTextAlignment = false;
			this.txtDevoluzQuotaN1.Text = "_";
			this.txtDevoluzQuotaN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtDevoluzQuotaN1.WordWrap = false;
			// 
			// txtDevoluzRigo1
			// 
			this.txtDevoluzRigo1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzRigo1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzRigo1.Location = new System.Drawing.Point(75, 140);
			this.txtDevoluzRigo1.Name = "txtDevoluzRigo1";
			this.txtDevoluzRigo1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzRigo1.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzRigo1.StylePriority.UseFont = false;
			this.txtDevoluzRigo1.StylePriority.UseForeColor = false;
			this.txtDevoluzRigo1.StylePriority.UseTextAlignment = false;
			this.txtDevoluzRigo1.Text = "_";
			this.txtDevoluzRigo1.WordWrap = false;
			// 
			// txtDevoluzQuotaD1
			// 
			this.txtDevoluzQuotaD1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzQuotaD1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzQuotaD1.Location = new System.Drawing.Point(250, 140);
			this.txtDevoluzQuotaD1.Name = "txtDevoluzQuotaD1";
			this.txtDevoluzQuotaD1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzQuotaD1.Size = new System.Drawing.Size(67, 25);
			this.txtDevoluzQuotaD1.StylePriority.UseFont = false;
			this.txtDevoluzQuotaD1.StylePriority.UseForeColor = false;
			this.txtDevoluzQuotaD1.StylePriority.UseTextAlignment = false;
			this.txtDevoluzQuotaD1.Text = "_";
			this.txtDevoluzQuotaD1.WordWrap = false;
			// 
			// txtDevoluzMod2
			// 
			this.txtDevoluzMod2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzMod2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzMod2.Location = new System.Drawing.Point(125, 171);
			this.txtDevoluzMod2.Name = "txtDevoluzMod2";
			this.txtDevoluzMod2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzMod2.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzMod2.StylePriority.UseFont = false;
			this.txtDevoluzMod2.StylePriority.UseForeColor = false;
			this.txtDevoluzMod2.StylePriority.UseTextAlignment = false;
			this.txtDevoluzMod2.Text = "_";
			this.txtDevoluzMod2.WordWrap = false;
			// 
			// txtDevoluzQuotaN2
			// 
			this.txtDevoluzQuotaN2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzQuotaN2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzQuotaN2.Location = new System.Drawing.Point(175, 171);
			this.txtDevoluzQuotaN2.Name = "txtDevoluzQuotaN2";
			this.txtDevoluzQuotaN2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzQuotaN2.Size = new System.Drawing.Size(60, 25);
			this.txtDevoluzQuotaN2.StylePriority.UseFont = false;
			this.txtDevoluzQuotaN2.StylePriority.UseForeColor = false;
			this.txtDevoluzQuotaN2.StylePriority.UseTextAlignment = false;
			this.txtDevoluzQuotaN2.Text = "_";
			this.txtDevoluzQuotaN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtDevoluzQuotaN2.WordWrap = false;
			// 
			// txtDevoluzRigo2
			// 
			this.txtDevoluzRigo2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzRigo2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzRigo2.Location = new System.Drawing.Point(75, 171);
			this.txtDevoluzRigo2.Name = "txtDevoluzRigo2";
			this.txtDevoluzRigo2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzRigo2.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzRigo2.StylePriority.UseFont = false;
			this.txtDevoluzRigo2.StylePriority.UseForeColor = false;
			this.txtDevoluzRigo2.StylePriority.UseTextAlignment = false;
			this.txtDevoluzRigo2.Text = "_";
			this.txtDevoluzRigo2.WordWrap = false;
			// 
			// txtDevoluzQuotaD2
			// 
			this.txtDevoluzQuotaD2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzQuotaD2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzQuotaD2.Location = new System.Drawing.Point(250, 171);
			this.txtDevoluzQuotaD2.Name = "txtDevoluzQuotaD2";
			this.txtDevoluzQuotaD2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzQuotaD2.Size = new System.Drawing.Size(67, 25);
			this.txtDevoluzQuotaD2.StylePriority.UseFont = false;
			this.txtDevoluzQuotaD2.StylePriority.UseForeColor = false;
			this.txtDevoluzQuotaD2.StylePriority.UseTextAlignment = false;
			this.txtDevoluzQuotaD2.Text = "_";
			this.txtDevoluzQuotaD2.WordWrap = false;
			// 
			// txtDevoluzContinuazione
			// 
			this.txtDevoluzContinuazione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzContinuazione.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzContinuazione.Location = new System.Drawing.Point(667, 202);
			this.txtDevoluzContinuazione.Name = "txtDevoluzContinuazione";
			this.txtDevoluzContinuazione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzContinuazione.Size = new System.Drawing.Size(31, 25);
			this.txtDevoluzContinuazione.StylePriority.UseFont = false;
			this.txtDevoluzContinuazione.StylePriority.UseForeColor = false;
			this.txtDevoluzContinuazione.StylePriority.UseTextAlignment = false;
			this.txtDevoluzContinuazione.Text = "_";
			this.txtDevoluzContinuazione.WordWrap = false;
			// 
			// txtDevoluzValore3
			// 
			this.txtDevoluzValore3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzValore3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzValore3.Location = new System.Drawing.Point(400, 202);
			this.txtDevoluzValore3.Name = "txtDevoluzValore3";
			this.txtDevoluzValore3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzValore3.Size = new System.Drawing.Size(125, 25);
			this.txtDevoluzValore3.StylePriority.UseFont = false;
			this.txtDevoluzValore3.StylePriority.UseForeColor = false;
			this.txtDevoluzValore3.StylePriority.UseTextAlignment = false;
			this.txtDevoluzValore3.Text = "_";
			this.txtDevoluzValore3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtDevoluzValore3.WordWrap = false;
			// 
			// txtDevoluzDiritto3
			// 
			this.txtDevoluzDiritto3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzDiritto3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzDiritto3.Location = new System.Drawing.Point(342, 202);
			this.txtDevoluzDiritto3.Name = "txtDevoluzDiritto3";
			this.txtDevoluzDiritto3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzDiritto3.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzDiritto3.StylePriority.UseFont = false;
			this.txtDevoluzDiritto3.StylePriority.UseForeColor = false;
			this.txtDevoluzDiritto3.StylePriority.UseTextAlignment = false;
			this.txtDevoluzDiritto3.Text = "_";
			this.txtDevoluzDiritto3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtDevoluzDiritto3.WordWrap = false;
			// 
			// txtDevoluzAgevolaz3
			// 
			this.txtDevoluzAgevolaz3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzAgevolaz3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzAgevolaz3.Location = new System.Drawing.Point(545, 202);
			this.txtDevoluzAgevolaz3.Name = "txtDevoluzAgevolaz3";
			this.txtDevoluzAgevolaz3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzAgevolaz3.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzAgevolaz3.StylePriority.UseFont = false;
			this.txtDevoluzAgevolaz3.StylePriority.UseForeColor = false;
			this.txtDevoluzAgevolaz3.StylePriority.UseTextAlignment = false;
			this.txtDevoluzAgevolaz3.Text = "_";
			this.txtDevoluzAgevolaz3.WordWrap = false;
			// 
			// txtDevoluzValore1
			// 
			this.txtDevoluzValore1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzValore1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzValore1.Location = new System.Drawing.Point(400, 140);
			this.txtDevoluzValore1.Name = "txtDevoluzValore1";
			this.txtDevoluzValore1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzValore1.Size = new System.Drawing.Size(125, 25);
			this.txtDevoluzValore1.StylePriority.UseFont = false;
			this.txtDevoluzValore1.StylePriority.UseForeColor = false;
			this.txtDevoluzValore1.StylePriority.UseTextAlignment = false;
			this.txtDevoluzValore1.Text = "_";
			this.txtDevoluzValore1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtDevoluzValore1.WordWrap = false;
			// 
			// txtDevoluzDiritto1
			// 
			this.txtDevoluzDiritto1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzDiritto1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzDiritto1.Location = new System.Drawing.Point(342, 140);
			this.txtDevoluzDiritto1.Name = "txtDevoluzDiritto1";
			this.txtDevoluzDiritto1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzDiritto1.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzDiritto1.StylePriority.UseFont = false;
			this.txtDevoluzDiritto1.StylePriority.UseForeColor = false;
			this.txtDevoluzDiritto1.StylePriority.UseTextAlignment = false;
			this.txtDevoluzDiritto1.Text = "_";
			this.txtDevoluzDiritto1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtDevoluzDiritto1.WordWrap = false;
			// 
			// txtDevoluzAgevolaz1
			// 
			this.txtDevoluzAgevolaz1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzAgevolaz1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzAgevolaz1.Location = new System.Drawing.Point(545, 140);
			this.txtDevoluzAgevolaz1.Name = "txtDevoluzAgevolaz1";
			this.txtDevoluzAgevolaz1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzAgevolaz1.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzAgevolaz1.StylePriority.UseFont = false;
			this.txtDevoluzAgevolaz1.StylePriority.UseForeColor = false;
			this.txtDevoluzAgevolaz1.StylePriority.UseTextAlignment = false;
			this.txtDevoluzAgevolaz1.Text = "_";
			this.txtDevoluzAgevolaz1.WordWrap = false;
			// 
			// txtDevoluzValore2
			// 
			this.txtDevoluzValore2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzValore2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzValore2.Location = new System.Drawing.Point(400, 171);
			this.txtDevoluzValore2.Name = "txtDevoluzValore2";
			this.txtDevoluzValore2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzValore2.Size = new System.Drawing.Size(125, 25);
			this.txtDevoluzValore2.StylePriority.UseFont = false;
			this.txtDevoluzValore2.StylePriority.UseForeColor = false;
			this.txtDevoluzValore2.StylePriority.UseTextAlignment = false;
			this.txtDevoluzValore2.Text = "_";
			this.txtDevoluzValore2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtDevoluzValore2.WordWrap = false;
			// 
			// txtDevoluzDiritto2
			// 
			this.txtDevoluzDiritto2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzDiritto2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzDiritto2.Location = new System.Drawing.Point(342, 171);
			this.txtDevoluzDiritto2.Name = "txtDevoluzDiritto2";
			this.txtDevoluzDiritto2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzDiritto2.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzDiritto2.StylePriority.UseFont = false;
			this.txtDevoluzDiritto2.StylePriority.UseForeColor = false;
			this.txtDevoluzDiritto2.StylePriority.UseTextAlignment = false;
			this.txtDevoluzDiritto2.Text = "_";
			this.txtDevoluzDiritto2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtDevoluzDiritto2.WordWrap = false;
			// 
			// txtDevoluzAgevolaz2
			// 
			this.txtDevoluzAgevolaz2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzAgevolaz2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzAgevolaz2.Location = new System.Drawing.Point(545, 171);
			this.txtDevoluzAgevolaz2.Name = "txtDevoluzAgevolaz2";
			this.txtDevoluzAgevolaz2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzAgevolaz2.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzAgevolaz2.StylePriority.UseFont = false;
			this.txtDevoluzAgevolaz2.StylePriority.UseForeColor = false;
			this.txtDevoluzAgevolaz2.StylePriority.UseTextAlignment = false;
			this.txtDevoluzAgevolaz2.Text = "_";
			this.txtDevoluzAgevolaz2.WordWrap = false;
			// 
			// txtAnnoCostruzione
			// 
			this.txtAnnoCostruzione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtAnnoCostruzione.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAnnoCostruzione.Location = new System.Drawing.Point(58, 31);
			this.txtAnnoCostruzione.Name = "txtAnnoCostruzione";
			this.txtAnnoCostruzione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAnnoCostruzione.Size = new System.Drawing.Size(133, 25);
			this.txtAnnoCostruzione.StylePriority.UseFont = false;
			this.txtAnnoCostruzione.StylePriority.UseForeColor = false;
			this.txtAnnoCostruzione.StylePriority.UseTextAlignment = false;
			this.txtAnnoCostruzione.Text = "_";
			this.txtAnnoCostruzione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtAnnoCostruzione.WordWrap = false;
			// 
			// txtTipoUnita
			// 
			this.txtTipoUnita.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtTipoUnita.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtTipoUnita.Location = new System.Drawing.Point(58, 0);
			this.txtTipoUnita.Name = "txtTipoUnita";
			this.txtTipoUnita.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtTipoUnita.Size = new System.Drawing.Size(42, 25);
			this.txtTipoUnita.StylePriority.UseFont = false;
			this.txtTipoUnita.StylePriority.UseForeColor = false;
			this.txtTipoUnita.StylePriority.UseTextAlignment = false;
			this.txtTipoUnita.Text = "_";
			this.txtTipoUnita.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtTipoUnita.WordWrap = false;
			// 
			// txtNrIscrizione
			// 
			this.txtNrIscrizione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtNrIscrizione.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtNrIscrizione.Location = new System.Drawing.Point(578, 0);
			this.txtNrIscrizione.Name = "txtNrIscrizione";
			this.txtNrIscrizione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtNrIscrizione.Size = new System.Drawing.Size(117, 25);
			this.txtNrIscrizione.StylePriority.UseFont = false;
			this.txtNrIscrizione.StylePriority.UseForeColor = false;
			this.txtNrIscrizione.StylePriority.UseTextAlignment = false;
			this.txtNrIscrizione.Text = "_";
			this.txtNrIscrizione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtNrIscrizione.WordWrap = false;
			// 
			// txtCodDiritto
			// 
			this.txtCodDiritto.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtCodDiritto.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtCodDiritto.Location = new System.Drawing.Point(200, 77);
			this.txtCodDiritto.Name = "txtCodDiritto";
			this.txtCodDiritto.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtCodDiritto.Size = new System.Drawing.Size(33, 25);
			this.txtCodDiritto.StylePriority.UseFont = false;
			this.txtCodDiritto.StylePriority.UseForeColor = false;
			this.txtCodDiritto.StylePriority.UseTextAlignment = false;
			this.txtCodDiritto.Text = "_";
			this.txtCodDiritto.WordWrap = false;
			// 
			// txtImpostaEstero
			// 
			this.txtImpostaEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtImpostaEstero.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtImpostaEstero.Location = new System.Drawing.Point(303, 77);
			this.txtImpostaEstero.Name = "txtImpostaEstero";
			this.txtImpostaEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtImpostaEstero.Size = new System.Drawing.Size(108, 25);
			this.txtImpostaEstero.StylePriority.UseFont = false;
			this.txtImpostaEstero.StylePriority.UseForeColor = false;
			this.txtImpostaEstero.StylePriority.UseTextAlignment = false;
			this.txtImpostaEstero.Text = "_";
			this.txtImpostaEstero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtImpostaEstero.WordWrap = false;
			// 
			// txtValore
			// 
			this.txtValore.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtValore.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtValore.Location = new System.Drawing.Point(442, 77);
			this.txtValore.Name = "txtValore";
			this.txtValore.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtValore.Size = new System.Drawing.Size(108, 25);
			this.txtValore.StylePriority.UseFont = false;
			this.txtValore.StylePriority.UseForeColor = false;
			this.txtValore.StylePriority.UseTextAlignment = false;
			this.txtValore.Text = "_";
			this.txtValore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtValore.WordWrap = false;
			// 
			// txtPossessoD
			// 
			this.txtPossessoD.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtPossessoD.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtPossessoD.Location = new System.Drawing.Point(130, 77);
			this.txtPossessoD.Name = "txtPossessoD";
			this.txtPossessoD.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtPossessoD.Size = new System.Drawing.Size(61, 25);
			this.txtPossessoD.StylePriority.UseFont = false;
			this.txtPossessoD.StylePriority.UseForeColor = false;
			this.txtPossessoD.StylePriority.UseTextAlignment = false;
			this.txtPossessoD.Text = "_";
			this.txtPossessoD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtPossessoD.WordWrap = false;
			// 
			// txtPossessoN
			// 
			this.txtPossessoN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtPossessoN.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtPossessoN.Location = new System.Drawing.Point(50, 77);
			this.txtPossessoN.Name = "txtPossessoN";
			this.txtPossessoN.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtPossessoN.Size = new System.Drawing.Size(67, 25);
			this.txtPossessoN.StylePriority.UseFont = false;
			this.txtPossessoN.StylePriority.UseForeColor = false;
			this.txtPossessoN.StylePriority.UseTextAlignment = false;
			this.txtPossessoN.Text = "_";
			this.txtPossessoN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtPossessoN.WordWrap = false;
			// 
			// txtLunghezza
			// 
			this.txtLunghezza.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtLunghezza.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtLunghezza.Location = new System.Drawing.Point(225, 31);
			this.txtLunghezza.Name = "txtLunghezza";
			this.txtLunghezza.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtLunghezza.Size = new System.Drawing.Size(125, 25);
			this.txtLunghezza.StylePriority.UseFont = false;
			this.txtLunghezza.StylePriority.UseForeColor = false;
			this.txtLunghezza.StylePriority.UseTextAlignment = false;
			this.txtLunghezza.Text = "_";
			this.txtLunghezza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtLunghezza.WordWrap = false;
			// 
			// txtStazza
			// 
			this.txtStazza.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtStazza.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtStazza.Location = new System.Drawing.Point(392, 31);
			this.txtStazza.Name = "txtStazza";
			this.txtStazza.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtStazza.Size = new System.Drawing.Size(117, 25);
			this.txtStazza.StylePriority.UseFont = false;
			this.txtStazza.StylePriority.UseForeColor = false;
			this.txtStazza.StylePriority.UseTextAlignment = false;
			this.txtStazza.Text = "_";
			this.txtStazza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtStazza.WordWrap = false;
			// 
			// txtBeneEstero
			// 
			this.txtBeneEstero.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtBeneEstero.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtBeneEstero.Location = new System.Drawing.Point(250, 77);
			this.txtBeneEstero.Name = "txtBeneEstero";
			this.txtBeneEstero.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtBeneEstero.Size = new System.Drawing.Size(33, 25);
			this.txtBeneEstero.StylePriority.UseFont = false;
			this.txtBeneEstero.StylePriority.UseForeColor = false;
			this.txtBeneEstero.StylePriority.UseTextAlignment = false;
			this.txtBeneEstero.Text = "_";
			this.txtBeneEstero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter;
			this.txtBeneEstero.WordWrap = false;
			// 
			// txtDevoluzRiduzioni3
			// 
			this.txtDevoluzRiduzioni3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzRiduzioni3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzRiduzioni3.Location = new System.Drawing.Point(611, 202);
			this.txtDevoluzRiduzioni3.Name = "txtDevoluzRiduzioni3";
			this.txtDevoluzRiduzioni3.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzRiduzioni3.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzRiduzioni3.StylePriority.UseFont = false;
			this.txtDevoluzRiduzioni3.StylePriority.UseForeColor = false;
			this.txtDevoluzRiduzioni3.StylePriority.UseTextAlignment = false;
			this.txtDevoluzRiduzioni3.Text = "_";
			this.txtDevoluzRiduzioni3.WordWrap = false;
			// 
			// txtDevoluzRiduzioni1
			// 
			this.txtDevoluzRiduzioni1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzRiduzioni1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzRiduzioni1.Location = new System.Drawing.Point(611, 140);
			this.txtDevoluzRiduzioni1.Name = "txtDevoluzRiduzioni1";
			this.txtDevoluzRiduzioni1.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzRiduzioni1.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzRiduzioni1.StylePriority.UseFont = false;
			this.txtDevoluzRiduzioni1.StylePriority.UseForeColor = false;
			this.txtDevoluzRiduzioni1.StylePriority.UseTextAlignment = false;
			this.txtDevoluzRiduzioni1.Text = "_";
			this.txtDevoluzRiduzioni1.WordWrap = false;
			// 
			// txtDevoluzRiduzioni2
			// 
			this.txtDevoluzRiduzioni2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtDevoluzRiduzioni2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtDevoluzRiduzioni2.Location = new System.Drawing.Point(611, 171);
			this.txtDevoluzRiduzioni2.Name = "txtDevoluzRiduzioni2";
			this.txtDevoluzRiduzioni2.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtDevoluzRiduzioni2.Size = new System.Drawing.Size(33, 25);
			this.txtDevoluzRiduzioni2.StylePriority.UseFont = false;
			this.txtDevoluzRiduzioni2.StylePriority.UseForeColor = false;
			this.txtDevoluzRiduzioni2.StylePriority.UseTextAlignment = false;
			this.txtDevoluzRiduzioni2.Text = "_";
			this.txtDevoluzRiduzioni2.WordWrap = false;
			// 
			// txtNazionalita
			// 
			this.txtNazionalita.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtNazionalita.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtNazionalita.Location = new System.Drawing.Point(142, 0);
			this.txtNazionalita.Name = "txtNazionalita";
			this.txtNazionalita.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtNazionalita.Size = new System.Drawing.Size(133, 25);
			this.txtNazionalita.StylePriority.UseFont = false;
			this.txtNazionalita.StylePriority.UseForeColor = false;
			this.txtNazionalita.StylePriority.UseTextAlignment = false;
			this.txtNazionalita.Text = "_";
			this.txtNazionalita.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtNazionalita.WordWrap = false;
			// 
			// txtSiglaUfficio
			// 
			this.txtSiglaUfficio.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtSiglaUfficio.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtSiglaUfficio.Location = new System.Drawing.Point(311, 0);
			this.txtSiglaUfficio.Name = "txtSiglaUfficio";
			this.txtSiglaUfficio.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtSiglaUfficio.Size = new System.Drawing.Size(108, 25);
			this.txtSiglaUfficio.StylePriority.UseFont = false;
			this.txtSiglaUfficio.StylePriority.UseForeColor = false;
			this.txtSiglaUfficio.StylePriority.UseTextAlignment = false;
			this.txtSiglaUfficio.Text = "_";
			this.txtSiglaUfficio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtSiglaUfficio.WordWrap = false;
			// 
			// txtAnnoIscrizione
			// 
			this.txtAnnoIscrizione.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtAnnoIscrizione.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtAnnoIscrizione.Location = new System.Drawing.Point(458, 0);
			this.txtAnnoIscrizione.Name = "txtAnnoIscrizione";
			this.txtAnnoIscrizione.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtAnnoIscrizione.Size = new System.Drawing.Size(75, 25);
			this.txtAnnoIscrizione.StylePriority.UseFont = false;
			this.txtAnnoIscrizione.StylePriority.UseForeColor = false;
			this.txtAnnoIscrizione.StylePriority.UseTextAlignment = false;
			this.txtAnnoIscrizione.Text = "_";
			this.txtAnnoIscrizione.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft;
			this.txtAnnoIscrizione.WordWrap = false;
			// 
			// txtValorePrecSucc
			// 
			this.txtValorePrecSucc.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtValorePrecSucc.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtValorePrecSucc.Location = new System.Drawing.Point(582, 77);
			this.txtValorePrecSucc.Name = "txtValorePrecSucc";
			this.txtValorePrecSucc.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtValorePrecSucc.Size = new System.Drawing.Size(106, 25);
			this.txtValorePrecSucc.StylePriority.UseFont = false;
			this.txtValorePrecSucc.StylePriority.UseForeColor = false;
			this.txtValorePrecSucc.StylePriority.UseTextAlignment = false;
			this.txtValorePrecSucc.Text = "_";
			this.txtValorePrecSucc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight;
			this.txtValorePrecSucc.WordWrap = false;
			// 
			// PageHeader
			// 
			this.PageHeader.Controls.AddRange(new DevExpress.XtraReports.UI.XRControl[] {
				this.txtModulo,
				this.txtCodiceFiscaleDeCuius});
			this.PageHeader.Height = 426;
			this.PageHeader.Name = "PageHeader";
			this.PageHeader.Padding = new DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100F);
			this.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
			// 
			// txtModulo
			// 
			this.txtModulo.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtModulo.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtModulo.Location = new System.Drawing.Point(642, 117);
			this.txtModulo.Name = "txtModulo";
			this.txtModulo.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtModulo.Size = new System.Drawing.Size(42, 25);
			this.txtModulo.StylePriority.UseFont = false;
			this.txtModulo.StylePriority.UseForeColor = false;
			this.txtModulo.StylePriority.UseTextAlignment = false;
			this.txtModulo.Text = "_";
			this.txtModulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft;
			this.txtModulo.WordWrap = false;
			// 
			// txtCodiceFiscaleDeCuius
			// 
			this.txtCodiceFiscaleDeCuius.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.txtCodiceFiscaleDeCuius.ForeColor = System.Drawing.SystemColors.ControlText;
			this.txtCodiceFiscaleDeCuius.Location = new System.Drawing.Point(250, 70);
			this.txtCodiceFiscaleDeCuius.Name = "txtCodiceFiscaleDeCuius";
			this.txtCodiceFiscaleDeCuius.Padding = new DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F);
			this.txtCodiceFiscaleDeCuius.Size = new System.Drawing.Size(325, 25);
			this.txtCodiceFiscaleDeCuius.StylePriority.UseFont = false;
			this.txtCodiceFiscaleDeCuius.StylePriority.UseForeColor = false;
			this.txtCodiceFiscaleDeCuius.Text = "1234567890123456789012345678901234567890";
			this.txtCodiceFiscaleDeCuius.WordWrap = false;
			// 
			// SRQuadroEQ
			// 
			this.Bands.AddRange(new DevExpress.XtraReports.UI.Band[] {
				this.Detail,
				this.PageHeader});
			this.Margins = new System.Drawing.Printing.Margins(100, 30, 100, 100);
			this.Version = "8.2";
			((System.ComponentModel.ISupportInitialize)(this)).EndInit();
		}
		#endregion
	}
}
