' Implements the server-side database routines for "sacola" records. Some routines only read:
' purchase-note items for labels, a store's open sacolas with client data, one sacola's items, and
' the lookup tables for transfers. Two routines write inside a single transaction each, and they
' mirror one another. Sacola_Enviar creates the header and items, takes each item's quantity out
' of the store's estoque row and logs a type 13 estoquecc movement.
' Sacola_MudarStatus_VoltaEstoque changes the header status, adds every item's quantity back and
' logs a type 14 movement. Each routine builds its own SqlConnection from
' string_conexao(wn_registro), so no connection or transaction is shared between calls.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Returns the invoice-product rows linked to repositorio_nfe_prod header wn_codigorepositorio.
    ''' Each row is joined through its purchase-order item to the product, model colour, model and
    ''' brand. qtde comes from the note's qCom and rows are ordered by purchase-order item code. The
    ''' adapter opens and closes the connection itself during Fill. On any error the columns are
    ''' cleared, so the caller gets a table named "retorno" with no columns instead of an exception.
    ''' </summary>
    Public Function carregar_pedido_conciliado_etiquetas(ByVal wn_registro As Integer, ByVal wn_codigorepositorio As Integer) As DataTable
        Dim cn As New SqlConnection()

        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")


        Dim da As SqlDataAdapter

        Dim c1 As New SqlCommand()
        c1.Connection = cn

        c1.CommandText = "select modelo_cor.codigo as cod_modelocor,marca.descricao as marca,modelo.descricao as modelo,modelo_cor.cor_aux as cor,repositorio_nfe_prod.qCom as qtde,pedcompra_item.cod_produto " & _
                        "from repositorio_nfe_prod " & _
                        "inner join pedcompra_item on repositorio_nfe_prod.cod_pedcompraitem=pedcompra_item.codigo " & _
                        "inner join produto on pedcompra_item.cod_produto=produto.codigo " & _
                        "inner join modelo_cor on pedcompra_item.cod_modelocor=modelo_cor.codigo " & _
                        "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo " & _
                        "inner join marca on modelo.cod_marca=marca.codigo " & _
                        "where repositorio_nfe_prod.cod_cabec=@pcod_cabec " & _
                        "order by pedcompra_item.codigo"

        ' The parameter is added by name and then assigned. This add-then-assign pattern repeats
        ' for every command in this file.
        c1.Parameters.Add("pcod_cabec", SqlDbType.Int)


        c1.Parameters("pcod_cabec").Value = wn_codigorepositorio


        Try
            da = New SqlClient.SqlDataAdapter(c1)
            da.Fill(tb)
        Catch ex As Exception
            ' A column-less table is the failure signal for this and the other read routines.
            ' Callers must check Columns.Count or Rows.Count, not catch exceptions.
            tb.Columns.Clear()
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Creates a sacola from tbCabec.Rows(0) (header) and tbItens (one row per product). tbCabec
    ''' must have at least one row: it is read before any Try, so an empty table throws straight to
    ''' the caller. The result is a one-row table. On success vf is True and codigo holds the new
    ''' sacola code. On failure vf is False, mensagem holds the error text and codigo stays DBNull.
    ''' All writes share one transaction, so a failure on any item rolls back the header and every
    ''' earlier item.
    ''' </summary>
    Public Function Sacola_Enviar(ByVal wn_registro As Integer, ByVal tbCabec As DataTable, ByVal tbItens As DataTable) As DataTable

        Dim cn As New SqlConnection()

        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        tb.Columns.Add("mensagem", GetType(String))
        tb.Columns.Add("vf", GetType(Boolean))
        tb.Columns.Add("codigo", GetType(Integer))

        ' The single result row is created up front so every exit path below can write to Rows(0)
        ' without checking.
        tb.Rows.Add()

        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        ' PEGAR OS DIAS DA SACOLA
        Dim c0 As New SqlClient.SqlCommand
        c0.Connection = cn
        ' Read inside the transaction once it is open. The first column of the first row gives the
        ' number of days added to today for dtprevisao.
        c0.CommandText = "select sacoladias from parametros"


        ' COMANDO INSERIRCABEC
        Dim cInserirCabec As New SqlCommand()
        cInserirCabec.Connection = cn

        ' The trailing select returns the identity created by this insert in this scope.
        ' ExecuteScalar then yields the new sacola code, which is used as cod_sacola for items and
        ' cod_relacao for movements.
        cInserirCabec.CommandText = "insert into sacola_cabec (cod_status,cod_loja,cod_usuarios,cod_vendedor,pedidogerou,dtsaida,dtprevisao,valorsaida,qtdsaida,codcliente) values (@pcod_status,@pcod_loja,@pcod_usuarios,@pcod_vendedor,@ppedidogerou,@pdtsaida,@pdtprevisao,@pvalorsaida,@pqtdsaida,@pcodcliente); select cast(scope_identity() as int)"

        cInserirCabec.Parameters.Add("pcod_status", SqlDbType.Int)
        cInserirCabec.Parameters.Add("pcod_loja", SqlDbType.Int)
        cInserirCabec.Parameters.Add("pcod_usuarios", SqlDbType.Int)
        cInserirCabec.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cInserirCabec.Parameters.Add("ppedidogerou", SqlDbType.Int)
        cInserirCabec.Parameters.Add("pdtsaida", SqlDbType.Date)
        cInserirCabec.Parameters.Add("pdtprevisao", SqlDbType.Date)
        cInserirCabec.Parameters.Add("pvalorsaida", SqlDbType.Decimal)
        cInserirCabec.Parameters.Add("pqtdsaida", SqlDbType.Int)
        cInserirCabec.Parameters.Add("pcodcliente", SqlDbType.Int)

        ' Header values are copied once here; only pdtprevisao is left open until the days setting
        ' is read. dtsaida is always the server process's current date, not a value from tbCabec.
        With tbCabec.Rows(0)
            cInserirCabec.Parameters("pcod_status").Value = .Item("cod_status")
            cInserirCabec.Parameters("pcod_loja").Value = .Item("cod_loja")
            cInserirCabec.Parameters("pcod_usuarios").Value = .Item("cod_usuarios")
            cInserirCabec.Parameters("pcod_vendedor").Value = .Item("cod_vendedor")
            cInserirCabec.Parameters("ppedidogerou").Value = .Item("pedidogerou")
            ' Today carries no time part, which matches the Date parameter type.
            cInserirCabec.Parameters("pdtsaida").Value = Today
            cInserirCabec.Parameters("pvalorsaida").Value = .Item("valorsaida")
            cInserirCabec.Parameters("pqtdsaida").Value = .Item("qtdsaida")
            cInserirCabec.Parameters("pcodcliente").Value = .Item("codcliente")
        End With

        ' COMANDO INSERIR ITENS
        Dim cInserirItens As New SqlCommand()
        cInserirItens.Connection = cn

        cInserirItens.CommandText = "insert into sacola_item (cod_sacola,cod_produto,qtde,precopadrao,desconto_v,precoliquido) values (@pcod_sacola,@pcod_produto,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido)"

        cInserirItens.Parameters.Add("pcod_sacola", SqlDbType.Int)
        cInserirItens.Parameters.Add("pcod_produto", SqlDbType.Int)
        cInserirItens.Parameters.Add("pqtde", SqlDbType.Int)
        cInserirItens.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        cInserirItens.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        cInserirItens.Parameters.Add("pprecoliquido", SqlDbType.Decimal)

        ' COMANDO VERIFICAR SE JA EXISTE ESTOQUE
        Dim cVerificarEstoque As New SqlCommand()
        cVerificarEstoque.Connection = cn

        ' Finds the single estoque row for a store/product pair. Only the first row read is used,
        ' so a duplicate pair would have all movement applied to whichever row comes first.
        cVerificarEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"

        cVerificarEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cVerificarEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)


        Dim cInserirEstoque As New SqlCommand()
        cInserirEstoque.Connection = cn

        cInserirEstoque.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values (@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"

        cInserirEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cInserirEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        cInserirEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        cInserirEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim cAtualizarEstoque As New SqlCommand()
        cAtualizarEstoque.Connection = cn

        ' Subtracts in SQL rather than reading and writing back, so the change happens in one
        ' statement against the current value.
        cAtualizarEstoque.CommandText = "update estoque set qtde=qtde-@precebido where codigo=@pcodigo"

        cAtualizarEstoque.Parameters.Add("precebido", SqlDbType.Int)
        cAtualizarEstoque.Parameters.Add("pcodigo", SqlDbType.Int)


        ' COMANDO INSERIR MOVIMENTO
        Dim cInserirmov As New SqlCommand()
        cInserirmov.Connection = cn

        cInserirmov.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cInserirmov.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cInserirmov.Parameters.Add("pcod_loja", SqlDbType.Int)
        cInserirmov.Parameters.Add("pcod_produto", SqlDbType.Int)
        cInserirmov.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cInserirmov.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cInserirmov.Parameters.Add("pqtde", SqlDbType.Int)
        cInserirmov.Parameters.Add("pcod_relacao", SqlDbType.Int)

        Dim xtrans As SqlTransaction

        Try
            ' BeginTransaction needs an open connection, so the open must come first. Every
            ' command is enlisted in the transaction afterwards because SqlClient rejects commands
            ' on a connection with a pending transaction unless their Transaction is set.
            Call abrir_cnSQL(cn)
            xtrans = cn.BeginTransaction

            c0.Transaction = xtrans
            cInserirCabec.Transaction = xtrans
            cInserirItens.Transaction = xtrans
            cVerificarEstoque.Transaction = xtrans
            cInserirEstoque.Transaction = xtrans
            cAtualizarEstoque.Transaction = xtrans
            cInserirmov.Transaction = xtrans

        Catch ex As Exception
            Call fechar_cn(cn)

            ' Failure to open or to start the transaction ends the call here, before anything is
            ' written.
            tb.Rows(0)("mensagem") = Err.Description
            tb.Rows(0)("vf") = False

            Return tb

        End Try

        Dim codsacola As Integer
        Dim xdias As Integer
        Dim i As Integer
        Dim codigoestoque As Integer = 0
        Dim bInserirEstoque As Boolean = True
        Try
            ' Example: if sacoladias is 7 and today is the 10th, pdtprevisao becomes the 17th.
            ' This must run before the header insert, which is why that parameter is set only
            ' here.
            xdias = c0.ExecuteScalar()

            cInserirCabec.Parameters("pdtprevisao").Value = Today.AddDays(xdias)
            ' PEGAR O CODIGO DA SACOLA
            codsacola = cInserirCabec.ExecuteScalar()

            'PERCORRER OS ITENS QUE VAO PARA A SACOLA
            For i = 0 To tbItens.Rows.Count - 1

                ' The header's cod_loja is used for every item, so a sacola always moves stock in
                ' one store only.
                With tbItens.Rows(i)

                    ' INSERIR ITENS
                    cInserirItens.Parameters("pcod_sacola").Value = codsacola
                    cInserirItens.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cInserirItens.Parameters("pqtde").Value = .Item("qtde")
                    cInserirItens.Parameters("pprecopadrao").Value = .Item("precopadrao")
                    cInserirItens.Parameters("pdesconto_v").Value = .Item("desconto_v")
                    cInserirItens.Parameters("pprecoliquido").Value = .Item("precoliquido")

                    ' Each item is inserted before its stock is touched. Both steps are in the
                    ' same transaction, so a later failure undoes the item row too.
                    cInserirItens.ExecuteNonQuery()

                    ' VERIFICAR SE EXISTE ESTOQUE LANCADO
                    bInserirEstoque = True
                    ' Flags are reset per item so a match found for the previous product cannot
                    ' leak into this one.
                    codigoestoque = 0

                    cVerificarEstoque.Parameters("pcod_loja").Value = tbCabec.Rows(0).Item("cod_loja")
                    cVerificarEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")

                    Dim dr As SqlDataReader
                    dr = cVerificarEstoque.ExecuteReader
                    If dr.Read Then
                        bInserirEstoque = False
                        codigoestoque = dr.GetInt32(0)
                    End If
                    ' The reader must be closed before the next command runs on this connection;
                    ' SqlClient allows only one open reader per connection by default.
                    dr.Close()

                    ' INSERIR NO ESTOQUE
                    If bInserirEstoque Then ' SE NÃO EXISTE NO ESTOQUE ENTAO INSERIR
                        cInserirEstoque.Parameters("pcod_loja").Value = tbCabec.Rows(0).Item("cod_loja")
                        cInserirEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                        ' With no estoque row yet, the store starts at minus the quantity sent.
                        ' Example: qtde 3 creates a row with qtde -3.
                        cInserirEstoque.Parameters("pqtde").Value = .Item("qtde") * -1
                        cInserirEstoque.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cInserirEstoque.ExecuteNonQuery()
                    Else
                        ' JA EXISTE SO FAZER O UPDATE
                        cAtualizarEstoque.Parameters("precebido").Value = .Item("qtde")
                        cAtualizarEstoque.Parameters("pcodigo").Value = codigoestoque
                        cAtualizarEstoque.ExecuteNonQuery()
                    End If


                    'GERAR MOVIMENTOS
                    cInserirmov.Parameters("pdtmovimento").Value = Today
                    cInserirmov.Parameters("pcod_loja").Value = tbCabec.Rows(0).Item("cod_loja")
                    cInserirmov.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cInserirmov.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    cInserirmov.Parameters("pcod_tipo").Value = 13 ' saida de sacola
                    cInserirmov.Parameters("pqtde").Value = .Item("qtde") * -1
                    cInserirmov.Parameters("pcod_relacao").Value = codsacola
                    cInserirmov.ExecuteNonQuery()

                End With

            Next

            ' The commit is the only point where the header, items, stock changes and movements
            ' become visible together.
            xtrans.Commit()

            Call fechar_cn(cn)

            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            tb.Rows(0)("codigo") = codsacola

        Catch ex As Exception
            ' algum erro
            Try
                ' The rollback is wrapped because it can itself throw, for example if the
                ' connection already dropped. That would hide the original error that goes into
                ' mensagem.
                xtrans.Rollback()
            Catch
            End Try

            Call fechar_cn(cn)

            tb.Rows(0)("mensagem") = ex.Message
            tb.Rows(0)("vf") = False

        End Try

        Return tb

    End Function

    ''' <summary>
    ''' Lists sacolas of store wn_codloja whose cod_status is 1, with the client's name, cpf and
    ''' mobile phone from clientes. Rows are ordered by sacola code. The inner join leaves out any
    ''' sacola whose codcliente has no matching client. Errors return a column-less table, as in the
    ''' other readers.
    ''' </summary>
    Public Function Sacola_Pendentes_Retorno(ByVal wn_registro As Integer, ByVal wn_codloja As Integer) As DataTable
        Dim cn As New SqlConnection()

        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        Dim da As SqlDataAdapter

        Dim c1 As New SqlCommand()
        c1.Connection = cn

        c1.CommandText = "select clientes.nome, clientes.cpf, clientes.fonecelular, sacola_cabec.codigo as codigosacola, sacola_cabec.codcliente, sacola_cabec.cod_vendedor, sacola_cabec.pedidogerou, sacola_cabec.dtsaida, sacola_cabec.dtprevisao, sacola_cabec.valorsaida, sacola_cabec.qtdsaida from  sacola_cabec inner join clientes on sacola_cabec.codcliente=clientes.codigo where cod_status=1 and cod_loja=@pcod_loja order by sacola_cabec.codigo"
        c1.Parameters.Add("pcod_loja", SqlDbType.Int)

        c1.Parameters("pcod_loja").Value = wn_codloja

        Try
            da = New SqlClient.SqlDataAdapter(c1)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Sets a sacola's new status, return date, returned value, returned quantity and the user,
    ''' then puts stock back for its items, all in one transaction. Every sacola_item row's full
    ''' qtde is added back. wn_qtdretorno and wn_valorretorno are only stored on the header and do
    ''' not limit the stock change. The result table has the same shape as Sacola_Enviar's, with
    ''' codigo set to wn_codigosacola on success.
    ''' </summary>
    Public Function Sacola_MudarStatus_VoltaEstoque(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codigosacola As Integer, ByVal wn_status As Integer, ByVal wn_valorretorno As Single, ByVal wn_qtdretorno As Integer, ByVal wn_codusuario As Integer) As DataTable

        Dim cn As New SqlConnection()

        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        tb.Columns.Add("mensagem", GetType(String))
        tb.Columns.Add("vf", GetType(Boolean))
        tb.Columns.Add("codigo", GetType(Integer))

        tb.Rows.Add()

        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim tbItens As New DataTable("itens")


        Dim da As SqlDataAdapter

        ' BUSCAR ITENS
        Dim cItens As New SqlCommand()
        cItens.Connection = cn

        ' cod_modelo is taken from modelo_cor through the product, because the item rows do not
        ' store it and the estoque and movement inserts need it.
        cItens.CommandText = "select sacola_item.*,modelo_cor.cod_modelo from sacola_item inner join produto on sacola_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where sacola_item.cod_sacola=@pcod_sacola"
        cItens.Parameters.Add("pcod_sacola", SqlDbType.Int)


        cItens.Parameters("pcod_sacola").Value = wn_codigosacola

        ' MUDAR STATUS
        Dim cMudarStatus As New SqlCommand()
        cMudarStatus.Connection = cn

        cMudarStatus.CommandText = "update sacola_cabec set cod_status=@pcod_status,cod_usuarioe=@pcod_usuarioe,dtretorno=@pdtretorno,valorretorno=@pvalorretorno,qtdretorno=@pqtdretorno where codigo=@pcodigo"
        cMudarStatus.Parameters.Add("pcod_status", SqlDbType.Int)
        cMudarStatus.Parameters.Add("pcod_usuarioe", SqlDbType.Int)
        cMudarStatus.Parameters.Add("pdtretorno", SqlDbType.Date)
        cMudarStatus.Parameters.Add("pvalorretorno", SqlDbType.Decimal)
        cMudarStatus.Parameters.Add("pqtdretorno", SqlDbType.Int)
        cMudarStatus.Parameters.Add("pcodigo", SqlDbType.Int)

        cMudarStatus.Parameters("pcod_status").Value = wn_status
        cMudarStatus.Parameters("pcod_usuarioe").Value = wn_codusuario
        cMudarStatus.Parameters("pdtretorno").Value = Today
        ' The Single argument is assigned to a Decimal parameter, so SqlClient converts it when
        ' the command runs.
        cMudarStatus.Parameters("pvalorretorno").Value = wn_valorretorno
        cMudarStatus.Parameters("pqtdretorno").Value = wn_qtdretorno
        cMudarStatus.Parameters("pcodigo").Value = wn_codigosacola

        ' COMANDO VERIFICAR SE JA EXISTE ESTOQUE
        Dim cVerificarEstoque As New SqlCommand()
        cVerificarEstoque.Connection = cn

        cVerificarEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"

        cVerificarEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cVerificarEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)

        Dim cInserirEstoque As New SqlCommand()
        cInserirEstoque.Connection = cn

        cInserirEstoque.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values (@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"

        cInserirEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cInserirEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        cInserirEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        cInserirEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim cAtualizarEstoque As New SqlCommand()
        cAtualizarEstoque.Connection = cn

        ' This is the opposite of the subtraction in Sacola_Enviar, so a full return restores the
        ' earlier quantity. Example: 7 plus 3 gives back 10.
        cAtualizarEstoque.CommandText = "update estoque set qtde=qtde+@precebido where codigo=@pcodigo"

        cAtualizarEstoque.Parameters.Add("precebido", SqlDbType.Int)
        cAtualizarEstoque.Parameters.Add("pcodigo", SqlDbType.Int)

        ' COMANDO INSERIR MOVIMENTO
        Dim cInserirmov As New SqlCommand()
        cInserirmov.Connection = cn

        cInserirmov.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cInserirmov.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cInserirmov.Parameters.Add("pcod_loja", SqlDbType.Int)
        cInserirmov.Parameters.Add("pcod_produto", SqlDbType.Int)
        cInserirmov.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cInserirmov.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cInserirmov.Parameters.Add("pqtde", SqlDbType.Int)
        cInserirmov.Parameters.Add("pcod_relacao", SqlDbType.Int)

        Dim xtrans As SqlTransaction

        Try
            ' As in Sacola_Enviar, the connection is opened before the transaction starts and
            ' every command is enlisted before it runs.
            Call abrir_cnSQL(cn)
            xtrans = cn.BeginTransaction

            cMudarStatus.Transaction = xtrans
            cItens.Transaction = xtrans
            cVerificarEstoque.Transaction = xtrans
            cInserirEstoque.Transaction = xtrans
            cAtualizarEstoque.Transaction = xtrans
            cInserirmov.Transaction = xtrans


        Catch ex As Exception
            Call fechar_cn(cn)

            tb.Rows(0)("mensagem") = Err.Description
            tb.Rows(0)("vf") = False

            Return tb

        End Try

        Dim i As Integer
        Dim codigoestoque As Integer = 0
        Dim bInserirEstoque As Boolean = True
        Try
            ' The status is updated before the items are read. If a later item fails, the rollback
            ' also undoes this update, so the status never changes without its stock.
            cMudarStatus.ExecuteNonQuery()

            ' BUSCAR OS ITENS PARA RETORNAR COM O ESTOQUE

            da = New SqlClient.SqlDataAdapter(cItens)
            ' The adapter uses the already-open connection and its transaction, so the read sees
            ' the same state as the writes that follow.
            da.Fill(tbItens)

            ' With no items the loop does nothing. The status change still commits and the call
            ' reports success.
            For i = 0 To tbItens.Rows.Count - 1

                With tbItens.Rows(i)

                    ' VERIFICAR SE EXISTE ESTOQUE LANCADO
                    bInserirEstoque = True
                    codigoestoque = 0

                    ' Stock is matched against the wn_codloja argument, not the store stored on
                    ' the sacola header.
                    cVerificarEstoque.Parameters("pcod_loja").Value = wn_codloja
                    cVerificarEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")

                    Dim dr As SqlDataReader
                    dr = cVerificarEstoque.ExecuteReader
                    If dr.Read Then
                        bInserirEstoque = False
                        codigoestoque = dr.GetInt32(0)
                    End If
                    dr.Close()

                    ' INSERIR NO ESTOQUE
                    If bInserirEstoque Then ' SE NÃO EXISTE NO ESTOQUE ENTAO INSERIR
                        cInserirEstoque.Parameters("pcod_loja").Value = wn_codloja
                        cInserirEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                        ' With no estoque row, a new row starts at the returned quantity, positive
                        ' this time.
                        cInserirEstoque.Parameters("pqtde").Value = .Item("qtde")
                        cInserirEstoque.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cInserirEstoque.ExecuteNonQuery()
                    Else
                        ' JA EXISTE SO FAZER O UPDATE
                        cAtualizarEstoque.Parameters("precebido").Value = .Item("qtde")
                        cAtualizarEstoque.Parameters("pcodigo").Value = codigoestoque
                        cAtualizarEstoque.ExecuteNonQuery()
                    End If


                    'GERAR MOVIMENTOS
                    cInserirmov.Parameters("pdtmovimento").Value = Today
                    cInserirmov.Parameters("pcod_loja").Value = wn_codloja
                    cInserirmov.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cInserirmov.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    ' The quantity goes into the movement with a positive sign, the reverse of the
                    ' negative quantity written on the way out.
                    cInserirmov.Parameters("pcod_tipo").Value = 14 ' volta de sacola
                    cInserirmov.Parameters("pqtde").Value = .Item("qtde")
                    cInserirmov.Parameters("pcod_relacao").Value = wn_codigosacola
                    cInserirmov.ExecuteNonQuery()

                End With

            Next

            ' The status, stock and movements become visible together only at this commit.
            xtrans.Commit()

            Call fechar_cn(cn)

            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            tb.Rows(0)("codigo") = wn_codigosacola

        Catch ex As Exception
            ' algum erro
            Try
                ' Rollback errors are swallowed here too, so mensagem keeps the original exception
                ' text.
                xtrans.Rollback()
            Catch
            End Try

            Call fechar_cn(cn)

            tb.Rows(0)("mensagem") = ex.Message
            tb.Rows(0)("vf") = False

        End Try

        Return tb

    End Function

    ''' <summary>
    ''' Loads every item of sacola wn_codsacola with barcode, own code, model, colour, size, brand
    ''' and category descriptions. The inner joins drop items whose product lacks any of these
    ''' links. conferido and retornou start at 0 and comprado copies qtde, ready for the caller to
    ''' fill per item.
    ''' </summary>
    Public Function Sacola_CarregarItens(ByVal wn_registro As Integer, ByVal wn_codsacola As Integer) As DataTable
        Dim cn As New SqlConnection()

        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")

        Dim da As SqlDataAdapter

        Dim c1 As New SqlCommand()
        c1.Connection = cn

        ' cast(0 as int) fixes the type of the retornou column, so it loads as an integer column
        ' rather than depending on how a bare literal is typed.
        c1.CommandText = "select sacola_item.*,produto.codbarras,produto.codproprio,modelo.descricao as descricao_modelo,modelo_cor.cor_aux,tamanho.descricao as descricao_tamanho,0 as conferido,sacola_item.qtde as comprado, cast(0 as int) as retornou, marca.descricao as descricao_marca,categoria.descricao as descricao_categoria from sacola_item inner join produto on sacola_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join marca on modelo.cod_marca=marca.codigo inner join categoria on modelo.cod_categoria=categoria.codigo where sacola_item.cod_sacola=@pcod_sacola"
        c1.Parameters.Add("pcod_sacola", SqlDbType.Int)

        c1.Parameters("pcod_sacola").Value = wn_codsacola

        Try
            da = New SqlClient.SqlDataAdapter(c1)
            da.Fill(tb)
        Catch ex As Exception
            ' A failed load returns a column-less table, the same signal the other readers use.
            tb.Columns.Clear()
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Fills one DataSet with four lookup tables: stores (code and trade name), transfer statuses,
    ''' transfer origins and two mp_parametros columns about refusing transfers.
    ''' </summary>
    Function carregar_tabelas_basicas_transferencias_servidor(ByVal wn_registro As Integer) As DataSet

        Dim cn As New SqlConnection()

        cn.ConnectionString = string_conexao(wn_registro)

        'resultado

        Dim ds As New DataSet
        ' The tables are looked up by these exact names in the Fill calls below. A name that does
        ' not match would leave the lookup empty and make Fill fail.
        criar_tabela("loja", ds, True)
        criar_tabela("status", ds, True)
        criar_tabela("origem", ds, True)
        criar_tabela("mp_parametros", ds, True)

        'Criar Data Addapters

        Dim da As SqlDataAdapter

        Dim c1 As New SqlCommand()

        c1.Connection = cn

        c1.CommandText = "select codigo,fantasia from loja"

        Dim c2 As New SqlCommand()

        c2.Connection = cn

        c2.CommandText = "select * from transferencia_status"

        Dim c3 As New SqlCommand()

        c3.Connection = cn

        c3.CommandText = "select * from transferencia_origem"


        Dim c4 As New SqlCommand()

        c4.Connection = cn

        c4.CommandText = "select lojarecusatransferencia,motivorecusa from mp_parametros"

        Try

            ' One adapter variable is reused for each query, and the fills run one after another.
            ' An error partway through stops the later fills.
            da = New SqlClient.SqlDataAdapter(c1)
            da.Fill(ds.Tables("loja"))

            da = New SqlClient.SqlDataAdapter(c2)
            da.Fill(ds.Tables("status"))

            da = New SqlClient.SqlDataAdapter(c3)
            da.Fill(ds.Tables("origem"))

            da = New SqlClient.SqlDataAdapter(c4)
            da.Fill(ds.Tables("mp_parametros"))

        Catch ex As Exception
            ' On any failure every table is removed, not only the one that failed. Callers get an
            ' empty DataSet rather than a partly filled one.
            ds.Tables.Clear()
        End Try

        ' The result is returned by assigning to the function name, which has the same effect as
        ' Return ds.
        carregar_tabelas_basicas_transferencias_servidor = ds

    End Function

End Module
End Namespace
