' Reads purchase-order data for a store from SQL Server into ADO.NET tables: a filtered list of
' open orders, a supplier lookup, and all the rows needed to receive one order. Each function
' builds its connection from string_conexao(wn_registro) and gets its empty target table or tables
' from criar_tabela. It binds its values as SQL parameters and lets SqlDataAdapter.Fill open and
' close the connection. No state is shared between calls, and each call returns its own new
' DataSet or table. Errors from Fill never reach the caller as exceptions: they show up as a table
' with no columns or a DataSet with no tables.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' wn_tipobusca picks the query: 1 filters by a supplier code range, 2 by a delivery date
    ''' range, 3 by a supplier range plus a model description fragment, and 4 lists the store's 20
    ''' most recent receipts. The blocks are independent Ifs, so a value outside 1 to 4 leaves
    ''' CommandText empty; Fill then throws, and the catch below returns the table without columns.
    ''' </summary>
    Function pedidos_filtro_geral(ByVal wn_registro As Integer, wn_codigoloja As Integer, wn_tipobusca As Integer, wn_codfor1 As Integer, wn_codfor2 As Integer, wd_dtentrega1 As Date, wd_dtentrega2 As Date, wc_descricaomodelo As String) As DataTable
        Dim cm As SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataAdapter
        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        ' The table is later fetched by the name "pedidos", so it must exist in ds after this call
        ' for Fill and the return to work.
        criar_tabela("pedidos", ds, True)
        cm = New SqlClient.SqlCommand
        cm.Connection = wcn
        If wn_tipobusca = 1 Then
            ' Both bounds are inclusive: wn_codfor1 = 10 and wn_codfor2 = 20 returns orders of
            ' suppliers 10 through 20, and equal bounds select a single supplier. Orders with
            ' status 3 are left out. The subquery keeps only orders that have at least one item of
            ' this store whose saldo is still above zero.
            cm.CommandText = "select" _
            & " pedcompra.codigo,pedcompra.cod_fornecedor,pedcompra.dtemissao," _
            & "pedcompra.dtentrega,pedcompra.codigopedido,fornecedor.fantasia," _
            & "formapagto.descricao as formapagto_descricao," _
            & "pedcompra.cod_status,pedcompra.cod_statusrecebe," _
            & "pedcompra.dtminimo,pedcompra.dtmaximo" _
            & " from pedcompra" _
            & " inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo" _
            & " inner join formapagto on pedcompra.cod_formapagto=formapagto.codigo" _
            & " where pedcompra.cod_status<>3" _
            & " and pedcompra.cod_fornecedor>=@pcodfornecedor1" _
            & " and pedcompra.cod_fornecedor<=@pcodfornecedor2" _
            & " and pedcompra.codigo in (select cod_pedcompra from pedcompra_item where saldo>0 and cod_loja=@pcod_loja)" _
            & " order by pedcompra.codigopedido"
            cm.Parameters.Add("pcodfornecedor1", SqlDbType.Int)
            cm.Parameters.Add("pcodfornecedor2", SqlDbType.Int)
            cm.Parameters.Add("pcod_loja", SqlDbType.Int)
            cm.Parameters("pcodfornecedor1").Value = wn_codfor1
            cm.Parameters("pcodfornecedor2").Value = wn_codfor2
            cm.Parameters("pcod_loja").Value = wn_codigoloja
        End If
        If wn_tipobusca = 2 Then
            cm.CommandText = "select" _
            & " pedcompra.codigo,pedcompra.cod_fornecedor,pedcompra.dtemissao," _
            & "pedcompra.dtentrega,pedcompra.codigopedido,fornecedor.fantasia," _
            & "formapagto.descricao as formapagto_descricao," _
            & "pedcompra.cod_status,pedcompra.cod_statusrecebe," _
            & "pedcompra.dtminimo,pedcompra.dtmaximo" _
            & " from pedcompra" _
            & " inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo" _
            & " inner join formapagto on pedcompra.cod_formapagto=formapagto.codigo" _
            & " where pedcompra.cod_status<>3" _
            & " and pedcompra.dtentrega>=@pdtentrega1" _
            & " and pedcompra.dtentrega<=@pdtentrega2" _
            & " and pedcompra.codigo in (select cod_pedcompra from pedcompra_item where saldo>0 and cod_loja=@pcod_loja)" _
            & " order by pedcompra.codigopedido"
            ' SqlDbType.Date drops the time of day, so the range covers whole days from
            ' wd_dtentrega1 through wd_dtentrega2, both included.
            cm.Parameters.Add("pdtentrega1", SqlDbType.Date)
            cm.Parameters.Add("pdtentrega2", SqlDbType.Date)
            cm.Parameters.Add("pcod_loja", SqlDbType.Int)
            cm.Parameters("pdtentrega1").Value = wd_dtentrega1
            cm.Parameters("pdtentrega2").Value = wd_dtentrega2
            cm.Parameters("pcod_loja").Value = wn_codigoloja
        End If
        If wn_tipobusca = 3 Then
            ' The description fragment is matched with LIKE, so a % or _ typed by the user acts as
            ' a wildcard. That match is checked against any item of the order, with no store
            ' filter. The saldo condition still requires a positive-balance item for the store,
            ' and the two conditions may be met by different items.
            cm.CommandText = "select" _
            & " pedcompra.codigo,pedcompra.cod_fornecedor,pedcompra.dtemissao," _
            & "pedcompra.dtentrega,pedcompra.codigopedido,fornecedor.fantasia," _
            & "formapagto.descricao as formapagto_descricao," _
            & "pedcompra.cod_status,pedcompra.cod_statusrecebe," _
            & "pedcompra.dtminimo,pedcompra.dtmaximo" _
            & " from pedcompra" _
            & " inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo" _
            & " inner join formapagto on pedcompra.cod_formapagto=formapagto.codigo" _
            & " where pedcompra.cod_status<>3" _
            & " and pedcompra.cod_fornecedor>=@pcodfornecedor1" _
            & " and pedcompra.cod_fornecedor<=@pcodfornecedor2" _
            & " and pedcompra.codigo in (select cod_pedcompra from pedcompra_item where saldo>0 and cod_loja=@pcod_loja)" _
            & " and pedcompra.codigo in (select cod_pedcompra from pedcompra_item inner join modelo on pedcompra_item.cod_modelo=modelo.codigo where modelo.descricao LIKE '%' + @pDescricao + '%')" _
            & " order by pedcompra.codigopedido"
            cm.Parameters.Add("pcodfornecedor1", SqlDbType.Int)
            cm.Parameters.Add("pcodfornecedor2", SqlDbType.Int)
            cm.Parameters.Add("pcod_loja", SqlDbType.Int)
            ' VarChar without a size lets the provider size the parameter from the value.
            cm.Parameters.Add("pDescricao", SqlDbType.VarChar)
            cm.Parameters("pcodfornecedor1").Value = wn_codfor1
            cm.Parameters("pcodfornecedor2").Value = wn_codfor2
            cm.Parameters("pcod_loja").Value = wn_codigoloja
            cm.Parameters("pDescricao").Value = wc_descricaomodelo
        End If
        If wn_tipobusca = 4 Then
            ' Unlike types 1 to 3, this query has no status or saldo filter and is ordered by
            ' receipt date, newest first. The inner join gives one row per pedcompra_recebecabec
            ' record of the store, so an order received several times can take several of the 20
            ' rows.
            cm.CommandText = "select top 20" _
                & " pedcompra.codigo,pedcompra.cod_fornecedor,pedcompra.dtemissao," _
                & "pedcompra.dtentrega,pedcompra.codigopedido,fornecedor.fantasia," _
                & "formapagto.descricao as formapagto_descricao," _
                & "pedcompra.cod_status,pedcompra.cod_statusrecebe," _
                & "pedcompra.dtminimo,pedcompra.dtmaximo" _
                & " from pedcompra" _
                & " inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo" _
                & " inner join formapagto on pedcompra.cod_formapagto=formapagto.codigo" _
                & " inner join pedcompra_recebecabec on pedcompra_recebecabec.cod_pedcompra=pedcompra.codigo" _
                & " where pedcompra_recebecabec.cod_loja=@pcod_loja" _
                & " order by pedcompra_recebecabec.data desc"
            cm.Parameters.Add("pcodfornecedor1", SqlDbType.Int)
            cm.Parameters.Add("pcodfornecedor2", SqlDbType.Int)
            cm.Parameters.Add("pcod_loja", SqlDbType.Int)
            cm.Parameters.Add("pDescricao", SqlDbType.VarChar)
            cm.Parameters("pcodfornecedor1").Value = wn_codfor1
            cm.Parameters("pcodfornecedor2").Value = wn_codfor2
            cm.Parameters("pcod_loja").Value = wn_codigoloja
            cm.Parameters("pDescricao").Value = wc_descricaomodelo
        End If
        ' The catch swallows the exception, and clearing the columns is the only signal left.
        ' Callers should treat a table with zero columns as a failed query, which is different
        ' from a valid result with no rows.
        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(ds.Tables("pedidos"))
        Catch ex As Exception
            ds.Tables("pedidos").Columns.Clear()
        End Try
        Return ds.Tables("pedidos")
    End Function

    Function buscar_fornecedor(wn_registro As Integer, wc_nome As String) As DataTable
        Dim cm As SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataAdapter
        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("fornecedor", ds, True)
        cm = New SqlClient.SqlCommand
        cm.Connection = wcn
        ' Returns at most 50 suppliers enabled for purchase orders whose razao or fantasia
        ' contains wc_nome, sorted by fantasia. For example, a search for "sul" matches "Sul"
        ' anywhere in either name.
        cm.CommandText = "select top 50 codigo,razao,fantasia from fornecedor where " _
            & " ((razao LIKE '%' + @pNome + '%') or " _
            & " (fantasia LIKE '%' + @pNome + '%'))" _
            & " and usarpedcompra=1" _
            & " order by fantasia"
        cm.Parameters.Add("pNome", SqlDbType.VarChar)
        cm.Parameters("pNome").Value = wc_nome
        ' Failure handling matches pedidos_filtro_geral: an error leaves a column-less table
        ' instead of raising.
        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(ds.Tables("fornecedor"))
        Catch ex As Exception
            ds.Tables("fornecedor").Columns.Clear()
        End Try
        Return ds.Tables("fornecedor")
    End Function
    ''' <summary>
    ''' Loads everything needed to receive order wn_pedido at store wn_codigoloja into five named
    ''' tables of one DataSet. The supplier comes in separately as wn_codfornecedor and is not
    ''' checked against the order. The caller must pass the order's own supplier for the CNPJ list
    ''' to match.
    ''' </summary>
    Function carregar_pedido_receber(wn_registro As Integer, wn_codigoloja As Integer, wn_pedido As Integer, wn_codfornecedor As Integer) As DataSet
        Dim cm, cm1, cm2, cm3, cm4 As SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataAdapter
        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("pedcompra_receber", ds, True)
        criar_tabela("marcas", ds, True)
        criar_tabela("aviso", ds, True)
        criar_tabela("avisoloja", ds, True)
        criar_tabela("cnpjfornecedor", ds, True)
        'busca dos cnpj's de dfornecedor
        cm1 = New SqlClient.SqlCommand
        cm1.Connection = wcn
        ' Returns one row per address record of the supplier, with its razao and cnpj, ordered by
        ' chave.
        cm1.CommandText = "select chave,razao,cnpj" _
            + " from fornecedor_endereco" _
            + " where cod_fornecedor = @pcod_fornecedor" _
            + " order by chave"
        cm1.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm1.Parameters("pcod_fornecedor").Value = wn_codfornecedor
        cm = New SqlClient.SqlCommand
        cm.Connection = wcn
        ' Reads only this order's items for this store, and the inner joins drop any item that
        ' lacks a product, size, model colour, model, gender or category row. receber is a column
        ' created with value 0 on every row. qtde is read twice, so qtde_inicial keeps the
        ' database quantity even if qtde is edited in the table. Rows are sorted by item code,
        ' then by tamanho.ordem within each item.
        cm.CommandText = "select modelo.descricao,modelo.ncm,modelo_cor.cor_aux" _
            & ",tamanho.descricao as descricao_tamanho" _
            & ",genero.descricao as descricao_genero" _
            & ",pedcompra_item.qtde,pedcompra_item.recebido" _
            & ",pedcompra_item.codigo,pedcompra_item.cod_produto" _
            & ",produto.cod_modelocor,pedcompra_item.cod_modelo" _
            & ",cast(0 as int) as receber,modelo_cor.precovenda" _
            & ",modelo_cor.precovendainicial,modelo.cod_marca" _
            & ",modelo.cod_grupo,modelo.picmscompra" _
            & ",pedcompra_item.qtde as qtde_inicial" _
            & ",produto.codbarras,produto.codEAN,produto.atribuido" _
            & ",produto.codproprio,pedcompra_item.precocusto as precocusto_pedido" _
            & ",pedcompra_item.precovenda as precovenda_pedido" _
            & ",pedcompra_item.precocompraparcelado as precoparcelado_pedido" _
            & ",modelo.grade_vitrine" _
            & ",modelo_cor.precoparcelado" _
            & ",categoria.descricao as descricao_categoria" _
            & " from pedcompra_item " _
            & "inner join produto on pedcompra_item.cod_produto=produto.codigo " _
            & "inner join tamanho on produto.cod_tamanho=tamanho.codigo " _
            & "inner join modelo_cor on pedcompra_item.cod_modelocor=modelo_cor.codigo " _
            & "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo " _
            & "inner join genero on modelo.cod_genero=genero.codigo " _
            & "inner join categoria on modelo.cod_categoria=categoria.codigo " _
            & "where cod_pedcompra = @pcod_pedcompra" _
            & " and cod_loja=@pcod_loja" _
            & " order by pedcompra_item.codigo,tamanho.ordem"
        cm.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cm.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm.Parameters("pcod_pedcompra").Value = wn_pedido
        cm.Parameters("pcod_loja").Value = wn_codigoloja
        cm2 = New SqlClient.SqlCommand
        cm2.Connection = wcn
        ' Uses the same item filter and the same product, size, colour and model joins as the item
        ' query, then keeps only brands whose cnpj is stored blank. GROUP BY collapses them to one
        ' row per brand: twelve items over three brands, two of them blank, give two rows.
        cm2.CommandText = "select marca.codigo,marca.cnpj" _
            & " from pedcompra_item " _
            & "inner join produto on pedcompra_item.cod_produto=produto.codigo " _
            & "inner join tamanho on produto.cod_tamanho=tamanho.codigo " _
            & "inner join modelo_cor on pedcompra_item.cod_modelocor=modelo_cor.codigo " _
            & "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo " _
            & "inner join marca on modelo.cod_marca=marca.codigo " _
            & "where cod_pedcompra = @pcod_pedcompra" _
            & " and cod_loja=@pcod_loja" _
            & " and marca.cnpj=''" _
            & "group by marca.codigo,marca.cnpj"

        cm2.Parameters.Add("pcod_pedcompra", SqlDbType.Int)

        cm2.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm2.Parameters("pcod_pedcompra").Value = wn_pedido
        cm2.Parameters("pcod_loja").Value = wn_codigoloja

        cm3 = New SqlClient.SqlCommand
        cm3.Connection = wcn
        ' Reads the order-wide notes, which apply to every store.
        cm3.CommandText = "select obs from pedcompra_aviso where cod_pedcompra=@pcod_pedcompra"
        cm3.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cm3.Parameters("pcod_pedcompra").Value = wn_pedido
        cm4 = New SqlClient.SqlCommand
        cm4.Connection = wcn
        ' Reads the notes for this order that belong to this store only.
        cm4.CommandText = "select obs from pedcompra_avisoloja where cod_pedcompra=@pcod_pedcompra and cod_loja=@pcod_loja"
        cm4.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cm4.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm4.Parameters("pcod_pedcompra").Value = wn_pedido
        cm4.Parameters("pcod_loja").Value = wn_codigoloja
        ' The five fills share one connection and run in this order. The connection is never
        ' opened here, so each Fill opens and closes it itself.
        Try
            da = New SqlClient.SqlDataAdapter(cm1)
            da.Fill(ds.Tables("cnpjfornecedor"))
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(ds.Tables("pedcompra_receber"))
            da = New SqlClient.SqlDataAdapter(cm2)
            da.Fill(ds.Tables("marcas"))
            da = New SqlClient.SqlDataAdapter(cm3)
            da.Fill(ds.Tables("aviso"))
            da = New SqlClient.SqlDataAdapter(cm4)
            da.Fill(ds.Tables("avisoloja"))
        Catch ex As Exception
            ' Any failure removes every table, including ones already filled. The caller then gets
            ' a DataSet with no tables rather than a partial load, and must check for that before
            ' reading a table by name.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

End Module
End Namespace
