Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInformarChaveAcesso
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
        Me.fraChaveAcesso = New DevExpress.XtraEditors.GroupControl()
        Me.cmdValidarChave = New DevExpress.XtraEditors.SimpleButton()
        Me.txtChaveAcesso = New DevExpress.XtraEditors.TextEdit()
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraChaveAcesso.SuspendLayout()
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraChaveAcesso
        '
        Me.fraChaveAcesso.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraChaveAcesso.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraChaveAcesso.AppearanceCaption.Options.UseFont = True
        Me.fraChaveAcesso.AppearanceCaption.Options.UseForeColor = True
        Me.fraChaveAcesso.Controls.Add(Me.cmdValidarChave)
        Me.fraChaveAcesso.Controls.Add(Me.txtChaveAcesso)
        Me.fraChaveAcesso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraChaveAcesso.Location = New System.Drawing.Point(0, 0)
        Me.fraChaveAcesso.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraChaveAcesso.Name = "fraChaveAcesso"
        Me.fraChaveAcesso.Size = New System.Drawing.Size(548, 63)
        Me.fraChaveAcesso.TabIndex = 0
        Me.fraChaveAcesso.Text = "Chave de Acesso NFE"
        '
        'cmdValidarChave
        '
        Me.cmdValidarChave.Appearance.Options.UseTextOptions = True
        Me.cmdValidarChave.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdValidarChave.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdValidarChave.Location = New System.Drawing.Point(496, 22)
        Me.cmdValidarChave.Name = "cmdValidarChave"
        Me.cmdValidarChave.Size = New System.Drawing.Size(50, 39)
        Me.cmdValidarChave.TabIndex = 2
        Me.cmdValidarChave.Text = "Validar Chave"
        '
        'txtChaveAcesso
        '
        Me.txtChaveAcesso.EditValue = ""
        Me.txtChaveAcesso.EnterMoveNextControl = True
        Me.txtChaveAcesso.Location = New System.Drawing.Point(7, 26)
        Me.txtChaveAcesso.Name = "txtChaveAcesso"
        Me.txtChaveAcesso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaveAcesso.Properties.Appearance.Options.UseFont = True
        Me.txtChaveAcesso.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtChaveAcesso.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtChaveAcesso.Properties.MaskSettings.Set("mask", "\d+")
        Me.txtChaveAcesso.Properties.MaxLength = 44
        Me.txtChaveAcesso.Size = New System.Drawing.Size(483, 32)
        Me.txtChaveAcesso.TabIndex = 1
        '
        'frmInformarChaveAcesso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 63)
        Me.Controls.Add(Me.fraChaveAcesso)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInformarChaveAcesso"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Informar Chave de Acesso"
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraChaveAcesso.ResumeLayout(False)
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraChaveAcesso As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdValidarChave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtChaveAcesso As DevExpress.XtraEditors.TextEdit
End Class
End Namespace
