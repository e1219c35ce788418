Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCredAbrirParcelasBaixadas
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCredAbrirParcelasBaixadas))
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.ParcelasabertoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediario = New DalreNix.dsCrediario()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmarcar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescrparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraCliente = New DevExpress.XtraEditors.GroupControl()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.navLoja = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navConfirma = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCancela = New DevExpress.XtraNavBar.NavBarItem()
        Me.lblAtencao = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParcelasabertoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCliente.SuspendLayout()
        CType(Me.navLoja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ParcelasabertoBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(147, 137)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(543, 307)
        Me.GridControl2.TabIndex = 69
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'ParcelasabertoBindingSource
        '
        Me.ParcelasabertoBindingSource.DataMember = "parcelas_aberto"
        Me.ParcelasabertoBindingSource.DataSource = Me.DsCrediario
        '
        'DsCrediario
        '
        Me.DsCrediario.DataSetName = "dsCrediario"
        Me.DsCrediario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarcar, Me.coldescrparcela, Me.coldtvencimento, Me.colvalor})
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleExpression1.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[diasatraso] > 0 And [codstatus] = 1"
        GridFormatRule1.Name = "Format0"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.GridView2.FormatRules.Add(GridFormatRule1)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupRowHeight = 30
        Me.GridView2.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", Me.colvalor, "{0:n2}")})
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 30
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
        Me.colmarcar.VisibleIndex = 0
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
        Me.coldescrparcela.VisibleIndex = 1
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
        Me.coldtvencimento.Caption = "Pagamento"
        Me.coldtvencimento.DisplayFormat.FormatString = "d"
        Me.coldtvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvencimento.FieldName = "dtpagamento"
        Me.coldtvencimento.Name = "coldtvencimento"
        Me.coldtvencimento.OptionsColumn.AllowEdit = False
        Me.coldtvencimento.OptionsColumn.AllowFocus = False
        Me.coldtvencimento.OptionsColumn.AllowMove = False
        Me.coldtvencimento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldtvencimento.OptionsFilter.AllowAutoFilter = False
        Me.coldtvencimento.OptionsFilter.AllowFilter = False
        Me.coldtvencimento.Visible = True
        Me.coldtvencimento.VisibleIndex = 2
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
        Me.colvalor.Caption = "Valor Pago"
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
        Me.colvalor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 3
        Me.colvalor.Width = 81
        '
        'fraCliente
        '
        Me.fraCliente.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCliente.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCliente.AppearanceCaption.Options.UseFont = True
        Me.fraCliente.AppearanceCaption.Options.UseForeColor = True
        Me.fraCliente.Controls.Add(Me.lblCliente)
        Me.fraCliente.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCliente.Location = New System.Drawing.Point(147, 77)
        Me.fraCliente.Name = "fraCliente"
        Me.fraCliente.Size = New System.Drawing.Size(543, 60)
        Me.fraCliente.TabIndex = 70
        Me.fraCliente.Text = "Cliente"
        '
        'lblCliente
        '
        Me.lblCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.Location = New System.Drawing.Point(2, 22)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCliente.Size = New System.Drawing.Size(539, 36)
        Me.lblCliente.TabIndex = 0
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'navLoja
        '
        Me.navLoja.ActiveGroup = Me.NavBarGroup2
        Me.navLoja.Dock = System.Windows.Forms.DockStyle.Left
        Me.navLoja.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navLoja.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.navLoja.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navCancela, Me.navConfirma})
        Me.navLoja.Location = New System.Drawing.Point(0, 0)
        Me.navLoja.Name = "navLoja"
        Me.navLoja.OptionsNavPane.ExpandedWidth = 147
        Me.navLoja.OptionsNavPane.ShowOverflowButton = False
        Me.navLoja.OptionsNavPane.ShowOverflowPanel = False
        Me.navLoja.OptionsNavPane.ShowSplitter = False
        Me.navLoja.Size = New System.Drawing.Size(147, 444)
        Me.navLoja.TabIndex = 68
        Me.navLoja.Text = "NavBarControl1"
        Me.navLoja.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Loja"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navConfirma), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancela)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navConfirma
        '
        Me.navConfirma.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navConfirma.Appearance.Options.UseFont = True
        Me.navConfirma.Appearance.Options.UseTextOptions = True
        Me.navConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navConfirma.Caption = "Confirmar o Cancelamento"
        Me.navConfirma.ImageOptions.SvgImage = CType(resources.GetObject("navConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navConfirma.Name = "navConfirma"
        '
        'navCancela
        '
        Me.navCancela.Appearance.Options.UseTextOptions = True
        Me.navCancela.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCancela.Caption = "Sair"
        Me.navCancela.ImageOptions.SvgImage = CType(resources.GetObject("navCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCancela.Name = "navCancela"
        '
        'lblAtencao
        '
        Me.lblAtencao.Appearance.BackColor = System.Drawing.Color.Gold
        Me.lblAtencao.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtencao.Appearance.Options.UseBackColor = True
        Me.lblAtencao.Appearance.Options.UseFont = True
        Me.lblAtencao.Appearance.Options.UseTextOptions = True
        Me.lblAtencao.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAtencao.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblAtencao.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAtencao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblAtencao.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblAtencao.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAtencao.Location = New System.Drawing.Point(147, 0)
        Me.lblAtencao.Name = "lblAtencao"
        Me.lblAtencao.Size = New System.Drawing.Size(543, 77)
        Me.lblAtencao.TabIndex = 71
        Me.lblAtencao.Text = "Cancelamento de Operação"
        '
        'frmCredAbrirParcelasBaixadas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 444)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.fraCliente)
        Me.Controls.Add(Me.lblAtencao)
        Me.Controls.Add(Me.navLoja)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCredAbrirParcelasBaixadas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cancelamento de Operação de Baixa de Parcela do Crediário"
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParcelasabertoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCliente.ResumeLayout(False)
        CType(Me.navLoja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colmarcar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescrparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents fraCliente As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents navLoja As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navConfirma As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navCancela As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ParcelasabertoBindingSource As BindingSource
    Friend WithEvents DsCrediario As dsCrediario
    Friend WithEvents lblAtencao As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
