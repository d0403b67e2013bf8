' Declares, for one part of a Windows Forms form, the list-view column headers, text boxes,
' labels, masked text box, combo box and button that the form works with, plus two public
' properties. Conn carries a WKConnection reference and Protesti a Boolean flag. Each property
' only stores and returns its backing field, with no checks and no side effects, so any meaning
' comes from the code that reads them.
Imports WKI.FATTELE.Namirial
Imports WKSystem.WKData
Imports SuiteNotaro.WKServicesLibrary
Imports SuiteNotaro.WKEInvoice
Imports WKSystem.WKData.WKDatenum
Imports System.Net.Mail

Partial Public Class frmFatturaElettronica
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring these fields WithEvents lets methods with Handles clauses receive the controls'
    ''' events. Assigning a different control to one of these fields moves those handlers to the new
    ''' instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader30 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MaskedTxtPEC As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbPEC As System.Windows.Forms.Label
    Friend WithEvents txCodiceDestinatario As System.Windows.Forms.TextBox
    Friend WithEvents lbCodiceDestinatario As System.Windows.Forms.Label
    Friend WithEvents txPICedente As System.Windows.Forms.TextBox
    Friend WithEvents txSiglaPICedente As System.Windows.Forms.TextBox
    Friend WithEvents txCodFiscaleCedente As System.Windows.Forms.TextBox
    Friend WithEvents txComuneCedente As System.Windows.Forms.TextBox
    Friend WithEvents txIndCedente As System.Windows.Forms.TextBox
    Friend WithEvents txNominativoCedente As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbNome As System.Windows.Forms.Label
    Friend WithEvents txNomeCedente As System.Windows.Forms.TextBox
    Friend WithEvents txRegimeFiscale As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lbCapCessionario As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txProvCedente As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txCapCedente As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbPIvaCessionario As System.Windows.Forms.Label
    Friend WithEvents lbProvCessionario As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbStatoCedente As System.Windows.Forms.ComboBox
    Friend WithEvents bnRegFiscale As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader


    ''' <summary>
    ''' The setter accepts any value, Nothing included, and keeps the reference as given. Get
    ''' returns that same reference, so callers share one connection object with the form.
    ''' </summary>
    Public Property Conn() As WKSystem.WKData.WKConnection
        Get
            Return m_Conn
        End Get
        Set(ByVal Value As WKSystem.WKData.WKConnection)
            m_Conn = Value
        End Set
    End Property


    ''' <summary>
    ''' Setting this flag triggers nothing in the shown code; it only records the value for later
    ''' reads.
    ''' </summary>
    Public Property Protesti() As Boolean
        Get
            Return m_Protesti
        End Get
        Set(ByVal Value As Boolean)
            m_Protesti = Value
        End Set
    End Property
End Class
