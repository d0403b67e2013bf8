' Holds the invoice being worked on and moves it between memory, disk and the XSD check. Each Crea
' and Carica call sets the public field for its format and also m_Corrente, which is the invoice
' ValidaFattura serializes and checks, whereas SalvaFattura picks its invoice by command. Each
' create, load and validation first empties m_Errori and then collects its own messages there,
' which GetErrori and VisualizzaErrori read. A separate dialog lets the user pick a code from an
' XML table of ministry codes.
Option Compare Text

Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace Global.WKEInvoice

    ''' <summary>
    ''' Gestione della fattura elettronica FatturaPA: creazione del documento, caricamento da file, validazione
    ''' con lo schema XSD del formato, salvataggio, errori, scelta dalle tabelle ministeriali.
    ''' </summary>
    Public Class WKEInvoiceManager

        ''' <summary>
        ''' Holds the messages from the last create, load or validation, and is emptied at the start
        ''' of each.
        ''' </summary>
        Private m_Errori As New List(Of String)
        ''' <summary>
        ''' The invoice most recently created or successfully loaded; this is the one ValidaFattura
        ''' checks.
        ''' </summary>
        Private m_Corrente As WKEInvoiceEN.FatturaElettronicaType

        ' Fattura FatturaPA 1.2.1/1.2.2 (/EN), fattura ordinaria 1.2 (/EO) e fattura PA (/EI)
        Public FatturaEN As WKEInvoiceEN.FatturaElettronicaType
        Public FatturaEO As WKEInvoiceEN.FatturaElettronicaType
        Public Fattura As WKEInvoiceEN.FatturaElettronicaType

        Public Sub CreaFatturaEN()
            FatturaEN = NuovaFattura(WKEInvoiceEN.FormatoTrasmissioneType.FPR12)
        End Sub

        Public Sub CreaFatturaEO()
            ' This is built with FPR12 as its versione, the same as CreaFatturaEN.
            FatturaEO = NuovaFattura(WKEInvoiceEN.FormatoTrasmissioneType.FPR12)
        End Sub

        Public Sub CreaFattura()
            Fattura = NuovaFattura(WKEInvoiceEN.FormatoTrasmissioneType.FPA12)
        End Sub

        Public Function CaricaFatturaEN(ByVal PathFile As String) As Boolean
            ' On failure this field becomes Nothing, replacing any invoice it held, while
            ' m_Corrente keeps its previous value.
            FatturaEN = Carica(PathFile)
            Return FatturaEN IsNot Nothing
        End Function

        Public Function CaricaFatturaEO(ByVal PathFile As String) As Boolean
            FatturaEO = Carica(PathFile)
            Return FatturaEO IsNot Nothing
        End Function

        ''' <summary>Gli errori dell'ultimo caricamento o dell'ultima validazione, uno per riga; "" se nessuno</summary>
        Public Function GetErrori() As String
            ' Messages are joined with CR LF; when there are none, the result is the empty string.
            Return String.Join(vbCrLf, m_Errori.ToArray())
        End Function

        ''' <summary>Valida la fattura corrente con lo schema XSD indicato; gli errori restano in GetErrori</summary>
        Public Function ValidaFattura(ByVal PathXsd As String) As Boolean
            ' The list is cleared first so that the Boolean result reflects this run only.
            m_Errori.Clear()
            Try
                Dim oSettings As New XmlReaderSettings()
                oSettings.ValidationType = ValidationType.Schema
                ' Passing Nothing lets the target namespace be read from the XSD itself.
                oSettings.Schemas.Add(Nothing, PathXsd)
                ' Each schema error is stored with its line number in the serialized, indented
                ' text, which may not match the line in a file that was loaded.
                AddHandler oSettings.ValidationEventHandler, Sub(sender As Object, e As ValidationEventArgs) m_Errori.Add("Riga " & e.Exception.LineNumber & ": " & e.Message)
                ' The invoice is serialized afresh, so validation sees the current field values;
                ' reading to the end makes the reader report every schema error.
                Using oReader As XmlReader = XmlReader.Create(New StringReader(Serializza(m_Corrente)), oSettings)
                    While oReader.Read()
                    End While
                End Using
            Catch ex As Exception
                ' A missing XSD, an invalid schema or a serialization failure is recorded here as
                ' a single message.
                m_Errori.Add(ex.Message)
            End Try
            Return m_Errori.Count = 0
        End Function

        ''' <summary>Scrive nel file la fattura del formato indicato (/EN, /EO, /EI)</summary>
        Public Function SalvaFattura(ByVal PathFile As String, ByVal Command As String) As Boolean
            ' Option Compare Text makes the command match case-insensitively: /en picks FatturaEN,
            ' /eo picks FatturaEO, and anything else picks Fattura.
            Dim oFattura As WKEInvoiceEN.FatturaElettronicaType = IIf(Command = "/EN", FatturaEN, IIf(Command = "/EO", FatturaEO, Fattura))
            ' The file is written as UTF-8 without a byte order mark, the same encoding Serializza
            ' uses; the method returns True whenever no exception escapes.
            File.WriteAllText(PathFile, Serializza(oFattura), New UTF8Encoding(False))
            Return True
        End Function

        Public Sub VisualizzaErrori()
            MessageBox.Show("La fattura non è valida:" & vbCrLf & vbCrLf & GetErrori(), "Fattura elettronica", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Sub

        ''' <summary>
        ''' Scelta di un codice della tabella ministeriale indicata (/TabelleMinisteriali/Tabella/*[@Codice, @Descrizione]);
        ''' restituisce il codice scelto, "" se l'utente annulla.
        ''' </summary>
        Public Function SelezionaDaTabellaMinisteriale(ByVal PathTabella As String, ByVal Tabella As String, ByVal CodiceCorrente As String) As String
            Dim oDoc As New XmlDocument
            oDoc.Load(PathTabella)
            ' The Using block disposes the dialog and all its controls once the choice has been
            ' read.
            Using frm As New Form, lv As New ListView, bnOK As New Button, bnAnnulla As New Button
                frm.Text = Tabella
                frm.Size = New Size(520, 420)
                frm.StartPosition = FormStartPosition.CenterParent
                frm.FormBorderStyle = FormBorderStyle.FixedDialog
                lv.View = View.Details
                lv.FullRowSelect = True
                lv.MultiSelect = False
                lv.HideSelection = False
                lv.SetBounds(8, 8, 496, 330)
                lv.Columns.Add("Codice", 80)
                lv.Columns.Add("Descrizione", 390)
                ' The table name is spliced into the XPath, so it must be a valid element name,
                ' and every child node must carry both Codice and Descrizione attributes.
                For Each oNodo As XmlNode In oDoc.SelectNodes("/TabelleMinisteriali/" & Tabella & "/*")
                    Dim oItem As ListViewItem = lv.Items.Add(oNodo.Attributes("Codice").Value)
                    oItem.SubItems.Add(oNodo.Attributes("Descrizione").Value)
                    ' Preselects the current code, matching case-insensitively under Option
                    ' Compare Text.
                    If oItem.Text = CodiceCorrente Then oItem.Selected = True
                Next
                bnOK.Text = "OK"
                bnOK.DialogResult = DialogResult.OK
                bnOK.SetBounds(336, 348, 80, 26)
                bnAnnulla.Text = "Annulla"
                bnAnnulla.DialogResult = DialogResult.Cancel
                bnAnnulla.SetBounds(424, 348, 80, 26)
                ' Double-clicking a row acts like OK, because setting DialogResult closes the
                ' modal dialog.
                AddHandler lv.DoubleClick, Sub() frm.DialogResult = DialogResult.OK
                frm.Controls.AddRange(New Control() {lv, bnOK, bnAnnulla})
                frm.AcceptButton = bnOK
                frm.CancelButton = bnAnnulla
                ' Pressing OK with no row selected also falls through and returns the empty
                ' string.
                If frm.ShowDialog() = DialogResult.OK AndAlso lv.SelectedItems.Count > 0 Then
                    Return lv.SelectedItems(0).Text
                End If
            End Using
            Return ""
        End Function

        Private Function NuovaFattura(ByVal Formato As WKEInvoiceEN.FormatoTrasmissioneType) As WKEInvoiceEN.FatturaElettronicaType
            m_Errori.Clear()
            m_Corrente = New WKEInvoiceEN.FatturaElettronicaType
            m_Corrente.versione = Formato
            Return m_Corrente
        End Function

        Private Function Carica(ByVal PathFile As String) As WKEInvoiceEN.FatturaElettronicaType
            m_Errori.Clear()
            Try
                Using oStream As New FileStream(PathFile, FileMode.Open, FileAccess.Read)
                    ' m_Corrente is replaced only after deserialization succeeds.
                    m_Corrente = CType(New XmlSerializer(GetType(WKEInvoiceEN.FatturaElettronicaType)).Deserialize(oStream), WKEInvoiceEN.FatturaElettronicaType)
                End Using
                Return m_Corrente
            Catch ex As Exception
                ' XmlSerializer wraps parse errors in an InvalidOperationException whose
                ' InnerException holds the specific cause, so that inner message is preferred when
                ' present.
                m_Errori.Add(PathFile & ": " & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message))
                Return Nothing
            End Try
        End Function

        Private Shared Function Serializza(ByVal oFattura As WKEInvoiceEN.FatturaElettronicaType) As String
            Dim oNamespaces As New XmlSerializerNamespaces()
            ' Binds the FatturaPA namespace to the prefix p, so the root is written as
            ' p:FatturaElettronica.
            oNamespaces.Add("p", WKEInvoiceEN.NamespaceFatturaPA)
            Dim oSettings As New XmlWriterSettings()
            oSettings.Indent = True
            oSettings.Encoding = New UTF8Encoding(False)
            Using oStream As New MemoryStream()
                ' The writer must be disposed before ToArray is called, so that its buffered
                ' output is flushed into the stream.
                Using oWriter As XmlWriter = XmlWriter.Create(oStream, oSettings)
                    Dim oSerializer As New XmlSerializer(GetType(WKEInvoiceEN.FatturaElettronicaType))
                    oSerializer.Serialize(oWriter, oFattura, oNamespaces)
                End Using
                ' The bytes are decoded with the same UTF-8 encoding without a BOM, so the
                ' returned string begins directly with the XML declaration.
                Return New UTF8Encoding(False).GetString(oStream.ToArray())
            End Using
        End Function

    End Class

End Namespace
