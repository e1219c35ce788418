Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCB_CashCupom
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cmd1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmd0 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd3 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(373, 75)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Cliente possui mais de um tipo de desconto que pode ser utilizado."
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Location = New System.Drawing.Point(2, 77)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(373, 57)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Qual desconto o cliente deseja utilizar ?"
        '
        'cmd1
        '
        Me.cmd1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1.Appearance.Options.UseFont = True
        Me.cmd1.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmd1.Location = New System.Drawing.Point(2, 2)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(373, 78)
        Me.cmd1.TabIndex = 2
        Me.cmd1.Text = "Cashback"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmd0)
        Me.PanelControl1.Controls.Add(Me.cmd3)
        Me.PanelControl1.Controls.Add(Me.cmd2)
        Me.PanelControl1.Controls.Add(Me.cmd1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 135)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(377, 316)
        Me.PanelControl1.TabIndex = 3
        '
        'cmd0
        '
        Me.cmd0.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd0.Appearance.Options.UseFont = True
        Me.cmd0.Appearance.Options.UseTextOptions = True
        Me.cmd0.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmd0.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmd0.Location = New System.Drawing.Point(2, 236)
        Me.cmd0.Name = "cmd0"
        Me.cmd0.Size = New System.Drawing.Size(373, 78)
        Me.cmd0.TabIndex = 4
        Me.cmd0.Text = "Não Usar"
        '
        'cmd3
        '
        Me.cmd3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd3.Appearance.Options.UseFont = True
        Me.cmd3.Appearance.Options.UseTextOptions = True
        Me.cmd3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmd3.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmd3.Location = New System.Drawing.Point(2, 158)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.Size = New System.Drawing.Size(373, 78)
        Me.cmd3.TabIndex = 5
        Me.cmd3.Text = "Cupom de Desconto em R$"
        '
        'cmd2
        '
        Me.cmd2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2.Appearance.Options.UseFont = True
        Me.cmd2.Appearance.Options.UseTextOptions = True
        Me.cmd2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmd2.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmd2.Location = New System.Drawing.Point(2, 80)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(373, 78)
        Me.cmd2.TabIndex = 3
        Me.cmd2.Text = "Cupom de Desconto em %"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(377, 135)
        Me.PanelControl2.TabIndex = 4
        '
        'frmCB_CashCupom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 451)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCB_CashCupom"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Opção de Desconto"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmd1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmd0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmd3 As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
