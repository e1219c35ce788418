Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFCeStatusOperacao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFCeStatusOperacao))
        Me.txtCompleto = New System.Windows.Forms.RichTextBox()
        Me.cmdVelmerex = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblMotivo = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCompleto
        '
        Me.txtCompleto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCompleto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompleto.Location = New System.Drawing.Point(0, 108)
        Me.txtCompleto.Name = "txtCompleto"
        Me.txtCompleto.Size = New System.Drawing.Size(463, 354)
        Me.txtCompleto.TabIndex = 8
        Me.txtCompleto.Text = ""
        '
        'cmdVelmerex
        '
        Me.cmdVelmerex.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVelmerex.Appearance.Options.UseFont = True
        Me.cmdVelmerex.Appearance.Options.UseTextOptions = True
        Me.cmdVelmerex.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdVelmerex.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdVelmerex.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVelmerex.ImageOptions.SvgImage = CType(resources.GetObject("cmdVelmerex.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVelmerex.Location = New System.Drawing.Point(2, 2)
        Me.cmdVelmerex.Name = "cmdVelmerex"
        Me.cmdVelmerex.Size = New System.Drawing.Size(74, 66)
        Me.cmdVelmerex.TabIndex = 9
        Me.cmdVelmerex.Text = "Consultar"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdVelmerex)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(463, 70)
        Me.PanelControl1.TabIndex = 10
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblMotivo)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 70)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(463, 38)
        Me.PanelControl2.TabIndex = 11
        '
        'lblMotivo
        '
        Me.lblMotivo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotivo.Appearance.Options.UseFont = True
        Me.lblMotivo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMotivo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotivo.Location = New System.Drawing.Point(2, 2)
        Me.lblMotivo.Name = "lblMotivo"
        Me.lblMotivo.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblMotivo.Size = New System.Drawing.Size(459, 34)
        Me.lblMotivo.TabIndex = 0
        '
        'frmNFCeStatusOperacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 462)
        Me.Controls.Add(Me.txtCompleto)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmNFCeStatusOperacao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Status Operação"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCompleto As RichTextBox
    Friend WithEvents cmdVelmerex As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblMotivo As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
