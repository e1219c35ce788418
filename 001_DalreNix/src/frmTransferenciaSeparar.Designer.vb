Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransferenciaSeparar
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
        Me.navEfetivar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navConferirTudo = New DevExpress.XtraNavBar.NavBarItem()
        Me.navRetirar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navRecusar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.fraProduto = New DevExpress.XtraEditors.GroupControl()
        Me.chkCompletar = New DevExpress.XtraEditors.CheckEdit()
        Me.cmdIncluirProduto = New DevExpress.XtraEditors.SimpleButton()
        Me.txtProduto = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodbarras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltamanho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecovenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltransferir = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colconferido = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.fraProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraProduto.SuspendLayout()
        CType(Me.chkCompletar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProduto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navEfetivar, Me.navConferirTudo, Me.navRetirar, Me.navRecusar, Me.navImprimir, Me.navSair})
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
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navEfetivar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navConferirTudo), New DevExpress.XtraNavBar.NavBarItemLink(Me.navRetirar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navRecusar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navEfetivar
        '
        Me.navEfetivar.Caption = "Efetivar"
        Me.navEfetivar.Name = "navEfetivar"
        '
        'navConferirTudo
        '
        Me.navConferirTudo.Caption = "Conferir Tudo"
        Me.navConferirTudo.Name = "navConferirTudo"
        '
        'navRetirar
        '
        Me.navRetirar.Caption = "Retirar Item"
        Me.navRetirar.Name = "navRetirar"
        '
        'navRecusar
        '
        Me.navRecusar.Caption = "Recusar Atendimento"
        Me.navRecusar.Name = "navRecusar"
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
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.fraProduto)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(125, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(859, 85)
        Me.PanelControl1.TabIndex = 1
        '
        'fraProduto
        '
        Me.fraProduto.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProduto.AppearanceCaption.Options.UseFont = True
        Me.fraProduto.Controls.Add(Me.chkCompletar)
        Me.fraProduto.Controls.Add(Me.cmdIncluirProduto)
        Me.fraProduto.Controls.Add(Me.txtProduto)
        Me.fraProduto.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraProduto.Location = New System.Drawing.Point(2, 2)
        Me.fraProduto.Name = "fraProduto"
        Me.fraProduto.Size = New System.Drawing.Size(260, 81)
        Me.fraProduto.TabIndex = 0
        Me.fraProduto.Text = "Produto"
        '
        'txtProduto
        '
        Me.txtProduto.EditValue = ""
        Me.txtProduto.Location = New System.Drawing.Point(5, 42)
        Me.txtProduto.Name = "txtProduto"
        Me.txtProduto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProduto.Properties.Appearance.Options.UseFont = True
        Me.txtProduto.Properties.MaxLength = 16
        Me.txtProduto.Size = New System.Drawing.Size(187, 32)
        Me.txtProduto.TabIndex = 0
        '
        'cmdIncluirProduto
        '
        Me.cmdIncluirProduto.Location = New System.Drawing.Point(198, 42)
        Me.cmdIncluirProduto.Name = "cmdIncluirProduto"
        Me.cmdIncluirProduto.Size = New System.Drawing.Size(55, 32)
        Me.cmdIncluirProduto.TabIndex = 1
        Me.cmdIncluirProduto.Text = "OK"
        '
        'chkCompletar
        '
        Me.chkCompletar.Location = New System.Drawing.Point(100, 20)
        Me.chkCompletar.Name = "chkCompletar"
        Me.chkCompletar.Properties.Caption = "Completar com Zeros"
        Me.chkCompletar.Size = New System.Drawing.Size(150, 20)
        Me.chkCompletar.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(262, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(200, 81)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Origem"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(8, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(185, 23)
        Me.LabelControl1.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(462, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(200, 81)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Destino"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(8, 42)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(185, 23)
        Me.LabelControl2.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.LabelControl3)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(662, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(195, 81)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Transferência Nº"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(8, 30)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(180, 40)
        Me.LabelControl3.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 85)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(859, 576)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodbarras, Me.colmarca, Me.colmodelo, Me.colcor_aux, Me.coltamanho, Me.colprecovenda, Me.coltransferir, Me.colconferido})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 22
        '
        'colcodbarras
        '
        Me.colcodbarras.Caption = "Código"
        Me.colcodbarras.FieldName = "codbarras"
        Me.colcodbarras.Name = "colcodbarras"
        Me.colcodbarras.OptionsColumn.AllowEdit = False
        Me.colcodbarras.Visible = True
        Me.colcodbarras.VisibleIndex = 0
        Me.colcodbarras.Width = 90
        '
        'colmarca
        '
        Me.colmarca.Caption = "Marca"
        Me.colmarca.FieldName = "descricao_marca"
        Me.colmarca.Name = "colmarca"
        Me.colmarca.OptionsColumn.AllowEdit = False
        Me.colmarca.Visible = True
        Me.colmarca.VisibleIndex = 1
        Me.colmarca.Width = 100
        '
        'colmodelo
        '
        Me.colmodelo.Caption = "Referência/Modelo"
        Me.colmodelo.FieldName = "descricao_modelo"
        Me.colmodelo.Name = "colmodelo"
        Me.colmodelo.OptionsColumn.AllowEdit = False
        Me.colmodelo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "descricao_modelo", "Itens: {0:n0}")})
        Me.colmodelo.Visible = True
        Me.colmodelo.VisibleIndex = 2
        Me.colmodelo.Width = 180
        '
        'colcor_aux
        '
        Me.colcor_aux.Caption = "Cor"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 3
        Me.colcor_aux.Width = 110
        '
        'coltamanho
        '
        Me.coltamanho.Caption = "Tamanho"
        Me.coltamanho.FieldName = "descricao_tamanho"
        Me.coltamanho.Name = "coltamanho"
        Me.coltamanho.OptionsColumn.AllowEdit = False
        Me.coltamanho.Visible = True
        Me.coltamanho.VisibleIndex = 4
        Me.coltamanho.Width = 60
        '
        'colprecovenda
        '
        Me.colprecovenda.Caption = "Preço"
        Me.colprecovenda.DisplayFormat.FormatString = "n2"
        Me.colprecovenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecovenda.FieldName = "precovenda"
        Me.colprecovenda.Name = "colprecovenda"
        Me.colprecovenda.OptionsColumn.AllowEdit = False
        Me.colprecovenda.Visible = True
        Me.colprecovenda.VisibleIndex = 5
        Me.colprecovenda.Width = 70
        '
        'coltransferir
        '
        Me.coltransferir.Caption = "Quantidade"
        Me.coltransferir.DisplayFormat.FormatString = "n0"
        Me.coltransferir.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltransferir.FieldName = "transferir"
        Me.coltransferir.Name = "coltransferir"
        Me.coltransferir.OptionsColumn.AllowEdit = False
        Me.coltransferir.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "transferir", "{0:n0}")})
        Me.coltransferir.Visible = True
        Me.coltransferir.VisibleIndex = 6
        Me.coltransferir.Width = 70
        '
        'colconferido
        '
        Me.colconferido.Caption = "Conferido"
        Me.colconferido.DisplayFormat.FormatString = "n0"
        Me.colconferido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colconferido.FieldName = "conferido"
        Me.colconferido.Name = "colconferido"
        Me.colconferido.OptionsColumn.AllowEdit = False
        Me.colconferido.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "conferido", "{0:n0}")})
        Me.colconferido.Visible = True
        Me.colconferido.VisibleIndex = 7
        Me.colconferido.Width = 70
        '
        'frmTransferenciaSeparar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmTransferenciaSeparar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transferência"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.fraProduto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraProduto.ResumeLayout(False)
        CType(Me.chkCompletar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProduto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navEfetivar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navConferirTudo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navRetirar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navRecusar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraProduto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkCompletar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdIncluirProduto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtProduto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodbarras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltamanho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecovenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltransferir As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colconferido As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
