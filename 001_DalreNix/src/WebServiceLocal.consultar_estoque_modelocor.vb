' Reads stock, price and transfer data from SQL Server for the stock and label screens, and
' returns it as ADO.NET DataSets and DataTables. Each function builds a connection from
' wn_registro through string_conexao and prepares parameterized commands. It then either fills
' tables with SqlDataAdapter or loops over a caller-supplied table of colors or products, running
' one query per row. The functions do not throw on database errors: they catch the exception and
' return a result with its tables or columns cleared, so callers must check for that shape.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' Gathers everything needed to show one model's stock by color, size and store, plus pending
    ''' transfers, in one DataSet. It runs six queries on a connection it never opens itself. That
    ''' works because SqlDataAdapter.Fill opens a closed connection and closes it again for each
    ''' call.
    ''' </summary>
    Function consultar_estoque_transferencias(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        ' The six named tables are created before any query runs, so each Fill below can target
        ' its table by name.
        criar_tabela("loja", ds, True)
        criar_tabela("modelo_cor", ds, True)
        criar_tabela("tamanhos_disponiveis", ds, True)
        criar_tabela("estoque_por_modelocor_loja", ds, True)
        criar_tabela("transferencias", ds, True)
        criar_tabela("parametros", ds, True)

        Try
            Dim da As SqlClient.SqlDataAdapter
            Dim cm_tamanhos As New SqlClient.SqlCommand
            cm_tamanhos.Connection = cn
            ' Sizes come from the products of a single color, chosen at the branch below, so
            ' colors with other size grids do not add their sizes here.
            cm_tamanhos.CommandText = "select tamanho.codigo,tamanho.descricao from produto inner join tamanho on produto.cod_tamanho=tamanho.codigo where produto.cod_modelocor=@pcod_modelocor order by tamanho.ordem"
            cm_tamanhos.Parameters.Add("pcod_modelocor", SqlDbType.Int)

            Dim cm_lojas As New SqlClient.SqlCommand
            cm_lojas.Connection = cn
            cm_lojas.CommandText = "select loja.fantasia,loja.codigo from loja where loja.ativo=1 order by loja.fantasia"

            Dim cm_modelocor As New SqlClient.SqlCommand
            cm_modelocor.Connection = cn
            cm_modelocor.CommandText = "select modelo_cor.cor_aux,modelo_cor.codigo as cod_modelocor from modelo_cor where cod_modelo=@pcod_modelo order by modelo_cor.cor_aux"
            cm_modelocor.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm_modelocor.Parameters("pcod_modelo").Value = wn_codigomodelo

            Dim cm_estoque As New SqlClient.SqlCommand
            cm_estoque.Connection = cn
            ' Each stock row carries the size, store and color codes, so the caller can
            ' cross-tabulate all colors and stores of the model from this one table.
            cm_estoque.CommandText = "select estoque.qtde,tamanho.codigo,cod_loja,cod_modelocor,produto.codigo as cod_produto from estoque inner join produto on estoque.cod_produto=produto.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where estoque.cod_modelo=@pcod_modelo order by tamanho.ordem"
            cm_estoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm_estoque.Parameters("pcod_modelo").Value = wn_codigomodelo

            Dim cm_transferencias As New SqlClient.SqlCommand
            cm_transferencias.Connection = cn
            ' Uses the original item quantity and both the receiving and sending store. Transfers
            ' whose status code is 4 are left out.
            cm_transferencias.CommandText = "select transferencia_item.qtde_original,produto.cod_tamanho,transferencia.cod_lojaentrada,transferencia.cod_lojasaida,produto.cod_modelocor from transferencia_item inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo inner join produto on transferencia_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where transferencia.cod_status<>4 and modelo_cor.cod_modelo=@pcod_modelo"
            cm_transferencias.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm_transferencias.Parameters("pcod_modelo").Value = wn_codigomodelo

            Dim cm_parametros As New SqlClient.SqlCommand
            cm_parametros.Connection = cn
            cm_parametros.CommandText = "select estoque_geral from parametros"

            da = New SqlClient.SqlDataAdapter(cm_lojas)
            da.Fill(ds.Tables("loja"))

            da = New SqlClient.SqlDataAdapter(cm_modelocor)
            da.Fill(ds.Tables("modelo_cor"))

            ' This step must follow the modelo_cor fill, because the size query takes the first
            ' color (lowest cor_aux) as its parameter. With no colors, code 0 is used, which
            ' normally matches no product, so the sizes table stays empty.
            If ds.Tables("modelo_cor").Rows.Count <> 0 Then
                cm_tamanhos.Parameters("pcod_modelocor").Value = ds.Tables("modelo_cor").Rows(0)("cod_modelocor")
            Else
                cm_tamanhos.Parameters("pcod_modelocor").Value = 0
            End If
            da = New SqlClient.SqlDataAdapter(cm_tamanhos)
            da.Fill(ds.Tables("tamanhos_disponiveis"))

            da = New SqlClient.SqlDataAdapter(cm_estoque)
            da.Fill(ds.Tables("estoque_por_modelocor_loja"))

            da = New SqlClient.SqlDataAdapter(cm_transferencias)
            da.Fill(ds.Tables("transferencias"))

            da = New SqlClient.SqlDataAdapter(cm_parametros)
            da.Fill(ds.Tables("parametros"))
        Catch ex As Exception
            ' Any failure removes every table, including ones already filled, so the caller gets a
            ' DataSet with zero tables rather than partial data.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function


    ''' <summary>
    ''' Returns the non-negative stock rows at one store for every color listed in tbModeloCor. The
    ''' input table must have a cod_modelocor column.
    ''' </summary>
    Function carregar_estoque_modelocor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbModeloCor As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("produto_qtde", ds, True)
        Dim da As SqlClient.SqlDataAdapter
        Dim h As Integer

        Dim cm_select As New SqlClient.SqlCommand
        cm_select.Connection = cn
        cm_select.CommandText = "select estoque.cod_produto,estoque.qtde,modelo_cor.dtrecebeult,cor_aux from estoque inner join produto on estoque.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where estoque.qtde>=0 and modelo_cor.codigo=@pcod_modelocor and cod_loja=@pcod_loja"
        cm_select.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cm_select.Parameters.Add("pcod_loja", SqlDbType.Int)

        Try
            ' The same command and target table are reused on each pass, and each Fill appends
            ' rows. For example, two colors with three stocked products each yield six rows in
            ' produto_qtde.
            For h = 0 To (tbModeloCor.Rows.Count - 1)
                With tbModeloCor.Rows(h)
                    cm_select.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                    cm_select.Parameters("pcod_loja").Value = wn_codigoloja
                    da = New SqlClient.SqlDataAdapter(cm_select)
                    da.Fill(ds.Tables("produto_qtde"))
                End With
            Next
        Catch ex As Exception
            ' On failure the columns are cleared, which is how the caller can detect the error,
            ' since the same table object is returned either way.
            ds.Tables("produto_qtde").Columns.Clear()
        End Try
        Return ds.Tables("produto_qtde")
    End Function

    ''' <summary>
    ''' Looks up the last receiving date of each color in tbModeloCor, appending one row per code
    ''' found. Codes with no modelo_cor row add nothing.
    ''' </summary>
    Function carregar_data_ultimo_recebimento(ByVal wn_registro As Integer, ByVal tbModeloCor As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("datas")
        Dim da As SqlClient.SqlDataAdapter
        Dim h As Integer

        Dim cm_select As New SqlClient.SqlCommand
        cm_select.Connection = cn
        cm_select.CommandText = "select codigo,dtrecebeult from modelo_cor where codigo=@pcodigo"
        cm_select.Parameters.Add("pcodigo", SqlDbType.Int)

        Try
            For h = 0 To (tbModeloCor.Rows.Count - 1)
                With tbModeloCor.Rows(h)
                    cm_select.Parameters("pcodigo").Value = .Item("cod_modelocor")
                    da = New SqlClient.SqlDataAdapter(cm_select)
                    ' The first Fill creates the codigo and dtrecebeult columns in the untyped
                    ' table, and later fills append rows to them.
                    da.Fill(tb)
                End With
            Next
        Catch ex As Exception
            tb.Columns.Clear()
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Returns one row per input color with its summed non-negative stock at one store. This
    ''' version reads the color code from the input column named codigo.
    ''' </summary>
    Function carregar_estoque_modelocor_agrupado(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbModeloCor As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("retorno")
        tb.Columns.Add("codigo", GetType(System.Int32))
        tb.Columns.Add("estoquetotal", GetType(System.Int32))
        Dim h As Integer
        Dim wn_resultado As Integer

        Dim cm_select As New SqlClient.SqlCommand
        cm_select.Connection = cn
        ' ISNULL makes a color with no matching stock return 0 instead of NULL, so CInt below
        ' always receives a number.
        cm_select.CommandText = "select isnull(sum(estoque.qtde),0) as estoquetotal from estoque inner join produto on estoque.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where estoque.qtde>=0 and modelo_cor.codigo=@pcod_modelocor and cod_loja=@pcod_loja"
        cm_select.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cm_select.Parameters.Add("pcod_loja", SqlDbType.Int)
        Try
            ' The connection is opened once for the whole loop of ExecuteScalar calls. If opening
            ' fails, the caller gets the table without columns.
            abrir_cnSQL(cn)
        Catch ex As Exception
            fechar_cn(cn)
            tb.Columns.Clear()
            Return tb
        End Try
        Try
            For h = 0 To (tbModeloCor.Rows.Count - 1)
                With tbModeloCor.Rows(h)
                    cm_select.Parameters("pcod_modelocor").Value = .Item("codigo")
                    cm_select.Parameters("pcod_loja").Value = wn_codigoloja
                    wn_resultado = CInt(cm_select.ExecuteScalar())
                    ' Exactly one row is added per iteration, so tb.Rows(h) is the row just added
                    ' and output row h matches input row h.
                    tb.Rows.Add()
                    tb.Rows(h).Item("codigo") = .Item("codigo")
                    tb.Rows(h).Item("estoquetotal") = wn_resultado
                End With
            Next
            fechar_cn(cn)
        Catch ex As Exception
            fechar_cn(cn)
            ' An error mid-loop also clears the columns, discarding the rows already built.
            tb.Columns.Clear()
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Builds a report table of stock per model, color and sale price at one store, optionally
    ''' limited to one brand.
    ''' </summary>
    Function dsCR_estoque_por_marca_loja(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wn_cod_loja As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm_estoque As New SqlClient.SqlCommand

        cm_estoque.Connection = cn
        ' A brand code of 0 means all brands, so the brand filter and its parameter are left out
        ' of the query.
        If wn_cod_marca = 0 Then
            ' Grouping by model, color and price gives one row per distinct combination. For
            ' example, two colors of one model at the same price still produce two rows.
            cm_estoque.CommandText = "select sum(estoque.qtde) as total_estoque, marca.descricao as marca_descricao, modelo.descricao as modelo_descricao, genero.descricao as genero_descricao, categoria.descricao as categoria_descricao, modelo_cor.cor_aux, modelo_cor.precovenda, modelo.codigo as codigo_modelo from estoque inner join modelo on estoque.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo inner join genero on modelo.cod_genero=genero.codigo inner join categoria on modelo.cod_categoria=categoria.codigo inner join produto on estoque.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo  where estoque.cod_loja=@pcod_loja group by marca.descricao, modelo.descricao, genero.descricao, categoria.descricao, modelo_cor.cor_aux, modelo_cor.precovenda, modelo.codigo"
            cm_estoque.Parameters.Add("pcod_loja", SqlDbType.Int)
            cm_estoque.Parameters("pcod_loja").Value = wn_cod_loja
        Else
            cm_estoque.CommandText = "select sum(estoque.qtde) as total_estoque, marca.descricao as marca_descricao, modelo.descricao as modelo_descricao, genero.descricao as genero_descricao, categoria.descricao as categoria_descricao, modelo_cor.cor_aux, modelo_cor.precovenda, modelo.codigo as codigo_modelo from estoque inner join modelo on estoque.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo inner join genero on modelo.cod_genero=genero.codigo inner join categoria on modelo.cod_categoria=categoria.codigo inner join produto on estoque.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo  where modelo.cod_marca=@pcod_marca and estoque.cod_loja=@pcod_loja group by marca.descricao, modelo.descricao, genero.descricao, categoria.descricao, modelo_cor.cor_aux, modelo_cor.precovenda, modelo.codigo"
            cm_estoque.Parameters.Add("pcod_marca", SqlDbType.Int)
            cm_estoque.Parameters.Add("pcod_loja", SqlDbType.Int)
            cm_estoque.Parameters("pcod_marca").Value = wn_cod_marca
            cm_estoque.Parameters("pcod_loja").Value = wn_cod_loja
        End If

        Try
            da = New SqlClient.SqlDataAdapter(cm_estoque)
            da.Fill(tb)
        Catch ex As Exception
            ' Same error signal as above: a table with no columns.
            tb.Columns.Clear()
        End Try

        Return tb
    End Function


    ''' <summary>
    ''' Fills the precovenda column of the caller's product table in place, preferring a
    ''' store-specific price. Each row needs codigo and precovenda columns.
    ''' </summary>
    Function carregar_precoporloja_etiquetas(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbProdutos As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dr As SqlClient.SqlDataReader
        Dim h As Integer
        Dim wn_temp As Single

        Dim cm_precoloja As New SqlClient.SqlCommand
        cm_precoloja.Connection = cn
        ' The store price is kept per color, so the product is joined to preco_loja through its
        ' cod_modelocor.
        cm_precoloja.CommandText = "select preco_loja.precoloja from produto inner join preco_loja on produto.cod_modelocor=preco_loja.cod_modelocor where produto.codigo=@pcodigo and preco_loja.cod_loja=@pcodloja"
        cm_precoloja.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_precoloja.Parameters.Add("pcodloja", SqlDbType.Int)

        Dim cm_modelocor As New SqlClient.SqlCommand
        cm_modelocor.Connection = cn
        cm_modelocor.CommandText = "select modelo_cor.precovenda from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where produto.codigo=@pcodigo"
        cm_modelocor.Parameters.Add("pcodigo", SqlDbType.Int)
        Try
            abrir_cnSQL(cn)

            For h = 0 To (tbProdutos.Rows.Count - 1)
                ' The price is reset for each product so a value from the previous row never
                ' carries over.
                wn_temp = 0
                With tbProdutos.Rows(h)
                    cm_precoloja.Parameters("pcodigo").Value = .Item("codigo")
                    cm_precoloja.Parameters("pcodloja").Value = wn_codloja
                    dr = cm_precoloja.ExecuteReader
                    If dr.Read Then
                        ' GetDecimal requires the price column to be a SQL decimal or money type.
                        ' The value is narrowed to Single.
                        wn_temp = CSng(dr.GetDecimal(0))
                    End If
                    dr.Close()
                    ' Zero means either no store price row or a stored price of 0. Both fall back
                    ' to the color's general sale price. For example, no preco_loja row means
                    ' wn_temp stays 0 and the modelo_cor price is used; if that is also missing, 0
                    ' is written.
                    If wn_temp = 0 Then
                        cm_modelocor.Parameters("pcodigo").Value = .Item("codigo")
                        dr = cm_modelocor.ExecuteReader
                        If dr.Read Then
                            wn_temp = CSng(dr.GetDecimal(0))
                        End If
                        dr.Close()
                    End If
                    .Item("precovenda") = wn_temp
                End With
            Next
            ' AcceptChanges marks the edited rows as unchanged, so the written prices are not
            ' reported as pending changes.
            tbProdutos.AcceptChanges()
            fechar_cn(cn)
        Catch ex As Exception
            fechar_cn(cn)
            ' On failure the caller's own table loses all its columns, because the same object
            ' that was passed in is returned.
            tbProdutos.Columns.Clear()
        End Try

        Return tbProdutos
    End Function


End Module
End Namespace
