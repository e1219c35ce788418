' Sends queued store records to the central server and pulls server tables into the local
' database. Each web call goes either through WebServiceLocal when wc_tipoacesso is "D" or through
' a ServiceNVSoapClient pointed at wc_cnWeb. Both transmit functions read local data for wn_chave
' over cnTransmissao and call the server. Only when the reply's first row reports sucesso do they
' delete venda_fila entry wn_codigo inside a transaction, so a failed call leaves that entry in
' place. atualizacao_tabelas_servidor downloads a DataSet into the module-level ds, applies it
' with atualizar_tabelas_locais, and only then asks the server to delete its tables. Failures are
' reported through erro_comunica_velmerex and/or gravar_log and become a False return instead of
' an exception.
Imports DalreNix.webLordaNor
Namespace DalreNix
Partial Module RotinasComunicacao
    ''' <summary>
    ''' Reset to False at the start of atualizacao_tabelas_servidor.
    ''' </summary>
    Dim wl_erronaatualizacaolocal As Boolean


    ''' <summary>
    ''' Holds the DataSet downloaded by atualizacao_tabelas_servidor;
    ''' transmite_nfce_canceladainutilizada declares its own local ds, which hides this one inside
    ''' that function.
    ''' </summary>
    Dim ds As DataSet

    ''' <summary>
    ''' Asks the server whether order wn_chave was recorded and, if so, removes queue entry
    ''' wn_codigo. For example, entry 15 for order 230 reads order 230's date, queries the server
    ''' for 230, and deletes venda_fila row 15 only when the reply's sucesso is True. Returns True
    ''' only after that delete commits.
    ''' </summary>
    Public Function status_pedido_valetroca_efetivado(wn_codigo As Integer, wn_chave As Integer) As Boolean
        '===================================================================================
        'MONTAGEM DOS PARAMETROS DA ENTIDADE EMPRESA PARA VERIFICAR SE EFETIVOU O ENVIO PARA O SERVIDOR
        '===================================================================================
        Dim dt As New DataTable

        Dim comando As New SqlClient.SqlCommand
        comando.Connection = cnTransmissao
        comando.CommandText = "select data from pedido_cabec where codigo=@pcodigo"
        comando.Parameters.Add("pcodigo", SqlDbType.Int)
        comando.Parameters("pcodigo").Value = wn_chave
        ' Defaults to today so the server call still gets a date when the lookup query throws.
        Dim wdt_datamovimento As Date = Today
        Try
            ' The shared cnTransmissao is opened and closed around each database step, so it is
            ' closed again before the web call is made.
            abrir_cnSQL(cnTransmissao)
            wdt_datamovimento = comando.ExecuteScalar
            fechar_cn(cnTransmissao)
        Catch ex As Exception
            fechar_cn(cnTransmissao)
            erro_comunica_velmerex("Function status_pedido_valetroca_efetivado - PARTE 1 - " & Err.Description)
        End Try

        Dim resultado = True
        ' Mode "D" goes through WebServiceLocal, and any other value builds a SOAP client at
        ' wc_cnWeb; both paths call the same operation with the same arguments.
        If wc_tipoacesso = "D" Then
            Try
                dt = WebServiceLocal.venda_fila_statuspedidovtemitido(wn_wregcliente, stLoja.codigo, wn_chave, wdt_datamovimento)
            Catch ex As Exception
                erro_comunica_velmerex("Function status_pedido_valetroca_efetivado - PARTE 2 - " & Err.Description)
                resultado = False
            End Try
        Else
            Try
                Dim ws As New ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                dt = ws.venda_fila_statuspedidovtemitido(wn_wregcliente, stLoja.codigo, wn_chave, wdt_datamovimento)
            Catch ex As Exception
                erro_comunica_velmerex("Function status_pedido_valetroca_efetivado - PARTE 2 - " & Err.Description)
                resultado = False
            End Try
        End If


        ' A thrown web call ends here with False, since dt would still be the empty table created
        ' above.
        If resultado = False Then
            status_pedido_valetroca_efetivado = False
            Exit Function
        End If
        ' An empty reply counts as not confirmed, and the queue entry is kept.
        If dt.Rows.Count = 0 Then
            status_pedido_valetroca_efetivado = False
        Else
            If dt.Rows(0).Item("sucesso") = True Then
                Dim comando1 As New SqlClient.SqlCommand
                comando1.Connection = cnTransmissao
                comando1.CommandText = "delete from venda_fila where codigo=@pcodigo"
                comando1.Parameters.Add("pcodigo", SqlDbType.Int)
                comando1.Parameters("pcodigo").Value = wn_codigo

                Dim dr_trans As SqlClient.SqlTransaction
                ' Opening the connection and starting the transaction are guarded separately, so a
                ' failure there exits before dr_trans is used.
                Try
                    abrir_cnSQL(cnTransmissao)
                    dr_trans = cnTransmissao.BeginTransaction
                    comando1.Transaction = dr_trans

                Catch ex As Exception
                    gravar_log(Err.Description)
                    erro_comunica_velmerex("Function status_pedido_valetroca_efetivado PARTE 3 - " & Err.Description)
                    fechar_cn(cnTransmissao)
                    status_pedido_valetroca_efetivado = False
                    Exit Function
                End Try
                Try
                    comando1.ExecuteNonQuery()
                    dr_trans.Commit()
                    fechar_cn(cnTransmissao)
                    status_pedido_valetroca_efetivado = True
                Catch ex As Exception
                    ' Rolling back keeps the queue row when the delete fails, and the function
                    ' reports False.
                    dr_trans.Rollback()
                    fechar_cn(cnTransmissao)
                    gravar_log(Err.Description)
                    erro_comunica_velmerex("Function status_pedido_valetroca_efetivado PARTE 4 - " & Err.Description)
                    status_pedido_valetroca_efetivado = False
                End Try

            Else
                ' When sucesso is False, the server's mensagem is logged and reported, and the
                ' queue entry stays.
                gravar_log("Erro WebService - " & dt.Rows(0).Item("mensagem"))
                erro_comunica_velmerex("Erro WebService - " & dt.Rows(0).Item("mensagem"))
                status_pedido_valetroca_efetivado = False
            End If
        End If
    End Function
    ''' <summary>
    ''' Uploads the nfce_canceladainutilizada record wn_chave, then clears both it and queue entry
    ''' wn_codigo once the server accepts it. If no local record exists, nothing is sent and the
    ''' result counts as success, so the queue entry is still removed.
    ''' </summary>
    Public Function transmite_nfce_canceladainutilizada(wn_codigo As Integer, wn_chave As Integer) As Boolean
        Dim resultado As Boolean = False
        Dim dt As New DataTable
        Dim ds As New DataSet


        Dim da As New SqlClient.SqlDataAdapter
        ' criar_tabela runs with this table name and ds before Fill, so the dataset has a table of
        ' that name to fill and later send whole to the server.
        Call criar_tabela("nfce_canceladainutilizada", ds, True)


        Dim comando As New SqlClient.SqlCommand
        comando.Connection = cnTransmissao
        comando.CommandText = "select * from nfce_canceladainutilizada where codigo=@pcodigo"
        comando.Parameters.Add("pcodigo", SqlDbType.Int)
        comando.Parameters("pcodigo").Value = wn_chave
        Try
            abrir_cnSQL(cnTransmissao)
            da = New SqlClient.SqlDataAdapter(comando)
            da.Fill(ds.Tables("nfce_canceladainutilizada"))
            fechar_cn(cnTransmissao)
        Catch ex As Exception
            fechar_cn(cnTransmissao)
            erro_comunica_velmerex("Function transmite_nfce_canceladainutilizada - PARTE 1 - " & Err.Description)
            transmite_nfce_canceladainutilizada = False
            Exit Function
        End Try
        '==========================================================================================
        resultado = False
        ' If rows were found, the whole dataset is sent; if none were found, the server is skipped
        ' and cleanup runs with resultado True.
        If ds.Tables("nfce_canceladainutilizada").Rows.Count <> 0 Then
            Dim resultado1 As Boolean = True
            If wc_tipoacesso = "D" Then
                Try
                    dt = WebServiceLocal.venda_fila_sobe_nfce_canceladainulitilizada(wn_wregcliente, stLoja.codigo, ds)

                Catch ex As Exception
                    erro_comunica_velmerex("Function transmite_nfce_canceladainutilizada - PARTE 2 - " & Err.Description)
                    resultado1 = False
                End Try
            Else

                Try
                    Dim ws As New ServiceNVSoapClient
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    dt = ws.venda_fila_sobe_nfce_canceladainulitilizada(wn_wregcliente, stLoja.codigo, ds)

                Catch ex As Exception
                    erro_comunica_velmerex("Function transmite_nfce_canceladainutilizada - PARTE 2 - " & Err.Description)
                    resultado1 = False
                End Try
            End If
            '==========================================================================================
            If resultado1 = False Then
                transmite_nfce_canceladainutilizada = False
                Exit Function
            End If
            If dt.Rows.Count = 0 Then
                transmite_nfce_canceladainutilizada = False
                Exit Function
            End If
            ' Only the first reply row's sucesso decides the outcome.
            resultado = dt.Rows(0).Item("sucesso")

        Else

            resultado = True
        End If
        '==========================================================================================
        If resultado = True Then
            Dim comando1 As New SqlClient.SqlCommand
            comando1.Connection = cnTransmissao
            comando1.CommandText = "delete from venda_fila where codigo=@pcodigo"
            comando1.Parameters.Add("pcodigo", SqlDbType.Int)
            comando1.Parameters("pcodigo").Value = wn_codigo

            Dim comando2 As New SqlClient.SqlCommand
            comando2.Connection = cnTransmissao
            comando2.CommandText = "delete from nfce_canceladainutilizada where codigo=@pcodigo"
            comando2.Parameters.Add("pcodigo", SqlDbType.Int)
            comando2.Parameters("pcodigo").Value = wn_chave

            ' Both deletes share one transaction, so the queue entry and the local record are
            ' removed together, or neither is removed on any error.
            Dim dr_trans As SqlClient.SqlTransaction
            Try
                abrir_cnSQL(cnTransmissao)
                dr_trans = cnTransmissao.BeginTransaction
                comando1.Transaction = dr_trans
                comando2.Transaction = dr_trans
            Catch ex As Exception
                gravar_log(Err.Description)
                erro_comunica_velmerex("Function transmite_nfce_canceladainutilizada PARTE 3 - " & Err.Description)
                fechar_cn(cnTransmissao)
                transmite_nfce_canceladainutilizada = False
                Exit Function
            End Try

            Try
                comando1.ExecuteNonQuery()
                comando2.ExecuteNonQuery()
                dr_trans.Commit()
                fechar_cn(cnTransmissao)
                transmite_nfce_canceladainutilizada = True
            Catch ex As Exception
                dr_trans.Rollback()
                fechar_cn(cnTransmissao)
                gravar_log(Err.Description)
                erro_comunica_velmerex("Function transmite_nfce_canceladainutilizada PARTE 4 - " & Err.Description)
                transmite_nfce_canceladainutilizada = False
            End Try
        Else
            ' Reached only when rows were sent and sucesso came back False, so dt here holds at
            ' least one row.
            gravar_log("Erro WebService - " & dt.Rows(0).Item("mensagem"))
            erro_comunica_velmerex("Erro WebService - " & dt.Rows(0).Item("mensagem"))
            transmite_nfce_canceladainutilizada = False
        End If

    End Function


    ''' <summary>
    ''' Refreshes local tables from the server, passing wl_cargatoral both to the download and to
    ''' atualizar_tabelas_locais. Returns False when the download throws, returns no tables, or the
    ''' local update fails. Errors from the final server delete are reported but do not change the
    ''' result.
    ''' </summary>
    Public Function atualizacao_tabelas_servidor(wl_cargatoral As Boolean) As Boolean
        '==============================================================================
        'ROTINA PARA ATUALIZAR AS TABELAS DE RESPALDO E VENDA NO ARQUIVO LOCAL - CONTINGENCIA
        '==============================================================================
        wl_erronaatualizacaolocal = False
        Dim resultado As Boolean = True
        Dim resultado_normal As Boolean = True
        ' One client instance serves both the download and the later delete call, and its endpoint
        ' is set before each call.
        Dim ws As New ServiceNVSoapClient

        Dim wl_comunica As Boolean = True
        If wc_tipoacesso = "D" Then
            Try
                ds = WebServiceLocal.carregar_tabelas_Servidor(wn_wregcliente, stLoja.codigo, wl_cargatoral, wc_versao)
            Catch ex As Exception
                wl_comunica = False
                erro_comunica_velmerex("Function atualizacao_tabelas_servidor PARTE 1 - " & Err.Description)
            End Try
        Else

            Try
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                ds = ws.carregar_tabelas_Servidor(wn_wregcliente, stLoja.codigo, wl_cargatoral, wc_versao)
            Catch ex As Exception
                wl_comunica = False
                erro_comunica_velmerex("Function atualizacao_tabelas_servidor PARTE 1 - " & Err.Description)
            End Try
        End If


        ' Each later stage runs only while resultado is still True, so the first failure skips the
        ' rest, including the server delete.
        If wl_comunica = False Then
            gravar_log("Não foi possível carregar as tabelas do Servidor. Verifique sua conexão com a Internet e/ou tente mais tarde.")
            resultado = False
            resultado_normal = False
        End If
        '============================================================================

        If resultado = True Then
            If ds.Tables.Count = 0 Then
                gravar_log("Não foi possível carregar as tabelas do Servidor. Verifique sua conexão com a Internet e/ou tente mais tarde.")
                resultado = False
                resultado_normal = False
            End If
        End If

        '============================================================================
        If resultado = True Then
            If atualizar_tabelas_locais(wl_cargatoral, ds) = False Then
                gravar_log("Não foi possível atualizar as tabelas locais. Tente mais tarde.")
                resultado = False
                resultado_normal = False
            End If
        End If

        '============================================================================
        If resultado = True Then
            ' When the downloaded atualizar_nfce table has rows, the first row's atualizar value
            ' is copied into stNFCe.comunicacao.
            If ds.Tables("atualizar_nfce").Rows.Count <> 0 Then
                stNFCe.comunicacao = ds.Tables("atualizar_nfce").Rows(0).Item("atualizar")
            End If

            ' The server delete is reached only after atualizar_tabelas_locais has succeeded on
            ' this download.
            If wc_tipoacesso = "D" Then
                Try
                    WebServiceLocal.deletar_tabelas_servidor(wn_wregcliente, stLoja.codigo)
                Catch ex As Exception
                    erro_comunica_velmerex("Function atualizacao_tabelas_servidor PARTE 3 - " & Err.Description)
                End Try
            Else
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    ws.deletar_tabelas_servidor(wn_wregcliente, stLoja.codigo)
                Catch ex As Exception
                    erro_comunica_velmerex("Function atualizacao_tabelas_servidor PARTE 3 - " & Err.Description)
                End Try
            End If
        End If
        ' resultado_normal is cleared at every point where resultado is, so it carries the same
        ' outcome.
        Return resultado_normal
    End Function


End Module
End Namespace
