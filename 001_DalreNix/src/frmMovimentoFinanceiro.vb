' Declares a DevExpress form that pairs a grid with a ribbon of bar buttons and edit items. The
' grid has columns with lookup, memo and check editors, and the form also holds binding sources
' and two typed datasets. All control fields are WithEvents, so handler methods in the class can
' attach to their events with Handles clauses. The form keeps DataTables and date fields as shared
' state, several of them Public so code outside the form can read or replace them. Construction
' runs InitializeComponent, and Dispose releases the component container before the base form
' cleans up.
Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMovimentoFinanceiro
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field stays Nothing until InitializeComponent assigns it, so no code may touch
    ''' these before the constructor has called it.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_pedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_estacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_vendedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colcliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvldesconto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents VendacabecBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Visual Basic ignores case, so the field DsCaixa and its type dsCaixa share one name (as do
    ''' DsVenda and dsVenda); in expressions inside this class that name binds to the field.
    ''' </summary>
    Friend WithEvents DsCaixa As dsCaixa
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents VendedorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsVenda As dsVenda
    Friend WithEvents VendatipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendamovimentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccordionControlElement6 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents StatusgeralBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFiltrar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVelmerexTesteCupom As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReimprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVincularNFCeVelmerex As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Every table starts as an empty, non-null DataTable, so code can read Rows.Count (zero) or
    ''' add columns without a Nothing check; Public ones may be swapped for another table from
    ''' outside.
    ''' </summary>
    Public tbMovimento As New DataTable
    ''' <summary>
    ''' Dim at class level declares a Private field, so tbVendedor, tbVendaMovimento, tbLoja and
    ''' tbStatusGeral are reachable only from inside this class.
    ''' </summary>
    Dim tbVendedor As New DataTable
    Public tbVendaTipo As New DataTable
    Dim tbVendaMovimento As New DataTable
    ''' <summary>
    ''' Until assigned, each of these Date fields holds Date's default of midnight on 1 January of
    ''' year 1, which any date comparison will treat as earlier than every real date.
    ''' </summary>
    Public wd_inicio As Date
    Public wd_final As Date
    Public wd_datafinanceiro As Date
    Dim tbLoja As New DataTable
    Dim tbStatusGeral As New DataTable

    ''' <summary>
    ''' InitializeComponent has to come first here; any setup added to this constructor belongs
    ''' after it, once the controls exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing when no component needed it, so the check avoids
        ' a NullReferenceException; skipping it when disposing is False keeps finalizer-time
        ' cleanup away from other managed objects.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths and after the container is released, so the base form always frees
        ' its own handle and resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
