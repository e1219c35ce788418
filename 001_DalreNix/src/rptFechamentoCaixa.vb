Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
' Till closing report: caixa_cabec header, one section per caixa_* table of dsImpressao (impressao_caixa.vb), each with its total.
Partial Class rptFechamentoCaixa

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Const direita As TextAlignment = TextAlignment.MiddleRight
        DsImpressao1 = New dsImpressao
        XrLabel1 = rpt_rotulo("XrLabel1", 25, 0, 750, 50, "RELATÓRIO DE CAIXA", , 11, True, TextAlignment.MiddleCenter)
        XrLabel2 = rpt_rotulo("XrLabel2", 25, 50, 750, 40, , "caixa_cabec.sigla", 10, True, TextAlignment.MiddleCenter)
        XrLabel3 = rpt_rotulo("XrLabel3", 25, 90, 750, 35, , "caixa_cabec.datahora", , , TextAlignment.MiddleCenter)
        XrLabel19 = rpt_rotulo("XrLabel19", 25, 130, 200, 35, "ESTAÇÃO", , , True)
        XrLabel14 = rpt_rotulo("XrLabel14", 225, 130, 550, 35, , "caixa_cabec.estacao")
        lblTitulo1 = rpt_rotulo("lblTitulo1", 25, 165, 200, 35, "STATUS", , , True)
        XrLabel13 = rpt_rotulo("XrLabel13", 225, 165, 550, 35, , "caixa_cabec.status")
        lblTitulo2 = rpt_rotulo("lblTitulo2", 25, 200, 200, 35, "OPERADOR", , , True)
        XrLabel12 = rpt_rotulo("XrLabel12", 225, 200, 550, 35, , "caixa_cabec.usuario")
        lblTitulo3 = rpt_rotulo("lblTitulo3", 25, 235, 200, 35, "ABERTURA", , , True)
        XrLabel16 = rpt_rotulo("XrLabel16", 225, 235, 350, 35, , "caixa_cabec.dtabre", formato:="{0:d}")
        XrLabel17 = rpt_rotulo("XrLabel17", 575, 235, 200, 35, , "caixa_cabec.hrabre", , , direita)
        XrLabel5 = rpt_rotulo("XrLabel5", 25, 270, 200, 35, "FECHAMENTO", , , True)
        XrLabel6 = rpt_rotulo("XrLabel6", 225, 270, 350, 35, , "caixa_cabec.dtfecha", formato:="{0:d}")
        XrLabel4 = rpt_rotulo("XrLabel4", 575, 270, 200, 35, , "caixa_cabec.hrfecha", , , direita)
        XrLine2 = New XRLine
        rpt_posicionar(XrLine2, "XrLine2", 25, 310, 750, 10)
        XrLabel43 = rpt_rotulo("XrLabel43", 25, 320, 425, 35, "DESCRIÇÃO", , , True)
        XrLabel42 = rpt_rotulo("XrLabel42", 450, 320, 100, 35, "QTD", , , True, direita)
        XrLabel44 = rpt_rotulo("XrLabel44", 550, 320, 225, 35, "VALOR", , , True, direita)
        ReportHeader = rpt_faixa(Of ReportHeaderBand)("ReportHeader", 360, XrLabel1, XrLabel2, XrLabel3, XrLabel19, XrLabel14, lblTitulo1, XrLabel13, lblTitulo2, XrLabel12, lblTitulo3, XrLabel16, XrLabel17, XrLabel5, XrLabel6, XrLabel4, XrLine2, XrLabel43, XrLabel42, XrLabel44)
        Detail = rpt_faixa(Of DetailBand)("Detail", 0)
        TopMargin = rpt_faixa(Of TopMarginBand)("TopMargin", 20)
        BottomMargin = rpt_faixa(Of BottomMarginBand)("BottomMargin", 100)

        XrLabel27 = rpt_rotulo("XrLabel27", 25, 5, 750, 40, "VENDAS", , 9, True)
        XrLabel20 = rpt_rotulo("XrLabel20", 25, 0, 425, 35, , "caixa_venda.descricao")
        XrLabel21 = rpt_rotulo("XrLabel21", 450, 0, 100, 35, , "caixa_venda.qtd", , , direita)
        XrLabel24 = rpt_rotulo("XrLabel24", 550, 0, 225, 35, , "caixa_venda.valor", , , direita, formato:="{0:n2}")
        XrLabel30 = rpt_rotulo("XrLabel30", 25, 0, 525, 40, "TOTAL", , , True)
        XrLabel32 = rpt_rotulo("XrLabel32", 550, 0, 225, 40, , , , True, direita)
        cabVendas = rpt_faixa(Of GroupHeaderBand)("cabVendas", 45, XrLabel27)
        detVendas = rpt_faixa(Of DetailBand)("detVendas", 35, XrLabel20, XrLabel21, XrLabel24)
        fimVendas = rpt_faixa(Of GroupFooterBand)("fimVendas", 40, XrLabel30, XrLabel32)
        GrupoVendas = rpt_subrelatorio("GrupoVendas", "caixa_venda", cabVendas, detVendas, fimVendas)

        XrLabel31 = rpt_rotulo("XrLabel31", 25, 5, 750, 40, "OUTRAS OPERAÇÕES", , 9, True)
        XrLabel33 = rpt_rotulo("XrLabel33", 25, 0, 425, 35, , "caixa_outrasoperacoes.descricao")
        XrLabel36 = rpt_rotulo("XrLabel36", 450, 0, 100, 35, , "caixa_outrasoperacoes.qtd", , , direita)
        XrLabel41 = rpt_rotulo("XrLabel41", 550, 0, 225, 35, , "caixa_outrasoperacoes.valor", , , direita, formato:="{0:n2}")
        XrLabel45 = rpt_rotulo("XrLabel45", 25, 0, 525, 40, "TOTAL", , , True)
        XrLabel46 = rpt_rotulo("XrLabel46", 550, 0, 225, 40, , , , True, direita)
        cabOperacoes = rpt_faixa(Of GroupHeaderBand)("cabOperacoes", 45, XrLabel31)
        detOperacoes = rpt_faixa(Of DetailBand)("detOperacoes", 35, XrLabel33, XrLabel36, XrLabel41)
        fimOperacoes = rpt_faixa(Of GroupFooterBand)("fimOperacoes", 40, XrLabel45, XrLabel46)
        GrupoOperacoes = rpt_subrelatorio("GrupoOperacoes", "caixa_outrasoperacoes", cabOperacoes, detOperacoes, fimOperacoes)

        XrLabel47 = rpt_rotulo("XrLabel47", 25, 5, 750, 40, "GRUPOS DE PAGAMENTO", , 9, True)
        XrLabel48 = rpt_rotulo("XrLabel48", 25, 0, 425, 35, , "caixa_grupos.descricao")
        XrLabel37 = rpt_rotulo("XrLabel37", 450, 0, 100, 35, , "caixa_grupos.qtd", , , direita)
        XrLabel56 = rpt_rotulo("XrLabel56", 550, 0, 225, 35, , "caixa_grupos.valor", , , direita, formato:="{0:n2}")
        XrLabel53 = rpt_rotulo("XrLabel53", 25, 0, 525, 40, "TOTAL", , , True)
        XrLabel58 = rpt_rotulo("XrLabel58", 550, 0, 225, 40, , , , True, direita)
        cabGrupos = rpt_faixa(Of GroupHeaderBand)("cabGrupos", 45, XrLabel47)
        detGrupos = rpt_faixa(Of DetailBand)("detGrupos", 35, XrLabel48, XrLabel37, XrLabel56)
        fimGrupos = rpt_faixa(Of GroupFooterBand)("fimGrupos", 40, XrLabel53, XrLabel58)
        GrupoGrupos = rpt_subrelatorio("GrupoGrupos", "caixa_grupos", cabGrupos, detGrupos, fimGrupos)

        XrLabel60 = rpt_rotulo("XrLabel60", 25, 5, 750, 40, "FORMAS DE PAGAMENTO", , 9, True)
        XrLabel63 = rpt_rotulo("XrLabel63", 25, 0, 425, 35, , "caixa_formas.descricao")
        XrLabel68 = rpt_rotulo("XrLabel68", 450, 0, 100, 35, , "caixa_formas.qtd", , , direita)
        XrLabel71 = rpt_rotulo("XrLabel71", 550, 0, 225, 35, , "caixa_formas.valor", , , direita, formato:="{0:n2}")
        XrLabel38 = rpt_rotulo("XrLabel38", 25, 0, 525, 40, "TOTAL", , , True)
        XrLabel72 = rpt_rotulo("XrLabel72", 550, 0, 225, 40, , , , True, direita)
        cabFormas = rpt_faixa(Of GroupHeaderBand)("cabFormas", 45, XrLabel60)
        detFormas = rpt_faixa(Of DetailBand)("detFormas", 35, XrLabel63, XrLabel68, XrLabel71)
        fimFormas = rpt_faixa(Of GroupFooterBand)("fimFormas", 40, XrLabel38, XrLabel72)
        GrupoFormas = rpt_subrelatorio("GrupoFormas", "caixa_formas", cabFormas, detFormas, fimFormas)

        XrLabel25 = rpt_rotulo("XrLabel25", 25, 5, 750, 40, "DINHEIRO", , 9, True)
        XrLabel29 = rpt_rotulo("XrLabel29", 25, 0, 425, 35, , "caixa_dinheiro.descricao")
        XrLabel34 = rpt_rotulo("XrLabel34", 450, 0, 100, 35, , "caixa_dinheiro.qtd", , , direita)
        XrLabel35 = rpt_rotulo("XrLabel35", 550, 0, 225, 35, , "caixa_dinheiro.valor", , , direita, formato:="{0:n2}")
        XrLabel26 = rpt_rotulo("XrLabel26", 25, 0, 525, 40, "TOTAL", , , True)
        XrLabel28 = rpt_rotulo("XrLabel28", 550, 0, 225, 40, , , , True, direita)
        cabDinheiro = rpt_faixa(Of GroupHeaderBand)("cabDinheiro", 45, XrLabel25)
        detDinheiro = rpt_faixa(Of DetailBand)("detDinheiro", 35, XrLabel29, XrLabel34, XrLabel35)
        fimDinheiro = rpt_faixa(Of GroupFooterBand)("fimDinheiro", 40, XrLabel26, XrLabel28)
        GrupoDinheiro = rpt_subrelatorio("GrupoDinheiro", "caixa_dinheiro", cabDinheiro, detDinheiro, fimDinheiro)

        XrLabel83 = rpt_rotulo("XrLabel83", 25, 5, 750, 40, "CARTÕES", , 9, True)
        XrLabel84 = rpt_rotulo("XrLabel84", 25, 0, 300, 35, , "caixa_cartoes.descricao")
        XrLabel85 = rpt_rotulo("XrLabel85", 325, 0, 250, 35, , "caixa_cartoes.cliente")
        XrLabel86 = rpt_rotulo("XrLabel86", 575, 0, 200, 35, , "caixa_cartoes.valor", , , direita, formato:="{0:n2}")
        XrLabel11 = rpt_rotulo("XrLabel11", 25, 0, 525, 40, "TOTAL", , , True)
        XrLabel96 = rpt_rotulo("XrLabel96", 550, 0, 225, 40, , , , True, direita)
        cabCartoes = rpt_faixa(Of GroupHeaderBand)("cabCartoes", 45, XrLabel83)
        detCartoes = rpt_faixa(Of DetailBand)("detCartoes", 35, XrLabel84, XrLabel85, XrLabel86)
        fimCartoes = rpt_faixa(Of GroupFooterBand)("fimCartoes", 40, XrLabel11, XrLabel96)
        GrupoCartoes = rpt_subrelatorio("GrupoCartoes", "caixa_cartoes", cabCartoes, detCartoes, fimCartoes)

        XrLabel7 = rpt_rotulo("XrLabel7", 25, 5, 750, 40, "VENDEDORES", , 9, True)
        XrLabel8 = rpt_rotulo("XrLabel8", 25, 0, 425, 35, , "caixa_vendedores.descricao")
        XrLabel9 = rpt_rotulo("XrLabel9", 450, 0, 100, 35, , "caixa_vendedores.qtd", , , direita)
        XrLabel10 = rpt_rotulo("XrLabel10", 550, 0, 225, 35, , "caixa_vendedores.valor", , , direita, formato:="{0:n2}")
        XrLabel22 = rpt_rotulo("XrLabel22", 25, 0, 525, 40, "TOTAL", , , True)
        XrLabel23 = rpt_rotulo("XrLabel23", 550, 0, 225, 40, , , , True, direita)
        cabVendedores = rpt_faixa(Of GroupHeaderBand)("cabVendedores", 45, XrLabel7)
        detVendedores = rpt_faixa(Of DetailBand)("detVendedores", 35, XrLabel8, XrLabel9, XrLabel10)
        fimVendedores = rpt_faixa(Of GroupFooterBand)("fimVendedores", 40, XrLabel22, XrLabel23)
        GrupoVendedores = rpt_subrelatorio("GrupoVendedores", "caixa_vendedores", cabVendedores, detVendedores, fimVendedores)

        XrLabel39 = rpt_rotulo("XrLabel39", 25, 20, 750, 40, "CONFERÊNCIA DO CAIXA", , 9, True)
        XrTableCell1 = rpt_celula("XrTableCell1", "Valor contado R$")
        XrTableCell3 = rpt_celula("XrTableCell3", "______________________")
        XrTableCell2 = rpt_celula("XrTableCell2", "Diferença R$")
        XrTableCell4 = rpt_celula("XrTableCell4", "______________________")
        XrTableRow1 = rpt_linha(XrTableCell1, XrTableCell3)
        XrTableRow2 = rpt_linha(XrTableCell2, XrTableCell4)
        XrTable1 = rpt_tabela("XrTable1", 25, 65, 750, 100, XrTableRow1, XrTableRow2)
        Detail1 = rpt_faixa(Of DetailBand)("Detail1", 170, XrLabel39, XrTable1)
        GrupoDiferenca = rpt_subrelatorio("GrupoDiferenca", "caixa_cabec", Detail1)

        XrLabel15 = rpt_rotulo("XrLabel15", 25, 100, 350, 35, "______________________", , , , TextAlignment.MiddleCenter)
        XrLabel40 = rpt_rotulo("XrLabel40", 425, 100, 350, 35, "______________________", , , , TextAlignment.MiddleCenter)
        XrTableCell5 = rpt_celula("XrTableCell5", "Operador", 350, , TextAlignment.MiddleCenter)
        XrTableCell7 = rpt_celula("XrTableCell7", "", 50)
        XrTableCell6 = rpt_celula("XrTableCell6", "Gerente", 350, , TextAlignment.MiddleCenter)
        XrTableRow3 = rpt_linha(XrTableCell5, XrTableCell7, XrTableCell6)
        XrTable2 = rpt_tabela("XrTable2", 25, 135, 750, 40, XrTableRow3)
        XrLabel18 = rpt_rotulo("XrLabel18", 25, 190, 750, 35, "Data: ____/____/________", , , , TextAlignment.MiddleCenter)
        Detail2 = rpt_faixa(Of DetailBand)("Detail2", 240, XrLabel15, XrLabel40, XrTable2, XrLabel18)
        GrupoAssinatura = rpt_subrelatorio("GrupoAssinatura", "caixa_cabec", Detail2)

        XrLabel97 = rpt_rotulo("XrLabel97", 25, 10, 750, 80, , "caixa_cabec.mensagemrelatoriocaixa")
        ReportFooter = rpt_faixa(Of ReportFooterBand)("ReportFooter", 100, XrLabel97)

        Bands.AddRange(New Band() {TopMargin, ReportHeader, Detail, GrupoVendas, GrupoOperacoes, GrupoGrupos, GrupoFormas, GrupoDinheiro, GrupoCartoes, GrupoVendedores, GrupoDiferenca, GrupoAssinatura, ReportFooter, BottomMargin})
        DataMember = "caixa_cabec"
        DataSource = DsImpressao1
        rpt_pagina(Me, 800, 2970, 0, 20)
    End Sub

    Public Shadows Sub ShowPreview()
        totalizar()
        DirectCast(Me, XtraReport).ShowPreview()
    End Sub

    Public Shadows Sub Print()
        totalizar()
        DirectCast(Me, XtraReport).Print()
    End Sub

    ' The section footers carry the sum of their table's valor column.
    Private Sub totalizar()
        Dim ds = TryCast(DataSource, DataSet)
        If ds Is Nothing Then Exit Sub
        Dim tabelas = {"caixa_venda", "caixa_outrasoperacoes", "caixa_grupos", "caixa_formas", "caixa_dinheiro", "caixa_cartoes", "caixa_vendedores"}
        Dim totais = {XrLabel32, XrLabel46, XrLabel58, XrLabel72, XrLabel28, XrLabel96, XrLabel23}
        For i = 0 To tabelas.Length - 1
            Dim soma As Decimal = 0
            For Each linha As DataRow In ds.Tables(tabelas(i)).Rows
                If Not IsDBNull(linha("valor")) Then soma += linha("valor")
            Next
            totais(i).Text = Format(soma, "n2")
        Next
    End Sub

End Class
End Namespace
