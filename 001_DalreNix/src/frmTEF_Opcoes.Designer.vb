Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTEF_Opcoes
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTEF_Opcoes))
        Me.optTEF = New DevExpress.XtraEditors.RadioGroup()
        Me.fraGrupo = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdAnterior = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdFechar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.optTEF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'optTEF
        '
        Me.optTEF.Dock = System.Windows.Forms.DockStyle.Top
        Me.optTEF.Location = New System.Drawing.Point(2, 22)
        Me.optTEF.Name = "optTEF"
        Me.optTEF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTEF.Properties.Appearance.Options.UseFont = True
        Me.optTEF.Size = New System.Drawing.Size(405, 359)
        Me.optTEF.TabIndex = 7
        '
        'fraGrupo
        '
        Me.fraGrupo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraGrupo.AppearanceCaption.Options.UseFont = True
        Me.fraGrupo.AppearanceCaption.Options.UseForeColor = True
        Me.fraGrupo.Controls.Add(Me.optTEF)
        Me.fraGrupo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraGrupo.Location = New System.Drawing.Point(0, 0)
        Me.fraGrupo.Name = "fraGrupo"
        Me.fraGrupo.Size = New System.Drawing.Size(409, 386)
        Me.fraGrupo.TabIndex = 9
        Me.fraGrupo.Text = "TEF"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdAnterior)
        Me.PanelControl1.Controls.Add(Me.cmdConfirma)
        Me.PanelControl1.Controls.Add(Me.cmdFechar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 386)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(409, 84)
        Me.PanelControl1.TabIndex = 12
        '
        'cmdAnterior
        '
        Me.cmdAnterior.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnterior.Appearance.Options.UseFont = True
        Me.cmdAnterior.Appearance.Options.UseTextOptions = True
        Me.cmdAnterior.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdAnterior.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdAnterior.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdAnterior.ImageOptions.SvgImage = CType(resources.GetObject("cmdAnterior.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAnterior.Location = New System.Drawing.Point(255, 2)
        Me.cmdAnterior.Name = "cmdAnterior"
        Me.cmdAnterior.Size = New System.Drawing.Size(76, 80)
        Me.cmdAnterior.TabIndex = 1
        Me.cmdAnterior.Text = "Tela Anterior"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfirma.Appearance.Options.UseFont = True
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(76, 80)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'cmdFechar
        '
        Me.cmdFechar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFechar.Appearance.Options.UseFont = True
        Me.cmdFechar.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdFechar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFechar.ImageOptions.SvgImage = CType(resources.GetObject("cmdFechar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdFechar.Location = New System.Drawing.Point(331, 2)
        Me.cmdFechar.Name = "cmdFechar"
        Me.cmdFechar.Size = New System.Drawing.Size(76, 80)
        Me.cmdFechar.TabIndex = 2
        Me.cmdFechar.Text = "Fechar"
        '
        'frmTEF_Opcoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(409, 470)
        Me.Controls.Add(Me.fraGrupo)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTEF_Opcoes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Opções TEF"
        CType(Me.optTEF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents optTEF As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraGrupo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdAnterior As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFechar As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
