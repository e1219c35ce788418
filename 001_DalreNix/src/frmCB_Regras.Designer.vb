Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCB_Regras
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblDesconto = New DevExpress.XtraEditors.LabelControl()
        Me.lblTexto = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'lblDesconto
        '
        Me.lblDesconto.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesconto.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblDesconto.Appearance.Options.UseFont = True
        Me.lblDesconto.Appearance.Options.UseForeColor = True
        Me.lblDesconto.Appearance.Options.UseTextOptions = True
        Me.lblDesconto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDesconto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDesconto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDesconto.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDesconto.Location = New System.Drawing.Point(0, 0)
        Me.lblDesconto.Name = "lblDesconto"
        Me.lblDesconto.Size = New System.Drawing.Size(509, 54)
        Me.lblDesconto.TabIndex = 1
        '
        'lblTexto
        '
        Me.lblTexto.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTexto.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblTexto.Appearance.Options.UseFont = True
        Me.lblTexto.Appearance.Options.UseForeColor = True
        Me.lblTexto.Appearance.Options.UseTextOptions = True
        Me.lblTexto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTexto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTexto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTexto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTexto.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTexto.Location = New System.Drawing.Point(0, 54)
        Me.lblTexto.Name = "lblTexto"
        Me.lblTexto.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.lblTexto.Size = New System.Drawing.Size(509, 92)
        Me.lblTexto.TabIndex = 2
        '
        'frmCB_Regras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(509, 147)
        Me.Controls.Add(Me.lblTexto)
        Me.Controls.Add(Me.lblDesconto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCB_Regras"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Regras do Cupom de Desconto"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDesconto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTexto As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
