Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaPedidoCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaPedidoCliente))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ConsultapedidoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVenda = New DalreNix.dsVenda()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_vendedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvltotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsApoio = New DalreNix.dsApoio()
        Me.fraTopo = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSelecionar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEditar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navVistarTroca = New DevExpress.XtraNavBar.NavBarItem()
        Me.navVerItens = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImpSemValor = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCancelar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.navVale = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultapedidoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTopo.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ConsultapedidoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 74)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(755, 585)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ConsultapedidoBindingSource
        '
        Me.ConsultapedidoBindingSource.DataMember = "consulta_pedido"
        Me.ConsultapedidoBindingSource.DataSource = Me.DsVenda
        '
        'DsVenda
        '
        Me.DsVenda.DataSetName = "dsVenda"
        Me.DsVenda.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodigo, Me.coldata, Me.GridColumn6, Me.colcliente, Me.colcod_vendedor, Me.colvltotal, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn7, Me.GridColumn8})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.RowHeight = 30
        '
        'colcodigo
        '
        Me.colcodigo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigo.AppearanceCell.Options.UseFont = True
        Me.colcodigo.AppearanceCell.Options.UseTextOptions = True
        Me.colcodigo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcodigo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigo.AppearanceHeader.Options.UseFont = True
        Me.colcodigo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodigo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcodigo.Caption = "Nº do Pedido"
        Me.colcodigo.FieldName = "codigo"
        Me.colcodigo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colcodigo.Name = "colcodigo"
        Me.colcodigo.OptionsColumn.AllowEdit = False
        Me.colcodigo.OptionsColumn.AllowFocus = False
        Me.colcodigo.Visible = True
        Me.colcodigo.VisibleIndex = 0
        Me.colcodigo.Width = 97
        '
        'coldata
        '
        Me.coldata.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldata.AppearanceCell.Options.UseFont = True
        Me.coldata.AppearanceCell.Options.UseTextOptions = True
        Me.coldata.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldata.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldata.AppearanceHeader.Options.UseFont = True
        Me.coldata.AppearanceHeader.Options.UseTextOptions = True
        Me.coldata.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldata.Caption = "Data"
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.OptionsColumn.AllowEdit = False
        Me.coldata.OptionsColumn.AllowFocus = False
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 1
        Me.coldata.Width = 91
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.Caption = "Hora"
        Me.GridColumn6.FieldName = "horapedido"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        '
        'colcliente
        '
        Me.colcliente.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcliente.AppearanceCell.Options.UseFont = True
        Me.colcliente.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcliente.AppearanceHeader.Options.UseFont = True
        Me.colcliente.Caption = "Cliente"
        Me.colcliente.FieldName = "cliente"
        Me.colcliente.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colcliente.Name = "colcliente"
        Me.colcliente.OptionsColumn.AllowEdit = False
        Me.colcliente.OptionsColumn.AllowFocus = False
        Me.colcliente.Visible = True
        Me.colcliente.VisibleIndex = 3
        Me.colcliente.Width = 136
        '
        'colcod_vendedor
        '
        Me.colcod_vendedor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_vendedor.AppearanceCell.Options.UseFont = True
        Me.colcod_vendedor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_vendedor.AppearanceHeader.Options.UseFont = True
        Me.colcod_vendedor.Caption = "Vendedor"
        Me.colcod_vendedor.FieldName = "vendedor_descricao"
        Me.colcod_vendedor.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colcod_vendedor.Name = "colcod_vendedor"
        Me.colcod_vendedor.OptionsColumn.AllowEdit = False
        Me.colcod_vendedor.OptionsColumn.AllowFocus = False
        Me.colcod_vendedor.Visible = True
        Me.colcod_vendedor.VisibleIndex = 4
        Me.colcod_vendedor.Width = 118
        '
        'colvltotal
        '
        Me.colvltotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvltotal.AppearanceCell.Options.UseFont = True
        Me.colvltotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvltotal.AppearanceHeader.Options.UseFont = True
        Me.colvltotal.Caption = "Valor Total"
        Me.colvltotal.DisplayFormat.FormatString = "n2"
        Me.colvltotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvltotal.FieldName = "vltotal"
        Me.colvltotal.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colvltotal.Name = "colvltotal"
        Me.colvltotal.OptionsColumn.AllowEdit = False
        Me.colvltotal.OptionsColumn.AllowFocus = False
        Me.colvltotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vltotal", "{0:n2}")})
        Me.colvltotal.Visible = True
        Me.colvltotal.VisibleIndex = 5
        Me.colvltotal.Width = 99
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.Caption = "Status"
        Me.GridColumn1.FieldName = "status_descricao"
        Me.GridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        Me.GridColumn1.Width = 117
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Data Cancelamento"
        Me.GridColumn2.DisplayFormat.FormatString = "G"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn2.FieldName = "datacancela"
        Me.GridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Width = 140
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Usuário Cancelamento"
        Me.GridColumn3.FieldName = "usuario_descricao"
        Me.GridColumn3.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.Width = 150
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Vale Mercadoria"
        Me.GridColumn4.FieldName = "valemercadoria"
        Me.GridColumn4.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 7
        Me.GridColumn4.Width = 79
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Código Status"
        Me.GridColumn5.FieldName = "cod_status"
        Me.GridColumn5.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn7.AppearanceCell.Options.UseFont = True
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn7.AppearanceHeader.Options.UseFont = True
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.Caption = "Motivo do Cancelamento"
        Me.GridColumn7.FieldName = "motivocancela"
        Me.GridColumn7.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn8.AppearanceCell.Options.UseFont = True
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn8.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn8.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn8.AppearanceHeader.Options.UseFont = True
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn8.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn8.Caption = "Usuário Criação"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn8.FieldName = "cod_usuario"
        Me.GridColumn8.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.List
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Usuário Criação", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.UsuarioBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'UsuarioBindingSource
        '
        Me.UsuarioBindingSource.DataMember = "usuario"
        Me.UsuarioBindingSource.DataSource = Me.DsApoio
        '
        'DsApoio
        '
        Me.DsApoio.DataSetName = "dsApoio"
        Me.DsApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fraTopo
        '
        Me.fraTopo.Controls.Add(Me.SimpleButton5)
        Me.fraTopo.Controls.Add(Me.GroupControl3)
        Me.fraTopo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTopo.Location = New System.Drawing.Point(2, 2)
        Me.fraTopo.Name = "fraTopo"
        Me.fraTopo.Size = New System.Drawing.Size(755, 72)
        Me.fraTopo.TabIndex = 0
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(274, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(57, 68)
        Me.SimpleButton5.TabIndex = 4
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.dtFinal)
        Me.GroupControl3.Controls.Add(Me.dtInicio)
        Me.GroupControl3.Controls.Add(Me.LabelControl3)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(272, 68)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Período da Venda"
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.EnterMoveNextControl = True
        Me.dtFinal.Location = New System.Drawing.Point(139, 37)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtFinal.Size = New System.Drawing.Size(130, 28)
        Me.dtFinal.TabIndex = 3
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.EnterMoveNextControl = True
        Me.dtInicio.Location = New System.Drawing.Point(3, 37)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtInicio.Size = New System.Drawing.Size(130, 28)
        Me.dtInicio.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(139, 22)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "ATÉ:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(3, 22)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "DE:"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSelecionar, Me.navEditar, Me.navVerItens, Me.navImprimir, Me.navCancelar, Me.navSair, Me.navVale, Me.navVistarTroca, Me.navImpSemValor})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 661)
        Me.NavBarControl1.TabIndex = 33
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Home"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSelecionar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEditar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navVistarTroca), New DevExpress.XtraNavBar.NavBarItemLink(Me.navVerItens), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImpSemValor), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancelar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navSelecionar
        '
        Me.navSelecionar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navSelecionar.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.navSelecionar.Appearance.Options.UseFont = True
        Me.navSelecionar.Appearance.Options.UseForeColor = True
        Me.navSelecionar.Appearance.Options.UseTextOptions = True
        Me.navSelecionar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSelecionar.Caption = "Selecionar Pedido"
        Me.navSelecionar.ImageOptions.SvgImage = CType(resources.GetObject("navSelecionar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSelecionar.Name = "navSelecionar"
        '
        'navEditar
        '
        Me.navEditar.Appearance.Options.UseTextOptions = True
        Me.navEditar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEditar.Caption = "Editar Pedido"
        Me.navEditar.ImageOptions.SvgImage = CType(resources.GetObject("navEditar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEditar.Name = "navEditar"
        '
        'navVistarTroca
        '
        Me.navVistarTroca.Appearance.Options.UseTextOptions = True
        Me.navVistarTroca.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navVistarTroca.Caption = "Vistar Troca"
        Me.navVistarTroca.ImageOptions.SvgImage = CType(resources.GetObject("navVistarTroca.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navVistarTroca.Name = "navVistarTroca"
        '
        'navVerItens
        '
        Me.navVerItens.Appearance.Options.UseTextOptions = True
        Me.navVerItens.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navVerItens.Caption = "Visualizar Pedido"
        Me.navVerItens.ImageOptions.SvgImage = CType(resources.GetObject("navVerItens.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navVerItens.Name = "navVerItens"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir Pedido"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navImpSemValor
        '
        Me.navImpSemValor.Appearance.Options.UseTextOptions = True
        Me.navImpSemValor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImpSemValor.Caption = "Ticket para Troca"
        Me.navImpSemValor.ImageOptions.SvgImage = CType(resources.GetObject("navImpSemValor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImpSemValor.Name = "navImpSemValor"
        '
        'navCancelar
        '
        Me.navCancelar.Appearance.Options.UseTextOptions = True
        Me.navCancelar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCancelar.Caption = "Cancelar Pedido"
        Me.navCancelar.ImageOptions.SvgImage = CType(resources.GetObject("navCancelar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCancelar.Name = "navCancelar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'navVale
        '
        Me.navVale.Appearance.Options.UseTextOptions = True
        Me.navVale.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navVale.Caption = "Imprimir Vale Mercadoria"
        Me.navVale.ImageOptions.SmallImage = My.Resources.Resources._01_13
        Me.navVale.Name = "navVale"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.fraTopo)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(125, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(759, 661)
        Me.PanelControl1.TabIndex = 34
        '
        'frmConsultaPedidoCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 661)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.MinimizeBox = False
        Me.Name = "frmConsultaPedidoCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Consulta Pedidos de Cliente"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultapedidoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTopo.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_vendedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvltotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents fraTopo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSelecionar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navEditar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navVerItens As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navCancelar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navVale As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ConsultapedidoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsVenda As DalreNix.dsVenda
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navVistarTroca As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents UsuarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsApoio As DalreNix.dsApoio
    Friend WithEvents navImpSemValor As DevExpress.XtraNavBar.NavBarItem
End Class
End Namespace
