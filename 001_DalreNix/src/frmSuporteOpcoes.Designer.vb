Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSuporteOpcoes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSuporteOpcoes))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.ribEmissor = New DevExpress.XtraBars.BarButtonItem()
        Me.ribForcarAtualizacao = New DevExpress.XtraBars.BarButtonItem()
        Me.ribINI = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribEmitirTeste = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair = New DevExpress.XtraBars.BarButtonItem()
        Me.ribCancelarTeste = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVendaSemPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.BarToggleSwitchItem1 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem4 = New DevExpress.XtraBars.BarEditItem()
        Me.ribInutilizarNumero = New DevExpress.XtraBars.BarButtonItem()
        Me.ribNumeroNFCe = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSynovo = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRPE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdOff1hora = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdOff4horas = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdOff24horas = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.tilFechamento = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.cmdOnLine = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.ribEmissor, Me.ribForcarAtualizacao, Me.ribINI, Me.BarButtonItem4, Me.ribEmitirTeste, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.ribCancelarTeste, Me.cmdVendaSemPedido, Me.BarToggleSwitchItem1, Me.BarEditItem3, Me.BarButtonItem1, Me.BarEditItem4, Me.ribInutilizarNumero, Me.ribNumeroNFCe, Me.cmdSynovo, Me.cmdRPE, Me.BarSubItem2, Me.cmdOff1hora, Me.cmdOff4horas, Me.cmdOff24horas, Me.cmdOnLine})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 31
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(728, 127)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Below
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Vendedor"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "Cliente"
        Me.BarEditItem2.CaptionAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.Id = 2
        Me.BarEditItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'ribEmissor
        '
        Me.ribEmissor.Caption = "Emissor NFC-e"
        Me.ribEmissor.Id = 3
        Me.ribEmissor.ImageOptions.SvgImage = CType(resources.GetObject("ribEmissor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribEmissor.Name = "ribEmissor"
        '
        'ribForcarAtualizacao
        '
        Me.ribForcarAtualizacao.Caption = "Forçar Atualização"
        Me.ribForcarAtualizacao.Id = 4
        Me.ribForcarAtualizacao.ImageOptions.SvgImage = CType(resources.GetObject("ribForcarAtualizacao.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribForcarAtualizacao.Name = "ribForcarAtualizacao"
        '
        'ribINI
        '
        Me.ribINI.Caption = "Visualizar Arquivo .INI"
        Me.ribINI.Id = 5
        Me.ribINI.ImageOptions.SvgImage = CType(resources.GetObject("ribINI.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribINI.Name = "ribINI"
        Me.ribINI.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 6
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'ribEmitirTeste
        '
        Me.ribEmitirTeste.Caption = "Emitir NFC-e"
        Me.ribEmitirTeste.Id = 7
        Me.ribEmitirTeste.ImageOptions.SvgImage = CType(resources.GetObject("ribEmitirTeste.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribEmitirTeste.Name = "ribEmitirTeste"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Correções"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Limpar Desconto"
        Me.BarButtonItem6.Id = 9
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Alterar Valor"
        Me.BarButtonItem7.Id = 10
        Me.BarButtonItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Zerar Valor"
        Me.BarButtonItem8.Id = 11
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Trocar Vendedor"
        Me.BarButtonItem9.Id = 12
        Me.BarButtonItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Fotos"
        Me.BarButtonItem10.Id = 13
        Me.BarButtonItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Brinde"
        Me.BarButtonItem11.Id = 14
        Me.BarButtonItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'cmdSair
        '
        Me.cmdSair.Caption = "Sair"
        Me.cmdSair.Id = 15
        Me.cmdSair.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribCancelarTeste
        '
        Me.ribCancelarTeste.Caption = "Cancelar NFC-e"
        Me.ribCancelarTeste.Id = 16
        Me.ribCancelarTeste.ImageOptions.SvgImage = CType(resources.GetObject("ribCancelarTeste.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribCancelarTeste.Name = "ribCancelarTeste"
        Me.ribCancelarTeste.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdVendaSemPedido
        '
        Me.cmdVendaSemPedido.Caption = "Venda sem Pedido"
        Me.cmdVendaSemPedido.Id = 17
        Me.cmdVendaSemPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdVendaSemPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVendaSemPedido.Name = "cmdVendaSemPedido"
        Me.cmdVendaSemPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarToggleSwitchItem1
        '
        Me.BarToggleSwitchItem1.Caption = "BarToggleSwitchItem1"
        Me.BarToggleSwitchItem1.Id = 18
        Me.BarToggleSwitchItem1.Name = "BarToggleSwitchItem1"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "BarEditItem3"
        Me.BarEditItem3.Edit = Nothing
        Me.BarEditItem3.Id = 19
        Me.BarEditItem3.Name = "BarEditItem3"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 20
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarEditItem4
        '
        Me.BarEditItem4.Edit = Nothing
        Me.BarEditItem4.Id = 21
        Me.BarEditItem4.Name = "BarEditItem4"
        '
        'ribInutilizarNumero
        '
        Me.ribInutilizarNumero.Caption = "Inutilizar Numeração"
        Me.ribInutilizarNumero.Id = 22
        Me.ribInutilizarNumero.ImageOptions.SvgImage = CType(resources.GetObject("ribInutilizarNumero.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribInutilizarNumero.Name = "ribInutilizarNumero"
        Me.ribInutilizarNumero.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribNumeroNFCe
        '
        Me.ribNumeroNFCe.Caption = "Numeração NFC-e"
        Me.ribNumeroNFCe.Id = 23
        Me.ribNumeroNFCe.ImageOptions.SvgImage = CType(resources.GetObject("ribNumeroNFCe.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribNumeroNFCe.Name = "ribNumeroNFCe"
        Me.ribNumeroNFCe.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSynovo
        '
        Me.cmdSynovo.Caption = "Parcelamento Synovo"
        Me.cmdSynovo.Id = 24
        Me.cmdSynovo.ImageOptions.SvgImage = CType(resources.GetObject("cmdSynovo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSynovo.Name = "cmdSynovo"
        Me.cmdSynovo.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdRPE
        '
        Me.cmdRPE.Caption = "Parcelamento Cartão"
        Me.cmdRPE.Id = 25
        Me.cmdRPE.ImageOptions.SvgImage = CType(resources.GetObject("cmdRPE.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRPE.Name = "cmdRPE"
        Me.cmdRPE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Mudar para Offline"
        Me.BarSubItem2.Id = 26
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdOff1hora), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdOff4horas), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdOff24horas)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdOff1hora
        '
        Me.cmdOff1hora.Caption = "1 hora"
        Me.cmdOff1hora.Id = 27
        Me.cmdOff1hora.Name = "cmdOff1hora"
        '
        'cmdOff4horas
        '
        Me.cmdOff4horas.Caption = "4 horas"
        Me.cmdOff4horas.Id = 28
        Me.cmdOff4horas.Name = "cmdOff4horas"
        '
        'cmdOff24horas
        '
        Me.cmdOff24horas.Caption = "24 horas"
        Me.cmdOff24horas.Id = 29
        Me.cmdOff24horas.Name = "cmdOff24horas"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tilFechamento, Me.RibbonPageGroup2, Me.RibbonPageGroup1, Me.RibbonPageGroup3, Me.RibbonPageGroup6})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções"
        '
        'tilFechamento
        '
        Me.tilFechamento.ItemLinks.Add(Me.ribEmissor)
        Me.tilFechamento.ItemLinks.Add(Me.ribForcarAtualizacao)
        Me.tilFechamento.ItemLinks.Add(Me.ribINI)
        Me.tilFechamento.Name = "tilFechamento"
        Me.tilFechamento.Text = "Emissor"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.ribEmitirTeste)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.ribCancelarTeste)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Testes"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribNumeroNFCe, True)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribInutilizarNumero)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Numeração"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.cmdOnLine)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarSubItem2)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Status"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.cmdSair)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        '
        'cmdOnLine
        '
        Me.cmdOnLine.Caption = "Mudar para OnLine"
        Me.cmdOnLine.Id = 30
        Me.cmdOnLine.ImageOptions.SvgImage = CType(resources.GetObject("cmdOnLine.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdOnLine.Name = "cmdOnLine"
        Me.cmdOnLine.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'frmSuporteOpcoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 173)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSuporteOpcoes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Opções de Suporte NFC-e"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ribEmissor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribForcarAtualizacao As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribINI As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribEmitirTeste As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribCancelarTeste As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVendaSemPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarToggleSwitchItem1 As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem4 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ribInutilizarNumero As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribNumeroNFCe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSynovo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdRPE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilFechamento As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdOff1hora As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdOff4horas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdOff24horas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdOnLine As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
