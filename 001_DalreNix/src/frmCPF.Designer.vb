Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCPF
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCPF))
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.tilPrincipal = New DevExpress.XtraEditors.TileControl()
        Me.tilGrupos = New DevExpress.XtraEditors.TileGroup()
        Me.tilCPF = New DevExpress.XtraEditors.TileItem()
        Me.tilSemCPF = New DevExpress.XtraEditors.TileItem()
        Me.fraCPF = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.tilConfirma = New DevExpress.XtraEditors.TileItem()
        Me.TileItem7 = New DevExpress.XtraEditors.TileItem()
        Me.chkNFCeVelmerex = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCupomTroca = New DevExpress.XtraEditors.CheckEdit()
        Me.lblCNPJ = New DevExpress.XtraEditors.LabelControl()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF.SuspendLayout()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNFCeVelmerex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCupomTroca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tilPrincipal
        '
        Me.tilPrincipal.AllowDrag = False
        Me.tilPrincipal.AllowItemHover = True
        Me.tilPrincipal.AllowSelectedItem = True
        Me.tilPrincipal.AppearanceItem.Hovered.BackColor = System.Drawing.Color.LightGray
        Me.tilPrincipal.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.tilPrincipal.AppearanceItem.Normal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tilPrincipal.AppearanceItem.Normal.BorderColor = System.Drawing.Color.DarkGray
        Me.tilPrincipal.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilPrincipal.AppearanceItem.Normal.ForeColor = System.Drawing.Color.SteelBlue
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseBackColor = True
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseFont = True
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseForeColor = True
        Me.tilPrincipal.AppearanceText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilPrincipal.AppearanceText.ForeColor = System.Drawing.Color.Navy
        Me.tilPrincipal.AppearanceText.Options.UseFont = True
        Me.tilPrincipal.AppearanceText.Options.UseForeColor = True
        Me.tilPrincipal.ColumnCount = 3
        Me.tilPrincipal.Cursor = System.Windows.Forms.Cursors.Default
        Me.tilPrincipal.Dock = System.Windows.Forms.DockStyle.Top
        Me.tilPrincipal.Groups.Add(Me.tilGrupos)
        Me.tilPrincipal.IndentBetweenItems = 5
        Me.tilPrincipal.ItemCheckMode = DevExpress.XtraEditors.TileItemCheckMode.Single
        Me.tilPrincipal.ItemSize = 90
        Me.tilPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.tilPrincipal.MaxId = 46
        Me.tilPrincipal.Name = "tilPrincipal"
        Me.tilPrincipal.OptionsAdaptiveLayout.ItemMinSize = New System.Drawing.Size(75, 75)
        Me.tilPrincipal.OptionsLayout.RestoreTileContent = False
        Me.tilPrincipal.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tilPrincipal.Padding = New System.Windows.Forms.Padding(5)
        Me.tilPrincipal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tilPrincipal.Size = New System.Drawing.Size(295, 116)
        Me.tilPrincipal.TabIndex = 2
        Me.tilPrincipal.Text = "Grupo"
        '
        'tilGrupos
        '
        Me.tilGrupos.Items.Add(Me.tilCPF)
        Me.tilGrupos.Items.Add(Me.tilSemCPF)
        Me.tilGrupos.Name = "tilGrupos"
        '
        'tilCPF
        '
        TileItemElement1.Text = "CPF"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.tilCPF.Elements.Add(TileItemElement1)
        Me.tilCPF.Id = 35
        Me.tilCPF.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.tilCPF.Name = "tilCPF"
        '
        'tilSemCPF
        '
        Me.tilSemCPF.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilSemCPF.AppearanceItem.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tilSemCPF.AppearanceItem.Normal.Options.UseFont = True
        Me.tilSemCPF.AppearanceItem.Normal.Options.UseForeColor = True
        TileItemElement2.Text = "Sem CPF"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.tilSemCPF.Elements.Add(TileItemElement2)
        Me.tilSemCPF.Id = 39
        Me.tilSemCPF.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.tilSemCPF.Name = "tilSemCPF"
        '
        'fraCPF
        '
        Me.fraCPF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCPF.AppearanceCaption.Options.UseFont = True
        Me.fraCPF.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF.Controls.Add(Me.txtCPF)
        Me.fraCPF.Controls.Add(Me.lblCNPJ)
        Me.fraCPF.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("CNPJ (Provisório)", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraCPF.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraCPF.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCPF.Location = New System.Drawing.Point(0, 116)
        Me.fraCPF.Name = "fraCPF"
        Me.fraCPF.Size = New System.Drawing.Size(295, 82)
        Me.fraCPF.TabIndex = 0
        Me.fraCPF.Text = "CPF"
        '
        'txtCPF
        '
        Me.txtCPF.EditValue = ""
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(28, 34)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Properties.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.txtCPF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Properties.Appearance.Options.UseBackColor = True
        Me.txtCPF.Properties.Appearance.Options.UseFont = True
        Me.txtCPF.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCPF.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCPF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtCPF.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtCPF.Properties.MaskSettings.Set("mask", "\d\d\d\.\d\d\d\.\d\d\d-\d\d")
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Size = New System.Drawing.Size(236, 34)
        Me.txtCPF.TabIndex = 0
        '
        'TileControl1
        '
        Me.TileControl1.AllowDrag = False
        Me.TileControl1.AllowItemHover = True
        Me.TileControl1.AppearanceItem.Hovered.BackColor = System.Drawing.Color.LightGray
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TileControl1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.DarkGray
        Me.TileControl1.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceItem.Normal.ForeColor = System.Drawing.Color.SteelBlue
        Me.TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseFont = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseForeColor = True
        Me.TileControl1.AppearanceText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceText.ForeColor = System.Drawing.Color.Navy
        Me.TileControl1.AppearanceText.Options.UseFont = True
        Me.TileControl1.AppearanceText.Options.UseForeColor = True
        Me.TileControl1.ColumnCount = 3
        Me.TileControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TileControl1.Groups.Add(Me.TileGroup1)
        Me.TileControl1.IndentBetweenItems = 5
        Me.TileControl1.ItemCheckMode = DevExpress.XtraEditors.TileItemCheckMode.Single
        Me.TileControl1.ItemSize = 90
        Me.TileControl1.Location = New System.Drawing.Point(0, 198)
        Me.TileControl1.MaxId = 46
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.OptionsAdaptiveLayout.ItemMinSize = New System.Drawing.Size(75, 75)
        Me.TileControl1.OptionsLayout.RestoreTileContent = False
        Me.TileControl1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.TileControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TileControl1.Size = New System.Drawing.Size(295, 113)
        Me.TileControl1.TabIndex = 3
        Me.TileControl1.Text = "Grupo"
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.tilConfirma)
        Me.TileGroup1.Items.Add(Me.TileItem7)
        Me.TileGroup1.Name = "TileGroup1"
        '
        'tilConfirma
        '
        Me.tilConfirma.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilConfirma.AppearanceItem.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tilConfirma.AppearanceItem.Normal.Options.UseFont = True
        Me.tilConfirma.AppearanceItem.Normal.Options.UseForeColor = True
        TileItemElement3.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement3.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement3.Text = "Fechar Venda"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.tilConfirma.Elements.Add(TileItemElement3)
        Me.tilConfirma.Id = 43
        Me.tilConfirma.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.tilConfirma.Name = "tilConfirma"
        '
        'TileItem7
        '
        Me.TileItem7.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem7.AppearanceItem.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileItem7.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem7.AppearanceItem.Normal.Options.UseForeColor = True
        TileItemElement4.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement4.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage1"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement4.Text = "Cancelar"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem7.Elements.Add(TileItemElement4)
        Me.TileItem7.Id = 45
        Me.TileItem7.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.TileItem7.Name = "TileItem7"
        '
        'chkNFCeVelmerex
        '
        Me.chkNFCeVelmerex.Location = New System.Drawing.Point(5, 339)
        Me.chkNFCeVelmerex.Name = "chkNFCeVelmerex"
        Me.chkNFCeVelmerex.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNFCeVelmerex.Properties.Appearance.Options.UseFont = True
        Me.chkNFCeVelmerex.Properties.Caption = "Editar Parâmetros da NFC-e (Suporte)"
        Me.chkNFCeVelmerex.Size = New System.Drawing.Size(279, 20)
        Me.chkNFCeVelmerex.TabIndex = 5
        Me.chkNFCeVelmerex.Visible = False
        '
        'chkCupomTroca
        '
        Me.chkCupomTroca.Location = New System.Drawing.Point(5, 313)
        Me.chkCupomTroca.Name = "chkCupomTroca"
        Me.chkCupomTroca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCupomTroca.Properties.Appearance.Options.UseFont = True
        Me.chkCupomTroca.Properties.Caption = "Imprimir Cupom para Troca"
        Me.chkCupomTroca.Size = New System.Drawing.Size(279, 20)
        Me.chkCupomTroca.TabIndex = 4
        '
        'lblCNPJ
        '
        Me.lblCNPJ.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCNPJ.Appearance.Options.UseFont = True
        Me.lblCNPJ.Appearance.Options.UseTextOptions = True
        Me.lblCNPJ.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCNPJ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCNPJ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCNPJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCNPJ.Location = New System.Drawing.Point(2, 22)
        Me.lblCNPJ.Name = "lblCNPJ"
        Me.lblCNPJ.Size = New System.Drawing.Size(291, 58)
        Me.lblCNPJ.TabIndex = 1
        Me.lblCNPJ.Text = "12.345.678/0001-00"
        Me.lblCNPJ.Visible = False
        '
        'frmCPF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(295, 366)
        Me.Controls.Add(Me.chkNFCeVelmerex)
        Me.Controls.Add(Me.chkCupomTroca)
        Me.Controls.Add(Me.TileControl1)
        Me.Controls.Add(Me.fraCPF)
        Me.Controls.Add(Me.tilPrincipal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCPF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nota Paulista"
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF.ResumeLayout(False)
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNFCeVelmerex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCupomTroca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tilPrincipal As DevExpress.XtraEditors.TileControl
    Friend WithEvents tilGrupos As DevExpress.XtraEditors.TileGroup
    Friend WithEvents tilCPF As DevExpress.XtraEditors.TileItem
    Friend WithEvents tilSemCPF As DevExpress.XtraEditors.TileItem
    Friend WithEvents fraCPF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents tilConfirma As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem7 As DevExpress.XtraEditors.TileItem
    Friend WithEvents chkCupomTroca As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNFCeVelmerex As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblCNPJ As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
