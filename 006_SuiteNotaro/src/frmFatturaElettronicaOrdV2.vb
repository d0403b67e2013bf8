' Holds the form's disposal logic, its constructor and the fields its other partial-class code
' shares, including a per-instance connection and a list of CVociFE items to process.
Imports WKEInvoice
Imports Ionic.Zip

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFatturaElettronica
   Inherits System.Windows.Forms.Form

   'Form overrides dispose to clean up the component list.
   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      ' The Finally block makes the base Dispose run even if disposing the component container
      ' throws.
      Try
         ' The container is disposed only on an explicit Dispose (disposing True), and only when
         ' it has been created.
         If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
         End If
      Finally
         MyBase.Dispose(disposing)
      End Try
   End Sub

   'Required by the Windows Form Designer
   Private components As System.ComponentModel.IContainer

   Public bDaParcellaSN As Boolean
   Public BolloVirtuale As Double
   Public bSalvaEdInvia As Boolean = False

   Private RitenutaAcconto As Double
   Private PercIva As Double
   Private DescrIva As String
   Private isSoggSplitPayment As Boolean
   Private m_Protesti As Boolean = False
   Private gRegParcelle As String = String.Empty
   Private IDRiferimento As Long
   ''' <summary>
   ''' Each form instance opens its own connection object as a field initializer, before the
   ''' constructor body runs.
   ''' </summary>
   Private m_Conn As New WKSystem.WKData.WKConnection(WKSystem.WKData.eWKProduct.Console)
   Private ImportoDaIncassare As Double
   Private ImportoIncassato As Double

   Public FormatoTrasmissione As Long
   ''' <summary>
   ''' Starts as an empty list rather than Nothing, so items can be added straight away.
   ''' </summary>
   Public ListaVociDaElaborare As New List(Of CVociFE)
   Private FECodTipoParcella As String
   Public bCodDaAnagrafe As Boolean
   Public idPersona As Integer
   Public bEsisteTabellaFondi As Boolean

   ''' <summary>
   ''' Field initializers have already run here, so the connection and list exist before
   ''' InitializeComponent.
   ''' </summary>
   Public Sub New()
      InitializeComponent()
   End Sub

End Class
