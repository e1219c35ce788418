Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSolicitarGerente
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmdTroca = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDesacordo = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(400, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "A troca precisa da autorização do gerente. Escolha o tipo de troca."
        '
        'cmdTroca
        '
        Me.cmdTroca.Location = New System.Drawing.Point(10, 70)
        Me.cmdTroca.Name = "cmdTroca"
        Me.cmdTroca.Size = New System.Drawing.Size(400, 36)
        Me.cmdTroca.TabIndex = 1
        Me.cmdTroca.Text = "Troca dentro da política da loja"
        '
        'cmdDesacordo
        '
        Me.cmdDesacordo.Location = New System.Drawing.Point(10, 112)
        Me.cmdDesacordo.Name = "cmdDesacordo"
        Me.cmdDesacordo.Size = New System.Drawing.Size(400, 36)
        Me.cmdDesacordo.TabIndex = 2
        Me.cmdDesacordo.Text = "Troca com itens em desacordo (imprime autorização)"
        '
        'cmdCancela
        '
        Me.cmdCancela.Location = New System.Drawing.Point(10, 154)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(400, 36)
        Me.cmdCancela.TabIndex = 3
        Me.cmdCancela.Text = "Cancela"
        '
        'frmSolicitarGerente
        '
        Me.CancelButton = Me.cmdCancela
        Me.ClientSize = New System.Drawing.Size(420, 200)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cmdTroca)
        Me.Controls.Add(Me.cmdDesacordo)
        Me.Controls.Add(Me.cmdCancela)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSolicitarGerente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Autorização de Troca"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdTroca As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDesacordo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
