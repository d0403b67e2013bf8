' Option Compare Text makes =, <, > and Like on strings in this file case-insensitive. The code
' declares the controls of a dialog form and keeps three public fields. The controls are the text
' boxes txCUPDCO, txCIGDCO, txCodCommessaConvCO and txNumDocumentoCO, line-number boxes, the bnOk
' and bnAnnulla buttons and a tooltip.
Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAltriDatiDocumento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first so every WithEvents control field exists before any other
    ''' code touches it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes MyBase.Dispose run even if disposing the components container throws.
        Try
            ' Components are released only on an explicit dispose (disposing True), and a Nothing
            ' container is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txCUPDCO As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txCodCommessaConvCO As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txCIGDCO As System.Windows.Forms.TextBox
    Friend WithEvents txNumDocumentoCO As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txNumLineaOA As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents bnAnnulla As System.Windows.Forms.Button
    Friend WithEvents bnOk As System.Windows.Forms.Button
    Friend WithEvents txNumLineaFC As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txNumLineaCN As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txNumLineaR As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents txNumLineaCO As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label68 As System.Windows.Forms.Label

    ''' <summary>
    ''' These public fields start as False, 0 and False, and any code holding the form can read or
    ''' set them.
    ''' </summary>
    Public ok As Boolean
    Public nLinee As Integer
    Public bModifica As Boolean

End Class
