' Declares part of a DevExpress form class: the navigation items, panels and cashback and coupon
' buttons it handles events for, plus fields holding customer data, cashback tables and a current
' customer code. The constructor builds the controls, and Dispose releases the component container
' before the base form cleans up.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Runtime.Serialization.Formatters

Imports RestSharp
Imports Newtonsoft.Json


Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCadastroCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents navBuscaNome As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navUltimasCompras As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraDocs As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCashback As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCupomDesconto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents navExclusaoLGPD As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdCupomReais As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents navCashVencidos As DevExpress.XtraNavBar.NavBarItem

    ''' <summary>
    ''' Public, so code outside the form can read or fill the customer tables directly.
    ''' </summary>
    Public dsClientes As New DataSet

    Dim wn_codigocliente As Integer

    Dim wl_saidaliberada As Boolean

    Public tbCashback As New DataTable
    Public wn_tipocashcupom As Integer

    Dim wc_fonecel As String

    Public tbCBParametros As New DataTable

    ''' <summary>
    ''' Win32 window class style flag that greys out the close button when added to the form's
    ''' create parameters.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON As Integer = &H200

    ''' <summary>
    ''' InitializeComponent must run first so no control field is still Nothing when later code uses
    ''' it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing, so it is only disposed when it exists and
        ' disposal was explicit.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
End Namespace
