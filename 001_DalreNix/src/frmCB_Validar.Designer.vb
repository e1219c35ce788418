Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCB_Validar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCB_Validar))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSMS = New DevExpress.XtraNavBar.NavBarItem()
        Me.navRegras = New DevExpress.XtraNavBar.NavBarItem()
        Me.navVerCodigo = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.CbcabecBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientes = New DalreNix.dsClientes()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colvlemissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvalidade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.fraCashParcial = New DevExpress.XtraEditors.GroupControl()
        Me.lblParcial = New DevExpress.XtraEditors.LabelControl()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbcabecBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCashParcial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCashParcial.SuspendLayout()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSMS, Me.navSair, Me.navRegras, Me.navVerCodigo})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 103
        Me.NavBarControl1.Size = New System.Drawing.Size(103, 389)
        Me.NavBarControl1.TabIndex = 2
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Home"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSMS), New DevExpress.XtraNavBar.NavBarItemLink(Me.navRegras), New DevExpress.XtraNavBar.NavBarItemLink(Me.navVerCodigo), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navSMS
        '
        Me.navSMS.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navSMS.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.navSMS.Appearance.Options.UseFont = True
        Me.navSMS.Appearance.Options.UseForeColor = True
        Me.navSMS.Appearance.Options.UseTextOptions = True
        Me.navSMS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSMS.Caption = "Validar Códigos"
        Me.navSMS.ImageOptions.SvgImage = CType(resources.GetObject("navSMS.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSMS.Name = "navSMS"
        '
        'navRegras
        '
        Me.navRegras.Appearance.Options.UseTextOptions = True
        Me.navRegras.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navRegras.Caption = "Regras do Cupom"
        Me.navRegras.ImageOptions.SvgImage = CType(resources.GetObject("navRegras.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navRegras.Name = "navRegras"
        '
        'navVerCodigo
        '
        Me.navVerCodigo.Appearance.Options.UseTextOptions = True
        Me.navVerCodigo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navVerCodigo.Caption = "Ver Código"
        Me.navVerCodigo.ImageOptions.SvgImage = CType(resources.GetObject("navVerCodigo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navVerCodigo.Name = "navVerCodigo"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'CbcabecBindingSource
        '
        Me.CbcabecBindingSource.DataMember = "cb_cabec"
        Me.CbcabecBindingSource.DataSource = Me.DsClientes
        '
        'DsClientes
        '
        Me.DsClientes.DataSetName = "dsClientes"
        Me.DsClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CbcabecBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(103, 63)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(374, 326)
        Me.GridControl2.TabIndex = 7
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView2.ColumnPanelRowHeight = 50
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colvlemissao, Me.coldtvalidade, Me.GridColumn1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'colvlemissao
        '
        Me.colvlemissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlemissao.AppearanceCell.Options.UseFont = True
        Me.colvlemissao.AppearanceCell.Options.UseTextOptions = True
        Me.colvlemissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colvlemissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlemissao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlemissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlemissao.AppearanceHeader.Options.UseFont = True
        Me.colvlemissao.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlemissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colvlemissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlemissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlemissao.Caption = "Valor Cashback"
        Me.colvlemissao.DisplayFormat.FormatString = "n2"
        Me.colvlemissao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlemissao.FieldName = "vlemissao"
        Me.colvlemissao.Name = "colvlemissao"
        Me.colvlemissao.OptionsColumn.AllowEdit = False
        Me.colvlemissao.OptionsColumn.AllowFocus = False
        Me.colvlemissao.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlemissao", "{0:n2}")})
        Me.colvlemissao.Visible = True
        Me.colvlemissao.VisibleIndex = 0
        '
        'coldtvalidade
        '
        Me.coldtvalidade.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvalidade.AppearanceCell.Options.UseFont = True
        Me.coldtvalidade.AppearanceCell.Options.UseTextOptions = True
        Me.coldtvalidade.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldtvalidade.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvalidade.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvalidade.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvalidade.AppearanceHeader.Options.UseFont = True
        Me.coldtvalidade.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtvalidade.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldtvalidade.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvalidade.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvalidade.Caption = "Final da Validade"
        Me.coldtvalidade.DisplayFormat.FormatString = "d"
        Me.coldtvalidade.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvalidade.FieldName = "dtvalidade"
        Me.coldtvalidade.Name = "coldtvalidade"
        Me.coldtvalidade.OptionsColumn.AllowEdit = False
        Me.coldtvalidade.OptionsColumn.AllowFocus = False
        Me.coldtvalidade.Visible = True
        Me.coldtvalidade.VisibleIndex = 1
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Código para Resgate"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn1.FieldName = "codigoresgate"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "\d\d\d\d\d\d"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.MaxLength = 6
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'fraCashParcial
        '
        Me.fraCashParcial.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCashParcial.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCashParcial.AppearanceCaption.Options.UseFont = True
        Me.fraCashParcial.AppearanceCaption.Options.UseForeColor = True
        Me.fraCashParcial.Controls.Add(Me.lblParcial)
        Me.fraCashParcial.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCashParcial.Location = New System.Drawing.Point(103, 0)
        Me.fraCashParcial.Name = "fraCashParcial"
        Me.fraCashParcial.Size = New System.Drawing.Size(374, 63)
        Me.fraCashParcial.TabIndex = 9
        Me.fraCashParcial.Text = "Valor Máximo de Cashback para Uso nesta Compra"
        Me.fraCashParcial.Visible = False
        '
        'lblParcial
        '
        Me.lblParcial.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParcial.Appearance.Options.UseFont = True
        Me.lblParcial.Appearance.Options.UseTextOptions = True
        Me.lblParcial.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblParcial.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblParcial.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParcial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParcial.Location = New System.Drawing.Point(2, 22)
        Me.lblParcial.Name = "lblParcial"
        Me.lblParcial.Size = New System.Drawing.Size(370, 39)
        Me.lblParcial.TabIndex = 0
        '
        'frmCB_Validar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(477, 389)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.fraCashParcial)
        Me.Controls.Add(Me.NavBarControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCB_Validar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cashback do Cliente"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbcabecBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCashParcial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCashParcial.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSMS As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents CbcabecBindingSource As BindingSource
    Friend WithEvents DsClientes As dsClientes
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colvlemissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtvalidade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents navRegras As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navVerCodigo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraCashParcial As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblParcial As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
