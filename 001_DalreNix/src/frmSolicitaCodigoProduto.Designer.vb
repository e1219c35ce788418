Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSolicitaCodigoProduto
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
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSolicitaCodigoProduto))
        Me.fraProduto = New DevExpress.XtraEditors.GroupControl()
        Me.lblFechar = New DevExpress.XtraEditors.LabelControl()
        Me.chkCompletar = New DevExpress.XtraEditors.CheckEdit()
        Me.txtProduto = New DevExpress.XtraEditors.TextEdit()
        Me.cmOk = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.fraProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraProduto.SuspendLayout()
        CType(Me.chkCompletar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProduto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraProduto
        '
        Me.fraProduto.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProduto.AppearanceCaption.Options.UseFont = True
        Me.fraProduto.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.fraProduto.Controls.Add(Me.lblFechar)
        Me.fraProduto.Controls.Add(Me.chkCompletar)
        Me.fraProduto.Controls.Add(Me.txtProduto)
        Me.fraProduto.Controls.Add(Me.cmOk)
        ButtonImageOptions1.SvgImage = CType(resources.GetObject("ButtonImageOptions1.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.fraProduto.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Buscar", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraProduto.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraProduto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraProduto.Location = New System.Drawing.Point(0, 0)
        Me.fraProduto.Name = "fraProduto"
        Me.fraProduto.Size = New System.Drawing.Size(295, 116)
        Me.fraProduto.TabIndex = 0
        Me.fraProduto.Text = "Produto"
        '
        'lblFechar
        '
        Me.lblFechar.Location = New System.Drawing.Point(227, 93)
        Me.lblFechar.Name = "lblFechar"
        Me.lblFechar.Size = New System.Drawing.Size(56, 13)
        Me.lblFechar.TabIndex = 44
        Me.lblFechar.Text = "(F6) Fechar"
        '
        'chkCompletar
        '
        Me.chkCompletar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[False]
        Me.chkCompletar.Location = New System.Drawing.Point(12, 88)
        Me.chkCompletar.Name = "chkCompletar"
        Me.chkCompletar.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCompletar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkCompletar.Properties.Caption = "Completar com Zeros"
        Me.chkCompletar.Size = New System.Drawing.Size(131, 20)
        Me.chkCompletar.TabIndex = 43
        Me.chkCompletar.Visible = False
        '
        'txtProduto
        '
        Me.txtProduto.EditValue = ""
        Me.txtProduto.Location = New System.Drawing.Point(12, 44)
        Me.txtProduto.Name = "txtProduto"
        Me.txtProduto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProduto.Properties.Appearance.Options.UseFont = True
        Me.txtProduto.Properties.MaxLength = 16
        Me.txtProduto.Size = New System.Drawing.Size(224, 38)
        Me.txtProduto.TabIndex = 1
        '
        'cmOk
        '
        Me.cmOk.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmOk.Appearance.Options.UseFont = True
        Me.cmOk.Appearance.Options.UseTextOptions = True
        Me.cmOk.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmOk.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.cmOk.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmOk.ImageOptions.SvgImage = CType(resources.GetObject("cmOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmOk.Location = New System.Drawing.Point(245, 44)
        Me.cmOk.Name = "cmOk"
        Me.cmOk.Size = New System.Drawing.Size(38, 38)
        Me.cmOk.TabIndex = 2
        '
        'frmSolicitaCodigoProduto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(295, 116)
        Me.Controls.Add(Me.fraProduto)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSolicitaCodigoProduto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Código do Produto"
        CType(Me.fraProduto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraProduto.ResumeLayout(False)
        Me.fraProduto.PerformLayout()
        CType(Me.chkCompletar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProduto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraProduto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtProduto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkCompletar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblFechar As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
