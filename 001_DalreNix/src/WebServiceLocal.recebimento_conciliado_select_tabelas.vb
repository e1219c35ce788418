' Gathers into one DataSet what is needed to reconcile the receipt of an electronic invoice
' identified by its access key: the invoice header, the purchase-order items its lines were
' matched to, ICMS totals per order, brands, installments, notices and accounts-payable lookup
' values. Every command is built first on one shared connection and then run through
' SqlDataAdapter.Fill. The header query runs first because its codigo and cod_lojaconcilia feed
' the parameters of the later queries. Detail tables are filled only when a header row exists with
' cod_status 2, and any exception leaves the DataSet with no tables.
Imports System.Data.SqlClient


Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' A caller can tell three outcomes apart: no tables at all after an error, an empty
    ''' repositorio_nfe table when the key matches no header (or a non-2 status with the detail
    ''' tables empty), or filled tables. wn_registro only selects the connection string through
    ''' string_conexao.
    ''' </summary>
    Public Function recebimento_conciliado_select_tabelas(wn_registro As Integer, wc_chaveacesso As String) As DataSet
        '25/04/2023
        Dim conn As New SqlConnection
        conn.ConnectionString = WebServiceLocal.string_conexao(wn_registro)

        Dim ds As New DataSet

        ' Each Fill below looks up its target table by these exact names, so a name changed here
        ' must be changed in the matching Fill call too.
        criar_tabela("repositorio_nfe", ds, True)
        criar_tabela("prod", ds, True)
        criar_tabela("listapedidos", ds, True)
        criar_tabela("dup", ds, True)
        criar_tabela("cpnota", ds, True)
        criar_tabela("parametros", ds, True)
        criar_tabela("modelorecebidos", ds, True)
        criar_tabela("modelostodascores", ds, True)
        criar_tabela("marcas", ds, True)
        criar_tabela("grupoconta", ds, True)
        criar_tabela("subgrupoconta", ds, True)
        criar_tabela("ccusto", ds, True)
        criar_tabela("localtitulo", ds, True)
        criar_tabela("repositorio_nfe_dup", ds, True)
        criar_tabela("avisos", ds, True)
        criar_tabela("lojarecebe", ds, True)

        Dim da As SqlDataAdapter

        Dim cmd_select_repositorio_nfe As New SqlCommand
        cmd_select_repositorio_nfe.Connection = conn
        ' The inner join to fornecedor_endereco adds cod_fornecedor; a header whose
        ' cod_chavefornecedorendereco has no matching address row is not returned, and then no
        ' other table is filled.
        cmd_select_repositorio_nfe.CommandText = "select repositorio_nfe.*,fornecedor_endereco.cod_fornecedor from repositorio_nfe inner join fornecedor_endereco on " + _
                                              " repositorio_nfe.cod_chavefornecedorendereco=fornecedor_endereco.chave where chaveacessonfe=@pchaveacessonfe"
        cmd_select_repositorio_nfe.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)
        cmd_select_repositorio_nfe.Parameters("pchaveacessonfe").Value = wc_chaveacesso

        Dim cmd_select_repositorio_nfe_prod As New SqlCommand
        cmd_select_repositorio_nfe_prod.Connection = conn
        ' One row per invoice line linked to an order item, with both the invoiced quantity qcom
        ' and the ordered qtde. The inner joins drop lines whose order item, product or model
        ' color is missing. pcod_cabec gets its value only after the header is read.
        cmd_select_repositorio_nfe_prod.CommandText = "select repositorio_nfe_prod.cod_pedcompraitem, pedcompra_item.cod_produto, qcom, modelo_cor.cod_modelo, modelo_cor.codigo as cod_modelocor, pedcompra_item.qtde, pedcompra_item.precocusto, " +
                                "pedcompra_item.precovenda, " +
                                "pedcompra_item.cod_pedcompra " +
                                "from repositorio_nfe_prod " +
                                "inner join pedcompra_item on repositorio_nfe_prod.cod_pedcompraitem=pedcompra_item.codigo " +
                                "inner join produto on pedcompra_item.cod_produto=produto.codigo " +
                                "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " +
                                "where cod_cabec = @pcod_cabec"
        cmd_select_repositorio_nfe_prod.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Dim cmd_select_pedidos_itens As New SqlCommand
        cmd_select_pedidos_itens.Connection = conn
        ' Groups by order, so each purchase order touched by this invoice yields one row.
        ' valoricmsitem sums the ICMS stated on the invoice lines, while valoricmspedido
        ' recomputes it from the order: a line with precocusto 50.00, qCom 10 and picmscompra 12
        ' adds 50.00 * 10 * 12 / 100 = 60.00.
        cmd_select_pedidos_itens.CommandText = "select isnull(sum(valoricmsitem),0) as valoricmsitem, isnull(sum(pedcompra_item.precocusto * repositorio_nfe_prod.qCom * modelo.picmscompra / 100 ),0) as valoricmspedido, pedcompra.codigo,pedcompra.codigopedido from repositorio_nfe_prod inner join pedcompra_item on " +
                                                "repositorio_nfe_prod.cod_pedcompraitem=pedcompra_item.codigo " +
                                                "inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo " +
                                                "inner Join produto on pedcompra_item.cod_produto=produto.codigo " +
                                                "inner Join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " +
                                                "inner Join modelo on modelo_cor.cod_modelo=modelo.codigo " +
                                                "where cod_cabec = @pcod_cabec group by pedcompra.codigo,pedcompra.codigopedido"
        cmd_select_pedidos_itens.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Dim cmd_select_marcas As New SqlCommand
        cmd_select_marcas.Connection = conn
        ' Grouping by codigo and cnpj gives one row per brand among the received items; a null
        ' cnpj comes back as an empty string.
        cmd_select_marcas.CommandText = "select marca.codigo, isnull(marca.cnpj,'') as cnpj " +
                                        " from  repositorio_nfe_prod inner join pedcompra_item on repositorio_nfe_prod.cod_pedcompraitem=pedcompra_item.codigo " +
                                        " inner join produto on pedcompra_item.cod_produto=produto.codigo " +
                                        " inner join modelo_cor on pedcompra_item.cod_modelocor=modelo_cor.codigo " +
                                        " inner join modelo on pedcompra_item.cod_modelo=modelo.codigo " +
                                        " inner join marca on modelo.cod_marca=marca.codigo " +
                                        " where  repositorio_nfe_prod.cod_cabec = @pcod_cabec group by  marca.codigo,marca.cnpj"
        cmd_select_marcas.Parameters.Add("pcod_cabec", SqlDbType.Int)


        Dim cmd_select_repositorio_nfe_dup As New SqlCommand
        cmd_select_repositorio_nfe_dup.Connection = conn
        ' Installments of this invoice, keyed by the header codigo.
        cmd_select_repositorio_nfe_dup.CommandText = "select * from repositorio_nfe_dup where cod_cabec=@pcod_cabec"
        cmd_select_repositorio_nfe_dup.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Dim cmd_select_cpnota As New SqlCommand
        cmd_select_cpnota.Connection = conn
        ' Takes the cp_nota row with the highest codigo for this access key; cod_pedido comes back
        ' as 0 when null. This query needs only the access key, not the header.
        cmd_select_cpnota.CommandText = "select top 1 codigo,isnull(cod_pedido,0) as cod_pedido from cp_nota where chaveacesso=@pchaveacesso order by codigo desc"
        cmd_select_cpnota.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmd_select_cpnota.Parameters("pchaveacesso").Value = wc_chaveacesso

        Dim cmd_select_cp_grupo As New SqlCommand
        cmd_select_cp_grupo.Connection = conn
        ' Lowest codigo among groups flagged mercadoria=1; the subgroup query below follows the
        ' same rule.
        cmd_select_cp_grupo.CommandText = "select top 1 codigo from cp_grupo where mercadoria=1 order by codigo"

        Dim cmd_select_cp_subgrupo As New SqlCommand
        cmd_select_cp_subgrupo.Connection = conn
        cmd_select_cp_subgrupo.CommandText = "select top 1 codigo from cp_subgrupo where mercadoria=1 order by codigo"

        Dim cmd_select_parametros As New SqlCommand
        cmd_select_parametros.Connection = conn
        ' No filter, so every row of parametros is returned.
        cmd_select_parametros.CommandText = "select LancaPagarConciliacao from parametros"

        Dim cmd_select_modelorecebidos As New SqlCommand
        cmd_select_modelorecebidos.Connection = conn
        ' Grouping by every selected column makes each row a distinct price, model color and order
        ' combination, so repeated invoice lines with equal values collapse into one.
        cmd_select_modelorecebidos.CommandText = "select pedcompra_item.precocusto, pedcompra_item.precovenda, pedcompra_item.precocompraparcelado, produto.cod_modelocor, modelo_cor.cod_modelo, modelo_cor.codigo as cod_modelocor, pedcompra_item.cod_pedcompra " +
                                                 "from " +
                                                 " repositorio_nfe_prod " +
                                                 " inner join pedcompra_item on repositorio_nfe_prod.cod_pedcompraitem=pedcompra_item.codigo " +
                                                 " inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo " +
                                                 " inner join produto on pedcompra_item.cod_produto=produto.codigo " +
                                                 " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " +
                                                 " where " +
                                                 " cod_cabec = @pcod_cabec group by pedcompra_item.precocusto, pedcompra_item.precovenda, pedcompra_item.precocompraparcelado, produto.cod_modelocor, modelo_cor.cod_modelo, modelo_cor.codigo, pedcompra_item.cod_pedcompra"
        cmd_select_modelorecebidos.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Dim cmd_select_modelotodascores As New SqlCommand
        cmd_select_modelotodascores.Connection = conn
        ' Returns every color of each model received, not only the colors on the invoice, with
        ' each color's own precocusto.
        cmd_select_modelotodascores.CommandText = "select codigo as cod_modelocor,cod_modelo,modelo_cor.codigo as cod_modelocor,precocusto from modelo_cor where cod_modelo in " +
                                                    " ( select modelo_cor.cod_modelo " +
                                                    " from " +
                                                    " repositorio_nfe_prod " +
                                                    " inner join pedcompra_item on repositorio_nfe_prod.cod_pedcompraitem=pedcompra_item.codigo " +
                                                    " inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo " +
                                                    " inner join produto on pedcompra_item.cod_produto=produto.codigo " +
                                                    " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " +
                                                    " where repositorio_nfe_prod.cod_cabec = @pcod_cabec )"
        cmd_select_modelotodascores.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Dim cmd_select_ccusto As New SqlCommand
        cmd_select_ccusto.Connection = conn
        ' Cost centers of the store that reconciles the invoice; pcod_loja is later set from the
        ' header's cod_lojaconcilia.
        cmd_select_ccusto.CommandText = "select codigo,cod_cc from cp_ccusto where cod_loja=@pcod_loja"
        cmd_select_ccusto.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim cmd_select_cp_localtitulo As New SqlCommand
        cmd_select_cp_localtitulo.Connection = conn
        ' Ascending pendente puts lower values first: given a row with ID 'B' and pendente 0 and
        ' another with pendente 1, the 'B' row is chosen.
        cmd_select_cp_localtitulo.CommandText = "select top 1 codigo from cp_localtitulo where ID='B' or pendente=1 order by pendente"

        Dim cmd_select_repositorio_nfe_duplicatas As New SqlCommand
        cmd_select_repositorio_nfe_duplicatas.Connection = conn
        ' Same query text as the dup command, but its result goes to the repositorio_nfe_dup
        ' table, so the installments reach the caller under both table names.
        cmd_select_repositorio_nfe_duplicatas.CommandText = "select * from repositorio_nfe_dup where cod_cabec=@pcod_cabec"
        cmd_select_repositorio_nfe_duplicatas.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Dim cmd_select_avisos As New SqlCommand
        cmd_select_avisos.Connection = conn
        ' Joins the general notices of each order linked to this invoice with the notices those
        ' orders hold for the reconciling store; UNION drops repeated obs texts between the two
        ' sets.
        cmd_select_avisos.CommandText = "select obs from pedcompra_aviso where cod_pedcompra in (select pedcompra.codigo " +
                                        "from repositorio_nfe_prod inner join pedcompra_item on repositorio_nfe_prod.cod_pedcompraitem=pedcompra_item.codigo " +
                                        "inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo where cod_cabec = @pcod_cabec group by pedcompra.codigo ) union " +
                                         "select obs from pedcompra_avisoloja where cod_loja=@pcod_loja and cod_pedcompra in " +
                                         "(select pedcompra.codigo from repositorio_nfe_prod inner join pedcompra_item on repositorio_nfe_prod.cod_pedcompraitem=pedcompra_item.codigo" +
                                         " inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo where cod_cabec = @pcod_cabec group by pedcompra.codigo)"
        cmd_select_avisos.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmd_select_avisos.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim cmd_select_lojarecebe As New SqlCommand
        cmd_select_lojarecebe.Connection = conn
        ' Code and trade name of the store that reconciles the invoice.
        cmd_select_lojarecebe.CommandText = "select codigo,fantasia from loja where codigo=@pcodigo"
        cmd_select_lojarecebe.Parameters.Add("pcodigo", SqlDbType.Int)

        Try

            ' The header is read first because its codigo and cod_lojaconcilia are the inputs of
            ' every other query.
            da = New SqlDataAdapter(cmd_select_repositorio_nfe)
            da.Fill(ds.Tables("repositorio_nfe"))

            ' Only Rows(0) is used; if the access key matched more than one header, the rest are
            ' ignored for the detail queries.
            If ds.Tables("repositorio_nfe").Rows.Count <> 0 Then
                If ds.Tables("repositorio_nfe").Rows(0).Item("cod_status") = 2 Then 'verificar se status é manifestado
                    cmd_select_repositorio_nfe_prod.Parameters("pcod_cabec").Value = ds.Tables("repositorio_nfe").Rows(0).Item("codigo")
                    da = New SqlDataAdapter(cmd_select_repositorio_nfe_prod)
                    da.Fill(ds.Tables("prod"))

                    cmd_select_repositorio_nfe_dup.Parameters("pcod_cabec").Value = ds.Tables("repositorio_nfe").Rows(0).Item("codigo")
                    da = New SqlDataAdapter(cmd_select_repositorio_nfe_dup)
                    da.Fill(ds.Tables("dup"))

                    cmd_select_pedidos_itens.Parameters("pcod_cabec").Value = ds.Tables("repositorio_nfe").Rows(0).Item("codigo")
                    da = New SqlDataAdapter(cmd_select_pedidos_itens)
                    da.Fill(ds.Tables("listapedidos"))

                    ' cpnota and parametros do not depend on the header, yet they are filled only
                    ' inside the status branch, so they stay empty otherwise.
                    da = New SqlDataAdapter(cmd_select_cpnota)
                    da.Fill(ds.Tables("cpnota"))

                    da = New SqlDataAdapter(cmd_select_parametros)
                    da.Fill(ds.Tables("parametros"))

                    cmd_select_modelorecebidos.Parameters("pcod_cabec").Value = ds.Tables("repositorio_nfe").Rows(0).Item("codigo")
                    da = New SqlDataAdapter(cmd_select_modelorecebidos)
                    da.Fill(ds.Tables("modelorecebidos"))

                    cmd_select_modelotodascores.Parameters("pcod_cabec").Value = ds.Tables("repositorio_nfe").Rows(0).Item("codigo")
                    da = New SqlDataAdapter(cmd_select_modelotodascores)
                    da.Fill(ds.Tables("modelostodascores"))

                    cmd_select_marcas.Parameters("pcod_cabec").Value = ds.Tables("repositorio_nfe").Rows(0).Item("codigo")
                    da = New SqlDataAdapter(cmd_select_marcas)
                    da.Fill(ds.Tables("marcas"))

                    da = New SqlDataAdapter(cmd_select_cp_grupo)
                    da.Fill(ds.Tables("grupoconta"))

                    da = New SqlDataAdapter(cmd_select_cp_subgrupo)
                    da.Fill(ds.Tables("subgrupoconta"))

                    ' The store-based queries (ccusto, avisos, lojarecebe) all take
                    ' cod_lojaconcilia from the header rather than a value passed in.
                    cmd_select_ccusto.Parameters("pcod_loja").Value = ds.Tables("repositorio_nfe").Rows(0).Item("cod_lojaconcilia")
                    da = New SqlDataAdapter(cmd_select_ccusto)
                    da.Fill(ds.Tables("ccusto"))

                    da = New SqlDataAdapter(cmd_select_cp_localtitulo)
                    da.Fill(ds.Tables("localtitulo"))

                    cmd_select_repositorio_nfe_duplicatas.Parameters("pcod_cabec").Value = ds.Tables("repositorio_nfe").Rows(0).Item("codigo")
                    da = New SqlDataAdapter(cmd_select_repositorio_nfe_duplicatas)
                    da.Fill(ds.Tables("repositorio_nfe_dup"))

                    cmd_select_avisos.Parameters("pcod_cabec").Value = ds.Tables("repositorio_nfe").Rows(0).Item("codigo")
                    cmd_select_avisos.Parameters("pcod_loja").Value = ds.Tables("repositorio_nfe").Rows(0).Item("cod_lojaconcilia")
                    da = New SqlDataAdapter(cmd_select_avisos)
                    da.Fill(ds.Tables("avisos"))

                    cmd_select_lojarecebe.Parameters("pcodigo").Value = ds.Tables("repositorio_nfe").Rows(0).Item("cod_lojaconcilia")
                    da = New SqlDataAdapter(cmd_select_lojarecebe)
                    da.Fill(ds.Tables("lojarecebe"))


                End If


            End If

        Catch ex As Exception
            ' Removing every table, not just emptying rows, is what lets the caller tell a failure
            ' (Tables.Count = 0) from a missing invoice (empty repositorio_nfe).
            ds.Tables.Clear()
        End Try

        ' Always returns the DataSet, even when nothing was found or an error occurred; the caller
        ' must inspect its tables to learn which case happened.
        Return ds

    End Function

End Module
End Namespace
