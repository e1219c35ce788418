' Handles server-side data for two areas: paid credit instalments, which can be loaded with their
' customer or have their payment reversed, and defect records, which can be loaded as lookup
' tables, searches and item lists, or saved with their items. Each routine builds its own
' SqlConnection from string_conexao for the given registration number and returns DataSet or
' DataTable objects instead of letting exceptions escape. Read routines let SqlDataAdapter.Fill
' open and close the connection, and they signal failure by emptying the returned tables or
' columns. Write routines open the connection through abrir_cnSQL and run every command in one
' transaction. They report the outcome in a one-row table with mensagem and vf columns and call
' fechar_cn on each exit path.
Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Builds a DataSet with the tables cred_parcelabaixada and clientes, both shaped by
    ''' criar_tabela. Each row of tbListaParcelas supplies a cod_parcela, and one query per code
    ''' joins that instalment to its contract. The customer is then loaded only for the codcli of
    ''' the first instalment row returned.
    ''' </summary>
    Public Function frmCredCarregaParcelasBaixadas(wn_registro As Integer, tbListaParcelas As DataTable) As DataSet
        Dim cn As New SqlClient.SqlConnection
        Dim dt As DataSet
        Dim rw As DataRow
        Dim i As Integer
        Dim adapt As SqlClient.SqlDataAdapter

        cn.ConnectionString = string_conexao(wn_registro)

        dt = New DataSet

        criar_tabela("cred_parcelabaixada", dt, True)
        criar_tabela("clientes", dt, True)

        Dim cmdParcela As New SqlClient.SqlCommand
        cmdParcela.Connection = cn
        ' Both codes are aliased (codigo_parcela, codigo_contrato) so they can share one table,
        ' and the paid amount comes back under the alias valor.
        cmdParcela.CommandText = "select cred_parcela.codigo as codigo_parcela,cred_parcela.descrparcela,cred_parcela.dtpagamento,cred_parcela.vlpago as valor,cred_contrato.codigo as codigo_contrato,cred_contrato.ncontrato, cred_contrato.codcli from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_parcela.codigo=@pcodigo order by cred_parcela.codigo"
        cmdParcela.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdCliente As New SqlClient.SqlCommand
        cmdCliente.Connection = cn
        cmdCliente.CommandText = "select nome,cpf from clientes where codigo=@pcodigo"
        cmdCliente.Parameters.Add("pcodigo", SqlDbType.Int)

        Try
            adapt = New SqlClient.SqlDataAdapter(cmdParcela)
            ' The same adapter and command are reused and only the parameter value changes. Each
            ' Fill appends to the table instead of replacing it, so codes 10 and 11 give two fills
            ' and up to two rows.
            For i = 0 To tbListaParcelas.Rows.Count - 1
                rw = tbListaParcelas.Rows(i)
                cmdParcela.Parameters("pcodigo").Value = rw.Item("cod_parcela")
                adapt.Fill(dt.Tables("cred_parcelabaixada"))
            Next
            ' When no instalment is found, because the input is empty or the codes are unknown,
            ' the customer query is skipped and clientes stays empty.
            If dt.Tables("cred_parcelabaixada").Rows.Count <> 0 Then
                cmdCliente.Parameters("pcodigo").Value = dt.Tables("cred_parcelabaixada").Rows(0).Item("codcli")
                adapt = New SqlClient.SqlDataAdapter(cmdCliente)
                adapt.Fill(dt.Tables("clientes"))
            End If
        Catch e As Exception
            ' On any failure every table is removed, so the caller gets a DataSet with zero tables
            ' instead of partial data.
            dt.Tables.Clear()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Reverses payment on the instalments in tbParcela, read from their codigo column, and then
    ''' updates the contracts listed in tbContrato, all in one transaction. On commit it returns vf
    ''' True with an empty mensagem; otherwise it returns vf False with a message.
    ''' </summary>
    Public Function frmCredEstornarParcelasBaixadas(wn_registro As Integer, tbParcela As DataTable, tbContrato As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")
        dt.Columns.Add("mensagem", GetType(String))
        dt.Columns.Add("vf", GetType(Boolean))
        ' The single result row starts out as a failure, so any early return reports vf False.
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False

        'update de parcela
        Dim cmdParcela As New SqlClient.SqlCommand
        cmdParcela.Connection = cn
        ' Puts the instalment back to codstatus 1 and clears its payment data: date, time and
        ' paying store go to null, and interest and paid amount go to zero.
        cmdParcela.CommandText = "update cred_parcela set codstatus=1,dtpagamento=null,hrpagamento=null,vljuros=0,vlpago=0,codlojapagto=null where codigo=@pcodigo"
        cmdParcela.Parameters.Add("pcodigo", SqlDbType.Int)

        'update de contrato
        Dim cmdContrato As New SqlClient.SqlCommand
        cmdContrato.Connection = cn
        ' Sets the contract to codstatus 2 only when it still has at least one instalment with
        ' codstatus 1. The subquery yields either this contract's own code or nothing, so a
        ' contract with no such instalment is left unchanged.
        cmdContrato.CommandText = "update cred_contrato set codstatus=2 where codigo=@pcodigo and codigo in (select top 1 codcontrato from cred_parcela where codcontrato=@pcodigo and codstatus=1)"
        cmdContrato.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim transacao As SqlClient.SqlTransaction

        Try
            ' The connection has to be open before BeginTransaction, and both commands are
            ' enlisted because SqlClient refuses to run a command without the pending transaction
            ' on that connection.
            Call abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmdParcela.Transaction = transacao
            cmdContrato.Transaction = transacao
        Catch ex As Exception
            ' No transaction exists yet at this point, so the method closes the connection and
            ' returns the connection error straight away.
            Call fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try

        Dim i As Integer
        Dim rw As DataRow
        Try
            i = 0
            For i = 0 To tbParcela.Rows.Count - 1
                rw = tbParcela.Rows(i)
                cmdParcela.Parameters("pcodigo").Value = rw.Item("codigo")
                cmdParcela.ExecuteNonQuery()
            Next

            ' Contract updates run after all instalment updates inside the same transaction, so
            ' the codstatus=1 check sees the instalments just reversed. For example, if contract 7
            ' is listed and its paid instalment was reversed above, the contract gets status 2.
            For i = 0 To tbContrato.Rows.Count - 1
                rw = tbContrato.Rows(i)
                cmdContrato.Parameters("pcodigo").Value = rw.Item("codigo")
                cmdContrato.ExecuteNonQuery()
            Next

            transacao.Commit()

            Call fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                transacao.Rollback()
                Call fechar_cn(cn)
                ' Err.Description holds the message of the exception currently being handled.
                dt.Rows(0).Item("mensagem") = Err.Description
                dt.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                ' This path is reached when Rollback itself throws, for example on a broken
                ' connection, and it reports a generic communication message.
                Call fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try
        End Try

        Return dt
    End Function

    '############################################# DEFEITO #############################################

    Public Function carregar_tabelas_basicas_defeitos_servidor(wn_registro As Integer) As DataSet
        ' Loads the five lookup tables used by the defect screens into one DataSet: analise,
        ' status, pagamento, contato and texto, each taking all columns of its defeito_* source.
        ' The tables are filled in that order.
        Dim cn As New SqlClient.SqlConnection
        Dim dt As DataSet
        Dim adapt As SqlClient.SqlDataAdapter

        cn.ConnectionString = string_conexao(wn_registro)

        dt = New DataSet

        Call criar_tabela("analise", dt, True)
        Call criar_tabela("status", dt, True)
        Call criar_tabela("pagamento", dt, True)
        Call criar_tabela("contato", dt, True)
        Call criar_tabela("texto", dt, True)

        Dim comando_analise As New SqlClient.SqlCommand
        comando_analise.Connection = cn
        comando_analise.CommandText = "select * from defeito_statusanalise"

        Dim comando_status As New SqlClient.SqlCommand
        comando_status.Connection = cn
        comando_status.CommandText = "select * from defeito_status"

        Dim comando_pagamento As New SqlClient.SqlCommand
        comando_pagamento.Connection = cn
        comando_pagamento.CommandText = "select * from defeito_statuspagamento"

        Dim comando_contato As New SqlClient.SqlCommand
        comando_contato.Connection = cn
        comando_contato.CommandText = "select * from defeito_statuscontato"

        Dim comando_texto As New SqlClient.SqlCommand
        comando_texto.Connection = cn
        comando_texto.CommandText = "select * from defeito_texto"

        Try
            adapt = New SqlClient.SqlDataAdapter(comando_analise)
            adapt.Fill(dt.Tables("analise"))

            adapt = New SqlClient.SqlDataAdapter(comando_status)
            adapt.Fill(dt.Tables("status"))

            adapt = New SqlClient.SqlDataAdapter(comando_pagamento)
            adapt.Fill(dt.Tables("pagamento"))

            adapt = New SqlClient.SqlDataAdapter(comando_contato)
            adapt.Fill(dt.Tables("contato"))

            adapt = New SqlClient.SqlDataAdapter(comando_texto)
            adapt.Fill(dt.Tables("texto"))
        Catch e As Exception
            ' If any fill fails, all tables are removed, so the caller receives either all five
            ' tables or none.
            dt.Tables.Clear()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Returns the defeito table, where a left join adds the customer name as nomecliente and
    ''' defects without a customer still appear with a null name. wn_tipobusca picks the filter: 0
    ''' finds one defect by wn_codigo and ignores the store. 1 lists the store's defects with
    ''' cod_status 5, oldest first. 2 lists its 50 newest with status 3 or 4. 3 lists those with
    ''' cod_statuscontato 2.
    ''' </summary>
    Public Function carregar_defeitos_servidor(wn_registro As Integer, wn_codigoloja As Integer, wn_tipobusca As Integer, wn_codigo As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        Dim dt As DataSet
        Dim adapt As SqlClient.SqlDataAdapter

        cn.ConnectionString = string_conexao(wn_registro)

        dt = New DataSet

        Call criar_tabela("defeito", dt, True)

        Dim comando As New SqlClient.SqlCommand
        comando.Connection = cn

        ' Any other wn_tipobusca value leaves CommandText empty, so Fill throws and the catch path
        ' runs.
        Select Case wn_tipobusca
            Case 0
                comando.CommandText = "select defeito.*,clientes.nome as nomecliente FROM defeito left join clientes on defeito.codcliente=clientes.codigo where defeito.codigo=@pcodigo"
                comando.Parameters.Add("pcodigo", SqlDbType.Int)
                comando.Parameters("pcodigo").Value = wn_codigo
            Case 1
                comando.CommandText = "select defeito.*,clientes.nome as nomecliente FROM defeito left join clientes on defeito.codcliente=clientes.codigo where defeito.cod_lojasaida=@pcod_lojasaida and (defeito.cod_status=5) order by defeito.codigo"
                comando.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
                comando.Parameters("pcod_lojasaida").Value = wn_codigoloja
            Case 2
                comando.CommandText = "select top 50 defeito.*,clientes.nome as nomecliente FROM defeito left join clientes on defeito.codcliente=clientes.codigo where defeito.cod_lojasaida=@pcod_lojasaida and (defeito.cod_status=3 or defeito.cod_status=4) order by defeito.codigo desc"
                comando.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
                comando.Parameters("pcod_lojasaida").Value = wn_codigoloja
            Case 3
                comando.CommandText = "select defeito.*,clientes.nome as nomecliente FROM defeito left join clientes on defeito.codcliente=clientes.codigo where defeito.cod_lojasaida=@pcod_lojasaida and (defeito.cod_statuscontato=2) order by defeito.codigo"
                comando.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
                comando.Parameters("pcod_lojasaida").Value = wn_codigoloja
        End Select

        Try
            adapt = New SqlClient.SqlDataAdapter(comando)
            adapt.Fill(dt.Tables("defeito"))
        Catch e As Exception
            ' On failure the columns are cleared, and a defeito table with no columns is the
            ' caller's failure sign.
            dt.Tables("defeito").Columns.Clear()
        End Try

        Return dt.Tables("defeito")
    End Function

    ''' <summary>
    ''' Loads the items of one defect into defeito_incluir, joining product, model colour, model,
    ''' size and brand to supply barcode, own code, descriptions and sale price. A defect with no
    ''' items yields an empty table, and a failure yields a table with no columns.
    ''' </summary>
    Public Function carregar_itens_defeito_servidor(wn_registro As Integer, wn_coddefeito As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim dt As DataSet
        Dim adapt As SqlClient.SqlDataAdapter

        cn.ConnectionString = string_conexao(wn_registro)

        dt = New DataSet

        Call criar_tabela("defeito_incluir", dt, True)

        Dim comando As New SqlClient.SqlCommand
        comando.Connection = cn
        ' seq uses the same ordering as the final ORDER BY, so three items come back numbered 1, 2
        ' and 3 in model and colour order.
        comando.CommandText = "select ROW_NUMBER() OVER (ORDER BY modelo.descricao,cor_aux) AS seq,defeito_item.codigo as codigo_item,produto.codbarras,produto.codproprio,modelo.codigo as cod_modelo,modelo.descricao as descricao_modelo,modelo_cor.cor_aux,modelo_cor.precovenda,tamanho.descricao as descricao_tamanho,produto.codigo as cod_produto,defeito_item.qtde,marca.descricao as descricao_marca from defeito_item inner join produto on defeito_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join marca on modelo.cod_marca=marca.codigo where defeito_item.cod_defeito=@pcod_defeito order by descricao_modelo,cor_aux"
        comando.Parameters.Add("pcod_defeito", SqlDbType.Int)
        comando.Parameters("pcod_defeito").Value = wn_coddefeito

        Try
            adapt = New SqlClient.SqlDataAdapter(comando)
            adapt.Fill(dt.Tables("defeito_incluir"))
        Catch e As Exception
            dt.Tables("defeito_incluir").Columns.Clear()
        End Try

        Return dt.Tables("defeito_incluir")
    End Function

    ''' <summary>
    ''' Saves a defect and its items in one transaction. A wc_operacao of "I" inserts a new header
    ''' for store wn_lojaorigem; any other value treats wn_codigodefeito as an existing defect and
    ''' replaces all of its items. Items come from the cod_produto and qtde columns of tb. The
    ''' result row carries mensagem, codigo (the defect's code) and vf.
    ''' </summary>
    Public Function efetivar_defeito_servidor(wn_registro As Integer, wc_operacao As String, wn_codigodefeito As Integer, wn_codigousuario As Integer, wn_lojaorigem As Integer, wc_motivo As String, tb As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")
        dt.Columns.Add("mensagem", GetType(String))
        dt.Columns.Add("codigo", GetType(Integer))
        dt.Columns.Add("vf", GetType(Boolean))
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("codigo") = 0
        dt.Rows(0).Item("vf") = False

        ' Today is only an initial value; it is replaced by the server clock, which is read inside
        ' the transaction.
        Dim dtemissao_defeito As Date = Today
        Dim hremissao_defeito As String

        Dim cmd_data_hora As New SqlClient.SqlCommand
        cmd_data_hora.Connection = cn
        cmd_data_hora.CommandText = "select getdate()"
        Dim cmd_proximo As New SqlClient.SqlCommand
        cmd_proximo.Connection = cn
        ' Recovers the code of a newly inserted header as the highest codigo with cod_status 5 for
        ' this store. The insert sets status 5 in the same transaction, so the new row is visible
        ' to this query.
        cmd_proximo.CommandText = "select top 1 codigo from defeito where cod_lojasaida=@pcod_lojasaida and cod_status=5 order by codigo desc"
        cmd_proximo.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        cmd_proximo.Parameters("pcod_lojasaida").Value = wn_lojaorigem

        Dim cmd_insert As New SqlClient.SqlCommand
        cmd_insert.Connection = cn
        cmd_insert.CommandText = "insert into defeito (dtemissao,usuario_emissao,cod_lojasaida,cod_status,cod_origem,usuario_saida,dtsaida,analisecliente,motivo,valorcredito) values (@pdtemissao,@pusuario_emissao,@pcod_lojasaida,@pcod_status,@pcod_origem,@pusuario_saida,@pdtsaida,0,@pmotivo,0)"
        cmd_insert.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmd_insert.Parameters.Add("pusuario_emissao", SqlDbType.Int)
        cmd_insert.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        cmd_insert.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd_insert.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmd_insert.Parameters.Add("pusuario_saida", SqlDbType.Int)
        cmd_insert.Parameters.Add("pdtsaida", SqlDbType.Date)
        cmd_insert.Parameters.Add("pmotivo", SqlDbType.VarChar)
        cmd_insert.Parameters("pusuario_emissao").Value = wn_codigousuario
        cmd_insert.Parameters("pcod_lojasaida").Value = wn_lojaorigem
        ' A new header starts with cod_status 5 and cod_origem 2, and the same user is recorded as
        ' emitter and as exit user. The SQL fixes analisecliente and valorcredito at 0.
        cmd_insert.Parameters("pcod_status").Value = 5
        cmd_insert.Parameters("pcod_origem").Value = 2
        cmd_insert.Parameters("pusuario_saida").Value = wn_codigousuario
        cmd_insert.Parameters("pmotivo").Value = wc_motivo

        'limpa os itens antes de gravar
        Dim cmd_delete_item As New SqlClient.SqlCommand
        cmd_delete_item.Connection = cn
        cmd_delete_item.CommandText = "delete from defeito_item where cod_defeito=@pcod_defeito"
        cmd_delete_item.Parameters.Add("pcod_defeito", SqlDbType.Int)

        Dim cmd_insert_item As New SqlClient.SqlCommand
        cmd_insert_item.Connection = cn
        cmd_insert_item.CommandText = "insert into defeito_item (cod_defeito,cod_produto,qtde,cod_status) values (@pcod_defeito,@pcod_produto,@pqtde,@pcod_status)"
        cmd_insert_item.Parameters.Add("pcod_defeito", SqlDbType.Int)
        cmd_insert_item.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmd_insert_item.Parameters.Add("pqtde", SqlDbType.Int)
        cmd_insert_item.Parameters.Add("pcod_status", SqlDbType.Int)

        Dim transacao As SqlClient.SqlTransaction

        Try
            ' All five commands must be enlisted in the transaction before any of them runs on the
            ' open connection.
            Call abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmd_data_hora.Transaction = transacao
            cmd_proximo.Transaction = transacao
            cmd_insert.Transaction = transacao
            cmd_delete_item.Transaction = transacao
            cmd_insert_item.Transaction = transacao
        Catch ex As Exception
            Call fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("codigo") = 0
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try

        Dim codigo As Integer = 0

        Try
            'data e hora de emissão
            dtemissao_defeito = cmd_data_hora.ExecuteScalar()
            ' The hour and minute of the server time each go through strzeron with width 2 and are
            ' joined with a colon. data_sem_hora then reduces the value to the date that fills
            ' both dtemissao and dtsaida.
            hremissao_defeito = strzeron(Hour(dtemissao_defeito), 2) & ":" & strzeron(Minute(dtemissao_defeito), 2)
            dtemissao_defeito = data_sem_hora(dtemissao_defeito)

            If wc_operacao = "I" Then
                cmd_insert.Parameters("pdtemissao").Value = dtemissao_defeito
                cmd_insert.Parameters("pdtsaida").Value = dtemissao_defeito
                cmd_insert.ExecuteNonQuery()
                'busca o código inserido
                codigo = cmd_proximo.ExecuteScalar()
            Else
                codigo = wn_codigodefeito
                ' On the edit path the existing items are deleted first, so the loop below writes
                ' the full item list instead of adding to it. Header fields such as motivo are not
                ' touched on this path.
                cmd_delete_item.Parameters("pcod_defeito").Value = codigo
                cmd_delete_item.ExecuteNonQuery()
            End If

            'insert dos itens
            cmd_insert_item.Parameters("pcod_defeito").Value = codigo
            Dim i As Integer
            Dim rw As DataRow
            For i = 0 To tb.Rows.Count - 1
                rw = tb.Rows(i)

                ' Rows with qtde 0 are skipped, so on an edit they drop out, since the delete has
                ' already cleared them. Rows with quantities 2 and 0 leave one item.
                If rw.Item("qtde") <> 0 Then
                    cmd_insert_item.Parameters("pcod_produto").Value = rw.Item("cod_produto")
                    cmd_insert_item.Parameters("pqtde").Value = rw.Item("qtde")
                    cmd_insert_item.Parameters("pcod_status").Value = 5
                    cmd_insert_item.ExecuteNonQuery()
                End If
            Next

            ' codigo is copied into the result only after the commit, so every failure path
            ' reports codigo 0.
            transacao.Commit()
            Call fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("codigo") = codigo
            dt.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                ' Rollback undoes the header insert or the item delete along with any item
                ' inserts. If Rollback throws, the generic communication message is returned
                ' instead of ex.Message.
                transacao.Rollback()
                Call fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = ex.Message
                dt.Rows(0).Item("codigo") = 0
                dt.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("codigo") = 0
                dt.Rows(0).Item("vf") = False
            End Try
        End Try

        Return dt
    End Function

End Module
End Namespace
