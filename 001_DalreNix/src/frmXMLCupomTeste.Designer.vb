Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXMLCupomTeste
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
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdFechar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdReenviar = New DevExpress.XtraEditors.SimpleButton()
        Me.txtXML = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.txtXML.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdFechar)
        Me.PanelControl2.Controls.Add(Me.cmdReenviar)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 497)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(784, 64)
        Me.PanelControl2.TabIndex = 1
        '
        'cmdFechar
        '
        Me.cmdFechar.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdFechar.Location = New System.Drawing.Point(702, 2)
        Me.cmdFechar.Name = "cmdFechar"
        Me.cmdFechar.Size = New System.Drawing.Size(80, 60)
        Me.cmdFechar.TabIndex = 1
        Me.cmdFechar.Text = "Fechar"
        '
        'cmdReenviar
        '
        Me.cmdReenviar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdReenviar.Location = New System.Drawing.Point(2, 2)
        Me.cmdReenviar.Name = "cmdReenviar"
        Me.cmdReenviar.Size = New System.Drawing.Size(80, 60)
        Me.cmdReenviar.TabIndex = 0
        Me.cmdReenviar.Text = "Enviar"
        '
        'txtXML
        '
        Me.txtXML.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtXML.Location = New System.Drawing.Point(0, 0)
        Me.txtXML.Name = "txtXML"
        Me.txtXML.Properties.Appearance.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXML.Properties.Appearance.Options.UseFont = True
        Me.txtXML.Size = New System.Drawing.Size(784, 497)
        Me.txtXML.TabIndex = 0
        '
        'frmXMLCupomTeste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.txtXML)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.ShowIcon = False
        Me.MinimizeBox = False
        Me.Name = "frmXMLCupomTeste"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "XML do Cupom (Teste)"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.txtXML.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdReenviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtXML As DevExpress.XtraEditors.MemoEdit
End Class
End Namespace
