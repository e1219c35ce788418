' Turns a stored sale and the SAT extract XML into receipt data and printed receipts, and cancels
' issued receipts. reemitir_cupom_fiscal reads a sale from the database and fills a dsCupomFiscal
' with one header row, the sold items and the payment rows. It then hands that dataset to an
' emission routine chosen by the globals wn_sat and wn_fabricante. carregar_dsECF turns the
' cupom_item and cupom_formas tables of such a dataset into the itens, formas and fecha tables,
' computing per-item amounts, tax totals and a rounding adjustment. imprimir_sat_Windows loads an
' extract XML and routes it to either the sale or the cancellation printout, and both record the
' access key, extract number and serial in stFecharVenda. The small string helpers at the end
' format dates, times, CPF/CNPJ, keys and decimal amounts for those printouts.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

Namespace DalreNix
Module OutrasFuncoes


    ''' <summary>
    ''' Fills dsECF from dsCupom in a fixed order: items, then payments, then sale totals, then the
    ''' payment rounding adjustment, then tax totals, and finally the single fecha row. Rows are
    ''' added and then addressed by the loop index, so the itens, formas and fecha tables of dsECF
    ''' must be empty on entry. There is no Try block, so any conversion or missing-column error
    ''' reaches the caller. When nothing fails it returns True.
    ''' </summary>
    Public Function carregar_dsECF(ByVal dsCupom As DataSet, ByVal dsECF As DataSet) As Boolean

        ' All accumulators are Single, so each sum is rounded to 2 decimals with Math.Round before
        ' it is compared or printed.
        Dim wn_totalvenda As Single = 0
        Dim wn_totalpagto As Single = 0
        Dim wn_desconto As Single = 0
        Dim wn_totimpostos As Single = 0
        Dim wn_totimpfederal As Single = 0
        Dim wn_totimpestadual As Single = 0
        Dim wn_totalliquido As Single = 0
        Dim wn_ajuste As Single = 0
        ' Despite its name, this holds the new value of the first payment row after the rounding
        ' adjustment is applied.
        Dim wn_ultforma As Single = 0
        Dim wn_aliquotaimposto As Single = 0
        Dim wc_ibpt_aux As String = ""
        Dim wc_desconto As String = ""
        Dim wc_totvenda As String = ""
        Dim wc_cliente As String = ""
        Dim wc_ultforma As String = ""
        'dimensoes para aplicar desconto item
        Dim wn_desconto_v As Single = 0
        Dim wn_precoliquido As Single = 0

        'preenchimento Fiscal
        For I = 0 To dsCupom.Tables("cupom_item").Rows.Count - 1
            With dsCupom.Tables("cupom_item").Rows(I)
                ' The new row is addressed through Rows(I), which only works because itens starts
                ' empty and gets exactly one row per source item.
                dsECF.Tables("itens").Rows.Add()
                ' The item code is passed through strzeron with a width of 13 before it is stored.
                dsECF.Tables("itens").Rows(I).Item("codigo") = strzeron(.Item("codigo"), 13)
                ' The description is cut to 29 characters, which also caps the longer
                ' brand/category/model descriptions built in reemitir_cupom_fiscal.
                dsECF.Tables("itens").Rows(I).Item("descricao") = Mid(.Item("descricao"), 1, 29)
                dsECF.Tables("itens").Rows(I).Item("aliquota") = .Item("aliquota_texto")
                dsECF.Tables("itens").Rows(I).Item("qtd") = .Item("qtd")
                ' The global wn_sat picks the text form of the quantity: 0 gives the
                ' inteiro_para_string form and 1 gives four decimal places. Any other value leaves
                ' qtd_c unset.
                Select Case wn_sat
                    Case 0
                        dsECF.Tables("itens").Rows(I).Item("qtd_c") = inteiro_para_string(.Item("qtd"))
                    Case 1
                        dsECF.Tables("itens").Rows(I).Item("qtd_c") = decimal_para_string_4decimais(.Item("qtd"))
                End Select
                dsECF.Tables("itens").Rows(I).Item("ncm") = .Item("ncm")
                dsECF.Tables("itens").Rows(I).Item("unidade") = .Item("unidade")
                dsECF.Tables("itens").Rows(I).Item("cod_regimeentrada") = .Item("cod_regimeentrada")

                'verificação de aplicação de desconto item sobre preco
                'será preenchido o campo desconto valor independente de haver desconto ou nao

                If Math.Round(.Item("preco"), 2) <> Math.Round(.Item("precobruto"), 2) And .Item("desconto_v") <> 0 Then
                    ' wn_precoliquido holds the unit net price. It is the tax base for both
                    ' branches below.
                    wn_precoliquido = Math.Round(.Item("precobruto"), 2) - Math.Round(.Item("desconto_v"), 2)

                    ' This branch runs only when the rounded net price differs from the rounded
                    ' gross price and desconto_v is nonzero. For example, precobruto 50.00,
                    ' desconto_v 5.00, qtd 2 gives vlbruto 50.00, desconto 5.00, vlliquido 45.00
                    ' and vltotal 90.00.
                    dsECF.Tables("itens").Rows(I).Item("vlbruto") = Math.Round(.Item("precobruto"), 2)
                    dsECF.Tables("itens").Rows(I).Item("desconto") = Math.Round(.Item("desconto_v"), 2)
                    dsECF.Tables("itens").Rows(I).Item("vlliquido") = Math.Round(.Item("precobruto"), 2) - Math.Round(.Item("desconto_v"), 2)
                    ' vltotal is quantity times unit net price and is not rounded here, so
                    ' fractional quantities can carry more than two decimals into vltotal_c.
                    dsECF.Tables("itens").Rows(I).Item("vltotal") = dsECF.Tables("itens").Rows(I).Item("qtd") * dsECF.Tables("itens").Rows(I).Item("vlliquido")

                    dsECF.Tables("itens").Rows(I).Item("vlbruto_c") = decimal_para_string(Math.Round(.Item("precobruto"), 2))
                    dsECF.Tables("itens").Rows(I).Item("desconto_c") = decimal_para_string(Math.Round(.Item("desconto_v"), 2))
                    dsECF.Tables("itens").Rows(I).Item("vlliquido_c") = decimal_para_string(wn_precoliquido)
                    dsECF.Tables("itens").Rows(I).Item("vltotal_c") = decimal_para_string(dsECF.Tables("itens").Rows(I).Item("vltotal"))

                    ' The line discount is unit discount times quantity, rounded to 2 decimals. In
                    ' the example above that is 2 × 5.00 = 10.00.
                    wn_desconto_v = Math.Round(.Item("qtd") * .Item("desconto_v"), 2)
                    dsECF.Tables("itens").Rows(I).Item("descontototal") = wn_desconto_v
                    dsECF.Tables("itens").Rows(I).Item("descontototal_c") = decimal_para_string(wn_desconto_v)
                Else
                    ' With no discount, or when preco equals precobruto, preco is used as both
                    ' gross and net price, and desconto_v is ignored even if it is nonzero.
                    wn_precoliquido = Math.Round(.Item("preco"), 2)
                    dsECF.Tables("itens").Rows(I).Item("vlbruto") = Math.Round(.Item("preco"), 2)
                    dsECF.Tables("itens").Rows(I).Item("desconto") = 0
                    dsECF.Tables("itens").Rows(I).Item("vlliquido") = Math.Round(.Item("preco"), 2)
                    dsECF.Tables("itens").Rows(I).Item("vltotal") = dsECF.Tables("itens").Rows(I).Item("qtd") * dsECF.Tables("itens").Rows(I).Item("vlliquido")

                    dsECF.Tables("itens").Rows(I).Item("vlbruto_c") = decimal_para_string(Math.Round(.Item("preco"), 2))
                    dsECF.Tables("itens").Rows(I).Item("desconto_c") = decimal_para_string(0)
                    dsECF.Tables("itens").Rows(I).Item("vlliquido_c") = decimal_para_string(Math.Round(.Item("preco"), 2))
                    dsECF.Tables("itens").Rows(I).Item("vltotal_c") = decimal_para_string(dsECF.Tables("itens").Rows(I).Item("vltotal"))

                    dsECF.Tables("itens").Rows(I).Item("descontototal") = 0
                    dsECF.Tables("itens").Rows(I).Item("descontototal_c") = decimal_para_string(0)
                End If

                ' Sums qtd × net price × tributos_aproximados%. This total is later replaced by
                ' the federal plus state sum, so it only affects the first rate computation.
                wn_totimpostos = wn_totimpostos + (.Item("qtd") * Math.Round(wn_precoliquido, 2) * Math.Round(.Item("tributos_aproximados"), 2) / 100)
                'IMPOSTOS (FEDERAL EX: 4,20(equipto importado) OU 11,50 OU 4,0 OU 21,75/ ESTADUAL EX: 12/ OU 18)
                If IsDBNull(.Item("ifederal")) Then
                    ' A null ifederal falls back to 4.2 percent. For 2 units at 45.00 that adds 2
                    ' × 45 × 4.2 / 100 = 3.78.
                    wn_totimpfederal = wn_totimpfederal + ((.Item("qtd") * Math.Round(wn_precoliquido, 2) * 4.2 / 100))
                Else
                    wn_totimpfederal = wn_totimpfederal + (.Item("qtd") * Math.Round(wn_precoliquido, 2) * Math.Round(.Item("ifederal"), 2) / 100)
                End If
                'IMPOSTOS (FEDERAL EX: 4,20(equipto importado) OU 11,50 OU 4,0 OU 21,75/ ESTADUAL EX: 12/ OU 18)
                If IsDBNull(.Item("iestadual")) Then
                    ' A null iestadual falls back to 18 percent. For 2 units at 45.00 that adds 2
                    ' × 45 × 18 / 100 = 16.20.
                    wn_totimpestadual = wn_totimpestadual + ((.Item("qtd") * Math.Round(wn_precoliquido, 2) * 18 / 100))
                Else
                    wn_totimpestadual = wn_totimpestadual + (.Item("qtd") * Math.Round(wn_precoliquido, 2) * Math.Round(.Item("iestadual"), 2) / 100)
                End If
            End With
        Next

        'preenchimento Fiscal
        For I = 0 To dsCupom.Tables("cupom_formas").Rows.Count - 1
            With dsCupom.Tables("cupom_formas").Rows(I)
                ' Same index-addressing rule as the item loop: formas must be empty on entry so
                ' that Rows(I) is the row just added.
                dsECF.Tables("formas").Rows.Add()
                dsECF.Tables("formas").Rows(I).Item("descricao") = .Item("descricao")
                dsECF.Tables("formas").Rows(I).Item("valor") = Math.Round(.Item("valor"), 2)
                dsECF.Tables("formas").Rows(I).Item("parcelas") = .Item("parcelas")
                ' A single installment prints "Parcela Unica". For example, 3 installments print
                ' "Parcelado em 3 vezes", using inteiro_para_string on the count.
                If .Item("parcelas") = 1 Then
                    dsECF.Tables("formas").Rows(I).Item("mensagem") = "Parcela Unica"
                Else
                    dsECF.Tables("formas").Rows(I).Item("mensagem") = "Parcelado em " & inteiro_para_string(.Item("parcelas")) & " vezes"
                End If
                dsECF.Tables("formas").Rows(I).Item("valor_c") = decimal_para_string(Math.Round(.Item("valor"), 2))
                dsECF.Tables("formas").Rows(I).Item("parcelas_c") = inteiro_para_string(.Item("parcelas"))

                ' Matching runs on the upper-cased description, so "Dinheiro" from
                ' reemitir_cupom_fiscal becomes "DINHEIRO" and gets code 01. Accented forms such
                ' as "CARTÃO" do not match the card cases.
                wc_ultforma = UCase(.Item("descricao"))
                ' DINHEIRO; CHEQUE; CARTÃO DE CRÉDITO; CARTÃO DE DÉBITO; OUTROS
                Select Case wc_ultforma
                    Case "DINHEIRO"
                        dsECF.Tables("formas").Rows(I).Item("codigoforma") = "01"
                    Case "CHEQUE"
                        dsECF.Tables("formas").Rows(I).Item("codigoforma") = "02"
                    Case "CARTAO CREDITO"
                        dsECF.Tables("formas").Rows(I).Item("codigoforma") = "03"
                    Case "CARTAO DEBITO"
                        dsECF.Tables("formas").Rows(I).Item("codigoforma") = "04"
                    Case "OUTROS"
                        dsECF.Tables("formas").Rows(I).Item("codigoforma") = "99"
                    Case Else
                        ' Any unrecognised description, including the "TROCA" row, gets code 99,
                        ' the same code as "OUTROS".
                        dsECF.Tables("formas").Rows(I).Item("codigoforma") = "99"
                End Select
            End With
        Next

        ' Sale totals come from the itens rows already written, not from the source, so they use
        ' the rounded unit prices. wn_totalvenda and wn_totalliquido accumulate the same sum.
        For I = 0 To dsECF.Tables("itens").Rows.Count - 1
            With dsECF.Tables("itens").Rows(I)
                wn_totalvenda = wn_totalvenda + (.Item("vlliquido") * .Item("qtd"))
                wn_totalliquido = wn_totalliquido + (.Item("vlliquido") * .Item("qtd"))
                ' Total discount is each item's unit discount times its quantity. Rows from the
                ' else branch contribute 0.
                wn_desconto = wn_desconto + (.Item("desconto") * .Item("qtd"))
            End With
        Next

        'verificar se o total pago é = ao total liquido, considerando os arredondamento de casa dezimais
        For I = 0 To dsECF.Tables("formas").Rows.Count - 1
            With dsECF.Tables("formas").Rows(I)
                ' Sums the payment values that were already rounded per row, so the total can
                ' differ from the sale total by the per-row rounding.
                wn_totalpagto = wn_totalpagto + .Item("valor")
            End With
        Next

        ' Both totals are rounded before comparison so that Single noise below one cent does not
        ' count as a difference.
        wn_totalpagto = Math.Round(wn_totalpagto, 2)
        wn_totalvenda = Math.Round(wn_totalvenda, 2)
        If Not wn_totalpagto = wn_totalvenda Then
            wn_ajuste = wn_totalvenda - wn_totalpagto
        End If
        wn_ajuste = Math.Round(wn_ajuste, 2)
        ' Any nonzero difference is added to the first payment row, never spread across rows. For
        ' example, sale 90.00 with payments 50.00 + 39.99 gives ajuste 0.01, and row 0 becomes
        ' 50.01. In reemitir_cupom_fiscal, row 0 is the cash row whenever the sale has cash.
        If Not wn_ajuste = 0 AndAlso dsECF.Tables("formas").Rows.Count > 0 Then
            wn_ultforma = dsECF.Tables("formas").Rows(0).Item("valor") + wn_ajuste
            wn_ultforma = Math.Round(wn_ultforma, 2)
            dsECF.Tables("formas").Rows(0).Item("valor") = wn_ultforma
            dsECF.Tables("formas").Rows(0).Item("valor_c") = decimal_para_string(wn_ultforma)
        End If

        ' This rate is based on the tributos_aproximados sum and is recomputed a few lines below
        ' from the federal and state totals.
        wn_aliquotaimposto = wn_totimpostos * 100 / wn_totalliquido
        wn_aliquotaimposto = Math.Round(wn_aliquotaimposto, 2)

        wn_totimpostos = Math.Round(wn_totimpostos, 2)
        wn_totimpfederal = Math.Round(wn_totimpfederal, 2)
        wn_totimpestadual = Math.Round(wn_totimpestadual, 2)

        ' The tax total that is printed is the sum of the separately rounded federal and state
        ' totals. With the example item, 3.78 + 16.20 = 19.98, and the rate is 19.98 × 100 / 90 =
        ' 22.2.
        wn_totimpostos = Math.Round(wn_totimpfederal + wn_totimpestadual, 2)
        wn_aliquotaimposto = wn_totimpostos * 100 / wn_totalliquido
        wn_aliquotaimposto = Math.Round(wn_aliquotaimposto, 2)

        wc_ibpt_aux = ""
        wc_desconto = decimal_para_string(wn_desconto)
        ' The fecha total is the net sale total before any payment adjustment.
        wc_totvenda = decimal_para_string(wn_totalliquido)
        ' The fecha payment label is the first payment row's description, or "Dinheiro" when there
        ' are no payments.
        If dsECF.Tables("formas").Rows.Count = 0 Then
            wc_cliente = "Dinheiro"
        Else
            wc_cliente = dsECF.Tables("formas").Rows(0).Item("descricao")
        End If

        ' The approximate-tax sentence is written only when the computed rate is nonzero,
        ' otherwise ibpt stays empty. valoribpt is written in both cases.
        If wn_aliquotaimposto <> 0 Then
            wc_ibpt_aux = "Trib aprox R$ " & decimal_para_string(wn_totimpfederal) & " Federal e R$ " & decimal_para_string(wn_totimpestadual) & " Estadual - Fonte: IBPT"
        End If

        ' fecha is expected to be empty so that Rows(0) is the row just added.
        dsECF.Tables("fecha").Rows.Add()
        With dsECF.Tables("fecha").Rows(0)
            .Item("forma") = wc_cliente
            .Item("desconto") = wc_desconto
            .Item("total") = wc_totvenda
            .Item("ibpt") = wc_ibpt_aux
            .Item("valoribpt") = decimal_para_string(wn_totimpostos)
        End With

        Return True

    End Function

    ''' <summary>
    ''' Rebuilds a receipt for sale wn_codvenda from the database and sends it to the configured
    ''' fiscal device. It returns False if loading or filling fails, or if the selected emission
    ''' routine reports failure. wl_teste is passed through unchanged to the device-specific
    ''' routines.
    ''' </summary>
    Public Function reemitir_cupom_fiscal(ByVal wn_codvenda As Integer,
                                      ByVal wl_teste As Boolean) As Boolean

        Dim dsCupomFiscal As New dsCupomFiscal
        Dim cmdSql As SqlDataAdapter
        Dim tbAliquota As New DataTable
        Dim tbVendaCabec As New DataTable
        Dim tbVendaItem As New DataTable
        Dim tbFormas As New DataTable
        Dim tbCategoria As New DataTable

        ' The ICMS rate text is read once from parametros, and its first row is stamped on every
        ' item.
        Dim sqlAliquota As New SqlCommand
        With sqlAliquota
            .Connection = cnLoja
            .CommandText = "select aliquotaicms from parametros"
        End With

        Dim sqlVendaCabec As New SqlCommand
        With sqlVendaCabec
            .Connection = cnLoja
            ' The sale header is read only for the customer name, which goes into the single
            ' cupom_cabec row.
            .CommandText = "select * from venda_cabec where codigo=@pcodigo"
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters("pcodigo").Value = wn_codvenda
        End With

        Dim sqlVendaItem As New SqlCommand
        With sqlVendaItem
            .Connection = cnLoja
            ' Inner joins drop any item whose product, color, model, size, unit, brand or category
            ' row is missing. Items are ordered by their venda_item key, which keeps the printed
            ' sequence stable.
            .CommandText = "select " &
                              "modelo.descricao as modelo_descricao," &
                              "modelo_cor.cor_aux," &
                              "tamanho.descricao as tamanho_descricao," &
                              "produto.codbarras,venda_item.qtde," &
                              "venda_item.precoliquido," &
                              "venda_item.precopadrao," &
                              "venda_item.desconto_v," &
                              "venda_item.precototal," &
                              "venda_item.operacao," &
                              "modelo.tributos_aproximados," &
                              "modelo.ifederal," &
                              "modelo.iestadual," &
                              "modelo.ncm," &
                              "modelo.cod_categoria," &
                              "unidade.descricao as unidade_descricao," &
                              "marca.descricao as marca_descricao," &
                              "categoria.descricao as categoria_descricao," &
                              "modelo.cod_regimeentrada " &
                              "from venda_item " &
                                 "inner join produto on venda_item.cod_produto=produto.codigo " &
                                 "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
                                 "inner join modelo on modelo_cor.cod_modelo=modelo.codigo " &
                                 "inner join tamanho on produto.cod_tamanho=tamanho.codigo " &
                                 "inner join unidade on modelo.cod_unidade=unidade.codigo " &
                                 "inner join marca on modelo.cod_marca=marca.codigo " &
                                 "inner join categoria on modelo.cod_categoria=categoria.codigo " &
                               "where venda_item.cod_venda=@pcod_venda " &
                               "order by venda_item.codigo"
            .Parameters.Add("pcod_venda", SqlDbType.Int)
            .Parameters("pcod_venda").Value = wn_codvenda
        End With

        Dim sqlFormas As New SqlCommand
        With sqlFormas
            .Connection = cnLoja
            ' Payment rows come from venda_financeiro joined to venda_pagto. The cod_grupo,
            ' descricao_cupom, valor and parcelas columns read later come from this join.
            .CommandText = "select * from venda_financeiro " & "inner join venda_pagto on venda_financeiro.cod_vendapagto=venda_pagto.codigo " & "where cod_venda=@pcod_venda"
            .Parameters.Add("pcod_venda", SqlDbType.Int)
            .Parameters("pcod_venda").Value = wn_codvenda
        End With

        Dim sqlCategoria As New SqlCommand
        With sqlCategoria
            ' Categories are read through cnLog rather than cnLoja. The table feeds NCM_Categoria
            ' when an item has no NCM.
            .Connection = cnLog
            .CommandText = "select codigo,ncmpadrao from categoria"
        End With

        Try
            ' All five reads run in order inside one Try block. The first failure shows the error
            ' with the "FILL TABELAS" prefix and returns False before anything is built.
            cmdSql = New SqlDataAdapter(sqlAliquota)
            cmdSql.Fill(tbAliquota)
            cmdSql = New SqlDataAdapter(sqlVendaCabec)
            cmdSql.Fill(tbVendaCabec)
            cmdSql = New SqlDataAdapter(sqlVendaItem)
            cmdSql.Fill(tbVendaItem)
            cmdSql = New SqlDataAdapter(sqlFormas)
            cmdSql.Fill(tbFormas)
            cmdSql = New SqlDataAdapter(sqlCategoria)
            cmdSql.Fill(tbCategoria)
        Catch ex As Exception
            erro_comum("FILL TABELAS - " & Err.Description)
            Return False
        End Try

        Try
            'popular tabela para dados de cupom cabecalho
            dsCupomFiscal.Tables("cupom_cabec").Rows.Add() ' apenas UM cabeçalho
            With dsCupomFiscal.Tables("cupom_cabec").Rows(0)
                ' Rows(0) of the header is read directly. If the sale code does not exist, the
                ' resulting error is caught below as a "POPULAR TABELAS" failure.
                If IsDBNull(tbVendaCabec.Rows(0).Item("cliente")) Then
                    .Item("nome") = ""
                Else
                    .Item("nome") = acentos(tbVendaCabec.Rows(0).Item("cliente"), True)
                End If
            End With

            'popular tabela para dados de cupom itens
            Dim wc_descricao As String
            ' Running total of returned-item values, later written as a "TROCA" payment row.
            Dim wn_totaltroca As Single
            Dim wn_linha As Integer
            Dim wc_cod_categoria As String
            wc_descricao = ""
            wn_totaltroca = 0
            wc_cod_categoria = ""
            For I = 0 To tbVendaItem.Rows.Count - 1
                With tbVendaItem.Rows(I)
                    ' Only rows with operacao "S" become printed items. Every other row only adds
                    ' to the exchange total.
                    If .Item("operacao") = "S" Then
                        ' stLoja.OrdemImpressaoCupom 1 builds "model color size" from at most
                        ' 17+5+5 characters and caps it at 29. Any other value builds "brand
                        ' category model" from up to 20 characters each, which carregar_dsECF
                        ' later cuts to 29.
                        If stLoja.OrdemImpressaoCupom = 1 Then
                            wc_descricao = Trim(Mid(.Item("modelo_descricao"), 1, 17)) & " " & Trim(Mid(.Item("cor_aux"), 1, 5)) & " " & Trim(Mid(.Item("tamanho_descricao"), 1, 5))
                            wc_descricao = Trim(wc_descricao)
                            wc_descricao = Mid(wc_descricao, 1, 29)
                            wc_descricao = acentos(wc_descricao, True)
                        Else
                            wc_descricao = Trim(Mid(.Item("marca_descricao"), 1, 20)) & " " &
                                           Trim(Mid(.Item("categoria_descricao"), 1, 20)) & " " &
                                           Trim(Mid(.Item("modelo_descricao"), 1, 20))
                            wc_descricao = Trim(wc_descricao)
                            wc_descricao = acentos(wc_descricao, True)
                        End If

                        dsCupomFiscal.Tables("cupom_item").Rows.Add()
                        wn_linha = dsCupomFiscal.Tables("cupom_item").Rows.Count - 1
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("codigo") = .Item("codbarras")
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("descricao") = wc_descricao
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("aliquota_texto") = tbAliquota.Rows(0).Item("aliquotaicms")
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("qtd") = .Item("qtde")
                        ' preco takes the net price and precobruto the standard price.
                        ' carregar_dsECF compares these two, together with desconto_v, to decide
                        ' whether to print a discount.
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("preco") = .Item("precoliquido")
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("precobruto") = .Item("precopadrao")
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("desconto_v") = .Item("desconto_v")
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("tributos_aproximados") = .Item("tributos_aproximados")
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("ifederal") = .Item("ifederal")
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("iestadual") = .Item("iestadual")
                        ' A null or blank NCM on the model falls back to the category's default
                        ' through NCM_Categoria.
                        If IsDBNull(.Item("ncm")) Then
                            dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("ncm") = NCM_Categoria(tbCategoria, .Item("cod_categoria"))
                        Else
                            If Trim(.Item("ncm")) = "" Then
                                dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("ncm") = NCM_Categoria(tbCategoria, .Item("cod_categoria"))
                            Else
                                dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("ncm") = .Item("ncm")
                            End If
                        End If
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("unidade") = acentos(.Item("unidade_descricao"), True)
                        dsCupomFiscal.Tables("cupom_item").Rows(wn_linha).Item("cod_regimeentrada") = .Item("cod_regimeentrada")
                    Else
                        ' precototal is negated before summing, so a returned item stored with
                        ' precototal -30.00 adds 30.00 to the exchange total.
                        wn_totaltroca = wn_totaltroca + (.Item("precototal") * -1)
                    End If
                End With
            Next

            'popular tabela para dados de cupom formas de pagamento
            Dim wn_linhadinheiro As Integer
            ' -1 means no cash payment was found. It also keeps the second payment loop from
            ' skipping any row.
            wn_linhadinheiro = -1
            For I = 0 To tbFormas.Rows.Count - 1
                With tbFormas.Rows(I)
                    ' Only the first payment whose cod_grupo is 1 is treated as cash. Any later
                    ' ones are copied as ordinary rows with their own descricao_cupom.
                    If .Item("cod_grupo") = 1 Then 'somente DINHEIRO
                        wn_linhadinheiro = I
                        Exit For
                    End If
                End With
            Next
            'se tiver valor dinheiro ele será sempre maior que zero
            'gravar dinheiro, maior valor -saldo senao tudo será dinheiro
            If Not wn_linhadinheiro = -1 Then
                ' Placing cash at index 0 means the rounding adjustment and the fecha payment
                ' label in carregar_dsECF both fall on the cash payment.
                dsCupomFiscal.Tables("cupom_formas").Rows.Add() 'nova linha
                dsCupomFiscal.Tables("cupom_formas").Rows(0).Item("descricao") = "Dinheiro"
                dsCupomFiscal.Tables("cupom_formas").Rows(0).Item("valor") = tbFormas.Rows(wn_linhadinheiro).Item("valor")
                dsCupomFiscal.Tables("cupom_formas").Rows(0).Item("parcelas") = 1
            End If
            For I = 0 To tbFormas.Rows.Count - 1
                ' Every payment except the chosen cash row is appended in query order, keeping its
                ' own description and installment count.
                If Not I = wn_linhadinheiro Then
                    With tbFormas.Rows(I)
                        dsCupomFiscal.Tables("cupom_formas").Rows.Add() 'nova linha
                        dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = .Item("descricao_cupom")
                        dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("valor") = .Item("valor")
                        dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("parcelas") = .Item("parcelas")
                    End With
                End If
            Next
            ' The exchange credit is appended last, as a single-installment payment, only when it
            ' is nonzero.
            If Not wn_totaltroca = 0 Then
                dsCupomFiscal.Tables("cupom_formas").Rows.Add()
                dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = "TROCA"
                dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("valor") = wn_totaltroca
                dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("parcelas") = 1
            End If

        Catch ex As Exception
            erro_comum("POPULAR TABELAS - " & Err.Description)
            Return False
        End Try

        ' With wn_sat 0, only wn_fabricante 1 emits. With wn_sat 1, codes 2/5, 6/7, 8/9, 10 and 11
        ' each call their own routine, and code 1 does nothing. Any unlisted combination emits
        ' nothing and still returns True.
        Select Case wn_sat
            Case 0 ' BEMA/ECFILE
                Select Case wn_fabricante
                    Case 1 'BEMA
                        If Not emissao_cupom(dsCupomFiscal) Then
                            Return False
                        End If
                End Select
            Case 1
                Select Case wn_fabricante
                    Case 1
                    Case 2, 5 'DARUMA, GERTEC
                        If Not emitirCupomSAT_completo_Daruma(dsCupomFiscal, wl_teste) Then
                            Return False
                        End If
                    Case 6, 7 'SWEDA, ELGIN
                        If Not emitirCupomSAT_completo_Sweda(dsCupomFiscal, wl_teste) Then
                            Return False
                        End If
                    Case 8, 9 'TANCA
                        If Not emitirCupomSAT_completo_Tanca(dsCupomFiscal, wl_teste) Then
                            Return False
                        End If
                    Case 10 'DIMEP
                        If Not emitirCupomSAT_completo_Dimep(dsCupomFiscal, wl_teste) Then
                            Return False
                        End If
                    Case 11 'BEMA
                        If Not emitirCupomSAT_completo_Bema(dsCupomFiscal, wl_teste) Then
                            Return False
                        End If
                End Select
        End Select

        Return True

    End Function

    ''' <summary>
    ''' Returns the ncmpadrao of the category whose codigo equals wn_codcategoria, trimmed. It falls
    ''' back to the fixed default when the category is not found, when its value is null or blank,
    ''' or when reading the table throws.
    ''' </summary>
    Public Function NCM_Categoria(ByVal tbCategoria As DataTable,
                                  ByVal wn_codcategoria As Integer) As String

        Dim wc_aux As String
        wc_aux = "64039990"
        Try
            For I = 0 To tbCategoria.Rows.Count - 1
                With tbCategoria.Rows(I)
                    ' The scan stops at the first matching code even when that row's ncmpadrao is
                    ' blank, so a later duplicate code is never consulted.
                    If .Item("codigo") = wn_codcategoria Then
                        If Not IsDBNull(.Item("ncmpadrao")) Then
                            If Not Trim(.Item("ncmpadrao")) = "" Then
                                wc_aux = Trim(.Item("ncmpadrao"))
                            End If
                        End If
                        Exit For
                    End If
                End With
            Next
        Catch ex As Exception
            wc_aux = "64039990"
        End Try

        Return wc_aux

    End Function

    ''' <summary>
    ''' Loads the extract XML file and prints it as a sale or as a cancellation. It returns False
    ''' only when the file cannot be read. After a successful load it returns True whatever the
    ''' print routines return.
    ''' </summary>
    Public Function imprimir_sat_Windows(ByVal wc_nomearquivo As String,
                                         ByVal wc_linhaimpostosIBPT As String) As Boolean

        Dim dsSAT As New DataSet

        Try
            ' DataSet.ReadXml infers tables from the XML element names, which is why the later
            ' code reads tables such as infCFe, ide, emit, enderEmit, prod, total and MP by name.
            dsSAT.ReadXml(wc_nomearquivo)
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try

        Dim wl_aux As Boolean
        wl_aux = True
        ' A chCanc column on infCFe marks a cancellation extract. Without it, or without an infCFe
        ' table at all, the file is printed as a sale.
        If dsSAT.Tables.Contains("infCFe") Then
            If dsSAT.Tables("infCFe").Columns.Contains("chCanc") Then
                imprimir_sat_cancelamento(dsSAT)
            Else
                imprimir_sat_venda(dsSAT, wc_linhaimpostosIBPT)
            End If
        Else
            imprimir_sat_venda(dsSAT, wc_linhaimpostosIBPT)
        End If

        Return wl_aux

    End Function

    ''' <summary>
    ''' Builds the cabecSAT, itemSAT and cupom_formas tables from a loaded extract and prints the
    ''' sale receipt with rptSAT. When stCupomFiscal.cupomtroca is set it also prints an exchange
    ''' receipt with rptCupomTroca. Any exception shows a generic message and returns False. On
    ''' success it also stores the key, extract number and serial in stFecharVenda.
    ''' </summary>
    Public Function imprimir_sat_venda(ByVal dsSAT As DataSet,
                                       ByVal wc_linhaimpostosIBPT As String) As Boolean

        Dim dsCupomFiscal As New dsCupomFiscal
        Dim rptCupomSAT As New rptSAT
        Dim rptCupomTroca As New rptCupomTroca

        Try
            ' montagem do cabeçalho
            dsCupomFiscal.Tables("cabecSAT").Rows.Add()
            With dsCupomFiscal.Tables("cabecSAT").Rows(0)
                ' Every emitter and header field is read from row 0, so the extract is expected to
                ' hold exactly one emitter, address and identification block.
                .Item("xNome") = dsSAT.Tables("emit").Rows(0).Item("xNome")
            End With
            Dim wc_endereco As String = ""
            Dim wc_cpfcnpj As String = ""
            Dim wc_chaveacesso As String = ""
            wc_chaveacesso = ""

            Dim wc_extrato As String = ""
            Dim wc_nserie As String = ""

            wc_endereco = Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xLgr")) & " " & Trim(dsSAT.Tables("enderEmit").Rows(0).Item("nro"))
            ' The address complement is appended only if the column exists, is not blank and is
            ' not the literal "Nao Informado".
            If dsSAT.Tables("enderEmit").Columns.Contains("xCpl") Then
                If Not Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xCpl")) = "" Then
                    If Not Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xCpl")) = "Nao Informado" Then
                        wc_endereco = wc_endereco & " " & Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xCpl"))
                    End If
                End If
            End If

            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("xEndereco") = wc_endereco
            ' The second address line is district and city followed by the fixed text "SP".
            wc_endereco = Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xBairro")) & " " & Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xMun")) & " " & "SP"
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("xBairro") = wc_endereco
            ' formata_CNPJ turns the 14 digits into the 18-character dotted form, followed by " -
            ' IE: " and the state registration as given.
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("xCNPJ") = "CNPJ: " & formata_CNPJ(dsSAT.Tables("emit").Rows(0).Item("CNPJ")) & " - IE: " & dsSAT.Tables("emit").Rows(0).Item("IE")
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("extrato") = "Extrato " & dsSAT.Tables("ide").Rows(0).Item("nCFe")

            wc_extrato = dsSAT.Tables("ide").Rows(0).Item("nCFe")


            ' montar os dados do QRcode e chave acesso
            wc_chaveacesso = Trim(dsSAT.Tables("infCFe").Rows(0).Item("id"))
            ' The id carries a three-character prefix before the 44-digit key.
            ' cancelar_cupom_numero adds the same "CFe" prefix back when it sends a key to the
            ' device.
            wc_chaveacesso = Mid(wc_chaveacesso, 4, 44)
            wc_endereco = wc_chaveacesso ' iniciar com chaveacesso
            ' Emission date and time are joined with no separator, giving a QR string of the form
            ' key|dEmihEmi|vCFe|document|signature.
            wc_endereco = wc_endereco & "|" & dsSAT.Tables("ide").Rows(0).Item("dEmi") & dsSAT.Tables("ide").Rows(0).Item("hEmi")
            wc_endereco = wc_endereco & "|" & dsSAT.Tables("total").Rows(0).Item("vCFe")
            ' The customer document slot holds the CPF if present, else the CNPJ, else stays empty
            ' ("||"). In every case the slot ends with a pipe before the signature.
            If dsSAT.Tables.Contains("dest") Then
                If dsSAT.Tables("dest").Columns.Contains("CPF") Then
                    wc_endereco = wc_endereco & "|" & dsSAT.Tables("dest").Rows(0).Item("CPF") & "|"
                    wc_cpfcnpj = formata_CPF(dsSAT.Tables("dest").Rows(0).Item("CPF"))
                Else
                    If dsSAT.Tables("dest").Columns.Contains("CNPJ") Then
                        wc_endereco = wc_endereco & "|" & dsSAT.Tables("dest").Rows(0).Item("CNPJ") & "|"
                        wc_cpfcnpj = formata_CNPJ(dsSAT.Tables("dest").Rows(0).Item("CNPJ"))
                    Else
                        wc_endereco = wc_endereco & "||"
                    End If
                End If
            Else
                wc_endereco = wc_endereco & "||"
            End If
            wc_endereco = wc_endereco & dsSAT.Tables("ide").Rows(0).Item("assinaturaQRCODE")
            rptCupomSAT.qrCODE.Text = wc_endereco
            ' The printed number is the key split into eleven space-separated groups of four by
            ' retorna_numero_segmentado.
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("numerocupom") = retorna_numero_segmentado(wc_chaveacesso)
            rptCupomSAT.barCODE.Text = wc_chaveacesso


            '"CPF/CNPJ
            If wc_cpfcnpj = "" Then
                rptCupomSAT.gruCPFconsumidor.Visible = False
            Else
                ' A formatted CPF is exactly 14 characters ("000.000.000-00"), while a formatted
                ' CNPJ is 18, so the length picks the label.
                If Len(wc_cpfcnpj) = 14 Then
                    dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("cpfconsumidor") = "CPF do Consumidor: " & wc_cpfcnpj
                Else
                    dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("cpfconsumidor") = "CNPJ do Consumidor: " & wc_cpfcnpj
                End If
            End If

            ' montagem dos itens
            For I = 0 To dsSAT.Tables("prod").Rows.Count - 1
                With dsSAT.Tables("prod").Rows(I)
                    ' itemSAT starts empty in the new dsCupomFiscal, so Rows(I) is always the row
                    ' just added.
                    dsCupomFiscal.Tables("itemSAT").Rows.Add()
                    wc_endereco = ""
                    ' Sequence numbers start at 1 for the first product.
                    wc_endereco = (I + 1).ToString
                    dsCupomFiscal.Tables("itemSAT").Rows(I).Item("seq") = Trim(wc_endereco)
                    wc_endereco = ""
                    wc_endereco = wc_endereco & " " & .Item("cProd")
                    wc_endereco = wc_endereco & " " & .Item("xProd")
                    dsCupomFiscal.Tables("itemSAT").Rows(I).Item("item") = Trim(wc_endereco)
                    wc_endereco = ""
                    ' Val always reads "." as the decimal point whatever the culture, while the
                    ' "n3" format prints using the current culture's separators.
                    wc_endereco = wc_endereco & " " & Format(Val(.Item("qCom")), "n3")
                    wc_endereco = wc_endereco & " " & .Item("uCom")
                    wc_endereco = wc_endereco & " X"
                    ' The unit price goes through valor_string_single, which rounds it to 2
                    ' decimals before formatting.
                    wc_endereco = wc_endereco & " " & Format(valor_string_single(.Item("vUnCom")), "n2")
                    dsCupomFiscal.Tables("itemSAT").Rows(I).Item("item2") = Trim(wc_endereco)
                    wc_endereco = ""
                    wc_endereco = wc_endereco & " " & Format(Val(.Item("qCom")), "n3")
                    wc_endereco = wc_endereco & " " & .Item("uCom")
                    dsCupomFiscal.Tables("itemSAT").Rows(I).Item("item3") = Trim(wc_endereco)
                    wc_endereco = ""
                    ' The item total is recomputed as Val(qCom) × Val(vUnCom) and formatted to 2
                    ' decimals, rather than read from the extract.
                    wc_endereco = wc_endereco & " " & Format(Val(.Item("qCom")) * Val(.Item("vUnCom")), "n2")
                    dsCupomFiscal.Tables("itemSAT").Rows(I).Item("totalitem") = Trim(wc_endereco)
                End With
            Next
            wc_endereco = ""
            ' The receipt total comes from vCFe, parsed by valor_string_single.
            wc_endereco = Format(valor_string_single(dsSAT.Tables("total").Rows(0).Item("vCFe")), "n2")
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("totalcupom") = wc_endereco

            wc_endereco = ""
            ' The tax authority note is written as "xCampo:xTexto" only when both columns exist,
            ' and only row 0 is used.
            If dsSAT.Tables.Contains("obsFisco") Then
                If dsSAT.Tables("obsFisco").Columns.Contains("xCampo") And dsSAT.Tables("obsFisco").Columns.Contains("xTexto") Then
                    wc_endereco = Trim(dsSAT.Tables("obsFisco").Rows(0).Item("xCampo")) & ":" & Trim(dsSAT.Tables("obsFisco").Rows(0).Item("xTexto"))
                End If
            End If
            ' The store's own note from stLoja.obsSAT is appended on a new line after the tax
            ' authority note, or stands alone when that note is empty.
            If Not Trim(stLoja.obsSAT) = "" Then
                If Not wc_endereco = "" Then
                    wc_endereco = wc_endereco & vbNewLine & Trim(stLoja.obsSAT)
                Else
                    wc_endereco = Trim(stLoja.obsSAT)
                End If
            End If
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("obssat") = wc_endereco
            ' The observation band is hidden when neither note produced any text.
            If wc_endereco = "" Then
                rptCupomSAT.obsBand.Visible = False
            End If

            wc_endereco = ""
            ' A caller-supplied tax line takes precedence. Otherwise the vCFeLei12741 amount from
            ' the extract is used, and when that column is absent the field stays empty.
            If wc_linhaimpostosIBPT = "" Then
                If dsSAT.Tables("total").Columns.Contains("vCFeLei12741") Then
                    wc_endereco = "Valor aproximado dos tributos deste cupom R$ "
                    wc_endereco = wc_endereco & Format(valor_string_single(dsSAT.Tables("total").Rows(0).Item("vCFeLei12741")), "n2") & " "
                    wc_endereco = wc_endereco & "(conforme Lei Fed. 12.741/2012)"
                End If
            Else
                wc_endereco = wc_linhaimpostosIBPT
            End If
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("tributos") = wc_endereco

            wc_endereco = ""
            wc_endereco = "SAT Nº " & dsSAT.Tables("ide").Rows(0).Item("nserieSAT")
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("numerosat") = wc_endereco
            wc_nserie = dsSAT.Tables("ide").Rows(0).Item("nserieSAT")


            wc_endereco = ""
            ' Dates in the extract are YYYYMMDD and times HHMMSS. They print as "DD/MM/YYYY -
            ' HH:MM:SS".
            wc_endereco = retornar_data_formato(dsSAT.Tables("ide").Rows(0).Item("dEmi"))
            wc_endereco = wc_endereco & " - "
            wc_endereco = wc_endereco & retornar_hora_formato(dsSAT.Tables("ide").Rows(0).Item("hEmi"))
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("datahora") = wc_endereco

            ' A nonzero total discount is added as the first cupom_formas row, ahead of the
            ' payment rows, with a line break after its label.
            If dsSAT.Tables("ICMSTot").Columns.Contains("vDesc") Then
                If dsSAT.Tables("ICMSTot").Rows(0).Item("vDesc") <> 0 Then
                    dsCupomFiscal.Tables("cupom_formas").Rows.Add()
                    dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = "Desconto Total" & vbNewLine
                    dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("valor") = valor_string_single(dsSAT.Tables("ICMSTot").Rows(0).Item("vDesc"))
                End If
            End If


            'popular tabela para dados de cupom formas de pagamento
            If dsSAT.Tables.Contains("MP") Then
                For I = 0 To dsSAT.Tables("MP").Rows.Count - 1
                    With dsSAT.Tables("MP").Rows(I)
                        dsCupomFiscal.Tables("cupom_formas").Rows.Add() 'nova linha
                        ' Each payment's cMP code is turned back into a description by
                        ' retorna_descricao_forma_fiscal, and its vMP is parsed to a 2-decimal
                        ' Single.
                        dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = retorna_descricao_forma_fiscal(.Item("cMP"))
                        dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("valor") = valor_string_single(.Item("vMP"))
                    End With
                Next
            End If

            ' These shared fields keep the issued key, extract number and device serial for use
            ' after printing.
            stFecharVenda.sat_chaveacesso = wc_chaveacesso
            stFecharVenda.sat_extrato = wc_extrato
            stFecharVenda.sat_nserie = wc_nserie
            rptCupomSAT.DataSource = dsCupomFiscal
            Dim aux As String
            ' stLoja.logotipoSAT "S" copies the logo from frmIncial onto the report. Any other
            ' value hides the logo frame.
            If stLoja.logotipoSAT = "S" Then
                rptCupomSAT.XrPictureBox1.Image = frmIncial.pctLogo710x355.Image
            Else
                rptCupomSAT.fraLogo.Visible = False
            End If
            rptCupomSAT.ShowPrintMarginsWarning = False

            ' The exchange receipt reuses the same dataset and the same barcode key as the sale
            ' receipt.
            If stCupomFiscal.cupomtroca Then
                ' impressão do cupom de troca
                rptCupomTroca.DataSource = dsCupomFiscal
                rptCupomTroca.barCODE.Text = wc_chaveacesso
                If stLoja.logotipoSAT = "S" Then
                    rptCupomTroca.XrPictureBox1.Image = frmIncial.pctLogo710x355.Image
                Else
                    rptCupomTroca.fraLogo.Visible = False
                End If
            End If
            rptCupomTroca.ShowPrintMarginsWarning = False

            ' Only wn_fabricante codes 7, 9, 10 and 11 read a preview flag from their settings
            ' structure. Every other code prints directly because aux stays "N".
            aux = "N"
            Select Case wn_fabricante
                Case 7
                    aux = stSweda.preview
                Case 9
                    aux = stTanca.preview
                Case 10
                    aux = stDimep.preview
                Case 11
                    aux = stBema.preview
            End Select
            ' With preview on, each report opens in a preview window. Otherwise it is sent
            ' straight to print, with the exchange copy following the sale receipt.
            If aux = "S" Then
                rptCupomSAT.ShowPreview()
                If stCupomFiscal.cupomtroca Then
                    rptCupomTroca.ShowPreview()
                End If
            Else
                rptCupomSAT.Print("")
                If stCupomFiscal.cupomtroca Then
                    rptCupomTroca.Print("")
                End If
            End If

            Return True

        Catch ex As Exception
            ' The exception detail is not shown, only a fixed message.
            erro_comum("Não foi possível fazer a impressão do Cupom.")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Prints the cancellation extract with rptSATCancelamento. It shows two keys: the cancelled
    ''' receipt's key from chCanc, and the cancelling document's key from id. Their QR codes differ
    ''' in key and date only, and both use the same total, customer document and signature. On
    ''' success it stores the cancelling document's data in the stFecharVenda cancellation fields.
    ''' </summary>
    Public Function imprimir_sat_cancelamento(ByVal dsSAT As DataSet) As Boolean

        Dim dsCupomFiscal As New dsCupomFiscal
        Dim rptCupomSATCancelamento As New rptSATCancelamento

        Try
            ' montagem do cabeçalho
            dsCupomFiscal.Tables("cabecSAT").Rows.Add()
            With dsCupomFiscal.Tables("cabecSAT").Rows(0)
                .Item("xNome") = dsSAT.Tables("emit").Rows(0).Item("xNome")
            End With
            Dim wc_endereco As String = ""
            Dim wc_cpfcnpj As String = ""
            Dim wc_chaveacesso As String = ""
            wc_chaveacesso = ""

            Dim wc_extrato As String = ""
            Dim wc_nserie As String = ""

            wc_endereco = Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xLgr")) & " " & Trim(dsSAT.Tables("enderEmit").Rows(0).Item("nro"))
            If dsSAT.Tables("enderEmit").Columns.Contains("xCpl") Then
                If Not Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xCpl")) = "" Then
                    If Not Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xCpl")) = "Nao Informado" Then
                        wc_endereco = wc_endereco & " " & Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xCpl"))
                    End If
                End If
            End If
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("xEndereco") = wc_endereco
            wc_endereco = Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xBairro")) & " " & Trim(dsSAT.Tables("enderEmit").Rows(0).Item("xMun")) & " " & "SP"
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("xBairro") = wc_endereco
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("xCNPJ") = "CNPJ: " & formata_CNPJ(dsSAT.Tables("emit").Rows(0).Item("CNPJ")) & " - IE: " & dsSAT.Tables("emit").Rows(0).Item("IE")
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("extrato") = "Extrato " & dsSAT.Tables("ide").Rows(0).Item("nCFe")

            wc_extrato = dsSAT.Tables("ide").Rows(0).Item("nCFe")


            ' montar os dados do QRcode e chave acesso
            '->   chCanc: Chave de acesso do Cupom Fiscal Eletrônico – SAT que está sendo cancelado
            wc_chaveacesso = Trim(dsSAT.Tables("infCFe").Rows(0).Item("chCanc"))
            ' The same three-character prefix is stripped from chCanc as from id.
            wc_chaveacesso = Mid(wc_chaveacesso, 4, 44)
            wc_endereco = wc_chaveacesso ' iniciar com chaveacesso
            ' The cancelled receipt's date and time are read from infCFe, while the cancelling
            ' document's date and time come from ide below.
            wc_endereco = wc_endereco & "|" & dsSAT.Tables("infCFe").Rows(0).Item("dEmi") & dsSAT.Tables("infCFe").Rows(0).Item("hEmi")
            wc_endereco = wc_endereco & "|" & dsSAT.Tables("total").Rows(0).Item("vCFe")
            If dsSAT.Tables.Contains("dest") Then
                If dsSAT.Tables("dest").Columns.Contains("CPF") Then
                    wc_endereco = wc_endereco & "|" & dsSAT.Tables("dest").Rows(0).Item("CPF") & "|"
                    wc_cpfcnpj = formata_CPF(dsSAT.Tables("dest").Rows(0).Item("CPF"))
                Else
                    If dsSAT.Tables("dest").Columns.Contains("CNPJ") Then
                        wc_endereco = wc_endereco & "|" & dsSAT.Tables("dest").Rows(0).Item("CNPJ") & "|"
                        wc_cpfcnpj = formata_CNPJ(dsSAT.Tables("dest").Rows(0).Item("CNPJ"))
                    Else
                        wc_endereco = wc_endereco & "||"
                    End If
                End If
            Else
                wc_endereco = wc_endereco & "||"
            End If
            wc_endereco = wc_endereco & dsSAT.Tables("ide").Rows(0).Item("assinaturaQRCODE")
            ' The first QR code and barcode describe the cancelled receipt and go to the report's
            ' "Cancela" controls.
            rptCupomSATCancelamento.qrCODECancela.Text = wc_endereco
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("numerocupomcancela") = retorna_numero_segmentado(wc_chaveacesso)
            rptCupomSATCancelamento.barCODECancela.Text = wc_chaveacesso

            '->   infCFe_Id: Chave de acesso do Cupom Fiscal Eletrônico – SAT que está cancelando
            wc_chaveacesso = Trim(dsSAT.Tables("infCFe").Rows(0).Item("id"))
            ' wc_chaveacesso is reused for the cancelling document's key. That is the value stored
            ' in stFecharVenda later.
            wc_chaveacesso = Mid(wc_chaveacesso, 4, 44)
            wc_endereco = wc_chaveacesso ' iniciar com chaveacesso
            wc_endereco = wc_endereco & "|" & dsSAT.Tables("ide").Rows(0).Item("dEmi") & dsSAT.Tables("ide").Rows(0).Item("hEmi")
            wc_endereco = wc_endereco & "|" & dsSAT.Tables("total").Rows(0).Item("vCFe")
            If dsSAT.Tables.Contains("dest") Then
                If dsSAT.Tables("dest").Columns.Contains("CPF") Then
                    ' This repeats the customer-document lookup, so wc_cpfcnpj ends up holding the
                    ' same value as after the first pass.
                    wc_endereco = wc_endereco & "|" & dsSAT.Tables("dest").Rows(0).Item("CPF") & "|"
                    wc_cpfcnpj = formata_CPF(dsSAT.Tables("dest").Rows(0).Item("CPF"))
                Else
                    If dsSAT.Tables("dest").Columns.Contains("CNPJ") Then
                        wc_endereco = wc_endereco & "|" & dsSAT.Tables("dest").Rows(0).Item("CNPJ") & "|"
                        wc_cpfcnpj = formata_CNPJ(dsSAT.Tables("dest").Rows(0).Item("CNPJ"))
                    Else
                        wc_endereco = wc_endereco & "||"
                    End If
                End If
            Else
                wc_endereco = wc_endereco & "||"
            End If
            wc_endereco = wc_endereco & dsSAT.Tables("ide").Rows(0).Item("assinaturaQRCODE")
            rptCupomSATCancelamento.qrCODE.Text = wc_endereco
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("numerocupom") = retorna_numero_segmentado(wc_chaveacesso)
            rptCupomSATCancelamento.barCODE.Text = wc_chaveacesso

            ' Unlike the sale receipt, one combined CPF/CNPJ label is used, and an empty document
            ' leaves the field blank instead of hiding a band.
            If wc_cpfcnpj = "" Then
                dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("cpfconsumidor") = ""
            Else
                dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("cpfconsumidor") = "CPF/CNPJ do Consumidor: " & wc_cpfcnpj
            End If

            wc_endereco = ""
            wc_endereco = Format(valor_string_single(dsSAT.Tables("total").Rows(0).Item("vCFe")), "n2")
            ' The cancellation total carries a "TOTAL: R$ " prefix, which the sale receipt does
            ' not add.
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("totalcupom") = "TOTAL: R$ " & wc_endereco

            wc_endereco = ""
            wc_endereco = "SAT Nº " & dsSAT.Tables("ide").Rows(0).Item("nserieSAT")
            wc_nserie = dsSAT.Tables("ide").Rows(0).Item("nserieSAT")
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("numerosat") = wc_endereco

            wc_endereco = ""
            wc_endereco = retornar_data_formato(dsSAT.Tables("ide").Rows(0).Item("dEmi"))
            wc_endereco = wc_endereco & " - "
            wc_endereco = wc_endereco & retornar_hora_formato(dsSAT.Tables("ide").Rows(0).Item("hEmi"))
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("datahora") = wc_endereco

            wc_endereco = ""
            ' The cancelled receipt's time, from infCFe, fills datahoracancela, while datahora
            ' holds the cancelling document's time from ide.
            wc_endereco = retornar_data_formato(dsSAT.Tables("infCFe").Rows(0).Item("dEmi"))
            wc_endereco = wc_endereco & " - "
            wc_endereco = wc_endereco & retornar_hora_formato(dsSAT.Tables("infCFe").Rows(0).Item("hEmi"))
            dsCupomFiscal.Tables("cabecSAT").Rows(0).Item("datahoracancela") = wc_endereco

            ' The key stored here is the cancelling document's key, not the key of the cancelled
            ' receipt.
            stFecharVenda.sat_chaveacessocancela = wc_chaveacesso
            stFecharVenda.sat_extratocancela = wc_extrato
            stFecharVenda.sat_nseriecancela = wc_nserie
            rptCupomSATCancelamento.DataSource = dsCupomFiscal
            Dim aux As String
            If stLoja.logotipoSAT = "S" Then
                rptCupomSATCancelamento.XrPictureBox1.Image = frmIncial.pctLogo710x355.Image
            Else
                rptCupomSATCancelamento.fraLogo.Visible = False
            End If
            rptCupomSATCancelamento.ShowPrintMarginsWarning = False

            ' Preview selection follows the same rule as the sale receipt: only codes 7, 9, 10 and
            ' 11 can turn preview on.
            aux = "N"
            Select Case wn_fabricante
                Case 7
                    aux = stSweda.preview
                Case 9
                    aux = stTanca.preview
                Case 10
                    aux = stDimep.preview
                Case 11
                    aux = stBema.preview
            End Select

            If aux = "S" Then
                rptCupomSATCancelamento.ShowPreview()
            Else
                rptCupomSATCancelamento.Print("")
            End If

            Return True

        Catch ex As Exception
            erro_comum("Não foi possível fazer a impressão do Cupom.")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reverses the codes assigned in carregar_dsECF, except that every code other than 01 to 04
    ''' (including 99) becomes "OUTRAS FORMAS" rather than "OUTROS".
    ''' </summary>
    Public Function retorna_descricao_forma_fiscal(ByVal wc_forma As String) As String

        Dim wc_aux As String = ""
        'DINHEIRO; CHEQUE; CARTÃO DE CRÉDITO; CARTÃO DE DÉBITO; OUTROS
        Select Case wc_forma
            Case "01"
                wc_aux = "DINHEIRO"
            Case "02"
                wc_aux = "CHEQUE"
            Case "03"
                wc_aux = "CARTAO CREDITO"
            Case "04"
                wc_aux = "CARTAO DEBITO"
            Case Else
                wc_aux = "OUTRAS FORMAS"
        End Select
        Return wc_aux

    End Function

    Public Function retornar_data_formato(ByVal wc_data As String) As String

        Dim wc_aux As String
        ' Reorders an 8-character YYYYMMDD string into DD/MM/YYYY with Mid. Shorter input just
        ' yields shorter pieces.
        wc_aux = Mid(wc_data, 7, 2) + "/" + Mid(wc_data, 5, 2) + "/" + Mid(wc_data, 1, 4)
        Return wc_aux

    End Function

    Public Function retornar_hora_formato(ByVal wc_hora As String) As String

        Dim wc_aux As String
        ' Splits an HHMMSS string into HH:MM:SS. Extra characters after the sixth are ignored.
        wc_aux = Mid(wc_hora, 1, 2) & ":" & Mid(wc_hora, 3, 2) & ":" & Mid(wc_hora, 5, 2)
        Return wc_aux

    End Function

    ''' <summary>
    ''' Parses a "." decimal string without depending on the culture. The integer and fraction
    ''' digits are taken separately, and the fraction is scaled by 10 to the power of its digit
    ''' count.
    ''' </summary>
    Public Function valor_string_single(ByVal wc_valor As String) As Single

        Dim wc_parte1 As String
        Dim wc_parte2 As String
        Dim wn_parte1 As Integer
        Dim wn_parte2 As Integer
        Dim wn_aux As Single

        ' Each part is reduced to its digits only, so any sign or other characters are dropped
        ' before conversion.
        wc_parte1 = conteudo_linha_antestexto(wc_valor, ".")
        wc_parte1 = conteudo_linha_caracteres_validos_string(wc_parte1, "0123456789")
        wc_parte2 = conteudo_linha_apostexto(wc_valor, ".")
        wc_parte2 = conteudo_linha_caracteres_validos_string(wc_parte2, "0123456789")

        ' Relies on VB's implicit String-to-Integer conversion of the digit strings.
        wn_parte1 = wc_parte1
        wn_parte2 = wc_parte2
        ' For example, "1.50" gives parte1 1, parte2 50 and Len 2, so 1 + 50 / 100 = 1.5, which is
        ' then rounded to 2 decimals.
        wn_aux = wn_parte1 + (wn_parte2 / (10 ^ Len(wc_parte2)))
        wn_aux = Math.Round(wn_aux, 2)
        Return wn_aux

    End Function

    Public Function formata_CPF(ByVal wc_cpf As String) As String

        Dim wc_cpfformatado As String = ""
        ' Expects the 11 CPF digits. For example, digits 1-11 become "ddd.ddd.ddd-dd", which is 14
        ' characters.
        wc_cpfformatado = Mid(wc_cpf, 1, 3) & "." & Mid(wc_cpf, 4, 3) & "." & Mid(wc_cpf, 7, 3) & "-" & Mid(wc_cpf, 10, 2)
        Return wc_cpfformatado

    End Function

    Public Function formata_CNPJ(ByVal wc_cnpj As String) As String

        Dim wc_cnpjformatado As String = ""
        ' Expects the 14 CNPJ digits, which become the 18-character "dd.ddd.ddd/dddd-dd" form.
        wc_cnpjformatado = Mid(wc_cnpj, 1, 2) & "." & Mid(wc_cnpj, 3, 3) & "." & Mid(wc_cnpj, 6, 3) & "/" & Mid(wc_cnpj, 9, 4) & "-" & Mid(wc_cnpj, 13, 2)
        Return wc_cnpjformatado

    End Function

    ''' <summary>
    ''' Splits a 44-character key into eleven groups of four separated by single spaces. Anything
    ''' beyond 44 characters is dropped.
    ''' </summary>
    Public Function retorna_numero_segmentado(ByVal wc_numero As String) As String
        Dim wc_aux As String = ""
        wc_aux = wc_aux & Mid(wc_numero, 1, 4)
        wc_aux = wc_aux & " " & Mid(wc_numero, 5, 4)
        wc_aux = wc_aux & " " & Mid(wc_numero, 9, 4)
        wc_aux = wc_aux & " " & Mid(wc_numero, 13, 4)
        wc_aux = wc_aux & " " & Mid(wc_numero, 17, 4)
        wc_aux = wc_aux & " " & Mid(wc_numero, 21, 4)
        wc_aux = wc_aux & " " & Mid(wc_numero, 25, 4)
        wc_aux = wc_aux & " " & Mid(wc_numero, 29, 4)
        wc_aux = wc_aux & " " & Mid(wc_numero, 33, 4)
        wc_aux = wc_aux & " " & Mid(wc_numero, 37, 4)
        wc_aux = wc_aux & " " & Mid(wc_numero, 41, 4)
        Return wc_aux
    End Function

    ''' <summary>
    ''' Cancels a receipt by its 44-digit key through the library of the configured wn_fabricante.
    ''' It returns False if refreshing the settings fails, if the device response is rejected, or if
    ''' an exception occurs. Codes other than 6, 7, 8, 9, 10 and 11 do nothing and return True.
    ''' </summary>
    Public Function cancelar_cupom_numero(ByVal wc_chaveacesso As String,
                                          ByVal wl_exibirerro As Boolean) As Boolean

        Dim wc_aux As String
        Dim rnd As New Random
        ' The device call receives the key with the "CFe" prefix, matching the id format that the
        ' print routines strip with Mid(…, 4, 44).
        wc_chaveacesso = "CFe" & wc_chaveacesso
        Select Case wn_fabricante
            Case 6, 7
                ' The settings are refreshed first, so codigoativacao and the other values used
                ' for the call are current.
                If Not atualiza_variaveis_sweda() Then
                    Return False
                End If
                Try
                    ' The cancellation XML is built from the prefixed key before the device call.
                    Dim wc_xml As String = retorna_xml_cancelamento_Sweda(wc_chaveacesso)
                    ' rnd.Next(999999) gives a session number from 0 to 998 999 999's bound minus
                    ' one, that is 0 to 999998. The device returns a pointer to an ANSI string,
                    ' which PtrToStringAnsi copies into a .NET string.
                    wc_aux = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraSweda.CancelarUltimaVenda(rnd.Next(999999), stSweda.codigoativacao, wc_chaveacesso, wc_xml))
                    ' The response is checked with False as the second argument and wl_exibirerro
                    ' controlling display. A rejected response returns False before anything is
                    ' recorded.
                    If Not TrataRetornoSweda(wc_aux, False, wl_exibirerro) Then
                        Return False
                    End If
                    ' An accepted response is handed on with operation "C" and an empty third
                    ' argument for recording and printing.
                    sweda_grava_imprime_atualiza(wc_aux, "C", "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                    Return False
                End Try
            Case 8, 9
                If Not atualiza_variaveis_tanca() Then
                    Return False
                End If
                Try
                    ' The codes 8 and 9 path follows the same steps with the matching XML builder,
                    ' device call, response check and "C" recording.
                    Dim wc_xml As String = retorna_xml_cancelamento_Tanca(wc_chaveacesso)
                    wc_aux = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraTanca.CancelarUltimaVenda(rnd.Next(999999), stTanca.codigoativacao, wc_chaveacesso, wc_xml))
                    If Not TrataRetornoTanca(wc_aux, False, wl_exibirerro) Then
                        Return False
                    End If
                    tanca_grava_imprime_atualiza(wc_aux, "C", "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                    Return False
                End Try
            Case 10
                If Not atualiza_variaveis_Dimep() Then
                    Return False
                End If
                Try
                    ' The code 10 path follows the same steps with its own settings structure and
                    ' routines.
                    Dim wc_xml As String = retorna_xml_cancelamento_Dimep(wc_chaveacesso)
                    wc_aux = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraDimep.CancelarUltimaVenda(rnd.Next(999999), stDimep.codigoativacao, wc_chaveacesso, wc_xml))
                    If Not TrataRetornoDimep(wc_aux, False, wl_exibirerro) Then
                        Return False
                    End If
                    Dimep_grava_imprime_atualiza(wc_aux, "C", "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                    Return False
                End Try
            Case 11
                If Not atualiza_variaveis_Bema() Then
                    Return False
                End If
                Try
                    ' The code 11 path follows the same steps with its own settings structure and
                    ' routines.
                    Dim wc_xml As String = retorna_xml_cancelamento_Bema(wc_chaveacesso)
                    wc_aux = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraBema.CancelarUltimaVenda(rnd.Next(999999), stBema.codigoativacao, wc_chaveacesso, wc_xml))
                    If Not TrataRetornoBema(wc_aux, False, wl_exibirerro) Then
                        Return False
                    End If
                    Bema_grava_imprime_atualiza(wc_aux, "C", "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                    Return False
                End Try
        End Select

        ' Reached after a successful cancellation, and also for any manufacturer code that no case
        ' handles.
        Return True

    End Function

End Module
End Namespace
