Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMovimentoFinanceiroTransferirCaixa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMovimentoFinanceiroTransferirCaixa))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.VendacaixaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCaixa = New DalreNix.dsCaixa()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldtabre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhrabre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtfecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhrfecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_usuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsApoio = New DalreNix.dsApoio()
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendacaixastatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colestacao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdMaisCaixas = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendacaixaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendacaixastatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VendacaixaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 71)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(616, 495)
        Me.GridControl1.TabIndex = 7
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'VendacaixaBindingSource
        '
        Me.VendacaixaBindingSource.DataMember = "venda_caixa"
        Me.VendacaixaBindingSource.DataSource = Me.DsCaixa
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
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 45
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldtabre, Me.colhrabre, Me.coldtfecha, Me.colhrfecha, Me.colcod_usuario, Me.colcod_status, Me.colestacao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.RowHeight = 25
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colestacao, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'coldtabre
        '
        Me.coldtabre.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtabre.AppearanceCell.Options.UseFont = True
        Me.coldtabre.AppearanceCell.Options.UseTextOptions = True
        Me.coldtabre.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtabre.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtabre.AppearanceHeader.Options.UseFont = True
        Me.coldtabre.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtabre.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtabre.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtabre.Caption = "Data de Abertura"
        Me.coldtabre.FieldName = "dtabre"
        Me.coldtabre.Name = "coldtabre"
        Me.coldtabre.OptionsColumn.AllowEdit = False
        Me.coldtabre.OptionsColumn.AllowFocus = False
        Me.coldtabre.OptionsFilter.AllowAutoFilter = False
        Me.coldtabre.OptionsFilter.AllowFilter = False
        Me.coldtabre.Visible = True
        Me.coldtabre.VisibleIndex = 0
        Me.coldtabre.Width = 79
        '
        'colhrabre
        '
        Me.colhrabre.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colhrabre.AppearanceCell.Options.UseFont = True
        Me.colhrabre.AppearanceCell.Options.UseTextOptions = True
        Me.colhrabre.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colhrabre.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colhrabre.AppearanceHeader.Options.UseFont = True
        Me.colhrabre.AppearanceHeader.Options.UseTextOptions = True
        Me.colhrabre.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colhrabre.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colhrabre.Caption = "Hora de Abertura"
        Me.colhrabre.FieldName = "hrabre"
        Me.colhrabre.Name = "colhrabre"
        Me.colhrabre.OptionsColumn.AllowEdit = False
        Me.colhrabre.OptionsColumn.AllowFocus = False
        Me.colhrabre.OptionsFilter.AllowAutoFilter = False
        Me.colhrabre.OptionsFilter.AllowFilter = False
        Me.colhrabre.Visible = True
        Me.colhrabre.VisibleIndex = 1
        Me.colhrabre.Width = 74
        '
        'coldtfecha
        '
        Me.coldtfecha.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtfecha.AppearanceCell.Options.UseFont = True
        Me.coldtfecha.AppearanceCell.Options.UseTextOptions = True
        Me.coldtfecha.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfecha.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtfecha.AppearanceHeader.Options.UseFont = True
        Me.coldtfecha.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtfecha.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfecha.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtfecha.Caption = "Data de Fechamento"
        Me.coldtfecha.FieldName = "dtfecha"
        Me.coldtfecha.Name = "coldtfecha"
        Me.coldtfecha.OptionsColumn.AllowEdit = False
        Me.coldtfecha.OptionsColumn.AllowFocus = False
        Me.coldtfecha.OptionsFilter.AllowAutoFilter = False
        Me.coldtfecha.OptionsFilter.AllowFilter = False
        Me.coldtfecha.Visible = True
        Me.coldtfecha.VisibleIndex = 2
        Me.coldtfecha.Width = 86
        '
        'colhrfecha
        '
        Me.colhrfecha.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colhrfecha.AppearanceCell.Options.UseFont = True
        Me.colhrfecha.AppearanceCell.Options.UseTextOptions = True
        Me.colhrfecha.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colhrfecha.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colhrfecha.AppearanceHeader.Options.UseFont = True
        Me.colhrfecha.AppearanceHeader.Options.UseTextOptions = True
        Me.colhrfecha.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colhrfecha.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colhrfecha.Caption = "Hora de Fechamento"
        Me.colhrfecha.FieldName = "hrfecha"
        Me.colhrfecha.Name = "colhrfecha"
        Me.colhrfecha.OptionsColumn.AllowEdit = False
        Me.colhrfecha.OptionsColumn.AllowFocus = False
        Me.colhrfecha.OptionsFilter.AllowAutoFilter = False
        Me.colhrfecha.OptionsFilter.AllowFilter = False
        Me.colhrfecha.Visible = True
        Me.colhrfecha.VisibleIndex = 3
        Me.colhrfecha.Width = 86
        '
        'colcod_usuario
        '
        Me.colcod_usuario.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_usuario.AppearanceCell.Options.UseFont = True
        Me.colcod_usuario.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_usuario.AppearanceHeader.Options.UseFont = True
        Me.colcod_usuario.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_usuario.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_usuario.Caption = "Usuário Responsável"
        Me.colcod_usuario.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcod_usuario.FieldName = "cod_usuario"
        Me.colcod_usuario.Name = "colcod_usuario"
        Me.colcod_usuario.OptionsColumn.AllowEdit = False
        Me.colcod_usuario.OptionsColumn.AllowFocus = False
        Me.colcod_usuario.OptionsFilter.AllowAutoFilter = False
        Me.colcod_usuario.OptionsFilter.AllowFilter = False
        Me.colcod_usuario.Visible = True
        Me.colcod_usuario.VisibleIndex = 4
        Me.colcod_usuario.Width = 88
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Usuário", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.UsuarioBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'UsuarioBindingSource
        '
        Me.UsuarioBindingSource.DataMember = "usuario"
        Me.UsuarioBindingSource.DataSource = Me.DsApoio
        '
        'DsApoio
        '
        Me.DsApoio.DataSetName = "dsApoio"
        Me.DsApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceCell.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceHeader.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status"
        Me.colcod_status.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_status.FieldName = "cod_status"
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsColumn.AllowEdit = False
        Me.colcod_status.OptionsColumn.AllowFocus = False
        Me.colcod_status.OptionsFilter.AllowAutoFilter = False
        Me.colcod_status.OptionsFilter.AllowFilter = False
        Me.colcod_status.Visible = True
        Me.colcod_status.VisibleIndex = 5
        Me.colcod_status.Width = 74
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.VendacaixastatusBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'VendacaixastatusBindingSource
        '
        Me.VendacaixastatusBindingSource.DataMember = "venda_caixastatus"
        Me.VendacaixastatusBindingSource.DataSource = Me.DsCaixa
        '
        'colestacao
        '
        Me.colestacao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestacao.AppearanceCell.Options.UseFont = True
        Me.colestacao.AppearanceCell.Options.UseTextOptions = True
        Me.colestacao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colestacao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestacao.AppearanceHeader.Options.UseFont = True
        Me.colestacao.AppearanceHeader.Options.UseTextOptions = True
        Me.colestacao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colestacao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestacao.Caption = "Estação"
        Me.colestacao.FieldName = "estacao"
        Me.colestacao.Name = "colestacao"
        Me.colestacao.OptionsColumn.AllowEdit = False
        Me.colestacao.OptionsColumn.AllowFocus = False
        Me.colestacao.OptionsFilter.AllowAutoFilter = False
        Me.colestacao.OptionsFilter.AllowFilter = False
        Me.colestacao.Visible = True
        Me.colestacao.VisibleIndex = 6
        Me.colestacao.Width = 81
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Controls.Add(Me.SimpleButton6)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 566)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(616, 64)
        Me.PanelControl2.TabIndex = 8
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(60, 60)
        Me.cmdConfirma.TabIndex = 5
        Me.cmdConfirma.Text = "Confirma"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(554, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton6.TabIndex = 6
        Me.SimpleButton6.Text = "Cancela"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.RadioGroup1)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(532, 67)
        Me.GroupControl7.TabIndex = 9
        Me.GroupControl7.Text = "Data da Operação"
        Me.GroupControl7.Visible = False
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup1.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup1.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Usar Data do Caixa"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Manter Data do Lançamento")})
        Me.RadioGroup1.Size = New System.Drawing.Size(528, 43)
        Me.RadioGroup1.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.cmdMaisCaixas)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(616, 71)
        Me.PanelControl1.TabIndex = 10
        '
        'cmdMaisCaixas
        '
        Me.cmdMaisCaixas.Appearance.Options.UseTextOptions = True
        Me.cmdMaisCaixas.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdMaisCaixas.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdMaisCaixas.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdMaisCaixas.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdMaisCaixas.Location = New System.Drawing.Point(534, 2)
        Me.cmdMaisCaixas.Name = "cmdMaisCaixas"
        Me.cmdMaisCaixas.Size = New System.Drawing.Size(80, 67)
        Me.cmdMaisCaixas.TabIndex = 10
        Me.cmdMaisCaixas.Text = "Mais Caixas"
        '
        'frmMovimentoFinanceiroTransferirCaixa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(616, 630)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMovimentoFinanceiroTransferirCaixa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transferir Operação para outro caixa"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendacaixaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendacaixastatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldtabre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhrabre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtfecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhrfecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_usuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colestacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdMaisCaixas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents UsuarioBindingSource As BindingSource
    Friend WithEvents DsApoio As dsApoio
    Friend WithEvents VendacaixastatusBindingSource As BindingSource
    Friend WithEvents DsCaixa As dsCaixa
    Friend WithEvents VendacaixaBindingSource As BindingSource
End Class
End Namespace
