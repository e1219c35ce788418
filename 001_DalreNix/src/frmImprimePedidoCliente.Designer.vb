Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimePedidoCliente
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCaixa = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPacote = New DevExpress.XtraEditors.SimpleButton()
        Me.chkVisualizar = New DevExpress.XtraEditors.CheckEdit()
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkVisualizar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmdImprimir)
        Me.GroupControl1.Controls.Add(Me.cmdCliente)
        Me.GroupControl1.Controls.Add(Me.cmdCaixa)
        Me.GroupControl1.Controls.Add(Me.cmdPacote)
        Me.GroupControl1.Controls.Add(Me.chkVisualizar)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(300, 210)
        Me.GroupControl1.TabIndex = 0
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Location = New System.Drawing.Point(12, 32)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(276, 34)
        Me.cmdImprimir.TabIndex = 0
        Me.cmdImprimir.Text = "Imprimir Todas as Vias"
        '
        'cmdCliente
        '
        Me.cmdCliente.Location = New System.Drawing.Point(12, 72)
        Me.cmdCliente.Name = "cmdCliente"
        Me.cmdCliente.Size = New System.Drawing.Size(276, 30)
        Me.cmdCliente.TabIndex = 1
        Me.cmdCliente.Text = "Via Cliente"
        '
        'cmdCaixa
        '
        Me.cmdCaixa.Location = New System.Drawing.Point(12, 106)
        Me.cmdCaixa.Name = "cmdCaixa"
        Me.cmdCaixa.Size = New System.Drawing.Size(276, 30)
        Me.cmdCaixa.TabIndex = 2
        Me.cmdCaixa.Text = "Via Caixa"
        '
        'cmdPacote
        '
        Me.cmdPacote.Location = New System.Drawing.Point(12, 140)
        Me.cmdPacote.Name = "cmdPacote"
        Me.cmdPacote.Size = New System.Drawing.Size(276, 30)
        Me.cmdPacote.TabIndex = 3
        Me.cmdPacote.Text = "Via Pacote"
        '
        'chkVisualizar
        '
        Me.chkVisualizar.Location = New System.Drawing.Point(12, 178)
        Me.chkVisualizar.Name = "chkVisualizar"
        Me.chkVisualizar.Properties.Caption = "Visualizar na tela antes de imprimir"
        Me.chkVisualizar.Size = New System.Drawing.Size(276, 20)
        Me.chkVisualizar.TabIndex = 4
        '
        'cmdSair
        '
        Me.cmdSair.Location = New System.Drawing.Point(215, 222)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(90, 32)
        Me.cmdSair.TabIndex = 1
        Me.cmdSair.Text = "Sair"
        '
        'frmImprimePedidoCliente
        '
        Me.CancelButton = Me.cmdSair
        Me.ClientSize = New System.Drawing.Size(310, 260)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cmdSair)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImprimePedidoCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Impressão do Pedido"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkVisualizar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCaixa As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPacote As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkVisualizar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
