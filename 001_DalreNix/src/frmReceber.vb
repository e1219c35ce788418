' Designer half of a DevExpress XtraForm: it creates a public DataSet and several named DataTables
' for other code to fill, holds two private strings, and frees its designer component container
' when disposed.
Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReceber
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each table below is created on its own; nothing here adds it to this DataSet.
    ''' </summary>
    Public dsReceber As New DataSet
    Public tbQtdInicial As New DataTable
    Public tbreceber_modelos As New DataTable("receber_modelos")
    Public tbreceber_itens As New DataTable("receber_itens")
    Public tbmodelos_ncm As New DataTable("modelos_ncm")
    Public tbmarcas As New DataTable("marcas")
    Public dsXMLNOTA As New DataSet

    Private wc_recebimentocompleto As String

    ''' <summary>
    ''' The access key whose XML quantities were already added on this screen.
    ''' </summary>
    Private wc_chavepreenchida As String = ""

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only a Dispose call with disposing True frees the container, and it stays Nothing when
        ' the designer created no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed last, after the component container.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents fraReceber As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarToggleSwitchItem1 As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
