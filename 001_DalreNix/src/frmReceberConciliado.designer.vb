Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReceberConciliado
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Essa chamada é necessária pelo Windows Form Designer.
    Private components As System.ComponentModel.IContainer

    'NOTA: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReceberConciliado))
        Dim GroupBoxButton1 As DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton = New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton()
        Me.fraChaveAcesso = New DevExpress.XtraEditors.GroupControl()
        Me.cmdValidarChave = New DevExpress.XtraEditors.SimpleButton()
        Me.txtChaveAcesso = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblRazao = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblNota = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEmissao = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.lblValor = New DevExpress.XtraEditors.LabelControl()
        Me.fraDetalhes = New DevExpress.XtraEditors.PanelControl()
        Me.chkAceito = New DevExpress.XtraEditors.CheckEdit()
        Me.fraConfirma = New DevExpress.XtraEditors.PanelControl()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblItens = New DevExpress.XtraEditors.LabelControl()
        Me.fraEtiqueta = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSucesso = New DevExpress.XtraEditors.LabelControl()
        Me.lblLojaRecebimento = New DevExpress.XtraEditors.LabelControl()
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraChaveAcesso.SuspendLayout()
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.fraDetalhes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDetalhes.SuspendLayout()
        CType(Me.chkAceito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraConfirma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraConfirma.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.fraEtiqueta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEtiqueta.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraChaveAcesso
        '
        Me.fraChaveAcesso.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraChaveAcesso.AppearanceCaption.Options.UseFont = True
        Me.fraChaveAcesso.Controls.Add(Me.cmdValidarChave)
        Me.fraChaveAcesso.Controls.Add(Me.txtChaveAcesso)
        Me.fraChaveAcesso.Controls.Add(Me.SimpleButton2)
        Me.fraChaveAcesso.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraChaveAcesso.Location = New System.Drawing.Point(0, 34)
        Me.fraChaveAcesso.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraChaveAcesso.Name = "fraChaveAcesso"
        Me.fraChaveAcesso.Size = New System.Drawing.Size(557, 67)
        Me.fraChaveAcesso.TabIndex = 22
        Me.fraChaveAcesso.Text = "Chave de Acesso NFE"
        '
        'cmdValidarChave
        '
        Me.cmdValidarChave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdValidarChave.Appearance.Options.UseFont = True
        Me.cmdValidarChave.Appearance.Options.UseTextOptions = True
        Me.cmdValidarChave.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdValidarChave.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cmdValidarChave.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdValidarChave.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdValidarChave.ImageOptions.SvgImage = CType(resources.GetObject("cmdValidarChave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdValidarChave.Location = New System.Drawing.Point(483, 22)
        Me.cmdValidarChave.Name = "cmdValidarChave"
        Me.cmdValidarChave.Size = New System.Drawing.Size(36, 43)
        Me.cmdValidarChave.TabIndex = 19
        '
        'txtChaveAcesso
        '
        Me.txtChaveAcesso.EditValue = ""
        Me.txtChaveAcesso.EnterMoveNextControl = True
        Me.txtChaveAcesso.Location = New System.Drawing.Point(6, 27)
        Me.txtChaveAcesso.Name = "txtChaveAcesso"
        Me.txtChaveAcesso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaveAcesso.Properties.Appearance.Options.UseFont = True
        Me.txtChaveAcesso.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtChaveAcesso.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtChaveAcesso.Properties.MaskSettings.Set("mask", "\d+")
        Me.txtChaveAcesso.Properties.MaxLength = 44
        Me.txtChaveAcesso.Size = New System.Drawing.Size(471, 32)
        Me.txtChaveAcesso.TabIndex = 7
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(519, 22)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(36, 43)
        Me.SimpleButton2.TabIndex = 20
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.lblRazao)
        GroupBoxButton1.Caption = "Ver Produtos"
        GroupBoxButton1.ImageOptions.SvgImage = CType(resources.GetObject("GroupBoxButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        GroupBoxButton1.Properties.ShowFocusRectangle = False
        Me.GroupControl1.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {GroupBoxButton1})
        Me.GroupControl1.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(553, 60)
        Me.GroupControl1.TabIndex = 31
        Me.GroupControl1.Text = "Razão Social do Fornecedor"
        '
        'lblRazao
        '
        Me.lblRazao.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRazao.Appearance.Options.UseFont = True
        Me.lblRazao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblRazao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRazao.Location = New System.Drawing.Point(2, 22)
        Me.lblRazao.Name = "lblRazao"
        Me.lblRazao.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblRazao.Size = New System.Drawing.Size(549, 36)
        Me.lblRazao.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.lblNota)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(137, 58)
        Me.GroupControl2.TabIndex = 32
        Me.GroupControl2.Text = "Nº da Nota"
        '
        'lblNota
        '
        Me.lblNota.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNota.Appearance.Options.UseFont = True
        Me.lblNota.Appearance.Options.UseTextOptions = True
        Me.lblNota.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblNota.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblNota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNota.Location = New System.Drawing.Point(2, 22)
        Me.lblNota.Name = "lblNota"
        Me.lblNota.Size = New System.Drawing.Size(133, 34)
        Me.lblNota.TabIndex = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.lblEmissao)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(139, 2)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(137, 58)
        Me.GroupControl3.TabIndex = 33
        Me.GroupControl3.Text = "Data de Emissão"
        '
        'lblEmissao
        '
        Me.lblEmissao.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmissao.Appearance.Options.UseFont = True
        Me.lblEmissao.Appearance.Options.UseTextOptions = True
        Me.lblEmissao.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblEmissao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblEmissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEmissao.Location = New System.Drawing.Point(2, 22)
        Me.lblEmissao.Name = "lblEmissao"
        Me.lblEmissao.Size = New System.Drawing.Size(133, 34)
        Me.lblEmissao.TabIndex = 1
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.lblValor)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(276, 2)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(137, 58)
        Me.GroupControl4.TabIndex = 34
        Me.GroupControl4.Text = "Valor da Nota"
        '
        'lblValor
        '
        Me.lblValor.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValor.Appearance.Options.UseFont = True
        Me.lblValor.Appearance.Options.UseTextOptions = True
        Me.lblValor.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblValor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblValor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValor.Location = New System.Drawing.Point(2, 22)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Size = New System.Drawing.Size(133, 34)
        Me.lblValor.TabIndex = 1
        '
        'fraDetalhes
        '
        Me.fraDetalhes.Controls.Add(Me.chkAceito)
        Me.fraDetalhes.Controls.Add(Me.fraConfirma)
        Me.fraDetalhes.Controls.Add(Me.PanelControl1)
        Me.fraDetalhes.Controls.Add(Me.GroupControl1)
        Me.fraDetalhes.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraDetalhes.Location = New System.Drawing.Point(0, 101)
        Me.fraDetalhes.Name = "fraDetalhes"
        Me.fraDetalhes.Size = New System.Drawing.Size(557, 240)
        Me.fraDetalhes.TabIndex = 35
        '
        'chkAceito
        '
        Me.chkAceito.Location = New System.Drawing.Point(11, 135)
        Me.chkAceito.Name = "chkAceito"
        Me.chkAceito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAceito.Properties.Appearance.Options.UseFont = True
        Me.chkAceito.Properties.Caption = "Conferi a informações da Nota Fiscal e estou pronto para o Recebimento"
        Me.chkAceito.Size = New System.Drawing.Size(522, 20)
        Me.chkAceito.TabIndex = 39
        '
        'fraConfirma
        '
        Me.fraConfirma.Controls.Add(Me.cmdConfirma)
        Me.fraConfirma.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraConfirma.Location = New System.Drawing.Point(2, 166)
        Me.fraConfirma.Name = "fraConfirma"
        Me.fraConfirma.Size = New System.Drawing.Size(553, 72)
        Me.fraConfirma.TabIndex = 38
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfirma.Appearance.Options.UseFont = True
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(68, 68)
        Me.cmdConfirma.TabIndex = 31
        Me.cmdConfirma.Text = "Salvar"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 62)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(553, 62)
        Me.PanelControl1.TabIndex = 35
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.lblItens)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(413, 2)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(138, 58)
        Me.GroupControl5.TabIndex = 35
        Me.GroupControl5.Text = "Qtd. de Itens"
        '
        'lblItens
        '
        Me.lblItens.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItens.Appearance.Options.UseFont = True
        Me.lblItens.Appearance.Options.UseTextOptions = True
        Me.lblItens.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblItens.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblItens.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblItens.Location = New System.Drawing.Point(2, 22)
        Me.lblItens.Name = "lblItens"
        Me.lblItens.Size = New System.Drawing.Size(134, 34)
        Me.lblItens.TabIndex = 1
        '
        'fraEtiqueta
        '
        Me.fraEtiqueta.Controls.Add(Me.SimpleButton3)
        Me.fraEtiqueta.Controls.Add(Me.SimpleButton1)
        Me.fraEtiqueta.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraEtiqueta.Location = New System.Drawing.Point(0, 401)
        Me.fraEtiqueta.Name = "fraEtiqueta"
        Me.fraEtiqueta.Size = New System.Drawing.Size(557, 91)
        Me.fraEtiqueta.TabIndex = 39
        Me.fraEtiqueta.Visible = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton3.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(487, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(68, 87)
        Me.SimpleButton3.TabIndex = 32
        Me.SimpleButton3.Text = "Fechar"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(70, 87)
        Me.SimpleButton1.TabIndex = 31
        Me.SimpleButton1.Text = "Imprimir Etiquetas"
        '
        'lblSucesso
        '
        Me.lblSucesso.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSucesso.Appearance.Options.UseFont = True
        Me.lblSucesso.Appearance.Options.UseTextOptions = True
        Me.lblSucesso.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSucesso.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Far
        Me.lblSucesso.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSucesso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSucesso.Location = New System.Drawing.Point(0, 341)
        Me.lblSucesso.Name = "lblSucesso"
        Me.lblSucesso.Size = New System.Drawing.Size(557, 60)
        Me.lblSucesso.TabIndex = 40
        Me.lblSucesso.Text = "Recebimento efetuado com sucesso!"
        Me.lblSucesso.Visible = False
        '
        'lblLojaRecebimento
        '
        Me.lblLojaRecebimento.Appearance.BackColor = System.Drawing.Color.Navy
        Me.lblLojaRecebimento.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLojaRecebimento.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblLojaRecebimento.Appearance.Options.UseBackColor = True
        Me.lblLojaRecebimento.Appearance.Options.UseFont = True
        Me.lblLojaRecebimento.Appearance.Options.UseForeColor = True
        Me.lblLojaRecebimento.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLojaRecebimento.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLojaRecebimento.Location = New System.Drawing.Point(0, 0)
        Me.lblLojaRecebimento.Name = "lblLojaRecebimento"
        Me.lblLojaRecebimento.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblLojaRecebimento.Size = New System.Drawing.Size(557, 34)
        Me.lblLojaRecebimento.TabIndex = 41
        Me.lblLojaRecebimento.Visible = False
        '
        'frmReceberConciliado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(557, 492)
        Me.Controls.Add(Me.lblSucesso)
        Me.Controls.Add(Me.fraEtiqueta)
        Me.Controls.Add(Me.fraDetalhes)
        Me.Controls.Add(Me.fraChaveAcesso)
        Me.Controls.Add(Me.lblLojaRecebimento)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReceberConciliado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Recebimento por XML"
        CType(Me.fraChaveAcesso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraChaveAcesso.ResumeLayout(False)
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.fraDetalhes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDetalhes.ResumeLayout(False)
        CType(Me.chkAceito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraConfirma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraConfirma.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.fraEtiqueta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEtiqueta.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraChaveAcesso As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdValidarChave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtChaveAcesso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraDetalhes As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblRazao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmissao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblValor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblItens As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraConfirma As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkAceito As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents fraEtiqueta As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSucesso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblLojaRecebimento As DevExpress.XtraEditors.LabelControl

End Class
End Namespace
