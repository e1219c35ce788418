Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelatorioVendas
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
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.GrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colvendedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtde_vendas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtde_total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor_total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colticket = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecomedio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpgrupo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpgrupo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpgrupo3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpgrupo4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpgrupo5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpgrupo6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgrupo_valor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgrupo_perc = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navImprimir, Me.navSair})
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
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navImprimir
        '
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.Name = "navImprimir"
        '
        'navSair
        '
        Me.navSair.Caption = "Sair"
        Me.navSair.Name = "navSair"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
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
        Me.GroupControl3.Text = "Grupo de Produto"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup1.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todos")})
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
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.GrupoBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.DropDownRows = 15
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(205, 28)
        Me.LookUpEdit1.TabIndex = 1
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.Location = New System.Drawing.Point(582, 2)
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
        Me.GridControl1.Size = New System.Drawing.Size(739, 588)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colvendedor, Me.colqtde_vendas, Me.colqtde_total, Me.colvalor_total, Me.colticket, Me.colpa, Me.colprecomedio, Me.colpgrupo1, Me.colpgrupo2, Me.colpgrupo3, Me.colpgrupo4, Me.colpgrupo5, Me.colpgrupo6})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 22
        '
        'colvendedor
        '
        Me.colvendedor.Caption = "Vendedor"
        Me.colvendedor.FieldName = "vendedor_descricao"
        Me.colvendedor.Name = "colvendedor"
        Me.colvendedor.OptionsColumn.AllowEdit = False
        Me.colvendedor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "vendedor_descricao", "Vendedores: {0:n0}")})
        Me.colvendedor.Visible = True
        Me.colvendedor.VisibleIndex = 0
        Me.colvendedor.Width = 150
        '
        'colqtde_vendas
        '
        Me.colqtde_vendas.Caption = "Atendimentos"
        Me.colqtde_vendas.DisplayFormat.FormatString = "n0"
        Me.colqtde_vendas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtde_vendas.FieldName = "qtde_vendas"
        Me.colqtde_vendas.Name = "colqtde_vendas"
        Me.colqtde_vendas.OptionsColumn.AllowEdit = False
        Me.colqtde_vendas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde_vendas", "{0:n0}")})
        Me.colqtde_vendas.Visible = True
        Me.colqtde_vendas.VisibleIndex = 1
        Me.colqtde_vendas.Width = 80
        '
        'colqtde_total
        '
        Me.colqtde_total.Caption = "Peças"
        Me.colqtde_total.DisplayFormat.FormatString = "n0"
        Me.colqtde_total.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtde_total.FieldName = "qtde_total"
        Me.colqtde_total.Name = "colqtde_total"
        Me.colqtde_total.OptionsColumn.AllowEdit = False
        Me.colqtde_total.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde_total", "{0:n0}")})
        Me.colqtde_total.Visible = True
        Me.colqtde_total.VisibleIndex = 2
        Me.colqtde_total.Width = 70
        '
        'colvalor_total
        '
        Me.colvalor_total.Caption = "Total Vendido"
        Me.colvalor_total.DisplayFormat.FormatString = "n2"
        Me.colvalor_total.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalor_total.FieldName = "valor_total"
        Me.colvalor_total.Name = "colvalor_total"
        Me.colvalor_total.OptionsColumn.AllowEdit = False
        Me.colvalor_total.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_total", "{0:n2}")})
        Me.colvalor_total.Visible = True
        Me.colvalor_total.VisibleIndex = 3
        Me.colvalor_total.Width = 100
        '
        'colticket
        '
        Me.colticket.Caption = "Ticket Médio"
        Me.colticket.DisplayFormat.FormatString = "n2"
        Me.colticket.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colticket.FieldName = "ticket"
        Me.colticket.Name = "colticket"
        Me.colticket.OptionsColumn.AllowEdit = False
        Me.colticket.Visible = True
        Me.colticket.VisibleIndex = 4
        Me.colticket.Width = 80
        '
        'colpa
        '
        Me.colpa.Caption = "Peças por Atend."
        Me.colpa.DisplayFormat.FormatString = "n2"
        Me.colpa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpa.FieldName = "pa"
        Me.colpa.Name = "colpa"
        Me.colpa.OptionsColumn.AllowEdit = False
        Me.colpa.Visible = True
        Me.colpa.VisibleIndex = 5
        Me.colpa.Width = 80
        '
        'colprecomedio
        '
        Me.colprecomedio.Caption = "Preço Médio"
        Me.colprecomedio.DisplayFormat.FormatString = "n2"
        Me.colprecomedio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecomedio.FieldName = "precomedio"
        Me.colprecomedio.Name = "colprecomedio"
        Me.colprecomedio.OptionsColumn.AllowEdit = False
        Me.colprecomedio.Visible = True
        Me.colprecomedio.VisibleIndex = 6
        Me.colprecomedio.Width = 80
        '
        'colpgrupo1
        '
        Me.colpgrupo1.Caption = "% Grupo 1"
        Me.colpgrupo1.DisplayFormat.FormatString = "n2"
        Me.colpgrupo1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpgrupo1.FieldName = "pgrupo1"
        Me.colpgrupo1.Name = "colpgrupo1"
        Me.colpgrupo1.OptionsColumn.AllowEdit = False
        Me.colpgrupo1.Visible = True
        Me.colpgrupo1.VisibleIndex = 7
        Me.colpgrupo1.Width = 70
        '
        'colpgrupo2
        '
        Me.colpgrupo2.Caption = "% Grupo 2"
        Me.colpgrupo2.DisplayFormat.FormatString = "n2"
        Me.colpgrupo2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpgrupo2.FieldName = "pgrupo2"
        Me.colpgrupo2.Name = "colpgrupo2"
        Me.colpgrupo2.OptionsColumn.AllowEdit = False
        Me.colpgrupo2.Visible = True
        Me.colpgrupo2.VisibleIndex = 8
        Me.colpgrupo2.Width = 70
        '
        'colpgrupo3
        '
        Me.colpgrupo3.Caption = "% Grupo 3"
        Me.colpgrupo3.DisplayFormat.FormatString = "n2"
        Me.colpgrupo3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpgrupo3.FieldName = "pgrupo3"
        Me.colpgrupo3.Name = "colpgrupo3"
        Me.colpgrupo3.OptionsColumn.AllowEdit = False
        Me.colpgrupo3.Visible = True
        Me.colpgrupo3.VisibleIndex = 9
        Me.colpgrupo3.Width = 70
        '
        'colpgrupo4
        '
        Me.colpgrupo4.Caption = "% Grupo 4"
        Me.colpgrupo4.DisplayFormat.FormatString = "n2"
        Me.colpgrupo4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpgrupo4.FieldName = "pgrupo4"
        Me.colpgrupo4.Name = "colpgrupo4"
        Me.colpgrupo4.OptionsColumn.AllowEdit = False
        Me.colpgrupo4.Visible = True
        Me.colpgrupo4.VisibleIndex = 10
        Me.colpgrupo4.Width = 70
        '
        'colpgrupo5
        '
        Me.colpgrupo5.Caption = "% Grupo 5"
        Me.colpgrupo5.DisplayFormat.FormatString = "n2"
        Me.colpgrupo5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpgrupo5.FieldName = "pgrupo5"
        Me.colpgrupo5.Name = "colpgrupo5"
        Me.colpgrupo5.OptionsColumn.AllowEdit = False
        Me.colpgrupo5.Visible = True
        Me.colpgrupo5.VisibleIndex = 11
        Me.colpgrupo5.Width = 70
        '
        'colpgrupo6
        '
        Me.colpgrupo6.Caption = "% Grupo 6"
        Me.colpgrupo6.DisplayFormat.FormatString = "n2"
        Me.colpgrupo6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpgrupo6.FieldName = "pgrupo6"
        Me.colpgrupo6.Name = "colpgrupo6"
        Me.colpgrupo6.OptionsColumn.AllowEdit = False
        Me.colpgrupo6.Visible = True
        Me.colpgrupo6.VisibleIndex = 12
        Me.colpgrupo6.Width = 70
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GridControl2.Location = New System.Drawing.Point(864, 73)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(320, 588)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colgrupo, Me.colgrupo_valor, Me.colgrupo_perc})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 22
        '
        'colgrupo
        '
        Me.colgrupo.Caption = "Grupo"
        Me.colgrupo.FieldName = "descricao"
        Me.colgrupo.Name = "colgrupo"
        Me.colgrupo.OptionsColumn.AllowEdit = False
        Me.colgrupo.Visible = True
        Me.colgrupo.VisibleIndex = 0
        Me.colgrupo.Width = 150
        '
        'colgrupo_valor
        '
        Me.colgrupo_valor.Caption = "Total"
        Me.colgrupo_valor.DisplayFormat.FormatString = "n2"
        Me.colgrupo_valor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgrupo_valor.FieldName = "valor_total"
        Me.colgrupo_valor.Name = "colgrupo_valor"
        Me.colgrupo_valor.OptionsColumn.AllowEdit = False
        Me.colgrupo_valor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_total", "{0:n2}")})
        Me.colgrupo_valor.Visible = True
        Me.colgrupo_valor.VisibleIndex = 1
        Me.colgrupo_valor.Width = 90
        '
        'colgrupo_perc
        '
        Me.colgrupo_perc.Caption = "%"
        Me.colgrupo_perc.DisplayFormat.FormatString = "n2"
        Me.colgrupo_perc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgrupo_perc.FieldName = "pgrupo"
        Me.colgrupo_perc.Name = "colgrupo_perc"
        Me.colgrupo_perc.OptionsColumn.AllowEdit = False
        Me.colgrupo_perc.Visible = True
        Me.colgrupo_perc.VisibleIndex = 2
        Me.colgrupo_perc.Width = 60
        '
        'frmRelatorioVendas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.Name = "frmRelatorioVendas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vendas Acumuladas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colgrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgrupo_valor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgrupo_perc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvendedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtde_vendas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtde_total As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor_total As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colticket As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecomedio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpgrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpgrupo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpgrupo3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpgrupo4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpgrupo5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpgrupo6 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
