Namespace DalreNix
Partial Class frmReceberIntegrado
    Inherits DevExpress.XtraEditors.XtraForm
    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  Não o modifique
    'usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReceberIntegrado))
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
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
        Me.fraHoje = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.lblFornecedor = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.lblPedido = New DevExpress.XtraEditors.LabelControl()
        Me.fraChaveAcesso = New DevExpress.XtraEditors.GroupControl()
        Me.cmdValidarChave = New DevExpress.XtraEditors.SimpleButton()
        Me.txtChaveAcesso = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraCamposPagar = New DevExpress.XtraEditors.PanelControl()
        Me.cmdAvancar = New DevExpress.XtraEditors.SimpleButton()
        Me.fra3 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.fra2 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.fra1 = New DevExpress.XtraEditors.GroupControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.lblDivergente = New DevExpress.XtraEditors.LabelControl()
        Me.fraTudo = New DevExpress.XtraEditors.PanelControl()
        Me.fraDuplicatas = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ParcelamentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPagar = New DalreNix.dsPagar()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coltitulo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvloriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblDuplicataLancada = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraNumeroNF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNumeroNF.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.fraHoje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraHoje.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraChaveAcesso.SuspendLayout()
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraCamposPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCamposPagar.SuspendLayout()
        CType(Me.fra3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra3.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fra2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra2.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fra1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra1.SuspendLayout()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraTudo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTudo.SuspendLayout()
        CType(Me.fraDuplicatas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDuplicatas.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParcelamentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        Me.SuspendLayout()
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'fraNumeroNF
        '
        Me.fraNumeroNF.Controls.Add(Me.GroupControl5)
        Me.fraNumeroNF.Controls.Add(Me.GroupControl3)
        Me.fraNumeroNF.Controls.Add(Me.GroupControl2)
        Me.fraNumeroNF.Controls.Add(Me.GroupControl4)
        Me.fraNumeroNF.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraNumeroNF.Location = New System.Drawing.Point(2, 22)
        Me.fraNumeroNF.Name = "fraNumeroNF"
        Me.fraNumeroNF.Size = New System.Drawing.Size(401, 59)
        Me.fraNumeroNF.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.DateEdit1)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(276, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(123, 55)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Emissão da Nota"
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.EnterMoveNextControl = True
        Me.DateEdit1.Location = New System.Drawing.Point(5, 25)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit1.Size = New System.Drawing.Size(113, 28)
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
        Me.GroupControl3.Location = New System.Drawing.Point(163, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(113, 55)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Valor da Nota"
        '
        'CalcEdit1
        '
        Me.CalcEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CalcEdit1.EnterMoveNextControl = True
        Me.CalcEdit1.Location = New System.Drawing.Point(5, 25)
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit1.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.CalcEdit1.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.Mask.EditMask = "n2"
        Me.CalcEdit1.Size = New System.Drawing.Size(102, 28)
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
        Me.GroupControl2.Location = New System.Drawing.Point(106, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(57, 55)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Série"
        '
        'txtSerie
        '
        Me.txtSerie.EditValue = ""
        Me.txtSerie.EnterMoveNextControl = True
        Me.txtSerie.Location = New System.Drawing.Point(5, 25)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Properties.Appearance.Options.UseFont = True
        Me.txtSerie.Properties.Mask.EditMask = "\d+"
        Me.txtSerie.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtSerie.Properties.MaxLength = 3
        Me.txtSerie.Size = New System.Drawing.Size(46, 28)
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
        Me.GroupControl4.Size = New System.Drawing.Size(104, 55)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Nº da Nota"
        '
        'txtNota
        '
        Me.txtNota.EditValue = ""
        Me.txtNota.EnterMoveNextControl = True
        Me.txtNota.Location = New System.Drawing.Point(5, 25)
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNota.Properties.Appearance.Options.UseFont = True
        Me.txtNota.Properties.Mask.EditMask = "\d+"
        Me.txtNota.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtNota.Properties.MaxLength = 9
        Me.txtNota.Size = New System.Drawing.Size(94, 28)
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
        Me.lblDataRecebimento.Size = New System.Drawing.Size(172, 37)
        Me.lblDataRecebimento.TabIndex = 3
        Me.lblDataRecebimento.Text = "HOJE"
        '
        'fraNCM
        '
        Me.fraNCM.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNCM.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraNCM.AppearanceCaption.Options.UseFont = True
        Me.fraNCM.AppearanceCaption.Options.UseForeColor = True
        Me.fraNCM.Controls.Add(Me.GridControl2)
        Me.fraNCM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraNCM.Location = New System.Drawing.Point(2, 138)
        Me.fraNCM.Name = "fraNCM"
        Me.fraNCM.Size = New System.Drawing.Size(401, 206)
        Me.fraNCM.TabIndex = 2
        Me.fraNCM.Text = "NCMs Pendentes"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ModelosncmBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 22)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(397, 182)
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
        Me.GridView2.ColumnPanelRowHeight = 25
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
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Referência/Modelo"
        Me.GridColumn4.FieldName = "descricao"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 263
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.fraCNPJ.Location = New System.Drawing.Point(2, 81)
        Me.fraCNPJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCNPJ.Name = "fraCNPJ"
        Me.fraCNPJ.Size = New System.Drawing.Size(401, 57)
        Me.fraCNPJ.TabIndex = 1
        Me.fraCNPJ.Text = "CNPJ do Fornecedor (Conforme Nota Fiscal)"
        '
        'cmbFornecedor
        '
        Me.cmbFornecedor.EnterMoveNextControl = True
        Me.cmbFornecedor.Location = New System.Drawing.Point(7, 24)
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
        Me.cmbFornecedor.Size = New System.Drawing.Size(387, 28)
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
        'fraHoje
        '
        Me.fraHoje.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraHoje.AppearanceCaption.Options.UseFont = True
        Me.fraHoje.Controls.Add(Me.lblDataRecebimento)
        Me.fraHoje.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Alterar", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraHoje.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraHoje.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraHoje.Location = New System.Drawing.Point(2, 2)
        Me.fraHoje.Name = "fraHoje"
        Me.fraHoje.Size = New System.Drawing.Size(176, 61)
        Me.fraHoje.TabIndex = 2
        Me.fraHoje.Text = "Data Recebimento"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.lblFornecedor)
        Me.GroupControl7.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(291, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(554, 61)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "Fornecedor"
        '
        'lblFornecedor
        '
        Me.lblFornecedor.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFornecedor.Appearance.Options.UseFont = True
        Me.lblFornecedor.Appearance.Options.UseTextOptions = True
        Me.lblFornecedor.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFornecedor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFornecedor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFornecedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFornecedor.Location = New System.Drawing.Point(2, 22)
        Me.lblFornecedor.Name = "lblFornecedor"
        Me.lblFornecedor.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblFornecedor.Size = New System.Drawing.Size(550, 37)
        Me.lblFornecedor.TabIndex = 30
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.Controls.Add(Me.lblPedido)
        Me.GroupControl8.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(178, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(113, 61)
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
        Me.lblPedido.Size = New System.Drawing.Size(109, 37)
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
        Me.fraChaveAcesso.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Não Informar Chave", True, ButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraChaveAcesso.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraChaveAcesso.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraChaveAcesso.Location = New System.Drawing.Point(0, 65)
        Me.fraChaveAcesso.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraChaveAcesso.Name = "fraChaveAcesso"
        Me.fraChaveAcesso.Size = New System.Drawing.Size(847, 62)
        Me.fraChaveAcesso.TabIndex = 1
        Me.fraChaveAcesso.Text = "Chave de Acesso NFE"
        '
        'cmdValidarChave
        '
        Me.cmdValidarChave.Appearance.Options.UseTextOptions = True
        Me.cmdValidarChave.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdValidarChave.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdValidarChave.ImageOptions.SvgImage = CType(resources.GetObject("cmdValidarChave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdValidarChave.Location = New System.Drawing.Point(757, 22)
        Me.cmdValidarChave.Name = "cmdValidarChave"
        Me.cmdValidarChave.Size = New System.Drawing.Size(88, 38)
        Me.cmdValidarChave.TabIndex = 1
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
        Me.txtChaveAcesso.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtChaveAcesso.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtChaveAcesso.Properties.MaskSettings.Set("mask", "\d+")
        Me.txtChaveAcesso.Properties.MaxLength = 44
        Me.txtChaveAcesso.Size = New System.Drawing.Size(744, 32)
        Me.txtChaveAcesso.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.GroupControl8)
        Me.PanelControl1.Controls.Add(Me.fraHoje)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(847, 65)
        Me.PanelControl1.TabIndex = 0
        '
        'fraCamposPagar
        '
        Me.fraCamposPagar.Controls.Add(Me.cmdAvancar)
        Me.fraCamposPagar.Controls.Add(Me.fra3)
        Me.fraCamposPagar.Controls.Add(Me.fra2)
        Me.fraCamposPagar.Controls.Add(Me.fra1)
        Me.fraCamposPagar.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCamposPagar.Location = New System.Drawing.Point(2, 22)
        Me.fraCamposPagar.Name = "fraCamposPagar"
        Me.fraCamposPagar.Size = New System.Drawing.Size(434, 59)
        Me.fraCamposPagar.TabIndex = 0
        '
        'cmdAvancar
        '
        Me.cmdAvancar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAvancar.Appearance.Options.UseFont = True
        Me.cmdAvancar.Appearance.Options.UseTextOptions = True
        Me.cmdAvancar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdAvancar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAvancar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAvancar.ImageOptions.SvgImage = CType(resources.GetObject("cmdAvancar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAvancar.Location = New System.Drawing.Point(386, 11)
        Me.cmdAvancar.Name = "cmdAvancar"
        Me.cmdAvancar.Size = New System.Drawing.Size(42, 42)
        Me.cmdAvancar.TabIndex = 3
        '
        'fra3
        '
        Me.fra3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fra3.AppearanceCaption.Options.UseFont = True
        Me.fra3.AppearanceCaption.Options.UseForeColor = True
        Me.fra3.Controls.Add(Me.TextEdit1)
        Me.fra3.Dock = System.Windows.Forms.DockStyle.Left
        Me.fra3.Location = New System.Drawing.Point(226, 2)
        Me.fra3.Name = "fra3"
        Me.fra3.Size = New System.Drawing.Size(154, 55)
        Me.fra3.TabIndex = 2
        Me.fra3.Text = "Nº  do Primeiro Título"
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = ""
        Me.TextEdit1.EnterMoveNextControl = True
        Me.TextEdit1.Location = New System.Drawing.Point(5, 25)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit1.Properties.MaxLength = 15
        Me.TextEdit1.Size = New System.Drawing.Size(144, 28)
        Me.TextEdit1.TabIndex = 8
        '
        'fra2
        '
        Me.fra2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fra2.AppearanceCaption.Options.UseFont = True
        Me.fra2.AppearanceCaption.Options.UseForeColor = True
        Me.fra2.Controls.Add(Me.SpinEdit1)
        Me.fra2.Dock = System.Windows.Forms.DockStyle.Left
        Me.fra2.Location = New System.Drawing.Point(127, 2)
        Me.fra2.Name = "fra2"
        Me.fra2.Size = New System.Drawing.Size(99, 55)
        Me.fra2.TabIndex = 1
        Me.fra2.Text = "Qtd. Parcelas"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.EnterMoveNextControl = True
        Me.SpinEdit1.Location = New System.Drawing.Point(5, 25)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.SpinEdit1.Properties.Mask.EditMask = "n0"
        Me.SpinEdit1.Properties.MaxLength = 3
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(89, 28)
        Me.SpinEdit1.TabIndex = 6
        '
        'fra1
        '
        Me.fra1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fra1.AppearanceCaption.Options.UseFont = True
        Me.fra1.AppearanceCaption.Options.UseForeColor = True
        Me.fra1.Controls.Add(Me.DateEdit2)
        Me.fra1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fra1.Location = New System.Drawing.Point(2, 2)
        Me.fra1.Name = "fra1"
        Me.fra1.Size = New System.Drawing.Size(125, 55)
        Me.fra1.TabIndex = 0
        Me.fra1.Text = "Vencimento da 1ª"
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.EnterMoveNextControl = True
        Me.DateEdit2.Location = New System.Drawing.Point(5, 25)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.DateEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit2.Size = New System.Drawing.Size(115, 28)
        Me.DateEdit2.TabIndex = 4
        '
        'lblDivergente
        '
        Me.lblDivergente.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.lblDivergente.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivergente.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblDivergente.Appearance.Options.UseBackColor = True
        Me.lblDivergente.Appearance.Options.UseFont = True
        Me.lblDivergente.Appearance.Options.UseForeColor = True
        Me.lblDivergente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDivergente.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblDivergente.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblDivergente.Location = New System.Drawing.Point(2, 304)
        Me.lblDivergente.Name = "lblDivergente"
        Me.lblDivergente.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblDivergente.Size = New System.Drawing.Size(434, 40)
        Me.lblDivergente.TabIndex = 2
        Me.lblDivergente.Text = "Valor Total da Nota diferente da somatória das Parcelas!"
        Me.lblDivergente.Visible = False
        '
        'fraTudo
        '
        Me.fraTudo.Controls.Add(Me.fraDuplicatas)
        Me.fraTudo.Controls.Add(Me.lblDuplicataLancada)
        Me.fraTudo.Controls.Add(Me.GroupControl1)
        Me.fraTudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraTudo.Location = New System.Drawing.Point(0, 127)
        Me.fraTudo.Name = "fraTudo"
        Me.fraTudo.Size = New System.Drawing.Size(847, 350)
        Me.fraTudo.TabIndex = 2
        '
        'fraDuplicatas
        '
        Me.fraDuplicatas.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDuplicatas.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraDuplicatas.AppearanceCaption.Options.UseFont = True
        Me.fraDuplicatas.AppearanceCaption.Options.UseForeColor = True
        Me.fraDuplicatas.Controls.Add(Me.GridControl1)
        Me.fraDuplicatas.Controls.Add(Me.fraCamposPagar)
        Me.fraDuplicatas.Controls.Add(Me.lblDivergente)
        Me.fraDuplicatas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraDuplicatas.Location = New System.Drawing.Point(407, 2)
        Me.fraDuplicatas.Name = "fraDuplicatas"
        Me.fraDuplicatas.Size = New System.Drawing.Size(438, 346)
        Me.fraDuplicatas.TabIndex = 1
        Me.fraDuplicatas.Text = "Duplicatas"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ParcelamentoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 81)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(434, 223)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ParcelamentoBindingSource
        '
        Me.ParcelamentoBindingSource.DataMember = "parcelamento"
        Me.ParcelamentoBindingSource.DataSource = Me.DsPagar
        '
        'DsPagar
        '
        Me.DsPagar.DataSetName = "dsPagar"
        Me.DsPagar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltitulo, Me.coldtvencimento, Me.colvloriginal})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vloriginal", Me.colvloriginal, "{0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'coltitulo
        '
        Me.coltitulo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltitulo.AppearanceCell.Options.UseFont = True
        Me.coltitulo.AppearanceCell.Options.UseTextOptions = True
        Me.coltitulo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltitulo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltitulo.AppearanceHeader.Options.UseFont = True
        Me.coltitulo.AppearanceHeader.Options.UseTextOptions = True
        Me.coltitulo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltitulo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltitulo.Caption = "Título"
        Me.coltitulo.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.coltitulo.FieldName = "titulo"
        Me.coltitulo.Name = "coltitulo"
        Me.coltitulo.OptionsFilter.AllowFilter = False
        Me.coltitulo.Visible = True
        Me.coltitulo.VisibleIndex = 0
        Me.coltitulo.Width = 149
        '
        'coldtvencimento
        '
        Me.coldtvencimento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvencimento.AppearanceCell.Options.UseFont = True
        Me.coldtvencimento.AppearanceCell.Options.UseTextOptions = True
        Me.coldtvencimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvencimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvencimento.AppearanceHeader.Options.UseFont = True
        Me.coldtvencimento.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtvencimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvencimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvencimento.Caption = "Data Vencimento"
        Me.coldtvencimento.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.coldtvencimento.DisplayFormat.FormatString = "d"
        Me.coldtvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvencimento.FieldName = "dtvencimento"
        Me.coldtvencimento.Name = "coldtvencimento"
        Me.coldtvencimento.OptionsFilter.AllowFilter = False
        Me.coldtvencimento.Visible = True
        Me.coldtvencimento.VisibleIndex = 1
        Me.coldtvencimento.Width = 140
        '
        'colvloriginal
        '
        Me.colvloriginal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvloriginal.AppearanceCell.Options.UseFont = True
        Me.colvloriginal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvloriginal.AppearanceHeader.Options.UseFont = True
        Me.colvloriginal.AppearanceHeader.Options.UseTextOptions = True
        Me.colvloriginal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvloriginal.Caption = "Valor"
        Me.colvloriginal.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colvloriginal.DisplayFormat.FormatString = "n2"
        Me.colvloriginal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvloriginal.FieldName = "vloriginal"
        Me.colvloriginal.Name = "colvloriginal"
        Me.colvloriginal.OptionsFilter.AllowFilter = False
        Me.colvloriginal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vloriginal", "{0:n2}")})
        Me.colvloriginal.Visible = True
        Me.colvloriginal.VisibleIndex = 2
        Me.colvloriginal.Width = 142
        '
        'lblDuplicataLancada
        '
        Me.lblDuplicataLancada.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.lblDuplicataLancada.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDuplicataLancada.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDuplicataLancada.Appearance.Options.UseBackColor = True
        Me.lblDuplicataLancada.Appearance.Options.UseFont = True
        Me.lblDuplicataLancada.Appearance.Options.UseForeColor = True
        Me.lblDuplicataLancada.Appearance.Options.UseTextOptions = True
        Me.lblDuplicataLancada.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDuplicataLancada.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDuplicataLancada.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDuplicataLancada.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblDuplicataLancada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDuplicataLancada.Location = New System.Drawing.Point(407, 2)
        Me.lblDuplicataLancada.Name = "lblDuplicataLancada"
        Me.lblDuplicataLancada.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblDuplicataLancada.Size = New System.Drawing.Size(438, 346)
        Me.lblDuplicataLancada.TabIndex = 3
        Me.lblDuplicataLancada.Text = "Duplicatas já lançadas"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.fraNCM)
        Me.GroupControl1.Controls.Add(Me.fraCNPJ)
        Me.GroupControl1.Controls.Add(Me.fraNumeroNF)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(405, 346)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Nota Fiscal"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.SimpleButton6)
        Me.PanelControl7.Controls.Add(Me.cmdConfirma)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl7.Location = New System.Drawing.Point(0, 477)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(847, 64)
        Me.PanelControl7.TabIndex = 3
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(785, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton6.TabIndex = 1
        Me.SimpleButton6.Text = "Cancela"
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
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'frmReceberIntegrado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 541)
        Me.Controls.Add(Me.fraTudo)
        Me.Controls.Add(Me.PanelControl7)
        Me.Controls.Add(Me.fraChaveAcesso)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReceberIntegrado"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Receber Pedido"
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.fraHoje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraHoje.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraChaveAcesso.ResumeLayout(False)
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraCamposPagar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCamposPagar.ResumeLayout(False)
        CType(Me.fra3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra3.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra2.ResumeLayout(False)
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra1.ResumeLayout(False)
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTudo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTudo.ResumeLayout(False)
        CType(Me.fraDuplicatas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDuplicatas.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParcelamentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
