Namespace DalreNix
' Details of the entry focused in frmMovimentoFinanceiro: header, items and payments.
Public Class frmMovimentoFinanceiroDetalhe
    Private Sub frmMovimentoFinanceiroDetalhe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dr As DataRow = frmMovimentoFinanceiro.tbMovimento.Rows(wn_linhadev(frmMovimentoFinanceiro.GridView1))
        Dim wn_codigo As Integer = dr("codigo")

        exibir_aguardando()
        Dim tbItens As DataTable = carrega_cadastro_query_int("select produto.codbarras,marca.descricao as descricao_marca,modelo.descricao as descricao_modelo,modelo_cor.cor_aux,tamanho.descricao as descricao_tamanho,venda_item.qtde,venda_item.precopadrao,venda_item.desconto_v,venda_item.precoliquido from venda_item left join produto on venda_item.cod_produto=produto.codigo left join modelo_cor on produto.cod_modelocor=modelo_cor.codigo left join modelo on modelo_cor.cod_modelo=modelo.codigo left join marca on modelo.cod_marca=marca.codigo left join tamanho on produto.cod_tamanho=tamanho.codigo where venda_item.cod_venda=@pvalor order by venda_item.codigo", wn_codigo)
        Dim tbPagto As DataTable = carrega_cadastro_query_int("select venda_financeiro.parcelas,venda_financeiro.valor,venda_financeiro.NSU,venda_pagto.descricao from venda_financeiro left join venda_pagto on venda_financeiro.cod_vendapagto=venda_pagto.codigo where venda_financeiro.cod_venda=@pvalor order by venda_financeiro.codigo", wn_codigo)
        Dim tbVendedor As DataTable = carrega_cadastro_padrao_int("vendedor", "codigo", dr("cod_vendedor"))
        Dim tbMov As DataTable = carrega_cadastro_padrao_int("venda_movimento", "codigo", dr("cod_vendamovimento"))
        fechar_aguardando()
        If tb_Vazia(tbItens) Or tb_Vazia(tbPagto) Or tb_Vazia(tbVendedor) Or tb_Vazia(tbMov) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Me.Dispose()
            Exit Sub
        End If

        Dim wc_cabecalho As String = "Lançamento nº " & wn_codigo & "   Data: " & Format(dr("data"), "d") & " " & dr("hora") &
            "   Estação: " & dr("cod_estacao") & vbNewLine &
            "Operação: " & find_dataset(frmMovimentoFinanceiro.tbVendaTipo, "codigo", "descricao", dr("cod_vendatipo"))
        If tbMov.Rows.Count <> 0 Then wc_cabecalho &= " - " & Trim(tbMov.Rows(0)("descricao"))
        If dr("cod_pedido") <> 0 Then wc_cabecalho &= "   Pedido nº " & dr("cod_pedido")
        If tbVendedor.Rows.Count <> 0 Then wc_cabecalho &= "   Vendedor: " & Trim(tbVendedor.Rows(0)("descricao"))
        wc_cabecalho &= vbNewLine & "Cliente: " & Trim(dr("cliente") & "") & "   CPF/CNPJ: " & Trim(dr("cpfcnpj") & "") & vbNewLine &
            "Desconto: R$ " & Format(dr("vldesconto"), "n2") & "   Valor: R$ " & Format(dr("vlliquido"), "n2") &
            "   Status: " & IIf(dr("cod_status") = 3, "CANCELADO", "EMITIDO")
        If dr("cod_status") = 3 And Not IsDBNull(dr("dtcancela")) Then wc_cabecalho &= " em " & Format(dr("dtcancela"), "d") & " " & dr("hrcancela") & " - " & Trim(dr("motivocancela") & "")
        If Trim(dr("sat_chaveacesso") & "") <> "" Then wc_cabecalho &= vbNewLine & "NFC-e: " & dr("sat_chaveacesso")
        If Trim(dr("obs") & "") <> "" Then wc_cabecalho &= vbNewLine & "Obs.: " & Trim(dr("obs"))
        lblCabecalho.Text = wc_cabecalho
        dr = Nothing

        GridControl1.DataSource = tbItens
        GridControl2.DataSource = tbPagto
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
