' Stand-in for the outside HTTP APIs the store program calls, on 127.0.0.1: the RPE credit-card API (rotinas_rpe.vb),
' answering from the card holders of a JSON data file, and the message gateways WhatsGW, Zenvia and Comtele, which
' append each message they accept to a log file (one JSON object a line) and answer as the real services do.
' Usage: WebApis.exe <port> <rpe.json> <messages.log>
Imports System.Net
Imports System.Text.RegularExpressions

Module WebApis
    Dim Rpe As JObject, Registro As String, Tokens As New Dictionary(Of String, Date)
    ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

    Sub Main(args() As String)
        Rpe = JObject.Parse(IO.File.ReadAllText(args(1)))
        Registro = args(2)
        Dim l As New HttpListener()
        l.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        l.Start()
        Console.WriteLine("Web API stand-in listening on http://127.0.0.1:" & args(0))
        Do
            Dim c = l.GetContext(), status = 200, resposta As JToken
            Try
                Dim corpo = New IO.StreamReader(c.Request.InputStream, Text.Encoding.UTF8).ReadToEnd()
                resposta = Atender(c.Request, corpo, status)
            Catch ex As Exception
                status = 400 : resposta = New JObject From {{"message", ex.Message}}
            End Try
            Dim b = Text.Encoding.UTF8.GetBytes(resposta.ToString(Newtonsoft.Json.Formatting.None))
            c.Response.StatusCode = status
            c.Response.ContentType = "application/json; charset=utf-8"
            c.Response.OutputStream.Write(b, 0, b.Length)
            c.Response.Close()
        Loop
    End Sub

    Function Atender(req As HttpListenerRequest, corpo As String, ByRef status As Integer) As JToken
        Dim p = req.Url.AbsolutePath, m As Match
        If req.HttpMethod = "POST" AndAlso p.EndsWith("/api/WhatsGw/Send") Then
            Dim j = JObject.Parse(corpo)
            If CStr(j("apikey")) = "" OrElse CStr(j("phone_number")) = "" OrElse CStr(j("contact_phone_number")) = "" OrElse CStr(j("message_body")) = "" Then
                Return New JObject From {{"result", "error"}, {"message", "apikey, phone_number, contact_phone_number and message_body are required"}}
            End If
            Return New JObject From {{"result", "success"}, {"phone_number", j("phone_number")}, {"contact_phone_number", j("contact_phone_number")},
                {"message_custom_id", j("message_custom_id")}, {"message_id", Gravar("whatsgw", j("phone_number"), j("contact_phone_number"), j("message_body"))}}
        ElseIf req.HttpMethod = "POST" AndAlso p.EndsWith("/v2/channels/sms/messages") Then
            If "" & req.Headers("X-API-TOKEN") = "" Then status = 401 : Return New JObject From {{"code", "AUTHENTICATION_ERROR"}, {"message", "No authorization token was found"}}
            Dim j = JObject.Parse(corpo)
            j("id") = Gravar("zenvia", j("from"), j("to"), j("contents")(0)("text"))
            j("direction") = "OUT" : j("channel") = "sms" : j("timestamp") = Now.ToUniversalTime().ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
            Return j
        ElseIf req.HttpMethod = "POST" AndAlso p.EndsWith("/api/v2/send") Then
            If "" & req.Headers("auth-key") = "" Then status = 401 : Return New JObject From {{"Success", False}, {"Message", "Chave de autenticação não informada."}}
            Dim j = JObject.Parse(corpo)
            Return New JObject From {{"Success", True}, {"Object", New JObject From {{"requestUniqueId", Gravar("comtele", j("Sender"), j("Receivers"), j("Content"))}}},
                {"Message", "Mensagem enviada."}}
        ElseIf req.HttpMethod = "POST" AndAlso p.EndsWith("/oauth2/token") Then
            Dim f = Web.HttpUtility.ParseQueryString(corpo)
            If f("grant_type") <> "password" OrElse "" & req.Headers("Authorization") = "" OrElse f("username") <> CStr(Rpe("usuario")) OrElse f("password") <> CStr(Rpe("senha")) Then
                status = 401 : Return New JObject From {{"error", "invalid_grant"}, {"error_description", "Usuário ou senha inválidos."}}
            End If
            Dim t = Guid.NewGuid().ToString("N")
            Tokens(t) = Now.AddHours(1)
            Return New JObject From {{"access_token", t}, {"token_type", "bearer"}, {"expires_in", 3600}}
        End If
        Dim tk = Mid("" & req.Headers("Authorization"), 8)
        If Not p.Contains("/api/v1/") Then
            status = 404 : Return New JObject From {{"message", "Not found"}}
        ElseIf Not Tokens.ContainsKey(tk) OrElse Tokens(tk) < Now Then
            status = 401 : Return New JObject From {{"message", "Token inválido ou expirado."}}
        End If
        m = Regex.Match(p, "/api/v1/cartoes/cpf/(\d+)$")
        If req.HttpMethod = "GET" AndAlso m.Success Then
            Dim cartoes = New JArray(Rpe("portadores").Where(Function(x) Digitos(x("cpf")) = m.Groups(1).Value).Select(Function(x) New JObject From {
                {"id", x("id")}, {"idPortadorCredito", x("id")}, {"cpf", Digitos(x("cpf"))}, {"nomePortadorCartao", x("nome")}, {"statusCartao", x("statusCartao")},
                {"panMascarado", x("panMascarado")}, {"telefone", x("telefone")}, {"dataEmissao", x("dataEmissao")}}))
            If cartoes.Count = 0 Then status = 404 : Return New JObject From {{"message", "Nenhum cartão encontrado para o CPF informado."}}
            Return cartoes
        End If
        m = Regex.Match(p, "/api/v1/portadores/(\d+)$")
        If req.HttpMethod = "GET" AndAlso m.Success Then
            Dim titular = Portador(m.Groups(1).Value)
            If titular Is Nothing Then status = 404 : Return New JObject From {{"message", "Portador não encontrado."}}
            Dim fechada = Valor(titular, "faturaFechada"), futura = Valor(titular, "faturaFutura"), devedor = fechada + futura + Valor(titular, "")
            Return New JObject From {{"id", titular("id")}, {"nome", titular("nome")}, {"cpf", Digitos(titular("cpf"))}, {"email", titular("email")}, {"numeroCartaoTruncado", titular("panMascarado")},
                {"statusCartao", titular("statusCartao")}, {"melhorDiaCompra", titular("melhorDiaCompra")}, {"valorLancamentosFuturos", Valor(titular, "")},
                {"faturaFechada", New JObject From {{"dataVencimento", titular("faturaFechada")("dataVencimento")}, {"valorTotal", Texto(fechada)}}},
                {"faturaFutura", New JObject From {{"dataVencimento", titular("faturaFutura")("dataVencimento")}, {"valorTotal", futura}}},
                {"extratoClienteResponse", New JObject From {{"limite", Texto(titular("limite"))}, {"saldoDisponivel", Texto(titular("limite") - devedor)},
                    {"devedorTotal", Texto(devedor)}, {"valorFaturaFechada", Texto(fechada)}}}}
        End If
        If req.HttpMethod = "POST" AndAlso p.EndsWith("/api/v1/acheron/simulacao/compras") Then Return Simular(JObject.Parse(corpo), status)
        status = 404 : Return New JObject From {{"message", "Not found"}}
    End Function

    ' Instalment plans of a purchase: interest-free, or at the monthly rate jurosMensal (%) when the administrator
    ' finances it (Price table); the first instalment falls due on the invoice that takes the purchase.
    Function Simular(j As JObject, ByRef status As Integer) As JToken
        Dim titular = Portador(j("cliente")), v As Decimal = j("valorCompra"), d = Date.ParseExact(j("dataVenda"), "yyyy-MM-dd", Inv)
        Dim erro = If(titular Is Nothing, "Cliente não encontrado.", If(v <= 0, "Valor da compra inválido.", If(v > titular("limite") - Valor(titular, "faturaFechada") - Valor(titular, "faturaFutura") - Valor(titular, ""), "Limite insuficiente.", "")))
        If erro <> "" Then status = 422 : Return New JObject From {{"errorDetail", New JObject From {{"message", erro}}}}
        Dim melhor As Integer = titular("melhorDiaCompra"), fecha = New Date(d.Year, d.Month, 1).AddMonths(If(d.Day >= melhor, 1, 0)).AddDays(melhor - 2)
        Dim vence = New Date(fecha.Year, fecha.Month, 1).AddDays(CInt(titular("diaVencimento")) - 1)
        If vence <= fecha Then vence = vence.AddMonths(1)
        Dim planos As New JArray
        For Each o In j("opcoesParcelamento")
            Dim n As Integer = o("idFormaPagamentoCartao"), i As Double = If(o("parceladaPelaAdm"), CDbl(Rpe("jurosMensal")) / 100, 0)
            Dim parcela = Math.Round(If(i = 0, v / n, v * CDec(i / (1 - (1 + i) ^ -n))), 2), total = If(i = 0, v, parcela * n)
            Dim parcelas = New JArray(Enumerable.Range(1, n).Select(Function(k) New JObject From {{"valorParcela", If(k = n, total - parcela * (n - 1), parcela)}}))
            planos.Add(New JObject From {{"parcelas", parcelas}, {"numeroParcelas", n}, {"valorTotal", total}, {"valorBase", v}, {"vencimentoParcela", vence.ToString("yyyy-MM-dd")}})
        Next
        Return New JObject From {{"simulacoes", New JArray(New JObject From {{"planoDeParcelamento", planos}})}}
    End Function

    Function Portador(id As String) As JToken
        Return Rpe("portadores").FirstOrDefault(Function(x) CStr(x("id")) = id)
    End Function
    ' Amount of an invoice of the holder, or of its future instalments ("").
    Function Valor(titular As JToken, fatura As String) As Decimal
        Return If(fatura = "", If(titular("valorLancamentosFuturos"), 0), If(titular(fatura)?("valorTotal"), 0))
    End Function
    Function Texto(v As Decimal) As String
        Return v.ToString("0.00", Inv)
    End Function
    Function Digitos(s As String) As String
        Return New String(("" & s).Where(AddressOf Char.IsDigit).ToArray())
    End Function

    ' Appends the message to the log and returns its id.
    Function Gravar(servico As String, de As String, para As String, texto As String) As String
        Dim id = Guid.NewGuid().ToString()
        IO.File.AppendAllText(Registro, New JObject From {{"id", id}, {"data", Now.ToString("s")}, {"servico", servico}, {"de", de}, {"para", para}, {"texto", texto}}.ToString(Newtonsoft.Json.Formatting.None) & vbLf)
        Return id
    End Function
End Module
