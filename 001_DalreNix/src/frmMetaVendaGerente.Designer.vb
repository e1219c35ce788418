Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMetaVendaGerente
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
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesView1 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel2 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesView2 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel3 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesView3 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel4 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesView4 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series5 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel5 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesView5 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.GraficolojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCR = New DalreNix.dsCR()
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowvenda_mes = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowmeta = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowmeta2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowmeta3 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowmeta_estimada = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.fraDias = New DevExpress.XtraEditors.GroupControl()
        Me.lblDias = New DevExpress.XtraEditors.LabelControl()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GraficolojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.fraDias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDias.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChartControl1
        '
        Me.ChartControl1.DataBindings = Nothing
        Me.ChartControl1.DataSource = Me.GraficolojaBindingSource
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Location = New System.Drawing.Point(293, 2)
        Me.ChartControl1.Name = "ChartControl1"
        Series1.ArgumentDataMember = "descricao"
        SideBySideBarSeriesLabel1.Position = DevExpress.XtraCharts.BarSeriesLabelPosition.Center
        Series1.Label = SideBySideBarSeriesLabel1
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series1.Name = "Vendas do Mês"
        Series1.ValueDataMembersSerializable = "venda_mes"
        SideBySideBarSeriesView1.Border.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SideBySideBarSeriesView1.Border.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        SideBySideBarSeriesView1.Color = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(212, Byte), Integer))
        SideBySideBarSeriesView1.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Solid
        Series1.View = SideBySideBarSeriesView1
        Series2.ArgumentDataMember = "descricao"
        SideBySideBarSeriesLabel2.Position = DevExpress.XtraCharts.BarSeriesLabelPosition.Center
        Series2.Label = SideBySideBarSeriesLabel2
        Series2.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series2.Name = "Primeira Meta"
        Series2.ValueDataMembersSerializable = "meta"
        SideBySideBarSeriesView2.Color = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(155, Byte), Integer))
        Series2.View = SideBySideBarSeriesView2
        Series3.ArgumentDataMember = "descricao"
        SideBySideBarSeriesLabel3.Position = DevExpress.XtraCharts.BarSeriesLabelPosition.Center
        Series3.Label = SideBySideBarSeriesLabel3
        Series3.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series3.Name = "Segunda Meta"
        Series3.ValueDataMembersSerializable = "meta2"
        SideBySideBarSeriesView3.Color = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(60, Byte), Integer))
        Series3.View = SideBySideBarSeriesView3
        Series4.ArgumentDataMember = "descricao"
        SideBySideBarSeriesLabel4.Position = DevExpress.XtraCharts.BarSeriesLabelPosition.Center
        Series4.Label = SideBySideBarSeriesLabel4
        Series4.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series4.Name = "Terceira Meta"
        Series4.ValueDataMembersSerializable = "meta3"
        SideBySideBarSeriesView4.Color = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(40, Byte), Integer))
        Series4.View = SideBySideBarSeriesView4
        Series5.ArgumentDataMember = "descricao"
        SideBySideBarSeriesLabel5.Position = DevExpress.XtraCharts.BarSeriesLabelPosition.Center
        Series5.Label = SideBySideBarSeriesLabel5
        Series5.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series5.Name = "Estimativa de Vendas"
        Series5.ValueDataMembersSerializable = "meta_estimada"
        SideBySideBarSeriesView5.Border.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesView5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(192, Byte), Integer))
        SideBySideBarSeriesView5.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Hatch
        Series5.View = SideBySideBarSeriesView5
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2, Series3, Series4, Series5}
        Me.ChartControl1.Size = New System.Drawing.Size(689, 559)
        Me.ChartControl1.TabIndex = 0
        '
        'GraficolojaBindingSource
        '
        Me.GraficolojaBindingSource.DataMember = "grafico_loja"
        Me.GraficolojaBindingSource.DataSource = Me.DsCR
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VGridControl1
        '
        Me.VGridControl1.Appearance.RowHeaderPanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseFont = True
        Me.VGridControl1.DataSource = Me.GraficolojaBindingSource
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.VGridControl1.Location = New System.Drawing.Point(2, 2)
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.RowHeaderWidth = 155
        Me.VGridControl1.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowvenda_mes, Me.rowmeta, Me.rowmeta2, Me.rowmeta3, Me.rowmeta_estimada})
        Me.VGridControl1.Size = New System.Drawing.Size(291, 559)
        Me.VGridControl1.TabIndex = 1
        '
        'rowvenda_mes
        '
        Me.rowvenda_mes.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowvenda_mes.Appearance.Options.UseFont = True
        Me.rowvenda_mes.Height = 30
        Me.rowvenda_mes.Name = "rowvenda_mes"
        Me.rowvenda_mes.OptionsRow.AllowFocus = False
        Me.rowvenda_mes.Properties.Caption = "Vendas do Mês"
        Me.rowvenda_mes.Properties.FieldName = "venda_mes"
        Me.rowvenda_mes.Properties.Format.FormatString = "n2"
        Me.rowvenda_mes.Properties.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'rowmeta
        '
        Me.rowmeta.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowmeta.Appearance.Options.UseFont = True
        Me.rowmeta.Height = 30
        Me.rowmeta.Name = "rowmeta"
        Me.rowmeta.OptionsRow.AllowFocus = False
        Me.rowmeta.Properties.Caption = "Primeira Meta"
        Me.rowmeta.Properties.FieldName = "meta"
        Me.rowmeta.Properties.Format.FormatString = "n2"
        Me.rowmeta.Properties.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'rowmeta2
        '
        Me.rowmeta2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowmeta2.Appearance.Options.UseFont = True
        Me.rowmeta2.Height = 30
        Me.rowmeta2.Name = "rowmeta2"
        Me.rowmeta2.OptionsRow.AllowFocus = False
        Me.rowmeta2.Properties.Caption = "Segunda Meta"
        Me.rowmeta2.Properties.FieldName = "meta2"
        Me.rowmeta2.Properties.Format.FormatString = "n2"
        Me.rowmeta2.Properties.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'rowmeta3
        '
        Me.rowmeta3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowmeta3.Appearance.Options.UseFont = True
        Me.rowmeta3.Height = 30
        Me.rowmeta3.Name = "rowmeta3"
        Me.rowmeta3.OptionsRow.AllowFocus = False
        Me.rowmeta3.Properties.Caption = "Terceira Meta"
        Me.rowmeta3.Properties.FieldName = "meta3"
        Me.rowmeta3.Properties.Format.FormatString = "n2"
        Me.rowmeta3.Properties.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'rowmeta_estimada
        '
        Me.rowmeta_estimada.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowmeta_estimada.Appearance.Options.UseFont = True
        Me.rowmeta_estimada.Height = 30
        Me.rowmeta_estimada.Name = "rowmeta_estimada"
        Me.rowmeta_estimada.OptionsRow.AllowFocus = False
        Me.rowmeta_estimada.Properties.Caption = "Meta Estimada"
        Me.rowmeta_estimada.Properties.FieldName = "meta_estimada"
        Me.rowmeta_estimada.Properties.Format.FormatString = "n2"
        Me.rowmeta_estimada.Properties.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.ChartControl1)
        Me.PanelControl1.Controls.Add(Me.VGridControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 98)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 563)
        Me.PanelControl1.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.fraDias)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(984, 98)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Analise"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(492, 26)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(382, 70)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Previsão"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 23)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(378, 45)
        Me.LabelControl2.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 26)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(490, 70)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Vendas"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(486, 45)
        Me.LabelControl1.TabIndex = 0
        '
        'fraDias
        '
        Me.fraDias.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDias.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.fraDias.AppearanceCaption.Options.UseFont = True
        Me.fraDias.AppearanceCaption.Options.UseForeColor = True
        Me.fraDias.Controls.Add(Me.lblDias)
        Me.fraDias.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraDias.Location = New System.Drawing.Point(874, 26)
        Me.fraDias.Name = "fraDias"
        Me.fraDias.Size = New System.Drawing.Size(108, 70)
        Me.fraDias.TabIndex = 23
        Me.fraDias.Text = "Período"
        Me.fraDias.Visible = False
        '
        'lblDias
        '
        Me.lblDias.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDias.Appearance.Options.UseFont = True
        Me.lblDias.Appearance.Options.UseTextOptions = True
        Me.lblDias.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDias.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDias.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDias.Location = New System.Drawing.Point(2, 21)
        Me.lblDias.Name = "lblDias"
        Me.lblDias.Size = New System.Drawing.Size(104, 47)
        Me.lblDias.TabIndex = 0
        Me.lblDias.Text = "Últimos 15 dias"
        '
        'frmMetaVendaGerente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmMetaVendaGerente"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vendas e Metas da Loja"
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GraficolojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.fraDias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDias.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents GraficolojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCR As DalreNix.dsCR
    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowvenda_mes As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowmeta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowmeta2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowmeta3 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowmeta_estimada As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraDias As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDias As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
