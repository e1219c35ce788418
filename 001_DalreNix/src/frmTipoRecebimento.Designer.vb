Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTipoRecebimento
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTipoRecebimento))
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton28 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton30 = New DevExpress.XtraEditors.SimpleButton()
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
        Me.SimpleButton2.Location = New System.Drawing.Point(200, 12)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 93)
        Me.SimpleButton2.TabIndex = 2
        Me.SimpleButton2.Text = "Fechar"
        '
        'SimpleButton28
        '
        Me.SimpleButton28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton28.Appearance.Options.UseFont = True
        Me.SimpleButton28.Appearance.Options.UseTextOptions = True
        Me.SimpleButton28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton28.AppearanceHovered.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton28.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton28.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton28.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton28.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton28.Location = New System.Drawing.Point(12, 12)
        Me.SimpleButton28.Name = "SimpleButton28"
        Me.SimpleButton28.Size = New System.Drawing.Size(88, 93)
        Me.SimpleButton28.TabIndex = 0
        Me.SimpleButton28.Text = "Com Pedido de Compra"
        '
        'SimpleButton30
        '
        Me.SimpleButton30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton30.Appearance.Options.UseFont = True
        Me.SimpleButton30.Appearance.Options.UseTextOptions = True
        Me.SimpleButton30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton30.AppearanceHovered.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton30.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton30.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton30.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton30.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton30.Location = New System.Drawing.Point(106, 12)
        Me.SimpleButton30.Name = "SimpleButton30"
        Me.SimpleButton30.Size = New System.Drawing.Size(88, 93)
        Me.SimpleButton30.TabIndex = 1
        Me.SimpleButton30.Text = "Sem Pedido de Compra"
        '
        'frmTipoRecebimento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(299, 116)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton28)
        Me.Controls.Add(Me.SimpleButton30)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTipoRecebimento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tipo de Recebimento"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton28 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton30 As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
