Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCarregaLote
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCarregaLote))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.spinQtdeTamanho = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.spinQtdePInicial = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.spinCodigoTamanho = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.spinCodigoPInicial = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.spinTamanhoLinha = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.optCampoInicio = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSeparador = New DevExpress.XtraEditors.TextEdit()
        Me.optLeitura = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.fraFixo = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.fraVariavel = New DevExpress.XtraEditors.GroupControl()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.spinQtdeTamanho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.spinQtdePInicial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.spinCodigoTamanho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.spinCodigoPInicial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.spinTamanhoLinha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.optCampoInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.txtSeparador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optLeitura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.fraFixo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFixo.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraVariavel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVariavel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 391)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(444, 70)
        Me.PanelControl2.TabIndex = 16
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(377, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 66)
        Me.cmdCancela.TabIndex = 18
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 66)
        Me.cmdConfirma.TabIndex = 17
        Me.cmdConfirma.Text = "Confirma"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.GroupControl8)
        Me.GroupControl4.Controls.Add(Me.GroupControl9)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(220, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(218, 80)
        Me.GroupControl4.TabIndex = 11
        Me.GroupControl4.Text = "Quantidade"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.spinQtdeTamanho)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(110, 22)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(106, 56)
        Me.GroupControl8.TabIndex = 14
        Me.GroupControl8.Text = "Tamanho"
        '
        'spinQtdeTamanho
        '
        Me.spinQtdeTamanho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spinQtdeTamanho.EditValue = New Decimal(New Integer(3) {0, 0, 0, 0})
        Me.spinQtdeTamanho.EnterMoveNextControl = True
        Me.spinQtdeTamanho.Location = New System.Drawing.Point(2, 22)
        Me.spinQtdeTamanho.Name = "spinQtdeTamanho"
        Me.spinQtdeTamanho.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spinQtdeTamanho.Properties.Appearance.Options.UseFont = True
        Me.spinQtdeTamanho.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinQtdeTamanho.Properties.DisplayFormat.FormatString = "n0"
        Me.spinQtdeTamanho.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinQtdeTamanho.Properties.EditFormat.FormatString = "n0"
        Me.spinQtdeTamanho.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinQtdeTamanho.Properties.Mask.EditMask = "n0"
        Me.spinQtdeTamanho.Properties.MaxLength = 4
        Me.spinQtdeTamanho.Properties.MaxValue = New Decimal(New Integer(3) {9999, 0, 0, 0})
        Me.spinQtdeTamanho.Size = New System.Drawing.Size(102, 28)
        Me.spinQtdeTamanho.TabIndex = 15
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.spinQtdePInicial)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(108, 56)
        Me.GroupControl9.TabIndex = 12
        Me.GroupControl9.Text = "Posição Inicial"
        '
        'spinQtdePInicial
        '
        Me.spinQtdePInicial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spinQtdePInicial.EditValue = New Decimal(New Integer(3) {0, 0, 0, 0})
        Me.spinQtdePInicial.EnterMoveNextControl = True
        Me.spinQtdePInicial.Location = New System.Drawing.Point(2, 22)
        Me.spinQtdePInicial.Name = "spinQtdePInicial"
        Me.spinQtdePInicial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spinQtdePInicial.Properties.Appearance.Options.UseFont = True
        Me.spinQtdePInicial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinQtdePInicial.Properties.DisplayFormat.FormatString = "n0"
        Me.spinQtdePInicial.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinQtdePInicial.Properties.EditFormat.FormatString = "n0"
        Me.spinQtdePInicial.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinQtdePInicial.Properties.Mask.EditMask = "n0"
        Me.spinQtdePInicial.Properties.MaxLength = 4
        Me.spinQtdePInicial.Properties.MaxValue = New Decimal(New Integer(3) {9999, 0, 0, 0})
        Me.spinQtdePInicial.Size = New System.Drawing.Size(104, 28)
        Me.spinQtdePInicial.TabIndex = 13
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.GroupControl7)
        Me.GroupControl3.Controls.Add(Me.GroupControl6)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(218, 80)
        Me.GroupControl3.TabIndex = 6
        Me.GroupControl3.Text = "Código"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.spinCodigoTamanho)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(110, 22)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(106, 56)
        Me.GroupControl7.TabIndex = 9
        Me.GroupControl7.Text = "Tamanho"
        '
        'spinCodigoTamanho
        '
        Me.spinCodigoTamanho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spinCodigoTamanho.EditValue = New Decimal(New Integer(3) {0, 0, 0, 0})
        Me.spinCodigoTamanho.EnterMoveNextControl = True
        Me.spinCodigoTamanho.Location = New System.Drawing.Point(2, 22)
        Me.spinCodigoTamanho.Name = "spinCodigoTamanho"
        Me.spinCodigoTamanho.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spinCodigoTamanho.Properties.Appearance.Options.UseFont = True
        Me.spinCodigoTamanho.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinCodigoTamanho.Properties.DisplayFormat.FormatString = "n0"
        Me.spinCodigoTamanho.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinCodigoTamanho.Properties.EditFormat.FormatString = "n0"
        Me.spinCodigoTamanho.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinCodigoTamanho.Properties.Mask.EditMask = "n0"
        Me.spinCodigoTamanho.Properties.MaxLength = 4
        Me.spinCodigoTamanho.Properties.MaxValue = New Decimal(New Integer(3) {9999, 0, 0, 0})
        Me.spinCodigoTamanho.Size = New System.Drawing.Size(102, 28)
        Me.spinCodigoTamanho.TabIndex = 10
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.spinCodigoPInicial)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(108, 56)
        Me.GroupControl6.TabIndex = 7
        Me.GroupControl6.Text = "Posição Inicial"
        '
        'spinCodigoPInicial
        '
        Me.spinCodigoPInicial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spinCodigoPInicial.EditValue = New Decimal(New Integer(3) {0, 0, 0, 0})
        Me.spinCodigoPInicial.EnterMoveNextControl = True
        Me.spinCodigoPInicial.Location = New System.Drawing.Point(2, 22)
        Me.spinCodigoPInicial.Name = "spinCodigoPInicial"
        Me.spinCodigoPInicial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spinCodigoPInicial.Properties.Appearance.Options.UseFont = True
        Me.spinCodigoPInicial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinCodigoPInicial.Properties.DisplayFormat.FormatString = "n0"
        Me.spinCodigoPInicial.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinCodigoPInicial.Properties.EditFormat.FormatString = "n0"
        Me.spinCodigoPInicial.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinCodigoPInicial.Properties.Mask.EditMask = "n0"
        Me.spinCodigoPInicial.Properties.MaxLength = 4
        Me.spinCodigoPInicial.Properties.MaxValue = New Decimal(New Integer(3) {9999, 0, 0, 0})
        Me.spinCodigoPInicial.Size = New System.Drawing.Size(104, 28)
        Me.spinCodigoPInicial.TabIndex = 8
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.spinTamanhoLinha)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl10.Location = New System.Drawing.Point(2, 106)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(440, 54)
        Me.GroupControl10.TabIndex = 17
        Me.GroupControl10.Text = "Tamanho da Linha"
        '
        'spinTamanhoLinha
        '
        Me.spinTamanhoLinha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spinTamanhoLinha.EditValue = New Decimal(New Integer(3) {0, 0, 0, 0})
        Me.spinTamanhoLinha.EnterMoveNextControl = True
        Me.spinTamanhoLinha.Location = New System.Drawing.Point(2, 22)
        Me.spinTamanhoLinha.Name = "spinTamanhoLinha"
        Me.spinTamanhoLinha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spinTamanhoLinha.Properties.Appearance.Options.UseFont = True
        Me.spinTamanhoLinha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinTamanhoLinha.Properties.DisplayFormat.FormatString = "n0"
        Me.spinTamanhoLinha.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinTamanhoLinha.Properties.EditFormat.FormatString = "n0"
        Me.spinTamanhoLinha.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinTamanhoLinha.Properties.Mask.EditMask = "n0"
        Me.spinTamanhoLinha.Properties.MaxLength = 4
        Me.spinTamanhoLinha.Properties.MaxValue = New Decimal(New Integer(3) {9999, 0, 0, 0})
        Me.spinTamanhoLinha.Size = New System.Drawing.Size(436, 28)
        Me.spinTamanhoLinha.TabIndex = 8
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.optCampoInicio)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Location = New System.Drawing.Point(219, 22)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(223, 79)
        Me.GroupControl12.TabIndex = 11
        Me.GroupControl12.Text = "Campo Inicial"
        '
        'optCampoInicio
        '
        Me.optCampoInicio.Location = New System.Drawing.Point(7, 26)
        Me.optCampoInicio.Name = "optCampoInicio"
        Me.optCampoInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCampoInicio.Properties.Appearance.Options.UseFont = True
        Me.optCampoInicio.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Código"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Quantidade")})
        Me.optCampoInicio.Size = New System.Drawing.Size(210, 46)
        Me.optCampoInicio.TabIndex = 0
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.txtSeparador)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(217, 79)
        Me.GroupControl15.TabIndex = 6
        Me.GroupControl15.Text = "Caracter Separador"
        '
        'txtSeparador
        '
        Me.txtSeparador.EditValue = ""
        Me.txtSeparador.EnterMoveNextControl = True
        Me.txtSeparador.Location = New System.Drawing.Point(6, 26)
        Me.txtSeparador.Name = "txtSeparador"
        Me.txtSeparador.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeparador.Properties.Appearance.Options.UseFont = True
        Me.txtSeparador.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSeparador.Properties.MaxLength = 1
        Me.txtSeparador.Size = New System.Drawing.Size(205, 48)
        Me.txtSeparador.TabIndex = 3
        '
        'optLeitura
        '
        Me.optLeitura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optLeitura.Location = New System.Drawing.Point(2, 22)
        Me.optLeitura.Name = "optLeitura"
        Me.optLeitura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLeitura.Properties.Appearance.Options.UseFont = True
        Me.optLeitura.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Campos com Tamanho Variável"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Linha apenas com Código"), New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Campos com Tamanho Fixo")})
        Me.optLeitura.Size = New System.Drawing.Size(440, 101)
        Me.optLeitura.TabIndex = 19
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.optLeitura)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl13.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(444, 125)
        Me.GroupControl13.TabIndex = 20
        Me.GroupControl13.Text = "Tipo de Leitura"
        '
        'fraFixo
        '
        Me.fraFixo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFixo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraFixo.AppearanceCaption.Options.UseFont = True
        Me.fraFixo.AppearanceCaption.Options.UseForeColor = True
        Me.fraFixo.Controls.Add(Me.GroupControl10)
        Me.fraFixo.Controls.Add(Me.PanelControl3)
        Me.fraFixo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFixo.Location = New System.Drawing.Point(0, 228)
        Me.fraFixo.Name = "fraFixo"
        Me.fraFixo.Size = New System.Drawing.Size(444, 162)
        Me.fraFixo.TabIndex = 21
        Me.fraFixo.Text = "Configurações para Tamanho Fixo"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Controls.Add(Me.GroupControl3)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(440, 84)
        Me.PanelControl3.TabIndex = 18
        '
        'fraVariavel
        '
        Me.fraVariavel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraVariavel.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraVariavel.AppearanceCaption.Options.UseFont = True
        Me.fraVariavel.AppearanceCaption.Options.UseForeColor = True
        Me.fraVariavel.Controls.Add(Me.GroupControl12)
        Me.fraVariavel.Controls.Add(Me.GroupControl15)
        Me.fraVariavel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraVariavel.Location = New System.Drawing.Point(0, 125)
        Me.fraVariavel.Name = "fraVariavel"
        Me.fraVariavel.Size = New System.Drawing.Size(444, 103)
        Me.fraVariavel.TabIndex = 22
        Me.fraVariavel.Text = "Configurações para Tamanho Variável"
        '
        'frmCarregaLote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 461)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.fraFixo)
        Me.Controls.Add(Me.fraVariavel)
        Me.Controls.Add(Me.GroupControl13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCarregaLote"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Carregar Arquivo"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.spinQtdeTamanho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.spinQtdePInicial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.spinCodigoTamanho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.spinCodigoPInicial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.spinTamanhoLinha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.optCampoInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.txtSeparador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optLeitura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.fraFixo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFixo.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraVariavel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVariavel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spinCodigoTamanho As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spinCodigoPInicial As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spinQtdeTamanho As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spinQtdePInicial As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spinTamanhoLinha As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optCampoInicio As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSeparador As DevExpress.XtraEditors.TextEdit
    Friend WithEvents optLeitura As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraFixo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraVariavel As DevExpress.XtraEditors.GroupControl
End Class
End Namespace
