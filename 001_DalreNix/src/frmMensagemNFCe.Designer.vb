Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMensagemNFCe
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMensagemNFCe))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton22 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTexto = New DevExpress.XtraEditors.LabelControl()
        Me.cmdVelmerex = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdVelmerex)
        Me.PanelControl1.Controls.Add(Me.SimpleButton22)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 456)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(648, 64)
        Me.PanelControl1.TabIndex = 0
        '
        'SimpleButton22
        '
        Me.SimpleButton22.Appearance.Options.UseTextOptions = True
        Me.SimpleButton22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton22.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton22.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton22.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton22.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton22.Location = New System.Drawing.Point(586, 2)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton22.TabIndex = 3
        Me.SimpleButton22.Text = "Fechar"
        '
        'lblTexto
        '
        Me.lblTexto.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTexto.Appearance.Options.UseFont = True
        Me.lblTexto.Appearance.Options.UseTextOptions = True
        Me.lblTexto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTexto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTexto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTexto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTexto.Location = New System.Drawing.Point(0, 0)
        Me.lblTexto.Name = "lblTexto"
        Me.lblTexto.Padding = New System.Windows.Forms.Padding(10, 10, 0, 0)
        Me.lblTexto.Size = New System.Drawing.Size(648, 456)
        Me.lblTexto.TabIndex = 1
        Me.lblTexto.Text = "."
        '
        'cmdVelmerex
        '
        Me.cmdVelmerex.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVelmerex.Appearance.Options.UseFont = True
        Me.cmdVelmerex.Appearance.Options.UseTextOptions = True
        Me.cmdVelmerex.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdVelmerex.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdVelmerex.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVelmerex.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVelmerex.Location = New System.Drawing.Point(2, 2)
        Me.cmdVelmerex.Name = "cmdVelmerex"
        Me.cmdVelmerex.Size = New System.Drawing.Size(161, 60)
        Me.cmdVelmerex.TabIndex = 4
        Me.cmdVelmerex.Text = "Continuar como Velmerex"
        Me.cmdVelmerex.Visible = False
        '
        'frmMensagemNFCe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 520)
        Me.Controls.Add(Me.lblTexto)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmMensagemNFCe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "NFC-e"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton22 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTexto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdVelmerex As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
