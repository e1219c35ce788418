Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCR_MelhoresModelos
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEstoque = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkRede = New DevExpress.XtraEditors.CheckEdit()
        Me.optAgrupar = New DevExpress.XtraEditors.RadioGroup()
        Me.optOrdem = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcategoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal_qtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal_venda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecovenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal_estoque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtrecebeult = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkRede.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optAgrupar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optOrdem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navImprimir, Me.navEstoque, Me.navSair})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 661)
        Me.NavBarControl1.TabIndex = 0
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEstoque), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navImprimir
        '
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.Name = "navImprimir"
        '
        'navEstoque
        '
        Me.navEstoque.Caption = "Detalhar Estoque"
        Me.navEstoque.Name = "navEstoque"
        '
        'navSair
        '
        Me.navSair.Caption = "Sair"
        Me.navSair.Name = "navSair"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(125, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1059, 73)
        Me.PanelControl1.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.dtFinal)
        Me.GroupControl1.Controls.Add(Me.dtInicio)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(240, 69)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Período"
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(5, 33)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Size = New System.Drawing.Size(112, 28)
        Me.dtInicio.TabIndex = 0
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Location = New System.Drawing.Point(122, 33)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Size = New System.Drawing.Size(112, 28)
        Me.dtFinal.TabIndex = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl3.Controls.Add(Me.RadioGroup1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(242, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(370, 69)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Marca"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup1.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.RadioGroup1.Size = New System.Drawing.Size(150, 45)
        Me.RadioGroup1.TabIndex = 0
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(157, 33)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Marca", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.MarcaBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.DropDownRows = 15
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(205, 28)
        Me.LookUpEdit1.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.chkRede)
        Me.GroupControl2.Controls.Add(Me.optAgrupar)
        Me.GroupControl2.Controls.Add(Me.optOrdem)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(582, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(460, 69)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Ordem / Agrupamento"
        '
        'optOrdem
        '
        Me.optOrdem.Location = New System.Drawing.Point(5, 24)
        Me.optOrdem.Name = "optOrdem"
        Me.optOrdem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Quantidade"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Valor")})
        Me.optOrdem.Size = New System.Drawing.Size(150, 42)
        Me.optOrdem.TabIndex = 0
        '
        'optAgrupar
        '
        Me.optAgrupar.Location = New System.Drawing.Point(160, 24)
        Me.optAgrupar.Name = "optAgrupar"
        Me.optAgrupar.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Modelo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Modelo e Cor")})
        Me.optAgrupar.Size = New System.Drawing.Size(170, 42)
        Me.optAgrupar.TabIndex = 1
        '
        'chkRede
        '
        Me.chkRede.Location = New System.Drawing.Point(335, 35)
        Me.chkRede.Name = "chkRede"
        Me.chkRede.Properties.Caption = "Vendas da Rede"
        Me.chkRede.Size = New System.Drawing.Size(110, 19)
        Me.chkRede.TabIndex = 2
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.Location = New System.Drawing.Point(942, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(65, 69)
        Me.SimpleButton5.TabIndex = 3
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 73)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1059, 588)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarca, Me.colmodelo, Me.colcategoria, Me.colcor_aux, Me.coltotal_qtde, Me.coltotal_venda, Me.colprecovenda, Me.coltotal_estoque, Me.coldtrecebeult})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 22
        '
        'colmarca
        '
        Me.colmarca.Caption = "Marca"
        Me.colmarca.FieldName = "marca_descricao"
        Me.colmarca.Name = "colmarca"
        Me.colmarca.OptionsColumn.AllowEdit = False
        Me.colmarca.Visible = True
        Me.colmarca.VisibleIndex = 0
        Me.colmarca.Width = 90
        '
        'colmodelo
        '
        Me.colmodelo.Caption = "Referência/Modelo"
        Me.colmodelo.FieldName = "modelo_descricao"
        Me.colmodelo.Name = "colmodelo"
        Me.colmodelo.OptionsColumn.AllowEdit = False
        Me.colmodelo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "modelo_descricao", "Itens: {0:n0}")})
        Me.colmodelo.Visible = True
        Me.colmodelo.VisibleIndex = 1
        Me.colmodelo.Width = 160
        '
        'colcategoria
        '
        Me.colcategoria.Caption = "Categoria"
        Me.colcategoria.FieldName = "categoria_descricao"
        Me.colcategoria.Name = "colcategoria"
        Me.colcategoria.OptionsColumn.AllowEdit = False
        Me.colcategoria.Visible = True
        Me.colcategoria.VisibleIndex = 2
        Me.colcategoria.Width = 90
        '
        'colcor_aux
        '
        Me.colcor_aux.Caption = "Cor"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 3
        Me.colcor_aux.Width = 90
        '
        'coltotal_qtde
        '
        Me.coltotal_qtde.Caption = "Qtde Vendida"
        Me.coltotal_qtde.DisplayFormat.FormatString = "n0"
        Me.coltotal_qtde.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltotal_qtde.FieldName = "total_qtde"
        Me.coltotal_qtde.Name = "coltotal_qtde"
        Me.coltotal_qtde.OptionsColumn.AllowEdit = False
        Me.coltotal_qtde.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_qtde", "{0:n0}")})
        Me.coltotal_qtde.Visible = True
        Me.coltotal_qtde.VisibleIndex = 4
        Me.coltotal_qtde.Width = 70
        '
        'coltotal_venda
        '
        Me.coltotal_venda.Caption = "Total Vendido"
        Me.coltotal_venda.DisplayFormat.FormatString = "n2"
        Me.coltotal_venda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltotal_venda.FieldName = "total_venda"
        Me.coltotal_venda.Name = "coltotal_venda"
        Me.coltotal_venda.OptionsColumn.AllowEdit = False
        Me.coltotal_venda.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_venda", "{0:n2}")})
        Me.coltotal_venda.Visible = True
        Me.coltotal_venda.VisibleIndex = 5
        Me.coltotal_venda.Width = 90
        '
        'colprecovenda
        '
        Me.colprecovenda.Caption = "Preço Venda"
        Me.colprecovenda.DisplayFormat.FormatString = "n2"
        Me.colprecovenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecovenda.FieldName = "precovenda"
        Me.colprecovenda.Name = "colprecovenda"
        Me.colprecovenda.OptionsColumn.AllowEdit = False
        Me.colprecovenda.Visible = True
        Me.colprecovenda.VisibleIndex = 6
        Me.colprecovenda.Width = 70
        '
        'coltotal_estoque
        '
        Me.coltotal_estoque.Caption = "Estoque"
        Me.coltotal_estoque.DisplayFormat.FormatString = "n0"
        Me.coltotal_estoque.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltotal_estoque.FieldName = "total_estoque"
        Me.coltotal_estoque.Name = "coltotal_estoque"
        Me.coltotal_estoque.OptionsColumn.AllowEdit = False
        Me.coltotal_estoque.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_estoque", "{0:n0}")})
        Me.coltotal_estoque.Visible = True
        Me.coltotal_estoque.VisibleIndex = 7
        Me.coltotal_estoque.Width = 60
        '
        'coldtrecebeult
        '
        Me.coldtrecebeult.Caption = "Último Receb."
        Me.coldtrecebeult.DisplayFormat.FormatString = "d"
        Me.coldtrecebeult.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtrecebeult.FieldName = "dtrecebeult"
        Me.coldtrecebeult.Name = "coldtrecebeult"
        Me.coldtrecebeult.OptionsColumn.AllowEdit = False
        Me.coldtrecebeult.Visible = True
        Me.coldtrecebeult.VisibleIndex = 8
        Me.coldtrecebeult.Width = 80
        '
        'frmCR_MelhoresModelos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.Name = "frmCR_MelhoresModelos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Melhores Modelos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chkRede.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optAgrupar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optOrdem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navEstoque As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkRede As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents optAgrupar As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents optOrdem As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents MarcaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colmarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcategoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltotal_qtde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltotal_venda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecovenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltotal_estoque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtrecebeult As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
