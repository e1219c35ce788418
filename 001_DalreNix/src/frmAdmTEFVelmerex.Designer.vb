Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdmTEFVelmerex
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmTEFVelmerex))
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOpcoes = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMsgSiTef = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.AppearanceHovered.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton2.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(483, 63)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(81, 82)
        Me.SimpleButton2.TabIndex = 25
        Me.SimpleButton2.Text = "Fechar"
        '
        'cmdOpcoes
        '
        Me.cmdOpcoes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpcoes.Appearance.Options.UseFont = True
        Me.cmdOpcoes.Appearance.Options.UseTextOptions = True
        Me.cmdOpcoes.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdOpcoes.AppearanceHovered.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOpcoes.AppearanceHovered.Options.UseBackColor = True
        Me.cmdOpcoes.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdOpcoes.ImageOptions.SvgImage = CType(resources.GetObject("cmdOpcoes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdOpcoes.Location = New System.Drawing.Point(12, 63)
        Me.cmdOpcoes.Name = "cmdOpcoes"
        Me.cmdOpcoes.Size = New System.Drawing.Size(81, 82)
        Me.cmdOpcoes.TabIndex = 24
        Me.cmdOpcoes.Text = "Opções do TEF"
        '
        'lblMsgSiTef
        '
        Me.lblMsgSiTef.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgSiTef.Appearance.Options.UseFont = True
        Me.lblMsgSiTef.Appearance.Options.UseTextOptions = True
        Me.lblMsgSiTef.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblMsgSiTef.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMsgSiTef.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMsgSiTef.Location = New System.Drawing.Point(0, 0)
        Me.lblMsgSiTef.Name = "lblMsgSiTef"
        Me.lblMsgSiTef.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblMsgSiTef.Size = New System.Drawing.Size(576, 45)
        Me.lblMsgSiTef.TabIndex = 26
        Me.lblMsgSiTef.Text = "LabelControl1"
        '
        'frmAdmTEFVelmerex
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 157)
        Me.Controls.Add(Me.lblMsgSiTef)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.cmdOpcoes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAdmTEFVelmerex"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gerenciamento do TEF - SiTef"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOpcoes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblMsgSiTef As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
