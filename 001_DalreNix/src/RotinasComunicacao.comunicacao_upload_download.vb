Namespace DalreNix
Partial Module RotinasComunicacao

    ' Troca completa com a Retaguarda: sobe a fila venda_fila e depois baixa as tabelas do servidor.
    ' wl_manual: chamada pelo usuário (mensagens na tela); wl_auto: usuário VELMEREX (mostra os erros de comunicação).
    Public Function comunicacao_upload_download(ByVal wl_manual As Boolean, ByVal wl_auto As Boolean) As Boolean

        If stLoja.emcomunicacao Then
            If wl_manual Then mensagem("Atenção!", "Sistema em comunicação no momento. Tente mais tarde.")
            Return False
        End If
        If stLoja.pausa_comunicacao = "S" Then
            If wl_manual Then mensagem("Atenção!", "Sistema em Pausa.")
            Return False
        End If

        Dim wl_exibirerros As Boolean = stLoja.exibirmensagemerrocomunicacao
        stLoja.exibirmensagemerrocomunicacao = wl_auto
        em_comunicacao(True)
        If wl_manual Then exibir_aguardando()

        gravar_log("Início da comunicação" & IIf(wl_manual, " (manual).", "."))
        Dim wl_upload As Boolean = transmitir_fila_vendas()
        Dim wl_download As Boolean = atualizacao_tabelas_servidor(False)
        gravar_log("Fim da comunicação - envio: " & IIf(wl_upload, "OK", "ERRO") & " - recebimento: " & IIf(wl_download, "OK", "ERRO") & ".")

        If wl_manual Then fechar_aguardando()
        em_comunicacao(False)
        stLoja.exibirmensagemerrocomunicacao = wl_exibirerros

        If wl_manual Then
            If wl_upload And wl_download Then
                mensagem("Comunicação", "Comunicação efetuada com sucesso.")
            Else
                erro_comum("Comunicação não foi concluída. Verifique o LOG de comunicação.")
            End If
        End If
        Return wl_upload And wl_download

    End Function

    ' Sobe a fila em ordem de código. A primeira falha interrompe o envio, para que nenhum registro
    ' passe à frente de outro do qual depende (caixa antes das vendas, venda antes do cancelamento).
    Function transmitir_fila_vendas() As Boolean
        Dim tbFila As DataTable = carrega_cadastro_padrao("venda_fila", "codigo", "")
        If tb_Vazia(tbFila) Then
            gravar_log("Não foi possível ler a fila de transmissão.")
            erro_comunica_velmerex("Function transmitir_fila_vendas - PARTE 1 - Não foi possível ler a fila de transmissão.")
            Return False
        End If

        For Each drFila As DataRow In tbFila.Rows
            Dim wn_codigo As Integer = drFila("codigo")
            Dim wn_chave As Integer = drFila("chave")
            Dim wl_ok As Boolean
            Select Case drFila("tiporegistro")
                Case 1
                    wl_ok = transmite_abertura_caixa(wn_codigo, wn_chave)
                Case 2
                    wl_ok = transmite_fechamento_caixa(wn_codigo, wn_chave)
                Case 3
                    wl_ok = transmite_venda(wn_codigo, wn_chave)
                Case 4
                    wl_ok = transmite_cancelamento_venda(wn_codigo, wn_chave)
                Case 5
                    wl_ok = atualiza_cabecalho_venda(wn_codigo, wn_chave)
                Case 6
                    ' Pedido já efetivado e sem outra transmissão pendente não precisa subir.
                    wl_ok = verifica_pedido_foi_efetivado(wn_codigo, wn_chave) OrElse transmite_pedido_venda(wn_codigo, wn_chave)
                Case 7
                    wl_ok = atualiza_pedido_cancelado(wn_codigo, wn_chave)
                Case 8
                    wl_ok = apagar_pedido_valetroca_efetivado(wn_codigo, wn_chave)
                Case 9
                    wl_ok = status_pedido_valetroca_efetivado(wn_codigo, wn_chave)
                Case 10
                    wl_ok = transmite_nfce_canceladainutilizada(wn_codigo, wn_chave)
                Case Else
                    gravar_log("Fila " & wn_codigo & ": tipo de registro " & drFila("tiporegistro") & " desconhecido.")
                    wl_ok = True
            End Select
            If Not wl_ok Then
                gravar_log("Fila " & wn_codigo & " (tipo " & drFila("tiporegistro") & ", chave " & wn_chave & ") não transmitida.")
                Return False
            End If
        Next
        Return True
    End Function

    ' Tipo 1: abertura de caixa. A chave do caixa na Retaguarda fica em venda_caixa.chaveretaguarda.
    Function transmite_abertura_caixa(ByVal wn_codigo As Integer, ByVal wn_chave As Integer) As Boolean
        Dim tb As DataTable = carrega_cadastro_query_int("select cod_usuario,estacao,dtabre,hrabre from venda_caixa where codigo=@pvalor", wn_chave)
        If tb_Vazia(tb) Then Return erro_leitura_fila("transmite_abertura_caixa")
        If tb.Rows.Count = 0 Then Return apagar_fila_transmitida(wn_codigo, Nothing, "transmite_abertura_caixa")

        Dim dtRetorno As New DataTable
        Try
            With tb.Rows(0)
                If wc_tipoacesso = "D" Then
                    dtRetorno = WebServiceLocal.venda_fila_abrecaixa(wn_wregcliente, stLoja.codigo, .Item("cod_usuario"), .Item("estacao"), .Item("dtabre"), .Item("hrabre"), data_fila(.Item("dtabre")))
                Else
                    Dim ws As New webLordaNor.ServiceNVSoapClient
                    Try
                        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        dtRetorno = ws.venda_fila_abrecaixa(wn_wregcliente, stLoja.codigo, .Item("cod_usuario"), .Item("estacao"), .Item("dtabre"), .Item("hrabre"), data_fila(.Item("dtabre")))
                    Finally
                        ws.Abort()
                    End Try
                End If
            End With
        Catch ex As Exception
            erro_comunica_velmerex("Function transmite_abertura_caixa - PARTE 2 - " & Err.Description)
            Return False
        End Try
        If Not retorno_sucesso(dtRetorno) Then Return False

        Dim cm As New SqlClient.SqlCommand
        cm.CommandText = "update venda_caixa set chaveretaguarda=@pchaveretaguarda where codigo=@pcodigo"
        cm.Parameters.Add("pchaveretaguarda", SqlDbType.Int).Value = dtRetorno.Rows(0)("chave")
        cm.Parameters.Add("pcodigo", SqlDbType.Int).Value = wn_chave
        Return apagar_fila_transmitida(wn_codigo, cm, "transmite_abertura_caixa")
    End Function

    ' Tipo 2: fechamento de caixa. Espera a abertura ter subido (chaveretaguarda preenchida).
    Function transmite_fechamento_caixa(ByVal wn_codigo As Integer, ByVal wn_chave As Integer) As Boolean
        Dim tb As DataTable = carrega_cadastro_query_int("select isnull(chaveretaguarda,0) as chaveretaguarda,isnull(dtfecha,dtabre) as dtfecha,isnull(hrfecha,'') as hrfecha from venda_caixa where codigo=@pvalor", wn_chave)
        If tb_Vazia(tb) Then Return erro_leitura_fila("transmite_fechamento_caixa")
        If tb.Rows.Count = 0 Then Return apagar_fila_transmitida(wn_codigo, Nothing, "transmite_fechamento_caixa")
        If tb.Rows(0)("chaveretaguarda") = 0 Then Return False

        Dim dtRetorno As New DataTable
        Try
            With tb.Rows(0)
                If wc_tipoacesso = "D" Then
                    dtRetorno = WebServiceLocal.venda_fila_fechacaixa(wn_wregcliente, stLoja.codigo, .Item("chaveretaguarda"), .Item("dtfecha"), .Item("hrfecha"), data_fila(.Item("dtfecha")))
                Else
                    Dim ws As New webLordaNor.ServiceNVSoapClient
                    Try
                        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        dtRetorno = ws.venda_fila_fechacaixa(wn_wregcliente, stLoja.codigo, .Item("chaveretaguarda"), .Item("dtfecha"), .Item("hrfecha"), data_fila(.Item("dtfecha")))
                    Finally
                        ws.Abort()
                    End Try
                End If
            End With
        Catch ex As Exception
            erro_comunica_velmerex("Function transmite_fechamento_caixa - PARTE 2 - " & Err.Description)
            Return False
        End Try
        If Not retorno_sucesso(dtRetorno) Then Return False
        Return apagar_fila_transmitida(wn_codigo, Nothing, "transmite_fechamento_caixa")
    End Function

    ' Tipo 3: venda ou operação de caixa, com itens e pagamentos, no formato de venda_fila_registro3.
    ' A chave da venda na Retaguarda fica em venda_cabec.chaveretaguarda.
    Function transmite_venda(ByVal wn_codigo As Integer, ByVal wn_chave As Integer) As Boolean
        Dim tbCabec As DataTable = carrega_cadastro_query_int("select c.codigo,c.cod_vendatipo as cod_tipo,isnull(c.cod_vendamovimento,0) as cod_movimento,c.cod_usuario,c.cod_usuariodesconto,c.cod_usuariotroca,c.cod_vendedor," &
            "isnull(x.chaveretaguarda,-1) as cod_caixa,isnull(c.cod_pedido,0) as pedido,c.cod_estacao as estacao,c.data,c.hora,c.vldesconto,c.vlliquido,isnull(c.tiposn,0) as tiposn,isnull(c.bccomissao,0) as bccomissao," &
            "isnull(c.cpfcnpj,'') as cpfcnpj,c.codcliente,isnull(c.valemercadoria,0) as valemercadoria,c.cod_funcionario,isnull(c.pagocashback,0) as pagocashback,c.cod_respositorisattroca,isnull(c.usouatacado,0) as usouatacado," &
            "isnull(c.cod_pedidomp,0) as cod_pedidomp,isnull(c.sat_chaveacesso,'') as sat_chaveacesso,isnull(c.xmlsat,'') as xmlsat,isnull(c.cnpjemissor,'') as cnpjemissor,isnull(c.nfcenumero,0) as nfcenumero," &
            "isnull(c.nfceserie,0) as nfceserie,isnull(c.obs,'') as obs,isnull(p.data,c.data) as datapedido,isnull(p.cod_sacolaefetivou,0) as codigosacola " &
            "from venda_cabec c left join venda_caixa x on c.cod_caixaloja=x.codigo left join pedido_cabec p on c.cod_pedido=p.codigo where c.codigo=@pvalor", wn_chave)
        Dim tbItem As DataTable = carrega_cadastro_query_int("select i.cod_venda,i.cod_produto,i.operacao,i.qtde,i.precopadrao,i.desconto_v,i.precoliquido,isnull(i.usouatacado,0) as usouatacado,isnull(m.cod_modelo,0) as cod_modelo " &
            "from venda_item i left join produto p on i.cod_produto=p.codigo left join modelo_cor m on p.cod_modelocor=m.codigo where i.cod_venda=@pvalor", wn_chave)
        Dim tbFinanceiro As DataTable = carrega_cadastro_query_int("select cod_venda,cod_vendapagto,valor,parcelas,isnull(NSU,'') as NSU,isnull(TEF,0) as TEF,isnull(codbandeira,'') as codbandeira from venda_financeiro where cod_venda=@pvalor", wn_chave)
        If tb_Vazia(tbCabec) Or tb_Vazia(tbItem) Or tb_Vazia(tbFinanceiro) Then Return erro_leitura_fila("transmite_venda")
        If tbCabec.Rows.Count = 0 Then Return apagar_fila_transmitida(wn_codigo, Nothing, "transmite_venda")

        Dim dr As DataRow = tbCabec.Rows(0)
        ' -1: venda sem caixa; 0: caixa ainda não transmitido, a venda espera.
        If dr("cod_caixa") = 0 Then Return False
        If dr("cod_caixa") = -1 Then dr("cod_caixa") = 0
        tbCabec.Columns.Add("dtvendastring", GetType(String))
        tbCabec.Columns.Add("hrvenda", GetType(TimeSpan))
        dr("dtvendastring") = data_fila(dr("data"))
        Dim wt_hora As TimeSpan
        TimeSpan.TryParse(dr("hora") & "", wt_hora)
        dr("hrvenda") = wt_hora
        tbCabec.TableName = "venda_cabec"
        tbItem.TableName = "venda_item"
        tbFinanceiro.TableName = "venda_financeiro"
        Dim wds As New DataSet
        wds.Tables.Add(tbCabec)
        wds.Tables.Add(tbItem)
        wds.Tables.Add(tbFinanceiro)

        Dim dtRetorno As New DataTable
        Try
            If wc_tipoacesso = "D" Then
                dtRetorno = WebServiceLocal.venda_fila_registro3(wn_wregcliente, stLoja.codigo, wds, dr("datapedido"), stLoja.LojaMovEstoque, dr("codigosacola"))
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dtRetorno = ws.venda_fila_registro3(wn_wregcliente, stLoja.codigo, wds, dr("datapedido"), stLoja.LojaMovEstoque, dr("codigosacola"))
                Finally
                    ws.Abort()
                End Try
            End If
        Catch ex As Exception
            erro_comunica_velmerex("Function transmite_venda - PARTE 2 - " & Err.Description)
            Return False
        End Try
        If Not retorno_sucesso(dtRetorno) Then Return False

        Dim cm As New SqlClient.SqlCommand
        cm.CommandText = "update venda_cabec set chaveretaguarda=@pchaveretaguarda where codigo=@pcodigo"
        cm.Parameters.Add("pchaveretaguarda", SqlDbType.Int).Value = dtRetorno.Rows(0)("chave")
        cm.Parameters.Add("pcodigo", SqlDbType.Int).Value = wn_chave
        If Not apagar_fila_transmitida(wn_codigo, cm, "transmite_venda") Then Return False

        ' Cashback gerado pela venda: a mensagem ao cliente sai da loja (SMS ou WhatsApp).
        With dtRetorno.Rows(0)
            If dtRetorno.Columns.Contains("wcodigocashback") AndAlso .Item("wcodigocashback") <> 0 Then
                Dim wc_envio As String = "ZZZ"
                Try
                    If .Item("canalpadrao") = 1 Then
                        If .Item("wlsmsapi") Then wc_envio = enviarSMS(.Item("wcu"), .Item("wcs"), .Item("fonecashback"), .Item("mensagemcashback"), .Item("wlenviolocal"), True)
                    Else
                        wc_envio = enviar_whatsapp_gwapi(.Item("wcu"), .Item("wcs"), .Item("fonecashback"), .Item("mensagemcashback"))
                    End If
                Catch ex As Exception
                End Try
                If wc_envio <> "000" Then gravar_log("Cashback " & .Item("wcodigocashback") & ": mensagem não enviada (" & wc_envio & ").")
            End If
        End With
        Return True
    End Function

    ' Tipo 4: cancelamento de venda ou operação. Espera a venda ter subido (chaveretaguarda preenchida).
    Function transmite_cancelamento_venda(ByVal wn_codigo As Integer, ByVal wn_chave As Integer) As Boolean
        Dim tb As DataTable = carrega_cadastro_query_int("select c.cod_usuario,isnull(c.chaveretaguarda,0) as chaveretaguarda,c.cod_vendatipo,isnull(c.cod_vendamovimento,0) as cod_vendamovimento,c.vlliquido," &
            "isnull(c.sat_chaveacesso,'') as sat_chaveacesso,isnull(c.sat_chaveacessocancela,'') as sat_chaveacessocancela,c.data,isnull(c.xmlsatcancela,'') as xmlsatcancela,isnull(c.dtcancela,c.data) as dtcancela," &
            "isnull(c.hrcancela,'') as hrcancela,isnull(c.motivocancela,'') as motivocancela,isnull(p.cod_sacolaefetivou,0) as codigosacola,isnull(c.cnpjemissor,'') as cnpjemissor,isnull(c.nfcenumero,0) as nfcenumero," &
            "isnull(c.nfceserie,0) as nfceserie from venda_cabec c left join pedido_cabec p on c.cod_pedido=p.codigo where c.codigo=@pvalor", wn_chave)
        If tb_Vazia(tb) Then Return erro_leitura_fila("transmite_cancelamento_venda")
        If tb.Rows.Count = 0 Then Return apagar_fila_transmitida(wn_codigo, Nothing, "transmite_cancelamento_venda")
        If tb.Rows(0)("chaveretaguarda") = 0 Then Return False

        Dim dtRetorno As New DataTable
        Try
            With tb.Rows(0)
                If wc_tipoacesso = "D" Then
                    dtRetorno = WebServiceLocal.venda_fila_cancelamento(wn_wregcliente, stLoja.codigo, .Item("cod_usuario"), .Item("chaveretaguarda"), .Item("cod_vendatipo"), .Item("cod_vendamovimento"), .Item("vlliquido"), .Item("sat_chaveacesso"), .Item("sat_chaveacessocancela"), .Item("data"), .Item("xmlsatcancela"), .Item("dtcancela"), .Item("hrcancela"), .Item("motivocancela"), stLoja.LojaMovEstoque, .Item("codigosacola"), .Item("cnpjemissor"), .Item("nfcenumero"), .Item("nfceserie"))
                Else
                    Dim ws As New webLordaNor.ServiceNVSoapClient
                    Try
                        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        dtRetorno = ws.venda_fila_cancelamento(wn_wregcliente, stLoja.codigo, .Item("cod_usuario"), .Item("chaveretaguarda"), .Item("cod_vendatipo"), .Item("cod_vendamovimento"), .Item("vlliquido"), .Item("sat_chaveacesso"), .Item("sat_chaveacessocancela"), .Item("data"), .Item("xmlsatcancela"), .Item("dtcancela"), .Item("hrcancela"), .Item("motivocancela"), stLoja.LojaMovEstoque, .Item("codigosacola"), .Item("cnpjemissor"), .Item("nfcenumero"), .Item("nfceserie"))
                    Finally
                        ws.Abort()
                    End Try
                End If
            End With
        Catch ex As Exception
            erro_comunica_velmerex("Function transmite_cancelamento_venda - PARTE 2 - " & Err.Description)
            Return False
        End Try
        If Not retorno_sucesso(dtRetorno) Then Return False
        Return apagar_fila_transmitida(wn_codigo, Nothing, "transmite_cancelamento_venda")
    End Function

    ' Apaga a linha da fila e executa cmExtra (se houver) na mesma transação.
    Function apagar_fila_transmitida(ByVal wn_codigo As Integer, ByVal cmExtra As SqlClient.SqlCommand, ByVal wc_funcao As String) As Boolean
        Dim cmDelete As New SqlClient.SqlCommand
        cmDelete.Connection = cnTransmissao
        cmDelete.CommandText = "delete from venda_fila where codigo=@pcodigo"
        cmDelete.Parameters.Add("pcodigo", SqlDbType.Int).Value = wn_codigo
        Dim trFila As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cnTransmissao)
            trFila = cnTransmissao.BeginTransaction
        Catch ex As Exception
            fechar_cn(cnTransmissao)
            gravar_log(Err.Description)
            erro_comunica_velmerex("Function " & wc_funcao & " PARTE 3 - " & Err.Description)
            Return False
        End Try
        Try
            cmDelete.Transaction = trFila
            cmDelete.ExecuteNonQuery()
            If cmExtra IsNot Nothing Then
                cmExtra.Connection = cnTransmissao
                cmExtra.Transaction = trFila
                cmExtra.ExecuteNonQuery()
            End If
            trFila.Commit()
            fechar_cn(cnTransmissao)
            Return True
        Catch ex As Exception
            trFila.Rollback()
            fechar_cn(cnTransmissao)
            gravar_log(Err.Description)
            erro_comunica_velmerex("Function " & wc_funcao & " PARTE 4 - " & Err.Description)
            Return False
        End Try
    End Function

    Function retorno_sucesso(ByVal dtRetorno As DataTable) As Boolean
        If dtRetorno.Rows.Count = 0 Then Return False
        If dtRetorno.Rows(0)("sucesso") = True Then Return True
        gravar_log("Erro WebService - " & dtRetorno.Rows(0)("mensagem"))
        erro_comunica_velmerex("Erro WebService - " & dtRetorno.Rows(0)("mensagem"))
        Return False
    End Function

    Function erro_leitura_fila(ByVal wc_funcao As String) As Boolean
        gravar_log("Function " & wc_funcao & " - não foi possível ler os dados locais.")
        erro_comunica_velmerex("Function " & wc_funcao & " PARTE 1 - não foi possível ler os dados locais.")
        Return False
    End Function

    ' Data no formato dd/MM/yyyy que a Retaguarda lê com ParseExact.
    Function data_fila(ByVal wd_data As Date) As String
        Return wd_data.ToString("dd'/'MM'/'yyyy")
    End Function

End Module
End Namespace
