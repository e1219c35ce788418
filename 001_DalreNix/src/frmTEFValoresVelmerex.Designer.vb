Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTEFValoresVelmerex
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
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTEFValoresVelmerex))
        Me.fraValor = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optDC = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.calValor = New DevExpress.XtraEditors.CalcEdit()
        Me.fraOpcoes = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMsgSiTef = New DevExpress.XtraEditors.LabelControl()
        Me.lblHistorico = New DevExpress.XtraEditors.LabelControl()
        Me.lblErroTEF = New DevExpress.XtraEditors.LabelControl()
        Me.pnlErro = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.fraValor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraValor.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.optDC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraOpcoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraOpcoes.SuspendLayout()
        CType(Me.pnlErro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlErro.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraValor
        '
        Me.fraValor.Controls.Add(Me.GroupControl4)
        Me.fraValor.Controls.Add(Me.GroupControl1)
        Me.fraValor.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraValor.Location = New System.Drawing.Point(0, 0)
        Me.fraValor.Name = "fraValor"
        Me.fraValor.Size = New System.Drawing.Size(521, 61)
        Me.fraValor.TabIndex = 1
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.optDC)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(339, 57)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Tipo de Transação"
        '
        'optDC
        '
        Me.optDC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optDC.Location = New System.Drawing.Point(2, 22)
        Me.optDC.Name = "optDC"
        Me.optDC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDC.Properties.Appearance.Options.UseFont = True
        Me.optDC.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "CRÉDITO"), New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "DÉBITO"), New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "PIX")})
        Me.optDC.Size = New System.Drawing.Size(335, 33)
        Me.optDC.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.calValor)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(341, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(178, 57)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Valor Recebido"
        '
        'calValor
        '
        Me.calValor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calValor.Location = New System.Drawing.Point(2, 22)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.calValor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor.Properties.Appearance.Options.UseBackColor = True
        Me.calValor.Properties.Appearance.Options.UseFont = True
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, DevExpress.Utils.KeyShortcut.None, SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.calValor.Properties.DisplayFormat.FormatString = "n2"
        Me.calValor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor.Properties.EditFormat.FormatString = "n2"
        Me.calValor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor.Properties.Mask.EditMask = "n2"
        Me.calValor.Properties.MaxLength = 10
        Me.calValor.Size = New System.Drawing.Size(174, 34)
        Me.calValor.TabIndex = 3
        '
        'fraOpcoes
        '
        Me.fraOpcoes.Controls.Add(Me.SimpleButton6)
        Me.fraOpcoes.Controls.Add(Me.cmdConfirma)
        Me.fraOpcoes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraOpcoes.Location = New System.Drawing.Point(0, 352)
        Me.fraOpcoes.Name = "fraOpcoes"
        Me.fraOpcoes.Size = New System.Drawing.Size(521, 71)
        Me.fraOpcoes.TabIndex = 2
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(452, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(67, 67)
        Me.SimpleButton6.TabIndex = 1
        Me.SimpleButton6.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(67, 67)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'lblMsgSiTef
        '
        Me.lblMsgSiTef.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgSiTef.Appearance.Options.UseFont = True
        Me.lblMsgSiTef.Appearance.Options.UseTextOptions = True
        Me.lblMsgSiTef.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblMsgSiTef.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblMsgSiTef.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMsgSiTef.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMsgSiTef.Location = New System.Drawing.Point(0, 114)
        Me.lblMsgSiTef.Name = "lblMsgSiTef"
        Me.lblMsgSiTef.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblMsgSiTef.Size = New System.Drawing.Size(521, 40)
        Me.lblMsgSiTef.TabIndex = 3
        Me.lblMsgSiTef.Text = "LabelControl1"
        '
        'lblHistorico
        '
        Me.lblHistorico.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHistorico.Appearance.Options.UseFont = True
        Me.lblHistorico.Appearance.Options.UseTextOptions = True
        Me.lblHistorico.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHistorico.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblHistorico.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHistorico.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.lblHistorico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHistorico.Location = New System.Drawing.Point(0, 154)
        Me.lblHistorico.Name = "lblHistorico"
        Me.lblHistorico.Padding = New System.Windows.Forms.Padding(10, 5, 0, 0)
        Me.lblHistorico.Size = New System.Drawing.Size(521, 198)
        Me.lblHistorico.TabIndex = 4
        Me.lblHistorico.Text = "LabelControl1"
        '
        'lblErroTEF
        '
        Me.lblErroTEF.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblErroTEF.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErroTEF.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblErroTEF.Appearance.Options.UseBackColor = True
        Me.lblErroTEF.Appearance.Options.UseFont = True
        Me.lblErroTEF.Appearance.Options.UseForeColor = True
        Me.lblErroTEF.Appearance.Options.UseTextOptions = True
        Me.lblErroTEF.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblErroTEF.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblErroTEF.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblErroTEF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblErroTEF.Location = New System.Drawing.Point(0, 0)
        Me.lblErroTEF.Name = "lblErroTEF"
        Me.lblErroTEF.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblErroTEF.Size = New System.Drawing.Size(452, 53)
        Me.lblErroTEF.TabIndex = 5
        '
        'pnlErro
        '
        Me.pnlErro.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlErro.Appearance.Options.UseBackColor = True
        Me.pnlErro.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlErro.Controls.Add(Me.lblErroTEF)
        Me.pnlErro.Controls.Add(Me.SimpleButton1)
        Me.pnlErro.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlErro.Location = New System.Drawing.Point(0, 61)
        Me.pnlErro.Name = "pnlErro"
        Me.pnlErro.Size = New System.Drawing.Size(521, 53)
        Me.pnlErro.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(452, 0)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(69, 53)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "FECHAR"
        '
        'frmTEFValoresVelmerex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(521, 423)
        Me.Controls.Add(Me.lblHistorico)
        Me.Controls.Add(Me.lblMsgSiTef)
        Me.Controls.Add(Me.fraOpcoes)
        Me.Controls.Add(Me.pnlErro)
        Me.Controls.Add(Me.fraValor)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTEFValoresVelmerex"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Valores TEF - SiTef"
        CType(Me.fraValor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraValor.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.optDC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOpcoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraOpcoes.ResumeLayout(False)
        CType(Me.pnlErro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlErro.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraValor As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optDC As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraOpcoes As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblMsgSiTef As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHistorico As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblErroTEF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlErro As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
