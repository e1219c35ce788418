' Routines for a remote card-account REST API: they get an OAuth2 token, look up a cardholder by
' CPF or id, read invoices and limits, and simulate installment purchases. Each lookup first calls
' autenticar_rpe, which either reuses the token cached in the shared stRPE structure or requests a
' new one. The lookup then sends a RestSharp request with a Bearer header and deserializes the
' reply with Newtonsoft.Json. Results, success flags and error texts are written to stRPE fields,
' and the functions themselves return only True or False.
Imports Newtonsoft.Json

Namespace DalreNix
Module rotinas_rpe
    ''' <summary>
    ''' Returns True when stRPE.token holds a usable token. The flag controls both the waiting
    ''' indicator and whether failures are shown to the user; with False the function runs silently
    ''' and only updates stRPE.
    ''' </summary>
    Public Function autenticar_rpe(wl_exibir_aguardando As Boolean) As Boolean
        Try

            ' A cached token is reused only if it stays valid for more than ten more minutes: one
            ' expiring in 30 minutes is kept, while one expiring in 5 minutes forces a new
            ' request.
            If stRPE.token <> "" Then
                Dim dt_testehora = Now.AddMinutes(10)
                If stRPE.hora_tokenfinal > dt_testehora Then
                    Return True
                End If
            End If

            If wl_exibir_aguardando = True Then
                exibir_aguardando_rpe()
            End If

            ' The URL is the configured base address plus the token path, so stRPE.DNS must end
            ' with a slash for the two to join correctly.
            Dim wc_url As String = stRPE.DNS + "oauth2/token", wc_RPE_U As String = stRPE.RPE_U, wc_RPE_P As String = stRPE.RPE_P

            Dim rest0 = New RestSharp.RestClient(wc_url)
            Dim request0 = New RestSharp.RestRequest(wc_url, RestSharp.Method.POST)
            request0.RequestFormat = RestSharp.DataFormat.Json
            ' Password-grant request: the parameters below are sent as form fields, and
            ' stRPE.RPE_B supplies the whole Authorization header value as it stands.
            request0.AddHeader("Content-Type", "application/x-www-form-urlencoded")
            request0.AddHeader("Authorization", stRPE.RPE_B)
            request0.AddHeader("Accept", "application/json")
            request0.AddParameter("grant_type", "password")
            request0.AddParameter("username", wc_RPE_U)
            request0.AddParameter("password", wc_RPE_P)
            Dim response0 = rest0.Execute(request0)
            stRPE.autenticacao_ok = response0.IsSuccessful
            If stRPE.autenticacao_ok = True Then
                Dim resultadoretorno0 As New AutenticacaoRPE.Token
                resultadoretorno0 = JsonConvert.DeserializeObject(Of AutenticacaoRPE.Token)(response0.Content)
                stRPE.token = resultadoretorno0.access_token
                stRPE.hora_tokeninicio = Now
                ' Expiry is derived from the expires_in seconds in the reply; for example, 3600
                ' gives a token that the check above reuses for the next 50 minutes.
                stRPE.hora_tokenfinal = Now.AddSeconds(resultadoretorno0.expires_in)
            Else
                Dim resultadoretorno0 As New AutenticacaoRPE.ErroAutenticacao
                resultadoretorno0 = JsonConvert.DeserializeObject(Of AutenticacaoRPE.ErroAutenticacao)(response0.Content)
                If resultadoretorno0.error_description = "" Then
                    stRPE.erroautenticacao = "Erro na consulta API."
                Else
                    stRPE.erroautenticacao = resultadoretorno0.error_description
                End If
                ' Clearing the token makes the next call skip the cache check and request a new
                ' one.
                stRPE.token = ""
            End If

            If wl_exibir_aguardando = True Then
                fechar_aguardando()
            End If

            If stRPE.autenticacao_ok = False Then
                fechar_aguardando()
                If wl_exibir_aguardando = True Then
                    mensagem("Atenção!", stRPE.erroautenticacao)
                End If
                Return False
            End If

            Return True
        Catch ex As System.Exception
            ' Any exception, including a network or JSON failure, is reported as failure; the
            ' message box again appears only for interactive calls.
            fechar_aguardando()
            stRPE.autenticacao_ok = False
            If wl_exibir_aguardando = True Then
                erro_comum(Err.Description())
            End If
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Looks up the cards registered for a CPF and stores the first card's id and holder name in
    ''' stRPE.id_cliente and stRPE.nomecliente.
    ''' </summary>
    Public Function retornar_id_client_rpe(wc_cpfcliente As String) As Boolean
        Try
            ' Normalizes the CPF to exactly 11 digits by stripping non-digits, parsing the number
            ' and left-padding it with zeros, so 012.345.678-90 becomes 01234567890 and the
            ' leading zero dropped by Val is restored.
            wc_cpfcliente = conteudo_linha_caracteres_validos_string(wc_cpfcliente, "0123456789")
            wc_cpfcliente = strzeron(Val(wc_cpfcliente), 11)
            ' Authentication runs in interactive mode, so when it returns False the user has
            ' already been shown the failure.
            If autenticar_rpe(True) = False Then
                Return False
            End If

            exibir_aguardando_rpe()

            Dim wc_url As String = stRPE.DNS + "api/v1/cartoes/cpf/" + wc_cpfcliente

            Dim Rest = New RestSharp.RestClient(wc_url)
            Dim request = New RestSharp.RestRequest(wc_url, RestSharp.Method.GET)
            request.RequestFormat = RestSharp.DataFormat.Json
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Authorization", "Bearer " + stRPE.token)
            request.AddHeader("Content-Type", "application/json")
            Dim response = Rest.Execute(request)
            stRPE.retornogeral = response.IsSuccessful
            If stRPE.retornogeral = True Then
                Dim resultadoretorno As List(Of ClienteRPE.Cartao)
                resultadoretorno = JsonConvert.DeserializeObject(Of List(Of ClienteRPE.Cartao))(response.Content)
                ' Only the first card in the returned list is used; an empty list raises here and
                ' is handled by the outer Catch.
                stRPE.id_cliente = resultadoretorno(0).id
                stRPE.nomecliente = resultadoretorno(0).nomePortadorCartao
            Else
                ' Declared As Object, so .message is resolved late-bound at run time.
                Dim resultadoretorno As Object = JsonConvert.DeserializeObject(Of ClienteRPE.ErroCliente)(response.Content)
                If resultadoretorno.message = "" Then
                    stRPE.errogeral = "Erro na consulta API."
                Else
                    stRPE.errogeral = resultadoretorno.message
                End If
                ' Resetting id_cliente to 0 on failure keeps no id from an earlier lookup in
                ' stRPE.
                stRPE.id_cliente = 0
            End If

            fechar_aguardando()
            If stRPE.retornogeral = False Then
                fechar_aguardando()
                mensagem("Atenção!", stRPE.errogeral)
                Return False
            End If

            Return True
        Catch ex As System.Exception
            fechar_aguardando()
            stRPE.autenticacao_ok = False
            erro_comum(Err.Description())
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads the holder's name and the due dates and totals of the closed and upcoming invoices for
    ''' a CPF into stRPE. It uses the same CPF normalization and authentication steps as the card
    ''' lookup.
    ''' </summary>
    Public Function retornar_fatura_cliente_rpe(wc_cpfcliente As String) As Boolean
        Try

            wc_cpfcliente = conteudo_linha_caracteres_validos_string(wc_cpfcliente, "0123456789")
            wc_cpfcliente = strzeron(Val(wc_cpfcliente), 11)

            If autenticar_rpe(True) = False Then
                Return False
            End If

            exibir_aguardando_rpe()

            Dim wc_url As String = stRPE.DNS + "api/v1/portadores/completo/cpf?cpf=" + wc_cpfcliente

            Dim Rest = New RestSharp.RestClient(wc_url)
            Dim request = New RestSharp.RestRequest(wc_url, RestSharp.Method.GET)
            request.RequestFormat = RestSharp.DataFormat.Json
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Authorization", "Bearer " + stRPE.token)
            request.AddHeader("Content-Type", "application/json")
            Dim response = Rest.Execute(request)
            stRPE.retornogeral = response.IsSuccessful
            If stRPE.retornogeral = True Then
                Dim resultadoretorno As List(Of FaturaRPE.Class1)
                resultadoretorno = JsonConvert.DeserializeObject(Of List(Of FaturaRPE.Class1))(response.Content)
                ' Count is used as the condition, so any nonzero count is True; an empty list
                ' becomes a "not found" failure instead of an exception.
                If resultadoretorno.Count Then
                    stRPE.nomecliente = resultadoretorno(0).nome
                    stRPE.fat_vence = resultadoretorno(0).faturaFechada.dataVencimento
                    stRPE.fat_valor = converter_valor_string(resultadoretorno(0).faturaFechada.valorTotal)
                    stRPE.fat_vencefuturo = resultadoretorno(0).faturaFutura.dataVencimento
                    stRPE.fat_valorfuturo = converter_valor_string(resultadoretorno(0).faturaFutura.valorTotal)
                Else
                    stRPE.retornogeral = False
                    stRPE.errogeral = "Cliente não encontrado."
                    stRPE.id_cliente = 0
                End If
            Else
                Dim resultadoretorno As Object = JsonConvert.DeserializeObject(Of ClienteRPE.ErroCliente)(response.Content)
                If resultadoretorno.message = "" Then
                    stRPE.errogeral = "Erro na consulta API."
                Else
                    stRPE.errogeral = resultadoretorno.message
                End If
                stRPE.id_cliente = 0
            End If

            fechar_aguardando()
            If stRPE.retornogeral = False Then
                fechar_aguardando()
                mensagem("Atenção!", stRPE.errogeral)
                Return False
            End If

            Return True
        Catch ex As System.Exception
            fechar_aguardando()
            stRPE.autenticacao_ok = False
            erro_comum(Err.Description())
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Asks the API to simulate splitting a purchase into installments and stores the first plan's
    ''' installment value, total, installment count and due date in stRPE. Unlike the lookups, it
    ''' shows no message on failure and leaves the reason in stRPE.errogeral.
    ''' </summary>
    Public Function simular_parcelameto_rpe(wn_loja As Integer, wn_idcliente As Integer, wd_datacompra As Date, wn_valorcompra As Single, wn_qtdparcelas As Integer) As Boolean
        Try

            If autenticar_rpe(True) = False Then
                Return False
            End If

            exibir_aguardando_rpe()

            Dim wc_url As String = stRPE.DNS + "api/v1/acheron/simulacao/compras"
            Dim wc_id_cliente As String = wn_idcliente.ToString
            Dim w_data As String = retorna_data_padrao_json(wd_datacompra)
            Dim w_parcela As Boolean
            ' parceladaPelaAdm is true only for more than five installments: 6 sends true and 5
            ' sends false.
            If wn_qtdparcelas > 5 Then
                w_parcela = True
            Else
                w_parcela = False
            End If
            Dim w_parcelas = wn_qtdparcelas
            Dim w_loja = wn_loja
            Dim w_valorcompra = New Decimal(wn_valorcompra)

            Dim Rest = New RestSharp.RestClient(wc_url)
            Dim request = New RestSharp.RestRequest(wc_url, RestSharp.Method.POST)
            request.RequestFormat = RestSharp.DataFormat.Json
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Authorization", "Bearer " + stRPE.token)
            request.AddHeader("Content-Type", "application/json")
            ' The JSON body is built by string concatenation. The Boolean is lower-cased because
            ' its ToString gives True or False, and any comma in the amount is replaced with a
            ' period, so culture output such as 150,5 is sent as 150.5.
            request.AddParameter("application/json", "{ 
  ""cliente"": """ + wc_id_cliente + """,
  ""dataVenda"": """ + w_data + """,
  ""opcoesParcelamento"": [
    {
      ""idFormaPagamentoCartao"": " + w_parcelas.ToString + ",
      ""parceladaPelaAdm"": " + w_parcela.ToString.ToLower + "
    }
  ],
  ""loja"": " + w_loja.ToString + ",
  ""valorCompra"": " + w_valorcompra.ToString.Replace(",", ".") + "
}", RestSharp.ParameterType.RequestBody)
            Dim response = Rest.Execute(request)
            stRPE.retornogeral = response.IsSuccessful
            If stRPE.retornogeral = True Then
                Dim resultadoretorno = JsonConvert.DeserializeObject(Of SimularRPE.Root)(response.Content)

                ' Only the first simulation, its first plan and that plan's first installment are
                ' read; an empty plan or installment list raises and falls through to the outer
                ' Catch.
                If resultadoretorno.simulacoes.Count > 0 Then
                    stRPE.valorparcela = converter_valor_string(resultadoretorno.simulacoes(0).planoDeParcelamento(0).parcelas(0).valorParcela)
                    stRPE.valortotal = converter_valor_string(resultadoretorno.simulacoes(0).planoDeParcelamento(0).valorTotal)
                    stRPE.qtdparcelas = resultadoretorno.simulacoes(0).planoDeParcelamento(0).numeroParcelas
                    stRPE.vencimentoparcela = resultadoretorno.simulacoes(0).planoDeParcelamento(0).vencimentoParcela
                Else
                    stRPE.retornogeral = False
                    stRPE.errogeral = "Parcelamento não encontrado."
                    stRPE.id_cliente = 0
                End If

            Else
                ' Error replies here are read as a JSON object with an errorDetail.message field;
                ' a body that is not JSON, or that lacks those fields, raises and goes to the
                ' outer Catch.
                Dim stjson As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(response.Content)
                Dim wm_message As String = stjson("errorDetail")("message").ToString
                If wm_message = "" Then
                    stRPE.errogeral = "Erro na consulta API."
                Else
                    stRPE.errogeral = wm_message
                End If
                stRPE.id_cliente = 0
            End If

            fechar_aguardando()
            If stRPE.retornogeral = False Then
                fechar_aguardando()
                Return False
            End If

            Return True
        Catch ex As System.Exception
            fechar_aguardando()
            stRPE.autenticacao_ok = False
            erro_comum(Err.Description())
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fetches the cardholder record by id and stores the name, both invoices, the limit, the
    ''' available balance and the total owed in stRPE.
    ''' </summary>
    Public Function retornar_limites_cliente_rpe(wn_idcliente As Integer) As Boolean
        Try

            If autenticar_rpe(True) = False Then
                Return False
            End If

            exibir_aguardando_rpe()

            Dim wc_url As String = stRPE.DNS + "api/v1/portadores/" + wn_idcliente.ToString

            Dim Rest = New RestSharp.RestClient(wc_url)
            Dim request = New RestSharp.RestRequest(wc_url, RestSharp.Method.GET)
            request.RequestFormat = RestSharp.DataFormat.Json
            request.AddHeader("Accept", "application/json")
            request.AddHeader("Authorization", "Bearer " + stRPE.token)
            request.AddHeader("Content-Type", "application/json")
            Dim response = Rest.Execute(request)
            stRPE.retornogeral = response.IsSuccessful
            If stRPE.retornogeral = True Then
                Dim resultadoretorno = JsonConvert.DeserializeObject(Of LimitesRPE.root)(response.Content)
                ' The inner Try turns any failure while reading the nested reply, such as a
                ' missing invoice or statement section, into the "Limite não encontrado." error
                ' rather than a general exception message.
                Try
                    stRPE.nomecliente = resultadoretorno.nome
                    stRPE.fat_vence = resultadoretorno.faturaFechada.dataVencimento
                    stRPE.fat_valor = converter_valor_string(resultadoretorno.faturaFechada.valorTotal)
                    stRPE.fat_vencefuturo = resultadoretorno.faturaFutura.dataVencimento
                    stRPE.fat_valorfuturo = converter_valor_string(resultadoretorno.faturaFutura.valorTotal)
                    stRPE.limite = converter_valor_string(resultadoretorno.extratoClienteResponse.limite)
                    stRPE.saldoDisponivel = converter_valor_string(resultadoretorno.extratoClienteResponse.saldoDisponivel)
                    stRPE.devedorTotal = converter_valor_string(resultadoretorno.extratoClienteResponse.devedorTotal)
                Catch ex As System.Exception
                    stRPE.retornogeral = False
                    stRPE.errogeral = "Limite não encontrado."
                    stRPE.id_cliente = 0
                End Try
            Else
                Dim resultadoretorno As Object = JsonConvert.DeserializeObject(Of LimitesRPE.ErroCliente)(response.Content)
                If resultadoretorno.message = "" Then
                    stRPE.errogeral = "Erro na consulta API."
                Else
                    stRPE.errogeral = resultadoretorno.message
                End If
                stRPE.id_cliente = 0
            End If

            fechar_aguardando()
            If stRPE.retornogeral = False Then
                fechar_aguardando()
                mensagem("Atenção!", stRPE.errogeral)
                Return False
            End If

            Return True
        Catch ex As System.Exception
            fechar_aguardando()
            stRPE.autenticacao_ok = False
            erro_comum(Err.Description())
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Parses an amount written with either '.' or ',' as separator into a Single rounded to two
    ''' places, checking '.' first. Only the first two fraction digits are kept, and short fractions
    ''' are padded: 1.5 gives 1.50, 1.239 gives 1.23, and a value with no separator gives its whole
    ''' part with 0 cents.
    ''' </summary>
    Public Function converter_valor_string(wc_valor As String) As Single
        Dim w_valor As Single = 0.0
        Dim ilimpnumerocaixa0, ilimpnumerocaixa1 As Integer
        If verificar_texto_existe_string(wc_valor, ".") Then
            ilimpnumerocaixa0 = conteudo_linha_antestexto(wc_valor, ".")
            ilimpnumerocaixa1 = Left(conteudo_linha_apostexto(wc_valor, ".") & "00", 2)
        Else
            If verificar_texto_existe_string(wc_valor, ",") Then
                ilimpnumerocaixa0 = conteudo_linha_antestexto(wc_valor, ",")
                ilimpnumerocaixa1 = Left(conteudo_linha_apostexto(wc_valor, ",") & "00", 2)
            Else
                ilimpnumerocaixa0 = wc_valor
                ilimpnumerocaixa1 = "0"
            End If
        End If
        Dim wi_valorneg0 As Integer = ilimpnumerocaixa0
        Dim wi_valorneg1 As Integer = ilimpnumerocaixa1
        ' The sign is applied to the cents separately because the integer part of -0.50 is 0 and
        ' carries no sign: the cents become -50, giving -0.50. For -12.34, the parts -12 and -34
        ' give -12.34.
        If Left(Trim(wc_valor), 1) = "-" Then wi_valorneg1 = -wi_valorneg1
        w_valor = wi_valorneg0 + (wi_valorneg1 / 100)
        w_valor = Math.Round(w_valor, 2)
        Return w_valor
    End Function
    ''' <summary>
    ''' Formats a date as year-month-day with month and day zero-padded to two digits, so month 3
    ''' and day 5 become 03 and 05; the year is written unpadded.
    ''' </summary>
    Public Function retorna_data_padrao_json(wd_data As Date) As String
        Dim w_data As String = ""
        w_data = wd_data.Year & "-" + strzeron(wd_data.Month, 2) + "-" + strzeron(wd_data.Day, 2)
        Return w_data
    End Function
End Module
End Namespace
