Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMensagemPedido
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraAtencao = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.rMensagem = New System.Windows.Forms.RichTextBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraAtencao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtencao.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 396)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(884, 74)
        Me.PanelControl1.TabIndex = 44
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Image = My.Resources.Resources.cancela
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(816, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(66, 70)
        Me.SimpleButton1.TabIndex = 16
        Me.SimpleButton1.Text = "Fechar"
        '
        'fraAtencao
        '
        Me.fraAtencao.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.fraAtencao.Appearance.Options.UseBackColor = True
        Me.fraAtencao.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraAtencao.Controls.Add(Me.LabelControl7)
        Me.fraAtencao.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraAtencao.Location = New System.Drawing.Point(0, 0)
        Me.fraAtencao.Name = "fraAtencao"
        Me.fraAtencao.Size = New System.Drawing.Size(884, 55)
        Me.fraAtencao.TabIndex = 45
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(884, 55)
        Me.LabelControl7.TabIndex = 40
        Me.LabelControl7.Text = "ATENÇÃO!"
        '
        'rMensagem
        '
        Me.rMensagem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rMensagem.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rMensagem.Location = New System.Drawing.Point(0, 55)
        Me.rMensagem.Name = "rMensagem"
        Me.rMensagem.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rMensagem.Size = New System.Drawing.Size(884, 341)
        Me.rMensagem.TabIndex = 46
        Me.rMensagem.Text = ""
        '
        'frmMensagemPedido
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 470)
        Me.Controls.Add(Me.rMensagem)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.fraAtencao)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmMensagemPedido"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mensagem Pedido"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraAtencao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtencao.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraAtencao As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rMensagem As RichTextBox
End Class
End Namespace
