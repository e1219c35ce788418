Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendaDoisPedidos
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPedido1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPedido2 = New DevExpress.XtraEditors.TextEdit()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtPedido1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedido2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtPedido1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txtPedido2)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(300, 100)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Fechar dois pedidos na mesma venda"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 34)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "1º Pedido"
        '
        'txtPedido1
        '
        Me.txtPedido1.EnterMoveNextControl = True
        Me.txtPedido1.Location = New System.Drawing.Point(12, 54)
        Me.txtPedido1.Name = "txtPedido1"
        Me.txtPedido1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.txtPedido1.Properties.Appearance.Options.UseFont = True
        Me.txtPedido1.Properties.MaxLength = 9
        Me.txtPedido1.Size = New System.Drawing.Size(130, 30)
        Me.txtPedido1.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(158, 34)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "2º Pedido"
        '
        'txtPedido2
        '
        Me.txtPedido2.EnterMoveNextControl = True
        Me.txtPedido2.Location = New System.Drawing.Point(158, 54)
        Me.txtPedido2.Name = "txtPedido2"
        Me.txtPedido2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.txtPedido2.Properties.Appearance.Options.UseFont = True
        Me.txtPedido2.Properties.MaxLength = 9
        Me.txtPedido2.Size = New System.Drawing.Size(130, 30)
        Me.txtPedido2.TabIndex = 3
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 112)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(90, 32)
        Me.cmdConfirma.TabIndex = 1
        Me.cmdConfirma.Text = "Confirma"
        '
        'cmdCancela
        '
        Me.cmdCancela.Location = New System.Drawing.Point(215, 112)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(90, 32)
        Me.cmdCancela.TabIndex = 2
        Me.cmdCancela.Text = "Cancela"
        '
        'frmVendaDoisPedidos
        '
        Me.CancelButton = Me.cmdCancela
        Me.ClientSize = New System.Drawing.Size(310, 150)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.cmdCancela)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVendaDoisPedidos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Venda com 2 Pedidos"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtPedido1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedido2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPedido1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPedido2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
