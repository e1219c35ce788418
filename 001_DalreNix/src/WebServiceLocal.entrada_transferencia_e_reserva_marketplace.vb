' Two server-side routines that complete marketplace-related transfers inside one SQL Server
' transaction each: one posts the entry of a store-to-store transfer and moves stock, the other
' accepts a reservation in one step. Both build all their parameterized commands first, open the
' connection through abrir_cnSQL, and attach every command to a single transaction. Each then
' re-reads the transfer status to detect a concurrent change, performs its writes, and advances
' the linked marketplace order once no transfer in its group is still pending. The transaction is
' committed only when every check passed and is rolled back otherwise. The outcome is reported as
' a one-row DataTable holding a message and a success flag, not as a thrown exception.
Imports System.Security.Cryptography
Imports static_routines = DalreNix.Rotinas
Imports System.Data.SqlClient
Imports RestSharp
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.ServiceProcess

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Posts the entry of transfer wn_codigotransferencia: marks it with status 4, moves each
    ''' item's "conferido" quantity from wn_lojaorigem to the stock-moving store, writes two ledger
    ''' rows per item and an optional log row, then may advance the marketplace order. Each row of
    ''' tb must supply cod_produto, cod_modelo and conferido. The returned table has one row: vf is
    ''' True only if the transaction was committed, and mensagem carries the reason when it is
    ''' False.
    ''' </summary>
    Public Function efetivar_entrada_transferencia_servidor(wn_registro As Integer, wn_codigotransferencia As Integer, wn_codigoloja As Integer,
                                                wn_codigousuario As Integer, wn_motorista As Integer, wn_lojaorigem As Integer, wn_lojadestino As Integer,
                                                wn_procedencia As Integer, tb As DataTable, wn_LojaMovEstoque As Integer, wn_codpedidomp As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' The result starts out as a failure with an empty message, and every exit path overwrites
        ' it before returning.
        Dim retornoexec As New DataTable("retorno")
        retornoexec.Columns.Add("mensagem", GetType(String))
        retornoexec.Columns.Add("vf", GetType(Boolean))
        retornoexec.Rows.Add()
        retornoexec.Rows(0)("mensagem") = ""
        retornoexec.Rows(0)("vf") = False

        ' A zero store code means the destination store itself receives the stock. For example,
        ' with wn_LojaMovEstoque = 0 and wn_lojadestino = 7, all increments and destination ledger
        ' rows go to store 7.
        If wn_LojaMovEstoque = 0 Then
            wn_LojaMovEstoque = wn_lojadestino
        End If

        ' This starting value is replaced by the database server's clock before it is used.
        Dim dt As DateTime = Today
        Dim l As String
        Dim i As Integer
        Dim cod_status As Integer

        ' Reads the transfer's current status and its mpgrupo. A nonzero mpgrupo is used further
        ' down as the key that groups several transfers under one marketplace order.
        Dim cmdLojaMoviEstoque As New System.Data.SqlClient.SqlCommand
        cmdLojaMoviEstoque.Connection = cn
        cmdLojaMoviEstoque.CommandText = "select cod_status,mpgrupo from transferencia where codigo=@pcodigo"
        cmdLojaMoviEstoque.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdLojaMoviEstoque.Parameters("pcodigo").Value = wn_codigotransferencia

        Dim cmdHora As New System.Data.SqlClient.SqlCommand
        cmdHora.Connection = cn
        cmdHora.CommandText = "select getdate()"

        ' The status is fixed at 4, the same value the pending-count query treats as finished. The
        ' entry date is filled in only after the server clock has been read.
        Dim cmdUpdateTransferencia As New System.Data.SqlClient.SqlCommand
        cmdUpdateTransferencia.Connection = cn
        cmdUpdateTransferencia.CommandText = "update transferencia set dtentrada=@pdtentrada,usuario_entrada=@pusuario_entrada,cod_status=@pcod_status,cod_motorista=@pcod_motorista where codigo=@pcodigo"
        cmdUpdateTransferencia.Parameters.Add("pdtentrada", SqlDbType.Date)
        cmdUpdateTransferencia.Parameters.Add("pusuario_entrada", SqlDbType.Int)
        cmdUpdateTransferencia.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdUpdateTransferencia.Parameters.Add("pcod_motorista", SqlDbType.Int)
        cmdUpdateTransferencia.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdateTransferencia.Parameters("pusuario_entrada").Value = wn_codigousuario
        cmdUpdateTransferencia.Parameters("pcod_status").Value = 4
        cmdUpdateTransferencia.Parameters("pcod_motorista").Value = wn_motorista
        cmdUpdateTransferencia.Parameters("pcodigo").Value = wn_codigotransferencia

        ' This lookup is reused for the origin store and for the stock-moving store of every item.
        ' It matches on store and product only, so cod_modelo plays no part in finding an existing
        ' stock row.
        Dim cmdLojaEstoqueResultado As New System.Data.SqlClient.SqlCommand
        cmdLojaEstoqueResultado.Connection = cn
        cmdLojaEstoqueResultado.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmdLojaEstoqueResultado.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdLojaEstoqueResultado.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim dr As SqlDataReader

        ' Creates a stock row when the lookup finds none. The caller sets the sign of pqtde:
        ' negative for the origin store, positive for the receiving store.
        Dim cmd As New System.Data.SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (@pcod_loja,@pcod_produto,@pcod_modelo,@pqtde)"
        cmd.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmd.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmd.Parameters.Add("pqtde", SqlDbType.Int)
        ' Subtracts from an existing origin row. The destination command below adds instead, so
        ' both use a positive conferido value.
        Dim cmdAtualizarEstoque As New System.Data.SqlClient.SqlCommand
        cmdAtualizarEstoque.Connection = cn
        cmdAtualizarEstoque.CommandText = "update estoque set qtde=qtde-@pqtde where codigo=@pcodigo"
        cmdAtualizarEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        cmdAtualizarEstoque.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cmdAtualizarEstoqueLojaDestino As New System.Data.SqlClient.SqlCommand
        cmdAtualizarEstoqueLojaDestino.Connection = cn
        cmdAtualizarEstoqueLojaDestino.CommandText = "update estoque set qtde=qtde+@pqtde where codigo=@pcodigo"
        cmdAtualizarEstoqueLojaDestino.Parameters.Add("pqtde", SqlDbType.Int)
        cmdAtualizarEstoqueLojaDestino.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Ledger insert, run twice per item: once for the origin leaving and once for the
        ' receiving store. The patualizamp bit records whether the two stores differ in their
        ' usaestoquemp flag.
        Dim cmdEstoqueCC As New System.Data.SqlClient.SqlCommand
        cmdEstoqueCC.Connection = cn
        cmdEstoqueCC.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao,atualizamp) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao,@patualizamp)"
        cmdEstoqueCC.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmdEstoqueCC.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pqtde", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_relacao", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("patualizamp", SqlDbType.Bit)
        ' Log insert, run only when the chosen log type is active in logs_tipo.
        Dim cmdlogs As New System.Data.SqlClient.SqlCommand
        cmdlogs.Connection = cn
        cmdlogs.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cmdlogs.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdlogs.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdlogs.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdlogs.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdlogs.Parameters.Add("pdata", SqlDbType.Date)
        cmdlogs.Parameters.Add("phora", SqlDbType.VarChar)
        cmdlogs.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cmdlogs.Parameters.Add("pchave", SqlDbType.Int)

        Dim cmdLogTipo As New System.Data.SqlClient.SqlCommand
        cmdLogTipo.Connection = cn
        cmdLogTipo.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cmdLogTipo.Parameters.Add("pcodigo", SqlDbType.Int)

        ' The three mp_pedido commands have their order code bound here, so they always act on
        ' wn_codpedidomp.
        Dim cmdMpPedidoStatus As New System.Data.SqlClient.SqlCommand
        cmdMpPedidoStatus.Connection = cn
        cmdMpPedidoStatus.CommandText = "select cod_status from mp_pedido where codigo=@pcodigo"
        cmdMpPedidoStatus.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdMpPedidoStatus.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cmdMpPedidoStatusUp As New System.Data.SqlClient.SqlCommand
        cmdMpPedidoStatusUp.Connection = cn
        cmdMpPedidoStatusUp.CommandText = "update mp_pedido set cod_status=@pcod_status,cod_lojaacao=@pcod_lojaacao where codigo=@pcodigo"
        cmdMpPedidoStatusUp.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdMpPedidoStatusUp.Parameters.Add("pcod_lojaacao", SqlDbType.Int)
        cmdMpPedidoStatusUp.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdMpPedidoStatusUp.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cmdMpPedidoStatusHist As New System.Data.SqlClient.SqlCommand
        cmdMpPedidoStatusHist.Connection = cn
        cmdMpPedidoStatusHist.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)"
        cmdMpPedidoStatusHist.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdMpPedidoStatusHist.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdMpPedidoStatusHist.Parameters.Add("pcod_statusde", SqlDbType.Int)
        cmdMpPedidoStatusHist.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        cmdMpPedidoStatusHist.Parameters.Add("pdtmovimento", SqlDbType.Date)
        cmdMpPedidoStatusHist.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdMpPedidoStatusHist.Parameters("pcod_pedido").Value = wn_codpedidomp
        cmdMpPedidoStatusHist.Parameters("pcod_usuario").Value = wn_codigousuario
        cmdMpPedidoStatusHist.Parameters("pdtmovimento").Value = Today

        ' Counts the transfers of a group whose status is not 4. It runs after this transfer's own
        ' update inside the same transaction, so the current transfer already counts as finished.
        ' Example: in a group of three where two are already at 4, finishing the third yields 0.
        Dim cmdTransferenciaPendenteMP As New System.Data.SqlClient.SqlCommand
        cmdTransferenciaPendenteMP.Connection = cn
        cmdTransferenciaPendenteMP.CommandText = "select isnull(COUNT(codigo),0) as qtdpendente from transferencia where cod_status <> 4 and mpgrupo = @pmpgrupo"
        cmdTransferenciaPendenteMP.Parameters.Add("pmpgrupo", SqlDbType.Int)

        Dim cmdNomeLoja As New System.Data.SqlClient.SqlCommand
        cmdNomeLoja.Connection = cn
        cmdNomeLoja.CommandText = "select fantasia from loja where codigo=@pcodigo"
        cmdNomeLoja.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdNomeLoja.Parameters("pcodigo").Value = wn_lojadestino

        ' Read once for the origin store and once for the stock-moving store, to decide the
        ' atualizamp flag.
        Dim cmdLojaUsaEstoqueMP As New System.Data.SqlClient.SqlCommand
        cmdLojaUsaEstoqueMP.Connection = cn
        cmdLojaUsaEstoqueMP.CommandText = "select usaestoquemp from loja where codigo=@pcodigo"
        cmdLojaUsaEstoqueMP.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim reg As Integer
        Dim tran As SqlTransaction
        Dim codtransferenciapedido As Integer = 0
        Dim qtdpendente As Integer = 0
        Dim atualizarpedido As Boolean = False
        Dim strnomeloja As String = ""
        Dim strAux2 As String = ""
        Dim usaestoqueori As Boolean = False
        Dim usaestoquedest As Boolean = False
        ' Defaults to True and is cleared only when both stores report the same usaestoquemp
        ' value.
        Dim atualizamp As Boolean = True

        ' Opening and beginning the transaction sit in their own Try, so a connection failure
        ' returns early with its message. Every command must be given the transaction, because
        ' SqlClient refuses to run a command on a connection with a pending local transaction
        ' unless the command's Transaction is set.
        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            cmdLojaMoviEstoque.Transaction = tran
            cmdHora.Transaction = tran
            cmdUpdateTransferencia.Transaction = tran
            cmdLojaEstoqueResultado.Transaction = tran
            cmd.Transaction = tran
            cmdAtualizarEstoque.Transaction = tran
            cmdAtualizarEstoqueLojaDestino.Transaction = tran
            cmdEstoqueCC.Transaction = tran
            cmdlogs.Transaction = tran
            cmdLogTipo.Transaction = tran
            cmdMpPedidoStatus.Transaction = tran
            cmdMpPedidoStatusUp.Transaction = tran
            cmdMpPedidoStatusHist.Transaction = tran
            cmdTransferenciaPendenteMP.Transaction = tran
            cmdNomeLoja.Transaction = tran
            cmdLojaUsaEstoqueMP.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            ' Err.Description holds the message of the exception just caught.
            retornoexec.Rows(0)("mensagem") = Err.Description
            retornoexec.Rows(0)("vf") = False
            Return retornoexec
        End Try

        Dim vf As Boolean = True
        Try
            ' The status is read inside the transaction, just before any write.
            dr = cmdLojaMoviEstoque.ExecuteReader
            If dr.Read Then
                cod_status = dr.GetInt32(0)
                codtransferenciapedido = dr.GetInt32(1)
            End If
            dr.Close()
            ' 4 is the value this method itself writes, so finding it means the entry was already
            ' posted. Stopping here keeps stock from being moved twice.
            If cod_status = 4 Then
                retornoexec.Rows(0)("mensagem") = "Status da Transferência foi alterado por outro usuário. Transferência não pode ser efetivada."
                retornoexec.Rows(0)("vf") = False
                vf = False
            End If

            If vf Then
                ' The date and time come from the database server through getdate. The hour and
                ' minute each go through strzeron with width 2 and are joined by a colon into l,
                ' and dt passes through data_sem_hora before it becomes the entry date and log
                ' date.
                dt = cmdHora.ExecuteScalar
                l = strzeron(Hour(dt), 2) + ":" + strzeron(Minute(dt), 2)
                dt = data_sem_hora(dt)
                cmdUpdateTransferencia.Parameters("pdtentrada").Value = dt
                cmdUpdateTransferencia.ExecuteNonQuery()

                ' ExecuteScalar results are converted implicitly to Boolean. Example: origin True
                ' and receiver False leaves atualizamp True, while both False (or both True) sets
                ' it to False.
                cmdLojaUsaEstoqueMP.Parameters("pcodigo").Value = wn_lojaorigem
                usaestoqueori = cmdLojaUsaEstoqueMP.ExecuteScalar
                cmdLojaUsaEstoqueMP.Parameters("pcodigo").Value = wn_LojaMovEstoque
                usaestoquedest = cmdLojaUsaEstoqueMP.ExecuteScalar
                If usaestoqueori = usaestoquedest Then
                    atualizamp = False
                End If
                ' For each item, the origin is decremented and the receiver incremented, then two
                ' ledger rows are written. An empty tb moves no stock, but the transfer is still
                ' marked as entered.
                For reg = 0 To tb.Rows.Count - 1
                    Dim dv As DataRow = tb.Rows(reg)

                    ' Zero means no stock row was found, which relies on estoque codes being
                    ' nonzero.
                    Dim cod_estoque As Integer = 0
                    cmdLojaEstoqueResultado.Parameters("pcod_loja").Value = wn_lojaorigem
                    cmdLojaEstoqueResultado.Parameters("pcod_produto").Value = dv("cod_produto")
                    dr = cmdLojaEstoqueResultado.ExecuteReader
                    If dr.Read Then
                        cod_estoque = dr.GetInt32(0)
                    End If
                    dr.Close()
                    ' Without an origin row, a new row is created already negative. Example:
                    ' conferido 3 gives qtde -3.
                    If cod_estoque = 0 Then
                        cmd.Parameters("pcod_loja").Value = wn_lojaorigem
                        cmd.Parameters("pcod_produto").Value = dv("cod_produto")
                        cmd.Parameters("pcod_modelo").Value = dv("cod_modelo")
                        cmd.Parameters("pqtde").Value = dv("conferido") * -1
                        cmd.ExecuteNonQuery()
                    Else
                        cmdAtualizarEstoque.Parameters("pqtde").Value = dv("conferido")
                        cmdAtualizarEstoque.Parameters("pcodigo").Value = cod_estoque
                        cmdAtualizarEstoque.ExecuteNonQuery()
                    End If

                    ' Reset before the second lookup so the origin's stock code cannot carry over
                    ' to the receiving store.
                    cod_estoque = 0
                    cmdLojaEstoqueResultado.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                    cmdLojaEstoqueResultado.Parameters("pcod_produto").Value = dv("cod_produto")
                    dr = cmdLojaEstoqueResultado.ExecuteReader
                    If dr.Read Then
                        cod_estoque = dr.GetInt32(0)
                    End If
                    dr.Close()
                    ' Without a stock row at the receiving store, one is created holding the
                    ' received quantity. Otherwise the existing row is increased.
                    If cod_estoque = 0 Then
                        cmd.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                        cmd.Parameters("pcod_produto").Value = dv("cod_produto")
                        cmd.Parameters("pcod_modelo").Value = dv("cod_modelo")
                        cmd.Parameters("pqtde").Value = dv("conferido")
                        cmd.ExecuteNonQuery()
                    Else
                        cmdAtualizarEstoqueLojaDestino.Parameters("pqtde").Value = dv("conferido")
                        cmdAtualizarEstoqueLojaDestino.Parameters("pcodigo").Value = cod_estoque
                        cmdAtualizarEstoqueLojaDestino.ExecuteNonQuery()
                    End If

                    ' Origin ledger row with cod_tipo 6 and a negated quantity. The receiving row
                    ' below uses cod_tipo 5 and a positive quantity, and both rows point to the
                    ' transfer through cod_relacao. Example: conferido 3 records -3 at the origin
                    ' and +3 at the receiver.
                    cmdEstoqueCC.Parameters("pdtmovimento").Value = Today
                    cmdEstoqueCC.Parameters("pcod_loja").Value = wn_lojaorigem
                    cmdEstoqueCC.Parameters("pcod_produto").Value = dv("cod_produto")
                    cmdEstoqueCC.Parameters("pcod_modelo").Value = dv("cod_modelo")
                    cmdEstoqueCC.Parameters("pcod_tipo").Value = 6
                    cmdEstoqueCC.Parameters("pqtde").Value = dv("conferido") * -1
                    cmdEstoqueCC.Parameters("pcod_relacao").Value = wn_codigotransferencia
                    cmdEstoqueCC.Parameters("patualizamp").Value = atualizamp
                    cmdEstoqueCC.ExecuteNonQuery()

                    cmdEstoqueCC.Parameters("pdtmovimento").Value = Today
                    cmdEstoqueCC.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                    cmdEstoqueCC.Parameters("pcod_produto").Value = dv("cod_produto")
                    cmdEstoqueCC.Parameters("pcod_modelo").Value = dv("cod_modelo")
                    cmdEstoqueCC.Parameters("pcod_tipo").Value = 5
                    cmdEstoqueCC.Parameters("pqtde").Value = dv("conferido")
                    cmdEstoqueCC.Parameters("pcod_relacao").Value = wn_codigotransferencia
                    cmdEstoqueCC.Parameters("patualizamp").Value = atualizamp
                    cmdEstoqueCC.ExecuteNonQuery()

                Next

                ' The log type depends on wn_procedencia: 1 selects 24, and any other value
                ' selects 25.
                If wn_procedencia = 1 Then
                    i = 24
                Else
                    i = 25
                End If
                cmdLogTipo.Parameters("pcodigo").Value = i
                ' The log is written only when logs_tipo.ativo for that type is true. It stores
                ' the date-only dt, the time text l, origin 2, and the transfer code as both
                ' document and key.
                If cmdLogTipo.ExecuteScalar = True Then
                    cmdlogs.Parameters("pcod_tipo").Value = i
                    cmdlogs.Parameters("pcod_origem").Value = 2
                    cmdlogs.Parameters("pcod_loja").Value = wn_codigoloja
                    cmdlogs.Parameters("pcod_usuario").Value = wn_codigousuario
                    cmdlogs.Parameters("pdata").Value = dt
                    cmdlogs.Parameters("phora").Value = l
                    cmdlogs.Parameters("pndocumento").Value = wn_codigotransferencia
                    cmdlogs.Parameters("pchave").Value = wn_codigotransferencia
                    cmdlogs.ExecuteNonQuery()
                End If

                ' Success is marked provisionally here. The order checks below can still turn vf
                ' off and force a rollback.
                retornoexec.Rows(0)("mensagem") = ""
                retornoexec.Rows(0)("vf") = True
            End If
            'TRATAMENTO PARA QUANDO O PEDIDO FOR UM GRUPO DE MULTIPLAS TRANSFERENCIAS
            If vf Then
                ' A single transfer (mpgrupo 0) always advances the order. A grouped one advances
                ' it only when no transfer of the group remains away from status 4.
                If codtransferenciapedido <> 0 Then
                    cmdTransferenciaPendenteMP.Parameters("pmpgrupo").Value = codtransferenciapedido
                    qtdpendente = cmdTransferenciaPendenteMP.ExecuteScalar
                    If qtdpendente = 0 Then
                        atualizarpedido = True
                    End If
                Else
                    atualizarpedido = True
                End If
            End If

            If vf Then
                ' Order handling is skipped entirely when no marketplace order code was passed.
                ' reg is reused here to hold the order's status.
                If wn_codpedidomp <> 0 Then
                    reg = cmdMpPedidoStatus.ExecuteScalar
                    If atualizarpedido = True Then
                        ' Only single transfers check the order status, which must be 8. Grouped
                        ' transfers skip this check, so the order moves to 9 whatever its current
                        ' status.
                        If codtransferenciapedido = 0 Then
                            If reg <> 8 Then
                                retornoexec.Rows(0)("mensagem") = "Status do pedido Marketplace/Site foi alterado por outro usuário. Transferência não pode ser efetivada."
                                retornoexec.Rows(0)("vf") = False
                                vf = False
                            End If
                        End If
                    End If
                    If vf Then
                        strnomeloja = ""
                        ' For grouped transfers, the history note names the destination store
                        ' through its fantasia. Single transfers leave the note empty.
                        If codtransferenciapedido <> 0 Then
                            strAux2 = cmdNomeLoja.ExecuteScalar
                            strnomeloja = "LOJA " & strAux2 & " RECEBEU - TRANSFERÊNCIA MÚLTIPLA"
                        End If
                        cmdMpPedidoStatusHist.Parameters("pobs").Value = strnomeloja

                        ' While other transfers of the group are still pending, neither the order
                        ' nor its history changes, so the note built above goes unused.
                        If atualizarpedido = True Then 'ATUALIZAR O PEDIDO
                            cmdMpPedidoStatusUp.Parameters("pcod_lojaacao").Value = wn_lojadestino
                            cmdMpPedidoStatusUp.Parameters("pcod_status").Value = 9
                            ' The history row records a fixed 8→9 change rather than the status
                            ' actually read.
                            cmdMpPedidoStatusHist.Parameters("pcod_statusde").Value = 8
                            cmdMpPedidoStatusHist.Parameters("pcod_statuspara").Value = 9
                            cmdMpPedidoStatusUp.ExecuteNonQuery()
                            cmdMpPedidoStatusHist.ExecuteNonQuery()
                        End If
                    End If
                End If
            End If
            ' Commit happens only here, so stock moves, ledger rows, logs and order changes
            ' persist together or not at all.
            If vf Then
                retornoexec.Rows(0)("mensagem") = ""
                retornoexec.Rows(0)("vf") = True
                tran.Commit()
            Else
                tran.Rollback()
            End If
            fechar_cn(cn)
        Catch ex As Exception
            ' Any database error lands here. Its message is returned and the whole transaction is
            ' undone.
            retornoexec.Rows(0)("mensagem") = Err.Description
            retornoexec.Rows(0)("vf") = False
            ' The rollback sits in its own Try so that a failure to roll back does not hide the
            ' original message.
            Try
                tran.Rollback()
            Catch exRollback As Exception
                ' The server may have already ended the transaction.
            End Try
            fechar_cn(cn)
        End Try
        Return retornoexec
    End Function

    ''' <summary>
    ''' Accepts a reservation in one step. It sets the transfer's exit and entry dates to today and
    ''' its status to 4, restores every item's qtde from qtde_original, and advances the marketplace
    ''' order to 9 once its group is complete. No stock rows, ledger rows or logs are written. It
    ''' returns the same one-row message/flag table as the entry routine.
    ''' </summary>
    Public Function aceitar_reserva_marketplace_servidor(wn_registro As Integer, wn_codigotransferencia As Integer, wn_codigoloja As Integer, wn_lojadestino As Integer, wn_codigousuario As Integer, wn_codpedidomp As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retornoexec As New DataTable("retorno")
        retornoexec.Columns.Add("mensagem", GetType(String))
        retornoexec.Columns.Add("vf", GetType(Boolean))
        retornoexec.Rows.Add()
        retornoexec.Rows(0)("mensagem") = ""
        retornoexec.Rows(0)("vf") = False
        Dim cmdLojaMoviEstoque As New System.Data.SqlClient.SqlCommand
        cmdLojaMoviEstoque.Connection = cn
        cmdLojaMoviEstoque.CommandText = "select cod_status,mpgrupo from transferencia where codigo=@pcodigo"
        cmdLojaMoviEstoque.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdLojaMoviEstoque.Parameters("pcodigo").Value = wn_codigotransferencia

        Dim cmdUpdateTransferencia As New System.Data.SqlClient.SqlCommand
        cmdUpdateTransferencia.Connection = cn
        ' Both dates use the client's Today, unlike the entry routine, which reads the server
        ' clock.
        cmdUpdateTransferencia.CommandText = "update transferencia set dtsaida=@pdtsaida,dtentrada=@pdtentrada,usuario_entrada=@pusuario_entrada,cod_status=@pcod_status where codigo=@pcodigo"
        cmdUpdateTransferencia.Parameters.Add("pdtsaida", SqlDbType.Date)
        cmdUpdateTransferencia.Parameters.Add("pdtentrada", SqlDbType.Date)
        cmdUpdateTransferencia.Parameters.Add("pusuario_entrada", SqlDbType.Int)
        cmdUpdateTransferencia.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdUpdateTransferencia.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdateTransferencia.Parameters("pdtsaida").Value = Today
        cmdUpdateTransferencia.Parameters("pdtentrada").Value = Today
        cmdUpdateTransferencia.Parameters("pusuario_entrada").Value = wn_codigousuario
        cmdUpdateTransferencia.Parameters("pcod_status").Value = 4
        cmdUpdateTransferencia.Parameters("pcodigo").Value = wn_codigotransferencia

        Dim cmdUpdateTransferenciaItem As New System.Data.SqlClient.SqlCommand
        cmdUpdateTransferenciaItem.Connection = cn
        ' Affects every item of the transfer, copying each qtde_original back into qtde.
        cmdUpdateTransferenciaItem.CommandText = "update transferencia_item set qtde=qtde_original where cod_transferencia=@pcod_transferencia"
        cmdUpdateTransferenciaItem.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cmdUpdateTransferenciaItem.Parameters("pcod_transferencia").Value = wn_codigotransferencia

        Dim cmdMpPedidoStatus As New System.Data.SqlClient.SqlCommand
        cmdMpPedidoStatus.Connection = cn
        cmdMpPedidoStatus.CommandText = "select cod_status from mp_pedido where codigo=@pcodigo"
        cmdMpPedidoStatus.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdMpPedidoStatus.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cmdMpPedidoStatusUp As New System.Data.SqlClient.SqlCommand
        cmdMpPedidoStatusUp.Connection = cn
        cmdMpPedidoStatusUp.CommandText = "update mp_pedido set cod_status=@pcod_status,cod_lojaacao=@pcod_lojaacao where codigo=@pcodigo"
        cmdMpPedidoStatusUp.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdMpPedidoStatusUp.Parameters.Add("pcod_lojaacao", SqlDbType.Int)
        cmdMpPedidoStatusUp.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdMpPedidoStatusUp.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cmdMpPedidoStatusHist As New System.Data.SqlClient.SqlCommand
        cmdMpPedidoStatusHist.Connection = cn
        cmdMpPedidoStatusHist.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)"
        cmdMpPedidoStatusHist.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdMpPedidoStatusHist.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdMpPedidoStatusHist.Parameters.Add("pcod_statusde", SqlDbType.Int)
        cmdMpPedidoStatusHist.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        cmdMpPedidoStatusHist.Parameters.Add("pdtmovimento", SqlDbType.Date)
        cmdMpPedidoStatusHist.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdMpPedidoStatusHist.Parameters("pcod_pedido").Value = wn_codpedidomp
        cmdMpPedidoStatusHist.Parameters("pcod_usuario").Value = wn_codigousuario
        cmdMpPedidoStatusHist.Parameters("pdtmovimento").Value = Today

        Dim cmdTransferenciaPendenteMP As New System.Data.SqlClient.SqlCommand
        cmdTransferenciaPendenteMP.Connection = cn
        cmdTransferenciaPendenteMP.CommandText = "select isnull(COUNT(codigo),0) as qtdpendente from transferencia where cod_status <> 4 and mpgrupo = @pmpgrupo"
        cmdTransferenciaPendenteMP.Parameters.Add("pmpgrupo", SqlDbType.Int)

        ' The history note names the acting store wn_codigoloja, while the order's cod_lojaacao is
        ' set to wn_lojadestino.
        Dim cmdNomeLoja As New System.Data.SqlClient.SqlCommand
        cmdNomeLoja.Connection = cn
        cmdNomeLoja.CommandText = "select fantasia from loja where codigo=@pcodigo"
        cmdNomeLoja.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdNomeLoja.Parameters("pcodigo").Value = wn_codigoloja

        Dim tran As SqlTransaction
        Dim reg As Integer
        Dim codtransferenciapedido As Integer = 0
        Dim qtdpendente As Integer = 0
        Dim atualizarpedido As Boolean = False
        Dim strnomeloja As String = ""
        Dim strAux2 As String = ""

        Dim dr As SqlDataReader

        ' The commands are bound to the transaction for the same reason as in the entry routine,
        ' and a failure to open returns early.
        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            cmdLojaMoviEstoque.Transaction = tran
            cmdUpdateTransferencia.Transaction = tran
            cmdUpdateTransferenciaItem.Transaction = tran
            cmdMpPedidoStatus.Transaction = tran
            cmdMpPedidoStatusUp.Transaction = tran
            cmdMpPedidoStatusHist.Transaction = tran
            cmdTransferenciaPendenteMP.Transaction = tran
            cmdNomeLoja.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            retornoexec.Rows(0)("mensagem") = Err.Description
            retornoexec.Rows(0)("vf") = False
            Return retornoexec
        End Try

        Dim vf As Boolean = True
        Try
            ' reg first holds the transfer status and is later reused for the order status.
            dr = cmdLojaMoviEstoque.ExecuteReader
            If dr.Read Then
                reg = dr.GetInt32(0)
                codtransferenciapedido = dr.GetInt32(1)
            End If
            dr.Close()
            ' Finding 4 means the reservation was already accepted, so nothing is written and the
            ' transaction is rolled back.
            If reg = 4 Then
                retornoexec.Rows(0)("mensagem") = "Status da Reserva foi alterado por outro usuário. Transferência não pode ser efetivada."
                retornoexec.Rows(0)("vf") = False
                vf = False
            End If
            If vf Then
                ' These updates run before the pending count, so within this transaction the
                ' current transfer already counts as finished for its group.
                cmdUpdateTransferencia.ExecuteNonQuery()
                cmdUpdateTransferenciaItem.ExecuteNonQuery()
            End If

            'TRATAMENTO PARA QUANDO O PEDIDO FOR UM GRUPO DE MULTIPLAS TRANSFERENCIAS
            If vf Then
                ' Same grouping rule as the entry routine: single transfers always update the
                ' order, and grouped ones only when the pending count is 0.
                If codtransferenciapedido <> 0 Then
                    cmdTransferenciaPendenteMP.Parameters("pmpgrupo").Value = codtransferenciapedido
                    qtdpendente = cmdTransferenciaPendenteMP.ExecuteScalar
                    If qtdpendente = 0 Then
                        atualizarpedido = True
                    End If
                Else
                    atualizarpedido = True
                End If
            End If

            If vf Then
                If wn_codpedidomp <> 0 Then
                    reg = cmdMpPedidoStatus.ExecuteScalar
                    If atualizarpedido = True Then
                        If codtransferenciapedido = 0 Then
                            ' Here a single transfer requires the order to be at status 5 instead
                            ' of 8.
                            If reg <> 5 Then
                                retornoexec.Rows(0)("mensagem") = "Status do pedido Marketplace/Site foi alterado por outro usuário. Transferência não pode ser efetivada."
                                retornoexec.Rows(0)("vf") = False
                                vf = False
                            End If
                        End If
                    End If
                    If vf Then
                        strnomeloja = ""
                        If codtransferenciapedido <> 0 Then
                            strAux2 = cmdNomeLoja.ExecuteScalar
                            strnomeloja = "LOJA " & strAux2 & " ACEITOU RESERVA - TRANSFERÊNCIA MÚLTIPLA"
                        End If
                        cmdMpPedidoStatusHist.Parameters("pobs").Value = strnomeloja

                        If atualizarpedido = True Then 'ATUALIZAR O PEDIDO
                            cmdMpPedidoStatusUp.Parameters("pcod_lojaacao").Value = wn_lojadestino
                            cmdMpPedidoStatusUp.Parameters("pcod_status").Value = 9
                            ' The history row takes its from-status from the value actually read,
                            ' so grouped transfers record whatever status the order had.
                            cmdMpPedidoStatusHist.Parameters("pcod_statusde").Value = reg
                            cmdMpPedidoStatusHist.Parameters("pcod_statuspara").Value = 9
                            cmdMpPedidoStatusUp.ExecuteNonQuery()
                            cmdMpPedidoStatusHist.ExecuteNonQuery()
                        End If
                    End If
                End If
            End If
            ' Commit or roll back everything as one unit, based on vf.
            If vf Then
                retornoexec.Rows(0)("mensagem") = ""
                retornoexec.Rows(0)("vf") = True
                tran.Commit()
            Else
                tran.Rollback()
            End If
            fechar_cn(cn)
        Catch ex As Exception
            ' The exception's message is returned. The rollback failure is swallowed so that
            ' message survives, and the connection is still closed.
            retornoexec.Rows(0)("mensagem") = Err.Description
            retornoexec.Rows(0)("vf") = False
            Try
                tran.Rollback()
            Catch exRollback As Exception
            End Try
            fechar_cn(cn)
        End Try
        Return retornoexec
    End Function


End Module
End Namespace
