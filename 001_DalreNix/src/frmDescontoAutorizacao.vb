Imports DevExpress.XtraEditors

Namespace DalreNix
Public Class frmDescontoAutorizacao
    ''' <summary>
    ''' wc_codigo is the request code without dots plus its check digit. wc_digito is that check
    ''' digit. Both are filled at load. lblCodigo holds the same parts separated by dots, and that
    ''' dotted form is what the other methods parse.
    ''' </summary>
    Private wc_codigo, wc_digito As String
    ''' <summary>
    ''' These hold the price before the discount, the discount as entered, and the price after it.
    ''' They are computed at load and sent unchanged with the approval request.
    ''' </summary>
    Private wn_precoinicial, wn_desconto, wn_precofinal As Single
    ''' <summary>
    ''' 1 means a percentage discount and 2 means a fixed-amount discount. It is set at load from
    ''' wl_auxdescontopercentual.
    ''' </summary>
    Private wn_codtipo As Integer = 1
    ''' <summary>
    ''' This stays 0 for a whole-order discount; otherwise it holds the selected row's cod_produto.
    ''' It is sent with the approval request.
    ''' </summary>
    Private wn_codigoproduto As Integer = 0

    ''' <summary>
    ''' This is the discount typed in frmDescontoOpcoes.calDesconto, read as a percentage or as a
    ''' currency amount depending on wl_auxdescontopercentual.
    ''' </summary>
    Private wn_auxvalordesconto As Single = 0
    Private wl_auxdescontopercentual As Boolean = True

    ''' <summary>
    ''' These three tables are filled by solicita_recebe_aprovacao and read by enviar_sms_aviso, so
    ''' the request must run before the SMS step. Until then they have no columns, and
    ''' enviar_sms_aviso returns False.
    ''' </summary>
    Private tbLoja As New DataTable
    Private tbCbParametros As New DataTable
    Private tbParametros As New DataTable

    'Need an override for the CreateParams, so we can add the option to modify the caption bar
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            'Need to get the original parameters first
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Now add the CP_NOCLOSE_BUTTON parameter
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' At load the form shows the prices before and after the discount and builds the request code
    ''' in lblCodigo. The code is store code, product (or X), time, discount in cents, type and
    ''' check digit, joined with dots. extrai_parte later splits the code on those dots by position,
    ''' so the order of parts must not change.
    ''' </summary>
    Private Sub frmDescontoAutorizacao_Load(sender As Object, e As EventArgs) Handles Me.Load
        cmdSolicitar.Visible = True
        cmdReceber.Visible = False

        wn_auxvalordesconto = CSng(frmDescontoOpcoes.calDesconto.Value)
        ' Option value 1 selects a percentage discount. Any other value is treated as a fixed
        ' amount.
        wl_auxdescontopercentual = IIf(frmDescontoOpcoes.optCalculo.EditValue = 1, True, False)
        TextEdit1.Text = ""

        Dim wn_totalpedido As Single
        ' regra is the order row chosen by rotinas.wn_linhadev from the order grid. It supplies
        ' the description and price when only one item is discounted.
        Dim regra As DataRow = frmPedidoCliente.DsVenda.pedidovenda.Rows(rotinas.wn_linhadev(frmPedidoCliente.GridView1))
        If stDesconto.pedidointeiro Then
            LabelControl2.Text = "PEDIDO INTEIRO"
            LabelControl3.Text = Format(frmDescontoOpcoes.wn_totalpedidocomtroca, "n2")
            wn_precoinicial = frmDescontoOpcoes.wn_totalpedidocomtroca
            If wl_auxdescontopercentual Then
                GroupControl3.Text = "Desconto em %"
                ' Example: a total of 200.00 with a 10% discount gives 200 × 0.9 = 180.00, rounded
                ' to cents.
                wn_precofinal = Math.Round(wn_precoinicial * (1 - (wn_auxvalordesconto / 100)), 2)
                wn_codtipo = 1
            Else
                GroupControl3.Text = "Desconto em R$"
                ' Example: a total of 200.00 with a fixed discount of 15 gives 185.
                wn_precofinal = wn_precoinicial - wn_auxvalordesconto
                wn_codtipo = 2
            End If
            LabelControl4.Text = Format(wn_auxvalordesconto, "n2")
            wn_desconto = wn_auxvalordesconto
            LabelControl5.Text = Format(wn_precofinal, "n2")
        Else
            LabelControl2.Text = regra("descricao")
            LabelControl3.Text = Format(regra("preco"), "n2")
            wn_precoinicial = regra("preco")
            If wl_auxdescontopercentual Then
                GroupControl3.Text = "Desconto em %"
                ' This is the same percentage rule as for the whole order, applied to the row's
                ' preco column.
                wn_precofinal = Math.Round(regra("preco") * (1 - (wn_auxvalordesconto / 100)), 2)
                wn_codtipo = 1
            Else
                GroupControl3.Text = "Desconto em R$"
                wn_precofinal = regra("preco") - wn_auxvalordesconto
                wn_codtipo = 2
            End If
            LabelControl4.Text = Format(wn_auxvalordesconto, "n2")
            wn_desconto = wn_auxvalordesconto
            LabelControl5.Text = Format(wn_precofinal, "n2")
        End If
        regra = Nothing

        ' Despite its name, this converts the discount value to whole cents: rounded to two
        ' places, multiplied by 100, then rounded again. Example: 10.5 becomes 1050, and 7.333
        ' becomes 7.33 and then 733.
        wn_totalpedido = wn_auxvalordesconto
        wn_totalpedido = Math.Round(wn_totalpedido, 2)
        wn_totalpedido = wn_totalpedido * 100
        wn_totalpedido = Math.Round(wn_totalpedido, 0)

        lblCodigo.Text = stLoja.codigo
        wc_codigo = stLoja.codigo
        regra = frmPedidoCliente.DsVenda.pedidovenda.Rows(rotinas.wn_linhadev(frmPedidoCliente.GridView1))
        If stDesconto.pedidointeiro Then
            ' For a whole order the second part is the letter X instead of a product code. X is
            ' only ever concatenated into text, never converted to a number.
            lblCodigo.Text = lblCodigo.Text & ".X"
            wc_codigo = wc_codigo & "X"
            wn_codigoproduto = 0
        Else
            lblCodigo.Text = lblCodigo.Text & "." & regra.Item("cod_produto")
            wc_codigo = wc_codigo & regra.Item("cod_produto")
            wn_codigoproduto = regra.Item("cod_produto")
        End If
        regra = Nothing

        ' The time part is two-digit seconds followed by two-digit minutes. Example: 59 min 07 s
        ' gives 0759, so repeated requests for the same item get different codes.
        Dim wc_auxhora As String = rotinas.strzeron(Now.Second, 2) & rotinas.strzeron(Now.Minute, 2)
        lblCodigo.Text = lblCodigo.Text & "." & wc_auxhora
        wc_codigo = wc_codigo & wc_auxhora

        lblCodigo.Text = lblCodigo.Text & "." & wn_totalpedido
        wc_codigo = wc_codigo & wn_totalpedido

        ' This part is 1 for a percentage discount and 2 for a fixed amount.
        ' gerar_autorizacao_desconto reads it back as part 5.
        lblCodigo.Text = lblCodigo.Text & "." & IIf(wl_auxdescontopercentual, 1, 2)
        wc_codigo = wc_codigo & IIf(wl_auxdescontopercentual, 1, 2)

        ' The check digit is computed over the code without dots, then appended as part 6.
        ' Example: store 12, product 345, time 0759, 1050 cents and type 1 produce
        ' 12.345.0759.1050.1 followed by the digit.
        wc_digito = gera_digito_modulo11(wc_codigo)
        lblCodigo.Text = lblCodigo.Text & "." & wc_digito
        wc_codigo = wc_codigo & wc_digito

    End Sub

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' e.Handled takes the result of so_numeros_dev, so any keystroke it returns True for is
        ' discarded.
        e.Handled = so_numeros_dev(e, TextEdit1, False)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' This closes the form without setting stDesconto.autorizado.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Confirmation compares the typed code against one regenerated locally from lblCodigo. The
    ''' discount is marked authorized only on an exact string match.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a código de autorização para o desconto.")
            Exit Sub
        End If

        If TextEdit1.Text <> gerar_autorizacao_desconto(lblCodigo.Text) Then
            mensagem("Atenção!", "Código de autorização para o desconto inválido.")
            Exit Sub
        End If

        stDesconto.autorizado = True
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' This derives the expected authorization code from the request code. It appends three check
    ''' digits, each computed over parts 2 and 3 plus the digits appended so far. It then adds a
    ''' number computed from parts 1, 6 and 5. Those three parts are read from lblCodigo.Text, not
    ''' from wc_solicitacao, so the result depends on the form's current request code.
    ''' </summary>
    Public Function gerar_autorizacao_desconto(wc_solicitacao As String) As String
        gerar_autorizacao_desconto = ""

        Dim wc_digito As String = ""
        Dim wc_texto As String = ""

        ' Example: for request 12.345.0759.1050.1.4 this text is 3450759. The first digit is
        ' computed over it, the second over 3450759 plus the first digit, and so on.
        wc_texto = extrai_parte(wc_solicitacao, 2) & extrai_parte(wc_solicitacao, 3)
        wc_digito = gera_digito_modulo11(wc_texto)
        wc_texto = wc_texto & wc_digito
        gerar_autorizacao_desconto = gerar_autorizacao_desconto & wc_digito

        wc_digito = gera_digito_modulo11(wc_texto)
        wc_texto = wc_texto & wc_digito
        gerar_autorizacao_desconto = gerar_autorizacao_desconto & wc_digito

        wc_digito = gera_digito_modulo11(wc_texto)
        wc_texto = wc_texto & wc_digito
        gerar_autorizacao_desconto = gerar_autorizacao_desconto & wc_digito

        Dim wc_soma As String = ""

        Dim wn_campo1, wn_campo5, wn_campo6 As Integer
        ' Assigning these parts to Integer converts the text implicitly. Parts 1, 5 and 6 must
        ' therefore be numeric, or the conversion throws.
        wn_campo1 = extrai_parte(lblCodigo.Text, 1)
        wn_campo6 = extrai_parte(lblCodigo.Text, 6)
        wn_campo5 = extrai_parte(lblCodigo.Text, 5)
        ' Example: store 12, check digit 4 and type 1 give 10 + 12 + 4 − 1 = 25. This is appended
        ' as text after the three digits.
        wc_soma = 10 + wn_campo1 + wn_campo6 - wn_campo5
        gerar_autorizacao_desconto = gerar_autorizacao_desconto & wc_soma

    End Function
    ''' <summary>
    ''' Returns the wn_parte-th dot-separated part of wc_solicitacao. Every dot is turned into a
    ''' space before splitting by position. Example: part 2 of 12.345.0759.1050.1.4 is 345.
    ''' </summary>
    Public Function extrai_parte(wc_solicitacao As String, wn_parte As Integer) As String
        extrai_parte = ""

        Dim wn_tamanho As Integer = Len(wc_solicitacao)
        Dim wc_parte As String = ""
        Dim wc_char As String
        For i = 1 To wn_tamanho
            wc_char = Mid(wc_solicitacao, i, 1)
            If wc_char = "." Then
                wc_parte = wc_parte & " "
            Else
                wc_parte = wc_parte & Mid(wc_solicitacao, i, 1)
            End If
        Next

        extrai_parte = bloco_da_linha(wc_parte, wn_parte)
    End Function
    ''' <summary>
    ''' This peels words off the front of the text, one per step up to wn_bloco. At each step the
    ''' delimiter is the text before the first space, and the text becomes what follows it. The last
    ''' word peeled is returned. Example: block 2 of "12 345 0759" peels 12 and then 345, and
    ''' returns 345. Blocks below 1 or past the last word return an empty string. Blocks above 10
    ''' return the 10th word.
    ''' </summary>
    Public Function bloco_da_linha(wc_texto As String, wn_bloco As Integer) As String
        bloco_da_linha = ""

        Dim wc_delimitador As String = ""
        wc_texto = Trim(wc_texto)
        If wn_bloco >= 1 Then
            ' The space appended to wc_texto guarantees a match even for the last word. Without
            ' it, conteudo_linha_antestexto would find no space and return an empty string.
            wc_delimitador = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_delimitador))
        End If
        If wn_bloco >= 2 Then
            wc_delimitador = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_delimitador))
        End If
        If wn_bloco >= 3 Then
            wc_delimitador = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_delimitador))
        End If
        If wn_bloco >= 4 Then
            wc_delimitador = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_delimitador))
        End If
        If wn_bloco >= 5 Then
            wc_delimitador = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_delimitador))
        End If
        If wn_bloco >= 6 Then
            wc_delimitador = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_delimitador))
        End If
        If wn_bloco >= 7 Then
            wc_delimitador = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_delimitador))
        End If
        If wn_bloco >= 8 Then
            wc_delimitador = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_delimitador))
        End If
        If wn_bloco >= 9 Then
            wc_delimitador = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_delimitador))
        End If
        If wn_bloco >= 10 Then
            wc_delimitador = conteudo_linha_antestexto(wc_texto & " ", " ")
            wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_delimitador))
        End If

        bloco_da_linha = Trim(wc_delimitador)
    End Function
    ''' <summary>
    ''' Returns the trimmed text before the first occurrence of wc_texto. When there is no
    ''' occurrence, wn_pos stays 0 and Mid gets a length of −1. Mid then throws, and the Catch
    ''' returns an empty string.
    ''' </summary>
    Public Function conteudo_linha_antestexto(txtBox As String, wc_texto As String) As String
        Try
            Dim wc_linha = txtBox
            Dim wn_tamanho As Integer = Len(wc_texto)
            Dim wn_pos As Integer = 0
            For i = 1 To wc_linha.Length
                If Mid(wc_linha, i, wn_tamanho) = wc_texto Then
                    wn_pos = i
                    Exit For
                End If
            Next
            conteudo_linha_antestexto = Trim(Mid(wc_linha, 1, wn_pos - 1))
        Catch ex As Exception
            conteudo_linha_antestexto = ""
        End Try
    End Function
    ''' <summary>
    ''' Returns the trimmed text after the first occurrence of wc_texto, searching the input after
    ''' trimming it. Example: for "345 0759" and "345", wn_pos is 4 and the result is 0759. With no
    ''' match, wn_pos stays 0, Mid throws on start 0, and the Catch returns an empty string.
    ''' </summary>
    Public Function conteudo_linha_apostexto(txtBox As String, wc_texto As String) As String
        Try
            Dim wc_linha = txtBox
            wc_linha = Trim(wc_linha)
            Dim wn_tamanho As Integer = Len(wc_texto)
            Dim wn_pos As Integer = 0
            For i = 1 To wc_linha.Length
                If Mid(wc_linha, i, wn_tamanho) = wc_texto Then
                    wn_pos = i + wn_tamanho
                    Exit For
                End If
            Next
            conteudo_linha_apostexto = Trim(Mid(wc_linha, wn_pos, Len(wc_linha) - wn_pos + 1))
        Catch ex As Exception
            conteudo_linha_apostexto = ""
        End Try
    End Function
    ''' <summary>
    ''' solicita_recebe_aprovacao returns False only for a rejected request, so only a rejection
    ''' closes the form here.
    ''' </summary>
    Private Sub cmdSolicitar_Click(sender As Object, e As EventArgs) Handles cmdSolicitar.Click
        If Not solicita_recebe_aprovacao() Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' A rejection closes the form and sets zerar to False. The second check therefore only acts on
    ''' a ZERAR reply, which authorizes the discount and closes the form.
    ''' </summary>
    Private Sub cmdReceber_Click(sender As Object, e As EventArgs) Handles cmdReceber.Click
        If Not solicita_recebe_aprovacao() Then
            Me.Dispose()
        End If
        If stDesconto.zerar Then
            stDesconto.autorizado = True
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Sends the discount request and interprets the text reply. True keeps the form open, and
    ''' False tells the caller to close it. The reply also sets stDesconto.zerar. It can put an
    ''' authorization code into TextEdit1 or switch the form from requesting to polling.
    ''' </summary>
    Public Function solicita_recebe_aprovacao() As Boolean
        Dim wc_codigoautorizacao As String = ""
        Dim wl_pedidointeiro As Boolean = False

        Dim wn_contador As Integer
        Dim dtProdutos As New DataTable("produtos")
        dtProdutos.Columns.Add("cod_produto", GetType(Int32))
        dtProdutos.Columns.Add("qtde", GetType(Int32))
        dtProdutos.Columns.Add("vlliquido", GetType(Single))
        ' For a whole order, every order row is copied with its code, quantity and price. For a
        ' single item the table is sent with its columns but no rows.
        If stDesconto.pedidointeiro Then
            wl_pedidointeiro = True
            For wn_contador = 0 To frmPedidoCliente.DsVenda.pedidovenda.Rows.Count - 1
                Dim regra As DataRow = frmPedidoCliente.DsVenda.pedidovenda.Rows(wn_contador)
                dtProdutos.Rows.Add()
                dtProdutos.Rows.Item(dtProdutos.Rows.Count - 1)("cod_produto") = regra.Item("cod_produto")
                dtProdutos.Rows.Item(dtProdutos.Rows.Count - 1)("qtde") = regra.Item("qtd")
                dtProdutos.Rows.Item(dtProdutos.Rows.Count - 1)("vlliquido") = regra.Item("preco")
                regra = Nothing
            Next
            dtProdutos.AcceptChanges()
        End If

        exibir_aguardando()
        ' When wc_tipoacesso is "D", the calls go through WebServiceLocal. Otherwise a SOAP client
        ' is pointed at wc_cnWeb.
        If wc_tipoacesso = "D" Then
            Try
                wc_codigoautorizacao = WebServiceLocal.solicita_aprovacao_desconto(wn_wregcliente, stLoja.codigo, lblCodigo.Text, wn_codigoproduto, wn_precoinicial, wn_desconto, wn_precofinal, wn_codtipo, wl_pedidointeiro, dtProdutos)

                tbLoja = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "fonesmsdesconto1,fonesmsdesconto2", "codigo", "", "codigo", stLoja.codigo)

                tbCbParametros = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "cb_parametros", "usuario,senha,enviosmslocal", "codigo", "")
                tbParametros = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "sms_api", "codigo", "")
            Catch ex As Exception
                wc_codigoautorizacao = "ERRO"
            End Try
        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wc_codigoautorizacao = ws.solicita_aprovacao_desconto(wn_wregcliente, stLoja.codigo, lblCodigo.Text, wn_codigoproduto, wn_precoinicial, wn_desconto, wn_precofinal, wn_codtipo, wl_pedidointeiro, dtProdutos)

                ' Here a failure loading the SMS contacts or parameters does not fail the request.
                ' tbLoja is emptied so that enviar_sms_aviso stops at its first check.
                Try
                    tbLoja = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", "fonesmsdesconto1,fonesmsdesconto2", "codigo", "", "codigo", stLoja.codigo)

                    tbCbParametros = ws.web_carrega_cadastro_padrao_campos(wn_wregcliente, "cb_parametros", "usuario,senha,enviosmslocal", "codigo", "")
                    tbParametros = ws.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "sms_api", "codigo", "")
                Catch exParam As Exception
                    tbLoja = New DataTable
                End Try
            Catch ex As Exception
                wc_codigoautorizacao = "ERRO"
            Finally
                ' The client is aborted in Finally, so its channel is released whether the calls
                ' succeed or throw.
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If
        fechar_aguardando()

        ' When the request cannot be sent, the form stays open so the user can enter a code
        ' obtained by phone.
        If wc_codigoautorizacao = "ERRO" Then
            mensagem("Atenção!", "Não foi possível fazer comunicação com a Retaguarda. Solicite aprovação por telefone.")
            stDesconto.zerar = False
            Return True
        End If

        If wc_codigoautorizacao = "REPROVADO" Then
            mensagem("Atenção!", "Solicitação de desconto REPROVADA.")
            stDesconto.zerar = False
            Return False
        End If

        ' The first CADASTRADO reply arrives while cmdSolicitar is still visible. It sends the SMS
        ' notice and swaps the buttons, so later clicks poll through cmdReceber and only show a
        ' waiting message.
        If wc_codigoautorizacao = "CADASTRADO" Then
            If cmdSolicitar.Visible Then
                enviar_sms_aviso()

                mensagem("Atenção!", "Solicitação efetuada. Aguarde aprovação.")
                cmdSolicitar.Visible = False
                cmdReceber.Visible = True
            Else
                mensagem("Atenção!", "Aguarde, solicitação em processamento..")
            End If
            stDesconto.zerar = False
            Return True
        End If

        ' ZERAR is acted on only by cmdReceber_Click, which authorizes the discount when it sees
        ' stDesconto.zerar.
        If wc_codigoautorizacao = "ZERAR" Then
            stDesconto.zerar = True
            Return True
        End If

        ' Any other reply is taken as the authorization code. It still has to pass the check in
        ' cmdConfirma_Click.
        TextEdit1.Text = wc_codigoautorizacao
        stDesconto.zerar = False
        Return True
    End Function
    ''' <summary>
    ''' Sends the request notice to up to two store phones using the credentials in cb_parameters.
    ''' It returns False when the tables are empty, no phone is set, or the username or password is
    ''' missing. Otherwise it returns True whether or not each send succeeds.
    ''' </summary>
    Public Function enviar_sms_aviso() As Boolean
        If tbLoja.Columns.Count = 0 Then
            Return False
        End If
        If tbLoja.Rows.Count = 0 Then
            Return False
        End If
        If tbCbParametros.Columns.Count = 0 Then
            Return False
        End If
        If tbCbParametros.Rows.Count = 0 Then
            Return False
        End If

        Dim wc_celular1 As String = ""
        Dim wc_celular2 As String = ""
        Dim wc_cb_usuario As String = ""
        Dim wc_cb_senha As String = ""
        Dim wl_enviosmslocal As Boolean = False

        Dim wl_sms_api As Boolean = False
        ' sms_api is optional. Without a row or with a null value it stays False and is passed as
        ' is to enviarSMS.
        If tbParametros.Rows.Count > 0 AndAlso Not IsDBNull(tbParametros.Rows(0)("sms_api")) Then wl_sms_api = tbParametros.Rows(0)("sms_api")

        Dim regra As DataRow = tbLoja.Rows(0)
        If Not IsDBNull(regra("fonesmsdesconto1")) Then
            wc_celular1 = Trim(regra("fonesmsdesconto1"))
        End If
        If Not IsDBNull(regra("fonesmsdesconto2")) Then
            wc_celular2 = Trim(regra("fonesmsdesconto2"))
        End If
        regra = Nothing

        regra = tbCbParametros.Rows(0)
        If Not IsDBNull(regra("usuario")) Then
            wc_cb_usuario = Trim(regra("usuario"))
        End If
        If Not IsDBNull(regra("senha")) Then
            wc_cb_senha = Trim(regra("senha"))
        End If
        If Not IsDBNull(regra("enviosmslocal")) Then
            wl_enviosmslocal = regra("enviosmslocal")
        End If
        regra = Nothing

        If wc_celular1 = "" And wc_celular2 = "" Then
            Return False
        End If
        If wc_cb_usuario = "" Or wc_cb_senha = "" Then
            Return False
        End If

        ' The message shows the formatted prices from LabelControl3 and LabelControl5, the price
        ' before and after the discount, as set at load.
        Dim wc_msg As String = "Solitacao de desconto loja: " & stLoja.descricao & " - DE: " & LabelControl3.Text & " POR " & LabelControl5.Text
        Dim wc_retorno As String = ""

        If wc_celular1 <> "" Then
            wc_retorno = enviarSMS(wc_cb_usuario, wc_cb_senha, wc_celular1, wc_msg, wl_enviosmslocal, wl_sms_api)
            ' Only a return code of "000" is logged through registrar_mensagem_validacao. Any
            ' other result is ignored.
            If wc_retorno = "000" Then
                registrar_mensagem_validacao(wc_celular1)
            End If
        End If

        wc_retorno = ""
        If wc_celular2 <> "" Then
            wc_retorno = enviarSMS(wc_cb_usuario, wc_cb_senha, wc_celular2, wc_msg, wl_enviosmslocal, wl_sms_api)
            If wc_retorno = "000" Then
                registrar_mensagem_validacao(wc_celular2)
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Writes one cb_mensagem row recording the date, the time, the phone number and msgextra 2,
    ''' using the generic insert tables from rotinas. Returns True only when the service call
    ''' completes and the first row of its result has vf set to True.
    ''' </summary>
    Public Function registrar_mensagem_validacao(wc_celular As String) As Boolean
        Dim wd_agora As Date = Now
        ' The time is formatted as hh:mm:ss with two-digit fields. For example, 9:05:03 becomes
        ' 09:05:03.
        Dim wc_hora As String = rotinas.strzeron(Hour(wd_agora), 2) & ":" & rotinas.strzeron(Minute(wd_agora), 2) & ":" & rotinas.strzeron(Second(wd_agora), 2)

        Dim tbDados As New DataTable("tabelas")
        Dim camposDados As New DataTable("campos")
        rotinas.tabelas_IUD_criar(tbDados, camposDados)
        rotinas.tabelas_IUD_inserirtabela(tbDados, "insert", "cb_mensagem", "", 0)
        rotinas.tabelas_IUD_inserircampo(camposDados, "cb_mensagem", "dtmensagem", "Date", 0, Today, "", 0, False)
        rotinas.tabelas_IUD_inserircampo(camposDados, "cb_mensagem", "hrmensagem", "Time", 0, Today, wc_hora, 0, False)
        rotinas.tabelas_IUD_inserircampo(camposDados, "cb_mensagem", "celmensagem", "String", 0, Today, wc_celular, 0, True)
        rotinas.tabelas_IUD_inserircampo(camposDados, "cb_mensagem", "msgextra", "Int", 2, Today, "", 0, True)

        ' wl_erro starts True and is set False only when the service call throws. A False value
        ' makes the method return False before the result is read.
        Dim wl_erro As Boolean = True
        Dim wtb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbDados, camposDados, "", "", 0)
            Catch ex As Exception
                wl_erro = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                exibir_aguardando()
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wtb = ws.atualizar_tabelas_padrao(wn_wregcliente, tbDados, camposDados, "", "", 0)
            Catch ex As Exception
                wl_erro = False
            Finally
                If ws IsNot Nothing Then ws.Abort()
                fechar_aguardando()
            End Try
        End If

        If wl_erro = False Then
            Return False
        End If

        ' The service's result table must have at least one row with a vf column. The first row's
        ' vf value decides success.
        If wtb.Rows(0).Item("vf") = False Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Fills in the authorization code locally after a privileged login, without asking the server.
    ''' It first requires an active administrator or supervisor user in the system. Then it shows
    ''' frmTecladoVirtual modally after resetting stUsuario. The code is generated only if
    ''' stUsuario.confirma is True when the dialog closes, and cmdConfirma then accepts it.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        If Not verifica_usuario_adm_sup_ativo() Then
            mensagem("Atenção!", "Para utilizar esta rotina, deve haver um usuário ADMINISTRADOR ou SUPERVISOR DE LOJA cadastrado no sistema.")
            Exit Sub
        End If
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 40
        stUsuario.permitecancelar = True
        frmTecladoVirtual.ShowDialog()
        If Not stUsuario.confirma Then
            Exit Sub
        End If
        TextEdit1.Text = gerar_autorizacao_desconto(lblCodigo.Text)
    End Sub
End Class
End Namespace
