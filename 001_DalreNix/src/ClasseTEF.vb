' Runs a payment through the interactive SiTef library wrapped by DeclararSiTef, and keeps the
' results in the shared stTEF structure. TEF_inicializa configures the connection from
' stParametrosTEF. TEF_recebervalor stores a coupon number, date and time in stTEF and starts the
' function. TEF_tratamentocartao then loops on ContinuaFuncaoSiTefInterativo, answers each command
' through dialogs, and collects receipt text, brand, NSU and instalments. It ends by calling
' TEF_finaliza with those same stTEF identifiers, and the caller then prints the receipts.
' stTEF.passoTEF is updated at each step so error messages can report how far the flow got.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports DevExpress.XtraReports.UI

Namespace DalreNix
Public Class ClasseTEF
    ''' <summary>
    ''' Cleared for each new transaction in TEF_recebervalor and filled by field code 111 in
    ''' armazena_campo_necessario. After a successful loop it is added as its own first line on both
    ''' receipts.
    ''' </summary>
    Dim wc_cancelamento As String 'Campo necessário para receber o cpf do cliente
    '------------------------------------------
    '--- Inicializa o uso do programa de TEF --
    '------------------------------------------
    Public Function TEF_inicializa() As Boolean
        ' Becomes True only when the configuration call returns 0. Any other code gives False. An
        ' exception also gives False, after closing the waiting window and showing the error.
        Dim wl_ok As Boolean = False
        Try
            Dim wn_gp As Integer
            Dim wc_parmsclient As String

            ' Produces "[ParmsClient=1=<cnpjcliente>;2=<cnpjvelmerex>]".
            wc_parmsclient = "[ParmsClient=1=" & VariaveisPublicas.stParametrosTEF.cnpjcliente & ";2=" & VariaveisPublicas.stParametrosTEF.cnpjvelmerex & "]"
            ' Host, store and terminal come from stParametrosTEF. The fourth argument is always
            ' the literal "0".
            wn_gp = DeclararSiTef.ConfiguraIntSiTefInterativoEx(VariaveisPublicas.stParametrosTEF.host, VariaveisPublicas.stParametrosTEF.loja, VariaveisPublicas.stParametrosTEF.terminal, "0", wc_parmsclient)

            If wn_gp = 0 Then
                wl_ok = True
            Else
                wl_ok = False
            End If
        Catch
            fechar_aguardando()
            erro_comum(Err.Description)
            wl_ok = False
        End Try

        Return wl_ok
    End Function

    '------------------------------------------
    '--- Iniciar Transação TEF ----------------
    '------------------------------------------
    Public Function TEF_recebervalor(wn_tipo As Integer, wn_valor As Single) As Boolean
        Dim wl_ok As Boolean = False
        ' The amount becomes text with two decimals and a dot separator whatever the culture. For
        ' example, 12.5 gives "12.50".
        Dim wc_valor As String = retorna_valor_string(wn_valor, 2)

        ' Coupon, date (yyyyMMdd) and time (HHmmss) are kept in stTEF because TEF_finaliza,
        ' reached through TEF_tratamentocartao, must send the same three values that started the
        ' function.
        stTEF.CupomFiscal = PegarSequencial()
        stTEF.DatFiscal = retorna_data_TEF()
        stTEF.HoraFiscal = retorna_hora_TEF()

        wc_cancelamento = ""  'Cpf do cliente
        stTEF.passoTEF = 1
        Try
            Dim wn_gp As Integer
            wn_gp = DeclararSiTef.IniciaFuncaoSiTefInterativo(wn_tipo, wc_valor, stTEF.CupomFiscal, stTEF.DatFiscal, stTEF.HoraFiscal, "", "")

            stTEF.passoTEF = 2
            ' 10000 means the library wants the interactive loop to run, and 0 is accepted as
            ' well. Type 110 is the only type that passes True as the first argument. Once the
            ' loop returns, receipt printing runs whatever its result was.
            If wn_gp = 10000 Or wn_gp = 0 Then
                If wn_tipo = 110 Then
                    wl_ok = TEF_tratamentocartao(True, wn_tipo)
                Else
                    wl_ok = TEF_tratamentocartao(False, wn_tipo)
                End If

                '-----------------------------------------------------
                '-- imprime cupom em sua impressora --- não pode TEF --
                '-----------------------------------------------------
                ImprimirCupomEmSuaImpressoraNaoFiscal()
            Else
                ' Any other start code skips the loop. The message goes to the error panel when
                ' stTEF.nomeform names the form that has pnlErro, and to erro_comum otherwise.
                stTEF.passoTEF = 3
                If stTEF.nomeform = "frmTEFValoresVelmerex" Then
                    Try
                        ' If building the message throws, a fixed text is shown so the panel is
                        ' still filled.
                        frmTEFValoresVelmerex.lblErroTEF.Text = errosTEF_inicializacao(wn_gp)
                    Catch ex As Exception
                        frmTEFValoresVelmerex.lblErroTEF.Text = "Mensagem não identificada"
                    End Try

                    frmTEFValoresVelmerex.pnlErro.Visible = True
                Else
                    erro_comum(errosTEF_IniciaFuncao(wn_gp))
                End If
            End If
        Catch
            If stTEF.nomeform = "frmTEFValoresVelmerex" Then
                Try
                    ' "T1" plus the step number lets the operator tell this failure apart from the
                    ' "T2" failures raised inside the card loop.
                    frmTEFValoresVelmerex.lblErroTEF.Text = Err.Description & " - T1 - P: " & stTEF.passoTEF
                Catch ex As Exception
                    frmTEFValoresVelmerex.lblErroTEF.Text = "Mensagem não identificada"
                End Try

                frmTEFValoresVelmerex.pnlErro.Visible = True
            Else
                erro_comum(Err.Description)
            End If
        End Try

        Return wl_ok
    End Function

    '--------------------------------------------------------
    '--- Finalizar a transação com o comando TEF ------------
    '--------------------------------------------------------
    Public Function TEF_finaliza(Optional wn_confirma As Integer = 1) As Boolean
        Dim wl_ok As Boolean = False

        Try
            ' The return value of the call is not checked, so the function reports True whenever
            ' no exception occurs. TEF_tratamentocartao passes 1 after success and 0 otherwise.
            DeclararSiTef.FinalizaFuncaoSiTefInterativo(wn_confirma, stTEF.CupomFiscal, stTEF.DatFiscal, stTEF.HoraFiscal, "")
            wl_ok = True
        Catch
            erro_comum(Err.Description)
        End Try

        Return wl_ok
    End Function

    '-------------------------------------------------------------------
    '--- Fica chamando o processo de transação -------------------------
    '-------------------------------------------------------------------

    Public Function TEF_tratamentocartao(wl_adm As Boolean, wn_tipo As Integer) As Boolean
        Dim wl_ok As Boolean = False
        ' Starts at 10000, the "keep going" code, so a failure before the first call is not read
        ' as success.
        Dim wn_gp As Integer = 10000
        Dim wc_retorno As String
        Dim wn_comando As Integer = 0
        Dim wn_result As Integer = 0
        Dim wn_tipocampo As Integer = 0
        Dim wn_tamanhominimo As Integer = 0
        Dim wn_tamanhomaximo As Integer = 0
        ' Both arrays have 20001 bytes because VB array bounds are inclusive. wn_buffertamanho is
        ' taken once from that size.
        Dim wc_buffer(20000) As Byte
        Dim wc_valores(20000) As Byte
        Dim wn_buffertamanho As Integer = wc_buffer.Length

        Dim wc_historico As String = ""
        Dim wd_qrcode As Date = Now
        Dim wn_diferenca As Integer = 0
        Dim wl_qrcode_solicitado As Boolean = False

        ' Results from an earlier transaction are cleared so they cannot reach this transaction's
        ' receipts or NSU.
        stTEF.TextoCupomCliente = ""
        stTEF.TextoCupomLoja = ""
        stTEF.Bandeira = ""
        stTEF.codigobandeira = ""
        stTEF.NSU = ""
        stTEF.parcelas = 1
        stTEF.passoTEF = 0

        Try
            While True
                stTEF.passoTEF = 1

                ' A handler may replace wc_buffer with a short reply such as "0". ReDim Preserve
                ' grows it back to 20001 bytes, with the reply at the front and zeros after it.
                ' The reply still travels with the next call, and there is room for the next
                ' prompt.
                If wc_buffer Is Nothing Then
                    ReDim wc_buffer(0)
                Else
                    ReDim Preserve wc_buffer(20000)
                End If

                stTEF.passoTEF = 2
                ' The handlers below set wn_result and wc_buffer before the loop comes back here,
                ' so each call carries the answer to the previous command. The call fills the
                ' command, field code, length limits and prompt text.
                wn_gp = DeclararSiTef.ContinuaFuncaoSiTefInterativo(wn_comando, wn_tipocampo, wn_tamanhominimo, wn_tamanhomaximo, wc_buffer, wn_buffertamanho, wn_result)
                stTEF.passoTEF = 3
                ' Any code other than 10000 ends the dialogue. After the loop, 0 means success and
                ' any other value is treated as an error code.
                If wn_gp <> 10000 Then
                    Exit While
                End If

                ' Reset each round so a back (1) or cancel (-1) answer is sent only once.
                wn_result = 0 'Resultado padrão continuando no prompt especial com ok

                stTEF.passoTEF = 4
                ' Bytes are decoded as Latin-1 so accented characters are kept. The text is then
                ' cut at the first null byte, because the rest of the buffer is zero padding.
                wc_retorno = System.Text.Encoding.GetEncoding("ISO-8859-1").GetString(wc_buffer)
                If IsDBNull(wc_retorno) Then
                    wc_retorno = ""
                Else
                    wc_retorno = limpa_texto_buffer(wc_retorno.ToString)
                End If

                stTEF.passoTEF = 5
                ' Each command code from the library picks one handler. Codes not listed change
                ' nothing, and the default result 0 is returned.
                Select Case wn_comando
                    ' The field code, not the command, decides what text is kept. See
                    ' armazena_campo_necessario.
                    Case 0 'Capturar CPF ou status de não realizado
                        stTEF.passoTEF = 6
                        armazena_campo_necessario(wn_tipocampo, wc_retorno.ToString, wn_tipo)
                    ' The previous message moves into the history before the new one is shown.
                    ' Refresh repaints straight away because this loop keeps the UI thread busy
                    ' between library calls.
                    Case 1, 3 'Mensagem pra exibir no visor
                        stTEF.passoTEF = 7
                        Select Case stTEF.nomeform
                            Case "frmTEFValoresVelmerex"
                                ' Display errors are swallowed so a form that cannot be updated
                                ' does not abort the transaction.
                                Try
                                    frmTEFValoresVelmerex.lblHistorico.Text = monta_texto_historico(frmTEFValoresVelmerex.lblMsgSiTef.Text, frmTEFValoresVelmerex.lblHistorico.Text)
                                    frmTEFValoresVelmerex.lblMsgSiTef.Text = wc_retorno.ToString
                                    frmTEFValoresVelmerex.lblHistorico.Refresh()
                                    frmTEFValoresVelmerex.lblMsgSiTef.Refresh()
                                Catch
                                End Try

                            Case "frmAdmTEFVelmerex"
                                Try
                                    frmAdmTEFVelmerex.lblMsgSiTef.Text = wc_retorno.ToString
                                    frmAdmTEFVelmerex.lblMsgSiTef.Refresh()
                                Catch
                                End Try
                        End Select
                    Case 4 'Capturar o titulo do form
                        stTEF.passoTEF = 8
                        stTEF.titulo = wc_retorno.ToString
                    Case 11 'Perguntar o data de vencimento para cheque
                        stTEF.passoTEF = 9
                        Select Case stTEF.nomeform
                            Case "frmTEFValoresVelmerex"
                                ' On the form with the history label, an empty prompt leaves the
                                ' display unchanged. The other form just clears its message.
                                If wc_retorno.ToString <> "" Then
                                    Try
                                        frmTEFValoresVelmerex.lblHistorico.Text = monta_texto_historico(frmTEFValoresVelmerex.lblMsgSiTef.Text, frmTEFValoresVelmerex.lblHistorico.Text)
                                        frmTEFValoresVelmerex.lblMsgSiTef.Text = wc_retorno.ToString
                                        frmTEFValoresVelmerex.lblHistorico.Refresh()
                                        frmTEFValoresVelmerex.lblMsgSiTef.Refresh()
                                    Catch
                                    End Try
                                End If
                            Case "frmAdmTEFVelmerex"
                                Try
                                    frmAdmTEFVelmerex.lblMsgSiTef.Text = ""
                                    frmAdmTEFVelmerex.lblMsgSiTef.Refresh()
                                Catch
                                End Try
                        End Select
                    Case 13 'Perguntar o campo nominal para cheque
                        stTEF.passoTEF = 10
                        Select Case stTEF.nomeform
                            Case "frmTEFValoresVelmerex"
                                If wc_retorno.ToString <> "" Then
                                    Try
                                        frmTEFValoresVelmerex.lblHistorico.Text = monta_texto_historico(frmTEFValoresVelmerex.lblMsgSiTef.Text, frmTEFValoresVelmerex.lblHistorico.Text)
                                        frmTEFValoresVelmerex.lblMsgSiTef.Text = wc_retorno.ToString
                                        frmTEFValoresVelmerex.lblHistorico.Refresh()
                                        frmTEFValoresVelmerex.lblMsgSiTef.Refresh()
                                    Catch
                                    End Try
                                End If
                            Case "frmAdmTEFVelmerex"
                                Try
                                    frmAdmTEFVelmerex.lblMsgSiTef.Text = ""
                                    frmAdmTEFVelmerex.lblMsgSiTef.Refresh()
                                Catch
                                End Try
                        End Select

                    Case 14 'Limpar o titulo do form
                        stTEF.passoTEF = 11
                        stTEF.titulo = ""
                    Case 20 'Janela para confirmação
                        stTEF.passoTEF = 12
                        ' The operator's answer is returned in the buffer: "0" for yes and "1" for
                        ' no.
                        If confirma("Atenção!", wc_retorno.ToString & " ?") Then
                            wc_buffer = System.Text.Encoding.ASCII.GetBytes("0")
                        Else
                            wc_buffer = System.Text.Encoding.ASCII.GetBytes("1")
                        End If
                    Case 21 'Perguntar se confere o cpf preenchido --- Opção botao
                        stTEF.passoTEF = 13
                        ' retorno_botao is zeroed before the dialog. If the dialog closes without
                        ' a recognised choice, no case matches and wn_result stays 0.
                        stTEF.retorno_botao = 0
                        If Not IsDBNull(wc_retorno) Then
                            stTEF.texto = wc_retorno.ToString
                            If stTEF.texto <> "" Then
                                stTEF.passoTEF = 131
                                stTEF.titulo = "Selecione a opção"
                                frmTEF_Opcoes.ShowDialog()
                                stTEF.passoTEF = 132
                                Select Case stTEF.retorno_botao
                                    Case 1 'retornar com a tecla selecionada
                                        stTEF.passoTEF = 133
                                        ' The dialog leaves the chosen option in
                                        ' stTEF.retorno_opcao, and it is sent back as ASCII text.
                                        wc_buffer = System.Text.Encoding.ASCII.GetBytes(stTEF.retorno_opcao.ToString)
                                    Case 2 'Voltar
                                        stTEF.passoTEF = 134
                                        ' Back sets result 1 and also clears wn_comando.
                                        wn_result = 1
                                        wn_comando = 0
                                    Case 3 'cancelar
                                        stTEF.passoTEF = 135
                                        wn_result = -1
                                End Select
                            End If
                        End If
                    Case 22 'Apresentar mensagem para a operadora
                        stTEF.passoTEF = 14
                        Select Case stTEF.nomeform
                            Case "frmTEFValoresVelmerex"
                                Try
                                    frmTEFValoresVelmerex.lblHistorico.Text = monta_texto_historico(frmTEFValoresVelmerex.lblMsgSiTef.Text, frmTEFValoresVelmerex.lblHistorico.Text)
                                    frmTEFValoresVelmerex.lblMsgSiTef.Text = wc_retorno.ToString
                                    frmTEFValoresVelmerex.lblHistorico.Refresh()
                                    frmTEFValoresVelmerex.lblMsgSiTef.Refresh()
                                Catch
                                End Try

                            Case "frmAdmTEFVelmerex"
                                Try
                                    frmAdmTEFVelmerex.lblMsgSiTef.Text = wc_retorno.ToString
                                    frmAdmTEFVelmerex.lblMsgSiTef.Refresh()
                                Catch
                                End Try
                        End Select
                    ' The input dialog is set up through stTEF. Command 41 hides what is typed, 34
                    ' marks the field as money, and the length limits come from the library.
                    Case 30, 34, 41 'Perguntar o valor do campo solicitado
                        stTEF.passoTEF = 15
                        stTEF.retorno_botao = 0
                        stTEF.texto = wc_retorno.ToString
                        stTEF.campomin = wn_tamanhominimo
                        stTEF.campomax = wn_tamanhomaximo
                        If wn_comando = 41 Then
                            stTEF.ocultar = True
                        Else
                            stTEF.ocultar = False
                        End If

                        If wn_comando = 34 Then
                            stTEF.campomonetario = True
                        Else
                            stTEF.campomonetario = False
                        End If

                        frmTEF_Valores.ShowDialog()
                        Select Case stTEF.retorno_botao
                            Case 1 'retornar com a tecla selecionada
                                wc_buffer = System.Text.Encoding.ASCII.GetBytes(stTEF.retorno_texto.ToString)

                                ' Field 505 also sets the instalment count. Non-numeric text makes
                                ' CInt throw, which jumps to the outer Catch and ends the loop.
                                If wn_tipocampo = 505 Then
                                    stTEF.parcelas = CInt(stTEF.retorno_texto.ToString)
                                End If

                            Case 2 'Voltar
                                wn_result = 1
                                wn_comando = 0
                            Case 3 'Cancelar
                                wn_result = -1
                        End Select
                End Select

                '---------------------------------------------------------------
                '--- Verificação no pix aguardando leitura de qr code exibir -
                '--- Opção para cancelar
                '--- Solicite a leitura do QR Code
                If wn_tipo = 122 Then
                    ' For Pix, the timer starts when the history label first contains the QR code
                    ' prompt. This reads frmTEFValoresVelmerex whatever stTEF.nomeform holds.
                    ' Timing only advances when ContinuaFuncao returns and the loop comes round
                    ' again.
                    If Not wl_qrcode_solicitado Then  'Pego a data da primeira condição
                        wc_historico = Trim(frmTEFValoresVelmerex.lblHistorico.Text)
                        wc_historico = UCase(wc_historico)
                        If verificar_texto_existe_string(wc_historico, "SOLICITE A LEITURA DO QR CODE") Then
                            wl_qrcode_solicitado = True
                            wd_qrcode = Now
                        End If
                    Else
                        ' Seconds since the QR prompt was first seen. For example, a prompt seen
                        ' at 10:00:00 and a round at 10:00:41 give 41.
                        wn_diferenca = DateDiff(DateInterval.Second, wd_qrcode, Now) 'pego o tempo quando tem o texto lido
                    End If

                    ' Past 40 seconds the operator is asked whether to cancel. Cancelling sends -1
                    ' on the next call. Keeping restarts the timer from now, so the question comes
                    ' back only after another 40 seconds.
                    If wn_diferenca > 40 Then
                        ' Cleared before the dialog so only a choice made in it can set
                        ' cancellation.
                        stTEF.CancelarProcessamentoPix = False
                        frmPixCancelarProcessamento.ShowDialog()

                        If stTEF.CancelarProcessamentoPix Then
                            wn_result = -1
                        Else
                            wd_qrcode = Now
                        End If
                    End If
                End If
            End While

            stTEF.passoTEF = 16

            ' Success. The CPF/CNPJ line is added only when a client receipt exists. For example,
            ' "X" and client text "Y" give "X", a line break, then "Y" on both receipts.
            If wn_gp = 0 Then 'Se concluiu com sucesso
                stTEF.passoTEF = 17
                If Not IsDBNull(stTEF.TextoCupomCliente) Then
                    If Trim(stTEF.TextoCupomCliente) <> "" Then
                        If wc_cancelamento <> "" Then
                            stTEF.TextoCupomCliente = wc_cancelamento & vbCrLf & stTEF.TextoCupomCliente
                            stTEF.TextoCupomLoja = wc_cancelamento & vbCrLf & stTEF.TextoCupomLoja
                        End If
                    End If
                End If

                wl_ok = True
            Else
                stTEF.passoTEF = 18
                ' The end code goes through the same message lookup and error panel as a failed
                ' start.
                If stTEF.nomeform = "frmTEFValoresVelmerex" Then
                    Try
                        frmTEFValoresVelmerex.lblErroTEF.Text = errosTEF_inicializacao(wn_gp)
                    Catch ex As Exception
                        frmTEFValoresVelmerex.lblErroTEF.Text = "Mensagem não identificada"
                    End Try
                    frmTEFValoresVelmerex.pnlErro.Visible = True
                Else
                    erro_comum(errosTEF_IniciaFuncao(wn_gp))
                End If
                wl_ok = False
            End If
        Catch
            If stTEF.nomeform = "frmTEFValoresVelmerex" Then
                Try
                    ' Only the first 30 characters of the error are kept. The step number and the
                    ' last prompt text are added to locate where the loop failed.
                    frmTEFValoresVelmerex.lblErroTEF.Text = Mid(Err.Description, 1, 30) & " - T2 - P: " & stTEF.passoTEF & " - Texto: " & stTEF.texto
                Catch ex As Exception
                    frmTEFValoresVelmerex.lblErroTEF.Text = "Mensagem não identificada"
                End Try
                frmTEFValoresVelmerex.pnlErro.Visible = True
            Else
                erro_comum(Err.Description)
            End If
        End Try

        ' Runs after success, failure and the Catch path alike. The confirmation argument passed
        ' is 1 on success and 0 otherwise.
        TEF_finaliza(If(wl_ok, 1, 0)) 'Obrigatório no manual

        Return wl_ok
    End Function

    ''' <summary>
    ''' Builds the newest-first history shown under the current message. An empty current message
    ''' returns "", which clears the history. A message starting with "Aguarde" leaves the history
    ''' unchanged. Otherwise the current message goes on top: current "B" with history "A" gives
    ''' "B", a line break, then "A".
    ''' </summary>
    Public Function monta_texto_historico(wc_atual As String, wc_anterior As String) As String
        Dim wc_retorno As String = ""
        If wc_atual = "" Then
            wc_retorno = ""
        ElseIf Mid(wc_atual, 1, 7) = "Aguarde" Then
            wc_retorno = wc_anterior
        Else
            If wc_anterior = "" Then
                wc_retorno = wc_atual
            Else
                wc_retorno = wc_atual & vbCrLf & wc_anterior
            End If
        End If
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Text without a null character is returned unchanged.
    ''' </summary>
    Public Function limpa_texto_buffer(wc_texto As String) As String
        Dim wc_retorno As String = wc_texto

        If verificar_texto_existe_string(wc_retorno, vbNullChar) Then
            wc_retorno = conteudo_linha_antestexto(wc_retorno, vbNullChar)
        End If

        Return wc_retorno
    End Function

    '---------------------------------
    '--- Armazena as informações -----
    '---------------------------------
    Public Function armazena_campo_necessario(wn_codigocampo As Integer, wc_texto As String, wn_tipo As Integer) As Boolean
        ' Trimmed first, so padded library text is stored without spaces. Codes not listed are
        ' ignored.
        wc_texto = Trim(wc_texto)
        Select Case wn_codigocampo
            Case 111 ' Informe o CPF ou CNPJ
                wc_cancelamento = wc_texto
            Case 121 ' Texto para comprovante do cliente
                stTEF.TextoCupomCliente = wc_texto
            Case 122 ' Texto para comprovante do lojista
                stTEF.TextoCupomLoja = wc_texto
            Case 132 ' Codigo da bandeira
                stTEF.Bandeira = wc_texto
                stTEF.codigobandeira = wc_texto
            Case 133 ' Código de Autorização da transação obtida junto à Rede Financeira
                ' Code 133 supplies the NSU only outside adm mode 4 and outside Pix (type 122). In
                ' those two cases the NSU comes from 134 or 4249 instead.
                If Not VariaveisPublicas.stParametrosTEF.adm = 4 Then
                    If Not wn_tipo = 122 Then 'Pix é diferente dos outros tratamentos
                        stTEF.NSU = wc_texto
                    End If
                End If
            Case 134 ' Número de autorização
                If VariaveisPublicas.stParametrosTEF.adm = 4 Then 'SemPar
                    stTEF.NSU = wc_texto
                End If
            Case 505 'Nro parcelas 
                ' CInt throws on non-numeric text, and the exception goes up to the loop's Catch.
                stTEF.parcelas = CInt(wc_texto)
            Case 4249 ' Código identificador único da Transação         
                If wn_tipo = 122 Then 'Pix é diferente dos outros tratamentos
                    ' For Pix, the NSU is cut from the unique transaction identifier by
                    ' texto_caracteres_finais with the arguments 15 and 20.
                    stTEF.NSU = texto_caracteres_finais(wc_texto, 15, 20)
                End If
            Case Else
        End Select

        ' Always True. The result carries no status.
        Return True
    End Function

    Private Function PegarSequencial() As String
        'Essa função gera o número sequencial do cupom
        Randomize()
        ' Int(Rnd() * 100000) lies between 0 and 99999, so adding 1 gives a number from 1 to
        ' 100000 as text. Randomize reseeds from the system timer on each call.
        Return CStr(Int(Rnd() * 100000) + 1)
    End Function

    ''' <summary>
    ''' Rebuilds an object from bytes written by BinaryFormatter.
    ''' </summary>
    Public Shared Function ByteArrayToObject(arrBytes() As Byte) As Object
        Using objMS As New MemoryStream
            Dim objBinaryFormatter As New BinaryFormatter
            With objMS
                .Write(arrBytes, 0, arrBytes.Length)
                ' Writing leaves the stream position at the end. Seeking back to 0 lets
                ' Deserialize read from the first byte.
                .Seek(0, SeekOrigin.Begin)
                Return objBinaryFormatter.Deserialize(objMS)
            End With
        End Using
    End Function

    Private Function retorna_data_TEF() As String
        Dim wc_retorno As String = ""
        ' Eight digits with no separators, in the format passed to the library as the fiscal date.
        wc_retorno = Now.ToString("yyyyMMdd")
        Return wc_retorno
    End Function

    Private Function retorna_hora_TEF() As String
        Dim wc_retorno As String = ""
        ' 24-hour time as six digits, matching the fiscal time sent at start and finish.
        wc_retorno = Now.ToString("HHmmss")
        Return wc_retorno
    End Function

    Private Function retorna_valor_string(wn_valor As Single, wn_casas As Integer) As String
        Dim wc_retorno As String = ""
        Dim wc_valor As String = ""
        ' The mask gets one "0" after the point for each requested decimal. Two decimals give
        ' "#########0.00", which always shows at least one integer digit and no group separators.
        Dim wc_mascara As String = "#########0."
        Dim wn As Integer
        For wn = 1 To wn_casas
            wc_mascara &= "0"
        Next
        wc_mascara = Trim(wc_mascara)
        ' ToString uses the current culture's decimal separator, which may be a comma.
        wc_valor = wn_valor.ToString(wc_mascara)
        Dim wn_lenchave As Integer = Len(wc_valor)
        For wn = 1 To wn_lenchave
            ' Commas become dots, so 1234.5 formatted as "1234,50" returns "1234.50".
            If Mid(wc_valor, wn, 1) = "," Then
                wc_retorno = wc_retorno & "."
            Else
                wc_retorno = wc_retorno & Mid(wc_valor, wn, 1)
            End If
        Next

        wc_retorno = Trim(wc_retorno)

        Return wc_retorno
    End Function

    Private Sub ImprimirCupomEmSuaImpressoraNaoFiscal()

        Dim wc_texto_cliente As String = ""
        Dim wc_texto_loja As String = ""

        ' Receipt texts are trimmed so a text of only spaces counts as empty.
        If Not IsDBNull(stTEF.TextoCupomCliente) Then
            wc_texto_cliente = stTEF.TextoCupomCliente
            wc_texto_cliente = Trim(wc_texto_cliente)
        End If

        If Not IsDBNull(stTEF.TextoCupomLoja) Then
            wc_texto_loja = stTEF.TextoCupomLoja
            wc_texto_loja = Trim(wc_texto_loja)
        End If

        ' Nothing is printed when both texts are empty.
        If Not (wc_texto_cliente = "" And wc_texto_loja = "") Then
            ' With only one text present, joining the two gives just that text, which is printed
            ' once.
            If wc_texto_cliente = "" Or wc_texto_loja = "" Then
                Dim rpt As rptTEFComprovante = New rptTEFComprovante
                rpt.ShowPrintMarginsWarning = False
                rpt.cellTexto.Text = wc_texto_cliente & wc_texto_loja
                rpt.Print("")
                rpt.Dispose()
            Else
                ' With both texts present, the client copy prints first and the store copy second,
                ' each as its own report.
                Dim rpt As rptTEFComprovante = New rptTEFComprovante
                rpt.ShowPrintMarginsWarning = False
                rpt.cellTexto.Text = wc_texto_cliente
                rpt.Print("")
                rpt.Dispose()

                Dim rpt2 As rptTEFComprovante = New rptTEFComprovante
                rpt2.ShowPrintMarginsWarning = False
                rpt2.cellTexto.Text = wc_texto_loja
                rpt2.Print("")
                rpt2.Dispose()
            End If
        End If

    End Sub

End Class
End Namespace
