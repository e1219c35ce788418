Namespace DalreNix
''' <summary>
''' Form that asks the back office to approve a price discount and then waits for it. Load builds a
''' dotted request code, sends it once, and starts timerDesconto, which resends it on every tick
''' until the reply matches the locally computed authorization code or says ZERAR. The user can also
''' stop the polling and type the code received by SMS. Every exit path disposes the form, and
''' callers read the result from stDesconto.autorizado and stDesconto.zerar.
''' </summary>
Public Class frmDescontoAutorizacaoAutomatica

    ''' <summary>
    ''' Same value as the Win32 CS_NOCLOSE class style; ORing it into ClassStyle greys out the
    ''' window's close button and system-menu Close, so the form ends only through the code paths
    ''' that call Dispose.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ' Remover o Botão de Fechar o Form
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' wc_codigo is the request code without dots plus its check digit; lblCodigo.Text holds the
    ''' same pieces separated by dots, and the dotted form is what is sent and parsed later.
    ''' </summary>
    Dim wc_codigo As String
    Dim wc_digito As String
    Dim wn_precoinicial As Single = 0
    Dim wn_desconto As Single = 0
    Dim wn_precofinal As Single = 0
    ''' <summary>
    ''' 1 means the discount is a percentage and 2 means it is a currency amount; it is sent to the
    ''' server together with the prices.
    ''' </summary>
    Dim wn_codtipo As Integer = 1
    Dim wn_codigoproduto As Integer = 0
    Dim wn_auxvalordesconto As Single = 0
    ''' <summary>
    ''' Set from optCalculo; it chooses the price formula and the final type digit of the request
    ''' code.
    ''' </summary>
    Dim wl_auxdescontopercentual As Boolean = True

    ''' <summary>
    ''' Filled on each request and read by enviar_sms_aviso; an empty table, with no columns, makes
    ''' the SMS step return False.
    ''' </summary>
    Dim tbLoja As New DataTable
    Dim tbCbParametros As New DataTable
    Dim tbParametros As New DataTable

    ''' <summary>
    ''' Stays True after the first CADASTRADO reply, so the SMS notice goes out only once even
    ''' though the timer repeats the request.
    ''' </summary>
    Dim wl_solicitacaoefetuada As Boolean
    ''' <summary>
    ''' Last reply from solicita_aprovacao_desconto. ERRO marks a failed call; the timer compares
    ''' any other reply with gerar_autorizacao_desconto.
    ''' </summary>
    Dim wc_aprovacao As String = ""

    Private Sub frmDescontoAutorizacaoAutomatica_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_solicitacaoefetuada = False
        wc_aprovacao = ""
        TextEdit1.Text = ""
        fraInformarCodigo.Visible = False
        progressPanel1.Visible = True
        ' The code must be built before the request, because the request sends lblCodigo.Text.
        ' Disposing inside Load closes the form before it is shown when either step fails.
        If preparacao_inicial() = False Then
            Me.Dispose()
            Exit Sub
        Else
            If solicita_recebe_aprovacao() = False Then
                Me.Dispose()
                Exit Sub
            Else
                ' Polling starts only after the first request is accepted; each tick sends the
                ' request again.
                timerDesconto.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads the discount value and type from frmDescontoOpcoes, computes the initial and final
    ''' prices, fills the labels, and builds the request code. Any exception shows erro_comum and
    ''' returns False, which makes Load close the form.
    ''' </summary>
    Public Function preparacao_inicial() As Boolean
        Try
            wn_auxvalordesconto = frmDescontoOpcoes.calDesconto.Value
            wl_auxdescontopercentual = IIf(frmDescontoOpcoes.optCalculo.EditValue = 1, True, False)
            wc_aprovacao = ""
            Dim wn_auxtemp As Single
            ' For a single item, the values come from the pedidovenda row that wn_linhadev picks
            ' from GridView1.
            With frmPedidoCliente.DsVenda.pedidovenda.Rows(wn_linhadev(frmPedidoCliente.GridView1))

                If stDesconto.pedidointeiro = True Then
                    LabelControl2.Text = "PEDIDO INTEIRO"
                    LabelControl3.Text = Format(frmDescontoOpcoes.wn_totalpedidocomtroca, "n2")
                    ' A whole-order discount uses frmDescontoOpcoes.wn_totalpedidocomtroca as the
                    ' base price, and the product field of the code becomes X.
                    wn_precoinicial = frmDescontoOpcoes.wn_totalpedidocomtroca
                    If wl_auxdescontopercentual = True Then
                        GroupControl3.Text = "Desconto em %"
                        ' For a percentage, a total of 200 with 10 gives 200 × 0.90 = 180, rounded
                        ' to cents. An amount is subtracted without rounding: 200 − 10 = 190.
                        wn_precofinal = Math.Round(wn_precoinicial * (1 - (wn_auxvalordesconto / 100)), 2)
                        wn_codtipo = 1
                    Else
                        GroupControl3.Text = "Desconto em R$"
                        wn_precofinal = wn_precoinicial - wn_auxvalordesconto
                        wn_codtipo = 2
                    End If
                    LabelControl4.Text = Format(wn_auxvalordesconto, "n2")
                    wn_desconto = wn_auxvalordesconto
                    LabelControl5.Text = Format(wn_precofinal, "n2")

                Else
                    LabelControl2.Text = .Item("descricao")
                    LabelControl3.Text = Format(.Item("preco"), "n2")
                    wn_precoinicial = .Item("preco")
                    If wl_auxdescontopercentual = True Then
                        GroupControl3.Text = "Desconto em %"
                        wn_precofinal = Math.Round(.Item("preco") * (1 - (wn_auxvalordesconto / 100)), 2)
                        wn_codtipo = 1
                    Else
                        GroupControl3.Text = "Desconto em R$"
                        wn_precofinal = .Item("preco") - wn_auxvalordesconto
                        wn_codtipo = 2
                    End If
                    LabelControl4.Text = Format(wn_auxvalordesconto, "n2")
                    wn_desconto = wn_auxvalordesconto
                    LabelControl5.Text = Format(wn_precofinal, "n2")
                End If
            End With

            ' Turns the discount into a whole number of hundredths for the code, e.g. 7.25 becomes
            ' 725. This removes the decimal point, which would otherwise break the dot-separated
            ' parts.
            wn_auxtemp = wn_auxvalordesconto
            wn_auxtemp = Math.Round(wn_auxtemp, 2)
            wn_auxtemp = wn_auxtemp * 100
            wn_auxtemp = Math.Round(wn_auxtemp, 0)


            ' Parts in order are store code, product (or X), time, discount × 100, type 1 or 2,
            ' and check digit. With store 12, product 345, 7 s past minute 30 and 7.25% this gives
            ' 12.345.0730.725.1.d, where d comes from gera_digito_modulo11.
            lblCodigo.Text = stLoja.codigo
            wc_codigo = stLoja.codigo
            With frmPedidoCliente.DsVenda.pedidovenda.Rows(wn_linhadev(frmPedidoCliente.GridView1))
                If stDesconto.pedidointeiro = True Then
                    lblCodigo.Text = lblCodigo.Text & ".X"
                    wc_codigo = wc_codigo & "X"
                    wn_codigoproduto = 0
                Else
                    lblCodigo.Text = lblCodigo.Text & "." & .Item("cod_produto")
                    wc_codigo = wc_codigo & .Item("cod_produto")
                    wn_codigoproduto = .Item("cod_produto")
                End If
            End With
            ' Seconds come first, then minutes, so two requests for the same item and discount
            ' made at different times get different codes.
            Dim wc_auxhora As String = strzeron(Now.Second, 2) & strzeron(Now.Minute, 2)
            lblCodigo.Text = lblCodigo.Text & "." & wc_auxhora
            wc_codigo = wc_codigo & wc_auxhora
            lblCodigo.Text = lblCodigo.Text & "." & wn_auxtemp
            wc_codigo = wc_codigo & wn_auxtemp
            lblCodigo.Text = lblCodigo.Text & "." & IIf(wl_auxdescontopercentual = True, 1, 2)
            wc_codigo = wc_codigo & IIf(wl_auxdescontopercentual = True, 1, 2)
            ' The check digit is computed over the undotted string and is appended to both forms.
            wc_digito = gera_digito_modulo11(wc_codigo)
            lblCodigo.Text = lblCodigo.Text & "." & wc_digito
            wc_codigo = wc_codigo & wc_digito

            preparacao_inicial = True
        Catch ex As Exception
            erro_comum(Err.Description)
            preparacao_inicial = False
        End Try
    End Function
    ''' <summary>
    ''' Closes without touching stDesconto.autorizado, so that value stays as it was before this
    ''' form opened.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the expected authorization code from a dotted request code. Three check digits are
    ''' chained over parts 2 and 3: each digit is computed over the string extended with the
    ''' previous digits. A number is then appended. The same function produces the SMS code, the
    ''' value compared with the server reply, and the value compared with typed input, so all three
    ''' must agree.
    ''' </summary>
    Public Function gerar_autorizacao_desconto(ByVal wc_solicitacao As String) As String
        gerar_autorizacao_desconto = ""
        Dim wc_auxdigito As String = ""
        Dim wc_auxgerado As String = ""

        ' Only the product and time parts feed the three digits. For 12.345.0730.725.1.d the input
        ' is "3450730".
        wc_auxgerado = extrai_parte(wc_solicitacao, 2) & extrai_parte(wc_solicitacao, 3)
        wc_auxdigito = gera_digito_modulo11(wc_auxgerado)
        wc_auxgerado = wc_auxgerado & wc_auxdigito
        gerar_autorizacao_desconto = gerar_autorizacao_desconto & wc_auxdigito
        wc_auxdigito = gera_digito_modulo11(wc_auxgerado)
        wc_auxgerado = wc_auxgerado & wc_auxdigito
        gerar_autorizacao_desconto = gerar_autorizacao_desconto & wc_auxdigito
        wc_auxdigito = gera_digito_modulo11(wc_auxgerado)
        wc_auxgerado = wc_auxgerado & wc_auxdigito
        gerar_autorizacao_desconto = gerar_autorizacao_desconto & wc_auxdigito

        Dim wc_digito As String = ""
        Dim wn_codigo As Integer = 0
        Dim wn_valor As Integer = 0
        Dim wn_totaldigito As Integer = 0
        ' Despite the names, wn_valor gets part 6 (the check digit) and wn_totaldigito gets part 5
        ' (the type). These values are read from lblCodigo.Text, not from the argument.
        wn_codigo = extrai_parte(lblCodigo.Text, 1)
        wn_valor = extrai_parte(lblCodigo.Text, 6)
        wn_totaldigito = extrai_parte(lblCodigo.Text, 5)

        ' With store 12, check digit 4 and type 1, this gives 10 + 12 + 4 − 1 = 25. The tail can
        ' therefore have more than one character, so the code length varies.
        wc_digito = 10 + wn_codigo + wn_valor - wn_totaldigito

        gerar_autorizacao_desconto = gerar_autorizacao_desconto & wc_digito
    End Function
    ''' <summary>
    ''' Returns the dot-separated part numbered wn_parte, counting from 1. Dots become spaces and
    ''' bloco_da_linha does the splitting, so a space inside a part would also split it.
    ''' </summary>
    Public Function extrai_parte(ByVal wc_solicitacao As String, ByVal wn_parte As Integer) As String
        extrai_parte = ""
        Dim wn_tam_total As Integer = Len(wc_solicitacao)
        Dim wc_temp As String = ""
        For wn_contapontos = 1 To wn_tam_total
            If Mid(wc_solicitacao, wn_contapontos, 1) = "." Then
                wc_temp = wc_temp & " "
            Else
                wc_temp = wc_temp & Mid(wc_solicitacao, wn_contapontos, 1)
            End If
        Next
        extrai_parte = bloco_da_linha(wc_temp, wn_parte)
    End Function
    ''' <summary>
    ''' Each enabled step takes the text before the first space and then drops that token from the
    ''' front. The last token taken is the result. Only blocks 1 to 10 exist: a larger number
    ''' returns block 10, below 1 returns "", and past the end returns "" because the search then
    ''' stops on the appended space at position 1.
    ''' </summary>
    Public Function bloco_da_linha(ByVal wc_texto As String, ByVal wn_bloco As Integer) As String
        bloco_da_linha = ""
        Dim wc_temp As String = ""

        wc_texto = Trim(wc_texto)
        If wn_bloco >= 1 Then
            ' The appended space guarantees a match, so the last token is found even without a
            ' trailing space.
            wc_temp = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_temp))
        End If
        If wn_bloco >= 2 Then
            wc_temp = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_temp))
        End If
        If wn_bloco >= 3 Then
            wc_temp = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_temp))
        End If
        If wn_bloco >= 4 Then
            wc_temp = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_temp))
        End If
        If wn_bloco >= 5 Then
            wc_temp = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_temp))
        End If
        If wn_bloco >= 6 Then
            wc_temp = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_temp))
        End If
        If wn_bloco >= 7 Then
            wc_temp = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_temp))
        End If
        If wn_bloco >= 8 Then
            wc_temp = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_temp))
        End If
        If wn_bloco >= 9 Then
            wc_temp = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_temp))
        End If
        If wn_bloco >= 10 Then
            wc_temp = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_temp))
        End If
        bloco_da_linha = Trim(wc_temp)
    End Function
    ''' <summary>
    ''' Returns the trimmed text before the first occurrence of wc_texto. When there is no match,
    ''' Mid gets a length of −1 and raises, and the Catch returns "".
    ''' </summary>
    Public Function conteudo_linha_antestexto(ByVal txtBox As String, ByVal wc_texto As String) As String
        Try
            Dim wc_stringextraida As String = txtBox
            Dim wn_achou As Integer = 0
            Dim wn_tam As Integer = Len(wc_texto)

            For wn_cont As Integer = 1 To wc_stringextraida.Length
                If Mid(wc_stringextraida, wn_cont, wn_tam) = wc_texto Then
                    wn_achou = wn_cont
                    Exit For
                End If
            Next

            conteudo_linha_antestexto = Trim(Mid(wc_stringextraida, 1, wn_achou - 1))
        Catch ex As Exception
            conteudo_linha_antestexto = ""
        End Try
    End Function
    ''' <summary>
    ''' Returns the trimmed text after the first occurrence of wc_texto. When there is no match, the
    ''' start stays 0, Mid raises, and the Catch returns "". An empty wc_texto matches at position 1
    ''' and returns the whole trimmed text.
    ''' </summary>
    Public Function conteudo_linha_apostexto(ByVal txtBox As String, ByVal wc_texto As String) As String
        Try
            Dim wc_stringextraida As String = txtBox
            wc_stringextraida = Trim(wc_stringextraida)
            Dim wn_achou As Integer = 0
            Dim wn_tam As Integer = Len(wc_texto)

            For wn_cont = 1 To wc_stringextraida.Length
                If Mid(wc_stringextraida, wn_cont, wn_tam) = wc_texto Then
                    wn_achou = wn_cont + wn_tam
                    Exit For
                End If
            Next

            conteudo_linha_apostexto = Trim(Mid(wc_stringextraida, wn_achou, Len(wc_stringextraida) - wn_achou + 1))
        Catch ex As Exception
            conteudo_linha_apostexto = ""
        End Try
    End Function

    ''' <summary>
    ''' Sends the request with prices and type, then reloads the store SMS phones, the SMS
    ''' credentials and the sms_api flag. It maps the reply onto stDesconto.zerar and a Boolean.
    ''' Load calls it once and the timer calls it on every tick.
    ''' </summary>
    Public Function solicita_recebe_aprovacao() As Boolean
        solicita_recebe_aprovacao = False

        Dim wn_cont As Integer

        ' The item table is sent on every request. It has rows only for a whole-order discount,
        ' one per pedidovenda row, with qtd copied as qtde and preco as vlliquido.
        Dim dtTemplate As DataTable = New DataTable("produtos")
        dtTemplate.Columns.Add("cod_produto", GetType(Integer))
        dtTemplate.Columns.Add("qtde", GetType(Integer))
        dtTemplate.Columns.Add("vlliquido", GetType(Single))

        Dim wl_pedidointeiro As Boolean = False
        If stDesconto.pedidointeiro = True Then
            wl_pedidointeiro = True
            For wn_cont = 0 To frmPedidoCliente.DsVenda.pedidovenda.Rows.Count - 1
                With frmPedidoCliente.DsVenda.pedidovenda.Rows(wn_cont)
                    dtTemplate.Rows.Add()
                    dtTemplate.Rows(dtTemplate.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                    dtTemplate.Rows(dtTemplate.Rows.Count - 1).Item("qtde") = .Item("qtd")
                    dtTemplate.Rows(dtTemplate.Rows.Count - 1).Item("vlliquido") = .Item("preco")
                End With
            Next
            dtTemplate.AcceptChanges()
        End If

        exibir_aguardando()
        ' D routes calls to WebServiceLocal; otherwise a SOAP client is pointed at wc_cnWeb.
        If wc_tipoacesso = "D" Then
            Try
                wc_aprovacao = WebServiceLocal.solicita_aprovacao_desconto(wn_wregcliente, stLoja.codigo, lblCodigo.Text, wn_codigoproduto, wn_precoinicial, wn_desconto, wn_precofinal, wn_codtipo, wl_pedidointeiro, dtTemplate)

                tbLoja = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "fonesmsdesconto1,fonesmsdesconto2", "codigo", "", "codigo", stLoja.codigo)
                tbCbParametros = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "cb_parametros", "usuario,senha,enviosmslocal", "codigo", "")
                tbParametros = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "sms_api", "codigo", "")

            Catch ex As Exception
                ' In this branch, a failure while loading the store or parameters also turns the
                ' reply into ERRO.
                wc_aprovacao = "ERRO"
            End Try
        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wc_aprovacao = ws.solicita_aprovacao_desconto(wn_wregcliente, stLoja.codigo, lblCodigo.Text, wn_codigoproduto, wn_precoinicial, wn_desconto, wn_precofinal, wn_codtipo, wl_pedidointeiro, dtTemplate)

                Try
                    tbLoja = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "fonesmsdesconto1,fonesmsdesconto2", "codigo", "", "codigo", stLoja.codigo)
                    tbCbParametros = ws.web_carrega_cadastro_padrao_campos(wn_wregcliente, "cb_parametros", "usuario,senha,enviosmslocal", "codigo", "")
                    tbParametros = ws.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "sms_api", "codigo", "")
                Catch exParam As Exception
                    ' Here a failure in the extra loads keeps the approval reply and only leaves
                    ' tbLoja without columns, so enviar_sms_aviso stops at its first check.
                    tbLoja = New DataTable
                End Try

            Catch ex As Exception
                wc_aprovacao = "ERRO"
            Finally
                ' Abort closes the client channel without waiting, whether or not the calls
                ' succeeded.
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If
        fechar_aguardando()
        ' ERRO and REPROVADO return False, and the caller disposes the form. Every other reply
        ' returns True. Only ZERAR sets zerar; other replies such as the approval code reach the
        ' timer's comparison.
        Select Case wc_aprovacao
            Case "ERRO"
                timerDesconto.Enabled = False
                mensagem("Atenção!", "Não foi possível fazer comunicação com a Retaguarda.")
                stDesconto.zerar = False
                Return False
                Exit Function
            Case "REPROVADO"
                timerDesconto.Enabled = False
                mensagem("Atenção!", "Solicitação de desconto REPROVADA.")
                stDesconto.zerar = False
                Return False
                Exit Function
            Case "CADASTRADO"
                ' The notice is sent on the first CADASTRADO reply only; later ticks see the flag
                ' and skip it.
                If wl_solicitacaoefetuada = False Then
                    enviar_sms_aviso()
                End If
                wl_solicitacaoefetuada = True
                stDesconto.zerar = False
                Return True
            Case "ZERAR"
                stDesconto.zerar = True
                Return True
            Case Else
                stDesconto.zerar = False
                Return True
        End Select
    End Function
    ''' <summary>
    ''' Texts the store's discount phones with the request and the expected code. It returns False
    ''' when data is missing or both phones or either credential is empty, and True otherwise, even
    ''' if a send fails.
    ''' </summary>
    Public Function enviar_sms_aviso() As Boolean

        If tbLoja.Columns.Count = 0 Then
            Return False
            Exit Function
        End If
        If tbLoja.Rows.Count = 0 Then
            Return False
            Exit Function
        End If
        If tbCbParametros.Columns.Count = 0 Then
            Return False
            Exit Function
        End If
        If tbCbParametros.Rows.Count = 0 Then
            Return False
            Exit Function
        End If

        Dim wc_fone1 As String = ""
        Dim wc_fone2 As String = ""
        Dim wc_usuariosms As String = ""
        Dim wc_senhasms As String = ""
        Dim wl_enviosmslocal As Boolean = False
        Dim wl_smsapi As Boolean = False
        ' When the parameters row or the sms_api value is missing, the flag stays False.
        If tbParametros.Rows.Count > 0 AndAlso IsDBNull(tbParametros.Rows(0)("sms_api")) = False Then wl_smsapi = tbParametros.Rows(0)("sms_api")
        Dim wc_descricaomsg As String

        With tbLoja.Rows(0)
            If IsDBNull(.Item("fonesmsdesconto1")) = False Then wc_fone1 = Trim(.Item("fonesmsdesconto1"))
            If IsDBNull(.Item("fonesmsdesconto2")) = False Then wc_fone2 = Trim(.Item("fonesmsdesconto2"))
        End With
        With tbCbParametros.Rows(0)
            If IsDBNull(.Item("usuario")) = False Then wc_usuariosms = Trim(.Item("usuario"))
            If IsDBNull(.Item("senha")) = False Then wc_senhasms = Trim(.Item("senha"))
            If IsDBNull(.Item("enviosmslocal")) = False Then wl_enviosmslocal = .Item("enviosmslocal")
        End With
        If wc_fone1 = "" And wc_fone2 = "" Then
            Return False
            Exit Function
        End If
        If wc_usuariosms = "" Or wc_senhasms = "" Then
            Return False
            Exit Function
        End If
        ' The message carries the expected authorization code, so the recipient can give it to the
        ' operator to type into TextEdit1.
        Dim wc_codigodesconto As String = gerar_autorizacao_desconto(lblCodigo.Text)
        wc_descricaomsg = "Solitacao de desconto loja: " & stLoja.descricao & " - DE: " & LabelControl3.Text & " POR " & LabelControl5.Text & " (" & wc_codigodesconto & ")"

        If wc_fone1 <> "" Then
            Dim wc_msgenviosms = enviarSMS(wc_usuariosms, wc_senhasms, wc_fone1, wc_descricaomsg, wl_enviosmslocal, wl_smsapi)
            ' A send is logged in cb_mensagem only when enviarSMS returns "000".
            If wc_msgenviosms = "000" Then
                registrar_mensagem_validacao(wc_fone1)
            End If
        End If
        If wc_fone2 <> "" Then
            Dim wc_msgenviosms = enviarSMS(wc_usuariosms, wc_senhasms, wc_fone2, wc_descricaomsg, wl_enviosmslocal, wl_smsapi)
            If wc_msgenviosms = "000" Then
                registrar_mensagem_validacao(wc_fone2)
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Inserts a cb_mensagem row with the current date and time, the phone, and msgextra 2. It
    ''' returns the vf flag of the first returned row, or False when the call raises.
    ''' </summary>
    Public Function registrar_mensagem_validacao(ByVal wc_celular As String) As Boolean
        Dim wc_hora As String = ""

        Dim wd_agora As Date = Now
        ' The time string is built from hour, minute and second in that order, separated by
        ' colons.
        wc_hora = strzeron(Hour(wd_agora), 2) + ":" + strzeron(Minute(wd_agora), 2) + ":" + strzeron(Second(wd_agora), 2)

        Dim dtTabela As DataTable = New DataTable("tabelas")
        Dim dtCampo As DataTable = New DataTable("campos")
        tabelas_IUD_criar(dtTabela, dtCampo)
        tabelas_IUD_inserirtabela(dtTabela, "insert", "cb_mensagem", "", 0)
        tabelas_IUD_inserircampo(dtCampo, "cb_mensagem", "dtmensagem", "Date", 0, Today, "", 0, False)
        tabelas_IUD_inserircampo(dtCampo, "cb_mensagem", "hrmensagem", "Time", 0, Today, wc_hora, 0, False)
        tabelas_IUD_inserircampo(dtCampo, "cb_mensagem", "celmensagem", "String", 0, Today, wc_celular, 0, True)
        tabelas_IUD_inserircampo(dtCampo, "cb_mensagem", "msgextra", "Int", 2, Today, "", 0, True)

        Dim wl_conseguiu As Boolean = True
        Dim dtRetorno As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dtTabela, dtCampo, "", "", 0)
            Catch ex As Exception
                wl_conseguiu = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dtRetorno = ws.atualizar_tabelas_padrao(wn_wregcliente, dtTabela, dtCampo, "", "", 0)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_conseguiu = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_conseguiu = False Then
            registrar_mensagem_validacao = False
            Exit Function
        Else
            If dtRetorno.Rows(0).Item("vf") = False Then
                registrar_mensagem_validacao = False
                Exit Function
            Else
                registrar_mensagem_validacao = True
            End If
        End If
    End Function

    ''' <summary>
    ''' Each tick requests again. A failed or rejected reply sets autorizado False. ZERAR authorizes
    ''' without a code check. Otherwise the form closes only when the reply equals the locally
    ''' generated code. A reply that does not match leaves the form open for the next tick.
    ''' </summary>
    Private Sub timerDesconto_Tick(sender As Object, e As EventArgs) Handles timerDesconto.Tick
        If solicita_recebe_aprovacao() = False Then
            stDesconto.autorizado = False
            Me.Dispose()
            Exit Sub
        Else
            If stDesconto.zerar = True Then
                stDesconto.autorizado = True
                Me.Dispose()
                Exit Sub
            Else
                If gerar_autorizacao_desconto(lblCodigo.Text) = wc_aprovacao Then
                    stDesconto.autorizado = True
                    Me.Dispose()
                    Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stops polling and shows the manual entry, so the user can type the code received by SMS.
    ''' </summary>
    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick
        timerDesconto.Enabled = False
        TextEdit1.Text = ""
        fraInformarCodigo.Visible = True
        progressPanel1.Visible = False
        TextEdit1.Focus()


    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If aprovar_com_codigo() = True Then
            stDesconto.autorizado = True
            Me.Dispose()
        End If
    End Sub

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' Pressing Enter runs the same validation as SimpleButton1.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If aprovar_com_codigo() = True Then
                stDesconto.autorizado = True
                Me.Dispose()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Accepts the typed code when it equals gerar_autorizacao_desconto for the current request. It
    ''' then tries to mark the server record as approved. It returns True even if the lookup or the
    ''' update fails, so a correct code authorizes the discount without server confirmation.
    ''' </summary>
    Public Function aprovar_com_codigo() As Boolean
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a código de autorização para o desconto.")
            Return False
            Exit Function
        Else
            Dim wc_auxcodigo As String = gerar_autorizacao_desconto(lblCodigo.Text)
            If TextEdit1.Text <> wc_auxcodigo Then
                mensagem("Atenção!", "Código de autorização para o desconto inválido.")
                Return False
                Exit Function
            Else
                ' A return of 0 means the record was not found or the call failed, and the update
                ' is skipped.
                Dim wn_retornocodigo As Integer = retoranar_codigo()
                If wn_retornocodigo <> 0 Then
                    aprovar_na_retaguarda(wn_retornocodigo)
                End If
                Return True
            End If
        End If
    End Function
    ''' <summary>
    ''' Looks up the server's record for lblCodigo.Text and returns its codigo. Failure clears the
    ''' columns, so the checks below return 0.
    ''' </summary>
    Public Function retoranar_codigo() As Integer
        retoranar_codigo = 0

        Dim tbRetorno As DataTable = New DataTable
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.retorna_codigo_autorizacao_desconto(wn_wregcliente, lblCodigo.Text)
            Catch ex As Exception
                tbRetorno.Columns.Clear()
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbRetorno = ws.retorna_codigo_autorizacao_desconto(wn_wregcliente, lblCodigo.Text)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                tbRetorno.Columns.Clear()
            End Try
        End If
        fechar_aguardando()
        If tbRetorno.Columns.Count = 0 Then
            Exit Function
        End If
        If tbRetorno.Rows.Count = 0 Then
            Exit Function
        End If
        retoranar_codigo = tbRetorno.Rows(0).Item("codigo")
    End Function
    ''' <summary>
    ''' Updates desconto_aprovacao for the given codigo, setting cod_status to 2 and aprovacao to
    ''' "SMS". It returns the vf flag of the first returned row, or False when the call raises.
    ''' </summary>
    Public Function aprovar_na_retaguarda(ByVal wn_codigo As Integer) As Boolean
        Dim dtTabela As DataTable = New DataTable("tabelas")
        Dim dtCampo As DataTable = New DataTable("campos")
        tabelas_IUD_criar(dtTabela, dtCampo)
        tabelas_IUD_inserirtabela(dtTabela, "update", "desconto_aprovacao", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(dtCampo, "desconto_aprovacao", "cod_status", "Int", 2, Today, "", 0, True)
        tabelas_IUD_inserircampo(dtCampo, "desconto_aprovacao", "aprovacao", "String", 0, Today, "SMS", 0, True)
        Dim wl_conseguiu As Boolean = True
        Dim dtRetorno As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dtTabela, dtCampo, "", "", 0)
            Catch ex As Exception
                wl_conseguiu = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dtRetorno = ws.atualizar_tabelas_padrao(wn_wregcliente, dtTabela, dtCampo, "", "", 0)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_conseguiu = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_conseguiu = False Then
            aprovar_na_retaguarda = False
            Exit Function
        Else
            If dtRetorno.Rows(0).Item("vf") = False Then
                aprovar_na_retaguarda = False
                Exit Function
            Else
                aprovar_na_retaguarda = True
            End If
        End If
    End Function
End Class
End Namespace
