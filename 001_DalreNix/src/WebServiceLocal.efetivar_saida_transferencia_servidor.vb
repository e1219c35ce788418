' Records that a store transfer has left, working on the server inside one SQL transaction, and
' returns a one-row table holding a message and a success flag. Every command is built and bound
' to a single connection before any work is done. The code then checks the transfer's status,
' stamps the exit date and user, and writes the checked quantity of each item. It may also write a
' log row and, for marketplace orders, move the order's status and add a history row. A failed
' check or any exception rolls back everything, and only a pass that gets through every step
' commits.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Windows.Forms
Imports DevExpress.Utils.Extensions
Imports Newtonsoft.Json.Linq

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' wn_registro picks the connection string through string_conexao. Each row of tb must have
    ''' "conferido" and "codigo_item" columns. wl_completa picks the log type, a wn_codpedidomp of
    ''' zero skips the marketplace order handling, and wn_lojadestino is written as the order's
    ''' cod_lojaacao.
    ''' </summary>
    Function efetivar_saida_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codigoloja As Integer,
                                               ByVal wn_codigousuario As Integer, ByVal wl_completa As Boolean, ByVal tb As DataTable, ByVal wn_codpedidomp As Integer,
                                               ByVal wn_lojadestino As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' The result starts with an empty message and vf False, so any path that leaves without
        ' committing reports failure unless it sets a message.
        Dim dt As New DataTable("retorno")
        dt.Columns.Add("mensagem", GetType(String))
        dt.Columns.Add("vf", GetType(Boolean))
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False
        ' This starting value is replaced by the database server's getdate() before it is used, so
        ' the recorded date and hour follow the server clock.
        Dim wd_data As Date = Today
        Dim ws_hora As String

        Dim cm_oStatusAtual As New SqlCommand
        cm_oStatusAtual.Connection = cn
        cm_oStatusAtual.CommandText = "select cod_status,mpgrupo from transferencia where codigo=@pcodigo"
        cm_oStatusAtual.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_oStatusAtual.Parameters("pcodigo").Value = wn_codigotransferencia
        Dim wn_oStatusAtual As Integer

        Dim cm_LerData As New SqlCommand
        cm_LerData.Connection = cn
        cm_LerData.CommandText = "select getdate()"

        Dim cm_UpdSaida As New SqlCommand
        cm_UpdSaida.Connection = cn
        cm_UpdSaida.CommandText = "update transferencia set dtsaida=@pdtsaida,usuario_saida=@pusuario_saida,cod_status=@pcod_status where codigo=@pcodigo"
        cm_UpdSaida.Parameters.Add("pdtsaida", SqlDbType.Date)
        cm_UpdSaida.Parameters.Add("pusuario_saida", SqlDbType.Int)
        cm_UpdSaida.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_UpdSaida.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_UpdSaida.Parameters("pusuario_saida").Value = wn_codigousuario
        ' Moving the transfer to status 3 is what the check on the current status later guards: a
        ' transfer already at 3 or above is refused, so its exit can only be recorded once.
        cm_UpdSaida.Parameters("pcod_status").Value = 3 'Em Transito
        cm_UpdSaida.Parameters("pcodigo").Value = wn_codigotransferencia

        Dim cm_UpdQtdTransferencia As New SqlCommand
        cm_UpdQtdTransferencia.Connection = cn
        ' Each item's qtde is overwritten with the quantity counted at checking, not added to.
        cm_UpdQtdTransferencia.CommandText = "update transferencia_item set qtde=@pqtde where codigo=@pcodigo"
        cm_UpdQtdTransferencia.Parameters.Add("pqtde", SqlDbType.Int)
        cm_UpdQtdTransferencia.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_LogInsert As New SqlCommand
        cm_LogInsert.Connection = cn
        cm_LogInsert.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) " &
                                   "values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cm_LogInsert.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm_LogInsert.Parameters.Add("pcod_origem", SqlDbType.Int)
        cm_LogInsert.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_LogInsert.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_LogInsert.Parameters.Add("pdata", SqlDbType.Date)
        cm_LogInsert.Parameters.Add("phora", SqlDbType.VarChar)
        cm_LogInsert.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cm_LogInsert.Parameters.Add("pchave", SqlDbType.Int)

        Dim cm_VerificarLgoPossuiLog As New SqlCommand
        cm_VerificarLgoPossuiLog.Connection = cn
        cm_VerificarLgoPossuiLog.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cm_VerificarLgoPossuiLog.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_oStatusPedidoAtual As New SqlCommand
        cm_oStatusPedidoAtual.Connection = cn
        cm_oStatusPedidoAtual.CommandText = "select cod_status from mp_pedido where codigo=@pcodigo"
        cm_oStatusPedidoAtual.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_oStatusPedidoAtual.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cm_PedidoAtualizaStatus As New SqlCommand
        cm_PedidoAtualizaStatus.Connection = cn
        cm_PedidoAtualizaStatus.CommandText = "update mp_pedido set cod_status=@pcod_status,cod_lojaacao=@pcod_lojaacao where codigo=@pcodigo"
        cm_PedidoAtualizaStatus.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_PedidoAtualizaStatus.Parameters.Add("pcod_lojaacao", SqlDbType.Int)
        cm_PedidoAtualizaStatus.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_PedidoAtualizaStatus.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cm_StatusPedidoHistorico As New SqlCommand
        cm_StatusPedidoHistorico.Connection = cn
        cm_StatusPedidoHistorico.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) " &
                                               "values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)"
        cm_StatusPedidoHistorico.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cm_StatusPedidoHistorico.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_StatusPedidoHistorico.Parameters.Add("pcod_statusde", SqlDbType.Int)
        cm_StatusPedidoHistorico.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        cm_StatusPedidoHistorico.Parameters.Add("pdtmovimento", SqlDbType.Date)
        cm_StatusPedidoHistorico.Parameters.Add("pobs", SqlDbType.VarChar)
        cm_StatusPedidoHistorico.Parameters("pcod_pedido").Value = wn_codpedidomp
        cm_StatusPedidoHistorico.Parameters("pcod_usuario").Value = wn_codigousuario
        cm_StatusPedidoHistorico.Parameters("pdtmovimento").Value = Today

        Dim cm_VerificarMpGrupoNaoEstaPendente As New SqlCommand
        cm_VerificarMpGrupoNaoEstaPendente.Connection = cn
        ' Counts the other transfers in the same marketplace group that are not yet at status 4.
        ' The current transfer is left out through codigo <> @pcodigo.
        cm_VerificarMpGrupoNaoEstaPendente.CommandText = "select isnull(COUNT(codigo),0) as qtdpendente from transferencia where cod_status <> 4 and mpgrupo = @pmpgrupo and codigo <> @pcodigo"
        cm_VerificarMpGrupoNaoEstaPendente.Parameters.Add("pmpgrupo", SqlDbType.Int)
        cm_VerificarMpGrupoNaoEstaPendente.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_VerificarMpGrupoNaoEstaPendente.Parameters("pcodigo").Value = wn_codigotransferencia

        Dim cm_NomeLoja As New SqlCommand
        cm_NomeLoja.Connection = cn
        cm_NomeLoja.CommandText = "select fantasia from loja where codigo=@pcodigo"
        cm_NomeLoja.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_NomeLoja.Parameters("pcodigo").Value = wn_codigoloja

        Dim wn_c As Integer
        Dim tr As SqlTransaction
        Dim wn_StatusAtualMpPedido As Integer = 0
        Dim wn_MpGrupo As Integer = 0
        Dim wn_QtdPendente As Integer = 0
        ' Set True when this transfer is not in a group, or when no other transfer in its group is
        ' still pending. Only then is the marketplace order's status advanced.
        Dim wl_MpGrupoSoUm As Boolean = False
        Dim ws_obsLog As String = ""
        Dim ws_lojaenvioNome As String = ""

        Try
            ' If opening the connection or starting the transaction fails, the function returns at
            ' once with the error text. So the later Catch only runs once tr has been assigned.
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            ' Every command shares one connection that has an open transaction, so each must be
            ' enlisted in tr or SqlClient refuses to run it.
            cm_oStatusAtual.Transaction = tr
            cm_LerData.Transaction = tr
            cm_UpdSaida.Transaction = tr
            cm_UpdQtdTransferencia.Transaction = tr
            cm_LogInsert.Transaction = tr
            cm_VerificarLgoPossuiLog.Transaction = tr
            cm_oStatusPedidoAtual.Transaction = tr
            cm_PedidoAtualizaStatus.Transaction = tr
            cm_StatusPedidoHistorico.Transaction = tr
            cm_VerificarMpGrupoNaoEstaPendente.Transaction = tr
            cm_NomeLoja.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = Err.Description
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try

        Dim wl_continuar As Boolean = True
        Try
            Dim r_oStatusAtual As SqlDataReader
            ' If no transfer row is found, both the status and mpgrupo stay at zero. GetInt32
            ' throws on a NULL column, and the outer Catch then rolls back.
            r_oStatusAtual = cm_oStatusAtual.ExecuteReader
            If r_oStatusAtual.Read Then
                wn_oStatusAtual = r_oStatusAtual.GetInt32(0)
                wn_MpGrupo = r_oStatusAtual.GetInt32(1)
            End If
            r_oStatusAtual.Close()
            ' A status of 3 or more means the transfer was already sent or moved further by
            ' someone else, for example by a second exit on the same transfer.
            If wn_oStatusAtual >= 3 Then
                dt.Rows(0).Item("mensagem") = "Status da Transferência foi alterado por outro usuário. Transferência não pode ser efetivada."
                dt.Rows(0).Item("vf") = False
                wl_continuar = False
            End If
            If wl_continuar Then
                wd_data = cm_LerData.ExecuteScalar
                ' The hour and minute are taken from the full server timestamp before
                ' data_sem_hora reduces wd_data to a date. That same date then goes to both the
                ' transfer row and the log.
                ws_hora = strzeron(Hour(wd_data), 2) & ":" & strzeron(Minute(wd_data), 2)
                wd_data = data_sem_hora(wd_data)
                cm_UpdSaida.Parameters("pdtsaida").Value = wd_data
                cm_UpdSaida.ExecuteNonQuery()
                ' Goes through every row of tb in order. An empty table leaves the item quantities
                ' untouched, but the exit is still recorded.
                For wn_c = 0 To tb.Rows.Count - 1
                    With tb.Rows(wn_c)
                        cm_UpdQtdTransferencia.Parameters("pqtde").Value = .Item("conferido") 'Valor Conferido
                        cm_UpdQtdTransferencia.Parameters("pcodigo").Value = .Item("codigo_item")
                        cm_UpdQtdTransferencia.ExecuteNonQuery()
                    End With
                Next
                Dim wn_codTipoSaida As Integer
                ' A complete exit is logged as type 21 and a partial one as type 22.
                If wl_completa Then
                    wn_codTipoSaida = 21
                Else
                    wn_codTipoSaida = 22
                End If
                cm_VerificarLgoPossuiLog.Parameters("pcodigo").Value = wn_codTipoSaida
                ' A log row is written only when the logs_tipo row for that type has ativo set to
                ' true.
                If cm_VerificarLgoPossuiLog.ExecuteScalar = True Then
                    cm_LogInsert.Parameters("pcod_tipo").Value = wn_codTipoSaida
                    cm_LogInsert.Parameters("pcod_origem").Value = 2
                    cm_LogInsert.Parameters("pcod_loja").Value = wn_codigoloja
                    cm_LogInsert.Parameters("pcod_usuario").Value = wn_codigousuario
                    cm_LogInsert.Parameters("pdata").Value = wd_data
                    cm_LogInsert.Parameters("phora").Value = ws_hora
                    ' Both the document number and the key carry the transfer code. The document
                    ' number is bound as VarChar, so the integer is sent as text.
                    cm_LogInsert.Parameters("pndocumento").Value = wn_codigotransferencia
                    cm_LogInsert.Parameters("pchave").Value = wn_codigotransferencia
                    cm_LogInsert.ExecuteNonQuery()
                End If
            End If
            'Controle do Market Place
            If wl_continuar Then
                ' Example: in a group of three transfers where the other two are already at status
                ' 4, the count is 0 and this transfer closes the group. If one of the others is
                ' still open, the count is 1 and the order is left alone.
                If wn_MpGrupo <> 0 Then
                    cm_VerificarMpGrupoNaoEstaPendente.Parameters("pmpgrupo").Value = wn_MpGrupo
                    ' The isnull makes this always a number; zero means no other transfer in the
                    ' group has a status other than 4.
                    wn_QtdPendente = cm_VerificarMpGrupoNaoEstaPendente.ExecuteScalar
                    If wn_QtdPendente = 0 Then
                        wl_MpGrupoSoUm = True
                    End If
                Else
                    wl_MpGrupoSoUm = True
                End If
            End If
            If wl_continuar Then
                If wn_codpedidomp <> 0 Then
                    ' The order's current status is read only when a marketplace order code was
                    ' given.
                    wn_StatusAtualMpPedido = cm_oStatusPedidoAtual.ExecuteScalar
                    If wl_MpGrupoSoUm Then
                        ' Only an ungrouped transfer requires the order to be at status 5. When
                        ' the last transfer of a group is sent, the order status is not checked.
                        If wn_MpGrupo = 0 Then
                            If wn_StatusAtualMpPedido <> 5 Then
                                dt.Rows(0).Item("mensagem") = "Status do pedido Marketplace/Site foi alterado por outro usuário. Transferência não pode ser efetivada."
                                dt.Rows(0).Item("vf") = False
                                wl_continuar = False
                            End If
                        End If
                    End If
                    If wl_continuar Then
                        ws_obsLog = ""
                        ' For grouped transfers, the history note names the sending store, looked
                        ' up from wn_codigoloja's fantasia.
                        If wn_MpGrupo <> 0 Then
                            ws_lojaenvioNome = cm_NomeLoja.ExecuteScalar
                            ws_obsLog = "LOJA " & ws_lojaenvioNome & " ENVIOU - TRANSFERÊNCIA MÚLTIPLA"
                        End If
                        cm_StatusPedidoHistorico.Parameters("pobs").Value = ws_obsLog
                        ' When other transfers in the group are still pending, neither the order
                        ' nor its history changes, and the obs value set above goes unused.
                        If wl_MpGrupoSoUm Then
                            ' An ungrouped transfer moves the order to 8. The last transfer of a
                            ' group moves it to 9 instead. In both cases the history records 5 as
                            ' the old status rather than the value actually read.
                            If wn_MpGrupo = 0 Then
                                cm_PedidoAtualizaStatus.Parameters("pcod_lojaacao").Value = wn_lojadestino
                                cm_PedidoAtualizaStatus.Parameters("pcod_status").Value = 8 'POSTO DE ENTREGA
                                cm_StatusPedidoHistorico.Parameters("pcod_statusde").Value = 5 'PRONTO PARA RETIRADA
                                cm_StatusPedidoHistorico.Parameters("pcod_statuspara").Value = 8 'POSTO DE ENTREGA
                            Else
                                cm_PedidoAtualizaStatus.Parameters("pcod_lojaacao").Value = wn_lojadestino
                                cm_PedidoAtualizaStatus.Parameters("pcod_status").Value = 9 'LIBERADO PARA TRANSFERÊNCIA
                                cm_StatusPedidoHistorico.Parameters("pcod_statusde").Value = 5 'PRONTO PARA RETIRADA
                                cm_StatusPedidoHistorico.Parameters("pcod_statuspara").Value = 9 'LIBERADO PARA TRANSFERÊNCIA
                            End If
                            cm_PedidoAtualizaStatus.ExecuteNonQuery()
                            cm_StatusPedidoHistorico.ExecuteNonQuery()
                        End If
                    End If
                End If
            End If
            ' The commit happens only when every check passed. Any check that set wl_continuar
            ' False rolls back all the updates and inserts made before it, including the item
            ' quantities and the log row.
            If wl_continuar Then
                dt.Rows(0).Item("mensagem") = ""
                dt.Rows(0).Item("vf") = True
                tr.Commit()
            Else
                tr.Rollback()
            End If
            fechar_cn(cn)
        Catch ex As Exception
            ' Any exception inside the work rolls back the whole transaction and returns
            ' Err.Description as the message, with vf False.
            tr.Rollback()
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = Err.Description
            dt.Rows(0).Item("vf") = False
        End Try
        ' Assigning to the function name returns the table. vf is True only when the commit went
        ' through.
        efetivar_saida_transferencia_servidor = dt
    End Function

End Module
End Namespace
