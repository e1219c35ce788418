Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfirmaOpcoes
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmdOpcao1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOpcao2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOpcao3 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(0, 103, 192)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(560, 26)
        Me.LabelControl2.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(5, 31)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(550, 120)
        Me.PanelControl1.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.TabIndex = 0
        '
        'cmdOpcao1
        '
        Me.cmdOpcao1.Location = New System.Drawing.Point(5, 158)
        Me.cmdOpcao1.Name = "cmdOpcao1"
        Me.cmdOpcao1.Size = New System.Drawing.Size(170, 34)
        Me.cmdOpcao1.TabIndex = 2
        '
        'cmdOpcao2
        '
        Me.cmdOpcao2.Location = New System.Drawing.Point(195, 158)
        Me.cmdOpcao2.Name = "cmdOpcao2"
        Me.cmdOpcao2.Size = New System.Drawing.Size(170, 34)
        Me.cmdOpcao2.TabIndex = 3
        '
        'cmdOpcao3
        '
        Me.cmdOpcao3.Location = New System.Drawing.Point(385, 158)
        Me.cmdOpcao3.Name = "cmdOpcao3"
        Me.cmdOpcao3.Size = New System.Drawing.Size(170, 34)
        Me.cmdOpcao3.TabIndex = 4
        '
        'frmConfirmaOpcoes
        '
        Me.CancelButton = Me.cmdOpcao3
        Me.ClientSize = New System.Drawing.Size(560, 198)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdOpcao3)
        Me.Controls.Add(Me.cmdOpcao2)
        Me.Controls.Add(Me.cmdOpcao1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmConfirmaOpcoes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdOpcao1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOpcao2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOpcao3 As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
