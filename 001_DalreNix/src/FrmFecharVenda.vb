' Declares a DevExpress ribbon form's designer-managed controls and the form-level state used
' while it is open. The state covers running totals, the chosen person's identity and flags for
' discounts, cashback and coupons. No logic appears here, so any rules about how these fields
' change live in the form's other members.
Imports DalreNix.LordaNor
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports System.ServiceModel
Imports System.Runtime.Serialization.Formatters.Binary
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFecharVenda
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses. Friend
    ''' makes them reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilFechamento As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdEditarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVendaSemPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarToggleSwitchItem1 As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem4 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents lblPedidoEntregaEmCasa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdConsultaPreco As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdConsultaEstoque As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSynovo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblCPF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdRPE As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Single is a 32-bit binary floating-point type holding about seven significant digits. The
    ''' Public amount fields can be set or read by other code before or after the form is shown.
    ''' </summary>
    Public wn_saldo As Single
    Public wn_valorinicial As Single
    Public wn_valorinicialpedido1 As Single
    Public wn_valorinicialpedido2 As Single
    Public wn_valorpago As Single
    ''' <summary>
    ''' Dim at class level declares a Private field, so only this class can change the pedido
    ''' discount.
    ''' </summary>
    Dim wn_descontopedido As Single
    Public wl_pedidooriginaltemdesconto As Boolean
    ''' <summary>
    ''' These Public fields keep the code, name, CPF, CNPJ and client code of the selected person
    ''' together.
    ''' </summary>
    Public wn_codpessoaescolhido As Integer
    Public wc_nomeescolhido As String
    Public wc_cpfescolhido As String
    Public wc_cnpjescolhido As String
    Public wn_codigoclienteescolhido As Integer
    Dim wn_descontoforma As Single
    ''' <summary>
    ''' Each cashback and coupon option is tracked as a Boolean flag beside its own value and
    ''' discount fields.
    ''' </summary>
    Dim wl_cashbackcupomvalidado As Boolean
    Dim wl_cashbackutilizado As Boolean
    Dim wn_valorcashback As Single
    Dim wn_descontocashback As Single
    Dim wl_cupomutilizado As Boolean
    Dim wn_valorcupom As Single
    Dim wn_descontocupom As Single
    Dim wl_cupomutilizadoreais As Boolean
    Dim wn_valorcupomreais As Single
    Dim wn_descontocupomreais As Single
    ''' <summary>
    ''' An Integer selector stored next to the cashback and coupon fields.
    ''' </summary>
    Public wn_tipocashcupomescolhido As Integer
    Dim wl_usocashbackparcial As Boolean

End Class
End Namespace
