Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCredContratosCliente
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
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navParcelas = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAcordo = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colncontrato = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtemissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colplano = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdparcelas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlcompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlentrada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvltotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colloja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colusuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colp_ncontrato = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colp_descrparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colp_dtvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colp_valor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colp_diasatraso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colp_valorcorrigido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colp_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colp_dtpagamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colp_vlpago = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navParcelas, Me.navAcordo, Me.navImprimir, Me.navSair})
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
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navParcelas), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAcordo), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navParcelas
        '
        Me.navParcelas.Caption = "Parcelas do Contrato"
        Me.navParcelas.Name = "navParcelas"
        '
        'navAcordo
        '
        Me.navAcordo.Caption = "Contratos do Acordo"
        Me.navAcordo.Name = "navAcordo"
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
        Me.PanelControl1.Controls.Add(Me.lblCliente)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(125, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(859, 40)
        Me.PanelControl1.TabIndex = 1
        '
        'lblCliente
        '
        Me.lblCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblCliente.Appearance.Options.UseFont = True
        Me.lblCliente.Appearance.Options.UseForeColor = True
        Me.lblCliente.Location = New System.Drawing.Point(10, 10)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(600, 19)
        Me.lblCliente.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.GridControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl2.Location = New System.Drawing.Point(125, 381)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(859, 280)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Parcelas"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 22)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(855, 256)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colp_ncontrato, Me.colp_descrparcela, Me.colp_dtvencimento, Me.colp_valor, Me.colp_diasatraso, Me.colp_valorcorrigido, Me.colp_status, Me.colp_dtpagamento, Me.colp_vlpago})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 22
        '
        'colp_ncontrato
        '
        Me.colp_ncontrato.Caption = "Contrato"
        Me.colp_ncontrato.FieldName = "ncontrato"
        Me.colp_ncontrato.Name = "colp_ncontrato"
        Me.colp_ncontrato.OptionsColumn.AllowEdit = False
        Me.colp_ncontrato.Visible = True
        Me.colp_ncontrato.VisibleIndex = 0
        Me.colp_ncontrato.Width = 90
        '
        'colp_descrparcela
        '
        Me.colp_descrparcela.Caption = "Parcela"
        Me.colp_descrparcela.FieldName = "descrparcela"
        Me.colp_descrparcela.Name = "colp_descrparcela"
        Me.colp_descrparcela.OptionsColumn.AllowEdit = False
        Me.colp_descrparcela.Visible = True
        Me.colp_descrparcela.VisibleIndex = 1
        Me.colp_descrparcela.Width = 80
        '
        'colp_dtvencimento
        '
        Me.colp_dtvencimento.Caption = "Vencimento"
        Me.colp_dtvencimento.DisplayFormat.FormatString = "d"
        Me.colp_dtvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colp_dtvencimento.FieldName = "dtvencimento"
        Me.colp_dtvencimento.Name = "colp_dtvencimento"
        Me.colp_dtvencimento.OptionsColumn.AllowEdit = False
        Me.colp_dtvencimento.Visible = True
        Me.colp_dtvencimento.VisibleIndex = 2
        Me.colp_dtvencimento.Width = 80
        '
        'colp_valor
        '
        Me.colp_valor.Caption = "Valor"
        Me.colp_valor.DisplayFormat.FormatString = "n2"
        Me.colp_valor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colp_valor.FieldName = "valor"
        Me.colp_valor.Name = "colp_valor"
        Me.colp_valor.OptionsColumn.AllowEdit = False
        Me.colp_valor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        Me.colp_valor.Visible = True
        Me.colp_valor.VisibleIndex = 3
        Me.colp_valor.Width = 80
        '
        'colp_diasatraso
        '
        Me.colp_diasatraso.Caption = "Atraso"
        Me.colp_diasatraso.DisplayFormat.FormatString = "n0"
        Me.colp_diasatraso.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colp_diasatraso.FieldName = "diasatraso"
        Me.colp_diasatraso.Name = "colp_diasatraso"
        Me.colp_diasatraso.OptionsColumn.AllowEdit = False
        Me.colp_diasatraso.Visible = True
        Me.colp_diasatraso.VisibleIndex = 4
        Me.colp_diasatraso.Width = 60
        '
        'colp_valorcorrigido
        '
        Me.colp_valorcorrigido.Caption = "Valor Atualizado"
        Me.colp_valorcorrigido.DisplayFormat.FormatString = "n2"
        Me.colp_valorcorrigido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colp_valorcorrigido.FieldName = "valorcorrigido"
        Me.colp_valorcorrigido.Name = "colp_valorcorrigido"
        Me.colp_valorcorrigido.OptionsColumn.AllowEdit = False
        Me.colp_valorcorrigido.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorcorrigido", "{0:n2}")})
        Me.colp_valorcorrigido.Visible = True
        Me.colp_valorcorrigido.VisibleIndex = 5
        Me.colp_valorcorrigido.Width = 90
        '
        'colp_status
        '
        Me.colp_status.Caption = "Situação"
        Me.colp_status.FieldName = "status_descricao"
        Me.colp_status.Name = "colp_status"
        Me.colp_status.OptionsColumn.AllowEdit = False
        Me.colp_status.Visible = True
        Me.colp_status.VisibleIndex = 6
        Me.colp_status.Width = 100
        '
        'colp_dtpagamento
        '
        Me.colp_dtpagamento.Caption = "Pagamento"
        Me.colp_dtpagamento.DisplayFormat.FormatString = "d"
        Me.colp_dtpagamento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colp_dtpagamento.FieldName = "dtpagamento"
        Me.colp_dtpagamento.Name = "colp_dtpagamento"
        Me.colp_dtpagamento.OptionsColumn.AllowEdit = False
        Me.colp_dtpagamento.Visible = True
        Me.colp_dtpagamento.VisibleIndex = 7
        Me.colp_dtpagamento.Width = 80
        '
        'colp_vlpago
        '
        Me.colp_vlpago.Caption = "Valor Pago"
        Me.colp_vlpago.DisplayFormat.FormatString = "n2"
        Me.colp_vlpago.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colp_vlpago.FieldName = "vlpago"
        Me.colp_vlpago.Name = "colp_vlpago"
        Me.colp_vlpago.OptionsColumn.AllowEdit = False
        Me.colp_vlpago.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlpago", "{0:n2}")})
        Me.colp_vlpago.Visible = True
        Me.colp_vlpago.VisibleIndex = 8
        Me.colp_vlpago.Width = 80
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 40)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(859, 341)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colncontrato, Me.coldtemissao, Me.colplano, Me.colqtdparcelas, Me.colvlcompra, Me.colvlentrada, Me.colvltotal, Me.colstatus, Me.colloja, Me.colusuario})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 22
        '
        'colncontrato
        '
        Me.colncontrato.Caption = "Contrato"
        Me.colncontrato.FieldName = "ncontrato"
        Me.colncontrato.Name = "colncontrato"
        Me.colncontrato.OptionsColumn.AllowEdit = False
        Me.colncontrato.Visible = True
        Me.colncontrato.VisibleIndex = 0
        Me.colncontrato.Width = 90
        '
        'coldtemissao
        '
        Me.coldtemissao.Caption = "Emissão"
        Me.coldtemissao.DisplayFormat.FormatString = "d"
        Me.coldtemissao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtemissao.FieldName = "dtemissao"
        Me.coldtemissao.Name = "coldtemissao"
        Me.coldtemissao.OptionsColumn.AllowEdit = False
        Me.coldtemissao.Visible = True
        Me.coldtemissao.VisibleIndex = 1
        Me.coldtemissao.Width = 80
        '
        'colplano
        '
        Me.colplano.Caption = "Plano"
        Me.colplano.FieldName = "plano_descricao"
        Me.colplano.Name = "colplano"
        Me.colplano.OptionsColumn.AllowEdit = False
        Me.colplano.Visible = True
        Me.colplano.VisibleIndex = 2
        Me.colplano.Width = 120
        '
        'colqtdparcelas
        '
        Me.colqtdparcelas.Caption = "Parcelas"
        Me.colqtdparcelas.FieldName = "qtdparcelas"
        Me.colqtdparcelas.Name = "colqtdparcelas"
        Me.colqtdparcelas.OptionsColumn.AllowEdit = False
        Me.colqtdparcelas.Visible = True
        Me.colqtdparcelas.VisibleIndex = 3
        Me.colqtdparcelas.Width = 60
        '
        'colvlcompra
        '
        Me.colvlcompra.Caption = "Compra"
        Me.colvlcompra.DisplayFormat.FormatString = "n2"
        Me.colvlcompra.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlcompra.FieldName = "vlcompra"
        Me.colvlcompra.Name = "colvlcompra"
        Me.colvlcompra.OptionsColumn.AllowEdit = False
        Me.colvlcompra.Visible = True
        Me.colvlcompra.VisibleIndex = 4
        Me.colvlcompra.Width = 80
        '
        'colvlentrada
        '
        Me.colvlentrada.Caption = "Entrada"
        Me.colvlentrada.DisplayFormat.FormatString = "n2"
        Me.colvlentrada.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlentrada.FieldName = "vlentrada"
        Me.colvlentrada.Name = "colvlentrada"
        Me.colvlentrada.OptionsColumn.AllowEdit = False
        Me.colvlentrada.Visible = True
        Me.colvlentrada.VisibleIndex = 5
        Me.colvlentrada.Width = 80
        '
        'colvltotal
        '
        Me.colvltotal.Caption = "Total"
        Me.colvltotal.DisplayFormat.FormatString = "n2"
        Me.colvltotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvltotal.FieldName = "vltotal"
        Me.colvltotal.Name = "colvltotal"
        Me.colvltotal.OptionsColumn.AllowEdit = False
        Me.colvltotal.Visible = True
        Me.colvltotal.VisibleIndex = 6
        Me.colvltotal.Width = 80
        '
        'colstatus
        '
        Me.colstatus.Caption = "Situação"
        Me.colstatus.FieldName = "status_descricao"
        Me.colstatus.Name = "colstatus"
        Me.colstatus.OptionsColumn.AllowEdit = False
        Me.colstatus.Visible = True
        Me.colstatus.VisibleIndex = 7
        Me.colstatus.Width = 100
        '
        'colloja
        '
        Me.colloja.Caption = "Loja"
        Me.colloja.FieldName = "loja_descricao"
        Me.colloja.Name = "colloja"
        Me.colloja.OptionsColumn.AllowEdit = False
        Me.colloja.Visible = True
        Me.colloja.VisibleIndex = 8
        Me.colloja.Width = 100
        '
        'colusuario
        '
        Me.colusuario.Caption = "Usuário"
        Me.colusuario.FieldName = "nome_usuario"
        Me.colusuario.Name = "colusuario"
        Me.colusuario.OptionsColumn.AllowEdit = False
        Me.colusuario.Visible = True
        Me.colusuario.VisibleIndex = 9
        Me.colusuario.Width = 100
        '
        'frmCredContratosCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCredContratosCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Contratos do Cliente"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navParcelas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAcordo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colncontrato As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtemissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplano As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdparcelas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlcompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlentrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvltotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colloja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colusuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_ncontrato As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_descrparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_dtvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_valor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_diasatraso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_valorcorrigido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_dtpagamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_vlpago As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
