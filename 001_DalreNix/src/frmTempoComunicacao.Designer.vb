Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTempoComunicacao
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
        Me.components = New System.ComponentModel.Container()
        Me.fraCor = New DevExpress.XtraEditors.PanelControl()
        Me.lblTempo = New DevExpress.XtraEditors.LabelControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.fraCor2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblTempo2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.fraCor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCor.SuspendLayout()
        CType(Me.fraCor2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCor2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraCor
        '
        Me.fraCor.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.fraCor.Appearance.Options.UseBackColor = True
        Me.fraCor.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraCor.Controls.Add(Me.lblTempo)
        Me.fraCor.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCor.Location = New System.Drawing.Point(2, 2)
        Me.fraCor.Name = "fraCor"
        Me.fraCor.Size = New System.Drawing.Size(296, 105)
        Me.fraCor.TabIndex = 0
        '
        'lblTempo
        '
        Me.lblTempo.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempo.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTempo.Appearance.Options.UseFont = True
        Me.lblTempo.Appearance.Options.UseForeColor = True
        Me.lblTempo.Appearance.Options.UseTextOptions = True
        Me.lblTempo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTempo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTempo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTempo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTempo.Location = New System.Drawing.Point(0, 0)
        Me.lblTempo.Name = "lblTempo"
        Me.lblTempo.Size = New System.Drawing.Size(296, 105)
        Me.lblTempo.TabIndex = 0
        Me.lblTempo.Text = "9999 seg."
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'fraCor2
        '
        Me.fraCor2.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.fraCor2.Appearance.Options.UseBackColor = True
        Me.fraCor2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraCor2.Controls.Add(Me.lblTempo2)
        Me.fraCor2.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraCor2.Location = New System.Drawing.Point(303, 2)
        Me.fraCor2.Name = "fraCor2"
        Me.fraCor2.Size = New System.Drawing.Size(179, 105)
        Me.fraCor2.TabIndex = 1
        '
        'lblTempo2
        '
        Me.lblTempo2.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempo2.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTempo2.Appearance.Options.UseFont = True
        Me.lblTempo2.Appearance.Options.UseForeColor = True
        Me.lblTempo2.Appearance.Options.UseTextOptions = True
        Me.lblTempo2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTempo2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTempo2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTempo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTempo2.Location = New System.Drawing.Point(0, 0)
        Me.lblTempo2.Name = "lblTempo2"
        Me.lblTempo2.Size = New System.Drawing.Size(179, 105)
        Me.lblTempo2.TabIndex = 0
        Me.lblTempo2.Text = "9999 hr."
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraCor)
        Me.PanelControl1.Controls.Add(Me.fraCor2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(484, 109)
        Me.PanelControl1.TabIndex = 2
        '
        'frmTempoComunicacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 109)
        Me.Controls.Add(Me.PanelControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTempoComunicacao"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tempo de Comunicação"
        CType(Me.fraCor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCor.ResumeLayout(False)
        CType(Me.fraCor2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCor2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraCor As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblTempo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Timer1 As Timer
    Friend WithEvents fraCor2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblTempo2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
End Namespace
