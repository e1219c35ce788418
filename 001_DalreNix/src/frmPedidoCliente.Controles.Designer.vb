Namespace DalreNix
Partial Class frmPedidoCliente
  Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents fraLateral As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraLordaNor As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pctLogo710x355 As PictureBox
    Friend WithEvents cmdIncluirProduto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraVendedor As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraNomeCliente As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraProduto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtProduto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbVendedor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents spQtd As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtCliente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdCadastroCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents VendedorBindingSource As BindingSource
    Friend WithEvents DsVenda As Global.DalreNix.dsVenda
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents PedidovendaBindingSource As BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colmodelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents colprecopadrao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldesconto_v As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecototal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkCompletar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TileItem8 As DevExpress.XtraEditors.TileItem
    Friend WithEvents fraVale As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblF11 As Label
    Friend WithEvents chkAtacado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
  Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
  Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
  Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
  Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
  Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
  Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
  Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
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
  Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
  Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
  Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
End Namespace
