Namespace DalreNix
Module AtualizarVersaoNFCe

    ' True quando a emissão de NFC-e está em contingência (loja.NFCeOffLine).
    Public Function verificar_se_offline() As Boolean
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cnLoja
        cm.CommandText = "select NFCeOffLine from loja"
        Dim wl_offline As Boolean = False
        Try
            abrir_cnSQL(cnLoja)
            Dim wo_valor As Object = cm.ExecuteScalar
            fechar_cn(cnLoja)
            If wo_valor IsNot Nothing AndAlso Not IsDBNull(wo_valor) Then wl_offline = wo_valor
        Catch ex As Exception
            fechar_cn(cnLoja)
        End Try
        Return wl_offline
    End Function

    ' "off": entra em contingência a partir de agora (se já estiver off-line mantém o início/prazo gravado).
    ' "on": volta a on-line quando o prazo gravado em NFCeOffLineInicio já passou e há conexão com a internet.
    Public Function NFCe_ViradaOnOff(ByVal wc_chave As String) As Boolean
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cnTransmissao
        If wc_chave = "on" Then
            Dim tb As DataTable = carrega_cadastro_query("select NFCeOffLine,NFCeOffLineInicio from loja")
            If tb_Vazia(tb) OrElse tb.Rows.Count = 0 Then Return False
            If IsDBNull(tb.Rows(0)("NFCeOffLine")) OrElse tb.Rows(0)("NFCeOffLine") = False Then Return True
            If Not IsDBNull(tb.Rows(0)("NFCeOffLineInicio")) AndAlso tb.Rows(0)("NFCeOffLineInicio") > Now Then Return False
            If Not EstaConectadoNaInternet() Then Return False
            cm.CommandText = "update loja set NFCeOffLine=0,NFCeOffLineInicio=null"
        Else
            cm.CommandText = "update loja set NFCeOffLine=1,NFCeOffLineInicio=@pNFCeOffLineInicio where isnull(NFCeOffLine,0)=0"
            cm.Parameters.Add("pNFCeOffLineInicio", SqlDbType.SmallDateTime).Value = Now
        End If
        Try
            abrir_cnSQL(cnTransmissao)
            cm.ExecuteNonQuery()
            fechar_cn(cnTransmissao)
        Catch ex As Exception
            fechar_cn(cnTransmissao)
            gravar_log("NFC-e: não foi possível alterar para " & wc_chave & "-line - " & Err.Description)
            Return False
        End Try
        gravar_log("NFC-e: emissão alterada para " & IIf(wc_chave = "on", "On-Line.", "Off-Line."))
        acerta_barra_fila()
        Return True
    End Function

    ' Atualiza as configurações de NFC-e vindas da Retaguarda (quando atualizar_nfce indicou alteração).
    Public Function atualizacao_tabelas_nfce(ByVal wl_mensagem As Boolean) As Boolean
        If Not gravar_idNFCeDetalhada_nfce_local(wl_mensagem) Then Return False
        Dim wn_detalhado As Integer = verificar_emissor_detalhado(wl_mensagem)
        If wn_detalhado = -1 Then Return False
        Dim tbConfiguracoes As DataTable = puxar_configuracoes_nfce(wn_detalhado = 2, stLoja.codigo, wl_mensagem)
        If tb_Vazia(tbConfiguracoes) Then Return False
        If Not gravar_configuracoes_nfce_local(tbConfiguracoes, wl_mensagem) Then Return False
        ' Toda estação recarrega o emissor na memória; só num caixa a falta dele é uma falha.
        If stLoja.tipoestacao = 4 Then Return atualizar_ini_e_variaveis(True, wl_mensagem)
        atualizar_ini_e_variaveis(True, False)
        Return True
    End Function

    ' Avisa a Retaguarda que as alterações de NFC-e desta loja já foram aplicadas.
    Public Function apagar_atualizacao_nfce() As Boolean
        Try
            If wc_tipoacesso = "D" Then
                Return WebServiceLocal.deletar_nfce_atualiza(wn_wregcliente, stLoja.codigo)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    Return ws.deletar_nfce_atualiza(wn_wregcliente, stLoja.codigo)
                Finally
                    ws.Abort()
                End Try
            End If
        Catch ex As Exception
            erro_comunica_velmerex("Function apagar_atualizacao_nfce - " & Err.Description)
            Return False
        End Try
    End Function

    ' Copia loja.NFCeDetalhada da Retaguarda para a loja local.
    Public Function gravar_idNFCeDetalhada_nfce_local(ByVal wl_mensagem As Boolean) As Boolean
        Dim tbLoja As New DataTable
        Try
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.web_carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", stLoja.codigo)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbLoja = ws.web_carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", stLoja.codigo)
                Finally
                    ws.Abort()
                End Try
            End If
        Catch ex As Exception
            Return falha_nfce("Não foi possível ler a loja na Retaguarda - " & Err.Description, wl_mensagem)
        End Try
        If tb_Vazia(tbLoja) OrElse tbLoja.Rows.Count = 0 Then Return falha_nfce("Loja não encontrada na Retaguarda.", wl_mensagem)

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cnLoja
        cm.CommandText = "update loja set NFCeDetalhada=@pNFCeDetalhada"
        cm.Parameters.Add("pNFCeDetalhada", SqlDbType.Bit).Value = nz(tbLoja.Rows(0)("NFCeDetalhada"))
        Try
            abrir_cnSQL(cnLoja)
            cm.ExecuteNonQuery()
            fechar_cn(cnLoja)
        Catch ex As Exception
            fechar_cn(cnLoja)
            Return falha_nfce("Não foi possível gravar o tipo de emissor de NFC-e - " & Err.Description, wl_mensagem)
        End Try
        Return True
    End Function

    ' 1 = um emissor para a loja, 2 = emissor por caixa (NFCeDetalhada), -1 = erro.
    Public Function verificar_emissor_detalhado(ByVal wl_mensagem As Boolean) As Integer
        Dim tb As DataTable = carrega_cadastro_query("select NFCeDetalhada from loja")
        If tb_Vazia(tb) OrElse tb.Rows.Count = 0 Then
            falha_nfce("Não foi possível identificar o tipo de emissor de NFC-e.", wl_mensagem)
            Return -1
        End If
        stNFCe.NFCeDetalhada = nz(tb.Rows(0)("NFCeDetalhada"))
        Return IIf(stNFCe.NFCeDetalhada, 2, 1)
    End Function

    ' Emissores da loja na Retaguarda (nfce_emissor por cod_loja). Sem emissor detalhado vale só o primeiro.
    ' Falha devolve tabela sem colunas.
    Public Function puxar_configuracoes_nfce(ByVal wl_versao2 As Boolean, ByVal wn_codigoloja As Integer, ByVal wl_mensagem As Boolean) As DataTable
        Dim tb As New DataTable
        Try
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.web_carrega_cadastro_padrao_int(wn_wregcliente, "nfce_emissor", "codigo", "cod_loja", wn_codigoloja)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = ws.web_carrega_cadastro_padrao_int(wn_wregcliente, "nfce_emissor", "codigo", "cod_loja", wn_codigoloja)
                Finally
                    ws.Abort()
                End Try
            End If
        Catch ex As Exception
            falha_nfce("Não foi possível carregar as configurações de NFC-e da Retaguarda - " & Err.Description, wl_mensagem)
            Return New DataTable
        End Try
        If tb_Vazia(tb) OrElse tb.Rows.Count = 0 Then
            falha_nfce("Nenhuma configuração de NFC-e encontrada na Retaguarda para esta loja.", wl_mensagem)
            Return New DataTable
        End If
        If Not wl_versao2 Then
            Do While tb.Rows.Count > 1
                tb.Rows.RemoveAt(1)
            Loop
        End If
        Return tb
    End Function

    ' Substitui os emissores locais pelos recebidos e cria a numeração dos CNPJs novos.
    Public Function gravar_configuracoes_nfce_local(ByVal tb As DataTable, ByVal wl_mensagem As Boolean) As Boolean
        Dim wc_campos() As String = {"caixaestacao", "cod_regime", "razaonfe", "cnpj", "ie", "cep", "tipologradouro", "logradouro", "numero", "complemento",
            "bairro", "cidade", "estado", "cidadeibge", "idcsc", "csc", "linkqrcode", "ibgeUF", "dadosPFX", "senhaPFX", "validadePFX", "icms_cst",
            "icms_aliquota", "pis_cst", "pis_aliquota", "cofins_cst", "cofins_aliquota", "cfop", "icms_cstST", "icms_aliquotaST", "pis_cstST",
            "pis_aliquotaST", "cofins_cstST", "cofins_aliquotaST", "cfopST", "obsSAT", "arquivoINI"}
        Dim cmDelete As New SqlClient.SqlCommand
        cmDelete.Connection = cnLoja
        cmDelete.CommandText = "delete from nfce_emissor"
        Dim cmInsert As New SqlClient.SqlCommand
        cmInsert.Connection = cnLoja
        cmInsert.CommandText = "insert into nfce_emissor (" & String.Join(",", wc_campos) & ") values (@p" & String.Join(",@p", wc_campos) & ")"
        Dim tr As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cnLoja)
            tr = cnLoja.BeginTransaction
            cmDelete.Transaction = tr
            cmInsert.Transaction = tr
        Catch ex As Exception
            fechar_cn(cnLoja)
            Return falha_nfce("Não foi possível gravar as configurações de NFC-e - " & Err.Description, wl_mensagem)
        End Try
        Try
            cmDelete.ExecuteNonQuery()
            For Each dr As DataRow In tb.Rows
                cmInsert.Parameters.Clear()
                For Each wc_campo As String In wc_campos
                    cmInsert.Parameters.AddWithValue("p" & wc_campo, If(tb.Columns.Contains(wc_campo), dr(wc_campo), DBNull.Value))
                Next
                cmInsert.ExecuteNonQuery()
            Next
            tr.Commit()
            fechar_cn(cnLoja)
        Catch ex As Exception
            tr.Rollback()
            fechar_cn(cnLoja)
            Return falha_nfce("Não foi possível gravar as configurações de NFC-e - " & Err.Description, wl_mensagem)
        End Try
        Return incluir_cnpjs_faltantes_nfcecontrole(wl_mensagem)
    End Function

    ' Carrega em stNFCe o emissor desta estação (com NFCeDetalhada, o da linha caixaestacao = estação;
    ' senão o único da loja). Com wl_ini, monta também o INI da biblioteca com certificado e CSC do emissor.
    Public Function atualizar_ini_e_variaveis(ByVal wl_ini As Boolean, ByVal wl_mensagem As Boolean) As Boolean
        If wl_ini Then stNFCe.arquivoINI = ""
        If verificar_emissor_detalhado(wl_mensagem) = -1 Then Return False
        Dim tb As DataTable = carrega_cadastro_padrao("nfce_emissor", "codigo", "")
        If tb_Vazia(tb) Then Return falha_nfce("Não foi possível carregar o emissor de NFC-e.", wl_mensagem)
        Dim dr As DataRow = Nothing
        For Each drEmissor As DataRow In tb.Rows
            If Not stNFCe.NFCeDetalhada OrElse Trim(drEmissor("caixaestacao") & "") = Trim(stLoja.estacao) Then
                dr = drEmissor
                Exit For
            End If
        Next
        ' Fora do caixa, a estação sem emissor não é falha: sem mensagem, volta sem registrar no log.
        If dr Is Nothing AndAlso stLoja.tipoestacao <> 4 AndAlso Not wl_mensagem Then Return False
        If dr Is Nothing Then Return falha_nfce("Emissor de NFC-e não configurado para a estação " & stLoja.estacao & ".", wl_mensagem)

        With stNFCe
            .caixaestacao = dr("caixaestacao") & ""
            .tipoestacao = stLoja.tipoestacao
            .cod_regime = nz(dr("cod_regime"))
            .razaonfe = dr("razaonfe") & ""
            .cnpj = dr("cnpj") & ""
            .ie = dr("ie") & ""
            .cep = dr("cep") & ""
            .tipologradouro = dr("tipologradouro") & ""
            .logradouro = dr("logradouro") & ""
            .numero = dr("numero") & ""
            .complemento = dr("complemento") & ""
            .bairro = dr("bairro") & ""
            .cidade = dr("cidade") & ""
            .estado = dr("estado") & ""
            .cidadeibge = nz(dr("cidadeibge"))
            .linkqrcode = dr("linkqrcode") & ""
            .ibgeUF = nz(dr("ibgeUF"))
            If Not IsDBNull(dr("validadePFX")) Then .validadePFX = dr("validadePFX")
            .icms_cst = dr("icms_cst") & ""
            .icms_aliquota = nz(dr("icms_aliquota"))
            .pis_cst = dr("pis_cst") & ""
            .pis_aliquota = nz(dr("pis_aliquota"))
            .cofins_cst = dr("cofins_cst") & ""
            .cofins_aliquota = nz(dr("cofins_aliquota"))
            .cfop = dr("cfop") & ""
            .icms_cstST = dr("icms_cstST") & ""
            .icms_aliquotaST = nz(dr("icms_aliquotaST"))
            .pis_cstST = dr("pis_cstST") & ""
            .pis_aliquotaST = nz(dr("pis_aliquotaST"))
            .cofins_cstST = dr("cofins_cstST") & ""
            .cofins_aliquotaST = nz(dr("cofins_aliquotaST"))
            .cfopST = dr("cfopST") & ""
            .obsSAT = dr("obsSAT") & ""
        End With

        If wl_ini Then
            Dim wc_ini As String = dr("arquivoINI") & ""
            If wc_ini = "" Then Return falha_nfce("Arquivo INI da NFC-e não configurado para o emissor " & stNFCe.cnpj & ".", wl_mensagem)
            If dr("dadosPFX") & "" <> "" Then
                wc_ini = gravar_chave_ini(wc_ini, "DFe", "DadosPFX", dr("dadosPFX"))
                wc_ini = gravar_chave_ini(wc_ini, "DFe", "Senha", Senhas.descriptografa(dr("senhaPFX") & "", "CHAVE_CRIPTOGRAFIA"))
            End If
            If dr("csc") & "" <> "" Then
                wc_ini = gravar_chave_ini(wc_ini, "NFe", "IdCSC", dr("idcsc") & "")
                wc_ini = gravar_chave_ini(wc_ini, "NFe", "CSC", dr("csc"))
            End If
            stNFCe.arquivoINI = wc_ini
        End If
        Return True
    End Function

    ' Estação (caixa) configurada para emitir com o CNPJ informado; "" se nenhuma.
    Public Function retorna_caixaestacao_pelo_cnpj(ByVal wc_cnpj As String) As String
        Dim tb As DataTable = carrega_cadastro_padrao_string("nfce_emissor", "cnpj", wc_cnpj, "codigo")
        If tb_Vazia(tb) OrElse tb.Rows.Count = 0 Then Return ""
        Return tb.Rows(0)("caixaestacao") & ""
    End Function

    ' Cria em nfce_controle a numeração (última nota 0, série 1) de cada CNPJ emissor que ainda não tem.
    Public Function incluir_cnpjs_faltantes_nfcecontrole(Optional ByVal wl_mensagem As Boolean = True) As Boolean
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cnLoja
        cm.CommandText = "insert into nfce_controle (cnpjesquema,ultimanota,serie) select distinct cnpj,0,1 from nfce_emissor where cnpj is not null and cnpj not in (select cnpjesquema from nfce_controle where cnpjesquema is not null)"
        Try
            abrir_cnSQL(cnLoja)
            cm.ExecuteNonQuery()
            fechar_cn(cnLoja)
        Catch ex As Exception
            fechar_cn(cnLoja)
            Return falha_nfce("Não foi possível incluir a numeração de NFC-e - " & Err.Description, wl_mensagem)
        End Try
        Return True
    End Function

    ' Define Chave=Valor na seção [wc_secao] do texto INI, criando a linha ou a seção se faltarem.
    Private Function gravar_chave_ini(ByVal wc_ini As String, ByVal wc_secao As String, ByVal wc_chave As String, ByVal wc_valor As String) As String
        Dim linhas As New List(Of String)(Split(wc_ini.Replace(vbCrLf, vbLf), vbLf))
        Dim wn_secao As Integer = linhas.FindIndex(Function(l) l.Trim.Equals("[" & wc_secao & "]", StringComparison.OrdinalIgnoreCase))
        If wn_secao = -1 Then
            linhas.Add("[" & wc_secao & "]")
            wn_secao = linhas.Count - 1
        End If
        Dim wn_linha As Integer = wn_secao + 1
        Do While wn_linha < linhas.Count AndAlso Not linhas(wn_linha).Trim.StartsWith("[")
            If linhas(wn_linha).Trim.StartsWith(wc_chave & "=", StringComparison.OrdinalIgnoreCase) Then
                linhas(wn_linha) = wc_chave & "=" & wc_valor
                Return String.Join(vbCrLf, linhas)
            End If
            wn_linha += 1
        Loop
        linhas.Insert(wn_secao + 1, wc_chave & "=" & wc_valor)
        Return String.Join(vbCrLf, linhas)
    End Function

    Private Function falha_nfce(ByVal wc_texto As String, ByVal wl_mensagem As Boolean) As Boolean
        gravar_log("NFC-e: " & wc_texto)
        If wl_mensagem Then erro_comum(wc_texto)
        Return False
    End Function

    Private Function nz(ByVal wo_valor As Object) As Object
        If IsDBNull(wo_valor) Then Return 0
        Return wo_valor
    End Function

End Module
End Namespace
