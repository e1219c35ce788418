' Partial definition of a DevExpress XtraForm that keeps per-instance working state: a DataSet,
' several DataTables, the chosen person's code, name and tax IDs, and a few flags. The constructor
' builds the controls, and Dispose releases the designer's component container before the base
' form's own cleanup.
Imports System.Runtime.InteropServices.Marshal
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System.Runtime.InteropServices

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPedidoCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' &amp;H200 matches the Win32 class style CS_NOCLOSE, which disables a window's close button
    ''' when added to its class style.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200&

    ''' <summary>
    ''' The DataSet and DataTables are created with the form, so each instance owns its own
    ''' non-null, empty tables from construction onward.
    ''' </summary>
    Dim dsInicial As New DataSet
    Dim wl_trocadevolucao As Boolean
    Dim wl_produtobrinde As Boolean
    Dim wn_tipoautorizacaotroca As Integer
    Dim tbPedidoCabec As New DataTable
    Dim tbPedidoItem As New DataTable
    Dim tbPRModelos As New DataTable
    Dim tbPRItens As New DataTable
    Dim tbPRModelosBrinde As New DataTable
    Dim tbData As New DataTable
    Dim wn_codpessoaescolhido As Integer
    Dim wc_nomeescolhido As String
    Dim wc_cpfescolhido As String
    Dim wc_cnpjescolhido As String
    Dim wn_codigoclienteescolhido As Integer
    Dim wc_satchaveacessotroca As String
    Dim wn_codrespositorisattroca As Integer
    Public wn_valorfretepedidointerno As Single = 0
    Dim wc_today As String = ""
    Public wl_editoupedido_e_mexeunodesconto As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, not on the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind these controls' events.
    ''' </summary>
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pctFoto As System.Windows.Forms.PictureBox
    Friend WithEvents fraFoto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblFoto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdRecebaCasa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdCombo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdConsultaPreco As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
