Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarCuponsCPF
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim ValueConditionRuleBase1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscarCuponsCPF))
        Me.colqtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BuscacomprasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientes = New DalreNix.dsClientes()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colchaveacesso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodbarras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_marca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_modelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_tamanho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_categoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdAvancar = New DevExpress.XtraEditors.SimpleButton()
        Me.fraDocs = New DevExpress.XtraEditors.PanelControl()
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit()
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit()
        Me.optPessoa = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuscacomprasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDocs.SuspendLayout()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optPessoa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'colqtde
        '
        Me.colqtde.AppearanceCell.Options.UseTextOptions = True
        Me.colqtde.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtde.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colqtde.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colqtde.AppearanceHeader.Options.UseFont = True
        Me.colqtde.AppearanceHeader.Options.UseForeColor = True
        Me.colqtde.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtde.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtde.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colqtde.Caption = "Qtd"
        Me.colqtde.DisplayFormat.FormatString = "n0"
        Me.colqtde.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtde.FieldName = "qtde"
        Me.colqtde.Name = "colqtde"
        Me.colqtde.OptionsColumn.AllowEdit = False
        Me.colqtde.OptionsColumn.AllowFocus = False
        Me.colqtde.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqtde.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde", "{0:n0}")})
        Me.colqtde.Visible = True
        Me.colqtde.VisibleIndex = 7
        Me.colqtde.Width = 45
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BuscacomprasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 52)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(898, 543)
        Me.GridControl1.TabIndex = 1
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
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 50
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colchaveacesso, Me.GridColumn1, Me.colcodbarras, Me.coldescricao_marca, Me.coldescricao_modelo, Me.colcor_aux, Me.coldescricao_tamanho, Me.coldescricao_categoria, Me.colqtde, Me.colprecoliquido, Me.coldtvenda})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colqtde
        GridFormatRule1.Name = "Format0"
        ValueConditionRuleBase1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueConditionRuleBase1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ValueConditionRuleBase1.Appearance.Options.HighPriority = True
        ValueConditionRuleBase1.Appearance.Options.UseFont = True
        ValueConditionRuleBase1.Appearance.Options.UseForeColor = True
        ValueConditionRuleBase1.Condition = DevExpress.XtraEditors.FormatCondition.Less
        ValueConditionRuleBase1.Value1 = 0
        GridFormatRule1.Rule = ValueConditionRuleBase1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupRowHeight = 30
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsView.AllowCellMerge = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.RowHeight = 30
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colchaveacesso, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colchaveacesso
        '
        Me.colchaveacesso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colchaveacesso.AppearanceCell.Options.UseFont = True
        Me.colchaveacesso.AppearanceCell.Options.UseTextOptions = True
        Me.colchaveacesso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colchaveacesso.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colchaveacesso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colchaveacesso.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colchaveacesso.AppearanceHeader.Options.UseFont = True
        Me.colchaveacesso.AppearanceHeader.Options.UseForeColor = True
        Me.colchaveacesso.AppearanceHeader.Options.UseTextOptions = True
        Me.colchaveacesso.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colchaveacesso.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colchaveacesso.Caption = "Chave Acesso"
        Me.colchaveacesso.FieldName = "sat_chaveacesso"
        Me.colchaveacesso.Name = "colchaveacesso"
        Me.colchaveacesso.OptionsColumn.AllowEdit = False
        Me.colchaveacesso.OptionsColumn.AllowFocus = False
        Me.colchaveacesso.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colchaveacesso.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colchaveacesso.Visible = True
        Me.colchaveacesso.VisibleIndex = 0
        Me.colchaveacesso.Width = 84
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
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
        Me.colcodbarras.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodbarras.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodbarras.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colcodbarras.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodbarras.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcodbarras.AppearanceHeader.Options.UseFont = True
        Me.colcodbarras.AppearanceHeader.Options.UseForeColor = True
        Me.colcodbarras.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodbarras.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodbarras.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodbarras.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colcodbarras.Caption = "Código"
        Me.colcodbarras.FieldName = "codbarras"
        Me.colcodbarras.Name = "colcodbarras"
        Me.colcodbarras.OptionsColumn.AllowEdit = False
        Me.colcodbarras.OptionsColumn.AllowFocus = False
        Me.colcodbarras.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodbarras.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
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
        Me.coldescricao_marca.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescricao_marca.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_marca.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricao_marca.AppearanceHeader.Options.UseFont = True
        Me.coldescricao_marca.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricao_marca.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_marca.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_marca.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescricao_marca.Caption = "Marca"
        Me.coldescricao_marca.FieldName = "descricao_marca"
        Me.coldescricao_marca.Name = "coldescricao_marca"
        Me.coldescricao_marca.OptionsColumn.AllowEdit = False
        Me.coldescricao_marca.OptionsColumn.AllowFocus = False
        Me.coldescricao_marca.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao_marca.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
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
        Me.coldescricao_modelo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescricao_modelo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_modelo.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricao_modelo.AppearanceHeader.Options.UseFont = True
        Me.coldescricao_modelo.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricao_modelo.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_modelo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_modelo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescricao_modelo.Caption = "Referência/Modelo"
        Me.coldescricao_modelo.FieldName = "descricao_modelo"
        Me.coldescricao_modelo.Name = "coldescricao_modelo"
        Me.coldescricao_modelo.OptionsColumn.AllowEdit = False
        Me.coldescricao_modelo.OptionsColumn.AllowFocus = False
        Me.coldescricao_modelo.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao_modelo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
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
        Me.colcor_aux.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colcor_aux.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor_aux.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcor_aux.AppearanceHeader.Options.UseFont = True
        Me.colcor_aux.AppearanceHeader.Options.UseForeColor = True
        Me.colcor_aux.AppearanceHeader.Options.UseTextOptions = True
        Me.colcor_aux.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcor_aux.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colcor_aux.Caption = "Cor"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        Me.colcor_aux.OptionsColumn.AllowFocus = False
        Me.colcor_aux.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcor_aux.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 4
        Me.colcor_aux.Width = 59
        '
        'coldescricao_tamanho
        '
        Me.coldescricao_tamanho.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_tamanho.AppearanceCell.Options.UseFont = True
        Me.coldescricao_tamanho.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao_tamanho.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescricao_tamanho.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_tamanho.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescricao_tamanho.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_tamanho.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricao_tamanho.AppearanceHeader.Options.UseFont = True
        Me.coldescricao_tamanho.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricao_tamanho.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_tamanho.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescricao_tamanho.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_tamanho.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescricao_tamanho.Caption = "Tamanho"
        Me.coldescricao_tamanho.FieldName = "descricao_tamanho"
        Me.coldescricao_tamanho.Name = "coldescricao_tamanho"
        Me.coldescricao_tamanho.OptionsColumn.AllowEdit = False
        Me.coldescricao_tamanho.OptionsColumn.AllowFocus = False
        Me.coldescricao_tamanho.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao_tamanho.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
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
        Me.coldescricao_categoria.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescricao_categoria.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_categoria.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricao_categoria.AppearanceHeader.Options.UseFont = True
        Me.coldescricao_categoria.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricao_categoria.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_categoria.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_categoria.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescricao_categoria.Caption = "Categoria"
        Me.coldescricao_categoria.FieldName = "descricao_categoria"
        Me.coldescricao_categoria.Name = "coldescricao_categoria"
        Me.coldescricao_categoria.OptionsColumn.AllowEdit = False
        Me.coldescricao_categoria.OptionsColumn.AllowFocus = False
        Me.coldescricao_categoria.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao_categoria.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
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
        Me.colprecoliquido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colprecoliquido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colprecoliquido.AppearanceHeader.Options.UseFont = True
        Me.colprecoliquido.AppearanceHeader.Options.UseForeColor = True
        Me.colprecoliquido.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoliquido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colprecoliquido.Caption = "Valor Pago"
        Me.colprecoliquido.DisplayFormat.FormatString = "n2"
        Me.colprecoliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoliquido.FieldName = "precoliquido"
        Me.colprecoliquido.Name = "colprecoliquido"
        Me.colprecoliquido.OptionsColumn.AllowEdit = False
        Me.colprecoliquido.OptionsColumn.AllowFocus = False
        Me.colprecoliquido.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprecoliquido.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colprecoliquido.Visible = True
        Me.colprecoliquido.VisibleIndex = 8
        Me.colprecoliquido.Width = 64
        '
        'coldtvenda
        '
        Me.coldtvenda.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvenda.AppearanceCell.Options.UseFont = True
        Me.coldtvenda.AppearanceCell.Options.UseTextOptions = True
        Me.coldtvenda.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvenda.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvenda.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldtvenda.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvenda.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtvenda.AppearanceHeader.Options.UseFont = True
        Me.coldtvenda.AppearanceHeader.Options.UseForeColor = True
        Me.coldtvenda.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtvenda.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvenda.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvenda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldtvenda.Caption = "Data"
        Me.coldtvenda.DisplayFormat.FormatString = "d"
        Me.coldtvenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvenda.FieldName = "dtvenda"
        Me.coldtvenda.Name = "coldtvenda"
        Me.coldtvenda.OptionsColumn.AllowEdit = False
        Me.coldtvenda.OptionsColumn.AllowFocus = False
        Me.coldtvenda.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtvenda.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldtvenda.Visible = True
        Me.coldtvenda.VisibleIndex = 9
        Me.coldtvenda.Width = 64
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdAvancar)
        Me.PanelControl1.Controls.Add(Me.fraDocs)
        Me.PanelControl1.Controls.Add(Me.optPessoa)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(898, 52)
        Me.PanelControl1.TabIndex = 0
        '
        'cmdAvancar
        '
        Me.cmdAvancar.Appearance.Options.UseTextOptions = True
        Me.cmdAvancar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdAvancar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAvancar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAvancar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdAvancar.ImageOptions.SvgImage = CType(resources.GetObject("cmdAvancar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAvancar.Location = New System.Drawing.Point(328, 2)
        Me.cmdAvancar.Name = "cmdAvancar"
        Me.cmdAvancar.Size = New System.Drawing.Size(48, 48)
        Me.cmdAvancar.TabIndex = 1
        '
        'fraDocs
        '
        Me.fraDocs.Controls.Add(Me.txtCPF)
        Me.fraDocs.Controls.Add(Me.txtCNPJ)
        Me.fraDocs.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraDocs.Location = New System.Drawing.Point(157, 2)
        Me.fraDocs.Name = "fraDocs"
        Me.fraDocs.Size = New System.Drawing.Size(171, 48)
        Me.fraDocs.TabIndex = 0
        '
        'txtCPF
        '
        Me.txtCPF.EditValue = ""
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(5, 8)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Properties.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.txtCPF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Properties.Appearance.Options.UseBackColor = True
        Me.txtCPF.Properties.Appearance.Options.UseFont = True
        Me.txtCPF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtCPF.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtCPF.Properties.MaskSettings.Set("mask", "\d\d\d\.\d\d\d\.\d\d\d-\d\d")
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Size = New System.Drawing.Size(161, 34)
        Me.txtCPF.TabIndex = 0
        '
        'txtCNPJ
        '
        Me.txtCNPJ.EditValue = ""
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(6, 8)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Properties.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.txtCNPJ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ.Properties.Appearance.Options.UseBackColor = True
        Me.txtCNPJ.Properties.Appearance.Options.UseFont = True
        Me.txtCNPJ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNPJ.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtCNPJ.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtCNPJ.Properties.MaskSettings.Set("mask", "\d\d\.\d\d\d\.\d\d\d/\d\d\d\d-\d\d")
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Size = New System.Drawing.Size(201, 34)
        Me.txtCNPJ.TabIndex = 1
        '
        'optPessoa
        '
        Me.optPessoa.Dock = System.Windows.Forms.DockStyle.Left
        Me.optPessoa.Location = New System.Drawing.Point(2, 2)
        Me.optPessoa.Name = "optPessoa"
        Me.optPessoa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPessoa.Properties.Appearance.Options.UseFont = True
        Me.optPessoa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "CPF"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "CNPJ")})
        Me.optPessoa.Size = New System.Drawing.Size(155, 48)
        Me.optPessoa.TabIndex = 2
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 595)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(898, 75)
        Me.PanelControl2.TabIndex = 5
        '
        'cmdCancela
        '
        Me.cmdCancela.Appearance.Options.UseTextOptions = True
        Me.cmdCancela.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(825, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(71, 71)
        Me.cmdCancela.TabIndex = 4
        Me.cmdCancela.Text = "Cancelar"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(71, 71)
        Me.cmdConfirma.TabIndex = 2
        Me.cmdConfirma.Text = "Selecionar Cupom"
        '
        'frmBuscarCuponsCPF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 670)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmBuscarCuponsCPF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Buscar Cupons do Cliente"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuscacomprasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraDocs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDocs.ResumeLayout(False)
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optPessoa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodbarras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_marca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_modelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_tamanho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_categoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtvenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colchaveacesso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdAvancar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraDocs As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents optPessoa As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents BuscacomprasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsClientes As DalreNix.dsClientes
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
