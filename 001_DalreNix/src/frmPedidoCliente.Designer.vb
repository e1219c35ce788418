Namespace DalreNix
Partial Class frmPedidoCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ButtonImageOptions3 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPedidoCliente))
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim Format0 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim Format1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldesconto_v = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraLateral = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoto = New DevExpress.XtraEditors.GroupControl()
        Me.pctFoto = New System.Windows.Forms.PictureBox()
        Me.lblFoto = New DevExpress.XtraEditors.LabelControl()
        Me.fraLordaNor = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.fraVale = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.fraProduto = New DevExpress.XtraEditors.GroupControl()
        Me.chkAtacado = New DevExpress.XtraEditors.CheckEdit()
        Me.spQtd = New DevExpress.XtraEditors.SpinEdit()
        Me.txtProduto = New DevExpress.XtraEditors.TextEdit()
        Me.chkCompletar = New DevExpress.XtraEditors.CheckEdit()
        Me.cmdIncluirProduto = New DevExpress.XtraEditors.SimpleButton()
        Me.fraNomeCliente = New DevExpress.XtraEditors.GroupControl()
        Me.cmdCadastroCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCliente = New DevExpress.XtraEditors.TextEdit()
        Me.fraVendedor = New DevExpress.XtraEditors.GroupControl()
        Me.cmbVendedor = New DevExpress.XtraEditors.LookUpEdit()
        Me.VendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVenda = New DalreNix.dsVenda()
        Me.pctLogo710x355 = New System.Windows.Forms.PictureBox()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PedidovendaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colmodelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colprecopadrao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecototal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TileItem8 = New DevExpress.XtraEditors.TileItem()
        Me.lblF11 = New System.Windows.Forms.Label()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRecebaCasa = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCombo = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdConsultaPreco = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.fraLateral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLateral.SuspendLayout()
        CType(Me.fraFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoto.SuspendLayout()
        CType(Me.pctFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLordaNor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLordaNor.SuspendLayout()
        CType(Me.fraVale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVale.SuspendLayout()
        CType(Me.fraProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraProduto.SuspendLayout()
        CType(Me.chkAtacado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spQtd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProduto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCompletar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraNomeCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNomeCliente.SuspendLayout()
        CType(Me.txtCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraVendedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVendedor.SuspendLayout()
        CType(Me.cmbVendedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLogo710x355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PedidovendaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Operação"
        Me.GridColumn1.FieldName = "operacao"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        '
        'colprecoliquido
        '
        Me.colprecoliquido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceCell.Options.UseFont = True
        Me.colprecoliquido.AppearanceCell.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoliquido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoliquido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceHeader.Options.UseFont = True
        Me.colprecoliquido.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoliquido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoliquido.Caption = "Preço Venda"
        Me.colprecoliquido.DisplayFormat.FormatString = "n2"
        Me.colprecoliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoliquido.FieldName = "precovenda"
        Me.colprecoliquido.Name = "colprecoliquido"
        Me.colprecoliquido.OptionsColumn.AllowEdit = False
        Me.colprecoliquido.OptionsColumn.AllowFocus = False
        Me.colprecoliquido.OptionsFilter.AllowAutoFilter = False
        Me.colprecoliquido.OptionsFilter.AllowFilter = False
        Me.colprecoliquido.Visible = True
        Me.colprecoliquido.VisibleIndex = 5
        Me.colprecoliquido.Width = 69
        '
        'coldesconto_v
        '
        Me.coldesconto_v.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldesconto_v.AppearanceCell.Options.UseFont = True
        Me.coldesconto_v.AppearanceCell.Options.UseTextOptions = True
        Me.coldesconto_v.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldesconto_v.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldesconto_v.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldesconto_v.AppearanceHeader.Options.UseFont = True
        Me.coldesconto_v.AppearanceHeader.Options.UseTextOptions = True
        Me.coldesconto_v.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldesconto_v.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldesconto_v.Caption = "Desconto R$"
        Me.coldesconto_v.DisplayFormat.FormatString = "n2"
        Me.coldesconto_v.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldesconto_v.FieldName = "desconto"
        Me.coldesconto_v.Name = "coldesconto_v"
        Me.coldesconto_v.OptionsColumn.AllowEdit = False
        Me.coldesconto_v.OptionsColumn.AllowFocus = False
        Me.coldesconto_v.OptionsFilter.AllowAutoFilter = False
        Me.coldesconto_v.OptionsFilter.AllowFilter = False
        '
        'fraLateral
        '
        Me.fraLateral.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraLateral.Controls.Add(Me.fraFoto)
        Me.fraLateral.Controls.Add(Me.fraLordaNor)
        Me.fraLateral.Controls.Add(Me.fraVale)
        Me.fraLateral.Controls.Add(Me.fraProduto)
        Me.fraLateral.Controls.Add(Me.fraNomeCliente)
        Me.fraLateral.Controls.Add(Me.fraVendedor)
        Me.fraLateral.Controls.Add(Me.pctLogo710x355)
        Me.fraLateral.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraLateral.Location = New System.Drawing.Point(0, 0)
        Me.fraLateral.Name = "fraLateral"
        Me.fraLateral.Size = New System.Drawing.Size(260, 685)
        Me.fraLateral.TabIndex = 0
        '
        'fraFoto
        '
        Me.fraFoto.Controls.Add(Me.pctFoto)
        Me.fraFoto.Controls.Add(Me.lblFoto)
        Me.fraFoto.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFoto.Location = New System.Drawing.Point(0, 407)
        Me.fraFoto.Name = "fraFoto"
        Me.fraFoto.Size = New System.Drawing.Size(260, 237)
        Me.fraFoto.TabIndex = 61
        Me.fraFoto.Text = "Último Produto Inserido"
        '
        'pctFoto
        '
        Me.pctFoto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pctFoto.Location = New System.Drawing.Point(2, 48)
        Me.pctFoto.Name = "pctFoto"
        Me.pctFoto.Size = New System.Drawing.Size(256, 187)
        Me.pctFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctFoto.TabIndex = 60
        Me.pctFoto.TabStop = False
        '
        'lblFoto
        '
        Me.lblFoto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFoto.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFoto.Location = New System.Drawing.Point(2, 22)
        Me.lblFoto.Name = "lblFoto"
        Me.lblFoto.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblFoto.Size = New System.Drawing.Size(256, 26)
        Me.lblFoto.TabIndex = 0
        '
        'fraLordaNor
        '
        Me.fraLordaNor.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraLordaNor.Appearance.Options.UseBackColor = True
        Me.fraLordaNor.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraLordaNor.Controls.Add(Me.LabelControl1)
        Me.fraLordaNor.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraLordaNor.Location = New System.Drawing.Point(0, 655)
        Me.fraLordaNor.Name = "fraLordaNor"
        Me.fraLordaNor.Size = New System.Drawing.Size(260, 30)
        Me.fraLordaNor.TabIndex = 40
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(260, 30)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Software LORDANOR"
        '
        'fraVale
        '
        Me.fraVale.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.fraVale.Appearance.Options.UseBackColor = True
        Me.fraVale.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraVale.Controls.Add(Me.LabelControl2)
        Me.fraVale.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraVale.Location = New System.Drawing.Point(0, 370)
        Me.fraVale.Name = "fraVale"
        Me.fraVale.Size = New System.Drawing.Size(260, 37)
        Me.fraVale.TabIndex = 44
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(260, 37)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "VALE MERCADORIA"
        '
        'fraProduto
        '
        Me.fraProduto.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProduto.AppearanceCaption.Options.UseFont = True
        Me.fraProduto.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.fraProduto.Controls.Add(Me.chkAtacado)
        Me.fraProduto.Controls.Add(Me.spQtd)
        Me.fraProduto.Controls.Add(Me.txtProduto)
        Me.fraProduto.Controls.Add(Me.chkCompletar)
        Me.fraProduto.Controls.Add(Me.cmdIncluirProduto)
        ButtonImageOptions3.Image = My.Resources.Resources.lupa16
        ButtonImageOptions3.SvgImage = CType(resources.GetObject("ButtonImageOptions3.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.fraProduto.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Buscar", True, ButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraProduto.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraProduto.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraProduto.Location = New System.Drawing.Point(0, 270)
        Me.fraProduto.Name = "fraProduto"
        Me.fraProduto.Size = New System.Drawing.Size(260, 100)
        Me.fraProduto.TabIndex = 2
        Me.fraProduto.Text = "Produto"
        '
        'chkAtacado
        '
        Me.chkAtacado.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkAtacado.Location = New System.Drawing.Point(5, 75)
        Me.chkAtacado.Name = "chkAtacado"
        Me.chkAtacado.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAtacado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chkAtacado.Properties.Caption = "Usar preço de Atacado"
        Me.chkAtacado.Size = New System.Drawing.Size(157, 20)
        Me.chkAtacado.TabIndex = 43
        '
        'spQtd
        '
        Me.spQtd.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spQtd.Location = New System.Drawing.Point(169, 44)
        Me.spQtd.Name = "spQtd"
        Me.spQtd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spQtd.Properties.Appearance.Options.UseFont = True
        Me.spQtd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spQtd.Properties.DisplayFormat.FormatString = "n0"
        Me.spQtd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spQtd.Properties.EditFormat.FormatString = "n0"
        Me.spQtd.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spQtd.Properties.Mask.EditMask = "n0"
        Me.spQtd.Properties.MaxLength = 2
        Me.spQtd.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spQtd.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spQtd.Size = New System.Drawing.Size(43, 30)
        Me.spQtd.TabIndex = 1
        '
        'txtProduto
        '
        Me.txtProduto.EditValue = ""
        Me.txtProduto.Location = New System.Drawing.Point(6, 44)
        Me.txtProduto.Name = "txtProduto"
        Me.txtProduto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtProduto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProduto.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtProduto.Properties.Appearance.Options.UseBackColor = True
        Me.txtProduto.Properties.Appearance.Options.UseFont = True
        Me.txtProduto.Properties.Appearance.Options.UseForeColor = True
        Me.txtProduto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProduto.Properties.MaxLength = 16
        Me.txtProduto.Size = New System.Drawing.Size(157, 30)
        Me.txtProduto.TabIndex = 0
        '
        'chkCompletar
        '
        Me.chkCompletar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkCompletar.Location = New System.Drawing.Point(169, 76)
        Me.chkCompletar.Name = "chkCompletar"
        Me.chkCompletar.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCompletar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chkCompletar.Properties.Caption = "Completar com Zeros"
        Me.chkCompletar.Size = New System.Drawing.Size(71, 20)
        Me.chkCompletar.TabIndex = 42
        Me.chkCompletar.Visible = False
        '
        'cmdIncluirProduto
        '
        Me.cmdIncluirProduto.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluirProduto.Appearance.Options.UseFont = True
        Me.cmdIncluirProduto.Appearance.Options.UseTextOptions = True
        Me.cmdIncluirProduto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluirProduto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdIncluirProduto.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdIncluirProduto.ImageOptions.SvgImage = CType(resources.GetObject("cmdIncluirProduto.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdIncluirProduto.Location = New System.Drawing.Point(218, 40)
        Me.cmdIncluirProduto.Name = "cmdIncluirProduto"
        Me.cmdIncluirProduto.Size = New System.Drawing.Size(36, 36)
        Me.cmdIncluirProduto.TabIndex = 2
        '
        'fraNomeCliente
        '
        Me.fraNomeCliente.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNomeCliente.AppearanceCaption.Options.UseFont = True
        Me.fraNomeCliente.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.fraNomeCliente.Controls.Add(Me.cmdCadastroCliente)
        Me.fraNomeCliente.Controls.Add(Me.txtCliente)
        ButtonImageOptions1.SvgImage = CType(resources.GetObject("ButtonImageOptions1.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.fraNomeCliente.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Limpar", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraNomeCliente.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraNomeCliente.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraNomeCliente.Location = New System.Drawing.Point(0, 188)
        Me.fraNomeCliente.Name = "fraNomeCliente"
        Me.fraNomeCliente.Size = New System.Drawing.Size(260, 82)
        Me.fraNomeCliente.TabIndex = 1
        Me.fraNomeCliente.Text = "Cliente"
        '
        'cmdCadastroCliente
        '
        Me.cmdCadastroCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCadastroCliente.Appearance.Options.UseFont = True
        Me.cmdCadastroCliente.Appearance.Options.UseTextOptions = True
        Me.cmdCadastroCliente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdCadastroCliente.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdCadastroCliente.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdCadastroCliente.ImageOptions.SvgImage = CType(resources.GetObject("cmdCadastroCliente.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCadastroCliente.Location = New System.Drawing.Point(218, 40)
        Me.cmdCadastroCliente.Name = "cmdCadastroCliente"
        Me.cmdCadastroCliente.Size = New System.Drawing.Size(36, 36)
        Me.cmdCadastroCliente.TabIndex = 1
        '
        'txtCliente
        '
        Me.txtCliente.EditValue = ""
        Me.txtCliente.Location = New System.Drawing.Point(6, 44)
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCliente.Properties.Appearance.Options.UseFont = True
        Me.txtCliente.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCliente.Properties.MaxLength = 20
        Me.txtCliente.Size = New System.Drawing.Size(206, 28)
        Me.txtCliente.TabIndex = 0
        '
        'fraVendedor
        '
        Me.fraVendedor.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraVendedor.AppearanceCaption.Options.UseFont = True
        Me.fraVendedor.Controls.Add(Me.cmbVendedor)
        Me.fraVendedor.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraVendedor.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraVendedor.Location = New System.Drawing.Point(0, 130)
        Me.fraVendedor.Name = "fraVendedor"
        Me.fraVendedor.Size = New System.Drawing.Size(260, 58)
        Me.fraVendedor.TabIndex = 0
        Me.fraVendedor.Text = "Vendedor"
        '
        'cmbVendedor
        '
        Me.cmbVendedor.EnterMoveNextControl = True
        Me.cmbVendedor.Location = New System.Drawing.Point(5, 25)
        Me.cmbVendedor.Name = "cmbVendedor"
        Me.cmbVendedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVendedor.Properties.Appearance.Options.UseFont = True
        Me.cmbVendedor.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVendedor.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbVendedor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbVendedor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Vendedor", 88, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbVendedor.Properties.DataSource = Me.VendedorBindingSource
        Me.cmbVendedor.Properties.DisplayMember = "descricao"
        Me.cmbVendedor.Properties.DropDownRows = 12
        Me.cmbVendedor.Properties.NullText = ""
        Me.cmbVendedor.Properties.ValueMember = "codigo"
        Me.cmbVendedor.Size = New System.Drawing.Size(249, 28)
        Me.cmbVendedor.TabIndex = 0
        '
        'VendedorBindingSource
        '
        Me.VendedorBindingSource.DataMember = "vendedor"
        Me.VendedorBindingSource.DataSource = Me.DsVenda
        '
        'DsVenda
        '
        Me.DsVenda.DataSetName = "dsVenda"
        Me.DsVenda.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pctLogo710x355
        '
        Me.pctLogo710x355.Dock = System.Windows.Forms.DockStyle.Top
        Me.pctLogo710x355.Location = New System.Drawing.Point(0, 0)
        Me.pctLogo710x355.Name = "pctLogo710x355"
        Me.pctLogo710x355.Size = New System.Drawing.Size(260, 130)
        Me.pctLogo710x355.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctLogo710x355.TabIndex = 59
        Me.pctLogo710x355.TabStop = False
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PedidovendaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 129)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemSpinEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(834, 554)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PedidovendaBindingSource
        '
        Me.PedidovendaBindingSource.DataMember = "pedidovenda"
        Me.PedidovendaBindingSource.DataSource = Me.DsVenda
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodigo, Me.colmodelo, Me.colcor, Me.colqtde, Me.colprecopadrao, Me.coldesconto_v, Me.colprecoliquido, Me.colprecototal, Me.GridColumn1, Me.GridColumn2})
        Format0.ApplyToRow = True
        Format0.Column = Me.GridColumn1
        Format0.Name = "Format0"
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "E"
        Format0.Rule = FormatConditionRuleValue1
        Format1.Column = Me.colprecoliquido
        Format1.ColumnApplyTo = Me.colprecoliquido
        Format1.Name = "Format1"
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue2.Expression = "[precovenda] <> [preco]"
        Format1.Rule = FormatConditionRuleValue2
        Me.GridView1.FormatRules.Add(Format0)
        Me.GridView1.FormatRules.Add(Format1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 30
        '
        'colcodigo
        '
        Me.colcodigo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigo.AppearanceCell.Options.UseFont = True
        Me.colcodigo.AppearanceCell.Options.UseTextOptions = True
        Me.colcodigo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodigo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodigo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigo.AppearanceHeader.Options.UseFont = True
        Me.colcodigo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodigo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodigo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodigo.Caption = "Código"
        Me.colcodigo.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcodigo.FieldName = "codigo"
        Me.colcodigo.Name = "colcodigo"
        Me.colcodigo.OptionsColumn.AllowEdit = False
        Me.colcodigo.OptionsColumn.AllowFocus = False
        Me.colcodigo.OptionsFilter.AllowAutoFilter = False
        Me.colcodigo.OptionsFilter.AllowFilter = False
        Me.colcodigo.Visible = True
        Me.colcodigo.VisibleIndex = 0
        Me.colcodigo.Width = 102
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colmodelo
        '
        Me.colmodelo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo.AppearanceCell.Options.UseFont = True
        Me.colmodelo.AppearanceCell.Options.UseTextOptions = True
        Me.colmodelo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmodelo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmodelo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo.AppearanceHeader.Options.UseFont = True
        Me.colmodelo.AppearanceHeader.Options.UseTextOptions = True
        Me.colmodelo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmodelo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmodelo.Caption = "Descrição"
        Me.colmodelo.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colmodelo.FieldName = "descricao"
        Me.colmodelo.Name = "colmodelo"
        Me.colmodelo.OptionsColumn.AllowEdit = False
        Me.colmodelo.OptionsColumn.AllowFocus = False
        Me.colmodelo.OptionsFilter.AllowAutoFilter = False
        Me.colmodelo.OptionsFilter.AllowFilter = False
        Me.colmodelo.Visible = True
        Me.colmodelo.VisibleIndex = 1
        Me.colmodelo.Width = 211
        '
        'colcor
        '
        Me.colcor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor.AppearanceCell.Options.UseFont = True
        Me.colcor.AppearanceCell.Options.UseTextOptions = True
        Me.colcor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor.AppearanceHeader.Options.UseFont = True
        Me.colcor.AppearanceHeader.Options.UseTextOptions = True
        Me.colcor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcor.Caption = "Cor/Tamanho"
        Me.colcor.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcor.FieldName = "cortamanho"
        Me.colcor.Name = "colcor"
        Me.colcor.OptionsColumn.AllowEdit = False
        Me.colcor.OptionsColumn.AllowFocus = False
        Me.colcor.OptionsFilter.AllowAutoFilter = False
        Me.colcor.OptionsFilter.AllowFilter = False
        Me.colcor.Visible = True
        Me.colcor.VisibleIndex = 2
        Me.colcor.Width = 108
        '
        'colqtde
        '
        Me.colqtde.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceCell.Options.UseFont = True
        Me.colqtde.AppearanceCell.Options.UseTextOptions = True
        Me.colqtde.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtde.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtde.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceHeader.Options.UseFont = True
        Me.colqtde.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtde.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtde.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtde.Caption = "Qtd."
        Me.colqtde.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colqtde.DisplayFormat.FormatString = "n0"
        Me.colqtde.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtde.FieldName = "qtd"
        Me.colqtde.Name = "colqtde"
        Me.colqtde.OptionsColumn.AllowEdit = False
        Me.colqtde.OptionsColumn.AllowFocus = False
        Me.colqtde.OptionsFilter.AllowAutoFilter = False
        Me.colqtde.OptionsFilter.AllowFilter = False
        Me.colqtde.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtd", "{0:n0}")})
        Me.colqtde.Visible = True
        Me.colqtde.VisibleIndex = 3
        Me.colqtde.Width = 53
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.EditFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemSpinEdit1.MaxLength = 2
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'colprecopadrao
        '
        Me.colprecopadrao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecopadrao.AppearanceCell.Options.UseFont = True
        Me.colprecopadrao.AppearanceCell.Options.UseTextOptions = True
        Me.colprecopadrao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecopadrao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecopadrao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecopadrao.AppearanceHeader.Options.UseFont = True
        Me.colprecopadrao.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecopadrao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecopadrao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecopadrao.Caption = "Preço"
        Me.colprecopadrao.DisplayFormat.FormatString = "n2"
        Me.colprecopadrao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecopadrao.FieldName = "preco"
        Me.colprecopadrao.Name = "colprecopadrao"
        Me.colprecopadrao.OptionsColumn.AllowEdit = False
        Me.colprecopadrao.OptionsColumn.AllowFocus = False
        Me.colprecopadrao.OptionsFilter.AllowAutoFilter = False
        Me.colprecopadrao.OptionsFilter.AllowFilter = False
        Me.colprecopadrao.Visible = True
        Me.colprecopadrao.VisibleIndex = 4
        Me.colprecopadrao.Width = 74
        '
        'colprecototal
        '
        Me.colprecototal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecototal.AppearanceCell.Options.UseFont = True
        Me.colprecototal.AppearanceCell.Options.UseTextOptions = True
        Me.colprecototal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecototal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecototal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecototal.AppearanceHeader.Options.UseFont = True
        Me.colprecototal.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecototal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecototal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecototal.Caption = "Total"
        Me.colprecototal.DisplayFormat.FormatString = "n2"
        Me.colprecototal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecototal.FieldName = "colprecototal"
        Me.colprecototal.Name = "colprecototal"
        Me.colprecototal.OptionsColumn.AllowEdit = False
        Me.colprecototal.OptionsColumn.AllowFocus = False
        Me.colprecototal.OptionsFilter.AllowAutoFilter = False
        Me.colprecototal.OptionsFilter.AllowFilter = False
        Me.colprecototal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "colprecototal", "{0:n2}")})
        Me.colprecototal.UnboundExpression = "[qtd] * [precovenda]"
        Me.colprecototal.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.colprecototal.Visible = True
        Me.colprecototal.VisibleIndex = 6
        Me.colprecototal.Width = 91
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "#ID Combo"
        Me.GridColumn2.FieldName = "IDCombo"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        '
        'TileItem8
        '
        TileItemElement1.Text = "TileItem8"
        Me.TileItem8.Elements.Add(TileItemElement1)
        Me.TileItem8.Id = 13
        Me.TileItem8.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.TileItem8.Name = "TileItem8"
        '
        'lblF11
        '
        Me.lblF11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblF11.AutoSize = True
        Me.lblF11.BackColor = System.Drawing.Color.Transparent
        Me.lblF11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF11.Location = New System.Drawing.Point(264, 662)
        Me.lblF11.Name = "lblF11"
        Me.lblF11.Size = New System.Drawing.Size(27, 11)
        Me.lblF11.TabIndex = 44
        Me.lblF11.Text = "(F11)"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.cmdRecebaCasa, Me.cmdCombo, Me.cmdConsultaPreco})
        Me.RibbonControl1.Location = New System.Drawing.Point(2, 2)
        Me.RibbonControl1.MaxItemId = 19
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemTextEdit1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(834, 127)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Vendedor"
        Me.BarEditItem1.Edit = Me.RepositoryItemLookUpEdit1
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.VendedorBindingSource
        Me.RepositoryItemLookUpEdit1.DropDownRows = 12
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "Cliente"
        Me.BarEditItem2.CaptionAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem2.Edit = Me.chkAtacado.Properties
        Me.BarEditItem2.Id = 2
        Me.BarEditItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Salvar Pedido"
        Me.BarButtonItem1.Id = 3
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Troca"
        Me.BarButtonItem2.Id = 4
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Desconto"
        Me.BarButtonItem3.Id = 5
        Me.BarButtonItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 6
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Excluir Item"
        Me.BarButtonItem5.Id = 7
        Me.BarButtonItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Correções"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Limpar Desconto"
        Me.BarButtonItem6.Id = 9
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Alterar Valor"
        Me.BarButtonItem7.Id = 10
        Me.BarButtonItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Zerar Valor"
        Me.BarButtonItem8.Id = 11
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Trocar Vendedor"
        Me.BarButtonItem9.Id = 12
        Me.BarButtonItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Fotos"
        Me.BarButtonItem10.Id = 13
        Me.BarButtonItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Brinde"
        Me.BarButtonItem11.Id = 14
        Me.BarButtonItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Sair"
        Me.BarButtonItem12.Id = 15
        Me.BarButtonItem12.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        Me.BarButtonItem12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdRecebaCasa
        '
        Me.cmdRecebaCasa.Caption = "Receba em Casa"
        Me.cmdRecebaCasa.Id = 16
        Me.cmdRecebaCasa.ImageOptions.SvgImage = CType(resources.GetObject("cmdRecebaCasa.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRecebaCasa.Name = "cmdRecebaCasa"
        Me.cmdRecebaCasa.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdCombo
        '
        Me.cmdCombo.Caption = "Combo"
        Me.cmdCombo.Id = 17
        Me.cmdCombo.ImageOptions.SvgImage = CType(resources.GetObject("cmdCombo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCombo.Name = "cmdCombo"
        Me.cmdCombo.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdConsultaPreco
        '
        Me.cmdConsultaPreco.Caption = "Consulta Preço"
        Me.cmdConsultaPreco.Id = 18
        Me.cmdConsultaPreco.ImageOptions.SvgImage = CType(resources.GetObject("cmdConsultaPreco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConsultaPreco.Name = "cmdConsultaPreco"
        Me.cmdConsultaPreco.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup7, Me.RibbonPageGroup6})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarSubItem1)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.cmdConsultaPreco)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.cmdCombo)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Promoção"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.cmdRecebaCasa)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.RibbonControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(260, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(838, 685)
        Me.PanelControl1.TabIndex = 45
        '
        'frmPedidoCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 685)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.lblF11)
        Me.Controls.Add(Me.fraLateral)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.Name = "frmPedidoCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pedido de Venda"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.fraLateral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLateral.ResumeLayout(False)
        CType(Me.fraFoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoto.ResumeLayout(False)
        CType(Me.pctFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLordaNor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLordaNor.ResumeLayout(False)
        CType(Me.fraVale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVale.ResumeLayout(False)
        CType(Me.fraProduto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraProduto.ResumeLayout(False)
        CType(Me.chkAtacado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spQtd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProduto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCompletar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraNomeCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNomeCliente.ResumeLayout(False)
        CType(Me.txtCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraVendedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVendedor.ResumeLayout(False)
        CType(Me.cmbVendedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLogo710x355, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PedidovendaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
