Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptPedidoCliente
    Inherits XtraReport

    Private Sub InitializeComponent()
        Const C As String = "pedidocliente_cabec.", I As String = "pedidocliente_item."
        Const M As TextAlignment = TextAlignment.MiddleCenter, D As TextAlignment = TextAlignment.MiddleRight
        PageHeader = rpt_faixa(Of PageHeaderBand)("PageHeader", 170,
            rpt_rotulo("lblTituloPagina", 25, 0, 750, 45, , C & "titulo", 10, True, M),
            rpt_rotulo("lblNumeroPagina", 25, 45, 750, 45, , C & "numero", 10, True, M),
            rpt_rotulo("lblDataPagina", 25, 90, 750, 35, , C & "data"),
            rpt_rotulo("lblClientePagina", 25, 125, 750, 35, , C & "cliente"))
        PageHeader.Visible = False

        lblLoja = rpt_rotulo("lblLoja", 25, 0, 375, 40, , , 9, True)
        lblVia = rpt_rotulo("lblVia", 400, 0, 375, 40, , , 9, True, D)
        lblVendedor = rpt_rotulo("lblVendedor", 25, 285, 150, 35, "Vendedor:")
        lblNomeVendedor = rpt_rotulo("lblNomeVendedor", 175, 285, 600, 35, , C & "vendedor")
        lblClienteTitulo = rpt_rotulo("lblClienteTitulo", 25, 250, 150, 35, "Cliente:")
        ReportHeader = rpt_faixa(Of ReportHeaderBand)("ReportHeader", 330, lblLoja, lblVia,
            rpt_rotulo("lblTitulo", 25, 45, 750, 50, , C & "titulo", 11, True, M),
            rpt_rotulo("lblSubtitulo", 25, 95, 750, 40, , C & "subtitulo", 9, , M),
            rpt_rotulo("lblNumero", 25, 135, 750, 45, , C & "numero", 10, True, M),
            rpt_rotulo("lblData", 25, 185, 375, 35, , C & "data"),
            rpt_rotulo("lblDataHora", 400, 185, 375, 35, , C & "datahora", , , D),
            lblClienteTitulo, rpt_rotulo("lblCliente", 175, 250, 600, 35, , C & "cliente"),
            lblVendedor, lblNomeVendedor)

        lblCabUnitario = rpt_rotulo("lblCabUnitario", 505, 0, 120, 40, "Unitário", , , True, D)
        lblCabTotal = rpt_rotulo("lblCabTotal", 625, 0, 150, 40, "Total", , , True, D)
        Detail = rpt_faixa(Of DetailBand)("Detail", 45, rpt_rotulo("lblCabProduto", 25, 0, 400, 40, "Produto", , , True),
            rpt_rotulo("lblCabQtd", 425, 0, 80, 40, "Qtd", , , True, D), lblCabUnitario, lblCabTotal)

        lblUnitario = rpt_rotulo("lblUnitario", 505, 70, 120, 30, , I & "unitario", , , D, formato:="{0:n2}")
        lblTotal = rpt_rotulo("lblTotal", 625, 70, 150, 30, , I & "total", , , D, formato:="{0:n2}")
        lblLinhaDesconto = rpt_rotulo("lblLinhaDesconto", 25, 100, 750, 30, , I & "linhadesconto", 7)
        detItens = rpt_faixa(Of DetailBand)("detItens", 130,
            rpt_rotulo("lblCodigo", 25, 0, 250, 35, , I & "codigo"),
            rpt_rotulo("lblFornecedor", 275, 0, 500, 35, , I & "fornecedor"),
            rpt_rotulo("lblModelo", 25, 35, 750, 35, , I & "modelo", , True),
            rpt_rotulo("lblDescricao", 25, 70, 400, 30, , I & "descricao"),
            rpt_rotulo("lblQtd", 425, 70, 80, 30, , I & "qtd", , , D), lblUnitario, lblTotal, lblLinhaDesconto)
        DetailReport = rpt_subrelatorio("DetailReport", "pedidocliente_item", detItens)

        lblValeParcela = rpt_rotulo("lblValeParcela", 300, 40, 475, 35)
        lblValeVencimento = rpt_rotulo("lblValeVencimento", 300, 75, 475, 35)
        lblValeValor = rpt_rotulo("lblValeValor", 300, 110, 475, 35, , , , True)
        GroupFooter1 = rpt_faixa(Of GroupFooterBand)("GroupFooter1", 240, rpt_rotulo("lblValeTitulo", 25, 0, 750, 40, "VALE MERCADORIA", , 9, True, M),
            rpt_rotulo("lblValeCap1", 25, 40, 275, 35, "Parcela:"), lblValeParcela,
            rpt_rotulo("lblValeCap2", 25, 75, 275, 35, "Vencimento:"), lblValeVencimento,
            rpt_rotulo("lblValeCap3", 25, 110, 275, 35, "Valor R$:"), lblValeValor,
            rpt_rotulo("lblValeAssinatura", 25, 190, 750, 40, "______________________________" & vbCrLf & "Assinatura do funcionário", , , , M))
        GroupFooter2 = rpt_faixa(Of GroupFooterBand)("GroupFooter2", 90, rpt_rotulo("lblAutoriza", 25, 20, 750, 60, "Troca autorizada por: ______________________", , , , M))

        lblCapBruto = rpt_rotulo("lblCapBruto", 25, 45, 450, 35, "Valor bruto R$")
        lblValorBruto = rpt_rotulo("lblValorBruto", 475, 45, 300, 35, , C & "valorbruto", , , D, formato:="{0:n2}")
        lblCapDesconto = rpt_rotulo("lblCapDesconto", 25, 80, 450, 35, "Desconto R$")
        lblDesconto = rpt_rotulo("lblDesconto", 475, 80, 300, 35, , C & "vldesconto", , , D, formato:="{0:n2}")
        lblCapTotal = rpt_rotulo("lblCapTotal", 25, 115, 450, 45, "Total R$", , 10, True)
        lblValorTotal = rpt_rotulo("lblValorTotal", 475, 115, 300, 45, , C & "vltotal", 10, True, D, formato:="{0:n2}")
        GroupFooter3 = rpt_faixa(Of GroupFooterBand)("GroupFooter3", 170, rpt_rotulo("lblCapPecas", 25, 5, 450, 35, "Peças"),
            rpt_rotulo("lblPecas", 475, 5, 300, 35, , C & "qtdtotal", , , D), lblCapBruto, lblValorBruto, lblCapDesconto, lblDesconto, lblCapTotal, lblValorTotal)
        GroupFooter5 = rpt_faixa(Of GroupFooterBand)("GroupFooter5", 130, rpt_rotulo("lblObs", 25, 10, 750, 110, , C & "ObsPedidoVenda", 7))
        GroupFooter6 = rpt_faixa(Of GroupFooterBand)("GroupFooter6", 260, rpt_rotulo("lblDadosCliente", 25, 0, 750, 40, "DADOS DO CLIENTE", , 9, True, M),
            rpt_rotulo("lblNomeCliente", 25, 40, 750, 35, , C & "nomecliente", , True),
            rpt_rotulo("lblEndereco", 25, 75, 750, 35, , C & "enderecocliente"),
            rpt_rotulo("lblBairro", 25, 110, 750, 35, , C & "bairrocliente"),
            rpt_rotulo("lblCidade", 25, 145, 750, 35, , C & "cidadecliente"),
            rpt_rotulo("lblCep", 25, 180, 750, 35, , C & "cepcliente"),
            rpt_rotulo("lblCelular", 25, 215, 750, 35, , C & "celularcliente"))
        GroupFooter7 = rpt_faixa(Of GroupFooterBand)("GroupFooter7", 90, rpt_rotulo("lblPecas7", 25, 5, 750, 35, , C & "qtdtotal"),
            rpt_rotulo("lblCapTotal7", 25, 40, 450, 45, "Total R$", , 10, True), rpt_rotulo("lblTotal7", 475, 40, 300, 45, , C & "vltotal", 10, True, D, formato:="{0:n2}"))
        For Each faixa In {GroupFooter1, GroupFooter2, GroupFooter6, GroupFooter7}
            faixa.Visible = False
        Next

        Bands.AddRange(New Band() {PageHeader, ReportHeader, Detail, DetailReport, GroupFooter1, GroupFooter2, GroupFooter3, GroupFooter5, GroupFooter6, GroupFooter7})
        DataMember = "pedidocliente_cabec"
        rpt_pagina(Me, 800, 3100, 0, 20)
    End Sub

    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents DetailReport As DetailReportBand
    Friend WithEvents detItens As DetailBand
    Friend WithEvents GroupFooter1 As GroupFooterBand
    Friend WithEvents GroupFooter2 As GroupFooterBand
    Friend WithEvents GroupFooter3 As GroupFooterBand
    Friend WithEvents GroupFooter5 As GroupFooterBand
    Friend WithEvents GroupFooter6 As GroupFooterBand
    Friend WithEvents GroupFooter7 As GroupFooterBand
    Friend WithEvents lblLoja As XRLabel
    Friend WithEvents lblVia As XRLabel
    Friend WithEvents lblClienteTitulo As XRLabel
    Friend WithEvents lblVendedor As XRLabel
    Friend WithEvents lblNomeVendedor As XRLabel
    Friend WithEvents lblCabUnitario As XRLabel
    Friend WithEvents lblCabTotal As XRLabel
    Friend WithEvents lblUnitario As XRLabel
    Friend WithEvents lblTotal As XRLabel
    Friend WithEvents lblLinhaDesconto As XRLabel
    Friend WithEvents lblValeParcela As XRLabel
    Friend WithEvents lblValeVencimento As XRLabel
    Friend WithEvents lblValeValor As XRLabel
    Friend WithEvents lblCapBruto As XRLabel
    Friend WithEvents lblValorBruto As XRLabel
    Friend WithEvents lblCapDesconto As XRLabel
    Friend WithEvents lblDesconto As XRLabel
    Friend WithEvents lblCapTotal As XRLabel
    Friend WithEvents lblValorTotal As XRLabel
End Class
End Namespace
