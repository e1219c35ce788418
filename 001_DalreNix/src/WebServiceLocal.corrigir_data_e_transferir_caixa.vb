' Changes dates on sales and cash operations and moves them to another caixa and estacao. It also
' answers whether a sale date still falls inside a store's allowed window for a transfer, a
' cancellation or a change. Each public function builds its own connection from
' string_conexao(wn_registro) and enlists every command in one transaction. It reads the date from
' the server with getdate() rather than the calling machine. The two batch functions walk a
' DataTable row by row: they update venda_cabec or caixa_operacoes, optionally write to logs, and
' always update venda_financeiro. Failure is reported as False, or as a table with no columns,
' instead of an exception.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal


    ''' <summary>
    ''' Gives every record listed in tbCorrigirData the date wd_datanova. Each row must supply
    ''' cod_vendatipo and chaveretaguarda. It returns True only after the whole batch commits. Any
    ''' error on any row rolls back every row already processed, and the function then returns
    ''' False. An empty table updates nothing, still commits, and returns True.
    ''' </summary>
    Public Function corrigir_data_multiplos(ByVal wn_registro As Integer,
                                            ByVal wn_codigoloja As Integer,
                                            ByVal wn_codigousuario As Integer,
                                            ByVal wd_datanova As Date,
                                            ByVal tbCorrigirData As DataTable) As Boolean

        Dim cn As New SqlClient.SqlConnection
        ' The target database is chosen by wn_registro, and each call opens its own connection, so
        ' nothing is shared between calls.
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As Boolean = True
        Dim tipo As Integer
        ' Today is only a placeholder; the value is replaced by the server timestamp before
        ' anything uses it.
        Dim data As Date = Today
        Dim hora As String
        Dim linha As Integer
        ' These two flags come from logs_tipo.ativo, one per branch, and decide whether that
        ' branch writes a row to logs.
        Dim gravalog As Boolean = False
        Dim gravatransferidos As Boolean = False

        Dim cmdLeServidorDataHora As New SqlClient.SqlCommand
        cmdLeServidorDataHora.Connection = cn
        cmdLeServidorDataHora.CommandText = "select getdate()"

        Dim cmdUpdateVendaCabec As New SqlClient.SqlCommand
        cmdUpdateVendaCabec.Connection = cn
        cmdUpdateVendaCabec.CommandText = "update venda_cabec set dtvenda=@pdtvenda where codigo=@pcodigo"
        cmdUpdateVendaCabec.Parameters.Add("pdtvenda", SqlDbType.Date)
        cmdUpdateVendaCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The new date is the same for every row, so it is bound once here; inside the loop only
        ' pcodigo changes.
        cmdUpdateVendaCabec.Parameters("pdtvenda").Value = wd_datanova

        Dim cmdUpdateCaixaOperacoes As New SqlClient.SqlCommand
        cmdUpdateCaixaOperacoes.Connection = cn
        cmdUpdateCaixaOperacoes.CommandText = "update caixa_operacoes set dtoperacao=@pdtoperacao where codigo=@pcodigo"
        cmdUpdateCaixaOperacoes.Parameters.Add("pdtoperacao", SqlDbType.Date)
        cmdUpdateCaixaOperacoes.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdateCaixaOperacoes.Parameters("pdtoperacao").Value = wd_datanova

        Dim cmdUpdateVendaFinanceiro As New SqlClient.SqlCommand
        cmdUpdateVendaFinanceiro.Connection = cn
        ' Financial entries are matched on both the record key and its cod_vendatipo, so every
        ' entry of that key and type gets the new date.
        cmdUpdateVendaFinanceiro.CommandText = "update venda_financeiro set data=@pdata where cod_origem=@pcod_origem and cod_tipo=@pcod_tipo"
        cmdUpdateVendaFinanceiro.Parameters.Add("pdata", SqlDbType.Date)
        cmdUpdateVendaFinanceiro.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdUpdateVendaFinanceiro.Parameters.Add("pcod_tipo", SqlDbType.Int)

        Dim cmdGravarLog As New SqlClient.SqlCommand
        cmdGravarLog.Connection = cn
        ' One insert command serves both log types; every parameter is overwritten before each
        ' execution, so values from the previous row never leak through.
        cmdGravarLog.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cmdGravarLog.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdGravarLog.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdGravarLog.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdGravarLog.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdGravarLog.Parameters.Add("pdata", SqlDbType.Date)
        cmdGravarLog.Parameters.Add("phora", SqlDbType.VarChar)
        cmdGravarLog.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cmdGravarLog.Parameters.Add("pchave", SqlDbType.Int)

        Dim cmdLogAtivo As New SqlClient.SqlCommand
        cmdLogAtivo.Connection = cn
        cmdLogAtivo.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cmdLogAtivo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlClient.SqlTransaction

        ' Opening the connection and starting the transaction sit in their own Try, so a failure
        ' here returns False without a rollback, because no transaction exists yet.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            ' Every command must carry tr: SqlClient refuses to run a command on a connection with
            ' a pending local transaction unless the command is enlisted in it.
            cmdLeServidorDataHora.Transaction = tr
            cmdUpdateVendaCabec.Transaction = tr
            cmdUpdateCaixaOperacoes.Transaction = tr
            cmdUpdateVendaFinanceiro.Transaction = tr
            cmdGravarLog.Transaction = tr
            cmdLogAtivo.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try

        Try
            data = cmdLeServidorDataHora.ExecuteScalar
            ' hora is built from the full server timestamp before data is passed through
            ' data_sem_hora, so the time of day is taken before data changes.
            hora = strzeron(Hour(data), 2) & ":" & strzeron(Minute(data), 2)
            data = data_sem_hora(data)

            cmdLogAtivo.Parameters("pcodigo").Value = 507
            ' If logs_tipo has no row for this code, ExecuteScalar returns Nothing, which converts
            ' to False, and that branch writes no log.
            gravalog = cmdLogAtivo.ExecuteScalar

            cmdLogAtivo.Parameters("pcodigo").Value = 57
            gravatransferidos = cmdLogAtivo.ExecuteScalar

            ' All rows share tr, so the batch is all or nothing: an exception on row 5 undoes rows
            ' 0 to 4 as well.
            For linha = 0 To tbCorrigirData.Rows.Count - 1          'LOOP PARA AS LINHAS DO DATATABLE
                With tbCorrigirData.Rows(linha)
                    ' The branch depends only on cod_vendatipo. For example, a row with 2 updates
                    ' venda_cabec and a row with 4 updates caixa_operacoes.
                    If .Item("cod_vendatipo") <= 3 Then             'VÁLIDO APENAS PARA OS TIPOS DE VENDAS

                        'ATUALIZA A TABELA VENDA_CABEC
                        cmdUpdateVendaCabec.Parameters("pcodigo").Value = .Item("chaveretaguarda")
                        ' A key with no matching row updates zero rows without raising, so that
                        ' row is silently skipped while the batch still commits.
                        cmdUpdateVendaCabec.ExecuteNonQuery()

                        tipo = 507
                        If gravalog = True Then
                            cmdGravarLog.Parameters("pcod_tipo").Value = tipo
                            cmdGravarLog.Parameters("pcod_origem").Value = 5            'VENDA
                            cmdGravarLog.Parameters("pcod_loja").Value = wn_codigoloja
                            cmdGravarLog.Parameters("pcod_usuario").Value = wn_codigousuario
                            cmdGravarLog.Parameters("pdata").Value = data
                            cmdGravarLog.Parameters("phora").Value = hora
                            ' The same chaveretaguarda fills both ndocumento (VarChar) and chave
                            ' (Int).
                            cmdGravarLog.Parameters("pndocumento").Value = .Item("chaveretaguarda")
                            cmdGravarLog.Parameters("pchave").Value = .Item("chaveretaguarda")
                            cmdGravarLog.ExecuteNonQuery()
                        End If
                    Else

                        'ATUALIZA A TABELA CAIXA_OPERACOES
                        cmdUpdateCaixaOperacoes.Parameters("pcodigo").Value = .Item("chaveretaguarda")
                        ' Operation rows keep their date in dtoperacao instead of dtvenda.
                        cmdUpdateCaixaOperacoes.ExecuteNonQuery()

                        tipo = 57
                        ' This branch logs under tipo 57 only when the flag read for code 57 is
                        ' True; the row update above happens whatever the flag.
                        If gravatransferidos = True Then
                            cmdGravarLog.Parameters("pcod_tipo").Value = tipo
                            cmdGravarLog.Parameters("pcod_origem").Value = 5            'VENDA
                            cmdGravarLog.Parameters("pcod_loja").Value = wn_codigoloja
                            cmdGravarLog.Parameters("pcod_usuario").Value = wn_codigousuario
                            cmdGravarLog.Parameters("pdata").Value = data
                            cmdGravarLog.Parameters("phora").Value = hora
                            cmdGravarLog.Parameters("pndocumento").Value = .Item("chaveretaguarda")
                            cmdGravarLog.Parameters("pchave").Value = .Item("chaveretaguarda")
                            cmdGravarLog.ExecuteNonQuery()
                        End If
                    End If

                    ' This runs for every row after either branch, so the financial entries always
                    ' follow the new date of their header or operation.
                    cmdUpdateVendaFinanceiro.Parameters("pdata").Value = wd_datanova
                    cmdUpdateVendaFinanceiro.Parameters("pcod_origem").Value = .Item("chaveretaguarda")
                    cmdUpdateVendaFinanceiro.Parameters("pcod_tipo").Value = .Item("cod_vendatipo")
                    cmdUpdateVendaFinanceiro.ExecuteNonQuery()


                End With
            Next

            ' The commit comes only after the loop finishes; the connection is closed on both the
            ' success path and the failure path.
            tr.Commit()
            fechar_cn(cn)
            retorno = True

        Catch ex As Exception
            tr.Rollback()
            fechar_cn(cn)
            retorno = False
        End Try

        Return retorno

    End Function
    ''' <summary>
    ''' Returns True when wd_datavenda is still within loja.dias_transferircaixa days of the server
    ''' date. It returns False when it is not, and also on any error.
    ''' </summary>
    Public Function liberar_transferircaixa(ByVal wn_registro As Integer,
                                            ByVal wn_codigoloja As Integer,
                                            ByVal wd_datavenda As Date) As Boolean

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim data As Date = Today
        Dim dias_alteracao As Integer = 0
        Dim retorno As Boolean = False

        Dim cmdLeServidorDataHora As New SqlClient.SqlCommand
        cmdLeServidorDataHora.Connection = cn
        cmdLeServidorDataHora.CommandText = "select getdate()"


        Dim cmdLecodigousuario1 As New SqlClient.SqlCommand
        cmdLecodigousuario1.Connection = cn
        ' Despite the command's name, the query reads the store's dias_transferircaixa column; if
        ' no loja row matches, Nothing converts to 0.
        cmdLecodigousuario1.CommandText = "select dias_transferircaixa from loja where codigo=@pcodigo"
        cmdLecodigousuario1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdLecodigousuario1.Parameters("pcodigo").Value = wn_codigoloja

        Dim tr As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            ' The transaction wraps only reads here; the commit just ends it.
            tr = cn.BeginTransaction()
            cmdLeServidorDataHora.Transaction = tr
            cmdLecodigousuario1.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try


        Try
            data = cmdLeServidorDataHora.ExecuteScalar
            data = data_sem_hora(data)
            dias_alteracao = cmdLecodigousuario1.ExecuteScalar

            ' DateDiff counts days from the sale date to the server date. With dias 3 and a sale
            ' on the 10th, the server date 12th gives 2 > 2, which is false, so the check returns
            ' True. The 13th gives 3 > 2, so it returns False. With dias 0, only sale dates after
            ' the server date pass.
            If DateDiff(DateInterval.Day, wd_datavenda, data) > (dias_alteracao - 1) Then
                retorno = False
            Else
                retorno = True
            End If

            tr.Commit()
            fechar_cn(cn)

        Catch ex As Exception
            tr.Rollback()
            fechar_cn(cn)
            retorno = False
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Moves every listed record to caixa wn_chavecaixa and estacao wc_estacao. Each record also
    ''' gets the date in its own row's dataoperacao column. Rows must supply cod_vendatipo,
    ''' chaveretaguarda and dataoperacao. As in corrigir_data_multiplos, the batch is one
    ''' transaction, and it returns False after a full rollback on any error.
    ''' </summary>
    Public Function transferir_caixa_multiplos(ByVal wn_registro As Integer,
                                               ByVal wn_codigoloja As Integer,
                                               ByVal wn_codigousuario As Integer,
                                               ByVal wn_chavecaixa As Integer,
                                               ByVal wc_estacao As String,
                                               ByVal tbTransferirCaixa As DataTable) As Boolean

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As Boolean = True
        Dim tipo As Integer
        Dim data As Date = Today
        Dim hora As String
        Dim linha As Integer
        Dim observacao As String = ""
        Dim pedidoloja As Integer = 0
        Dim gravalog As Boolean = False
        Dim gravatransferidos As Boolean = False

        Dim cmdLeServidorDataHora As New SqlClient.SqlCommand
        cmdLeServidorDataHora.Connection = cn
        cmdLeServidorDataHora.CommandText = "select getdate()"

        Dim cmdUpdateVendaCabec As New SqlClient.SqlCommand
        cmdUpdateVendaCabec.Connection = cn
        cmdUpdateVendaCabec.CommandText = "update venda_cabec set cod_caixa=@pcod_caixa,estacao=@pestacao,dtvenda=@pdtvenda where codigo=@pcodigo"
        cmdUpdateVendaCabec.Parameters.Add("pcod_caixa", SqlDbType.Int)
        cmdUpdateVendaCabec.Parameters.Add("pestacao", SqlDbType.VarChar)
        cmdUpdateVendaCabec.Parameters.Add("pdtvenda", SqlDbType.Date)
        cmdUpdateVendaCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The target caixa and estacao are fixed for the whole batch, so they are bound once; the
        ' date and key are set per row.
        cmdUpdateVendaCabec.Parameters("pcod_caixa").Value = wn_chavecaixa
        cmdUpdateVendaCabec.Parameters("pestacao").Value = wc_estacao

        Dim cmdUpdateCaixaOperacoes As New SqlClient.SqlCommand
        cmdUpdateCaixaOperacoes.Connection = cn
        cmdUpdateCaixaOperacoes.CommandText = "update caixa_operacoes set cod_caixa=@pcod_caixa,estacao=@pestacao,dtoperacao=@pdtoperacao where codigo=@pcodigo"
        cmdUpdateCaixaOperacoes.Parameters.Add("pcod_caixa", SqlDbType.Int)
        cmdUpdateCaixaOperacoes.Parameters.Add("pestacao", SqlDbType.VarChar)
        cmdUpdateCaixaOperacoes.Parameters.Add("pdtoperacao", SqlDbType.Date)
        cmdUpdateCaixaOperacoes.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdateCaixaOperacoes.Parameters("pcod_caixa").Value = wn_chavecaixa
        cmdUpdateCaixaOperacoes.Parameters("pestacao").Value = wc_estacao

        Dim cmdUpdateVendaFinanceiro As New SqlClient.SqlCommand
        cmdUpdateVendaFinanceiro.Connection = cn
        cmdUpdateVendaFinanceiro.CommandText = "update venda_financeiro set data=@pdata where cod_origem=@pcod_origem and cod_tipo=@pcod_tipo"
        cmdUpdateVendaFinanceiro.Parameters.Add("pdata", SqlDbType.Date)
        cmdUpdateVendaFinanceiro.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdUpdateVendaFinanceiro.Parameters.Add("pcod_tipo", SqlDbType.Int)

        Dim cmdLePedidoLoja As New SqlClient.SqlCommand
        cmdLePedidoLoja.Connection = cn
        ' The pedido number is read only for the sales log observation and feeds nothing else.
        cmdLePedidoLoja.CommandText = "select pedido from venda_cabec where codigo=@pcodigo"
        cmdLePedidoLoja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdGravarLog As New SqlClient.SqlCommand
        cmdGravarLog.Connection = cn
        ' Unlike the insert in corrigir_data_multiplos, this one also fills obs.
        cmdGravarLog.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave,obs) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave,@pobs)"
        cmdGravarLog.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdGravarLog.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdGravarLog.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdGravarLog.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdGravarLog.Parameters.Add("pdata", SqlDbType.Date)
        cmdGravarLog.Parameters.Add("phora", SqlDbType.VarChar)
        cmdGravarLog.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cmdGravarLog.Parameters.Add("pchave", SqlDbType.Int)
        cmdGravarLog.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cmdLogAtivo As New SqlClient.SqlCommand
        cmdLogAtivo.Connection = cn
        cmdLogAtivo.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cmdLogAtivo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmdLeServidorDataHora.Transaction = tr
            cmdUpdateVendaCabec.Transaction = tr
            cmdUpdateCaixaOperacoes.Transaction = tr
            cmdUpdateVendaFinanceiro.Transaction = tr
            cmdLePedidoLoja.Transaction = tr
            cmdGravarLog.Transaction = tr
            cmdLogAtivo.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try

        Try
            data = cmdLeServidorDataHora.ExecuteScalar
            hora = strzeron(Hour(data), 2) & ":" & strzeron(Minute(data), 2)
            data = data_sem_hora(data)

            cmdLogAtivo.Parameters("pcodigo").Value = 508
            ' Log codes 508 and 58 are checked once per call, so a change to logs_tipo made
            ' mid-batch is not picked up.
            gravalog = cmdLogAtivo.ExecuteScalar

            cmdLogAtivo.Parameters("pcodigo").Value = 58
            gravatransferidos = cmdLogAtivo.ExecuteScalar

            For linha = 0 To tbTransferirCaixa.Rows.Count - 1          'LOOP PARA AS LINHAS DO DATATABLE
                With tbTransferirCaixa.Rows(linha)
                    If .Item("cod_vendatipo") <= 3 Then             'VÁLIDO APENAS PARA OS TIPOS DE VENDAS

                        'ATUALIZA A TABELA VENDA_CABEC
                        cmdUpdateVendaCabec.Parameters("pdtvenda").Value = .Item("dataoperacao")
                        cmdUpdateVendaCabec.Parameters("pcodigo").Value = .Item("chaveretaguarda")
                        cmdUpdateVendaCabec.ExecuteNonQuery()

                        tipo = 508
                        If gravalog = True Then
                            'LE CODIGO DO PEDIDO DE VENDA
                            cmdLePedidoLoja.Parameters("pcodigo").Value = .Item("chaveretaguarda")
                            ' The pedido is read on the same connection and transaction, after
                            ' this row's update, which does not touch the pedido column.
                            pedidoloja = cmdLePedidoLoja.ExecuteScalar

                            ' For pedido 1234 the stored obs reads "PEDIDO DE VENDA DA LOJA:
                            ' 1234".
                            observacao = "PEDIDO DE VENDA DA LOJA: " & pedidoloja.ToString

                            cmdGravarLog.Parameters("pcod_tipo").Value = tipo
                            cmdGravarLog.Parameters("pcod_origem").Value = 5            'VENDA
                            cmdGravarLog.Parameters("pcod_loja").Value = wn_codigoloja
                            cmdGravarLog.Parameters("pcod_usuario").Value = wn_codigousuario
                            cmdGravarLog.Parameters("pdata").Value = data
                            cmdGravarLog.Parameters("phora").Value = hora
                            cmdGravarLog.Parameters("pndocumento").Value = .Item("chaveretaguarda")
                            cmdGravarLog.Parameters("pchave").Value = .Item("chaveretaguarda")
                            cmdGravarLog.Parameters("pobs").Value = observacao
                            cmdGravarLog.ExecuteNonQuery()
                        End If
                    Else

                        'ATUALIZA A TABELA CAIXA_OPERACOES
                        cmdUpdateCaixaOperacoes.Parameters("pdtoperacao").Value = .Item("dataoperacao")
                        cmdUpdateCaixaOperacoes.Parameters("pcodigo").Value = .Item("chaveretaguarda")
                        cmdUpdateCaixaOperacoes.ExecuteNonQuery()

                        tipo = 58
                        If gravatransferidos = True Then
                            cmdGravarLog.Parameters("pcod_tipo").Value = tipo
                            cmdGravarLog.Parameters("pcod_origem").Value = 5            'VENDA
                            cmdGravarLog.Parameters("pcod_loja").Value = wn_codigoloja
                            cmdGravarLog.Parameters("pcod_usuario").Value = wn_codigousuario
                            cmdGravarLog.Parameters("pdata").Value = data
                            cmdGravarLog.Parameters("phora").Value = hora
                            cmdGravarLog.Parameters("pndocumento").Value = .Item("chaveretaguarda")
                            cmdGravarLog.Parameters("pchave").Value = .Item("chaveretaguarda")
                            ' obs is reset because cmdGravarLog is shared; without this, an
                            ' operation log would repeat the previous sale's pedido observation.
                            cmdGravarLog.Parameters("pobs").Value = ""
                            cmdGravarLog.ExecuteNonQuery()
                        End If
                    End If

                    ' Financial entries take the same per-row dataoperacao as the header or
                    ' operation they belong to.
                    cmdUpdateVendaFinanceiro.Parameters("pdata").Value = .Item("dataoperacao")
                    cmdUpdateVendaFinanceiro.Parameters("pcod_origem").Value = .Item("chaveretaguarda")
                    cmdUpdateVendaFinanceiro.Parameters("pcod_tipo").Value = .Item("cod_vendatipo")
                    cmdUpdateVendaFinanceiro.ExecuteNonQuery()


                End With
            Next

            tr.Commit()
            fechar_cn(cn)
            retorno = True

        Catch ex As Exception
            tr.Rollback()
            fechar_cn(cn)
            retorno = False
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Same window rule as liberar_transferircaixa, but the limit is read from
    ''' loja.dias_cancelamento; it returns False on any error.
    ''' </summary>
    Public Function liberar_cancelamento(ByVal wn_registro As Integer,
                                         ByVal wn_codigoloja As Integer,
                                         ByVal wd_datavenda As Date) As Boolean

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim data As Date = Today
        Dim dias_alteracao As Integer = 0
        Dim retorno As Boolean = False

        Dim cmdLeServidorDataHora As New SqlClient.SqlCommand
        cmdLeServidorDataHora.Connection = cn
        cmdLeServidorDataHora.CommandText = "select getdate()"


        Dim cmdLecodigousuario1 As New SqlClient.SqlCommand
        cmdLecodigousuario1.Connection = cn
        cmdLecodigousuario1.CommandText = "select dias_cancelamento from loja where codigo=@pcodigo"
        cmdLecodigousuario1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdLecodigousuario1.Parameters("pcodigo").Value = wn_codigoloja

        Dim tr As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmdLeServidorDataHora.Transaction = tr
            cmdLecodigousuario1.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try


        Try
            data = cmdLeServidorDataHora.ExecuteScalar
            data = data_sem_hora(data)
            dias_alteracao = cmdLecodigousuario1.ExecuteScalar

            Dim ndiasretorno As Integer = DateDiff(DateInterval.Day, wd_datavenda, data)


            ' Example: with dias_cancelamento 1, only a sale dated on the server date itself
            ' (difference 0) or later passes; yesterday's sale gives 1 > 0 and is refused.
            If DateDiff(DateInterval.Day, wd_datavenda, data) > (dias_alteracao - 1) Then
                retorno = False
            Else
                retorno = True
            End If

            tr.Commit()
            fechar_cn(cn)

        Catch ex As Exception
            tr.Rollback()
            fechar_cn(cn)
            retorno = False
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Returns a one-row table with three flags: conciliado, liberado and permitetrocadinheiro.
    ''' liberado uses the same day window as the other checks, here against loja.dias_alteracao.
    ''' conciliado comes from the highest cod_statusconcilia of the entries matching wn_codorigem
    ''' and wn_codtipo. On failure the table comes back with no columns, which callers can tell
    ''' apart from a valid row that is all False.
    ''' </summary>
    Public Function liberar_alteracao_restricao_dinheiro(ByVal wn_registro As Integer,
                                                         ByVal wn_codigoloja As Integer,
                                                         ByVal wd_datavenda As Date,
                                                         ByVal wn_codorigem As Integer,
                                                         ByVal wn_codtipo As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim data As Date = Today
        Dim dias_alteracao As Integer = 0
        Dim permitetrocadinheiro As Boolean = False
        Dim status As Integer
        Dim retorno As New DataTable("retorno")

        retorno.Columns.Add("conciliado", GetType(Boolean))
        retorno.Columns.Add("liberado", GetType(Boolean))
        retorno.Columns.Add("permitetrocadinheiro", GetType(Boolean))
        ' All three flags start False, so any value not set by a later step stays False.
        retorno.Rows.Add()
        retorno.Rows(0).Item("conciliado") = False
        retorno.Rows(0).Item("liberado") = False
        retorno.Rows(0).Item("permitetrocadinheiro") = False

        Dim cmdLeServidorData As New SqlClient.SqlCommand
        cmdLeServidorData.Connection = cn
        cmdLeServidorData.CommandText = "select getdate()"

        Dim cmdLeDadosLoja As New SqlClient.SqlCommand
        cmdLeDadosLoja.Connection = cn
        ' Both store settings come from one query, read through a reader below.
        cmdLeDadosLoja.CommandText = "select dias_alteracao,permitetrocadinheiro from loja where codigo=@pcodigo"
        cmdLeDadosLoja.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdLeDadosLoja.Parameters("pcodigo").Value = wn_codigoloja

        Dim cmdLeStatusConciliacao As New SqlClient.SqlCommand
        cmdLeStatusConciliacao.Connection = cn
        ' Ordering descending with top 1 yields the highest status among all matching entries.
        cmdLeStatusConciliacao.CommandText = "select top 1 cod_statusconcilia from venda_financeiro where cod_origem=@pcod_origem and cod_tipo=@pcod_tipo order by cod_statusconcilia desc"
        cmdLeStatusConciliacao.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdLeStatusConciliacao.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdLeStatusConciliacao.Parameters("pcod_origem").Value = wn_codorigem
        cmdLeStatusConciliacao.Parameters("pcod_tipo").Value = wn_codtipo

        Dim tr As SqlClient.SqlTransaction
        ' rst is declared outside the Try so the Catch can close it if it is still open.
        Dim rst As SqlClient.SqlDataReader

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmdLeServidorData.Transaction = tr
            cmdLeDadosLoja.Transaction = tr
            cmdLeStatusConciliacao.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            ' A connection failure clears the columns, leaving the failure marker without running
            ' any read.
            retorno.Columns.Clear()
            Return retorno
        End Try


        Try
            data = cmdLeServidorData.ExecuteScalar
            data = data_sem_hora(data)

            'LÊ OS DADOS DA LOJA
            rst = cmdLeDadosLoja.ExecuteReader()
            ' If the store row is missing, dias_alteracao stays 0 and permitetrocadinheiro stays
            ' False; a NULL in either column makes GetInt32 or GetBoolean throw, and the whole
            ' call fails.
            If rst.Read() Then
                dias_alteracao = rst.GetInt32(0)
                permitetrocadinheiro = rst.GetBoolean(1)
            End If
            ' The reader must be closed before the next command runs on this connection, because
            ' an open DataReader blocks other commands on it.
            rst.Close()

            ' With dias_alteracao 2, a sale dated yesterday gives 1 > 1, which is false, so
            ' liberado is True; a sale two days back gives 2 > 1, so liberado is False.
            If DateDiff(DateInterval.Day, wd_datavenda, data) > (dias_alteracao - 1) Then
                retorno.Rows(0).Item("liberado") = False
            Else
                retorno.Rows(0).Item("liberado") = True
            End If
            retorno.Rows(0).Item("permitetrocadinheiro") = permitetrocadinheiro

            'LE STATUS DE CONCILIACAO
            status = cmdLeStatusConciliacao.ExecuteScalar
            ' Only a highest status of exactly 1 leaves conciliado False. With no matching entry,
            ' ExecuteScalar returns Nothing, which converts to 0, so conciliado becomes True.
            If status <> 1 Then
                retorno.Rows(0).Item("conciliado") = True
            End If

            tr.Commit()
            fechar_cn(cn)

        Catch ex As Exception
            ' If the exception came while the reader was open, it is closed first so it cannot
            ' block the rollback on the same connection.
            If rst IsNot Nothing AndAlso Not rst.IsClosed Then rst.Close()
            tr.Rollback()
            fechar_cn(cn)
            ' Clearing the columns marks failure even when liberado or permitetrocadinheiro had
            ' already been filled in before the error.
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function
End Module
End Namespace
