Imports System.Data.SqlClient
Imports DevExpress.CodeParser
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Namespace DalreNix
Partial Public Class frmFecharVenda
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function fechamento_local_pedido_venda(ByVal wn_valortrocas As Single, wn_linha As Integer, wn_vldescontoextra As Single) As Boolean
        Dim wl_retorno As Boolean = False
        Dim wn_soma_comissao As Single = 0
        Dim wl_achei_pagto_semcomissao As Boolean = False
        Dim wc_pagacomissao As String = "S"

        If stPedidoCliente.fechamento2pedidos = False Then 'entao altera aqui

            For linha_pagto As Integer = 0 To DsCaixa.pagto_venda.Rows.Count - 1
                Dim rPagto As DataRow = DsCaixa.pagto_venda.Rows(linha_pagto)
                wc_pagacomissao = find_dataset(tbVendaPagto, "codigo", "pagacomissao", rPagto("cod_vendapagto"))

                If wc_pagacomissao = "N" Then
                    wl_achei_pagto_semcomissao = True
                Else
                    wn_soma_comissao += rPagto("valor")
                End If
            Next

        End If

        Dim comm_venda_cabec_insert As New SqlCommand
        comm_venda_cabec_insert.Connection = cnLoja
        comm_venda_cabec_insert.CommandText = "insert into venda_cabec" &
            " (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,cliente,data,hora,vldesconto,vlliquido,obs,tiposn,cod_status,chaveretaguarda,bccomissao,cpfcnpj,codcliente,sat_chaveacesso,xmlsat,pagocashback,cod_usuariodesconto,cod_usuariotroca,cod_respositorisattroca,usouatacado,cod_pedidomp,primeirode2pedidos,cnpjemissor,nfcenumero,nfceserie)" &
            " values (@pcod_vendatipo,@pcod_vendamovimento,@pcod_usuario,@pcod_vendedor,@pcod_pedido,@pcod_caixaloja,@pcod_estacao,@pcliente,@pdata,@phora,@pvldesconto,@pvlliquido,@pobs,@ptiposn,2,0,@pbccomissao,@pcpfcnpj,@pcodcliente,@psat_chaveacesso,@pxmlsat,@ppagocashback,@pcod_usuariodesconto,@pcod_usuariotroca,@pcod_respositorisattroca,@pusouatacado,@pcod_pedidomp,@pprimeirode2pedidos,@pcnpjemissor,@pnfcenumero,@pnfceserie)"

        comm_venda_cabec_insert.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pcod_usuario", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pcod_pedido", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pcod_estacao", SqlDbType.VarChar)
        comm_venda_cabec_insert.Parameters.Add("pcliente", SqlDbType.VarChar)
        comm_venda_cabec_insert.Parameters.Add("pdata", SqlDbType.Date)
        comm_venda_cabec_insert.Parameters.Add("phora", SqlDbType.VarChar)
        comm_venda_cabec_insert.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        comm_venda_cabec_insert.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        comm_venda_cabec_insert.Parameters.Add("pobs", SqlDbType.VarChar)
        comm_venda_cabec_insert.Parameters.Add("ptiposn", SqlDbType.Bit)
        comm_venda_cabec_insert.Parameters.Add("pbccomissao", SqlDbType.Decimal)
        comm_venda_cabec_insert.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        comm_venda_cabec_insert.Parameters.Add("pcodcliente", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("psat_chaveacesso", SqlDbType.VarChar)
        comm_venda_cabec_insert.Parameters.Add("pxmlsat", SqlDbType.VarChar)
        comm_venda_cabec_insert.Parameters.Add("ppagocashback", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pcod_usuariodesconto", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pcod_usuariotroca", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pcod_respositorisattroca", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pusouatacado", SqlDbType.Bit)
        comm_venda_cabec_insert.Parameters.Add("pcod_pedidomp", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pprimeirode2pedidos", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        comm_venda_cabec_insert.Parameters.Add("pnfcenumero", SqlDbType.Int)
        comm_venda_cabec_insert.Parameters.Add("pnfceserie", SqlDbType.Int)

        Dim rPedidoCabec As DataRow = tbPedidoCabec.Rows(wn_linha)
        comm_venda_cabec_insert.Parameters("pcod_vendatipo").Value = rPedidoCabec("cod_vendatipo")
        comm_venda_cabec_insert.Parameters("pcod_vendamovimento").Value = 0
        comm_venda_cabec_insert.Parameters("pcod_usuario").Value = stUsuario.codigo
        comm_venda_cabec_insert.Parameters("pcod_vendedor").Value = rPedidoCabec("cod_vendedor")
        comm_venda_cabec_insert.Parameters("pcod_pedido").Value = rPedidoCabec("codigo")
        comm_venda_cabec_insert.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
        comm_venda_cabec_insert.Parameters("pcod_estacao").Value = stLoja.estacao
        comm_venda_cabec_insert.Parameters("pcliente").Value = rPedidoCabec("cliente")
        comm_venda_cabec_insert.Parameters("pdata").Value = stMensagemCaixa.data_operacao
        comm_venda_cabec_insert.Parameters("phora").Value = hora_minuto_segundo()
        comm_venda_cabec_insert.Parameters("pvldesconto").Value = rPedidoCabec("vldesconto")
        comm_venda_cabec_insert.Parameters("pvlliquido").Value = rPedidoCabec("vltotal")
        comm_venda_cabec_insert.Parameters("pobs").Value = ""
        comm_venda_cabec_insert.Parameters("ptiposn").Value = stFecharVenda.tiposn

        If stPedidoCliente.fechamento2pedidos = False Then 'entao altera aqui

            If wl_achei_pagto_semcomissao Then
                comm_venda_cabec_insert.Parameters("pbccomissao").Value = wn_soma_comissao
            Else 'somente pagtos com comissao
                comm_venda_cabec_insert.Parameters("pbccomissao").Value = rPedidoCabec("vltotal")
            End If
        Else
            comm_venda_cabec_insert.Parameters("pbccomissao").Value = rPedidoCabec("vltotal")
        End If

        If wn_codigoclienteescolhido <> 0 Then
            If wn_codpessoaescolhido = 1 Then
                comm_venda_cabec_insert.Parameters("pcpfcnpj").Value = wc_cpfescolhido
            Else
                comm_venda_cabec_insert.Parameters("pcpfcnpj").Value = wc_cnpjescolhido
            End If
            comm_venda_cabec_insert.Parameters("pcodcliente").Value = wn_codigoclienteescolhido
        Else
            comm_venda_cabec_insert.Parameters("pcpfcnpj").Value = stCupomFiscal.cpf
            comm_venda_cabec_insert.Parameters("pcodcliente").Value = DBNull.Value
        End If

        comm_venda_cabec_insert.Parameters("psat_chaveacesso").Value = stNFCe.chDfe
        comm_venda_cabec_insert.Parameters("pxmlsat").Value = stNFCe.xmlsat
        If wl_cashbackutilizado Or wl_cupomutilizado Or wl_cupomutilizadoreais Then
            comm_venda_cabec_insert.Parameters("ppagocashback").Value = 1
        Else
            comm_venda_cabec_insert.Parameters("ppagocashback").Value = 0
        End If
        comm_venda_cabec_insert.Parameters("pcod_usuariodesconto").Value = rPedidoCabec("cod_usuariodesconto")
        comm_venda_cabec_insert.Parameters("pcod_usuariotroca").Value = rPedidoCabec("cod_usuariotroca")
        comm_venda_cabec_insert.Parameters("pcod_respositorisattroca").Value = rPedidoCabec("cod_respositorisattroca")
        comm_venda_cabec_insert.Parameters("pusouatacado").Value = rPedidoCabec("usouatacado")

        comm_venda_cabec_insert.Parameters("pcod_pedidomp").Value = rPedidoCabec("cod_pedidomp")

        If stPedidoCliente.fechamento2pedidos Then
            comm_venda_cabec_insert.Parameters("pprimeirode2pedidos").Value = stPedidoCliente.numero
        Else
            comm_venda_cabec_insert.Parameters("pprimeirode2pedidos").Value = 0
        End If

        If stFecharVenda.tiposn Then
            comm_venda_cabec_insert.Parameters("pcnpjemissor").Value = ""
            comm_venda_cabec_insert.Parameters("pnfcenumero").Value = 0
            comm_venda_cabec_insert.Parameters("pnfceserie").Value = 0
        Else
            comm_venda_cabec_insert.Parameters("pcnpjemissor").Value = stNFCe.cnpjemissor
            comm_venda_cabec_insert.Parameters("pnfcenumero").Value = stNFCe.nfcenumero
            comm_venda_cabec_insert.Parameters("pnfceserie").Value = stNFCe.nfceserie
        End If

        Dim comm_venda_cabec_select2 As New SqlCommand
        comm_venda_cabec_select2.Connection = cnLoja
        comm_venda_cabec_select2.CommandText = "select top 1 codigo from venda_cabec where cod_caixaloja=@pcod_caixaloja order by codigo desc"
        comm_venda_cabec_select2.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        comm_venda_cabec_select2.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa

        Dim comm_venda_item_insert As New SqlCommand
        comm_venda_item_insert.Connection = cnLoja
        comm_venda_item_insert.CommandText = "insert into venda_item" &
            " (cod_venda,cod_produto,qtde,precopadrao,desconto_v,precoliquido,precototal,operacao,retornobanca,usouatacado)" &
            " values (@pcod_venda,@pcod_produto,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido,@pprecototal,@poperacao,0,@pusouatacado)"
        comm_venda_item_insert.Parameters.Add("pcod_venda", SqlDbType.Int)
        comm_venda_item_insert.Parameters.Add("pcod_produto", SqlDbType.Int)
        comm_venda_item_insert.Parameters.Add("pqtde", SqlDbType.Int)
        comm_venda_item_insert.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        comm_venda_item_insert.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        comm_venda_item_insert.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        comm_venda_item_insert.Parameters.Add("pprecototal", SqlDbType.Decimal)
        comm_venda_item_insert.Parameters.Add("poperacao", SqlDbType.VarChar)
        comm_venda_item_insert.Parameters.Add("pusouatacado", SqlDbType.Bit)

        Dim comm_pedido_cabec_altera As New SqlCommand
        comm_pedido_cabec_altera.Connection = cnLoja
        comm_pedido_cabec_altera.CommandText = "update pedido_cabec set cod_status=2,nfce_numeroerro=null,nfce_serieerro=null,nfce_emissorerro=null where codigo=@pcodigo"
        comm_pedido_cabec_altera.Parameters.Add("pcodigo", SqlDbType.Int)
        comm_pedido_cabec_altera.Parameters("pcodigo").Value = tbPedidoCabec.Rows(wn_linha)("codigo")

        Dim comm_venda_financeiro_insert As New SqlCommand
        comm_venda_financeiro_insert.Connection = cnLoja
        comm_venda_financeiro_insert.CommandText = "insert into venda_financeiro" &
                            " (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira)" &
                            " values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas,@pNSU,@pTEF,@pcodbandeira)"
        comm_venda_financeiro_insert.Parameters.Add("pcod_venda", SqlDbType.Int)
        comm_venda_financeiro_insert.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        comm_venda_financeiro_insert.Parameters.Add("pvalor", SqlDbType.Decimal)
        comm_venda_financeiro_insert.Parameters.Add("pparcelas", SqlDbType.Int)
        comm_venda_financeiro_insert.Parameters.Add("pNSU", SqlDbType.VarChar)
        comm_venda_financeiro_insert.Parameters.Add("pTEF", SqlDbType.Bit)
        comm_venda_financeiro_insert.Parameters.Add("pcodbandeira", SqlDbType.VarChar)

        Dim comm_altera_venda_cabec As New SqlCommand
        comm_altera_venda_cabec.Connection = cnLoja
        comm_altera_venda_cabec.CommandText = "update venda_cabec set vldesconto=@pvldesconto,vlliquido=@pvlliquido,bccomissao=@pbccomissao,descontoforma=1 where codigo=@pcodigo"
        comm_altera_venda_cabec.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        comm_altera_venda_cabec.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        comm_altera_venda_cabec.Parameters.Add("pbccomissao", SqlDbType.Decimal)
        comm_altera_venda_cabec.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comm_venda_fila_insert As New SqlCommand
        comm_venda_fila_insert.Connection = cnLoja
        comm_venda_fila_insert.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        comm_venda_fila_insert.Parameters.Add("ptiporegistro", SqlDbType.Int)
        comm_venda_fila_insert.Parameters.Add("pchave", SqlDbType.Int)
        comm_venda_fila_insert.Parameters("ptiporegistro").Value = 3 'venda

        Dim comm_banca_item_select As New SqlClient.SqlCommand 'verifica se o item(que é baixado em estoque, pode sair) de tem correspondencia com o item na banca
        comm_banca_item_select.Connection = cnLoja
        comm_banca_item_select.CommandText = "select cod_banca from banca_item where codigo=@pcodigo"
        comm_banca_item_select.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comm_banca_item_select_qtde As New SqlClient.SqlCommand ' contabiliza qts itens tem ainda na banca
        comm_banca_item_select_qtde.Connection = cnLoja
        comm_banca_item_select_qtde.CommandText = "select count(codigo) from banca_item where cod_banca=@pcod_banca"
        comm_banca_item_select_qtde.Parameters.Add("pcod_banca", SqlDbType.Int)

        Dim comm_banca_cabec_altera As New SqlClient.SqlCommand 'atualiza qtde banca
        comm_banca_cabec_altera.Connection = cnLoja
        comm_banca_cabec_altera.CommandText = "update banca_cabec set qtde=@pqtde where codigo=@pcodigo"
        comm_banca_cabec_altera.Parameters.Add("pqtde", SqlDbType.Int)
        comm_banca_cabec_altera.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comm_banca_item_delete As New SqlClient.SqlCommand 'pode sair da banca
        comm_banca_item_delete.Connection = cnLoja
        comm_banca_item_delete.CommandText = "delete from banca_item where codigo=@pcodigo"
        comm_banca_item_delete.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wn_cod_venda As Integer = 0
        Dim wn_chave_banca As Integer = 0
        Dim wn_qtde_itens_banca As Integer = 0
        Dim wn_vldesconto As Single = 0
        Dim wn_vlliquido As Single = 0
        Dim wn_vlpagto As Single = 0
        Dim trans As SqlTransaction

        Try

            abrir_cnSQL(cnLoja)
            trans = cnLoja.BeginTransaction

            comm_venda_cabec_insert.Transaction = trans
            comm_venda_cabec_select2.Transaction = trans
            comm_venda_item_insert.Transaction = trans
            comm_pedido_cabec_altera.Transaction = trans
            comm_venda_financeiro_insert.Transaction = trans
            comm_altera_venda_cabec.Transaction = trans
            comm_venda_fila_insert.Transaction = trans
            comm_banca_item_select.Transaction = trans
            comm_banca_item_select_qtde.Transaction = trans
            comm_banca_cabec_altera.Transaction = trans
            comm_banca_item_delete.Transaction = trans

        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        Try
            comm_venda_cabec_insert.ExecuteNonQuery()
            wn_cod_venda = comm_venda_cabec_select2.ExecuteScalar()

            For linha_item As Integer = 0 To tbPedidoItem.Rows.Count - 1
                Dim rPedidoItem As DataRow = tbPedidoItem.Rows(linha_item)
                If rPedidoItem("cod_pedido") = tbPedidoCabec.Rows(wn_linha)("codigo") Then
                    comm_venda_item_insert.Parameters("pcod_venda").Value = wn_cod_venda
                    comm_venda_item_insert.Parameters("pcod_produto").Value = rPedidoItem("cod_produto")
                    comm_venda_item_insert.Parameters("pqtde").Value = rPedidoItem("qtde")
                    comm_venda_item_insert.Parameters("pprecopadrao").Value = rPedidoItem("precopadrao")

                    If wl_cashbackutilizado Then
                        wn_vlliquido = DsVenda.pedidovenda.Rows(linha_item)("precovenda")
                        wn_vlliquido = Math.Round(wn_vlliquido, 2)
                        comm_venda_item_insert.Parameters("pprecoliquido").Value = wn_vlliquido
                        comm_venda_item_insert.Parameters("pdesconto_v").Value = rPedidoItem("precopadrao") - wn_vlliquido
                        comm_venda_item_insert.Parameters("pprecototal").Value = rPedidoItem("qtde") * wn_vlliquido
                        wn_vldesconto += rPedidoItem("qtde") * (rPedidoItem("precopadrao") - wn_vlliquido)
                    Else

                        If wl_cupomutilizado Then

                            wn_vlliquido = rPedidoItem("precoliquido") * (1 - wn_descontocupom / 100)
                            wn_vlliquido = Math.Round(wn_vlliquido, 2)
                            comm_venda_item_insert.Parameters("pprecoliquido").Value = wn_vlliquido
                            comm_venda_item_insert.Parameters("pdesconto_v").Value = rPedidoItem("precopadrao") - wn_vlliquido
                            comm_venda_item_insert.Parameters("pprecototal").Value = rPedidoItem("qtde") * wn_vlliquido
                            wn_vldesconto += rPedidoItem("qtde") * (rPedidoItem("precopadrao") - wn_vlliquido)
                        Else
                            If wl_cupomutilizadoreais Then

                                wn_vlliquido = DsVenda.pedidovenda.Rows(linha_item)("precovenda")
                                wn_vlliquido = Math.Round(wn_vlliquido, 2)
                                comm_venda_item_insert.Parameters("pprecoliquido").Value = wn_vlliquido
                                comm_venda_item_insert.Parameters("pdesconto_v").Value = rPedidoItem("precopadrao") - wn_vlliquido
                                comm_venda_item_insert.Parameters("pprecototal").Value = rPedidoItem("qtde") * wn_vlliquido
                                wn_vldesconto += rPedidoItem("qtde") * (rPedidoItem("precopadrao") - wn_vlliquido)

                            Else
                                If wn_descontoforma = 0 Then
                                    comm_venda_item_insert.Parameters("pdesconto_v").Value = rPedidoItem("desconto_v")
                                    comm_venda_item_insert.Parameters("pprecoliquido").Value = rPedidoItem("precoliquido")
                                    comm_venda_item_insert.Parameters("pprecototal").Value = rPedidoItem("precototal")
                                Else
                                    wn_vlliquido = rPedidoItem("precoliquido") * (1 - wn_descontoforma / 100)
                                    wn_vlliquido = Math.Round(wn_vlliquido, 2)
                                    comm_venda_item_insert.Parameters("pprecoliquido").Value = wn_vlliquido
                                    comm_venda_item_insert.Parameters("pdesconto_v").Value = rPedidoItem("precopadrao") - wn_vlliquido
                                    comm_venda_item_insert.Parameters("pprecototal").Value = rPedidoItem("qtde") * wn_vlliquido
                                    wn_vldesconto += rPedidoItem("qtde") * (rPedidoItem("precopadrao") - wn_vlliquido)
                                End If
                            End If
                        End If
                    End If

                    comm_venda_item_insert.Parameters("poperacao").Value = rPedidoItem("operacao")
                    comm_venda_item_insert.Parameters("pusouatacado").Value = rPedidoItem("usouatacado")

                    comm_venda_item_insert.ExecuteNonQuery()

                    If rPedidoItem("chavebanca") <> 0 Then  'um item que foi baixado em estoque, pode sair da banca
                        comm_banca_item_select.Parameters("pcodigo").Value = rPedidoItem("chavebanca")
                        wn_chave_banca = comm_banca_item_select.ExecuteScalar 'pega chave da banca

                        comm_banca_item_delete.Parameters("pcodigo").Value = rPedidoItem("chavebanca")
                        comm_banca_item_delete.ExecuteNonQuery 'remove item da banca

                        comm_banca_item_select_qtde.Parameters("pcod_banca").Value = wn_chave_banca
                        wn_qtde_itens_banca = comm_banca_item_select_qtde.ExecuteScalar 'qts itens ainda tem nbanca
                        comm_banca_cabec_altera.Parameters("pqtde").Value = wn_qtde_itens_banca
                        comm_banca_cabec_altera.Parameters("pcodigo").Value = wn_chave_banca
                        comm_banca_cabec_altera.ExecuteNonQuery 'altera qtde da banca
                    End If

                End If
            Next

            comm_pedido_cabec_altera.ExecuteNonQuery()

            If wn_linha = 0 Then
                For linha_pagto As Integer = 0 To DsCaixa.pagto_venda.Rows.Count - 1
                    Dim rPagto As DataRow = DsCaixa.pagto_venda.Rows(linha_pagto)
                    comm_venda_financeiro_insert.Parameters("pcod_venda").Value = wn_cod_venda
                    comm_venda_financeiro_insert.Parameters("pcod_vendapagto").Value = rPagto("cod_vendapagto")

                    comm_venda_financeiro_insert.Parameters("pvalor").Value = rPagto("valor")
                    comm_venda_financeiro_insert.Parameters("pparcelas").Value = rPagto("qtde")

                    comm_venda_financeiro_insert.Parameters("pNSU").Value = rPagto("NSU")
                    comm_venda_financeiro_insert.Parameters("pTEF").Value = rPagto("TEF")
                    comm_venda_financeiro_insert.Parameters("pcodbandeira").Value = rPagto("codbandeira")
                    comm_venda_financeiro_insert.ExecuteNonQuery()
                    wn_vlpagto += rPagto("valor")
                Next
            Else
                Dim codigopagto As Integer = find_dataset(tbVendaPagto, "cod_grupo", "codigo", 1)
                comm_venda_financeiro_insert.Parameters("pcod_venda").Value = wn_cod_venda
                comm_venda_financeiro_insert.Parameters("pcod_vendapagto").Value = codigopagto

                comm_venda_financeiro_insert.Parameters("pvalor").Value = 0
                comm_venda_financeiro_insert.Parameters("pparcelas").Value = 0
                comm_venda_financeiro_insert.Parameters("pNSU").Value = ""
                comm_venda_financeiro_insert.Parameters("pTEF").Value = False
                comm_venda_financeiro_insert.Parameters("pcodbandeira").Value = ""
                comm_venda_financeiro_insert.ExecuteNonQuery()

            End If

            'ajuste de valores pois pode nao dar certo com o usuario

            wn_vldesconto = Math.Round(wn_vldesconto, 2)
            wn_vlpagto = Math.Round(wn_vlpagto, 2)
            wn_soma_comissao = Math.Round(wn_soma_comissao, 2)


            If wl_cashbackutilizado Or wl_cupomutilizado Or wl_cupomutilizadoreais Then

                If stPedidoCliente.fechamento2pedidos = False Then 'entao altera aqui
                    comm_altera_venda_cabec.Parameters("pvldesconto").Value = wn_vldesconto 'devido ao desconto do cashback
                    comm_altera_venda_cabec.Parameters("pvlliquido").Value = wn_vlpagto 'devido ao desconto do cashback
                    If wl_achei_pagto_semcomissao Then
                        comm_altera_venda_cabec.Parameters("pbccomissao").Value = wn_soma_comissao
                    Else 'somente pagtos com comissao
                        comm_altera_venda_cabec.Parameters("pbccomissao").Value = wn_vlpagto
                    End If

                    comm_altera_venda_cabec.Parameters("pcodigo").Value = wn_cod_venda
                    comm_altera_venda_cabec.ExecuteNonQuery()
                Else

                    wn_vlliquido = tbPedidoCabec.Rows(wn_linha)("vltotal")
                    wn_vlliquido = wn_vlliquido - wn_vldescontoextra
                    wn_vlliquido = Math.Round(wn_vlliquido, 2)
                    comm_altera_venda_cabec.Parameters("pvldesconto").Value = wn_vldesconto 'devido ao desconto do cashback
                    comm_altera_venda_cabec.Parameters("pvlliquido").Value = wn_vlliquido 'devido ao desconto do cashback
                    comm_altera_venda_cabec.Parameters("pbccomissao").Value = wn_vlliquido 'devido ao desconto do cashback
                    comm_altera_venda_cabec.Parameters("pcodigo").Value = wn_cod_venda
                    comm_altera_venda_cabec.ExecuteNonQuery()

                End If

            Else

                If stPedidoCliente.fechamento2pedidos = False Then 'entao altera aqui
                    If wn_descontoforma <> 0 Then
                        comm_altera_venda_cabec.Parameters("pvldesconto").Value = wn_vldesconto 'devido ao desconto geral 
                        comm_altera_venda_cabec.Parameters("pvlliquido").Value = wn_vlpagto 'devido ao desconto geral 

                        If wl_achei_pagto_semcomissao Then
                            comm_altera_venda_cabec.Parameters("pbccomissao").Value = wn_soma_comissao
                        Else 'somente pagtos com comissao
                            comm_altera_venda_cabec.Parameters("pbccomissao").Value = wn_vlpagto
                        End If


                        comm_altera_venda_cabec.Parameters("pcodigo").Value = wn_cod_venda
                        comm_altera_venda_cabec.ExecuteNonQuery()
                    End If
                End If
            End If


            comm_venda_fila_insert.Parameters("pchave").Value = wn_cod_venda
            comm_venda_fila_insert.ExecuteNonQuery()


            trans.Commit()
            fechar_cn(cnLoja)
            wl_retorno = True

            Try
                acerta_barra_fila()
                If wn_valortrocas <> 0 Then
                    exibir_aviso_vistartrocas(verifica_vistartrocas)
                End If
            Catch Exce As Exception
            End Try
        Catch exec2 As Exception
            trans.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            wl_retorno = False
        End Try

        Return wl_retorno
    End Function

    Public Function preencher_NCM_produto(wn_codcategoria As Integer) As String
        Dim wc_ncm As String = "64039990"
        Try
            For linha As Integer = 0 To tbCategoria.Rows.Count - 1
                Dim Row As DataRow = tbCategoria.Rows(linha)
                If Row("codigo") = wn_codcategoria Then
                    If Not IsDBNull(Row("ncmpadrao")) Then
                        If Trim(Row("ncmpadrao")) <> "" Then
                            wc_ncm = Trim(Row("ncmpadrao"))
                        End If
                    End If

                    Exit For
                End If
            Next
        Catch ex As Exception
            wc_ncm = "64039990"
        End Try
        Return wc_ncm
    End Function

    Function verifica_so_dinheiro_e_funcionario_e_outros() As Boolean
        Dim wl_retorno As Boolean = True

        For linha As Integer = 0 To DsCaixa.pagto_venda.Rows.Count - 1
            Dim rPagto As DataRow = DsCaixa.pagto_venda.Rows(linha)
            If rPagto("cod_vendapagtogrupo") <> 1 And rPagto("cod_vendapagtogrupo") <> 5 And rPagto("cod_vendapagtogrupo") <> 6 Then
                wl_retorno = False
                Exit For
            End If
        Next
        Return wl_retorno

    End Function


End Class
End Namespace
