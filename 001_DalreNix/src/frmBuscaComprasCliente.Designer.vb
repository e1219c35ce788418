Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscaComprasCliente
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscaComprasCliente))
        Me.colqtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BuscacomprasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientes = New DalreNix.dsClientes()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodbarras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_marca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_modelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_tamanho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_categoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAvancar = New DevExpress.XtraEditors.SimpleButton()
        Me.fraDataCadastro = New DevExpress.XtraEditors.GroupControl()
        Me.optTop = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuscacomprasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraDataCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDataCadastro.SuspendLayout()
        CType(Me.optTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colqtde
        '
        Me.colqtde.AppearanceCell.Options.UseTextOptions = True
        Me.colqtde.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colqtde.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtde.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtde.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colqtde.AppearanceHeader.Options.UseFont = True
        Me.colqtde.AppearanceHeader.Options.UseForeColor = True
        Me.colqtde.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtde.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colqtde.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtde.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtde.Caption = "Qtd"
        Me.colqtde.DisplayFormat.FormatString = "n0"
        Me.colqtde.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtde.FieldName = "qtde"
        Me.colqtde.Name = "colqtde"
        Me.colqtde.OptionsColumn.AllowEdit = False
        Me.colqtde.OptionsColumn.AllowFocus = False
        Me.colqtde.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colqtde.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde", "{0:n0}")})
        Me.colqtde.Visible = True
        Me.colqtde.VisibleIndex = 7
        Me.colqtde.Width = 45
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BuscacomprasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 64)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(884, 547)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BuscacomprasBindingSource
        '
        Me.BuscacomprasBindingSource.DataMember = "busca_compras"
        Me.BuscacomprasBindingSource.DataSource = Me.DsClientes
        '
        'DsClientes
        '
        Me.DsClientes.DataSetName = "dsClientes"
        Me.DsClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colcodbarras, Me.coldescricao_marca, Me.coldescricao_modelo, Me.colcor_aux, Me.coldescricao_tamanho, Me.coldescricao_categoria, Me.colqtde, Me.colprecoliquido, Me.coldtvenda, Me.colfantasia})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colqtde
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = 0
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsView.AllowCellMerge = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 30
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Pedido"
        Me.GridColumn1.FieldName = "pedido"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 58
        '
        'colcodbarras
        '
        Me.colcodbarras.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodbarras.AppearanceCell.Options.UseFont = True
        Me.colcodbarras.AppearanceCell.Options.UseTextOptions = True
        Me.colcodbarras.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcodbarras.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodbarras.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodbarras.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodbarras.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcodbarras.AppearanceHeader.Options.UseFont = True
        Me.colcodbarras.AppearanceHeader.Options.UseForeColor = True
        Me.colcodbarras.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodbarras.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcodbarras.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodbarras.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodbarras.Caption = "Código"
        Me.colcodbarras.FieldName = "codbarras"
        Me.colcodbarras.Name = "colcodbarras"
        Me.colcodbarras.OptionsColumn.AllowEdit = False
        Me.colcodbarras.OptionsColumn.AllowFocus = False
        Me.colcodbarras.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colcodbarras.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.colcodbarras.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codbarras", "{0}")})
        Me.colcodbarras.Visible = True
        Me.colcodbarras.VisibleIndex = 1
        Me.colcodbarras.Width = 95
        '
        'coldescricao_marca
        '
        Me.coldescricao_marca.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_marca.AppearanceCell.Options.UseFont = True
        Me.coldescricao_marca.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao_marca.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_marca.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_marca.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_marca.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricao_marca.AppearanceHeader.Options.UseFont = True
        Me.coldescricao_marca.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricao_marca.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_marca.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_marca.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_marca.Caption = "Marca"
        Me.coldescricao_marca.FieldName = "descricao_marca"
        Me.coldescricao_marca.Name = "coldescricao_marca"
        Me.coldescricao_marca.OptionsColumn.AllowEdit = False
        Me.coldescricao_marca.OptionsColumn.AllowFocus = False
        Me.coldescricao_marca.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldescricao_marca.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.coldescricao_marca.Visible = True
        Me.coldescricao_marca.VisibleIndex = 2
        Me.coldescricao_marca.Width = 76
        '
        'coldescricao_modelo
        '
        Me.coldescricao_modelo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_modelo.AppearanceCell.Options.UseFont = True
        Me.coldescricao_modelo.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao_modelo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_modelo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_modelo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_modelo.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricao_modelo.AppearanceHeader.Options.UseFont = True
        Me.coldescricao_modelo.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricao_modelo.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_modelo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_modelo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_modelo.Caption = "Referência/Modelo"
        Me.coldescricao_modelo.FieldName = "descricao_modelo"
        Me.coldescricao_modelo.Name = "coldescricao_modelo"
        Me.coldescricao_modelo.OptionsColumn.AllowEdit = False
        Me.coldescricao_modelo.OptionsColumn.AllowFocus = False
        Me.coldescricao_modelo.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldescricao_modelo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.coldescricao_modelo.Visible = True
        Me.coldescricao_modelo.VisibleIndex = 3
        Me.coldescricao_modelo.Width = 169
        '
        'colcor_aux
        '
        Me.colcor_aux.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor_aux.AppearanceCell.Options.UseFont = True
        Me.colcor_aux.AppearanceCell.Options.UseTextOptions = True
        Me.colcor_aux.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcor_aux.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcor_aux.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor_aux.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcor_aux.AppearanceHeader.Options.UseFont = True
        Me.colcor_aux.AppearanceHeader.Options.UseForeColor = True
        Me.colcor_aux.AppearanceHeader.Options.UseTextOptions = True
        Me.colcor_aux.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcor_aux.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcor_aux.Caption = "Cor"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        Me.colcor_aux.OptionsColumn.AllowFocus = False
        Me.colcor_aux.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colcor_aux.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 4
        Me.colcor_aux.Width = 59
        '
        'coldescricao_tamanho
        '
        Me.coldescricao_tamanho.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_tamanho.AppearanceCell.Options.UseFont = True
        Me.coldescricao_tamanho.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao_tamanho.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldescricao_tamanho.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_tamanho.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_tamanho.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_tamanho.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricao_tamanho.AppearanceHeader.Options.UseFont = True
        Me.coldescricao_tamanho.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricao_tamanho.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_tamanho.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldescricao_tamanho.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_tamanho.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_tamanho.Caption = "Tamanho"
        Me.coldescricao_tamanho.FieldName = "descricao_tamanho"
        Me.coldescricao_tamanho.Name = "coldescricao_tamanho"
        Me.coldescricao_tamanho.OptionsColumn.AllowEdit = False
        Me.coldescricao_tamanho.OptionsColumn.AllowFocus = False
        Me.coldescricao_tamanho.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldescricao_tamanho.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.coldescricao_tamanho.Visible = True
        Me.coldescricao_tamanho.VisibleIndex = 5
        Me.coldescricao_tamanho.Width = 59
        '
        'coldescricao_categoria
        '
        Me.coldescricao_categoria.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_categoria.AppearanceCell.Options.UseFont = True
        Me.coldescricao_categoria.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao_categoria.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_categoria.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_categoria.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_categoria.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricao_categoria.AppearanceHeader.Options.UseFont = True
        Me.coldescricao_categoria.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricao_categoria.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_categoria.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_categoria.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_categoria.Caption = "Categoria"
        Me.coldescricao_categoria.FieldName = "descricao_categoria"
        Me.coldescricao_categoria.Name = "coldescricao_categoria"
        Me.coldescricao_categoria.OptionsColumn.AllowEdit = False
        Me.coldescricao_categoria.OptionsColumn.AllowFocus = False
        Me.coldescricao_categoria.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldescricao_categoria.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.coldescricao_categoria.Visible = True
        Me.coldescricao_categoria.VisibleIndex = 6
        Me.coldescricao_categoria.Width = 93
        '
        'colprecoliquido
        '
        Me.colprecoliquido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceCell.Options.UseFont = True
        Me.colprecoliquido.AppearanceCell.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoliquido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoliquido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colprecoliquido.AppearanceHeader.Options.UseFont = True
        Me.colprecoliquido.AppearanceHeader.Options.UseForeColor = True
        Me.colprecoliquido.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoliquido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoliquido.Caption = "Valor Pago"
        Me.colprecoliquido.DisplayFormat.FormatString = "n2"
        Me.colprecoliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoliquido.FieldName = "precoliquido"
        Me.colprecoliquido.Name = "colprecoliquido"
        Me.colprecoliquido.OptionsColumn.AllowEdit = False
        Me.colprecoliquido.OptionsColumn.AllowFocus = False
        Me.colprecoliquido.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colprecoliquido.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.colprecoliquido.Visible = True
        Me.colprecoliquido.VisibleIndex = 8
        Me.colprecoliquido.Width = 64
        '
        'coldtvenda
        '
        Me.coldtvenda.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvenda.AppearanceCell.Options.UseFont = True
        Me.coldtvenda.AppearanceCell.Options.UseTextOptions = True
        Me.coldtvenda.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldtvenda.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvenda.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvenda.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvenda.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtvenda.AppearanceHeader.Options.UseFont = True
        Me.coldtvenda.AppearanceHeader.Options.UseForeColor = True
        Me.coldtvenda.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtvenda.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldtvenda.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvenda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvenda.Caption = "Data"
        Me.coldtvenda.DisplayFormat.FormatString = "d"
        Me.coldtvenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvenda.FieldName = "dtvenda"
        Me.coldtvenda.Name = "coldtvenda"
        Me.coldtvenda.OptionsColumn.AllowEdit = False
        Me.coldtvenda.OptionsColumn.AllowFocus = False
        Me.coldtvenda.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldtvenda.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.coldtvenda.Visible = True
        Me.coldtvenda.VisibleIndex = 9
        Me.coldtvenda.Width = 64
        '
        'colfantasia
        '
        Me.colfantasia.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceCell.Options.UseFont = True
        Me.colfantasia.AppearanceCell.Options.UseTextOptions = True
        Me.colfantasia.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfantasia.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfantasia.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colfantasia.AppearanceHeader.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Options.UseForeColor = True
        Me.colfantasia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfantasia.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfantasia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfantasia.Caption = "Loja"
        Me.colfantasia.FieldName = "fantasia"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.OptionsColumn.AllowEdit = False
        Me.colfantasia.OptionsColumn.AllowFocus = False
        Me.colfantasia.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colfantasia.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 10
        Me.colfantasia.Width = 84
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.cmdAvancar)
        Me.PanelControl1.Controls.Add(Me.fraDataCadastro)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(884, 64)
        Me.PanelControl1.TabIndex = 4
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(822, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Sair"
        '
        'cmdAvancar
        '
        Me.cmdAvancar.Appearance.Options.UseTextOptions = True
        Me.cmdAvancar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdAvancar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmdAvancar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAvancar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAvancar.ImageOptions.SvgImage = CType(resources.GetObject("cmdAvancar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAvancar.Location = New System.Drawing.Point(359, 2)
        Me.cmdAvancar.Name = "cmdAvancar"
        Me.cmdAvancar.Size = New System.Drawing.Size(60, 60)
        Me.cmdAvancar.TabIndex = 1
        '
        'fraDataCadastro
        '
        Me.fraDataCadastro.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.fraDataCadastro.Appearance.Options.UseBackColor = True
        Me.fraDataCadastro.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDataCadastro.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraDataCadastro.AppearanceCaption.Options.UseFont = True
        Me.fraDataCadastro.AppearanceCaption.Options.UseForeColor = True
        Me.fraDataCadastro.Controls.Add(Me.optTop)
        Me.fraDataCadastro.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraDataCadastro.Location = New System.Drawing.Point(2, 2)
        Me.fraDataCadastro.Name = "fraDataCadastro"
        Me.fraDataCadastro.Size = New System.Drawing.Size(357, 60)
        Me.fraDataCadastro.TabIndex = 0
        Me.fraDataCadastro.Text = "Opções de Filtro"
        '
        'optTop
        '
        Me.optTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optTop.Location = New System.Drawing.Point(2, 22)
        Me.optTop.Name = "optTop"
        Me.optTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTop.Properties.Appearance.Options.UseFont = True
        Me.optTop.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(10, "Últimas 10"), New DevExpress.XtraEditors.Controls.RadioGroupItem(50, "Últimas 50"), New DevExpress.XtraEditors.Controls.RadioGroupItem(100, "Últimas 100")})
        Me.optTop.Size = New System.Drawing.Size(353, 36)
        Me.optTop.TabIndex = 0
        '
        'frmBuscaComprasCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 611)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmBuscaComprasCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Compras do Cliente"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuscacomprasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraDataCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDataCadastro.ResumeLayout(False)
        CType(Me.optTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraDataCadastro As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdAvancar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BuscacomprasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsClientes As DalreNix.dsClientes
    Friend WithEvents colcodbarras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_marca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_modelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_tamanho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_categoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtvenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents optTop As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colqtde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
