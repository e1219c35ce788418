Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMostrarParcelasVM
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
        components = New ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmMostrarParcelasVM))
        colvalor = New DevExpress.XtraGrid.Columns.GridColumn()
        GridControl1 = New DevExpress.XtraGrid.GridControl()
        FuncdespesasdiaBindingSource = New BindingSource(components)
        DsFuncionarios = New Global.DalreNix.dsFuncionarios()
        GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        colemissao = New DevExpress.XtraGrid.Columns.GridColumn()
        colvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(GridControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(FuncdespesasdiaBindingSource, ComponentModel.ISupportInitialize).BeginInit()
        CType(DsFuncionarios, ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl2, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl2.SuspendLayout()
        CType(PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        SuspendLayout()
        ' 
        ' colvalor
        ' 
        colvalor.AppearanceCell.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        colvalor.AppearanceCell.Options.UseFont = True
        colvalor.AppearanceCell.Options.UseTextOptions = True
        colvalor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        colvalor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colvalor.AppearanceHeader.Font = New Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        colvalor.AppearanceHeader.Options.UseFont = True
        colvalor.AppearanceHeader.Options.UseTextOptions = True
        colvalor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        colvalor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colvalor.Caption = "Valor"
        colvalor.DisplayFormat.FormatString = "n2"
        colvalor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colvalor.FieldName = "valor"
        colvalor.Name = "colvalor"
        colvalor.OptionsColumn.AllowEdit = False
        colvalor.OptionsColumn.AllowFocus = False
        colvalor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        colvalor.Visible = True
        colvalor.VisibleIndex = 2
        colvalor.Width = 77
        ' 
        ' GridControl1
        ' 
        GridControl1.DataSource = FuncdespesasdiaBindingSource
        GridControl1.Dock = DockStyle.Fill
        GridControl1.Location = New Point(0, 57)
        GridControl1.MainView = GridView1
        GridControl1.Name = "GridControl1"
        GridControl1.Size = New Size(450, 354)
        GridControl1.TabIndex = 28
        GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {GridView1})
        ' 
        ' FuncdespesasdiaBindingSource
        ' 
        FuncdespesasdiaBindingSource.DataMember = "func_despesasdia"
        FuncdespesasdiaBindingSource.DataSource = DsFuncionarios
        ' 
        ' DsFuncionarios
        ' 
        DsFuncionarios.DataSetName = "dsFuncionarios"
        DsFuncionarios.SchemaSerializationMode = Data.SchemaSerializationMode.IncludeSchema
        ' 
        ' GridView1
        ' 
        GridView1.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        GridView1.Appearance.GroupRow.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GridView1.Appearance.GroupRow.ForeColor = Color.Navy
        GridView1.Appearance.GroupRow.Options.UseBackColor = True
        GridView1.Appearance.GroupRow.Options.UseFont = True
        GridView1.Appearance.GroupRow.Options.UseForeColor = True
        GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        GridView1.ColumnPanelRowHeight = 40
        GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colemissao, colvencimento, colvalor})
        GridFormatRule1.Column = colvalor
        GridFormatRule1.ColumnApplyTo = colvalor
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormatConditionRuleValue1.Appearance.ForeColor = Color.DarkRed
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Less
        FormatConditionRuleValue1.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridView1.FormatRules.Add(GridFormatRule1)
        GridView1.GridControl = GridControl1
        GridView1.GroupRowHeight = 28
        GridView1.Name = "GridView1"
        GridView1.OptionsCustomization.AllowRowSizing = True
        GridView1.OptionsDetail.EnableMasterViewMode = False
        GridView1.OptionsView.RowAutoHeight = True
        GridView1.OptionsView.ShowDetailButtons = False
        GridView1.OptionsView.ShowFooter = True
        GridView1.OptionsView.ShowGroupPanel = False
        ' 
        ' colemissao
        ' 
        colemissao.AppearanceCell.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        colemissao.AppearanceCell.Options.UseFont = True
        colemissao.AppearanceCell.Options.UseTextOptions = True
        colemissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colemissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        colemissao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colemissao.AppearanceHeader.Font = New Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        colemissao.AppearanceHeader.Options.UseFont = True
        colemissao.AppearanceHeader.Options.UseTextOptions = True
        colemissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colemissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        colemissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colemissao.Caption = "Emissão"
        colemissao.DisplayFormat.FormatString = "d"
        colemissao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colemissao.FieldName = "emissao"
        colemissao.Name = "colemissao"
        colemissao.OptionsColumn.AllowEdit = False
        colemissao.OptionsColumn.AllowFocus = False
        colemissao.Visible = True
        colemissao.VisibleIndex = 0
        colemissao.Width = 80
        ' 
        ' colvencimento
        ' 
        colvencimento.AppearanceCell.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        colvencimento.AppearanceCell.Options.UseFont = True
        colvencimento.AppearanceCell.Options.UseTextOptions = True
        colvencimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colvencimento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        colvencimento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colvencimento.AppearanceHeader.Font = New Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        colvencimento.AppearanceHeader.Options.UseFont = True
        colvencimento.AppearanceHeader.Options.UseTextOptions = True
        colvencimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colvencimento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        colvencimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colvencimento.Caption = "Vencimento"
        colvencimento.DisplayFormat.FormatString = "d"
        colvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colvencimento.FieldName = "vencimento"
        colvencimento.Name = "colvencimento"
        colvencimento.OptionsColumn.AllowEdit = False
        colvencimento.OptionsColumn.AllowFocus = False
        colvencimento.Visible = True
        colvencimento.VisibleIndex = 1
        colvencimento.Width = 81
        ' 
        ' PanelControl2
        ' 
        PanelControl2.Controls.Add(cmdCancela)
        PanelControl2.Controls.Add(cmdConfirma)
        PanelControl2.Dock = DockStyle.Bottom
        PanelControl2.Location = New Point(0, 411)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(450, 69)
        PanelControl2.TabIndex = 29
        ' 
        ' cmdCancela
        ' 
        cmdCancela.Dock = DockStyle.Right
        cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleBottom
        cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdCancela.Location = New Point(383, 2)
        cmdCancela.Name = "cmdCancela"
        cmdCancela.Size = New Size(65, 65)
        cmdCancela.TabIndex = 11
        cmdCancela.Text = "Cancela"
        ' 
        ' cmdConfirma
        ' 
        cmdConfirma.Dock = DockStyle.Left
        cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleBottom
        cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdConfirma.Location = New Point(2, 2)
        cmdConfirma.Name = "cmdConfirma"
        cmdConfirma.Size = New Size(65, 65)
        cmdConfirma.TabIndex = 10
        cmdConfirma.Text = "Confirma"
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Controls.Add(LabelControl1)
        PanelControl1.Dock = DockStyle.Top
        PanelControl1.Location = New Point(0, 0)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(450, 57)
        PanelControl1.TabIndex = 30
        ' 
        ' LabelControl1
        ' 
        LabelControl1.Appearance.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl1.Appearance.ForeColor = Color.Navy
        LabelControl1.Appearance.Options.UseFont = True
        LabelControl1.Appearance.Options.UseForeColor = True
        LabelControl1.Appearance.Options.UseTextOptions = True
        LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl1.Dock = DockStyle.Fill
        LabelControl1.Location = New Point(2, 2)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New Size(446, 53)
        LabelControl1.TabIndex = 0
        LabelControl1.Text = "Atenção! Será gerado código de cancelamento para todas as parcelas abaixo."
        ' 
        ' frmMostrarParcelasVM
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(450, 480)
        Controls.Add(GridControl1)
        Controls.Add(PanelControl1)
        Controls.Add(PanelControl2)
        IconOptions.ShowIcon = False
        Name = "frmMostrarParcelasVM"
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Parcelas Vale Mercadoria para Cancelamento"
        CType(GridControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(FuncdespesasdiaBindingSource, ComponentModel.ISupportInitialize).EndInit()
        CType(DsFuncionarios, ComponentModel.ISupportInitialize).EndInit()
        CType(GridView1, ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl2, ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        CType(PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colemissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsFuncionarios As Global.DalreNix.dsFuncionarios
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FuncdespesasdiaBindingSource As BindingSource
End Class
End Namespace
