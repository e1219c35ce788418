Namespace DalreNix
Partial Class frmReceber
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression4 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression5 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression6 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReceber))
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.lblFornecedor = New DevExpress.XtraEditors.LabelControl()
        Me.lblAviso = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblPedido = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PedcomprareceberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecebimento1 = New DalreNix.dsRecebimento()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmodelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_tamanho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrecebido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colsaldofinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraEAN = New DevExpress.XtraEditors.PanelControl()
        Me.fraChaveAcesso = New DevExpress.XtraEditors.GroupControl()
        Me.cmdValidarChave = New DevExpress.XtraEditors.SimpleButton()
        Me.txtChaveAcesso = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtEAN = New DevExpress.XtraEditors.TextEdit()
        Me.cmdIncluirProduto = New DevExpress.XtraEditors.SimpleButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdEfetivar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceberTudo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceberCor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdLimparTudo = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdLimparCor = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvaL = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluiL = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEtiquetas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarToggleSwitchItem1 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.fraReceber = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PedcomprareceberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecebimento1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraEAN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEAN.SuspendLayout()
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraChaveAcesso.SuspendLayout()
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtEAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraReceber.SuspendLayout()
        Me.SuspendLayout()
        '
        'colcor_aux
        '
        Me.colcor_aux.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor_aux.AppearanceCell.Options.UseFont = True
        Me.colcor_aux.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor_aux.AppearanceHeader.Options.UseFont = True
        Me.colcor_aux.AppearanceHeader.Options.UseTextOptions = True
        Me.colcor_aux.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcor_aux.Caption = "Cor Fabricante"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        Me.colcor_aux.OptionsColumn.AllowFocus = False
        Me.colcor_aux.OptionsFilter.AllowAutoFilter = False
        Me.colcor_aux.OptionsFilter.AllowFilter = False
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 0
        Me.colcor_aux.Width = 209
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Controls.Add(Me.lblAviso)
        Me.PanelControl3.Controls.Add(Me.GroupControl5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1003, 54)
        Me.PanelControl3.TabIndex = 1
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.lblFornecedor)
        Me.GroupControl4.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(174, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(642, 50)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Fornecedor"
        '
        'lblFornecedor
        '
        Me.lblFornecedor.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFornecedor.Appearance.Options.UseFont = True
        Me.lblFornecedor.Appearance.Options.UseTextOptions = True
        Me.lblFornecedor.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFornecedor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFornecedor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFornecedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFornecedor.Location = New System.Drawing.Point(2, 22)
        Me.lblFornecedor.Name = "lblFornecedor"
        Me.lblFornecedor.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblFornecedor.Size = New System.Drawing.Size(638, 26)
        Me.lblFornecedor.TabIndex = 30
        '
        'lblAviso
        '
        Me.lblAviso.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAviso.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblAviso.Appearance.Options.UseBackColor = True
        Me.lblAviso.Appearance.Options.UseFont = True
        Me.lblAviso.Appearance.Options.UseForeColor = True
        Me.lblAviso.Appearance.Options.UseTextOptions = True
        Me.lblAviso.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAviso.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblAviso.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAviso.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblAviso.Location = New System.Drawing.Point(816, 2)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(185, 50)
        Me.lblAviso.TabIndex = 2
        Me.lblAviso.Text = "SEM SALDO A RECEBER"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.lblPedido)
        Me.GroupControl5.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(172, 50)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Nº do Pedido"
        '
        'lblPedido
        '
        Me.lblPedido.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPedido.Appearance.Options.UseFont = True
        Me.lblPedido.Appearance.Options.UseTextOptions = True
        Me.lblPedido.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPedido.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPedido.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPedido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPedido.Location = New System.Drawing.Point(2, 22)
        Me.lblPedido.Name = "lblPedido"
        Me.lblPedido.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblPedido.Size = New System.Drawing.Size(168, 26)
        Me.lblPedido.TabIndex = 31
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PedcomprareceberBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 120)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1003, 411)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PedcomprareceberBindingSource
        '
        Me.PedcomprareceberBindingSource.DataMember = "pedcompra_receber"
        Me.PedcomprareceberBindingSource.DataSource = Me.DsRecebimento1
        '
        'DsRecebimento1
        '
        Me.DsRecebimento1.DataSetName = "dsRecebimento"
        Me.DsRecebimento1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmodelo, Me.colcor_aux, Me.GridColumn4, Me.GridColumn3, Me.colcod_tamanho, Me.colqtde, Me.colrecebido, Me.colsaldo, Me.GridColumn2, Me.colsaldofinal, Me.GridColumn1, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        GridFormatRule3.Column = Me.colcor_aux
        GridFormatRule3.ColumnApplyTo = Me.colcor_aux
        GridFormatRule3.Name = "Format0"
        FormatConditionRuleExpression4.Appearance.BackColor = System.Drawing.Color.DimGray
        FormatConditionRuleExpression4.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleExpression4.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression4.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression4.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression4.Expression = "[colsaldo] == [receber]"
        GridFormatRule3.Rule = FormatConditionRuleExpression4
        GridFormatRule4.Column = Me.colcor_aux
        GridFormatRule4.ColumnApplyTo = Me.colcor_aux
        GridFormatRule4.Name = "Format1"
        FormatConditionRuleExpression5.Appearance.BackColor = System.Drawing.Color.DimGray
        FormatConditionRuleExpression5.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleExpression5.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression5.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression5.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression5.Expression = "[colsaldo] < 0"
        GridFormatRule4.Rule = FormatConditionRuleExpression5
        GridFormatRule5.Column = Me.colcor_aux
        GridFormatRule5.ColumnApplyTo = Me.colcor_aux
        GridFormatRule5.Name = "Format2"
        FormatConditionRuleExpression6.Appearance.BackColor = System.Drawing.Color.DimGray
        FormatConditionRuleExpression6.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleExpression6.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression6.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression6.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression6.Expression = "[colsaldo] < [receber]"
        GridFormatRule5.Rule = FormatConditionRuleExpression6
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.FormatRules.Add(GridFormatRule4)
        Me.GridView1.FormatRules.Add(GridFormatRule5)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupRowHeight = 30
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "colsaldo", Me.colsaldo, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "receber", Me.GridColumn2, "{0:n0}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colmodelo, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colmodelo
        '
        Me.colmodelo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo.AppearanceCell.Options.UseFont = True
        Me.colmodelo.AppearanceCell.Options.UseTextOptions = True
        Me.colmodelo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmodelo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo.AppearanceHeader.Options.UseFont = True
        Me.colmodelo.AppearanceHeader.Options.UseTextOptions = True
        Me.colmodelo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmodelo.Caption = "Referência/Modelo"
        Me.colmodelo.FieldName = "descricao"
        Me.colmodelo.Name = "colmodelo"
        Me.colmodelo.OptionsColumn.AllowEdit = False
        Me.colmodelo.OptionsColumn.AllowFocus = False
        Me.colmodelo.OptionsFilter.AllowAutoFilter = False
        Me.colmodelo.OptionsFilter.AllowFilter = False
        Me.colmodelo.Visible = True
        Me.colmodelo.VisibleIndex = 0
        Me.colmodelo.Width = 292
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.Caption = "Gênero"
        Me.GridColumn4.FieldName = "descricao_genero"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 110
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "Código"
        Me.GridColumn3.FieldName = "codbarras"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn3.OptionsFilter.AllowFilter = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 148
        '
        'colcod_tamanho
        '
        Me.colcod_tamanho.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tamanho.AppearanceCell.Options.UseFont = True
        Me.colcod_tamanho.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_tamanho.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcod_tamanho.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tamanho.AppearanceHeader.Options.UseFont = True
        Me.colcod_tamanho.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_tamanho.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcod_tamanho.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_tamanho.Caption = "Tamanho"
        Me.colcod_tamanho.FieldName = "descricao_tamanho"
        Me.colcod_tamanho.Name = "colcod_tamanho"
        Me.colcod_tamanho.OptionsColumn.AllowEdit = False
        Me.colcod_tamanho.OptionsColumn.AllowFocus = False
        Me.colcod_tamanho.OptionsFilter.AllowAutoFilter = False
        Me.colcod_tamanho.OptionsFilter.AllowFilter = False
        Me.colcod_tamanho.Visible = True
        Me.colcod_tamanho.VisibleIndex = 3
        Me.colcod_tamanho.Width = 80
        '
        'colqtde
        '
        Me.colqtde.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceCell.Options.UseFont = True
        Me.colqtde.AppearanceCell.Options.UseTextOptions = True
        Me.colqtde.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceHeader.Options.UseFont = True
        Me.colqtde.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtde.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtde.Caption = "Quantidade Pedida"
        Me.colqtde.DisplayFormat.FormatString = "n0"
        Me.colqtde.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtde.FieldName = "qtde"
        Me.colqtde.Name = "colqtde"
        Me.colqtde.OptionsColumn.AllowEdit = False
        Me.colqtde.OptionsColumn.AllowFocus = False
        Me.colqtde.OptionsFilter.AllowAutoFilter = False
        Me.colqtde.OptionsFilter.AllowFilter = False
        Me.colqtde.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde", "{0:n0}")})
        Me.colqtde.Width = 70
        '
        'colrecebido
        '
        Me.colrecebido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrecebido.AppearanceCell.Options.UseFont = True
        Me.colrecebido.AppearanceCell.Options.UseTextOptions = True
        Me.colrecebido.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrecebido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrecebido.AppearanceHeader.Options.UseFont = True
        Me.colrecebido.AppearanceHeader.Options.UseTextOptions = True
        Me.colrecebido.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrecebido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrecebido.Caption = "Quantidade Recebida"
        Me.colrecebido.DisplayFormat.FormatString = "n0"
        Me.colrecebido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colrecebido.FieldName = "recebido"
        Me.colrecebido.Name = "colrecebido"
        Me.colrecebido.OptionsColumn.AllowEdit = False
        Me.colrecebido.OptionsColumn.AllowFocus = False
        Me.colrecebido.OptionsFilter.AllowAutoFilter = False
        Me.colrecebido.OptionsFilter.AllowFilter = False
        Me.colrecebido.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "recebido", "{0:n0}")})
        Me.colrecebido.Width = 70
        '
        'colsaldo
        '
        Me.colsaldo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsaldo.AppearanceCell.Options.UseFont = True
        Me.colsaldo.AppearanceCell.Options.UseTextOptions = True
        Me.colsaldo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsaldo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsaldo.AppearanceHeader.Options.UseFont = True
        Me.colsaldo.AppearanceHeader.Options.UseTextOptions = True
        Me.colsaldo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsaldo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colsaldo.Caption = "Saldo"
        Me.colsaldo.DisplayFormat.FormatString = "#"
        Me.colsaldo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsaldo.FieldName = "colsaldo"
        Me.colsaldo.Name = "colsaldo"
        Me.colsaldo.OptionsColumn.AllowEdit = False
        Me.colsaldo.OptionsColumn.AllowFocus = False
        Me.colsaldo.OptionsFilter.AllowAutoFilter = False
        Me.colsaldo.OptionsFilter.AllowFilter = False
        Me.colsaldo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "colsaldo", "{0:n0}")})
        Me.colsaldo.UnboundExpression = "[qtde] - [recebido]"
        Me.colsaldo.UnboundType = DevExpress.Data.UnboundColumnType.Integer
        Me.colsaldo.Visible = True
        Me.colsaldo.VisibleIndex = 4
        Me.colsaldo.Width = 78
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Receber"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.GridColumn2.DisplayFormat.FormatString = "#"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "receber"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "receber", "{0:n0}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 5
        Me.GridColumn2.Width = 95
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatString = "####"
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.EditFormat.FormatString = "####"
        Me.RepositoryItemSpinEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Mask.EditMask = "####"
        Me.RepositoryItemSpinEdit1.MaxLength = 4
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'colsaldofinal
        '
        Me.colsaldofinal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsaldofinal.AppearanceCell.Options.UseFont = True
        Me.colsaldofinal.AppearanceCell.Options.UseTextOptions = True
        Me.colsaldofinal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsaldofinal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsaldofinal.AppearanceHeader.Options.UseFont = True
        Me.colsaldofinal.AppearanceHeader.Options.UseTextOptions = True
        Me.colsaldofinal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsaldofinal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colsaldofinal.Caption = "Saldo Após Recebimento"
        Me.colsaldofinal.DisplayFormat.FormatString = "n0"
        Me.colsaldofinal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsaldofinal.FieldName = "colsaldofinal"
        Me.colsaldofinal.Name = "colsaldofinal"
        Me.colsaldofinal.OptionsColumn.AllowEdit = False
        Me.colsaldofinal.OptionsColumn.AllowFocus = False
        Me.colsaldofinal.OptionsFilter.AllowAutoFilter = False
        Me.colsaldofinal.OptionsFilter.AllowFilter = False
        Me.colsaldofinal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "colsaldofinal", "{0:n0}")})
        Me.colsaldofinal.UnboundExpression = "([qtde] - [recebido]) - [receber]"
        Me.colsaldofinal.UnboundType = DevExpress.Data.UnboundColumnType.Integer
        Me.colsaldofinal.Width = 80
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "NCM"
        Me.GridColumn1.FieldName = "ncm"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        Me.GridColumn1.Width = 97
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Categoria"
        Me.GridColumn5.FieldName = "descricao_categoria"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.Caption = "Código EAN"
        Me.GridColumn6.FieldName = "codEAN"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn7.AppearanceCell.Options.UseFont = True
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn7.AppearanceHeader.Options.UseFont = True
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.Caption = "Preço Custo do Pedido"
        Me.GridColumn7.DisplayFormat.FormatString = "n2"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "precocusto_pedido"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        '
        'fraEAN
        '
        Me.fraEAN.Controls.Add(Me.fraChaveAcesso)
        Me.fraEAN.Controls.Add(Me.GroupControl1)
        Me.fraEAN.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraEAN.Location = New System.Drawing.Point(2, 56)
        Me.fraEAN.Name = "fraEAN"
        Me.fraEAN.Size = New System.Drawing.Size(1003, 64)
        Me.fraEAN.TabIndex = 16
        '
        'fraChaveAcesso
        '
        Me.fraChaveAcesso.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraChaveAcesso.AppearanceCaption.Options.UseFont = True
        Me.fraChaveAcesso.Controls.Add(Me.cmdValidarChave)
        Me.fraChaveAcesso.Controls.Add(Me.txtChaveAcesso)
        Me.fraChaveAcesso.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraChaveAcesso.Location = New System.Drawing.Point(174, 2)
        Me.fraChaveAcesso.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraChaveAcesso.Name = "fraChaveAcesso"
        Me.fraChaveAcesso.Size = New System.Drawing.Size(420, 60)
        Me.fraChaveAcesso.TabIndex = 20
        Me.fraChaveAcesso.Text = "Chave de Acesso NFE"
        '
        'cmdValidarChave
        '
        Me.cmdValidarChave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdValidarChave.Appearance.Options.UseFont = True
        Me.cmdValidarChave.Appearance.Options.UseTextOptions = True
        Me.cmdValidarChave.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdValidarChave.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdValidarChave.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdValidarChave.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdValidarChave.ImageOptions.SvgImage = CType(resources.GetObject("cmdValidarChave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdValidarChave.Location = New System.Drawing.Point(382, 22)
        Me.cmdValidarChave.Name = "cmdValidarChave"
        Me.cmdValidarChave.Size = New System.Drawing.Size(36, 36)
        Me.cmdValidarChave.TabIndex = 19
        '
        'txtChaveAcesso
        '
        Me.txtChaveAcesso.EditValue = ""
        Me.txtChaveAcesso.EnterMoveNextControl = True
        Me.txtChaveAcesso.Location = New System.Drawing.Point(6, 27)
        Me.txtChaveAcesso.Name = "txtChaveAcesso"
        Me.txtChaveAcesso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaveAcesso.Properties.Appearance.Options.UseFont = True
        Me.txtChaveAcesso.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtChaveAcesso.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtChaveAcesso.Properties.MaskSettings.Set("mask", "\d+")
        Me.txtChaveAcesso.Properties.MaxLength = 44
        Me.txtChaveAcesso.Size = New System.Drawing.Size(370, 24)
        Me.txtChaveAcesso.TabIndex = 7
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.txtEAN)
        Me.GroupControl1.Controls.Add(Me.cmdIncluirProduto)
        Me.GroupControl1.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(172, 60)
        Me.GroupControl1.TabIndex = 17
        Me.GroupControl1.Text = "Código EAN"
        '
        'txtEAN
        '
        Me.txtEAN.EditValue = ""
        Me.txtEAN.EnterMoveNextControl = True
        Me.txtEAN.Location = New System.Drawing.Point(5, 27)
        Me.txtEAN.Name = "txtEAN"
        Me.txtEAN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEAN.Properties.Appearance.Options.UseFont = True
        Me.txtEAN.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtEAN.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtEAN.Properties.MaskSettings.Set("mask", "\d+")
        Me.txtEAN.Properties.MaxLength = 13
        Me.txtEAN.Size = New System.Drawing.Size(123, 24)
        Me.txtEAN.TabIndex = 7
        '
        'cmdIncluirProduto
        '
        Me.cmdIncluirProduto.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluirProduto.Appearance.Options.UseFont = True
        Me.cmdIncluirProduto.Appearance.Options.UseTextOptions = True
        Me.cmdIncluirProduto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluirProduto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdIncluirProduto.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdIncluirProduto.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdIncluirProduto.ImageOptions.SvgImage = CType(resources.GetObject("cmdIncluirProduto.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdIncluirProduto.Location = New System.Drawing.Point(134, 22)
        Me.cmdIncluirProduto.Name = "cmdIncluirProduto"
        Me.cmdIncluirProduto.Size = New System.Drawing.Size(36, 36)
        Me.cmdIncluirProduto.TabIndex = 18
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.cmdEfetivar, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.cmdReceberTudo, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdReceberCor, Me.cmdLimparTudo, Me.cmdLimparCor, Me.BarSubItem2, Me.cmdSalvaL, Me.cmdExcluiL, Me.cmdEtiquetas, Me.BarToggleSwitchItem1, Me.BarEditItem3})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 25
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1008, 127)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Vendedor"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "Cliente"
        Me.BarEditItem2.CaptionAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.Id = 2
        Me.BarEditItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'cmdEfetivar
        '
        Me.cmdEfetivar.Caption = "Efetivar Recebimento"
        Me.cmdEfetivar.Id = 3
        Me.cmdEfetivar.ImageOptions.SvgImage = CType(resources.GetObject("cmdEfetivar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEfetivar.Name = "cmdEfetivar"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Troca"
        Me.BarButtonItem2.Id = 4
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Desconto"
        Me.BarButtonItem3.Id = 5
        Me.BarButtonItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 6
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'cmdReceberTudo
        '
        Me.cmdReceberTudo.Caption = "Receber Tudo"
        Me.cmdReceberTudo.Id = 7
        Me.cmdReceberTudo.ImageOptions.SvgImage = CType(resources.GetObject("cmdReceberTudo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdReceberTudo.Name = "cmdReceberTudo"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Correções"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Limpar Desconto"
        Me.BarButtonItem6.Id = 9
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Alterar Valor"
        Me.BarButtonItem7.Id = 10
        Me.BarButtonItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Zerar Valor"
        Me.BarButtonItem8.Id = 11
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Trocar Vendedor"
        Me.BarButtonItem9.Id = 12
        Me.BarButtonItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Fotos"
        Me.BarButtonItem10.Id = 13
        Me.BarButtonItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Brinde"
        Me.BarButtonItem11.Id = 14
        Me.BarButtonItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'cmdSair
        '
        Me.cmdSair.Caption = "Sair"
        Me.cmdSair.Id = 15
        Me.cmdSair.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdReceberCor
        '
        Me.cmdReceberCor.Caption = "Receber Cor"
        Me.cmdReceberCor.Id = 16
        Me.cmdReceberCor.ImageOptions.SvgImage = CType(resources.GetObject("cmdReceberCor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdReceberCor.Name = "cmdReceberCor"
        Me.cmdReceberCor.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdLimparTudo
        '
        Me.cmdLimparTudo.Caption = "Limpar Tudo"
        Me.cmdLimparTudo.Id = 17
        Me.cmdLimparTudo.ImageOptions.SvgImage = CType(resources.GetObject("cmdLimparTudo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdLimparTudo.Name = "cmdLimparTudo"
        Me.cmdLimparTudo.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdLimparCor
        '
        Me.cmdLimparCor.Caption = "Limpar Cor"
        Me.cmdLimparCor.Id = 18
        Me.cmdLimparCor.ImageOptions.SvgImage = CType(resources.GetObject("cmdLimparCor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdLimparCor.Name = "cmdLimparCor"
        Me.cmdLimparCor.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Layout do Grid"
        Me.BarSubItem2.Id = 19
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvaL), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluiL)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSalvaL
        '
        Me.cmdSalvaL.Caption = "Salvar Layout"
        Me.cmdSalvaL.Id = 20
        Me.cmdSalvaL.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvaL.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvaL.Name = "cmdSalvaL"
        '
        'cmdExcluiL
        '
        Me.cmdExcluiL.Caption = "Excluir Layout"
        Me.cmdExcluiL.Id = 21
        Me.cmdExcluiL.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluiL.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluiL.Name = "cmdExcluiL"
        '
        'cmdEtiquetas
        '
        Me.cmdEtiquetas.Caption = "Imprimir Etiquetas"
        Me.cmdEtiquetas.Id = 22
        Me.cmdEtiquetas.ImageOptions.SvgImage = CType(resources.GetObject("cmdEtiquetas.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEtiquetas.Name = "cmdEtiquetas"
        '
        'BarToggleSwitchItem1
        '
        Me.BarToggleSwitchItem1.Caption = "BarToggleSwitchItem1"
        Me.BarToggleSwitchItem1.Id = 23
        Me.BarToggleSwitchItem1.Name = "BarToggleSwitchItem1"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "BarEditItem3"
        Me.BarEditItem3.Edit = Me.RepositoryItemMemoEdit1
        Me.BarEditItem3.Id = 24
        Me.BarEditItem3.Name = "BarEditItem3"
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup4, Me.RibbonPageGroup3, Me.RibbonPageGroup6})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdEfetivar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.cmdReceberTudo)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.cmdReceberCor)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.cmdLimparTudo)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.cmdLimparCor)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.cmdEtiquetas)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarSubItem2)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.cmdSair)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        '
        'fraReceber
        '
        Me.fraReceber.Controls.Add(Me.GridControl1)
        Me.fraReceber.Controls.Add(Me.fraEAN)
        Me.fraReceber.Controls.Add(Me.PanelControl3)
        Me.fraReceber.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraReceber.Location = New System.Drawing.Point(0, 127)
        Me.fraReceber.Name = "fraReceber"
        Me.fraReceber.Size = New System.Drawing.Size(1007, 533)
        Me.fraReceber.TabIndex = 17
        '
        'frmReceber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 660)
        Me.Controls.Add(Me.fraReceber)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmReceber"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Receber Pedido"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PedcomprareceberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecebimento1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEAN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEAN.ResumeLayout(False)
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraChaveAcesso.ResumeLayout(False)
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtEAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraReceber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraReceber.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
