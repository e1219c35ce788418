Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDescontoOpcoes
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
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDescontoOpcoes))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraValorLiquido = New DevExpress.XtraEditors.GroupControl()
        Me.calLiquido = New DevExpress.XtraEditors.CalcEdit()
        Me.fraDesconto = New DevExpress.XtraEditors.GroupControl()
        Me.calDesconto = New DevExpress.XtraEditors.CalcEdit()
        Me.fraValorBruto = New DevExpress.XtraEditors.GroupControl()
        Me.calBruto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblItem = New System.Windows.Forms.Label()
        Me.lblNivel = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optTipo = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.optCalculo = New DevExpress.XtraEditors.RadioGroup()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraValorLiquido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraValorLiquido.SuspendLayout()
        CType(Me.calLiquido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraDesconto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDesconto.SuspendLayout()
        CType(Me.calDesconto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraValorBruto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraValorBruto.SuspendLayout()
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.optTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.optCalculo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraValorLiquido)
        Me.PanelControl1.Controls.Add(Me.fraDesconto)
        Me.PanelControl1.Controls.Add(Me.fraValorBruto)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 266)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(439, 68)
        Me.PanelControl1.TabIndex = 3
        '
        'fraValorLiquido
        '
        Me.fraValorLiquido.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraValorLiquido.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraValorLiquido.AppearanceCaption.Options.UseFont = True
        Me.fraValorLiquido.AppearanceCaption.Options.UseForeColor = True
        Me.fraValorLiquido.Controls.Add(Me.calLiquido)
        Me.fraValorLiquido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraValorLiquido.Location = New System.Drawing.Point(292, 2)
        Me.fraValorLiquido.Name = "fraValorLiquido"
        Me.fraValorLiquido.Size = New System.Drawing.Size(145, 64)
        Me.fraValorLiquido.TabIndex = 2
        Me.fraValorLiquido.Text = "Valor Líquido"
        '
        'calLiquido
        '
        Me.calLiquido.Location = New System.Drawing.Point(4, 25)
        Me.calLiquido.Name = "calLiquido"
        Me.calLiquido.Properties.AllowFocused = False
        Me.calLiquido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calLiquido.Properties.Appearance.Options.UseFont = True
        Me.calLiquido.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.calLiquido.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.calLiquido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.calLiquido.Properties.DisplayFormat.FormatString = "n2"
        Me.calLiquido.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calLiquido.Properties.EditFormat.FormatString = "n2"
        Me.calLiquido.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calLiquido.Properties.Mask.EditMask = "n2"
        Me.calLiquido.Properties.MaxLength = 10
        Me.calLiquido.Properties.ReadOnly = True
        Me.calLiquido.Size = New System.Drawing.Size(137, 34)
        Me.calLiquido.TabIndex = 5
        '
        'fraDesconto
        '
        Me.fraDesconto.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDesconto.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraDesconto.AppearanceCaption.Options.UseFont = True
        Me.fraDesconto.AppearanceCaption.Options.UseForeColor = True
        Me.fraDesconto.Controls.Add(Me.calDesconto)
        Me.fraDesconto.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraDesconto.Location = New System.Drawing.Point(147, 2)
        Me.fraDesconto.Name = "fraDesconto"
        Me.fraDesconto.Size = New System.Drawing.Size(145, 64)
        Me.fraDesconto.TabIndex = 1
        Me.fraDesconto.Text = "Desconto em %"
        '
        'calDesconto
        '
        Me.calDesconto.EnterMoveNextControl = True
        Me.calDesconto.Location = New System.Drawing.Point(4, 25)
        Me.calDesconto.Name = "calDesconto"
        Me.calDesconto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.calDesconto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calDesconto.Properties.Appearance.Options.UseBackColor = True
        Me.calDesconto.Properties.Appearance.Options.UseFont = True
        Me.calDesconto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.calDesconto.Properties.DisplayFormat.FormatString = "n2"
        Me.calDesconto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calDesconto.Properties.EditFormat.FormatString = "n2"
        Me.calDesconto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calDesconto.Properties.Mask.EditMask = "n2"
        Me.calDesconto.Properties.MaxLength = 5
        Me.calDesconto.Size = New System.Drawing.Size(137, 34)
        Me.calDesconto.TabIndex = 1
        '
        'fraValorBruto
        '
        Me.fraValorBruto.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraValorBruto.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraValorBruto.AppearanceCaption.Options.UseFont = True
        Me.fraValorBruto.AppearanceCaption.Options.UseForeColor = True
        Me.fraValorBruto.Controls.Add(Me.calBruto)
        Me.fraValorBruto.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraValorBruto.Location = New System.Drawing.Point(2, 2)
        Me.fraValorBruto.Name = "fraValorBruto"
        Me.fraValorBruto.Size = New System.Drawing.Size(145, 64)
        Me.fraValorBruto.TabIndex = 0
        Me.fraValorBruto.Text = "Valor do Item"
        '
        'calBruto
        '
        Me.calBruto.Location = New System.Drawing.Point(4, 25)
        Me.calBruto.Name = "calBruto"
        Me.calBruto.Properties.AllowFocused = False
        Me.calBruto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calBruto.Properties.Appearance.Options.UseFont = True
        Me.calBruto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.calBruto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.calBruto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.calBruto.Properties.DisplayFormat.FormatString = "n2"
        Me.calBruto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calBruto.Properties.EditFormat.FormatString = "n2"
        Me.calBruto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calBruto.Properties.MaskSettings.Set("mask", "n2")
        Me.calBruto.Properties.MaxLength = 10
        Me.calBruto.Properties.ReadOnly = True
        Me.calBruto.Size = New System.Drawing.Size(137, 34)
        Me.calBruto.TabIndex = 3
        '
        'lblItem
        '
        Me.lblItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem.ForeColor = System.Drawing.Color.Navy
        Me.lblItem.Location = New System.Drawing.Point(2, 33)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblItem.Size = New System.Drawing.Size(435, 36)
        Me.lblItem.TabIndex = 8
        Me.lblItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNivel
        '
        Me.lblNivel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNivel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNivel.ForeColor = System.Drawing.Color.Navy
        Me.lblNivel.Location = New System.Drawing.Point(2, 33)
        Me.lblNivel.Name = "lblNivel"
        Me.lblNivel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblNivel.Size = New System.Drawing.Size(435, 36)
        Me.lblNivel.TabIndex = 6
        Me.lblNivel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl1.Controls.Add(Me.optTipo)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(218, 120)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Incidência"
        '
        'optTipo
        '
        Me.optTipo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optTipo.Location = New System.Drawing.Point(2, 33)
        Me.optTipo.Name = "optTipo"
        Me.optTipo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTipo.Properties.Appearance.Options.UseFont = True
        Me.optTipo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Item"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Pedido")})
        Me.optTipo.Size = New System.Drawing.Size(214, 85)
        Me.optTipo.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl2.Controls.Add(Me.optCalculo)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(220, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(217, 120)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Tipo de Desconto"
        '
        'optCalculo
        '
        Me.optCalculo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optCalculo.Location = New System.Drawing.Point(2, 33)
        Me.optCalculo.Name = "optCalculo"
        Me.optCalculo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalculo.Properties.Appearance.Options.UseFont = True
        Me.optCalculo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "%"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "R$")})
        Me.optCalculo.Size = New System.Drawing.Size(213, 85)
        Me.optCalculo.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(95, 95)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Aplicar Desconto"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 71)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(439, 124)
        Me.PanelControl2.TabIndex = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl3.Controls.Add(Me.lblNivel)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(439, 71)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Nível do Usuário"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl4.Controls.Add(Me.lblItem)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(0, 195)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(439, 71)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Item"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton2)
        Me.PanelControl3.Controls.Add(Me.SimpleButton1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 335)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(439, 99)
        Me.PanelControl3.TabIndex = 4
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(342, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(95, 95)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "Cancelar"
        '
        'frmDescontoOpcoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 434)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl3)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDescontoOpcoes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Desconto"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraValorLiquido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraValorLiquido.ResumeLayout(False)
        CType(Me.calLiquido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraDesconto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDesconto.ResumeLayout(False)
        CType(Me.calDesconto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraValorBruto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraValorBruto.ResumeLayout(False)
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.optTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.optCalculo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents calDesconto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents fraValorLiquido As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraDesconto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraValorBruto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calLiquido As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calBruto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNivel As Label
    Friend WithEvents lblItem As Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optTipo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optCalculo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
