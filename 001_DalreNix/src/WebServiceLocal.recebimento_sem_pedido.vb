' Records a goods receipt that has no purchase order, and supplies two helpers around it, against
' a SQL Server database whose connection string comes from string_conexao for the given registry
' number. One helper collects the colour rows of several models, and the other reads the
' receipt-type setting. recebimento_sem_pedido runs everything in one transaction on one
' connection. It inserts a header, refreshes receipt dates and prices of each model colour, and
' logs price history. It queues update notices for every active store, then inserts the items and
' adjusts stock and the stock ledger. Failures roll back and come back as a default value or an
' error text, not as exceptions.
Imports System.Data

Imports System.Data.SqlClient

Imports RestSharp

Imports Newtonsoft.Json


Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Runs one query per row of tbListaModelo and gathers every result into the same table,
    ''' because Fill appends rows. For example, models 5 and 7 with three colours each give six
    ''' rows. The connection is never opened here: Fill opens and closes a closed connection by
    ''' itself. An empty list returns a table with no rows and no columns, since Fill is never
    ''' reached.
    ''' </summary>
    Function CarregarCoresModelo_Dibs(ByVal wn_registro As Integer, ByVal tbListaModelo As DataTable) As DataTable
        Dim conSQL As New SqlConnection
        conSQL.ConnectionString = string_conexao(wn_registro)
        Dim tbCorModelo As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Dim i As Integer
        Dim cmd As New SqlCommand

        cmd.Connection = conSQL
        cmd.CommandText = "select codigo,cod_modelo,precocusto from modelo_cor where cod_modelo = @pcod_modelo"
        ' The parameter is added once, and only its value changes for each model row.
        cmd.Parameters.Add("pcod_modelo", SqlDbType.Int)
        Dim dr As DataRow
        Try
            For i = 0 To tbListaModelo.Rows.Count - 1
                dr = tbListaModelo.Rows(i)
                cmd.Parameters("pcod_modelo").Value = dr("cod_modelo")
                ' A new adapter per row, but all of them fill tbCorModelo, so results add up
                ' instead of replacing each other.
                da = New SqlDataAdapter(cmd)
                da.Fill(tbCorModelo)
            Next
        Catch ex As Exception
            ' On any failure the catch clears the table's columns, and the table is still returned
            ' instead of an exception being thrown.
            tbCorModelo.Columns.Clear()
        End Try
        Return tbCorModelo
    End Function

    ''' <summary>
    ''' Returns the tiporecebimentocompra setting, with 1 as the fallback on any failure.
    ''' ExecuteScalar takes the first column of the first row. With no rows it gives Nothing, which
    ''' the implicit conversion turns into 0. A NULL value fails the conversion, and the catch then
    ''' returns 1.
    ''' </summary>
    Function retorna_tipo_recebimento_pedido(ByVal wn_registro As Integer) As Integer
        Dim conSQL As New SqlConnection
        conSQL.ConnectionString = string_conexao(wn_registro)
        Dim retorno As Integer = 1
        Dim cmd As New SqlCommand
        cmd.Connection = conSQL
        cmd.CommandText = "select tiporecebimentocompra from parametros"
        Dim transacao As SqlTransaction
        Try
            abrir_cnSQL(conSQL)
            ' A transaction is opened even for this single read, and it is committed or rolled
            ' back on every path below.
            transacao = conSQL.BeginTransaction
            cmd.Transaction = transacao
        Catch ex As Exception
            ' If opening fails, no transaction exists yet, so this path only closes the connection
            ' and returns the default.
            fechar_cn(conSQL)
            Return 1
        End Try
        Try
            retorno = cmd.ExecuteScalar()
            transacao.Commit()
            fechar_cn(conSQL)
        Catch ex As Exception
            ' Undoes the read-only transaction and replaces whatever was read with the default 1.
            transacao.Rollback()
            fechar_cn(conSQL)
            retorno = 1
        End Try
        Return retorno
    End Function

    ''' <summary>
    ''' Returns an empty string on success, or otherwise an error text. tbCabec row 0 supplies the
    ''' header and store; tbModeloCor supplies cod_modelocor, precovenda, novoprecovenda, precocusto
    ''' and novoprecocusto; tbItens supplies cod_produto, qtd and cod_modelo. Each command is built
    ''' once below and reused with new parameter values on every loop pass.
    ''' </summary>
    Function recebimento_sem_pedido(ByVal wn_registro As Integer,
                                    ByVal tbCabec As DataTable,
                                    ByVal tbItens As DataTable,
                                    ByVal tbModeloCor As DataTable) As String
        Dim conSQL As New SqlConnection
        conSQL.ConnectionString = string_conexao(wn_registro)
        Dim retorno As String = ""
        Dim i, j As Integer
        Dim codigo As Integer = 0
        Dim enviado As Boolean = True
        ' Declared outside the loop, so a model-colour code with no modelo_cor row writes the date
        ' left over from the previous row, or today for the first row.
        Dim dtrecebepri As Date = Today
        Dim cod_cabec As Integer
        Dim transacao As SqlTransaction
        Dim dr As DataRow
        Dim daevolucao As SqlDataAdapter
        Dim cmdModelocor As New SqlCommand
        cmdModelocor.Connection = conSQL
        cmdModelocor.CommandText = "select dtrecebepri,precocusto from modelo_cor where codigo=@pcodigo"
        cmdModelocor.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim drModelocor As SqlDataReader
        Dim cmdModelocorUpd As New SqlCommand
        cmdModelocorUpd.Connection = conSQL
        cmdModelocorUpd.CommandText = "update modelo_cor set dtrecebepri=@pdtrecebepri,dtrecebeult=@pdtrecebeult where codigo=@pcodigo"
        cmdModelocorUpd.Parameters.Add("pdtrecebepri", SqlDbType.Date)
        cmdModelocorUpd.Parameters.Add("pdtrecebeult", SqlDbType.Date)
        cmdModelocorUpd.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cmdModelocorupdPRECOVENDA As New SqlCommand
        cmdModelocorupdPRECOVENDA.Connection = conSQL
        cmdModelocorupdPRECOVENDA.CommandText = "update modelo_cor set precovenda=@pprecovenda,precovendainicial=@pprecovendainicial where codigo=@pcodigo"
        cmdModelocorupdPRECOVENDA.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        cmdModelocorupdPRECOVENDA.Parameters.Add("pprecovendainicial", SqlDbType.Decimal)
        cmdModelocorupdPRECOVENDA.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdModelocorupdPRECOCusto As New SqlCommand
        cmdModelocorupdPRECOCusto.Connection = conSQL
        cmdModelocorupdPRECOCusto.CommandText = "update modelo_cor set precocusto=@pprecocusto where codigo=@pcodigo"
        cmdModelocorupdPRECOCusto.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmdModelocorupdPRECOCusto.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdInsertCabec As New SqlCommand
        cmdInsertCabec.Connection = conSQL
        ' The insert and scope_identity run in one batch, so ExecuteScalar returns the identity
        ' created by this insert.
        cmdInsertCabec.CommandText = "insert into sp_cabec (cod_loja,cod_lojafeito,cod_usuario,cod_status,datarecebe,qtdtotal,dtdocumento,vldocumento,nrdocumento,obsmarca) values " &
                                     "(@pcod_loja,@pcod_lojafeito,@pcod_usuario,@pcod_status,@pdatarecebe,@pqtdtotal,@pdtdocumento,@pvldocumento,@pnrdocumento,@pobsmarca); " &
                                     "select cast(scope_identity() as int)"
        cmdInsertCabec.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertCabec.Parameters.Add("pcod_lojafeito", SqlDbType.Int)
        cmdInsertCabec.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertCabec.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdInsertCabec.Parameters.Add("pdatarecebe", SqlDbType.Date)
        cmdInsertCabec.Parameters.Add("pqtdtotal", SqlDbType.Int)
        cmdInsertCabec.Parameters.Add("pdtdocumento", SqlDbType.Date)
        cmdInsertCabec.Parameters.Add("pvldocumento", SqlDbType.Decimal)
        cmdInsertCabec.Parameters.Add("pnrdocumento", SqlDbType.VarChar)
        cmdInsertCabec.Parameters.Add("pobsmarca", SqlDbType.VarChar)

        Dim cmdInsertItens As New SqlCommand
        cmdInsertItens.Connection = conSQL
        cmdInsertItens.CommandText = "insert into sp_itens (cod_cabec,cod_produto,qtd) values (@pcod_cabec,@pcod_produto,@pqtd)"
        cmdInsertItens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdInsertItens.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsertItens.Parameters.Add("pqtd", SqlDbType.Int)

        Dim cmdSelEstoque As New SqlCommand
        cmdSelEstoque.Connection = conSQL
        cmdSelEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmdSelEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdSelEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim drEstoque As SqlDataReader

        Dim cmdInsertEstoque As New SqlCommand
        cmdInsertEstoque.Connection = conSQL
        cmdInsertEstoque.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values " &
                                       "(@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"
        cmdInsertEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim cmdUpdateEstoque As New SqlCommand
        cmdUpdateEstoque.Connection = conSQL
        ' Adds to the stored quantity rather than overwriting it, so several receipts of the same
        ' product add up.
        cmdUpdateEstoque.CommandText = "update estoque set qtde=qtde+@precebido where codigo=@pcodigo"
        cmdUpdateEstoque.Parameters.Add("precebido", SqlDbType.Int)
        cmdUpdateEstoque.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdInsertEstoquecc As New SqlCommand
        cmdInsertEstoquecc.Connection = conSQL
        cmdInsertEstoquecc.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values " &
                                         "(@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmdInsertEstoquecc.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmdInsertEstoquecc.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertEstoquecc.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsertEstoquecc.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdInsertEstoquecc.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsertEstoquecc.Parameters.Add("pqtde", SqlDbType.Int)
        cmdInsertEstoquecc.Parameters.Add("pcod_relacao", SqlDbType.Int)

        Dim cmdInsertAtualiza As New SqlCommand
        cmdInsertAtualiza.Connection = conSQL
        cmdInsertAtualiza.CommandText = "insert into modelo_cor_atualiza (loja,cod_modelo_cor,operacao) values (@ploja,@pcod_modelo_cor,@poperacao)"
        cmdInsertAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdInsertAtualiza.Parameters.Add("pcod_modelo_cor", SqlDbType.Int)
        cmdInsertAtualiza.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmdUpdLoja As New SqlCommand
        cmdUpdLoja.Connection = conSQL
        ' Bumps the store's comunica counter once for each notice queued for that store.
        cmdUpdLoja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdUpdLoja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdSelLojas As New SqlCommand
        cmdSelLojas.Connection = conSQL
        cmdSelLojas.CommandText = "select codigo from loja where ativo=1"
        Dim tbLojas As New DataTable("lojas")
        Dim daLojas As SqlDataAdapter

        Dim cmdInsertEvolucao As New SqlCommand
        cmdInsertEvolucao.Connection = conSQL
        cmdInsertEvolucao.CommandText = "insert into evolucaopreco (cod_tipo,cod_modelocor,cod_usuario,dataaltera,precocusto,precovenda) values (3,@pcod_modelocor,@pcod_usuario,@pdataaltera,@pprecocusto,@pprecovenda)"
        cmdInsertEvolucao.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmdInsertEvolucao.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertEvolucao.Parameters.Add("pdataaltera", SqlDbType.SmallDateTime)
        cmdInsertEvolucao.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmdInsertEvolucao.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        Dim gravaevolucao As Boolean
        Dim tbVerificaevolucao = New DataTable("verificaevolucaopreco")
        Dim cmdSelvolucao As New SqlCommand
        cmdSelvolucao.Connection = conSQL
        ' Fetches only the most recent history entry for a model colour, which is what the price
        ' comparison needs.
        cmdSelvolucao.CommandText = "select top 1 precocusto,precovenda from evolucaopreco where cod_modelocor=@pcod_modelocor order by dataaltera desc"
        cmdSelvolucao.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        Dim drModelocorAtual As DataRow
        Dim dataAtual As Date
        Dim precocustoAtual As Single


        ' Every command gets the same transaction, because SqlCommand refuses to run on a
        ' connection that has a pending transaction unless its Transaction is set.
        Try
            abrir_cnSQL(conSQL)
            transacao = conSQL.BeginTransaction
            cmdModelocor.Transaction = transacao
            cmdModelocorUpd.Transaction = transacao
            cmdModelocorupdPRECOVENDA.Transaction = transacao
            cmdModelocorupdPRECOCusto.Transaction = transacao
            cmdInsertCabec.Transaction = transacao
            cmdInsertItens.Transaction = transacao
            cmdSelEstoque.Transaction = transacao
            cmdInsertEstoque.Transaction = transacao
            cmdUpdateEstoque.Transaction = transacao
            cmdInsertEstoquecc.Transaction = transacao
            cmdInsertAtualiza.Transaction = transacao
            cmdUpdLoja.Transaction = transacao
            cmdSelLojas.Transaction = transacao
            cmdInsertEvolucao.Transaction = transacao
            cmdSelvolucao.Transaction = transacao
        Catch ex As Exception
            fechar_cn(conSQL)
            ' Fixed message for a failure while opening the connection or starting the
            ' transaction.
            Return "ERRO DE ABERTURA DE CONEXÃO"
        End Try
        dataAtual = Today
        precocustoAtual = 0
        Try
            ' The active stores are read once, inside the transaction, and each changed sale price
            ' is announced to all of them.
            daLojas = New SqlDataAdapter(cmdSelLojas)
            daLojas.Fill(tbLojas)

            ' Only the first header row is used. An empty tbCabec throws here and ends in the
            ' rollback below.
            dr = tbCabec.Rows(0)
            cmdInsertCabec.Parameters("pcod_loja").Value = dr("cod_loja")
            cmdInsertCabec.Parameters("pcod_lojafeito").Value = dr("cod_lojafeito")
            cmdInsertCabec.Parameters("pcod_usuario").Value = dr("cod_usuario")
            cmdInsertCabec.Parameters("pcod_status").Value = 1
            cmdInsertCabec.Parameters("pdatarecebe").Value = dataAtual
            cmdInsertCabec.Parameters("pqtdtotal").Value = dr("qtdtotal")
            cmdInsertCabec.Parameters("pdtdocumento").Value = dr("dtdocumento")
            cmdInsertCabec.Parameters("pvldocumento").Value = dr("vldocumento")
            cmdInsertCabec.Parameters("pnrdocumento").Value = dr("nrdocumento")
            ' obsmarca is optional in the input; without that column an empty string is stored.
            If tbCabec.Columns.Contains("obsmarca") Then cmdInsertCabec.Parameters("pobsmarca").Value = dr("obsmarca") Else cmdInsertCabec.Parameters("pobsmarca").Value = ""
            ' Takes the code generated by the insert itself, in the same batch and transaction, and
            ' every item and stock movement below is linked to this code.
            cod_cabec = cmdInsertCabec.ExecuteScalar 'código do cabeçalho do pedido

            'salva novos preços de custo e venda
            For i = 0 To tbModeloCor.Rows.Count - 1
                ' First pass: for each model colour, keeps the first receipt date if one is set,
                ' otherwise sets it to today, and always sets the last receipt date to today.
                drModelocorAtual = tbModeloCor.Rows(i)

                cmdModelocor.Parameters("pcodigo").Value = drModelocorAtual("cod_modelocor")
                drModelocor = cmdModelocor.ExecuteReader
                If drModelocor.Read Then
                    If IsDBNull(drModelocor.GetValue(0)) Then
                        dtrecebepri = dataAtual
                    Else
                        dtrecebepri = drModelocor.GetValue(0)
                    End If
                End If
                ' The reader must be closed before the next command runs on the same connection.
                drModelocor.Close()
                cmdModelocorUpd.Parameters("pdtrecebepri").Value = dtrecebepri
                cmdModelocorUpd.Parameters("pdtrecebeult").Value = dataAtual
                cmdModelocorUpd.Parameters("pcodigo").Value = drModelocorAtual("cod_modelocor")
                cmdModelocorUpd.ExecuteNonQuery()


            Next
            ' Second pass, kept apart from the date pass: sale and cost prices are updated only
            ' where the new value differs from the current one.
            For i = 0 To tbModeloCor.Rows.Count - 1
                drModelocorAtual = tbModeloCor.Rows(i)

                'pre venda
                If drModelocorAtual("precovenda") <> drModelocorAtual("novoprecovenda") Then
                    cmdModelocorupdPRECOVENDA.Parameters("pprecovenda").Value = drModelocorAtual("novoprecovenda")
                    cmdModelocorupdPRECOVENDA.Parameters("pprecovendainicial").Value = drModelocorAtual("novoprecovenda")
                    cmdModelocorupdPRECOVENDA.Parameters("pcodigo").Value = drModelocorAtual("cod_modelocor")
                    cmdModelocorupdPRECOVENDA.ExecuteNonQuery()

                    ' A history row is written when none exists yet, or when the latest stored
                    ' sale price differs from the new one after rounding both to two decimals. For
                    ' example, 19.999 against 20.00 rounds to 20.00 on both sides, so no row is
                    ' added, although the price update above has already run.
                    gravaevolucao = False
                    ' The reused table is emptied first, so it holds at most this code's single
                    ' top-1 row.
                    tbVerificaevolucao.Rows.Clear()
                    cmdSelvolucao.Parameters("pcod_modelocor").Value = drModelocorAtual("cod_modelocor")
                    daevolucao = New SqlDataAdapter(cmdSelvolucao)
                    daevolucao.Fill(tbVerificaevolucao)
                    If tbVerificaevolucao.Rows.Count = 0 Then
                        gravaevolucao = True
                    Else
                        If Math.Round(tbVerificaevolucao.Rows(0)("precovenda"), 2) <> Math.Round(drModelocorAtual("novoprecovenda"), 2) Then gravaevolucao = True
                    End If

                    If gravaevolucao Then
                        ' The cost is read from modelo_cor before the cost update further down in
                        ' this pass. The history row therefore stores the cost from before this
                        ' receipt, or 0 when it is NULL or the row is missing.
                        precocustoAtual = 0

                        cmdModelocor.Parameters("pcodigo").Value = drModelocorAtual("cod_modelocor")
                        drModelocor = cmdModelocor.ExecuteReader
                        If drModelocor.Read Then
                            If Not IsDBNull(drModelocor.GetValue(1)) Then precocustoAtual = drModelocor.GetDecimal(1)
                        End If
                        drModelocor.Close()

                        'incluir registro de evolução do preço
                        cmdInsertEvolucao.Parameters("pcod_modelocor").Value = drModelocorAtual("cod_modelocor")
                        cmdInsertEvolucao.Parameters("pcod_usuario").Value = tbCabec.Rows(0)("cod_usuario")
                        cmdInsertEvolucao.Parameters("pdataaltera").Value = Today
                        cmdInsertEvolucao.Parameters("pprecocusto").Value = precocustoAtual
                        cmdInsertEvolucao.Parameters("pprecovenda").Value = drModelocorAtual("novoprecovenda")
                        cmdInsertEvolucao.ExecuteNonQuery()

                    End If

                    ' For every active store, one notice with operation U is queued and the
                    ' store's counter is raised, whether or not history was written. For example,
                    ' 4 stores and 2 changed sale prices give 8 notices, and each counter goes up
                    ' by 2.
                    For j = 0 To tbLojas.Rows.Count - 1
                        cmdInsertAtualiza.Parameters("ploja").Value = tbLojas.Rows(j)("codigo")
                        cmdInsertAtualiza.Parameters("pcod_modelo_cor").Value = drModelocorAtual("cod_modelocor")
                        cmdInsertAtualiza.Parameters("poperacao").Value = "U"
                        cmdInsertAtualiza.ExecuteNonQuery()

                        cmdUpdLoja.Parameters("pcodigo").Value = tbLojas.Rows(j)("codigo")
                        cmdUpdLoja.ExecuteNonQuery()

                    Next
                End If
                'pre custo
                If drModelocorAtual("precocusto") <> drModelocorAtual("novoprecocusto") Then
                    ' A cost change updates only modelo_cor; it writes no history row and queues
                    ' no store notice.
                    cmdModelocorupdPRECOCusto.Parameters("pprecocusto").Value = drModelocorAtual("novoprecocusto")
                    cmdModelocorupdPRECOCusto.Parameters("pcodigo").Value = drModelocorAtual("cod_modelocor")
                    cmdModelocorupdPRECOCusto.ExecuteNonQuery()
                End If



            Next

            ' Third pass: each item is inserted under the new header and then added to the
            ' receiving store's stock.
            For i = 0 To tbItens.Rows.Count - 1
                dr = tbItens.Rows(i)
                cmdInsertItens.Parameters("pcod_cabec").Value = cod_cabec
                cmdInsertItens.Parameters("pcod_produto").Value = dr("cod_produto")
                cmdInsertItens.Parameters("pqtd").Value = dr("qtd")
                cmdInsertItens.ExecuteNonQuery()

                ' Reset for each item. enviado stays True only when no stock row exists for this
                ' store and product.
                enviado = True
                codigo = 0
                cmdSelEstoque.Parameters("pcod_loja").Value = tbCabec.Rows(0)("cod_loja")
                cmdSelEstoque.Parameters("pcod_produto").Value = dr("cod_produto")
                ' Only the first matching stock row is used.
                drEstoque = cmdSelEstoque.ExecuteReader
                If drEstoque.Read Then
                    enviado = False
                    codigo = drEstoque.GetInt32(0)
                End If
                drEstoque.Close()
                ' A new stock row starts at the received quantity; an existing one grows by it.
                ' For example, 5 in stock plus 3 received gives 8.
                If enviado Then
                    cmdInsertEstoque.Parameters("pcod_loja").Value = tbCabec.Rows(0)("cod_loja")
                    cmdInsertEstoque.Parameters("pcod_produto").Value = dr("cod_produto")
                    cmdInsertEstoque.Parameters("pqtde").Value = dr("qtd")
                    cmdInsertEstoque.Parameters("pcod_modelo").Value = dr("cod_modelo")
                    cmdInsertEstoque.ExecuteNonQuery()
                Else
                    cmdUpdateEstoque.Parameters("precebido").Value = dr("qtd")
                    cmdUpdateEstoque.Parameters("pcodigo").Value = codigo
                    cmdUpdateEstoque.ExecuteNonQuery()
                End If

                ' Every item also gets one ledger row, dated today and with type 20, linked to the
                ' new header through cod_relacao.
                cmdInsertEstoquecc.Parameters("pdtmovimento").Value = Today
                cmdInsertEstoquecc.Parameters("pcod_loja").Value = tbCabec.Rows(0)("cod_loja")
                cmdInsertEstoquecc.Parameters("pcod_produto").Value = dr("cod_produto")
                cmdInsertEstoquecc.Parameters("pcod_modelo").Value = dr("cod_modelo")
                cmdInsertEstoquecc.Parameters("pcod_tipo").Value = 20
                cmdInsertEstoquecc.Parameters("pqtde").Value = dr("qtd")
                cmdInsertEstoquecc.Parameters("pcod_relacao").Value = cod_cabec
                cmdInsertEstoquecc.ExecuteNonQuery()

            Next
            ' Committed only after all three passes, so the header, prices, notices and stock are
            ' saved together.
            transacao.Commit()
            fechar_cn(conSQL)

            retorno = ""
        Catch ex As Exception
            ' Any failure after the transaction started undoes everything, including the header
            ' insert.
            transacao.Rollback()
            fechar_cn(conSQL)
            ' Err.Description holds the message of the exception just caught, and it is returned
            ' to the caller as text.
            retorno = Err.Description
        End Try


        Return retorno
    End Function

End Module
End Namespace
