Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpcoesCrediario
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
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton30 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton31 = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.AppearanceHovered.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton2.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton2.Image = Global.My.Resources.Resources.cancela
        Me.SimpleButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton2.Location = New System.Drawing.Point(329, 11)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(100, 95)
        Me.SimpleButton2.TabIndex = 27
        Me.SimpleButton2.Text = "Fechar"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.AppearanceHovered.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton1.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton1.Image = Global.My.Resources.Resources._01_13
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(223, 11)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(100, 95)
        Me.SimpleButton1.TabIndex = 26
        Me.SimpleButton1.Text = "Clientes e Contratos"
        '
        'SimpleButton30
        '
        Me.SimpleButton30.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton30.Appearance.Options.UseFont = True
        Me.SimpleButton30.Appearance.Options.UseTextOptions = True
        Me.SimpleButton30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton30.AppearanceHovered.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton30.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton30.Image = Global.My.Resources.Resources._03_65
        Me.SimpleButton30.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton30.Location = New System.Drawing.Point(117, 11)
        Me.SimpleButton30.Name = "SimpleButton30"
        Me.SimpleButton30.Size = New System.Drawing.Size(100, 95)
        Me.SimpleButton30.TabIndex = 25
        Me.SimpleButton30.Text = "Efetivar Acordo"
        '
        'SimpleButton31
        '
        Me.SimpleButton31.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton31.Appearance.Options.UseFont = True
        Me.SimpleButton31.Appearance.Options.UseTextOptions = True
        Me.SimpleButton31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton31.AppearanceHovered.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton31.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton31.Image = Global.My.Resources.Resources._21_71
        Me.SimpleButton31.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton31.Location = New System.Drawing.Point(11, 11)
        Me.SimpleButton31.Name = "SimpleButton31"
        Me.SimpleButton31.Size = New System.Drawing.Size(100, 95)
        Me.SimpleButton31.TabIndex = 24
        Me.SimpleButton31.Text = "Receber Parcela"
        '
        'frmOpcoesCrediario
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 117)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton30)
        Me.Controls.Add(Me.SimpleButton31)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOpcoesCrediario"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Crediário"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton30 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton31 As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
