Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTipoRecebimento2
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTipoRecebimento2))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdReceberXML = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceberPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceberSemPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdHistorico = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTileItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvaL = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluiL = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribXML = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.cmdReceberXML, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.cmdReceberPedido, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdReceberSemPedido, Me.cmdHistorico, Me.cmdTileItem1, Me.BarSubItem2, Me.cmdSalvaL, Me.cmdExcluiL})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 22
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(488, 127)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Vendedor"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.[Large]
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
        'cmdReceberXML
        '
        Me.cmdReceberXML.Caption = "Chave Acesso NF-e"
        Me.cmdReceberXML.Id = 3
        Me.cmdReceberXML.ImageOptions.SvgImage = CType(resources.GetObject("cmdReceberXML.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdReceberXML.Name = "cmdReceberXML"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Troca"
        Me.BarButtonItem2.Id = 4
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Desconto"
        Me.BarButtonItem3.Id = 5
        Me.BarButtonItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 6
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'cmdReceberPedido
        '
        Me.cmdReceberPedido.Caption = "Com Pedido de Compra"
        Me.cmdReceberPedido.Id = 7
        Me.cmdReceberPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdReceberPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdReceberPedido.Name = "cmdReceberPedido"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Correções"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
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
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdReceberSemPedido
        '
        Me.cmdReceberSemPedido.Caption = "Sem Pedido de Compra"
        Me.cmdReceberSemPedido.Id = 16
        Me.cmdReceberSemPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdReceberSemPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdReceberSemPedido.Name = "cmdReceberSemPedido"
        Me.cmdReceberSemPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdHistorico
        '
        Me.cmdHistorico.Caption = "Histórico de Recebimento"
        Me.cmdHistorico.Id = 17
        Me.cmdHistorico.ImageOptions.SvgImage = CType(resources.GetObject("cmdHistorico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdTileItem1
        '
        Me.cmdTileItem1.Caption = "Últimas Entradas"
        Me.cmdTileItem1.Id = 18
        Me.cmdTileItem1.ImageOptions.SvgImage = CType(resources.GetObject("cmdTileItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTileItem1.Name = "cmdTileItem1"
        Me.cmdTileItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Layout do Grid"
        Me.BarSubItem2.Id = 19
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvaL), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluiL)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdSalvaL
        '
        Me.cmdSalvaL.Caption = "Salvar Layout"
        Me.cmdSalvaL.Id = 20
        Me.cmdSalvaL.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvaL.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvaL.Name = "cmdSalvaL"
        '
        'cmdExcluiL
        '
        Me.cmdExcluiL.Caption = "Excluir Layout"
        Me.cmdExcluiL.Id = 21
        Me.cmdExcluiL.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluiL.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluiL.Name = "cmdExcluiL"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribXML, Me.RibbonPageGroup2, Me.RibbonPageGroup6})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções"
        '
        'ribXML
        '
        Me.ribXML.ItemLinks.Add(Me.cmdReceberXML)
        Me.ribXML.ItemLinks.Add(Me.cmdHistorico)
        Me.ribXML.Name = "ribXML"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.cmdReceberPedido)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.cmdReceberSemPedido)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.cmdSair)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        '
        'frmTipoRecebimento2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 139)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTipoRecebimento2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tipo de Recebimento"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents cmdReceberXML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceberPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceberSemPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdHistorico As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTileItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluiL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribXML As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
End Namespace
