' Sends queued sales records from the local SQL Server database to a remote service, and removes
' each entry from venda_fila once the service accepts it. Each public routine gets a queue row id
' (wn_codigo) and the id of the source record (wn_chave), and reads that record over the shared
' cnTransmissao connection. It then sends the record straight through WebServiceLocal when
' wc_tipoacesso is "D", or otherwise through a SOAP client pointed at wc_cnWeb. The reply is a
' DataTable whose first row carries a "sucesso" flag and a "mensagem" text; only a true flag leads
' to the delete, so a failed send leaves the row for a later pass. Failures go to
' Rotinas.erro_comunica_velmerex and, on most paths, also to log_transmissao through gravar_log.
Imports DalreNix.CaixaSAT
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Net
Imports DevExpress.XtraReports.UI
Imports System.Net.Mail
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module RotinasComunicacao

    ''' <summary>
    ''' Sends one sale header from venda_cabec, found by wn_chave, and on success deletes queue row
    ''' wn_codigo. Returns True only when the service reports success and the delete commits.
    ''' </summary>
    Public Function atualiza_cabecalho_venda(ByVal wn_codigo As Integer, ByVal wn_chave As Integer) As Boolean

        Dim dtRetorno As New DataTable("filalocal")
        Dim daFilam As New SqlClient.SqlDataAdapter
        Dim wtb_retorno As New DataTable
        Dim wn_codvendacabec As Integer = 0
        Dim wc_chaveretaguarda As String = ""
        Dim wd_data As Date = Today
        Dim wn_vlliquido As Single = 0
        Dim wc_sat_chaveacesso As String = ""
        Dim wc_xmlsat As String = ""
        Dim wc_cnpjemissor As String = ""
        Dim wn_nfcenumero As Integer = 0
        Dim wn_nfceserie As Integer = 0

        ' The sale date sent is today's date unless stMensagemCaixa.data_operacao is a valid date
        ' within the bounds checked on the next line. Outside them, today's date is kept.
        If IsDate(stMensagemCaixa.data_operacao) Then
            If stMensagemCaixa.data_operacao >= "01/01/2000" And stMensagemCaixa.data_operacao <= "31/12/2100" Then
                wd_data = stMensagemCaixa.data_operacao
            End If
        End If

        Dim cmmTransmissao As New SqlClient.SqlCommand
        cmmTransmissao.Connection = cnTransmissao

        ' If no venda_cabec row matches wn_chave, Read returns False and the defaults set above
        ' (zeros and empty strings) are still sent to the service.
        cmmTransmissao.CommandText = "select chaveretaguarda,cpfcnpj,vlliquido,sat_chaveacesso,xmlsat,cnpjemissor,nfcenumero,nfceserie from venda_cabec where codigo=@pcodigo"
        cmmTransmissao.Parameters.Add("pcodigo", SqlDbType.Int)
        cmmTransmissao.Parameters("pcodigo").Value = wn_chave
        Try
            ' The connection is opened only for this read and closed before the web call, so it is
            ' not held open during the network round trip.
            Call Rotinas.abrir_cnSQL(cnTransmissao)
            Dim drTrans As SqlClient.SqlDataReader = cmmTransmissao.ExecuteReader
            If drTrans.Read Then
                wn_codvendacabec = drTrans.GetInt32(0)
                wc_chaveretaguarda = drTrans.GetString(1)
                wn_vlliquido = drTrans.GetDecimal(2)
                wc_sat_chaveacesso = drTrans.GetString(3)
                wc_xmlsat = drTrans.GetString(4)
                wc_cnpjemissor = drTrans.GetString(5)
                wn_nfcenumero = drTrans.GetInt32(6)
                wn_nfceserie = drTrans.GetInt32(7)
            End If
            drTrans.Close()
            Call Rotinas.fechar_cn(cnTransmissao)
        Catch ex As Exception
            gravar_log(Err.Description)
            Call Rotinas.erro_comunica_velmerex("Function atualiza_cabecalho_venda PARTE 1 - " & Err.Description)
            Call Rotinas.fechar_cn(cnTransmissao)
            Return False
        End Try

        Dim wbTransmitido As Boolean = True

        ' "D" calls WebServiceLocal in-process. Any other value builds a SOAP client whose
        ' endpoint is replaced by wc_cnWeb, so the address comes from configuration at run time.
        If wc_tipoacesso = "D" Then
            Try
                wtb_retorno = WebServiceLocal.venda_fila_atualizacabecalho(wn_wregcliente, wn_codvendacabec, wc_chaveretaguarda, stLoja.codigo, wd_data, wn_vlliquido, wc_sat_chaveacesso, wc_xmlsat, wc_cnpjemissor, wn_nfcenumero, wn_nfceserie)
            Catch ex As Exception
                Call Rotinas.erro_comunica_velmerex("Function atualiza_cabecalho_venda PARTE 2 - " & Err.Description)
                wbTransmitido = False
            End Try
        Else
            ' Declared as Nothing outside the Try, so the Finally can tell whether the constructor
            ' itself threw before calling Abort.
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wtb_retorno = ws.venda_fila_atualizacabecalho(wn_wregcliente, wn_codvendacabec, wc_chaveretaguarda, stLoja.codigo, wd_data, wn_vlliquido, wc_sat_chaveacesso, wc_xmlsat, wc_cnpjemissor, wn_nfcenumero, wn_nfceserie)
            Catch ex As Exception
                Call Rotinas.erro_comunica_velmerex("Function atualiza_cabecalho_venda PARTE 2 - " & Err.Description)
                wbTransmitido = False
            Finally
                ' Abort tears the channel down at once, on success as well. The reply is already
                ' held in wtb_retorno by then.
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If

        ' A send that threw is already reported to erro_comunica_velmerex. Returning here leaves
        ' the queue row in place.
        If wbTransmitido = False Then
            Return False
        End If

        ' An empty reply table returns False without writing a log or error entry, and the queue
        ' row stays in place.
        If wtb_retorno.Rows.Count = 0 Then
            Return False
        End If

        ' Only the first reply row is checked; any further rows are ignored.
        If wtb_retorno.Rows(0)("sucesso") = True Then
            '...DELETA DA FILA DO CLIENTE
            Dim cmmDelete As New SqlClient.SqlCommand
            cmmDelete.Connection = cnTransmissao

            ' The delete targets the queue row id wn_codigo, not the venda_cabec key wn_chave.
            cmmDelete.CommandText = "delete from venda_fila where codigo=@pcodigo"
            cmmDelete.Parameters.Add("pcodigo", SqlDbType.Int)
            cmmDelete.Parameters("pcodigo").Value = wn_codigo
            Dim cmmTransacao As SqlClient.SqlTransaction
            ' Opening the connection and starting the transaction have their own Try, so a failure
            ' there returns False before anything is deleted.
            Try
                Call Rotinas.abrir_cnSQL(cnTransmissao)
                cmmTransacao = cnTransmissao.BeginTransaction
                cmmDelete.Transaction = cmmTransacao
            Catch ex As Exception
                gravar_log(Err.Description)
                Call Rotinas.erro_comunica_velmerex("Function atualiza_cabecalho_venda PARTE 3 - " & Err.Description)
                Call Rotinas.fechar_cn(cnTransmissao)
                Return False
            End Try
            Try
                cmmDelete.ExecuteNonQuery()
                cmmTransacao.Commit()
                Call Rotinas.fechar_cn(cnTransmissao)
                Return True
            Catch ex As Exception
                ' A failed delete is rolled back, so the row stays in venda_fila and the same
                ' header is sent again on a later pass.
                cmmTransacao.Rollback()
                Call Rotinas.fechar_cn(cnTransmissao)
                gravar_log(Err.Description)
                Call Rotinas.erro_comunica_velmerex("Function atualiza_cabecalho_venda PARTE 4 - " & Err.Description)
                Return False
            End Try
        Else
            ' Reached only when the service answered with a false "sucesso". Its "mensagem" text
            ' is both logged and reported.
            gravar_log("Erro WebService - " & wtb_retorno.Rows(0)("mensagem"))
            Call Rotinas.erro_comunica_velmerex("Erro WebService - " & wtb_retorno.Rows(0)("mensagem"))
            Return False
        End If

    End Function

    ''' <summary>
    ''' Sends one order, with its header and items, as a single DataSet, then deletes queue row
    ''' wn_codigo. A missing header counts as already sent: the row is deleted without calling the
    ''' service.
    ''' </summary>
    Public Function transmite_pedido_venda(ByVal wn_codigo As Integer, ByVal wn_chave As Integer) As Boolean

        Dim dtRetorno As New DataTable
        Dim wds As New DataSet
        Dim daFilam As New SqlClient.SqlDataAdapter
        ' Both tables are created in wds by name before filling, because the Fill calls below look
        ' them up by name. The DataSet sent to the service carries both tables.
        Call Rotinas.criar_tabela("pedido_cabec", wds, True)
        Call Rotinas.criar_tabela("pedido_item", wds, True)

        Dim cmmSKT As New SqlClient.SqlCommand
        cmmSKT.Connection = cnTransmissao

        cmmSKT.CommandText = "select * from pedido_cabec where codigo=@pcodigo"
        cmmSKT.Parameters.Add("pcodigo", SqlDbType.Int)
        cmmSKT.Parameters("pcodigo").Value = wn_chave
        Dim cmmSKI As New SqlClient.SqlCommand
        cmmSKI.Connection = cnTransmissao

        ' Items are read in codigo order, so the service receives them in the order they were
        ' stored.
        cmmSKI.CommandText = "select * from pedido_item where cod_pedido=@pcod_pedido order by codigo"
        cmmSKI.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmmSKI.Parameters("pcod_pedido").Value = wn_chave

        Try
            Call Rotinas.abrir_cnSQL(cnTransmissao)
            daFilam = New SqlClient.SqlDataAdapter(cmmSKT)
            daFilam.Fill(wds.Tables.Item("pedido_cabec"))
            daFilam = New SqlClient.SqlDataAdapter(cmmSKI)
            daFilam.Fill(wds.Tables.Item("pedido_item"))
            ' The connection is closed again before the web call, as in the header routine above.
            Call Rotinas.fechar_cn(cnTransmissao)
        Catch ex As Exception
            Call Rotinas.fechar_cn(cnTransmissao)
            Call Rotinas.erro_comunica_velmerex("Function transmite_pedido_venda - PARTE 1 - " & Err.Description)
            Return False
        End Try
        Dim wlTransmitido As Boolean = False
        ' With no header row the service is skipped and wlTransmitido becomes True. For example,
        ' if order 57 no longer exists in pedido_cabec, its queue row is simply removed.
        If wds.Tables.Item("pedido_cabec").Rows.Count <> 0 Then
            Dim wbTransmitido As Boolean = True
            If wc_tipoacesso = "D" Then
                Try
                    dtRetorno = WebServiceLocal.venda_fila_sobepedido(wn_wregcliente, stLoja.codigo, wds)
                Catch ex As Exception
                    Call Rotinas.erro_comunica_velmerex("Function transmite_pedido_venda - PARTE 2 - " & Err.Description)
                    wbTransmitido = False
                End Try
            Else
                Try
                    ' Built inside the outer Try, so a constructor failure skips the inner Finally
                    ' and goes straight to the outer Catch as a PARTE 2 error.
                    Dim ws As New webLordaNor.ServiceNVSoapClient
                    Try
                        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        dtRetorno = ws.venda_fila_sobepedido(wn_wregcliente, stLoja.codigo, wds)
                    Finally
                        ws.Abort()
                    End Try
                Catch ex As Exception
                    Call Rotinas.erro_comunica_velmerex("Function transmite_pedido_venda - PARTE 2 - " & Err.Description)
                    wbTransmitido = False
                End Try
            End If

            If wbTransmitido = False Then
                Return False
            End If

            If dtRetorno.Rows.Count = 0 Then
                Return False
            End If
            ' The "sucesso" value is taken as the Boolean result. A false value falls through to
            ' the Else below, which logs "mensagem".
            wlTransmitido = dtRetorno.Rows(0)("sucesso")
        Else
            wlTransmitido = True
        End If
        If wlTransmitido = True Then
            '...DELETA DA FILA DO CLIENTE
            Dim cmmDelete As New SqlClient.SqlCommand
            cmmDelete.Connection = cnTransmissao

            cmmDelete.CommandText = "delete from venda_fila where codigo=@pcodigo"
            cmmDelete.Parameters.Add("pcodigo", SqlDbType.Int)
            cmmDelete.Parameters("pcodigo").Value = wn_codigo
            Dim cmmTransacao As SqlClient.SqlTransaction
            Try
                Call Rotinas.abrir_cnSQL(cnTransmissao)
                cmmTransacao = cnTransmissao.BeginTransaction
                cmmDelete.Transaction = cmmTransacao
            Catch ex As Exception
                gravar_log(Err.Description)
                Call Rotinas.erro_comunica_velmerex("Function transmite_pedido_venda PARTE 3 - " & Err.Description)
                Call Rotinas.fechar_cn(cnTransmissao)
                Return False
            End Try
            Try
                cmmDelete.ExecuteNonQuery()
                cmmTransacao.Commit()
                Call Rotinas.fechar_cn(cnTransmissao)
                Return True
            Catch ex As Exception
                cmmTransacao.Rollback()
                Call Rotinas.fechar_cn(cnTransmissao)
                gravar_log(Err.Description)
                Call Rotinas.erro_comunica_velmerex("Function transmite_pedido_venda PARTE 4 - " & Err.Description)
                Return False
            End Try
        Else
            ' Reached only after a reply whose "sucesso" was false. A missing header or an empty
            ' reply never gets here.
            gravar_log("Erro WebService - " & dtRetorno.Rows(0)("mensagem"))
            Call Rotinas.erro_comunica_velmerex("Erro WebService - " & dtRetorno.Rows(0)("mensagem"))
            Return False
        End If

    End Function

    ''' <summary>
    ''' Sends the pedido_cabec row of a cancelled order, found by wn_chave, without its items. Like
    ''' transmite_pedido_venda, it treats a missing header as done and deletes queue row wn_codigo.
    ''' </summary>
    Public Function atualiza_pedido_cancelado(ByVal wn_codigo As Integer, ByVal wn_chave As Integer) As Boolean

        Dim dtRetorno As New DataTable
        ' The table is named "pedido_cabec" so that the table sent to the service carries that
        ' name.
        Dim wtb_pedido_cabec As New DataTable("pedido_cabec")
        Dim daFilam As New SqlClient.SqlDataAdapter

        Dim cmmSKT As New SqlClient.SqlCommand
        cmmSKT.Connection = cnTransmissao

        cmmSKT.CommandText = "select * from pedido_cabec where codigo=@pcodigo"
        cmmSKT.Parameters.Add("pcodigo", SqlDbType.Int)
        cmmSKT.Parameters("pcodigo").Value = wn_chave

        Try
            Call Rotinas.abrir_cnSQL(cnTransmissao)
            daFilam = New SqlClient.SqlDataAdapter(cmmSKT)
            daFilam.Fill(wtb_pedido_cabec)
            Call Rotinas.fechar_cn(cnTransmissao)
        Catch ex As Exception
            Call Rotinas.fechar_cn(cnTransmissao)
            Call Rotinas.erro_comunica_velmerex("Function atualiza_pedido_cancela - PARTE 1 - " & Err.Description)
            Return False
        End Try
        Dim wlTransmitido As Boolean = False
        ' An empty result skips the service and deletes the queue row, the same way a missing
        ' order is handled when sending orders.
        If wtb_pedido_cabec.Rows.Count <> 0 Then
            Dim wbTransmitido As Boolean = True
            If wc_tipoacesso = "D" Then
                Try
                    dtRetorno = WebServiceLocal.venda_fila_pedidocancelado(wn_wregcliente, stLoja.codigo, wtb_pedido_cabec)
                Catch ex As Exception
                    Call Rotinas.erro_comunica_velmerex("Function atualiza_pedido_cancela - PARTE 2 - " & Err.Description)
                    wbTransmitido = False
                End Try
            Else
                Try
                    Dim ws As New webLordaNor.ServiceNVSoapClient
                    Try
                        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        dtRetorno = ws.venda_fila_pedidocancelado(wn_wregcliente, stLoja.codigo, wtb_pedido_cabec)
                    Finally
                        ws.Abort()
                    End Try
                Catch ex As Exception
                    Call Rotinas.erro_comunica_velmerex("Function atualiza_pedido_cancela - PARTE 2 - " & Err.Description)
                    wbTransmitido = False
                End Try
            End If

            If wbTransmitido = False Then
                Return False
            End If

            If dtRetorno.Rows.Count = 0 Then
                Return False
            End If
            ' Only the first reply row decides the outcome. A false "sucesso" leads to the log and
            ' error report below, and the queue row is kept.
            wlTransmitido = dtRetorno.Rows(0)("sucesso")
        Else
            wlTransmitido = True
        End If
        If wlTransmitido = True Then
            '...DELETA DA FILA DO CLIENTE
            Dim cmmDelete As New SqlClient.SqlCommand
            cmmDelete.Connection = cnTransmissao

            cmmDelete.CommandText = "delete from venda_fila where codigo=@pcodigo"
            cmmDelete.Parameters.Add("pcodigo", SqlDbType.Int)
            cmmDelete.Parameters("pcodigo").Value = wn_codigo
            Dim cmmTransacao As SqlClient.SqlTransaction
            Try
                Call Rotinas.abrir_cnSQL(cnTransmissao)
                cmmTransacao = cnTransmissao.BeginTransaction
                cmmDelete.Transaction = cmmTransacao
            Catch ex As Exception
                gravar_log(Err.Description)
                Call Rotinas.erro_comunica_velmerex("Function atualiza_pedido_cancela PARTE 3 - " & Err.Description)
                Call Rotinas.fechar_cn(cnTransmissao)
                Return False
            End Try
            Try
                cmmDelete.ExecuteNonQuery()
                cmmTransacao.Commit()
                Call Rotinas.fechar_cn(cnTransmissao)
                Return True
            Catch ex As Exception
                cmmTransacao.Rollback()
                Call Rotinas.fechar_cn(cnTransmissao)
                gravar_log(Err.Description)
                Call Rotinas.erro_comunica_velmerex("Function atualiza_pedido_cancela PARTE 4 - " & Err.Description)
                Return False
            End Try
        Else
            gravar_log("Erro WebService - " & dtRetorno.Rows(0)("mensagem"))
            Call Rotinas.erro_comunica_velmerex("Erro WebService - " & dtRetorno.Rows(0)("mensagem"))
            Return False
        End If

    End Function

    ''' <summary>
    ''' Appends one row to log_transmissao with today's date, the time from
    ''' Rotinas.hora_minuto_segundo and the event text. It uses cnLog, not cnTransmissao, so callers
    ''' can log while their own connection state is in any condition.
    ''' </summary>
    Public Function gravar_log(ByVal wc_evento As String) As Boolean

        ' Keeps at most the first 150 characters. A 200-character error text is stored as its
        ' first 150, and a shorter text is stored unchanged.
        wc_evento = Mid(wc_evento, 1, 150)
        Dim cmm As New SqlClient.SqlCommand
        cmm.Connection = cnLog

        cmm.CommandText = "insert into log_transmissao (data,hora,evento) values (@pdata,@phora,@pevento)"
        cmm.Parameters.Add("pdata", SqlDbType.Date)
        cmm.Parameters.Add("phora", SqlDbType.VarChar)
        cmm.Parameters.Add("pevento", SqlDbType.VarChar)
        cmm.Parameters("pdata").Value = Today
        cmm.Parameters("phora").Value = Rotinas.hora_minuto_segundo()
        cmm.Parameters("pevento").Value = wc_evento
        Try
            Call Rotinas.abrir_cnSQL(cnLog)
            cmm.ExecuteNonQuery()
            Call Rotinas.fechar_cn(cnLog)
        Catch ex As Exception
            Call Rotinas.fechar_cn(cnLog)
        End Try
        ' The only return, so the result is True whether or not the row was written.
        Return True

    End Function

    ''' <summary>
    ''' Works out locally, with no web call, whether the order under wn_chave is finished
    ''' (cod_status 2). If it is and no later queue entries exist for it, the routine deletes queue
    ''' row wn_codigo and returns True; otherwise it returns False.
    ''' </summary>
    Public Function verifica_pedido_foi_efetivado(ByVal wn_codigo As Integer, ByVal wn_chave As Integer) As Boolean

        Dim wlEfetivado As Boolean = False
        Dim cmmcod_status As New SqlClient.SqlCommand
        cmmcod_status.Connection = cnTransmissao

        cmmcod_status.CommandText = "select cod_status from pedido_cabec where codigo=@pcodigo"
        cmmcod_status.Parameters.Add("pcodigo", SqlDbType.Int)
        cmmcod_status.Parameters("pcodigo").Value = wn_chave

        Dim cmmdelete As New SqlClient.SqlCommand
        cmmdelete.Connection = cnTransmissao

        cmmdelete.CommandText = "delete from venda_fila where codigo=@pcodigo"
        cmmdelete.Parameters.Add("pcodigo", SqlDbType.Int)
        cmmdelete.Parameters("pcodigo").Value = wn_codigo

        Dim cmmvendafila As New SqlClient.SqlCommand
        cmmvendafila.Connection = cnTransmissao

        ' Sums the codigo values of queue rows for the same chave with a higher codigo, or returns
        ' 0 when there are none. Since codigo values are compared as being greater than wn_codigo,
        ' any such row gives a nonzero total, which is read as "a later transmission is still
        ' pending".
        cmmvendafila.CommandText = "select isnull(sum(codigo),0) from venda_fila where chave=@pchave and codigo>@pcodigo"
        cmmvendafila.Parameters.Add("pchave", SqlDbType.Int)
        cmmvendafila.Parameters.Add("pcodigo", SqlDbType.Int)
        cmmvendafila.Parameters("pchave").Value = wn_chave
        cmmvendafila.Parameters("pcodigo").Value = wn_codigo

        Dim wn_cod_status As Integer
        Dim wn_contafila As Integer = 0
        Try
            Call Rotinas.abrir_cnSQL(cnTransmissao)
            wn_cod_status = cmmcod_status.ExecuteScalar
            ' Any status other than 2 leaves wlEfetivado False and deletes nothing.
            If wn_cod_status = 2 Then
                '...verifica se existem outras transmissoes referente a esse pedido
                wn_contafila = cmmvendafila.ExecuteScalar
                If wn_contafila = 0 Then
                    wlEfetivado = True
                    '...apaga wn_codigo referente a pedido na venda_fila (entao e a ultima transmissao)
                    cmmdelete.ExecuteNonQuery()
                Else
                    wlEfetivado = False
                End If
            End If
            Call Rotinas.fechar_cn(cnTransmissao)
        Catch ex As Exception
            Call Rotinas.fechar_cn(cnTransmissao)
            Call Rotinas.erro_comunica_velmerex("Function verifica_pedido_foi_efetivado - PARTE 1 - " & Err.Description)
        End Try

        Return wlEfetivado

    End Function

    ''' <summary>
    ''' Asks the service to remove the order identified by wn_chave and its date, and on success
    ''' deletes queue row wn_codigo. Unlike the other routines, it calls the service even when the
    ''' order row could not be read.
    ''' </summary>
    Public Function apagar_pedido_valetroca_efetivado(ByVal wn_codigo As Integer, ByVal wn_chave As Integer) As Boolean

        Dim dtRetorno As New DataTable
        Dim cmmcod_status As New SqlClient.SqlCommand
        cmmcod_status.Connection = cnTransmissao

        cmmcod_status.CommandText = "select data from pedido_cabec where codigo=@pcodigo"
        cmmcod_status.Parameters.Add("pcodigo", SqlDbType.Int)
        cmmcod_status.Parameters("pcodigo").Value = wn_chave
        ' Starts as today's date, so if the read below throws, the request still goes out with
        ' today's date.
        Dim wd_datapedido As Date = Today
        Try
            Call Rotinas.abrir_cnSQL(cnTransmissao)
            wd_datapedido = cmmcod_status.ExecuteScalar
            Call Rotinas.fechar_cn(cnTransmissao)
        Catch ex As Exception
            Call Rotinas.fechar_cn(cnTransmissao)
            ' After this error the routine goes on to the web call rather than returning.
            Call Rotinas.erro_comunica_velmerex("Function apagar_pedido_valetroca_efetivado - PARTE 1 - " & Err.Description)
        End Try

        Dim wlTransmitido As Boolean = True

        ' The same choice between the in-process service and the SOAP client at wc_cnWeb as in the
        ' routines above.
        If wc_tipoacesso = "D" Then
            Try
                dtRetorno = WebServiceLocal.venda_fila_apagapedidovtemitido(wn_wregcliente, stLoja.codigo, wn_chave, wd_datapedido)
            Catch ex As Exception
                Call Rotinas.erro_comunica_velmerex("Function apagar_pedido_valetroca_efetivado - PARTE 2 - " & Err.Description)
                wlTransmitido = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    ' Only the keys and the date are sent; no order rows go to the service.
                    dtRetorno = ws.venda_fila_apagapedidovtemitido(wn_wregcliente, stLoja.codigo, wn_chave, wd_datapedido)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                Call Rotinas.erro_comunica_velmerex("Function apagar_pedido_valetroca_efetivado - PARTE 2 - " & Err.Description)
                wlTransmitido = False
            End Try
        End If

        If wlTransmitido = False Then
            Return False
        End If

        ' An empty reply returns False without logging, and the queue row stays in place.
        If dtRetorno.Rows.Count = 0 Then
            Return False
        End If

        ' A true "sucesso" leads to the transactional delete. Any other value logs and reports
        ' "mensagem" and keeps the row.
        If dtRetorno.Rows(0)("sucesso") = True Then
            '...DELETA DA FILA DO CLIENTE
            Dim cmmDelete As New SqlClient.SqlCommand
            cmmDelete.Connection = cnTransmissao

            cmmDelete.CommandText = "delete from venda_fila where codigo=@pcodigo"
            cmmDelete.Parameters.Add("pcodigo", SqlDbType.Int)
            cmmDelete.Parameters("pcodigo").Value = wn_codigo
            Dim cmmTransacao As SqlClient.SqlTransaction
            Try
                Call Rotinas.abrir_cnSQL(cnTransmissao)
                cmmTransacao = cnTransmissao.BeginTransaction
                cmmDelete.Transaction = cmmTransacao
            Catch ex As Exception
                gravar_log(Err.Description)
                Call Rotinas.erro_comunica_velmerex("Function apagar_pedido_valetroca_efetivado PARTE 3 - " & Err.Description)
                ' Returns without closing cnTransmissao, unlike the matching branch in the other
                ' routines.
                Return False
            End Try
            Try
                cmmDelete.ExecuteNonQuery()
                cmmTransacao.Commit()
                Call Rotinas.fechar_cn(cnTransmissao)
                Return True
            Catch ex As Exception
                ' A failed delete is rolled back, so the service is asked again on a later pass
                ' for a queue row it may already have acted on.
                cmmTransacao.Rollback()
                Call Rotinas.fechar_cn(cnTransmissao)
                gravar_log(Err.Description)
                Call Rotinas.erro_comunica_velmerex("Function apagar_pedido_valetroca_efetivado PARTE 4 - " & Err.Description)
                Return False
            End Try
        Else
            gravar_log("Erro WebService - " & dtRetorno.Rows(0)("mensagem"))
            Call Rotinas.erro_comunica_velmerex("Erro WebService - " & dtRetorno.Rows(0)("mensagem"))
            Return False
        End If

    End Function

End Module
End Namespace
