Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFechaCaixa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFechaCaixa))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.FraUsuario = New DevExpress.XtraEditors.GroupControl()
        Me.lblUsuario = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstacao = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblHora = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblData = New DevExpress.XtraEditors.LabelControl()
        Me.fraFundoCaixa = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.calMatriz = New DevExpress.XtraEditors.CalcEdit()
        Me.calLoja = New DevExpress.XtraEditors.CalcEdit()
        Me.lblDinheiro = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.FraUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FraUsuario.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.fraFundoCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFundoCaixa.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.calMatriz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton6)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 183)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(447, 64)
        Me.PanelControl2.TabIndex = 6
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(385, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton6.TabIndex = 4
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
        Me.cmdConfirma.TabIndex = 3
        Me.cmdConfirma.Text = "Confirma"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.FraUsuario)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(447, 60)
        Me.PanelControl1.TabIndex = 7
        '
        'FraUsuario
        '
        Me.FraUsuario.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FraUsuario.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.FraUsuario.AppearanceCaption.Options.UseFont = True
        Me.FraUsuario.AppearanceCaption.Options.UseForeColor = True
        Me.FraUsuario.Controls.Add(Me.lblUsuario)
        Me.FraUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FraUsuario.Location = New System.Drawing.Point(166, 2)
        Me.FraUsuario.Name = "FraUsuario"
        Me.FraUsuario.Size = New System.Drawing.Size(279, 56)
        Me.FraUsuario.TabIndex = 4
        Me.FraUsuario.Text = "Usuário Responsável"
        '
        'lblUsuario
        '
        Me.lblUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuario.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblUsuario.Appearance.Options.UseFont = True
        Me.lblUsuario.Appearance.Options.UseForeColor = True
        Me.lblUsuario.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUsuario.Location = New System.Drawing.Point(2, 22)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblUsuario.Size = New System.Drawing.Size(275, 32)
        Me.lblUsuario.TabIndex = 12
        Me.lblUsuario.Text = "label"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.lblEstacao)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(164, 56)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "Nome da Estação"
        '
        'lblEstacao
        '
        Me.lblEstacao.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstacao.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblEstacao.Appearance.Options.UseFont = True
        Me.lblEstacao.Appearance.Options.UseForeColor = True
        Me.lblEstacao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblEstacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstacao.Location = New System.Drawing.Point(2, 22)
        Me.lblEstacao.Name = "lblEstacao"
        Me.lblEstacao.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblEstacao.Size = New System.Drawing.Size(160, 32)
        Me.lblEstacao.TabIndex = 10
        Me.lblEstacao.Text = "label"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 60)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(447, 60)
        Me.PanelControl3.TabIndex = 8
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.lblHora)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(166, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(279, 56)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Hora da Abertura"
        '
        'lblHora
        '
        Me.lblHora.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHora.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblHora.Appearance.Options.UseFont = True
        Me.lblHora.Appearance.Options.UseForeColor = True
        Me.lblHora.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblHora.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHora.Location = New System.Drawing.Point(2, 22)
        Me.lblHora.Name = "lblHora"
        Me.lblHora.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblHora.Size = New System.Drawing.Size(275, 32)
        Me.lblHora.TabIndex = 12
        Me.lblHora.Text = "label"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.lblData)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(164, 56)
        Me.GroupControl2.TabIndex = 5
        Me.GroupControl2.Text = "Data da Abertura"
        '
        'lblData
        '
        Me.lblData.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblData.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblData.Appearance.Options.UseFont = True
        Me.lblData.Appearance.Options.UseForeColor = True
        Me.lblData.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData.Location = New System.Drawing.Point(2, 22)
        Me.lblData.Name = "lblData"
        Me.lblData.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblData.Size = New System.Drawing.Size(160, 32)
        Me.lblData.TabIndex = 10
        Me.lblData.Text = "label"
        '
        'fraFundoCaixa
        '
        Me.fraFundoCaixa.Controls.Add(Me.GroupControl6)
        Me.fraFundoCaixa.Controls.Add(Me.GroupControl5)
        Me.fraFundoCaixa.Controls.Add(Me.GroupControl4)
        Me.fraFundoCaixa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraFundoCaixa.Location = New System.Drawing.Point(0, 120)
        Me.fraFundoCaixa.Name = "fraFundoCaixa"
        Me.fraFundoCaixa.Size = New System.Drawing.Size(447, 63)
        Me.fraFundoCaixa.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.lblDinheiro)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(164, 59)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Saldo em Dinheiro"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.calMatriz)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(166, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(140, 59)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Enviar para Matriz"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.calLoja)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(306, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(139, 59)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "Fundo de Caixa"
        '
        'calMatriz
        '
        Me.calMatriz.EnterMoveNextControl = True
        Me.calMatriz.Location = New System.Drawing.Point(6, 25)
        Me.calMatriz.Name = "calMatriz"
        Me.calMatriz.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calMatriz.Properties.Appearance.Options.UseFont = True
        Me.calMatriz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.calMatriz.Properties.DisplayFormat.FormatString = "n2"
        Me.calMatriz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calMatriz.Properties.EditFormat.FormatString = "n2"
        Me.calMatriz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calMatriz.Properties.MaskSettings.Set("mask", "n2")
        Me.calMatriz.Size = New System.Drawing.Size(128, 28)
        Me.calMatriz.TabIndex = 7
        '
        'calLoja
        '
        Me.calLoja.EnterMoveNextControl = True
        Me.calLoja.Location = New System.Drawing.Point(6, 25)
        Me.calLoja.Name = "calLoja"
        Me.calLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calLoja.Properties.Appearance.Options.UseFont = True
        Me.calLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.calLoja.Properties.DisplayFormat.FormatString = "n2"
        Me.calLoja.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calLoja.Properties.EditFormat.FormatString = "n2"
        Me.calLoja.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calLoja.Properties.MaskSettings.Set("mask", "n2")
        Me.calLoja.Size = New System.Drawing.Size(128, 28)
        Me.calLoja.TabIndex = 8
        '
        'lblDinheiro
        '
        Me.lblDinheiro.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDinheiro.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDinheiro.Appearance.Options.UseFont = True
        Me.lblDinheiro.Appearance.Options.UseForeColor = True
        Me.lblDinheiro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDinheiro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDinheiro.Location = New System.Drawing.Point(2, 22)
        Me.lblDinheiro.Name = "lblDinheiro"
        Me.lblDinheiro.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblDinheiro.Size = New System.Drawing.Size(160, 35)
        Me.lblDinheiro.TabIndex = 13
        '
        'frmFechaCaixa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(447, 247)
        Me.Controls.Add(Me.fraFundoCaixa)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFechaCaixa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fecha Caixa"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.FraUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FraUsuario.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.fraFundoCaixa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFundoCaixa.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.calMatriz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FraUsuario As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblUsuario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEstacao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblHora As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblData As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraFundoCaixa As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calLoja As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calMatriz As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblDinheiro As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
