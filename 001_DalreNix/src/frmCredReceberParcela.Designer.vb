Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCredReceberParcela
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCredReceberParcela))
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.colvalorcorrigido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.navLoja = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navReceber = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEfetivar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.ParcelasabertoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediario1 = New DalreNix.dsCrediario()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarcar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescrparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldiasatraso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraCliente = New DevExpress.XtraEditors.GroupControl()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.fraRecebimento = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PagtooutrasoperacoesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCaixa = New DalreNix.dsCaixa()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_vendapagto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendapagtoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVenda = New DalreNix.dsVenda()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblValor = New System.Windows.Forms.Label()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.chKImprimir = New DevExpress.XtraEditors.CheckEdit()
        Me.calValor = New DevExpress.XtraEditors.CalcEdit()
        CType(Me.navLoja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParcelasabertoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediario1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCliente.SuspendLayout()
        CType(Me.fraRecebimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraRecebimento.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PagtooutrasoperacoesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendapagtoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.chKImprimir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colvalorcorrigido
        '
        Me.colvalorcorrigido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorcorrigido.AppearanceCell.Options.UseFont = True
        Me.colvalorcorrigido.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorcorrigido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorcorrigido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorcorrigido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorcorrigido.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvalorcorrigido.AppearanceHeader.Options.UseFont = True
        Me.colvalorcorrigido.AppearanceHeader.Options.UseForeColor = True
        Me.colvalorcorrigido.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorcorrigido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorcorrigido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorcorrigido.Caption = "Valor Corrigido"
        Me.colvalorcorrigido.DisplayFormat.FormatString = "n2"
        Me.colvalorcorrigido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorcorrigido.FieldName = "valorcorrigido"
        Me.colvalorcorrigido.Name = "colvalorcorrigido"
        Me.colvalorcorrigido.OptionsColumn.AllowEdit = False
        Me.colvalorcorrigido.OptionsColumn.AllowFocus = False
        Me.colvalorcorrigido.OptionsColumn.AllowMove = False
        Me.colvalorcorrigido.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colvalorcorrigido.OptionsFilter.AllowAutoFilter = False
        Me.colvalorcorrigido.OptionsFilter.AllowFilter = False
        Me.colvalorcorrigido.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorcorrigido", "{0:n2}")})
        Me.colvalorcorrigido.Visible = True
        Me.colvalorcorrigido.VisibleIndex = 6
        Me.colvalorcorrigido.Width = 74
        '
        'navLoja
        '
        Me.navLoja.ActiveGroup = Me.NavBarGroup2
        Me.navLoja.Dock = System.Windows.Forms.DockStyle.Left
        Me.navLoja.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navLoja.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.navLoja.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navReceber, Me.navEfetivar})
        Me.navLoja.Location = New System.Drawing.Point(0, 0)
        Me.navLoja.Name = "navLoja"
        Me.navLoja.OptionsNavPane.ExpandedWidth = 121
        Me.navLoja.OptionsNavPane.ShowOverflowButton = False
        Me.navLoja.OptionsNavPane.ShowOverflowPanel = False
        Me.navLoja.OptionsNavPane.ShowSplitter = False
        Me.navLoja.Size = New System.Drawing.Size(121, 611)
        Me.navLoja.TabIndex = 34
        Me.navLoja.Text = "NavBarControl1"
        Me.navLoja.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Loja"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navReceber), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEfetivar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navReceber
        '
        Me.navReceber.Appearance.Options.UseTextOptions = True
        Me.navReceber.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navReceber.Caption = "Receber"
        Me.navReceber.ImageOptions.SvgImage = CType(resources.GetObject("navReceber.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navReceber.Name = "navReceber"
        '
        'navEfetivar
        '
        Me.navEfetivar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navEfetivar.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.navEfetivar.Appearance.Options.UseFont = True
        Me.navEfetivar.Appearance.Options.UseForeColor = True
        Me.navEfetivar.Appearance.Options.UseTextOptions = True
        Me.navEfetivar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEfetivar.Caption = "Confirmar"
        Me.navEfetivar.ImageOptions.SvgImage = CType(resources.GetObject("navEfetivar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEfetivar.Name = "navEfetivar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ParcelasabertoBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(121, 60)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(718, 274)
        Me.GridControl2.TabIndex = 66
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'ParcelasabertoBindingSource
        '
        Me.ParcelasabertoBindingSource.DataMember = "parcelas_aberto"
        Me.ParcelasabertoBindingSource.DataSource = Me.DsCrediario1
        '
        'DsCrediario1
        '
        Me.DsCrediario1.DataSetName = "dsCrediario"
        Me.DsCrediario1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodstatus, Me.colmarcar, Me.coldescrparcela, Me.coldtvencimento, Me.colvalor, Me.coldiasatraso, Me.colvalorcorrigido, Me.GridColumn2})
        GridFormatRule3.Column = Me.colvalorcorrigido
        GridFormatRule3.ColumnApplyTo = Me.colvalorcorrigido
        GridFormatRule3.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleExpression1.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[diasatraso] > 0 And [codstatus] = 1"
        GridFormatRule3.Rule = FormatConditionRuleExpression1
        Me.GridView2.FormatRules.Add(GridFormatRule3)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupRowHeight = 30
        Me.GridView2.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", Me.colvalor, "{0:n2}")})
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 30
        '
        'colcodstatus
        '
        Me.colcodstatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodstatus.AppearanceCell.Options.UseFont = True
        Me.colcodstatus.AppearanceCell.Options.UseTextOptions = True
        Me.colcodstatus.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodstatus.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodstatus.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodstatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodstatus.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcodstatus.AppearanceHeader.Options.UseFont = True
        Me.colcodstatus.AppearanceHeader.Options.UseForeColor = True
        Me.colcodstatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodstatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodstatus.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodstatus.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodstatus.Caption = "Receber"
        Me.colcodstatus.FieldName = "marcar"
        Me.colcodstatus.Name = "colcodstatus"
        Me.colcodstatus.OptionsColumn.AllowMove = False
        Me.colcodstatus.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colcodstatus.OptionsFilter.AllowAutoFilter = False
        Me.colcodstatus.OptionsFilter.AllowFilter = False
        Me.colcodstatus.Visible = True
        Me.colcodstatus.VisibleIndex = 0
        Me.colcodstatus.Width = 55
        '
        'colmarcar
        '
        Me.colmarcar.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarcar.AppearanceCell.Options.UseFont = True
        Me.colmarcar.AppearanceCell.Options.UseTextOptions = True
        Me.colmarcar.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmarcar.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarcar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarcar.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarcar.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colmarcar.AppearanceHeader.Options.UseFont = True
        Me.colmarcar.AppearanceHeader.Options.UseForeColor = True
        Me.colmarcar.AppearanceHeader.Options.UseTextOptions = True
        Me.colmarcar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmarcar.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarcar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarcar.Caption = "Nº do Contrato"
        Me.colmarcar.FieldName = "ncontrato"
        Me.colmarcar.Name = "colmarcar"
        Me.colmarcar.OptionsColumn.AllowEdit = False
        Me.colmarcar.OptionsColumn.AllowFocus = False
        Me.colmarcar.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmarcar.OptionsFilter.AllowAutoFilter = False
        Me.colmarcar.OptionsFilter.AllowFilter = False
        Me.colmarcar.Visible = True
        Me.colmarcar.VisibleIndex = 1
        Me.colmarcar.Width = 101
        '
        'coldescrparcela
        '
        Me.coldescrparcela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescrparcela.AppearanceCell.Options.UseFont = True
        Me.coldescrparcela.AppearanceCell.Options.UseTextOptions = True
        Me.coldescrparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescrparcela.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescrparcela.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescrparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescrparcela.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescrparcela.AppearanceHeader.Options.UseFont = True
        Me.coldescrparcela.AppearanceHeader.Options.UseForeColor = True
        Me.coldescrparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescrparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescrparcela.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescrparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescrparcela.Caption = "Nº da Parcela"
        Me.coldescrparcela.FieldName = "descrparcela"
        Me.coldescrparcela.Name = "coldescrparcela"
        Me.coldescrparcela.OptionsColumn.AllowEdit = False
        Me.coldescrparcela.OptionsColumn.AllowFocus = False
        Me.coldescrparcela.OptionsColumn.AllowMove = False
        Me.coldescrparcela.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldescrparcela.OptionsFilter.AllowAutoFilter = False
        Me.coldescrparcela.OptionsFilter.AllowFilter = False
        Me.coldescrparcela.Visible = True
        Me.coldescrparcela.VisibleIndex = 2
        Me.coldescrparcela.Width = 98
        '
        'coldtvencimento
        '
        Me.coldtvencimento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvencimento.AppearanceCell.Options.UseFont = True
        Me.coldtvencimento.AppearanceCell.Options.UseTextOptions = True
        Me.coldtvencimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvencimento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvencimento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvencimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvencimento.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtvencimento.AppearanceHeader.Options.UseFont = True
        Me.coldtvencimento.AppearanceHeader.Options.UseForeColor = True
        Me.coldtvencimento.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtvencimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvencimento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvencimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvencimento.Caption = "Vencimento"
        Me.coldtvencimento.DisplayFormat.FormatString = "d"
        Me.coldtvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvencimento.FieldName = "dtvencimento"
        Me.coldtvencimento.Name = "coldtvencimento"
        Me.coldtvencimento.OptionsColumn.AllowEdit = False
        Me.coldtvencimento.OptionsColumn.AllowFocus = False
        Me.coldtvencimento.OptionsColumn.AllowMove = False
        Me.coldtvencimento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldtvencimento.OptionsFilter.AllowAutoFilter = False
        Me.coldtvencimento.OptionsFilter.AllowFilter = False
        Me.coldtvencimento.Visible = True
        Me.coldtvencimento.VisibleIndex = 3
        Me.coldtvencimento.Width = 91
        '
        'colvalor
        '
        Me.colvalor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor.AppearanceCell.Options.UseFont = True
        Me.colvalor.AppearanceCell.Options.UseTextOptions = True
        Me.colvalor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvalor.AppearanceHeader.Options.UseFont = True
        Me.colvalor.AppearanceHeader.Options.UseForeColor = True
        Me.colvalor.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalor.Caption = "Valor"
        Me.colvalor.DisplayFormat.FormatString = "n2"
        Me.colvalor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowEdit = False
        Me.colvalor.OptionsColumn.AllowFocus = False
        Me.colvalor.OptionsColumn.AllowMove = False
        Me.colvalor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colvalor.OptionsFilter.AllowAutoFilter = False
        Me.colvalor.OptionsFilter.AllowFilter = False
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 4
        Me.colvalor.Width = 81
        '
        'coldiasatraso
        '
        Me.coldiasatraso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldiasatraso.AppearanceCell.Options.UseFont = True
        Me.coldiasatraso.AppearanceCell.Options.UseTextOptions = True
        Me.coldiasatraso.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldiasatraso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldiasatraso.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldiasatraso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldiasatraso.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldiasatraso.AppearanceHeader.Options.UseFont = True
        Me.coldiasatraso.AppearanceHeader.Options.UseForeColor = True
        Me.coldiasatraso.AppearanceHeader.Options.UseTextOptions = True
        Me.coldiasatraso.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldiasatraso.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldiasatraso.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldiasatraso.Caption = "Dias de Atraso"
        Me.coldiasatraso.DisplayFormat.FormatString = "n0"
        Me.coldiasatraso.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldiasatraso.FieldName = "diasatraso"
        Me.coldiasatraso.Name = "coldiasatraso"
        Me.coldiasatraso.OptionsColumn.AllowEdit = False
        Me.coldiasatraso.OptionsColumn.AllowFocus = False
        Me.coldiasatraso.OptionsColumn.AllowMove = False
        Me.coldiasatraso.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldiasatraso.OptionsFilter.AllowAutoFilter = False
        Me.coldiasatraso.OptionsFilter.AllowFilter = False
        Me.coldiasatraso.Visible = True
        Me.coldiasatraso.VisibleIndex = 5
        Me.coldiasatraso.Width = 71
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Obs"
        Me.GridColumn2.FieldName = "descricaoprotesto"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 7
        Me.GridColumn2.Width = 129
        '
        'fraCliente
        '
        Me.fraCliente.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCliente.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCliente.AppearanceCaption.Options.UseFont = True
        Me.fraCliente.AppearanceCaption.Options.UseForeColor = True
        Me.fraCliente.Controls.Add(Me.lblCliente)
        Me.fraCliente.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCliente.Location = New System.Drawing.Point(121, 0)
        Me.fraCliente.Name = "fraCliente"
        Me.fraCliente.Size = New System.Drawing.Size(718, 60)
        Me.fraCliente.TabIndex = 67
        Me.fraCliente.Text = "Cliente"
        '
        'lblCliente
        '
        Me.lblCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.Location = New System.Drawing.Point(2, 22)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCliente.Size = New System.Drawing.Size(714, 36)
        Me.lblCliente.TabIndex = 0
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fraRecebimento
        '
        Me.fraRecebimento.Controls.Add(Me.GridControl1)
        Me.fraRecebimento.Controls.Add(Me.PanelControl3)
        Me.fraRecebimento.Controls.Add(Me.GroupControl3)
        Me.fraRecebimento.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraRecebimento.Location = New System.Drawing.Point(121, 334)
        Me.fraRecebimento.Name = "fraRecebimento"
        Me.fraRecebimento.Size = New System.Drawing.Size(718, 277)
        Me.fraRecebimento.TabIndex = 68
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PagtooutrasoperacoesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 48)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(714, 174)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PagtooutrasoperacoesBindingSource
        '
        Me.PagtooutrasoperacoesBindingSource.DataMember = "pagto_outras_operacoes"
        Me.PagtooutrasoperacoesBindingSource.DataSource = Me.DsCaixa
        '
        'DsCaixa
        '
        Me.DsCaixa.DataSetName = "dsCaixa"
        Me.DsCaixa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_vendapagto, Me.GridColumn1, Me.colqtde})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 25
        '
        'colcod_vendapagto
        '
        Me.colcod_vendapagto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_vendapagto.AppearanceCell.Options.UseFont = True
        Me.colcod_vendapagto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_vendapagto.AppearanceHeader.Options.UseFont = True
        Me.colcod_vendapagto.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_vendapagto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_vendapagto.Caption = "Forma de Pagamento"
        Me.colcod_vendapagto.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_vendapagto.FieldName = "cod_vendapagto"
        Me.colcod_vendapagto.Name = "colcod_vendapagto"
        Me.colcod_vendapagto.OptionsColumn.AllowEdit = False
        Me.colcod_vendapagto.OptionsColumn.AllowFocus = False
        Me.colcod_vendapagto.OptionsFilter.AllowAutoFilter = False
        Me.colcod_vendapagto.OptionsFilter.AllowFilter = False
        Me.colcod_vendapagto.Visible = True
        Me.colcod_vendapagto.VisibleIndex = 0
        Me.colcod_vendapagto.Width = 157
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Forma de Pagamento", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[True])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.VendapagtoBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'VendapagtoBindingSource
        '
        Me.VendapagtoBindingSource.DataMember = "venda_pagto"
        Me.VendapagtoBindingSource.DataSource = Me.DsVenda
        '
        'DsVenda
        '
        Me.DsVenda.DataSetName = "dsVenda"
        Me.DsVenda.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Valor"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "valor"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 107
        '
        'colqtde
        '
        Me.colqtde.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceCell.Options.UseFont = True
        Me.colqtde.AppearanceCell.Options.UseTextOptions = True
        Me.colqtde.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceHeader.Options.UseFont = True
        Me.colqtde.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtde.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtde.Caption = "Parcelas"
        Me.colqtde.DisplayFormat.FormatString = "n0"
        Me.colqtde.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtde.FieldName = "qtde"
        Me.colqtde.Name = "colqtde"
        Me.colqtde.OptionsColumn.AllowEdit = False
        Me.colqtde.OptionsColumn.AllowFocus = False
        Me.colqtde.OptionsFilter.AllowAutoFilter = False
        Me.colqtde.OptionsFilter.AllowFilter = False
        Me.colqtde.Visible = True
        Me.colqtde.VisibleIndex = 2
        Me.colqtde.Width = 91
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Controls.Add(Me.lblValor)
        Me.PanelControl3.Controls.Add(Me.SimpleButton2)
        Me.PanelControl3.Controls.Add(Me.SimpleButton1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(714, 46)
        Me.PanelControl3.TabIndex = 9
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.SimpleButton4)
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(530, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(98, 42)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Arredondar"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton4.Location = New System.Drawing.Point(49, 22)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(47, 18)
        Me.SimpleButton4.TabIndex = 2
        Me.SimpleButton4.Text = "MAIS"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton3.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(47, 18)
        Me.SimpleButton3.TabIndex = 1
        Me.SimpleButton3.Text = "MENOS"
        '
        'lblValor
        '
        Me.lblValor.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblValor.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValor.Location = New System.Drawing.Point(2, 2)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblValor.Size = New System.Drawing.Size(522, 42)
        Me.lblValor.TabIndex = 1
        Me.lblValor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(628, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(42, 42)
        Me.SimpleButton2.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(670, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(42, 42)
        Me.SimpleButton1.TabIndex = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.chKImprimir)
        Me.GroupControl3.Controls.Add(Me.calValor)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl3.Location = New System.Drawing.Point(2, 222)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(714, 53)
        Me.GroupControl3.TabIndex = 12
        Me.GroupControl3.Text = "Impressão"
        '
        'chKImprimir
        '
        Me.chKImprimir.Location = New System.Drawing.Point(8, 26)
        Me.chKImprimir.Name = "chKImprimir"
        Me.chKImprimir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chKImprimir.Properties.Appearance.Options.UseFont = True
        Me.chKImprimir.Properties.Caption = "Visualizar Impressão"
        Me.chKImprimir.Size = New System.Drawing.Size(215, 20)
        Me.chKImprimir.TabIndex = 1
        '
        'calValor
        '
        Me.calValor.EnterMoveNextControl = True
        Me.calValor.Location = New System.Drawing.Point(610, 22)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor.Properties.Appearance.Options.UseFont = True
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor.Properties.DisplayFormat.FormatString = "n2"
        Me.calValor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor.Properties.EditFormat.FormatString = "n2"
        Me.calValor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor.Properties.Mask.EditMask = "n2"
        Me.calValor.Size = New System.Drawing.Size(94, 28)
        Me.calValor.TabIndex = 6
        Me.calValor.Visible = False
        '
        'frmCredReceberParcela
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 611)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.fraRecebimento)
        Me.Controls.Add(Me.fraCliente)
        Me.Controls.Add(Me.navLoja)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCredReceberParcela"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Parcelas do Cliente em Aberto"
        CType(Me.navLoja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParcelasabertoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCliente.ResumeLayout(False)
        CType(Me.fraRecebimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRecebimento.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PagtooutrasoperacoesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendapagtoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.chKImprimir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents navLoja As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navReceber As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colmarcar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescrparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldiasatraso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorcorrigido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsCrediario As dsCrediario
    Friend WithEvents fraCliente As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCliente As Label
    Friend WithEvents fraRecebimento As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcod_vendapagto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chKImprimir As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PagtooutrasoperacoesBindingSource As BindingSource
    Friend WithEvents DsCaixa As dsCaixa
    Friend WithEvents VendapagtoBindingSource As BindingSource
    Friend WithEvents DsVenda As dsVenda
    Friend WithEvents navEfetivar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblValor As Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ParcelasabertoBindingSource As BindingSource
    Friend WithEvents DsCrediario1 As dsCrediario
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
