Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReceberDetalhesCompleto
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
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReceberDetalhesCompleto))
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.fraNumeroNF = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit1 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSerie = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNota = New DevExpress.XtraEditors.TextEdit()
        Me.lblDataRecebimento = New DevExpress.XtraEditors.LabelControl()
        Me.fraNCM = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.ModelosncmBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecebimento = New DalreNix.dsRecebimento()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.fraCNPJ = New DevExpress.XtraEditors.GroupControl()
        Me.cmbFornecedor = New DevExpress.XtraEditors.LookUpEdit()
        Me.CnpjfornecedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.tilPrincipal = New DevExpress.XtraEditors.TileControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.tilCConfirmar = New DevExpress.XtraEditors.TileItem()
        Me.tilAlterarData = New DevExpress.XtraEditors.TileItem()
        Me.tilCancelar = New DevExpress.XtraEditors.TileItem()
        Me.fraHoje = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.lblFornecedor = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.lblPedido = New DevExpress.XtraEditors.LabelControl()
        Me.fraChaveAcesso = New DevExpress.XtraEditors.GroupControl()
        Me.cmdValidarChave = New DevExpress.XtraEditors.SimpleButton()
        Me.txtChaveAcesso = New DevExpress.XtraEditors.TextEdit()
        CType(Me.fraNumeroNF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNumeroNF.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtNota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraNCM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNCM.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelosncmBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecebimento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ.SuspendLayout()
        CType(Me.cmbFornecedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CnpjfornecedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.fraHoje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraHoje.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraChaveAcesso.SuspendLayout()
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraNumeroNF
        '
        Me.fraNumeroNF.Controls.Add(Me.GroupControl5)
        Me.fraNumeroNF.Controls.Add(Me.GroupControl3)
        Me.fraNumeroNF.Controls.Add(Me.GroupControl2)
        Me.fraNumeroNF.Controls.Add(Me.GroupControl4)
        Me.fraNumeroNF.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraNumeroNF.Location = New System.Drawing.Point(189, 62)
        Me.fraNumeroNF.Name = "fraNumeroNF"
        Me.fraNumeroNF.Size = New System.Drawing.Size(517, 63)
        Me.fraNumeroNF.TabIndex = 1
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.DateEdit1)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(361, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(154, 59)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Emissão da Nota"
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.EnterMoveNextControl = True
        Me.DateEdit1.Location = New System.Drawing.Point(5, 24)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit1.Size = New System.Drawing.Size(144, 32)
        Me.DateEdit1.TabIndex = 11
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.CalcEdit1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(201, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(160, 59)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Valor da Nota Fiscal"
        '
        'CalcEdit1
        '
        Me.CalcEdit1.EnterMoveNextControl = True
        Me.CalcEdit1.Location = New System.Drawing.Point(5, 24)
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit1.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit1.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.Mask.EditMask = "n2"
        Me.CalcEdit1.Size = New System.Drawing.Size(149, 32)
        Me.CalcEdit1.TabIndex = 9
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.txtSerie)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(136, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(65, 59)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Série"
        '
        'txtSerie
        '
        Me.txtSerie.EditValue = ""
        Me.txtSerie.EnterMoveNextControl = True
        Me.txtSerie.Location = New System.Drawing.Point(5, 24)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Properties.Appearance.Options.UseFont = True
        Me.txtSerie.Properties.Mask.EditMask = "\d+"
        Me.txtSerie.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtSerie.Properties.MaxLength = 3
        Me.txtSerie.Size = New System.Drawing.Size(55, 32)
        Me.txtSerie.TabIndex = 6
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.txtNota)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(134, 59)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Nº da Nota Fiscal"
        '
        'txtNota
        '
        Me.txtNota.EditValue = ""
        Me.txtNota.EnterMoveNextControl = True
        Me.txtNota.Location = New System.Drawing.Point(5, 24)
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNota.Properties.Appearance.Options.UseFont = True
        Me.txtNota.Properties.Mask.EditMask = "\d+"
        Me.txtNota.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtNota.Properties.MaxLength = 9
        Me.txtNota.Size = New System.Drawing.Size(123, 32)
        Me.txtNota.TabIndex = 6
        '
        'lblDataRecebimento
        '
        Me.lblDataRecebimento.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataRecebimento.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDataRecebimento.Appearance.Options.UseFont = True
        Me.lblDataRecebimento.Appearance.Options.UseForeColor = True
        Me.lblDataRecebimento.Appearance.Options.UseTextOptions = True
        Me.lblDataRecebimento.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDataRecebimento.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDataRecebimento.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDataRecebimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDataRecebimento.Location = New System.Drawing.Point(2, 22)
        Me.lblDataRecebimento.Name = "lblDataRecebimento"
        Me.lblDataRecebimento.Size = New System.Drawing.Size(181, 44)
        Me.lblDataRecebimento.TabIndex = 3
        Me.lblDataRecebimento.Text = "HOJE"
        '
        'fraNCM
        '
        Me.fraNCM.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNCM.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraNCM.AppearanceCaption.Options.UseFont = True
        Me.fraNCM.AppearanceCaption.Options.UseForeColor = True
        Me.fraNCM.Controls.Add(Me.GridControl2)
        Me.fraNCM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraNCM.Location = New System.Drawing.Point(189, 183)
        Me.fraNCM.Name = "fraNCM"
        Me.fraNCM.Size = New System.Drawing.Size(517, 271)
        Me.fraNCM.TabIndex = 3
        Me.fraNCM.Text = "Informar NCM"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ModelosncmBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 22)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(513, 247)
        Me.GridControl2.TabIndex = 16
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'ModelosncmBindingSource
        '
        Me.ModelosncmBindingSource.DataMember = "modelos_ncm"
        Me.ModelosncmBindingSource.DataSource = Me.DsRecebimento
        '
        'DsRecebimento
        '
        Me.DsRecebimento.DataSetName = "dsRecebimento"
        Me.DsRecebimento.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.GroupFooter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupFooter.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.ColumnPanelRowHeight = 30
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn6})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupRowHeight = 25
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Referência/Modelo"
        Me.GridColumn4.FieldName = "descricao"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 263
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.Caption = "NCM"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn6.FieldName = "ncm"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn6.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn6.OptionsFilter.AllowFilter = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 141
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "\d\d\d\d\d\d\d\d"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.MaxLength = 8
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'fraCNPJ
        '
        Me.fraCNPJ.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCNPJ.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ.AppearanceCaption.Options.UseForeColor = True
        Me.fraCNPJ.Controls.Add(Me.cmbFornecedor)
        Me.fraCNPJ.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCNPJ.Location = New System.Drawing.Point(189, 125)
        Me.fraCNPJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCNPJ.Name = "fraCNPJ"
        Me.fraCNPJ.Size = New System.Drawing.Size(517, 58)
        Me.fraCNPJ.TabIndex = 2
        Me.fraCNPJ.Text = "Identificação do Fornecedor (Conforme Nota Fiscal)"
        '
        'cmbFornecedor
        '
        Me.cmbFornecedor.Location = New System.Drawing.Point(7, 26)
        Me.cmbFornecedor.Name = "cmbFornecedor"
        Me.cmbFornecedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFornecedor.Properties.Appearance.Options.UseFont = True
        Me.cmbFornecedor.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFornecedor.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbFornecedor.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFornecedor.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cmbFornecedor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFornecedor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cnpj", "CNPJ", 150, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("razao", "Razão Social", 300, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbFornecedor.Properties.DataSource = Me.CnpjfornecedorBindingSource
        Me.cmbFornecedor.Properties.DisplayMember = "razao"
        Me.cmbFornecedor.Properties.NullText = "Selecione o Fornecedor"
        Me.cmbFornecedor.Properties.ValueMember = "chave"
        Me.cmbFornecedor.Size = New System.Drawing.Size(502, 28)
        Me.cmbFornecedor.TabIndex = 3
        '
        'CnpjfornecedorBindingSource
        '
        Me.CnpjfornecedorBindingSource.DataMember = "cnpjfornecedor"
        Me.CnpjfornecedorBindingSource.DataSource = Me.DsRecebimento
        '
        'PanelControl4
        '
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(200, 100)
        Me.PanelControl4.TabIndex = 0
        '
        'tilPrincipal
        '
        Me.tilPrincipal.AllowDrag = False
        Me.tilPrincipal.AllowItemHover = True
        Me.tilPrincipal.AppearanceItem.Hovered.BackColor = System.Drawing.Color.LightGray
        Me.tilPrincipal.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilPrincipal.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.tilPrincipal.AppearanceItem.Hovered.Options.UseFont = True
        Me.tilPrincipal.AppearanceItem.Normal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tilPrincipal.AppearanceItem.Normal.BorderColor = System.Drawing.Color.DarkGray
        Me.tilPrincipal.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilPrincipal.AppearanceItem.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseBackColor = True
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseFont = True
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseForeColor = True
        Me.tilPrincipal.AppearanceItem.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilPrincipal.AppearanceItem.Pressed.Options.UseFont = True
        Me.tilPrincipal.AppearanceItem.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilPrincipal.AppearanceItem.Selected.Options.UseFont = True
        Me.tilPrincipal.ColumnCount = 3
        Me.tilPrincipal.Cursor = System.Windows.Forms.Cursors.Default
        Me.tilPrincipal.Dock = System.Windows.Forms.DockStyle.Top
        Me.tilPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.tilPrincipal.Name = "tilPrincipal"
        Me.tilPrincipal.Size = New System.Drawing.Size(240, 150)
        Me.tilPrincipal.TabIndex = 0
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.TileControl1)
        Me.PanelControl5.Controls.Add(Me.fraHoje)
        Me.PanelControl5.Controls.Add(Me.GroupControl7)
        Me.PanelControl5.Controls.Add(Me.GroupControl8)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(189, 454)
        Me.PanelControl5.TabIndex = 4
        '
        'TileControl1
        '
        Me.TileControl1.AllowDrag = False
        Me.TileControl1.AllowItemHover = True
        Me.TileControl1.AppearanceItem.Hovered.BackColor = System.Drawing.Color.LightGray
        Me.TileControl1.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileControl1.AppearanceItem.Hovered.Options.UseTextOptions = True
        Me.TileControl1.AppearanceItem.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TileControl1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.DarkGray
        Me.TileControl1.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceItem.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseFont = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseForeColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.TileControl1.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TileControl1.AppearanceItem.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceItem.Pressed.Options.UseFont = True
        Me.TileControl1.AppearanceItem.Pressed.Options.UseTextOptions = True
        Me.TileControl1.AppearanceItem.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TileControl1.AppearanceItem.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceItem.Selected.Options.UseFont = True
        Me.TileControl1.AppearanceItem.Selected.Options.UseTextOptions = True
        Me.TileControl1.AppearanceItem.Selected.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TileControl1.ColumnCount = 3
        Me.TileControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TileControl1.Groups.Add(Me.TileGroup1)
        Me.TileControl1.IndentBetweenItems = 5
        Me.TileControl1.ItemSize = 85
        Me.TileControl1.Location = New System.Drawing.Point(2, 199)
        Me.TileControl1.MaxId = 38
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.OptionsAdaptiveLayout.ItemMinSize = New System.Drawing.Size(75, 75)
        Me.TileControl1.OptionsLayout.RestoreTileContent = False
        Me.TileControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.TileControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TileControl1.Size = New System.Drawing.Size(185, 200)
        Me.TileControl1.TabIndex = 0
        Me.TileControl1.Text = "TileControl2"
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.tilCConfirmar)
        Me.TileGroup1.Items.Add(Me.tilAlterarData)
        Me.TileGroup1.Items.Add(Me.tilCancelar)
        Me.TileGroup1.Name = "TileGroup1"
        '
        'tilCConfirmar
        '
        Me.tilCConfirmar.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilCConfirmar.AppearanceItem.Hovered.Options.UseFont = True
        Me.tilCConfirmar.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilCConfirmar.AppearanceItem.Normal.Options.UseFont = True
        Me.tilCConfirmar.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.tilCConfirmar.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tilCConfirmar.AppearanceItem.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilCConfirmar.AppearanceItem.Pressed.Options.UseFont = True
        Me.tilCConfirmar.AppearanceItem.Selected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilCConfirmar.AppearanceItem.Selected.Options.UseFont = True
        TileItemElement2.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement2.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement2.Text = "Confirmar"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.tilCConfirmar.Elements.Add(TileItemElement2)
        Me.tilCConfirmar.Id = 15
        Me.tilCConfirmar.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.tilCConfirmar.Name = "tilCConfirmar"
        Me.tilCConfirmar.Tag = "20"
        '
        'tilAlterarData
        '
        TileItemElement3.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement3.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage1"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement3.Text = "Alterar Data"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.tilAlterarData.Elements.Add(TileItemElement3)
        Me.tilAlterarData.Id = 36
        Me.tilAlterarData.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.tilAlterarData.Name = "tilAlterarData"
        '
        'tilCancelar
        '
        TileItemElement4.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement4.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage2"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement4.Text = "Cancelar"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.tilCancelar.Elements.Add(TileItemElement4)
        Me.tilCancelar.Id = 37
        Me.tilCancelar.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.tilCancelar.Name = "tilCancelar"
        '
        'fraHoje
        '
        Me.fraHoje.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraHoje.AppearanceCaption.Options.UseFont = True
        Me.fraHoje.Controls.Add(Me.lblDataRecebimento)
        Me.fraHoje.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraHoje.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraHoje.Location = New System.Drawing.Point(2, 131)
        Me.fraHoje.Name = "fraHoje"
        Me.fraHoje.Size = New System.Drawing.Size(185, 68)
        Me.fraHoje.TabIndex = 2
        Me.fraHoje.Text = "Data do Recebimento"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.lblFornecedor)
        Me.GroupControl7.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl7.Location = New System.Drawing.Point(2, 63)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(185, 68)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "Fornecedor"
        '
        'lblFornecedor
        '
        Me.lblFornecedor.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFornecedor.Appearance.Options.UseFont = True
        Me.lblFornecedor.Appearance.Options.UseTextOptions = True
        Me.lblFornecedor.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFornecedor.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFornecedor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFornecedor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFornecedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFornecedor.Location = New System.Drawing.Point(2, 22)
        Me.lblFornecedor.Name = "lblFornecedor"
        Me.lblFornecedor.Size = New System.Drawing.Size(181, 44)
        Me.lblFornecedor.TabIndex = 30
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.Controls.Add(Me.lblPedido)
        Me.GroupControl8.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl8.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(185, 61)
        Me.GroupControl8.TabIndex = 0
        Me.GroupControl8.Text = "Nº do Pedido"
        '
        'lblPedido
        '
        Me.lblPedido.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPedido.Appearance.Options.UseFont = True
        Me.lblPedido.Appearance.Options.UseTextOptions = True
        Me.lblPedido.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPedido.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPedido.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPedido.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPedido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPedido.Location = New System.Drawing.Point(2, 22)
        Me.lblPedido.Name = "lblPedido"
        Me.lblPedido.Size = New System.Drawing.Size(181, 37)
        Me.lblPedido.TabIndex = 31
        '
        'fraChaveAcesso
        '
        Me.fraChaveAcesso.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraChaveAcesso.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraChaveAcesso.AppearanceCaption.Options.UseFont = True
        Me.fraChaveAcesso.AppearanceCaption.Options.UseForeColor = True
        Me.fraChaveAcesso.Controls.Add(Me.cmdValidarChave)
        Me.fraChaveAcesso.Controls.Add(Me.txtChaveAcesso)
        Me.fraChaveAcesso.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Não Informar", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraChaveAcesso.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraChaveAcesso.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraChaveAcesso.Location = New System.Drawing.Point(189, 0)
        Me.fraChaveAcesso.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraChaveAcesso.Name = "fraChaveAcesso"
        Me.fraChaveAcesso.Size = New System.Drawing.Size(517, 62)
        Me.fraChaveAcesso.TabIndex = 0
        Me.fraChaveAcesso.Text = "Chave de Acesso NFE"
        '
        'cmdValidarChave
        '
        Me.cmdValidarChave.Appearance.Options.UseTextOptions = True
        Me.cmdValidarChave.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdValidarChave.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdValidarChave.Location = New System.Drawing.Point(465, 22)
        Me.cmdValidarChave.Name = "cmdValidarChave"
        Me.cmdValidarChave.Size = New System.Drawing.Size(50, 38)
        Me.cmdValidarChave.TabIndex = 8
        Me.cmdValidarChave.Text = "Validar Chave"
        '
        'txtChaveAcesso
        '
        Me.txtChaveAcesso.EditValue = ""
        Me.txtChaveAcesso.EnterMoveNextControl = True
        Me.txtChaveAcesso.Location = New System.Drawing.Point(7, 25)
        Me.txtChaveAcesso.Name = "txtChaveAcesso"
        Me.txtChaveAcesso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaveAcesso.Properties.Appearance.Options.UseFont = True
        Me.txtChaveAcesso.Properties.Mask.EditMask = "\d+"
        Me.txtChaveAcesso.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtChaveAcesso.Properties.MaxLength = 44
        Me.txtChaveAcesso.Size = New System.Drawing.Size(452, 32)
        Me.txtChaveAcesso.TabIndex = 7
        '
        'frmReceberDetalhesCompleto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 454)
        Me.Controls.Add(Me.fraNCM)
        Me.Controls.Add(Me.fraCNPJ)
        Me.Controls.Add(Me.fraNumeroNF)
        Me.Controls.Add(Me.fraChaveAcesso)
        Me.Controls.Add(Me.PanelControl5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReceberDetalhesCompleto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Receber Pedido"
        CType(Me.fraNumeroNF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNumeroNF.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtNota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraNCM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNCM.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelosncmBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecebimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ.ResumeLayout(False)
        CType(Me.cmbFornecedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CnpjfornecedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.fraHoje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraHoje.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraChaveAcesso.ResumeLayout(False)
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraNumeroNF As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CalcEdit1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraNCM As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ModelosncmBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsRecebimento As DalreNix.dsRecebimento
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents lblDataRecebimento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraCNPJ As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents tilPrincipal As DevExpress.XtraEditors.TileControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents tilCConfirmar As DevExpress.XtraEditors.TileItem
    Friend WithEvents tilAlterarData As DevExpress.XtraEditors.TileItem
    Friend WithEvents tilCancelar As DevExpress.XtraEditors.TileItem
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblFornecedor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPedido As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraHoje As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNota As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraChaveAcesso As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtChaveAcesso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbFornecedor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CnpjfornecedorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSerie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdValidarChave As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
