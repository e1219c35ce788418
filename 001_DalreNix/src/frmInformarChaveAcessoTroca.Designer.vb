Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInformarChaveAcessoTroca
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer  
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer.  
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.  
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInformarChaveAcessoTroca))
        Me.fraChaveAcesso = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdValidarChave = New DevExpress.XtraEditors.SimpleButton()
        Me.chkSemCupom = New DevExpress.XtraEditors.CheckEdit()
        Me.txtChaveAcesso = New DevExpress.XtraEditors.TextEdit()
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraChaveAcesso.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.chkSemCupom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraChaveAcesso
        '
        Me.fraChaveAcesso.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraChaveAcesso.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraChaveAcesso.AppearanceCaption.Options.UseFont = True
        Me.fraChaveAcesso.AppearanceCaption.Options.UseForeColor = True
        Me.fraChaveAcesso.Controls.Add(Me.PanelControl1)
        Me.fraChaveAcesso.Controls.Add(Me.chkSemCupom)
        Me.fraChaveAcesso.Controls.Add(Me.txtChaveAcesso)
        Me.fraChaveAcesso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraChaveAcesso.Location = New System.Drawing.Point(0, 0)
        Me.fraChaveAcesso.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraChaveAcesso.Name = "fraChaveAcesso"
        Me.fraChaveAcesso.Size = New System.Drawing.Size(571, 174)
        Me.fraChaveAcesso.TabIndex = 0
        Me.fraChaveAcesso.Text = "Chave de Acesso"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.cmdValidarChave)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(2, 97)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(567, 75)
        Me.PanelControl1.TabIndex = 4
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(494, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(71, 71)
        Me.SimpleButton2.TabIndex = 4
        Me.SimpleButton2.Text = "Cancelar"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(73, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(71, 71)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "Buscar Cupons"
        '
        'cmdValidarChave
        '
        Me.cmdValidarChave.Appearance.Options.UseTextOptions = True
        Me.cmdValidarChave.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdValidarChave.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdValidarChave.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdValidarChave.ImageOptions.SvgImage = CType(resources.GetObject("cmdValidarChave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdValidarChave.Location = New System.Drawing.Point(2, 2)
        Me.cmdValidarChave.Name = "cmdValidarChave"
        Me.cmdValidarChave.Size = New System.Drawing.Size(71, 71)
        Me.cmdValidarChave.TabIndex = 2
        Me.cmdValidarChave.Text = "Confirmar"
        '
        'chkSemCupom
        '
        Me.chkSemCupom.Location = New System.Drawing.Point(7, 66)
        Me.chkSemCupom.Name = "chkSemCupom"
        Me.chkSemCupom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSemCupom.Properties.Appearance.Options.UseFont = True
        Me.chkSemCupom.Properties.Caption = "Cliente não possui Cupom Fiscal do Produto"
        Me.chkSemCupom.Size = New System.Drawing.Size(559, 22)
        Me.chkSemCupom.TabIndex = 3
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
        Me.txtChaveAcesso.Size = New System.Drawing.Size(559, 32)
        Me.txtChaveAcesso.TabIndex = 1
        '
        'frmInformarChaveAcessoTroca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 174)
        Me.Controls.Add(Me.fraChaveAcesso)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInformarChaveAcessoTroca"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Troca"
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraChaveAcesso.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.chkSemCupom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraChaveAcesso As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdValidarChave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtChaveAcesso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkSemCupom As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
