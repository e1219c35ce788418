' Records defect ("defeito") exits, deletions, customer resolutions, analysis and payment status
' changes, and reads defect credit, photo and stock data, all against the SQL Server database
' picked by string_conexao(wn_registro). Each function builds its own SqlConnection and
' parameterized SqlCommands, so no state is shared between calls. Write functions open the
' connection with abrir_cnSQL, give every command the same SqlTransaction before running any of
' them, then commit or roll back and close with fechar_cn. Read functions let SqlDataAdapter.Fill
' open and close the connection, and on any error hand back a DataTable or DataSet stripped of its
' columns or tables.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' Closes a defect as leaving stock: stamps defeito and its defeito_item rows with status 3,
    ''' takes each row of tb (needs columns cod_produto, cod_modelo, qtde) out of the estoque of
    ''' wn_LojaMovEstoque, writes one estoquecc movement per row, and may add a logs entry.
    ''' Everything runs in one transaction, so either all of it is committed and True is returned,
    ''' or nothing is and False is returned.
    ''' </summary>
    Public Function efetivar_saida_defeito_servidor(wn_registro As Integer, wn_codigodefeito As Integer, wn_codigoloja As Integer, wn_codigousuario As Integer, wl_completa As Boolean, wl_feitonaloja As Boolean, tb As DataTable, wn_LojaMovEstoque As Integer) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' Zero means the caller named no separate stock store, so stock moves in the defect's own
        ' store. The log entry further down always uses wn_codigoloja, even when the two differ.
        If wn_LojaMovEstoque = 0 Then wn_LojaMovEstoque = wn_codigoloja
        ' The Today value is only a starting value; it is replaced by the server clock read inside
        ' the transaction.
        Dim wd_dtsaida As Date = Today, wc_horasaida As String, wn_codestoque As Integer
        Dim cm_ConsultarData As New SqlCommand
        With cm_ConsultarData
            .Connection = cn
            ' Using the database server's clock gives defeito, estoquecc and logs the same date
            ' and time, whatever the caller's clock says.
            .CommandText = "select getdate()"
        End With
        Dim cm_AtualizarDefeito As New SqlCommand
        With cm_AtualizarDefeito
            .Connection = cn
            .CommandText = "update defeito set dtsaida=@pdtsaida,usuario_saida=@pusuario_saida,cod_status=@pcod_status where codigo=@pcodigo"
            .Parameters.Add("pdtsaida", SqlDbType.Date)
            .Parameters.Add("pusuario_saida", SqlDbType.Int)
            .Parameters.Add("pcod_status", SqlDbType.Int)
            .Parameters.Add("pcodigo", SqlDbType.Int)
            ' Values that stay the same for the whole call are bound once here; the per-row stock
            ' commands get their values inside the loop.
            .Parameters("pusuario_saida").Value = wn_codigousuario
            .Parameters("pcod_status").Value = 3
            .Parameters("pcodigo").Value = wn_codigodefeito
        End With
        Dim cm_AtualizarItemsDefeito As New SqlCommand
        With cm_AtualizarItemsDefeito
            .Connection = cn
            .CommandText = "update defeito_item set cod_status=@pcod_status where cod_defeito=@pcod_defeito"
            .Parameters.Add("pcod_status", SqlDbType.Int)
            .Parameters.Add("pcod_defeito", SqlDbType.Int)
            .Parameters("pcod_status").Value = 3
            .Parameters("pcod_defeito").Value = wn_codigodefeito
        End With
        Dim cm_ConsultarEstoque As New SqlCommand
        With cm_ConsultarEstoque
            .Connection = cn
            .CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
            .Parameters.Add("pcod_loja", SqlDbType.Int)
            .Parameters.Add("pcod_produto", SqlDbType.Int)
        End With
        Dim dr_consultarestoque As SqlDataReader
        Dim cm_InserirEstoque As New SqlCommand
        With cm_InserirEstoque
            .Connection = cn
            .CommandText = "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (@pcod_loja,@pcod_produto,@pcod_modelo,@pqtde)"
            .Parameters.Add("pcod_loja", SqlDbType.Int)
            .Parameters.Add("pcod_produto", SqlDbType.Int)
            .Parameters.Add("pcod_modelo", SqlDbType.Int)
            .Parameters.Add("pqtde", SqlDbType.Int)
        End With
        Dim cm_AtualizarEstoque As New SqlCommand
        With cm_AtualizarEstoque
            .Connection = cn
            ' Subtracts rather than overwriting, so concurrent movements to the same estoque row
            ' add up. Example: stored qtde 10 and a tb row with qtde 2 leave 8.
            .CommandText = "update estoque set qtde=qtde-@pqtde where codigo=@pcodigo"
            .Parameters.Add("pqtde", SqlDbType.Int)
            .Parameters.Add("pcodigo", SqlDbType.Int)
        End With
        Dim cm_InserirMovimentoEstoque As New SqlCommand
        With cm_InserirMovimentoEstoque
            .Connection = cn
            .CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
            .Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
            .Parameters.Add("pcod_loja", SqlDbType.Int)
            .Parameters.Add("pcod_produto", SqlDbType.Int)
            .Parameters.Add("pcod_modelo", SqlDbType.Int)
            .Parameters.Add("pcod_tipo", SqlDbType.Int)
            .Parameters.Add("pqtde", SqlDbType.Int)
            .Parameters.Add("pcod_relacao", SqlDbType.Int)
        End With
        Dim cm_InserirLogs As New SqlCommand
        With cm_InserirLogs
            .Connection = cn
            .CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
            .Parameters.Add("pcod_tipo", SqlDbType.Int)
            .Parameters.Add("pcod_origem", SqlDbType.Int)
            .Parameters.Add("pcod_loja", SqlDbType.Int)
            .Parameters.Add("pcod_usuario", SqlDbType.Int)
            .Parameters.Add("pdata", SqlDbType.Date)
            .Parameters.Add("phora", SqlDbType.VarChar)
            .Parameters.Add("pndocumento", SqlDbType.VarChar)
            .Parameters.Add("pchave", SqlDbType.Int)
        End With
        Dim cm_ConsultarLogTipo As New SqlCommand
        With cm_ConsultarLogTipo
            .Connection = cn
            .CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
            .Parameters.Add("pcodigo", SqlDbType.Int)
        End With
        Dim Transacao As SqlTransaction
        ' Opening and BeginTransaction sit in their own Try so that a connection failure returns
        ' False before there is any transaction to roll back.
        Try
            Call abrir_cnSQL(cn)
            Transacao = cn.BeginTransaction
            cm_ConsultarData.Transaction = Transacao
            cm_AtualizarDefeito.Transaction = Transacao
            cm_AtualizarItemsDefeito.Transaction = Transacao
            cm_ConsultarEstoque.Transaction = Transacao
            cm_InserirEstoque.Transaction = Transacao
            cm_AtualizarEstoque.Transaction = Transacao
            cm_InserirMovimentoEstoque.Transaction = Transacao
            cm_InserirLogs.Transaction = Transacao
            cm_ConsultarLogTipo.Transaction = Transacao
        Catch EX As Exception
            Call fechar_cn(cn)
            Return False
        End Try
        Try
            wd_dtsaida = cm_ConsultarData.ExecuteScalar
            ' The hour and minute are taken before the next line replaces wd_dtsaida, because only
            ' the value passed through data_sem_hora goes into the date columns. Each part goes
            ' through strzeron with width 2 and the two are joined with ":", then stored in
            ' logs.hora.
            wc_horasaida = strzeron(Hour(wd_dtsaida), 2) & ":" & strzeron(Minute(wd_dtsaida), 2)
            wd_dtsaida = data_sem_hora(wd_dtsaida)
            cm_AtualizarDefeito.Parameters("pdtsaida").Value = wd_dtsaida
            cm_AtualizarDefeito.ExecuteNonQuery()
            cm_AtualizarItemsDefeito.ExecuteNonQuery()
            ' An empty tb still updates the header and items and may still write the log; only the
            ' stock steps are skipped.
            For n = 0 To tb.Rows.Count - 1
                With tb.Rows(n)
                    ' Reset for every row, so a row with no estoque record cannot reuse the
                    ' previous row's code and change the wrong record.
                    wn_codestoque = 0
                    cm_ConsultarEstoque.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                    cm_ConsultarEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                    dr_consultarestoque = cm_ConsultarEstoque.ExecuteReader
                    If dr_consultarestoque.Read Then
                        wn_codestoque = dr_consultarestoque.GetInt32(0)
                    End If
                    ' The reader must be closed before the next command runs on this connection,
                    ' because a SqlConnection allows only one open reader unless MARS is enabled.
                    dr_consultarestoque.Close()
                    ' With no estoque row for this store and product, a row is created that starts
                    ' at minus the quantity. Example: qtde 3 creates a row with qtde -3, the same
                    ' result the update would give from 0.
                    If wn_codestoque = 0 Then
                        cm_InserirEstoque.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                        cm_InserirEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                        cm_InserirEstoque.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cm_InserirEstoque.Parameters("pqtde").Value = .Item("qtde") * -1
                        cm_InserirEstoque.ExecuteNonQuery()
                    Else
                        cm_AtualizarEstoque.Parameters("pqtde").Value = .Item("qtde")
                        cm_AtualizarEstoque.Parameters("pcodigo").Value = wn_codestoque
                        cm_AtualizarEstoque.ExecuteNonQuery()
                    End If
                    ' The movement row always carries the negative quantity, type 11 and the
                    ' defect code in cod_relacao, whether the stock row was inserted or updated
                    ' above.
                    cm_InserirMovimentoEstoque.Parameters("pdtmovimento").Value = wd_dtsaida
                    cm_InserirMovimentoEstoque.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                    cm_InserirMovimentoEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cm_InserirMovimentoEstoque.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    cm_InserirMovimentoEstoque.Parameters("pcod_tipo").Value = 11
                    cm_InserirMovimentoEstoque.Parameters("pqtde").Value = .Item("qtde") * -1
                    cm_InserirMovimentoEstoque.Parameters("pcod_relacao").Value = wn_codigodefeito
                    cm_InserirMovimentoEstoque.ExecuteNonQuery()
                End With
            Next
            Dim wn_codlogtipo As Integer
            ' wl_feitonaloja decides before wl_completa. True gives 63 whatever wl_completa is;
            ' otherwise wl_completa True gives 61 and False gives 62.
            If wl_feitonaloja = True Then
                wn_codlogtipo = 63
            Else
                If wl_completa = True Then
                    wn_codlogtipo = 61
                Else
                    wn_codlogtipo = 62
                End If
            End If
            cm_ConsultarLogTipo.Parameters("pcodigo").Value = wn_codlogtipo
            ' A log row is written only when the ativo flag of the chosen logs_tipo row is true.
            ' The flag is read inside the same transaction.
            If cm_ConsultarLogTipo.ExecuteScalar = True Then
                cm_InserirLogs.Parameters("pcod_tipo").Value = wn_codlogtipo
                cm_InserirLogs.Parameters("pcod_origem").Value = 6
                cm_InserirLogs.Parameters("pcod_loja").Value = wn_codigoloja
                cm_InserirLogs.Parameters("pcod_usuario").Value = wn_codigousuario
                cm_InserirLogs.Parameters("pdata").Value = wd_dtsaida
                cm_InserirLogs.Parameters("phora").Value = wc_horasaida
                ' The defect code goes into both ndocumento (a VarChar) and chave.
                cm_InserirLogs.Parameters("pndocumento").Value = wn_codigodefeito
                cm_InserirLogs.Parameters("pchave").Value = wn_codigodefeito
                cm_InserirLogs.ExecuteNonQuery()
            End If
            Transacao.Commit()
            Call fechar_cn(cn)
            Return True
        Catch EX As Exception
            ' Any failure after the transaction started undoes every earlier update, insert and
            ' stock change made by this call.
            Transacao.Rollback()
            Call fechar_cn(cn)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Deletes a defect header and all its items together, returning True only when both deletes
    ''' commit.
    ''' </summary>
    Public Function excluir_defeito_servidor(wn_registro As Integer, wn_codigodefeito As Integer) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim cm_ExcluirDefeito As New SqlCommand
        With cm_ExcluirDefeito
            .Connection = cn
            .CommandText = "delete from defeito where codigo=@pcodigo"
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters("pcodigo").Value = wn_codigodefeito
        End With
        Dim cm_ExcluirItemsDefeito As New SqlCommand
        With cm_ExcluirItemsDefeito
            .Connection = cn
            .CommandText = "delete from defeito_item where cod_defeito=@pcod_defeito"
            .Parameters.Add("pcod_defeito", SqlDbType.Int)
            .Parameters("pcod_defeito").Value = wn_codigodefeito
        End With
        Dim Transacao As SqlTransaction
        Try
            Call abrir_cnSQL(cn)
            Transacao = cn.BeginTransaction
            cm_ExcluirDefeito.Transaction = Transacao
            cm_ExcluirItemsDefeito.Transaction = Transacao
        Catch EX As Exception
            Call fechar_cn(cn)
            Return False
        End Try
        Try
            ' Items are removed before the header, so any reference from defeito_item to defeito
            ' is already gone when the header row is deleted. One transaction keeps a failure from
            ' leaving only one of the two deleted.
            cm_ExcluirItemsDefeito.ExecuteNonQuery()
            cm_ExcluirDefeito.ExecuteNonQuery()
            Transacao.Commit()
            Call fechar_cn(cn)
            Return True
        Catch EX As Exception
            Transacao.Rollback()
            Call fechar_cn(cn)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Hands a defect to a customer with a reason and a credit amount, and puts the header and all
    ''' its items in status 3 in one transaction. Returns True when both updates commit.
    ''' </summary>
    Public Function efetivar_defeito_cliente(wn_registro As Integer, wn_codigodefeito As Integer, wn_codcliente As Integer, wc_motivo As String, wn_valorcredito As Single) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim cm_AtualizarDefeito As New SqlCommand
        With cm_AtualizarDefeito
            .Connection = cn
            ' Besides the values passed in, the header gets fixed values written straight into the
            ' SQL: cod_status 3, analisecliente 1, and 1 for the analysis, payment and contact
            ' statuses. Calling this again resets those statuses to 1.
            .CommandText = "update defeito set codcliente=@pcodcliente,motivo=@pmotivo,valorcredito=@pvalorcredito,cod_status=3,analisecliente=1,cod_statusanalise=1,cod_statuspagamento=1,cod_statuscontato=1 where codigo=@pcodigo"
            .Parameters.Add("pcodcliente", SqlDbType.Int)
            .Parameters.Add("pmotivo", SqlDbType.VarChar)
            ' The Single credit is sent as a Decimal parameter, so it is converted when bound.
            .Parameters.Add("pvalorcredito", SqlDbType.Decimal)
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters("pcodcliente").Value = wn_codcliente
            .Parameters("pmotivo").Value = wc_motivo
            .Parameters("pvalorcredito").Value = wn_valorcredito
            .Parameters("pcodigo").Value = wn_codigodefeito
        End With
        Dim cm_AtualizarItemsDefeito As New SqlCommand
        With cm_AtualizarItemsDefeito
            .Connection = cn
            .CommandText = "update defeito_item set cod_status=3 where cod_defeito=@pcod_defeito"
            .Parameters.Add("pcod_defeito", SqlDbType.Int)
            .Parameters("pcod_defeito").Value = wn_codigodefeito
        End With
        Dim Transacao As SqlTransaction
        Try
            Call abrir_cnSQL(cn)
            Transacao = cn.BeginTransaction
            cm_AtualizarDefeito.Transaction = Transacao
            cm_AtualizarItemsDefeito.Transaction = Transacao
        Catch EX As Exception
            Call fechar_cn(cn)
            Return False
        End Try
        Try
            cm_AtualizarDefeito.ExecuteNonQuery()
            cm_AtualizarItemsDefeito.ExecuteNonQuery()
            Transacao.Commit()
            Call fechar_cn(cn)
            Return True
        Catch EX As Exception
            Transacao.Rollback()
            Call fechar_cn(cn)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sets only cod_statuscontato of one defect. The result is a one-row "retorno" table: vf True
    ''' with an empty mensagem on commit, otherwise vf False and a message for the caller to show.
    ''' </summary>
    Public Function frmDefeitosLoja_StatusAnalise(wn_registro As Integer, wn_codigo As Integer, wn_contato As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb_Retorno As New DataTable("retorno")
        tb_Retorno.Columns.Add("mensagem", GetType(String))
        tb_Retorno.Columns.Add("vf", GetType(Boolean))
        ' The single row is created up front with vf False, so every path below only has to
        ' overwrite it.
        tb_Retorno.Rows.Add()
        tb_Retorno.Rows(0).Item("mensagem") = ""
        tb_Retorno.Rows(0).Item("vf") = False
        Dim cm_atualizarcontato As New SqlCommand
        With cm_atualizarcontato
            .Connection = cn
            .CommandText = "update defeito set cod_statuscontato=@pcod_statuscontato where codigo=@pcodigo"
            .Parameters.Add("pcod_statuscontato", SqlDbType.Int)
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters("pcod_statuscontato").Value = wn_contato
            .Parameters("pcodigo").Value = wn_codigo
        End With
        Dim Transacao As SqlTransaction
        Try
            Call abrir_cnSQL(cn)
            Transacao = cn.BeginTransaction
            cm_atualizarcontato.Transaction = Transacao
        Catch EX As Exception
            Call fechar_cn(cn)
            tb_Retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_Retorno.Rows(0).Item("vf") = False
            Return tb_Retorno
        End Try
        Try
            cm_atualizarcontato.ExecuteNonQuery()
            Transacao.Commit()
            Call fechar_cn(cn)
            tb_Retorno.Rows(0).Item("mensagem") = ""
            tb_Retorno.Rows(0).Item("vf") = True
        Catch EX As Exception
            ' The nested Try covers a Rollback that itself fails, for example when the connection
            ' has dropped. In that case a generic message replaces the original exception text.
            Try
                Transacao.Rollback()
                Call fechar_cn(cn)
                tb_Retorno.Rows(0).Item("mensagem") = EX.Message
                tb_Retorno.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tb_Retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_Retorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return tb_Retorno
    End Function
    ''' <summary>
    ''' Returns the credit and analysis data of one defect together with its customer,
    ''' payment-status description and exit store name, as at most one row.
    ''' </summary>
    Public Function buscar_buscar_credito_analise(wn_registro As Integer, wn_codigodefeito As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Dim cm_Consultar As New SqlCommand
        With cm_Consultar
            .Connection = cn
            ' All three joins are inner joins, so a defect with no matching payment status,
            ' customer or cod_lojasaida store gives an empty table instead of a row with nulls.
            .CommandText = "select defeito.analisecliente,defeito.cod_statuspagamento,defeito.valorcredito,defeito_statuspagamento.descricao as descricao_status,clientes.codpessoa,clientes.cpf,clientes.cnpj,clientes.nome,loja.fantasia " &
                           "from defeito " &
                           "inner join defeito_statuspagamento on defeito.cod_statuspagamento=defeito_statuspagamento.codigo " &
                           "inner join clientes on defeito.codcliente=clientes.codigo " &
                           "inner join loja on defeito.cod_lojasaida=loja.codigo " &
                           "where defeito.codigo=@pcodigo"
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters("pcodigo").Value = wn_codigodefeito
        End With
        Try
            da = New SqlDataAdapter(cm_Consultar)
            da.Fill(tb)
        Catch EX As Exception
            ' Clearing the columns lets callers tell a failed query (no columns) from a defect
            ' that was simply not found (columns but no rows).
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Sets the payment status of a defect and the store using it, in one update. Results follow
    ''' the same one-row mensagem/vf form as frmDefeitosLoja_StatusAnalise.
    ''' </summary>
    Public Function frmDefeitosLoja_StatusPagamento(wn_registro As Integer, wn_codigo As Integer, wn_status As Integer, wn_codlojauso As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb_Retorno As New DataTable("retorno")
        tb_Retorno.Columns.Add("mensagem", GetType(String))
        tb_Retorno.Columns.Add("vf", GetType(Boolean))
        tb_Retorno.Rows.Add()
        tb_Retorno.Rows(0).Item("mensagem") = ""
        tb_Retorno.Rows(0).Item("vf") = False
        Dim cm_atualizar As New SqlCommand
        With cm_atualizar
            .Connection = cn
            .CommandText = "update defeito set cod_statuspagamento=@pcod_statuspagamento,cod_lojauso=@pcod_lojauso where codigo=@pcodigo"
            .Parameters.Add("pcod_statuspagamento", SqlDbType.Int)
            .Parameters.Add("pcod_lojauso", SqlDbType.Int)
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters("pcod_statuspagamento").Value = wn_status
            .Parameters("pcod_lojauso").Value = wn_codlojauso
            .Parameters("pcodigo").Value = wn_codigo
        End With
        Dim Transacao As SqlTransaction
        Try
            Call abrir_cnSQL(cn)
            Transacao = cn.BeginTransaction
            cm_atualizar.Transaction = Transacao
        Catch EX As Exception
            Call fechar_cn(cn)
            tb_Retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_Retorno.Rows(0).Item("vf") = False
            Return tb_Retorno
        End Try
        Try
            cm_atualizar.ExecuteNonQuery()
            Transacao.Commit()
            Call fechar_cn(cn)
            tb_Retorno.Rows(0).Item("mensagem") = ""
            tb_Retorno.Rows(0).Item("vf") = True
        Catch EX As Exception
            Try
                Transacao.Rollback()
                Call fechar_cn(cn)
                tb_Retorno.Rows(0).Item("mensagem") = EX.Message
                tb_Retorno.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tb_Retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_Retorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return tb_Retorno
    End Function
    ''' <summary>
    ''' Returns a DataSet with three tables filled in order: the model's digital_fotos rows, the
    ''' colors of the model and every digital_parametros row.
    ''' </summary>
    Public Function dsDigital_digital_fotos_codmodelo(wn_registro As Integer, wn_codmodelo As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("digital_fotos", ds, True)
        criar_tabela("cores_fotos", ds, True)
        criar_tabela("digital_parametros", ds, True)
        Dim da As SqlDataAdapter
        Dim cm_ConsultarFotos As New SqlCommand
        With cm_ConsultarFotos
            .Connection = cn
            .CommandText = "select * from digital_fotos where cod_modelo=@pcod_modelo"
            .Parameters.Add("pcod_modelo", SqlDbType.Int)
            .Parameters("pcod_modelo").Value = wn_codmodelo
        End With
        Dim cm_ConsultarCoresFotos As New SqlCommand
        With cm_ConsultarCoresFotos
            .Connection = cn
            ' The constant qtde column of zeros gives each color a numeric qtde field that the
            ' query itself does not fill from stock.
            .CommandText = "select codigo,cor_aux,cast(0 as int) as qtde from modelo_cor where cod_modelo=@pcod_modelo order by cor_aux"
            .Parameters.Add("pcod_modelo", SqlDbType.Int)
            .Parameters("pcod_modelo").Value = wn_codmodelo
        End With
        Dim cm_ConsultarParametros As New SqlCommand
        With cm_ConsultarParametros
            .Connection = cn
            .CommandText = "select * from digital_parametros"
        End With
        Try
            da = New SqlDataAdapter(cm_ConsultarFotos)
            da.Fill(ds.Tables("digital_fotos"))
            da = New SqlDataAdapter(cm_ConsultarCoresFotos)
            da.Fill(ds.Tables("cores_fotos"))
            da = New SqlDataAdapter(cm_ConsultarParametros)
            da.Fill(ds.Tables("digital_parametros"))
        Catch EX As Exception
            ' On any failure every table is removed, including the ones criar_tabela created, so
            ' callers must check that the tables exist before reading them.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function
    ''' <summary>
    ''' Returns the stored quantity for one product in one store. It returns 0 when there is no
    ''' estoque row and -100000 when opening or reading fails.
    ''' </summary>
    Public Function consultar_estoque_produto_loja(wn_registro As Integer, wn_codproduto As Integer, wn_codloja As Integer) As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim wn_qtde As Integer = 0
        Dim dr_consultarestoque As SqlDataReader
        Dim cm_ConsultarEstoque As New SqlCommand
        With cm_ConsultarEstoque
            .Connection = cn
            .CommandText = "select qtde from estoque where cod_produto=@pcod_produto and cod_loja=@pcod_loja"
            .Parameters.Add("pcod_produto", SqlDbType.Int)
            .Parameters.Add("pcod_loja", SqlDbType.Int)
            .Parameters("pcod_produto").Value = wn_codproduto
            .Parameters("pcod_loja").Value = wn_codloja
        End With
        Try
            Call abrir_cnSQL(cn)
            dr_consultarestoque = cm_ConsultarEstoque.ExecuteReader
            If dr_consultarestoque.Read Then
                wn_qtde = dr_consultarestoque.GetInt32(0)
            End If
            dr_consultarestoque.Close()
            Call fechar_cn(cn)
        Catch ex As Exception
            Call fechar_cn(cn)
            wn_qtde = -100000
        End Try
        Return wn_qtde
    End Function
    ''' <summary>
    ''' Builds the stock grid data for one model: active stores by name, the model's colors, the
    ''' sizes of the first color, every estoque row of the model joined to product and size, and the
    ''' estoque_geral parameter.
    ''' </summary>
    Public Function consultar_estoque(wn_registro As Integer, wn_codigomodelo As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("loja", ds, True)
        criar_tabela("modelo_cor", ds, True)
        criar_tabela("tamanhos_disponiveis", ds, True)
        criar_tabela("estoque_por_modelocor_loja", ds, True)
        criar_tabela("parametros", ds, True)
        ' The commands are built inside the Try, and any failure in any fill clears every table in
        ' the DataSet.
        Try
            Dim da As SqlDataAdapter
            Dim cm_tamanho As New SqlCommand
            With cm_tamanho
                .Connection = cn
                .CommandText = "select tamanho.codigo,tamanho.descricao from produto inner join tamanho on produto.cod_tamanho=tamanho.codigo where produto.cod_modelocor=@pcod_modelocor order by tamanho.ordem"
                .Parameters.Add("pcod_modelocor", SqlDbType.Int)
            End With
            Dim cm_loja As New SqlCommand
            With cm_loja
                .Connection = cn
                .CommandText = "select loja.fantasia,loja.codigo from loja where loja.ativo=1 order by loja.fantasia"
            End With
            Dim cm_modelocor As New SqlCommand
            With cm_modelocor
                .Connection = cn
                .CommandText = "select modelo_cor.cor_aux,modelo_cor.codigo as cod_modelocor from modelo_cor where cod_modelo=@pcod_modelo order by modelo_cor.cor_aux"
                .Parameters.Add("pcod_modelo", SqlDbType.Int)
                .Parameters("pcod_modelo").Value = wn_codigomodelo
            End With
            Dim cm_qtdeporlojamodelocor As New SqlCommand
            With cm_qtdeporlojamodelocor
                .Connection = cn
                ' This query filters only on the model, so it returns rows for every store and
                ' color. The caller matches them by cod_loja, cod_modelocor and tamanho codigo.
                .CommandText = "select estoque.qtde,tamanho.codigo,cod_loja,cod_modelocor,produto.codigo as cod_produto from estoque inner join produto on estoque.cod_produto=produto.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where estoque.cod_modelo=@pcod_modelo order by tamanho.ordem"
                .Parameters.Add("pcod_modelo", SqlDbType.Int)
                .Parameters("pcod_modelo").Value = wn_codigomodelo
            End With
            Dim cm_parametros As New SqlCommand
            With cm_parametros
                .Connection = cn
                .CommandText = "select estoque_geral from parametros"
            End With
            da = New SqlDataAdapter(cm_loja)
            da.Fill(ds.Tables("loja"))
            da = New SqlDataAdapter(cm_modelocor)
            da.Fill(ds.Tables("modelo_cor"))
            ' Sizes are read only for the first color in cor_aux order and taken to cover the
            ' whole model. With no colors, code 0 is used and the sizes table ends up empty unless
            ' a product has cod_modelocor 0.
            If ds.Tables("modelo_cor").Rows.Count <> 0 Then
                cm_tamanho.Parameters("pcod_modelocor").Value = ds.Tables("modelo_cor").Rows(0).Item("cod_modelocor")
            Else
                cm_tamanho.Parameters("pcod_modelocor").Value = 0
            End If
            da = New SqlDataAdapter(cm_tamanho)
            da.Fill(ds.Tables("tamanhos_disponiveis"))
            da = New SqlDataAdapter(cm_qtdeporlojamodelocor)
            da.Fill(ds.Tables("estoque_por_modelocor_loja"))
            da = New SqlDataAdapter(cm_parametros)
            da.Fill(ds.Tables("parametros"))
        Catch EX As Exception
            ds.Tables.Clear()
        End Try
        Return ds
    End Function
End Module
End Namespace
