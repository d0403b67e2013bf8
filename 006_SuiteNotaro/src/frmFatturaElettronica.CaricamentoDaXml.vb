' Fills the same form from an invoice already parsed into oFatt.FatturaEN rather than from the
' database. It reads header fields, supplier, transferee VAT, transmitter contacts, fiscal
' representative and issuer, then only the first body. Body lines are matched back to the CVociFE
' entries in ListaVociDaElaborare by description and amount to restore period dates, references,
' nature and other management data. Each related-document array becomes rows of lvAltriDatiVoci
' carrying a short type tag. Attachments are unpacked through GetFileToByte into the temp folder,
' and their paths are kept in lvAllegati. Line matching only finds data if ListaVociDaElaborare is
' already filled.
Option Compare Text
Imports WKSystem
Imports WKData
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.Net.Mail
Imports System.Xml
Imports DevComponents.DotNetBar
Imports WKEInvoice
Imports WKEInvoiceEN
Imports System.ServiceModel
Imports System.IO
Imports WKD
Imports System.Object
Partial Public Class frmFatturaElettronica
    Inherits System.Windows.Forms.Form
#Region "XML fatturaPA -> PARCELLA"

  ''' <summary>
  ''' Overwrites controls that the database loaders may have set. For the transferee VAT number, it
  ''' first compares against the existing value to raise a visible warning. Optional XML parts are
  ''' checked for Nothing before use.
  ''' </summary>
  Private Sub CaricaParcellaDatiIntegrativiXML()
    'In questo caso la fattura in parcella viene creata in XML
    '-------------------------------------
    'Elaborazione HEADER fatturaElttronica
    cbCodPaese.Text = oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.IdTrasmittente.IdPaese
    txProgressivoInvio.Text = oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ProgressivoInvio
    txCodiceDestinatario.Text = oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.CodiceDestinatario
    txRegimeFiscale.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.GetDescrizioneRegime

    MaskedTxtPIVATrasmittente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.IdTrasmittente.IdCodice
    MaskedTxtPEC.Text = oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.PECDestinatario

    If oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.Anagrafica IsNot Nothing Then
      ' The first item of the personal-data choice goes into the name box. A second item, when
      ' present and not Nothing, goes into the first-name box.
      txNominativoCedente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.Anagrafica.Items(0)
      If oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.Anagrafica.Items.Length > 1 Then
        If oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.Anagrafica.Items(1) IsNot Nothing Then
          txNomeCedente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.Anagrafica.Items(1)
        End If
      End If
    End If
    If oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.CodiceFiscale IsNot Nothing Then
      txCodFiscaleCedente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.CodiceFiscale
    End If
    If oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.IdFiscaleIVA IsNot Nothing Then
      txSiglaPICedente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.IdFiscaleIVA.IdPaese
      txPICedente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.IdFiscaleIVA.IdCodice
    End If

    If oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.Sede IsNot Nothing Then
      txIndCedente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.Sede.Indirizzo
      txCapCedente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.Sede.CAP
      txComuneCedente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.Sede.Comune
      txProvCedente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.Sede.Provincia
      ' The country is written as combo text, not by index.
      cbStatoCedente.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CedentePrestatore.Sede.Nazione
    End If

    If oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.DatiAnagrafici.IdFiscaleIVA IsNot Nothing Then
      ' The warning appears only when the label already had a value, such as one from
      ' CaricaCessionario, and its trimmed text differs from the XML code, ignoring case under
      ' Option Compare Text. The XML value then replaces it in either case.
      If lbPIvaCessionario.Text <> "" And Trim(lbPIvaCessionario.Text) <> oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.DatiAnagrafici.IdFiscaleIVA.IdCodice Then
        lbPIvaCessionario.ForeColor = Color.Red
        Label29.ForeColor = Color.Red
        Label5.Text = "ATTENZIONE la partita Iva del cessionario è differente da quella specificata in fattura elettronica."
      End If
      lbPIvaCessionario.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.DatiAnagrafici.IdFiscaleIVA.IdCodice
    End If

    ' The contacts block and each of its fields are optional, so each is copied only when present.
    If oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ContattiTrasmittente IsNot Nothing Then
      If oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ContattiTrasmittente.Email IsNot Nothing Then
        MaskedTxtEmail.Text = oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ContattiTrasmittente.Email
      End If
      If oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ContattiTrasmittente.Telefono IsNot Nothing Then
        txTelefono.Text = oFatt.FatturaEN.FatturaElettronicaHeader.DatiTrasmissione.ContattiTrasmittente.Telefono
      End If
    End If

    If oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale IsNot Nothing Then
      'Recupero i dati sulla partita iva.
      If oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale.IdFiscaleIVA IsNot Nothing Then
        cbCodPaeseRapprFiscCessionario.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale.IdFiscaleIVA.IdPaese
        MaskedTxtPIVARapprFiscCess.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale.IdFiscaleIVA.IdCodice

        ' Two items are read as first name then surname, and one item as a denomination. Any other
        ' count leaves all three boxes unchanged.
        If oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale.Items.Length = 2 Then
          txtNomeRapprFiscCess.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale.Items(0)
          txtCognomeRapprFiscCess.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale.Items(1)
        ElseIf oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale.Items.Length = 1 Then
          txtDenomRapprFiscCess.Text = oFatt.FatturaEN.FatturaElettronicaHeader.CessionarioCommittente.RappresentanteFiscale.Items(0)

        End If
      End If
    End If

    ' The issuer is applied only when the Specified flag is set. Type cC selects entry 0 and every
    ' other issuer type selects entry 1.
    If oFatt.FatturaEN.FatturaElettronicaHeader.SoggettoEmittenteSpecified = True Then
      chkSoggettoEmittente.Checked = True
      If oFatt.FatturaEN.FatturaElettronicaHeader.SoggettoEmittente = WKEInvoiceEN.SoggettoEmittenteType.cC Then
        cbSoggettoEmittente.SelectedIndex = 0
      Else
        cbSoggettoEmittente.SelectedIndex = 1
      End If
    End If

    '----------------------------
    'Elaborazione della fattura Elettronica corrente
    
    Dim i As Integer
    'Gestione caricamento altri dati voci
    Dim flagAltriDatiVoci As Boolean
    'Utilizziamo sempre il primo elemento body
    Dim FatturaBody() As WKEInvoiceEN.FatturaElettronicaBodyType = oFatt.FatturaEN.GetBody()
    ' Only the first body is used, even when the file holds several.
    With FatturaBody(0)

      'carico il tipo documento
      If .DatiGenerali.DatiGeneraliDocumento.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD01 Then
        cbTIpoDocumento.Visible = True
        cbTIpoDocumento.SelectedIndex = 0
      ElseIf .DatiGenerali.DatiGeneraliDocumento.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD16 Then
        cbTIpoDocumento.Visible = True
        cbTIpoDocumento.SelectedIndex = 1
      ElseIf .DatiGenerali.DatiGeneraliDocumento.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD17 Then
        cbTIpoDocumento.Visible = True
        cbTIpoDocumento.SelectedIndex = 2
      ElseIf .DatiGenerali.DatiGeneraliDocumento.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD18 Then
        cbTIpoDocumento.Visible = True
        cbTIpoDocumento.SelectedIndex = 3
      ElseIf .DatiGenerali.DatiGeneraliDocumento.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD28 Then
        cbTIpoDocumento.Visible = True
        cbTIpoDocumento.SelectedIndex = 5
      ElseIf .DatiGenerali.DatiGeneraliDocumento.TipoDocumento = WKEInvoiceEN.TipoDocumentoType.TD19 Then
        cbTIpoDocumento.Visible = True
        cbTIpoDocumento.SelectedIndex = 4
      End If

      'Carico i vari dettaglio linee ed i dati generali che con alcuni elementi guida.
      If .DatiBeniServizi.DettaglioLinee IsNot Nothing Then
        ' Each XML line is compared with every CVociFE, so duplicates that match the same line are
        ' all updated.
        For intI As Integer = 0 To .DatiBeniServizi.DettaglioLinee.Count - 1
          'Carico le voci in ListaVociDaElaborare spostatele in caricamento MODIFICA.
          If ListaVociDaElaborare.Count > 0 Then
            For Each oVoceFE As CVociFE In ListaVociDaElaborare
              ' A match needs equal amounts and a description that is equal either as is or with a
              ' leading ". ". For example, an entry ". Onorario" of 100 matches the XML line
              ' "Onorario" with total 100.
              If (oVoceFE.DescrizioneDettaglio = .DatiBeniServizi.DettaglioLinee(intI).Descrizione Or oVoceFE.DescrizioneDettaglio = ". " & .DatiBeniServizi.DettaglioLinee(intI).Descrizione) And oVoceFE.ImportoImponibile = .DatiBeniServizi.DettaglioLinee(intI).PrezzoTotale Then
                'Carico i dati gestionali
                If .DatiBeniServizi.DettaglioLinee(intI).DataInizioPeriodoSpecified Then
                  ' The flag that enables the lines panel is raised by period dates or by other
                  ' management data. An administrative reference alone does not raise it.
                  flagAltriDatiVoci = True
                  oVoceFE.DataInizioPeriodo = .DatiBeniServizi.DettaglioLinee(intI).DataInizioPeriodo
                End If
                If .DatiBeniServizi.DettaglioLinee(intI).DataFinePeriodoSpecified Then
                  flagAltriDatiVoci = True
                  oVoceFE.DataFinePeriodo = .DatiBeniServizi.DettaglioLinee(intI).DataFinePeriodo
                End If
                ' Copied unconditionally, so an absent value replaces whatever reference the entry
                ' held.
                oVoceFE.RiferimentoAmministrativo = .DatiBeniServizi.DettaglioLinee(intI).RiferimentoAmministrazione
                ' The legal reference comes from a summary with the same nature. If several
                ' summaries share that nature, the last one wins.
                If .DatiBeniServizi.DettaglioLinee(intI).NaturaSpecified Then
                  oVoceFE.Natura = .DatiBeniServizi.DettaglioLinee(intI).GetDescrizioneNatura()

                  If .DatiBeniServizi.DatiRiepilogo IsNot Nothing Then
                    For intJ As Integer = 0 To .DatiBeniServizi.DatiRiepilogo.Count - 1
                      If .DatiBeniServizi.DatiRiepilogo(intJ).GetDescrizioneNatura() = oVoceFE.Natura Then
                        oVoceFE.RiferimentoNormativo = .DatiBeniServizi.DatiRiepilogo(intJ).RiferimentoNormativo
                      End If
                    Next
                  End If

                End If
                'Carichiamo altri dati gestionali.
                If .DatiBeniServizi.DettaglioLinee(intI).AltriDatiGestionali IsNot Nothing Then

                  ' A fresh list replaces any existing one, so loading twice does not duplicate
                  ' entries.
                  oVoceFE.ListaAltriDatiGestionali = New List(Of CAltriDatiGestionali)

                  For intH As Integer = 0 To .DatiBeniServizi.DettaglioLinee(intI).AltriDatiGestionali.Count - 1
                    Dim ogg As New CAltriDatiGestionali
                    ogg.TipoDato = .DatiBeniServizi.DettaglioLinee(intI).AltriDatiGestionali(intH).TipoDato
                    ogg.RiferimentoTesto = .DatiBeniServizi.DettaglioLinee(intI).AltriDatiGestionali(intH).RiferimentoTesto
                    ogg.RiferimentoNumero = .DatiBeniServizi.DettaglioLinee(intI).AltriDatiGestionali(intH).RiferimentoNumero
                    ogg.RiferimentoData = .DatiBeniServizi.DettaglioLinee(intI).AltriDatiGestionali(intH).RiferimentoData
                    ogg.DescrizioneDettaglio = oVoceFE.DescrizioneDettaglio
                    oVoceFE.ListaAltriDatiGestionali.Add(ogg)
                    flagAltriDatiVoci = True
                    ogg = Nothing
                  Next
                End If
              End If
            Next
          End If
        Next
      End If

      ' The checkbox and the editing controls follow the flag, so lines carrying no extra data
      ' open with the panel disabled.
      If flagAltriDatiVoci = True Then
        chkVoci.Checked = True
        dtDataInizioPeriodo.Enabled = True
        dtDataFinePeriodo.Enabled = True
        txRiferimentoAmministrativo.Enabled = True
        lvVoci.Enabled = True
        bnModificaVoci.Enabled = True
        frAltriDatiGestionali.Enabled = True
      Else
        chkVoci.Checked = False
        dtDataInizioPeriodo.Enabled = False
        dtDataFinePeriodo.Enabled = False
        txRiferimentoAmministrativo.Enabled = False
        lvVoci.Enabled = False
        bnModificaVoci.Enabled = False
        frAltriDatiGestionali.Enabled = False
      End If

      'Carichi la causale del documento.
      If .DatiGenerali.DatiGeneraliDocumento.Causale IsNot Nothing Then
        txCausaleDocumento.Text = ""
        ' The reason fragments are joined with no separator between them.
        For i = 0 To UBound(.DatiGenerali.DatiGeneraliDocumento.Causale)
          txCausaleDocumento.Text = txCausaleDocumento.Text & .DatiGenerali.DatiGeneraliDocumento.Causale(i)
        Next
      End If

      Dim riferimentoDaElaborare As String

      'Caricamento dei dati generali
      lvDDT.BeginUpdate()
      If .DatiGenerali.DatiDDT IsNot Nothing Then
        For i = 0 To .DatiGenerali.DatiDDT.Length - 1
          Dim Stitem As ListViewItem = lvDDT.Items.Add(.DatiGenerali.DatiDDT(i).NumeroDDT)
          Dim y As Integer
          Stitem.SubItems.Add(.DatiGenerali.DatiDDT(i).DataDDT)
          riferimentoDaElaborare = ""
          'Carico le varie righe.
          If .DatiGenerali.DatiDDT(i).RiferimentoNumeroLinea IsNot Nothing Then
            If .DatiGenerali.DatiDDT(i).RiferimentoNumeroLinea.Length > 0 Then

              For y = 0 To .DatiGenerali.DatiDDT(i).RiferimentoNumeroLinea.Length - 1
                ' The line numbers are joined with a leading comma that is then dropped. For
                ' example, {1, 3, 4} builds ",1,3,4", and Mid from position 2 gives "1,3,4".
                riferimentoDaElaborare = riferimentoDaElaborare & "," & .DatiGenerali.DatiDDT(i).RiferimentoNumeroLinea(y)
              Next
              If riferimentoDaElaborare <> "" Then riferimentoDaElaborare = Mid(riferimentoDaElaborare, 2)
            End If
          End If
          Stitem.SubItems.Add(riferimentoDaElaborare)
          Stitem = Nothing

        Next
      End If
      lvDDT.EndUpdate()

      'Caricamento dei vari altri dati
      lvAltriDatiVoci.BeginUpdate()
      ' Each contract becomes a row with: line references, document ID, date (empty when not
      ' Specified), item number, job code, CUP, CIG, and the tag DCO. The blocks below repeat this
      ' layout with their own tags.
      If .DatiGenerali.DatiContratto IsNot Nothing Then
        For i = 0 To .DatiGenerali.DatiContratto.Length - 1
          Dim Stitem As ListViewItem = lvAltriDatiVoci.Items.Add("Dati contratto")
          Dim y As Integer
          riferimentoDaElaborare = ""
          'Carico le varie righe.
          If .DatiGenerali.DatiContratto(i).RiferimentoNumeroLinea IsNot Nothing Then
            If .DatiGenerali.DatiContratto(i).RiferimentoNumeroLinea.Length > 0 Then

              For y = 0 To .DatiGenerali.DatiContratto(i).RiferimentoNumeroLinea.Length - 1
                riferimentoDaElaborare = riferimentoDaElaborare & "," & .DatiGenerali.DatiContratto(i).RiferimentoNumeroLinea(y)
              Next
              If riferimentoDaElaborare <> "" Then riferimentoDaElaborare = Mid(riferimentoDaElaborare, 2)
            End If
          End If
          Stitem.SubItems.Add(riferimentoDaElaborare)
          Stitem.SubItems.Add(.DatiGenerali.DatiContratto(i).IdDocumento)
          If .DatiGenerali.DatiContratto(i).DataSpecified Then
            Stitem.SubItems.Add(.DatiGenerali.DatiContratto(i).Data)
          Else
            Stitem.SubItems.Add("")
          End If
          Stitem.SubItems.Add(.DatiGenerali.DatiContratto(i).NumItem)
          Stitem.SubItems.Add(.DatiGenerali.DatiContratto(i).CodiceCommessaConvenzione)
          Stitem.SubItems.Add(.DatiGenerali.DatiContratto(i).CodiceCUP)
          Stitem.SubItems.Add(.DatiGenerali.DatiContratto(i).CodiceCIG)
          Stitem.SubItems.Add("DCO")
          Stitem.EnsureVisible()
          Stitem = Nothing
        Next
      End If
      ' Purchase orders use the same layout, tagged DOA.
      If .DatiGenerali.DatiOrdineAcquisto IsNot Nothing Then
        For i = 0 To .DatiGenerali.DatiOrdineAcquisto.Length - 1
          Dim Stitem As ListViewItem = lvAltriDatiVoci.Items.Add("Dati ordine acquisto")
          Dim y As Integer
          riferimentoDaElaborare = ""
          'Carico le varie righe.
          If .DatiGenerali.DatiOrdineAcquisto(i).RiferimentoNumeroLinea IsNot Nothing Then
            If .DatiGenerali.DatiOrdineAcquisto(i).RiferimentoNumeroLinea.Length > 0 Then

              For y = 0 To .DatiGenerali.DatiOrdineAcquisto(i).RiferimentoNumeroLinea.Length - 1
                riferimentoDaElaborare = riferimentoDaElaborare & "," & .DatiGenerali.DatiOrdineAcquisto(i).RiferimentoNumeroLinea(y)
              Next
              If riferimentoDaElaborare <> "" Then riferimentoDaElaborare = Mid(riferimentoDaElaborare, 2)
            End If
          End If
          Stitem.SubItems.Add(riferimentoDaElaborare)
          Stitem.SubItems.Add(.DatiGenerali.DatiOrdineAcquisto(i).IdDocumento)
          If .DatiGenerali.DatiOrdineAcquisto(i).DataSpecified Then
            Stitem.SubItems.Add(.DatiGenerali.DatiOrdineAcquisto(i).Data)
          Else
            Stitem.SubItems.Add("")
          End If
          Stitem.SubItems.Add(.DatiGenerali.DatiOrdineAcquisto(i).NumItem)
          Stitem.SubItems.Add(.DatiGenerali.DatiOrdineAcquisto(i).CodiceCommessaConvenzione)
          Stitem.SubItems.Add(.DatiGenerali.DatiOrdineAcquisto(i).CodiceCUP)
          Stitem.SubItems.Add(.DatiGenerali.DatiOrdineAcquisto(i).CodiceCIG)
          Stitem.SubItems.Add("DOA")
          Stitem.EnsureVisible()
          Stitem = Nothing
        Next
      End If

      ' Receipt data uses the same layout, tagged DR.
      If .DatiGenerali.DatiRicezione IsNot Nothing Then
        For i = 0 To .DatiGenerali.DatiRicezione.Length - 1
          Dim Stitem As ListViewItem = lvAltriDatiVoci.Items.Add("Dati ricezione")
          Dim y As Integer
          riferimentoDaElaborare = ""
          'Carico le varie righe.
          If .DatiGenerali.DatiRicezione(i).RiferimentoNumeroLinea IsNot Nothing Then
            If .DatiGenerali.DatiRicezione(i).RiferimentoNumeroLinea.Length > 0 Then
              For y = 0 To .DatiGenerali.DatiRicezione(i).RiferimentoNumeroLinea.Length - 1
                riferimentoDaElaborare = riferimentoDaElaborare & "," & .DatiGenerali.DatiRicezione(i).RiferimentoNumeroLinea(y)
              Next
              If riferimentoDaElaborare <> "" Then riferimentoDaElaborare = Mid(riferimentoDaElaborare, 2)
            End If
          End If
          Stitem.SubItems.Add(riferimentoDaElaborare)
          Stitem.SubItems.Add(.DatiGenerali.DatiRicezione(i).IdDocumento)
          If .DatiGenerali.DatiRicezione(i).DataSpecified Then
            Stitem.SubItems.Add(.DatiGenerali.DatiRicezione(i).Data)
          Else
            Stitem.SubItems.Add("")
          End If
          Stitem.SubItems.Add(.DatiGenerali.DatiRicezione(i).NumItem)
          Stitem.SubItems.Add(.DatiGenerali.DatiRicezione(i).CodiceCommessaConvenzione)
          Stitem.SubItems.Add(.DatiGenerali.DatiRicezione(i).CodiceCUP)
          Stitem.SubItems.Add(.DatiGenerali.DatiRicezione(i).CodiceCIG)
          Stitem.SubItems.Add("DR")
          Stitem.EnsureVisible()
          Stitem = Nothing
        Next
      End If
      ' Agreement data uses the same layout, tagged DCN.
      If .DatiGenerali.DatiConvenzione IsNot Nothing Then
        For i = 0 To .DatiGenerali.DatiConvenzione.Length - 1
          Dim Stitem As ListViewItem = lvAltriDatiVoci.Items.Add("Dati convenzione")
          Dim y As Integer
          riferimentoDaElaborare = ""
          'Carico le varie righe.
          If .DatiGenerali.DatiConvenzione(i).RiferimentoNumeroLinea IsNot Nothing Then
            If .DatiGenerali.DatiConvenzione(i).RiferimentoNumeroLinea.Length > 0 Then
              For y = 0 To .DatiGenerali.DatiConvenzione(i).RiferimentoNumeroLinea.Length - 1
                riferimentoDaElaborare = riferimentoDaElaborare & "," & .DatiGenerali.DatiConvenzione(i).RiferimentoNumeroLinea(y)
              Next
              If riferimentoDaElaborare <> "" Then riferimentoDaElaborare = Mid(riferimentoDaElaborare, 2)
            End If
          End If
          Stitem.SubItems.Add(riferimentoDaElaborare)
          Stitem.SubItems.Add(.DatiGenerali.DatiConvenzione(i).IdDocumento)
          If .DatiGenerali.DatiConvenzione(i).DataSpecified Then
            Stitem.SubItems.Add(.DatiGenerali.DatiConvenzione(i).Data)
          Else
            Stitem.SubItems.Add("")
          End If
          Stitem.SubItems.Add(.DatiGenerali.DatiConvenzione(i).NumItem)
          Stitem.SubItems.Add(.DatiGenerali.DatiConvenzione(i).CodiceCommessaConvenzione)
          Stitem.SubItems.Add(.DatiGenerali.DatiConvenzione(i).CodiceCUP)
          Stitem.SubItems.Add(.DatiGenerali.DatiConvenzione(i).CodiceCIG)
          Stitem.SubItems.Add("DCN")
          Stitem.EnsureVisible()
          Stitem = Nothing
        Next
      End If

      ' Linked invoices use the same layout and the DFC tag that the database loader also produces
      ' for this kind of row.
      If .DatiGenerali.DatiFattureCollegate IsNot Nothing Then
        For i = 0 To .DatiGenerali.DatiFattureCollegate.Length - 1
          Dim Stitem As ListViewItem = lvAltriDatiVoci.Items.Add("Dati fatture collegate")
          Dim y As Integer
          riferimentoDaElaborare = ""
          'Carico le varie righe.
          If .DatiGenerali.DatiFattureCollegate(i).RiferimentoNumeroLinea IsNot Nothing Then
            If .DatiGenerali.DatiFattureCollegate(i).RiferimentoNumeroLinea.Length > 0 Then
              For y = 0 To .DatiGenerali.DatiFattureCollegate(i).RiferimentoNumeroLinea.Length - 1
                riferimentoDaElaborare = riferimentoDaElaborare & "," & .DatiGenerali.DatiFattureCollegate(i).RiferimentoNumeroLinea(y)
              Next
              If riferimentoDaElaborare <> "" Then riferimentoDaElaborare = Mid(riferimentoDaElaborare, 2)
            End If
          End If
          Stitem.SubItems.Add(riferimentoDaElaborare)
          Stitem.SubItems.Add(.DatiGenerali.DatiFattureCollegate(i).IdDocumento)
          If .DatiGenerali.DatiFattureCollegate(i).DataSpecified Then
            Stitem.SubItems.Add(.DatiGenerali.DatiFattureCollegate(i).Data)
          Else
            Stitem.SubItems.Add("")
          End If
          Stitem.SubItems.Add(.DatiGenerali.DatiFattureCollegate(i).NumItem)
          Stitem.SubItems.Add(.DatiGenerali.DatiFattureCollegate(i).CodiceCommessaConvenzione)
          Stitem.SubItems.Add(.DatiGenerali.DatiFattureCollegate(i).CodiceCUP)
          Stitem.SubItems.Add(.DatiGenerali.DatiFattureCollegate(i).CodiceCIG)
          Stitem.SubItems.Add("DFC")
          Stitem.EnsureVisible()
          Stitem = Nothing
        Next
      End If


      lvAltriDatiVoci.EndUpdate()

      'carico la parte dei dati riepilogativi
      Dim intLibero As Integer = 3
      If .DatiBeniServizi.DatiRiepilogo IsNot Nothing Then
        Dim arrRiep() As WKEInvoiceEN.DatiRiepilogoType = .DatiBeniServizi.GetDatiRiepilogo
        For intI As Integer = 0 To UBound(arrRiep)
          If arrRiep(intI).EsigibilitaIVASpecified = True Then
            intLibero = arrRiep(intI).EsigibilitaIVA
          End If
        Next
      End If

      If .Allegati IsNot Nothing Then
        ' The list is cleared only when the body has attachments. Without attachments, earlier
        ' rows stay.
        lvAllegati.Items.Clear()
        For Each Allegato As WKEInvoiceEN.AllegatiType In .Allegati
          Dim filePath As String
          lvAllegati.BeginUpdate()
          ' The last four characters are dropped from the attachment name for display and for the
          ' file name. For example, "allegato.zip" becomes "allegato".
          Dim Stitem As ListViewItem = lvAllegati.Items.Add(Mid(Allegato.NomeAttachment, 1, Len(Allegato.NomeAttachment) - 4))
          Stitem.SubItems.Add(Allegato.FormatoAttachment)
          Stitem.SubItems.Add(Allegato.DescrizioneAttachment)
          filePath = Mid(Allegato.NomeAttachment, 1, Len(Allegato.NomeAttachment) - 4)
          ' The fourth column holds the extracted path, or an empty string when unzipping failed.
          Stitem.SubItems.Add(GetFileToByte(Allegato.Attachment, filePath))
          Stitem.EnsureVisible()
          Stitem = Nothing
          lvAllegati.EndUpdate()
        Next
      End If

    End With   
  End Sub

  ''' <summary>
  ''' Writes the attachment bytes to a fixed zip name in the temp folder and unzips it there. On
  ''' success, it returns the temp folder path joined with NomeFile, so an entry with that name is
  ''' expected to be inside the archive. Because the zip name is fixed, each call overwrites the
  ''' previous archive. The zip is deleted afterwards whatever the unzip result.
  ''' </summary>
  Private Function GetFileToByte(ByVal Allegato() As Byte, ByVal NomeFile As String) As String
    Dim strPathZip As String
    Dim strPathUnZip As String
    strPathZip = System.IO.Path.GetTempPath()
    strPathUnZip = System.IO.Path.GetTempPath()
    Dim oZip As New WKSystem.WKZipper
    Dim strResult As String = ""
    strPathZip = strPathZip & "tempAllegatoFattElettronica.zip"
    File.WriteAllBytes(strPathZip, Allegato)
    If oZip.UnZip(strPathZip, strPathUnZip) = True Then
      ' The path is built, not checked. It is empty only when UnZip reports failure.
      strResult = strPathUnZip & NomeFile
    End If
    If File.Exists(strPathZip) = True Then
      File.Delete(strPathZip)
    End If
    oZip = Nothing
    Return strResult
  End Function

#End Region


End Class
