' Loads purchase-order receiving data from SQL Server for a caller that passes a registry number,
' which string_conexao turns into a connection string. Each function builds parameterized
' SqlCommands on a closed connection and lets SqlDataAdapter.Fill open and close it. Functions
' that return a DataSet fill tables that criar_tabela has already added under fixed names, and
' they read them back by those names. None of the functions throws on a query error. Instead they
' return a table with no columns or a DataSet with no tables, so callers must check for that
' before reading rows.
Imports System.Data.SqlClient
Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Returns one row per item of the order in the given store, with the ordered quantity and the
    ''' quantity already received, so the two can be compared. Items are matched by the pair of
    ''' order code and store code, never by the order code alone.
    ''' </summary>
    Public Function carregar_pedido_receber_consistencia(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_pedido As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim wdt As New DataTable("consistencia")
        Dim wda As SqlDataAdapter

        Dim c As New SqlCommand
        c.Connection = cn
        c.CommandText = "select codigo,qtde,recebido FROM pedcompra_item WHERE (cod_pedcompra = @pcod_pedcompra) and cod_loja=@pcod_loja"
        c.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        c.Parameters.Add("pcod_loja", SqlDbType.Int)
        c.Parameters("pcod_pedcompra").Value = wn_pedido
        c.Parameters("pcod_loja").Value = wn_codigoloja

        Try
            wda = New SqlDataAdapter(c)
            wda.Fill(wdt)
        Catch ex As Exception
            ' A failed query leaves a table with no columns rather than raising, so a
            ' Columns.Count of zero signals failure to the caller.
            wdt.Columns.Clear()
        End Try
        Return wdt
    End Function

    ''' <summary>
    ''' Returns one row per order item with brand, model, color and quantity, for label printing.
    ''' Rows come back in item-code order.
    ''' </summary>
    Public Function carregar_pedido_receber_etiquetas(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_pedido As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim wdt As New DataTable("retorno")
        Dim wda As SqlDataAdapter

        Dim c As New SqlCommand
        c.Connection = cn
        ' Every join is an inner join, so an item with no matching product, model_cor, model or
        ' brand row is silently left out of the result.
        c.CommandText = "select " & _
        "modelo_cor.codigo as cod_modelocor," & _
        "marca.descricao as marca," & _
        "modelo.descricao as modelo," & _
        "modelo_cor.cor_aux as cor," & _
        "pedcompra_item.qtde," & _
        "pedcompra_item.cod_produto " & _
        "from pedcompra_item " & _
        "inner join produto on pedcompra_item.cod_produto=produto.codigo " & _
        "inner join modelo_cor on pedcompra_item.cod_modelocor=modelo_cor.codigo " & _
        "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo " & _
        "inner join marca on modelo.cod_marca=marca.codigo " & _
        "where cod_pedcompra = @pcod_pedcompra and cod_loja=@pcod_loja " & _
        "order by pedcompra_item.codigo"
        c.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        c.Parameters.Add("pcod_loja", SqlDbType.Int)
        c.Parameters("pcod_pedcompra").Value = wn_pedido
        c.Parameters("pcod_loja").Value = wn_codigoloja

        Try
            wda = New SqlDataAdapter(c)
            wda.Fill(wdt)
        Catch ex As Exception
            wdt.Columns.Clear()
        End Try
        Return wdt
    End Function

    ''' <summary>
    ''' Builds the print data for an order as three tables in one DataSet: the sizes the order uses,
    ''' the item quantities per model, color, size and price, and the network name.
    ''' </summary>
    Public Function carrega_pedido_compra_impressao(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_codpedido As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim wda As New SqlDataAdapter
        Dim wds As New DataSet
        'tamanho
        criar_tabela("tamanho", wds, True)
        'pedido_item
        criar_tabela("pedido_item", wds, True)
        'nome_rede
        criar_tabela("nome_rede", wds, True)

        Dim c As New SqlCommand
        c.Connection = cn
        ' Grouping by size gives one row per size used anywhere in the order, sorted by
        ' tamanho.ordem. For example, items in sizes 38, 38 and 40 yield two rows.
        c.CommandText = "select " & _
        "tamanho.codigo as codigo_tamanho," & _
        "tamanho.descricao as descrica_tamanho," & _
        "tamanho.ordem," & _
        "'' as nomecolunan," & _
        "'' as nomecolunaq " & _
        "from pedcompra_item " & _
        "inner join produto on produto.codigo=pedcompra_item.cod_produto " & _
        "inner join tamanho on produto.cod_tamanho=tamanho.codigo " & _
        "where cod_pedcompra=@pcod_pedcompra and pedcompra_item.cod_loja=@ploja " & _
        "group by tamanho.codigo,tamanho.descricao,tamanho.ordem " & _
        "order by tamanho.ordem"
        c.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        c.Parameters.Add("ploja", SqlDbType.Int)
        c.Parameters("pcod_pedcompra").Value = wn_codpedido
        c.Parameters("ploja").Value = wn_loja

        Dim cped_item As New SqlCommand
        cped_item.Connection = cn
        ' Quantities are summed per model, color, size and price set. Two lines with the same
        ' model, color, size and prices and quantities of 2 and 3 become one row with qtde_total
        ' 5. If any price differs, they stay as separate rows. Sorting by model, color and then
        ' size order keeps the sizes in the same sequence as the size table.
        cped_item.CommandText = "select " & _
        "sum(pedcompra_item.qtde) as qtde_total," & _
        "marca.descricao as descricao_marca," & _
        "modelo.descricao as descricao_modelo," & _
        "modelo_cor.cor_aux," & _
        "tamanho.codigo as codigo_tamanho," & _
        "tamanho.descricao as descricao_tamanho," & _
        "pedcompra_item.cod_modelo," & _
        "pedcompra_item.cod_modelocor," & _
        "pedcompra_item.precocustobruto," & _
        "pedcompra_item.precocusto," & _
        "pedcompra_item.precovenda," & _
        "tamanho.ordem " & _
        "from pedcompra_item " & _
        "inner join modelo on modelo.codigo=pedcompra_item.cod_modelo " & _
        "inner join modelo_cor on modelo_cor.codigo=pedcompra_item.cod_modelocor " & _
        "inner join marca on modelo.cod_marca=marca.codigo " & _
        "inner join produto on produto.codigo=pedcompra_item.cod_produto " & _
        "inner join tamanho on produto.cod_tamanho=tamanho.codigo " & _
        "where cod_pedcompra=@pcod_pedcompra and pedcompra_item.cod_loja=@ploja " & _
        "group by marca.descricao,modelo.descricao,modelo_cor.cor_aux,tamanho.codigo,tamanho.descricao,pedcompra_item.cod_modelo,pedcompra_item.cod_modelocor,pedcompra_item.precocustobruto,pedcompra_item.precocusto,pedcompra_item.precovenda,tamanho.ordem " & _
        "order by pedcompra_item.cod_modelo,pedcompra_item.cod_modelocor,tamanho.ordem"
        cped_item.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cped_item.Parameters.Add("ploja", SqlDbType.Int)
        cped_item.Parameters("pcod_pedcompra").Value = wn_codpedido
        cped_item.Parameters("ploja").Value = wn_loja

        'nome rede
        Dim c_rede As New SqlCommand
        c_rede.Connection = cn
        ' There is no filter, so every row of parametros is returned.
        c_rede.CommandText = "select nomerede from parametros"

        ' The three fills run in sequence on the same connection. An exception in any of them
        ' removes all tables, so a partial result is never returned.
        Try
            wda = New SqlDataAdapter(c)
            wda.Fill(wds.Tables("tamanho"))

            wda = New SqlDataAdapter(cped_item)
            wda.Fill(wds.Tables("pedido_item"))

            wda = New SqlDataAdapter(c_rede)
            wda.Fill(wds.Tables("nome_rede"))
        Catch ex As Exception
            wds.Tables.Clear()
        End Try
        Return wds
    End Function

    ''' <summary>
    ''' Returns one row per receiving header of the order in the given store, with the sum of
    ''' recebido over that header's item rows. The query starts from the item table, so a header
    ''' with no items does not appear. The inner join also drops any header whose usuario code has
    ''' no matching user. Rows are sorted by receiving date.
    ''' </summary>
    Public Function historico_recebimento_pedido_cabec(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedido As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim wds As New DataSet
        criar_tabela("pedcompra_recebecabec", wds, True)

        Dim wda As SqlDataAdapter

        Dim c As New SqlCommand
        c.Connection = cn
        c.CommandText = "select " & _
        "sum(recebido) as qtde_recebida," & _
        "pedcompra_recebecabec.codigo," & _
        "data," & _
        "numeronf," & _
        "valornf," & _
        "emissaonf," & _
        "usuario.descricao as nome_usuario " & _
        "from " & _
        "pedcompra_recebeitens " & _
        "inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo " & _
        "inner join usuario on pedcompra_recebecabec.usuario=usuario.codigo " & _
        "where cod_pedcompra=@pcod_pedcompra and pedcompra_recebecabec.cod_loja=@pcod_loja " & _
        "group by pedcompra_recebecabec.codigo,data,numeronf,valornf,emissaonf,usuario.descricao " & _
        "order by pedcompra_recebecabec.data"
        c.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        c.Parameters.Add("pcod_loja", SqlDbType.Int)
        c.Parameters("pcod_pedcompra").Value = wn_codigopedido
        c.Parameters("pcod_loja").Value = wn_codigoloja


        Try
            wda = New SqlDataAdapter(c)
            wda.Fill(wds.Tables("pedcompra_recebecabec"))
        Catch ex As Exception
            ' On failure the columns are cleared but the table itself is still returned, so
            ' callers test Columns.Count rather than checking for Nothing.
            wds.Tables("pedcompra_recebecabec").Columns.Clear()
        End Try
        ' The returned table still belongs to the local DataSet it was created in.
        Return wds.Tables("pedcompra_recebecabec")
    End Function

    ''' <summary>
    ''' Returns the received items of one receiving header, with product, brand, group, category and
    ''' pricing details. The filter is the header code alone, with no store condition, because the
    ''' header code already identifies the receipt.
    ''' </summary>
    Public Function historico_recebimento_pedido_itens(ByVal wn_registro As Integer, ByVal wn_codigorecebecabec As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim wds As New DataSet
        criar_tabela("pedcompra_recebeitens", wds, True)

        Dim wda As SqlDataAdapter
        Dim cproduto As String = ""
        cproduto = cproduto & "marca.descricao as descricao_marca,"
        cproduto = cproduto & "marca.cnpj as cnpj_marca,"
        cproduto = cproduto & "grupo.descricao as descricao_grupo,"
        cproduto = cproduto & "modelo.descricao as descricao_modelo,"
        cproduto = cproduto & "modelo_cor.cor_aux,"
        cproduto = cproduto & "modelo_cor.precovendainicial,"
        cproduto = cproduto & "modelo_cor.precovenda,"
        cproduto = cproduto & "tamanho.descricao as descricao_tamanho,"
        cproduto = cproduto & "produto.codbarras,"
        cproduto = cproduto & "produto.codproprio,"
        cproduto = cproduto & "produto.codigo as cod_produto,"
        cproduto = cproduto & "pedcompra_recebeitens.recebido,"
        cproduto = cproduto & "modelo_cor.dtrecebeult,"
        cproduto = cproduto & "modelo.grade_vitrine,modelo_cor.precoparcelado,"
        cproduto = cproduto & "categoria.descricao as descricao_categoria"

        Dim innerjoin As String = ""
        innerjoin = innerjoin & "inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo "
        innerjoin = innerjoin & "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo "
        innerjoin = innerjoin & "inner join modelo on modelo_cor.cod_modelo=modelo.codigo "
        ' No column from cor is selected, but this inner join still removes any item whose color
        ' has no cor row.
        innerjoin = innerjoin & "inner join cor on modelo_cor.cod_cor=cor.codigo "
        innerjoin = innerjoin & "inner join tamanho on produto.cod_tamanho=tamanho.codigo "
        innerjoin = innerjoin & "inner join marca on modelo.cod_marca=marca.codigo "
        innerjoin = innerjoin & "inner join grupo on modelo.cod_grupo=grupo.codigo "
        innerjoin = innerjoin & "inner join categoria on modelo.cod_categoria=categoria.codigo"

        Dim corder As String = ""
        corder = "modelo.descricao,modelo_cor.cor_aux,tamanho.ordem"

        Dim c As New SqlCommand
        c.Connection = cn
        ' The SQL is assembled from the fragments above. The column list must not end with a
        ' comma, and the join list relies on the leading space of " where" to stay separated from
        ' it. Results are sorted by model description, color and then size order.
        c.CommandText = "select " & cproduto & " from pedcompra_recebeitens " & innerjoin & " where pedcompra_recebeitens.cod_recebecabec=@pcod_recebecabec order by " & corder
        c.Parameters.Add("pcod_recebecabec", SqlDbType.Int)
        c.Parameters("pcod_recebecabec").Value = wn_codigorecebecabec

        Try
            wda = New SqlDataAdapter(c)
            wda.Fill(wds.Tables("pedcompra_recebeitens"))
        Catch ex As Exception
            wds.Tables("pedcompra_recebeitens").Columns.Clear()
        End Try
        Return wds.Tables("pedcompra_recebeitens")
    End Function


    ''' <summary>
    ''' Looks up a received electronic invoice by its access key. It loads the header and then,
    ''' through the header code, the product lines, the installment rows and the distinct order
    ''' references. Separately, it loads the latest cp_nota entry with the same key.
    ''' </summary>
    Public Function buscar_chaveacesso_repositorio(ByVal wn_registro As Integer, ByVal wc_chaveacesso As String) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim wds As New DataSet
        criar_tabela("repositorio", wds, True)
        criar_tabela("prod", wds, True)
        criar_tabela("dup", wds, True)
        criar_tabela("cpnota", wds, True)
        criar_tabela("pedidos", wds, True)

        Dim wda As SqlClient.SqlDataAdapter

        Dim c As New SqlClient.SqlCommand
        c.Connection = cn
        ' If more than one header matches the key, only the first row is used to drive the child
        ' queries below.
        c.CommandText = "select codigo,numeronf,serienf,valornf,emissaonf,cnpj,valoricms,xped,vdesc,cod_status from repositorio_nfe where chaveacessonfe=@pchaveacessonfe"
        c.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)
        c.Parameters("pchaveacessonfe").Value = wc_chaveacesso

        Dim cprod As New SqlClient.SqlCommand
        cprod.Connection = cn
        cprod.CommandText = "select * from repositorio_nfe_prod where cod_cabec=@pcod_cabec"
        cprod.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Dim cdup As New SqlClient.SqlCommand
        cdup.Connection = cn
        cdup.CommandText = "select * from repositorio_nfe_dup where cod_cabec=@pcod_cabec"
        cdup.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Dim ccpnota As New SqlClient.SqlCommand
        ccpnota.Connection = cn
        ' TOP 1 with a descending sort on codigo picks the most recent cp_nota for the key. A NULL
        ' cod_pedido is returned as 0.
        ccpnota.CommandText = "select top 1 codigo,isnull(cod_pedido,0) as cod_pedido from cp_nota where chaveacesso=@pchaveacessonfe order by codigo desc"
        ccpnota.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)
        ccpnota.Parameters("pchaveacessonfe").Value = wc_chaveacesso

        Dim cpedidos As New SqlClient.SqlCommand
        cpedidos.Connection = cn
        ' Grouping by xped gives one row per distinct order reference on the invoice lines, and
        ' all NULL references collapse into a single row.
        cpedidos.CommandText = "select isnull(xPed,'') as xPed from repositorio_nfe_prod where cod_cabec=@pcod_cabec group by xped"
        cpedidos.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Try
            wda = New SqlClient.SqlDataAdapter(c)
            wda.Fill(wds.Tables("repositorio"))
            ' The child queries run only when a header was found, so prod, dup and pedidos stay
            ' empty when the key is unknown. The cpnota query below runs either way.
            If wds.Tables("repositorio").Rows.Count <> 0 Then
                ' The header code is copied into each child command before its fill, because each
                ' command has its own parameter.
                cprod.Parameters("pcod_cabec").Value = wds.Tables("repositorio").Rows(0).Item("codigo")
                wda = New SqlClient.SqlDataAdapter(cprod)
                wda.Fill(wds.Tables("prod"))

                cdup.Parameters("pcod_cabec").Value = wds.Tables("repositorio").Rows(0).Item("codigo")
                wda = New SqlClient.SqlDataAdapter(cdup)
                wda.Fill(wds.Tables("dup"))

                cpedidos.Parameters("pcod_cabec").Value = wds.Tables("repositorio").Rows(0).Item("codigo")
                wda = New SqlClient.SqlDataAdapter(cpedidos)
                wda.Fill(wds.Tables("pedidos"))
            End If

            wda = New SqlClient.SqlDataAdapter(ccpnota)
            wda.Fill(wds.Tables("cpnota"))
        Catch ex As Exception
            ' Clearing the Tables collection removes even the tables that criar_tabela added, so
            ' after a failure a lookup such as Tables("repositorio") finds no table.
            wds.Tables.Clear()
        End Try
        Return wds
    End Function


End Module
End Namespace
