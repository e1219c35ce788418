' Wraps the NF-e/NFC-e functions of the ACBr library, reached through two instances, ACbrClasse
' and ACbrClasseOff. Each integer return code becomes a Boolean, a string, or a one-row DataTable
' that holds a message. An instance must be set up with ACBr_Inicializar before any other call. A
' wc_onoff of "on" picks ACbrClasse and any other value picks ACbrClasseOff, while many functions
' always use one fixed instance. Emission, consultation and event sending are multi-step chains on
' one instance: clear the list, load a document, then send, sign or read it back. Every reply goes
' through the same byte re-decoding before RotinasNFCe.ObterValorChave reads section and key
' values from it.
Imports System.Text

Namespace DalreNix
''' <summary>
''' Every wrapper keeps one contract. A return of 0 from the library means success, and each
''' negative code the library returns maps to a fixed Portuguese message. Any exception thrown by
''' the call is folded into the local code 1000, with Err.Description as its text. 1000 lies outside
''' the negative codes handled here, so it cannot be mistaken for one of them. A code that no Select
''' Case lists produces no text but still counts as failure.
''' </summary>
Module ACBr_Funcoes

    ''' <summary>
    ''' Returns True only when NFE_Inicializar on the chosen instance returns 0. On the
    ''' ACbrClasseOff path the message flag is forced off, so failures there are silent and the
    ''' caller sees only False. The same instance choice must later be passed to ACBr_Finalizar and
    ''' to the functions that take wc_onoff.
    ''' </summary>
    Public Function ACBr_Inicializar(wc_onoff As String, wc_arquivoINI As String, Optional wl_exibirmensagem As Boolean = False) As Boolean
        Dim lsRetorno As Boolean = False
        Dim lnRetorno As Integer = 0
        Dim lcMensagemRetorno As String = ""
        Dim lcMensagemExibir As String = ""
        'Quando o autolog é a partir da atualizacao, o nivel de log deverá ser menor
        If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then wc_arquivoINI = wc_arquivoINI.Replace("LogNivel=3", "LogNivel=4")

        'Fazer um teste para Inicializar
        Try
            ' Only the value "on" reaches ACbrClasse; every other value, including an empty
            ' string, initialises ACbrClasseOff with the same INI argument.
            If wc_onoff = "on" Then
                lnRetorno = ACbrClasse.NFE_Inicializar(wc_arquivoINI, "<CHAVE_CRYPT>")
            Else
                ' Clearing the flag here means the offline instance never shows a message box,
                ' even when the caller asked for one.
                wl_exibirmensagem = False
                lnRetorno = ACbrClasseOff.NFE_Inicializar(wc_arquivoINI, "<CHAVE_CRYPT>")
            End If
        Catch ex As Exception
            ' An exception from the library call becomes code 1000, so the Select Case below can
            ' show Err.Description as the message text.
            lnRetorno = 1000
            lcMensagemRetorno = Err.Description
        End Try

        If wl_exibirmensagem Then
            ' Only -1, -5, -6 and 1000 get a message; any other nonzero code is still a failure,
            ' shown to no one.
            Select Case lnRetorno
                Case -1
                    lcMensagemExibir = "Falha na inicialização."
                Case -5
                    lcMensagemExibir = "Arquivo .INI não encontrado."
                Case -6
                    lcMensagemExibir = "Diretório do arquivo .INI não encontrado."
                Case 1000 'Erro não catalogado
                    lcMensagemExibir = lcMensagemRetorno
            End Select

            'Exibir mensagem
            If lcMensagemExibir <> "" Then
                Rotinas.mensagem("Atenção!", lcMensagemExibir)
            End If
        End If

        'Se retorno é 0, tudo certo, saiu sem erro
        If lnRetorno = 0 Then
            ' Any nonzero code, including 1000 and codes without a message, yields False.
            lsRetorno = True
        End If

        Return lsRetorno
    End Function

    ''' <summary>
    ''' Mirrors ACBr_Inicializar: the same instance selection, the same silencing of the offline
    ''' path, and True only for a 0 return. Only -2 and 1000 are given message text here.
    ''' </summary>
    Public Function ACBr_Finalizar(wc_onoff As String, Optional wl_exibirmensagem As Boolean = False) As Boolean
        Dim lsRetorno As Boolean = False
        Dim lnRetorno As Integer = 0
        Dim lcMensagemRetorno As String = ""
        Dim lcMensagemExibir As String = ""

        'Fazer um teste para Finalizar 
        Try
            ' This must name the instance that ACBr_Inicializar set up; finalizing the other one
            ' leaves the first still initialised.
            If wc_onoff = "on" Then
                lnRetorno = ACbrClasse.NFE_Finalizar()
            Else
                wl_exibirmensagem = False
                lnRetorno = ACbrClasseOff.NFE_Finalizar()
            End If
        Catch ex As Exception
            lnRetorno = 1000
            lcMensagemRetorno = Err.Description
        End Try

        If wl_exibirmensagem Then
            Select Case lnRetorno
                Case -2
                    lcMensagemExibir = "Falha na inicialização."
                Case 1000 'Erro não catalogado
                    lcMensagemExibir = lcMensagemRetorno
            End Select

            'Exibir mensagem
            If lcMensagemExibir <> "" Then
                Rotinas.mensagem("Atenção!", lcMensagemExibir)
            End If
        End If

        'Se retorno é 0, tudo certo, saiu sem erro
        If lnRetorno = 0 Then
            lsRetorno = True
        End If

        Return lsRetorno
    End Function

    ''' <summary>
    ''' Voids a single number. wn_numero is passed as both the first and the last number of the
    ''' range, together with a fixed justification text, the year, the series and the fixed value
    ''' 65. The returned table always has one row. processado becomes True only after a 0 return
    ''' whose reply could be decoded, and offline is set only when ACBr_TimeOut recognises the
    ''' failure as a timeout.
    ''' </summary>
    Public Function ACBr_Inutilizar(wc_onoff As String, wn_ano As Integer, wc_cnpj As String, wn_serie As String, wn_numero As String) As DataTable
        Dim dtretorno As New DataTable("envionfce")
        dtretorno.Columns.Add("CStat", GetType(Integer))
        dtretorno.Columns.Add("XMotivo", GetType(String))
        dtretorno.Columns.Add("xmlsatcancela", GetType(String))
        dtretorno.Columns.Add("processado", GetType(Boolean))
        dtretorno.Columns.Add("offline", GetType(Boolean))
        ' Adds the single row that every path writes to and returns. With these defaults a failed
        ' call reports CStat 0, an empty or explanatory XMotivo, and processado False.
        dtretorno.Rows.Add()
        dtretorno.Rows(0)("CStat") = 0
        dtretorno.Rows(0)("XMotivo") = ""
        dtretorno.Rows(0)("xmlsatcancela") = ""
        dtretorno.Rows(0)("processado") = False
        dtretorno.Rows(0)("offline") = False

        Dim lcJustificativa As String = "ERRO DE PROCESSAMENTO NO SISTEMA"
        Dim lcRetorno As String = ""
        Dim lnRetorno As Integer = 0
        Dim lcMsg As String = ""

        ' The builder's capacity and the size value passed with it are both 10240, so the size the
        ' library is given matches the room the builder reserves.
        Dim lcRespostaACBr As New StringBuilder(10240)
        Dim lcRespostaACBr_Size As Long = 10240

        'Chamar a rotina para Inutilizar a nota
        Try
            If wc_onoff = "on" Then
                ' ACbrClasse and ACbrClasseOff get identical arguments; only the instance, and so
                ' its initialisation and last reply, differs.
                lnRetorno = ACbrClasse.NFE_Inutilizar(wc_cnpj, lcJustificativa, wn_ano, 65, wn_serie, wn_numero, wn_numero, lcRespostaACBr, lcRespostaACBr_Size)
            Else
                lnRetorno = ACbrClasseOff.NFE_Inutilizar(wc_cnpj, lcJustificativa, wn_ano, 65, wn_serie, wn_numero, wn_numero, lcRespostaACBr, lcRespostaACBr_Size)
            End If
        Catch ex As Exception
            lnRetorno = 1000
            lcMsg = Err.Description
        End Try

        'Se retorno é 0, tudo certo, obter o XML de retorno
        If lnRetorno = 0 Then
            'Obter valor de retorno
            Try
                ' The library's reply arrives as a .NET string. Encoding it with Encoding.Default
                ' and decoding the bytes as UTF-8 turns UTF-8 byte sequences that were marshalled
                ' as single-byte characters back into the intended accented characters. Where
                ' Encoding.Default is itself UTF-8, the round trip leaves valid text unchanged.
                Dim lcEncoding As Encoding = System.Text.Encoding.Default
                Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
                Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)
                lcRetorno = lcUTF8String
            Catch ex As Exception
                ' A decoding failure is treated like a call failure, so the table reports the
                ' exception text instead of parsing a partial reply.
                lnRetorno = 1000
                lcMsg = Err.Description
            End Try
        End If

        'Verificar o retorno
        Select Case lnRetorno
            ' -19 and -10 first get a generic text. ACBr_TimeOut then rechecks them against the
            ' last reply of the same instance. Only a confirmed timeout replaces the text and
            ' marks the row offline.
            Case -19
                dtretorno.Rows(0)("XMotivo") = "Erro desconhecido -19"
                'Antes de sair, verificar se é time out
                If ACBr_TimeOut(wc_onoff, lnRetorno) Then
                    dtretorno.Rows(0)("XMotivo") = "Time Out contingência"
                    dtretorno.Rows(0)("offline") = True
                End If

            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao inutilizar número de NFC-e. Nota: " & wn_numero.ToString
                'Antes de sair, verificar se é time out
                If ACBr_TimeOut(wc_onoff, lnRetorno) Then
                    dtretorno.Rows(0)("XMotivo") = "Time Out contingência"
                    dtretorno.Rows(0)("offline") = True
                End If

            ' Other nonzero codes, such as -5, leave XMotivo empty and still take the early return
            ' below.
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetorno <> 0 Then Return dtretorno

        ' lnRetorno is always 0 when this point is reached. Values come from the "Inutilizacao"
        ' section of the decoded reply.
        If lnRetorno = 0 Then
            dtretorno.Rows(0)("CStat") = RotinasNFCe.ObterValorChave(lcRetorno, "Inutilizacao", "CStat")
            dtretorno.Rows(0)("XMotivo") = RotinasNFCe.ObterValorChave(lcRetorno, "Inutilizacao", "XMotivo")
            ' The XML key is read inside a Try that discards errors. A missing or unreadable XML
            ' leaves xmlsatcancela empty, and processado is still set True.
            Try
                dtretorno.Rows(0)("xmlsatcancela") = RotinasNFCe.ObterValorChave(lcRetorno, "Inutilizacao", "XML")
            Catch ex As Exception
            End Try
            dtretorno.Rows(0)("processado") = True
        End If

        Return dtretorno
    End Function

    ''' <summary>
    ''' Cancels the document named by wc_chaveacesso, using a fixed justification and the fixed
    ''' argument 1. The returned one-row table has the same shape as ACBr_Inutilizar's, minus the
    ''' offline column. No code here goes through ACBr_TimeOut, so a timeout is reported only
    ''' through the -10 text.
    ''' </summary>
    Public Function ACBr_Cancelar(wc_onoff As String, wc_chaveacesso As String, wc_cnpj As String) As DataTable
        Dim dtretorno As New DataTable("envionfce")
        dtretorno.Columns.Add("CStat", GetType(Integer))
        dtretorno.Columns.Add("XMotivo", GetType(String))
        dtretorno.Columns.Add("xmlsatcancela", GetType(String))
        dtretorno.Columns.Add("processado", GetType(Boolean))
        dtretorno.Rows.Add()
        dtretorno.Rows(0)("CStat") = 0
        dtretorno.Rows(0)("XMotivo") = ""
        dtretorno.Rows(0)("xmlsatcancela") = ""
        dtretorno.Rows(0)("processado") = False

        Dim lcJustificativa As String = "OPERACAO QUE GEROU A NFC-E FOI CANCELADA"
        Dim lcRetorno As String = ""
        Dim lnRetorno As Integer = 0
        Dim lcMsg As String = ""

        Dim lcRespostaACBr As New StringBuilder(10240)
        Dim lcRespostaACBr_Size As Long = 10240

        'Chamar a rotina para cancelar a nota
        Try
            ' As in ACBr_Inutilizar, only "on" picks ACbrClasse; the instance must hold the CNPJ's
            ' configuration for the cancellation to be accepted.
            If wc_onoff = "on" Then
                lnRetorno = ACbrClasse.NFE_Cancelar(wc_chaveacesso, lcJustificativa, wc_cnpj, 1, lcRespostaACBr, lcRespostaACBr_Size)
            Else
                lnRetorno = ACbrClasseOff.NFE_Cancelar(wc_chaveacesso, lcJustificativa, wc_cnpj, 1, lcRespostaACBr, lcRespostaACBr_Size)
            End If
        Catch ex As Exception
            lnRetorno = 1000
            lcMsg = Err.Description
        End Try

        'Se retorno é 0, tudo certo, obter o XML de retorno
        If lnRetorno = 0 Then
            'Obter valor de retorno
            Try
                ' Same re-decoding as the other replies, so accented text in XMotivo reads
                ' correctly.
                Dim lcEncoding As Encoding = System.Text.Encoding.Default
                Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
                Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)
                lcRetorno = lcUTF8String
            Catch ex As Exception
                lnRetorno = 1000
                lcMsg = Err.Description
            End Try
        End If

        'Verificar o retorno
        Select Case lnRetorno
            ' Only -10, -1 and 1000 get text; any other nonzero code returns with XMotivo empty.
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao cancelar número de NFC-e. Chave de Acesso: " & wc_chaveacesso
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetorno <> 0 Then Return dtretorno

        If lnRetorno = 0 Then
            ' Values come from the "Cancelamento" section. As in ACBr_Inutilizar, only the XML key
            ' is guarded.
            dtretorno.Rows(0)("CStat") = RotinasNFCe.ObterValorChave(lcRetorno, "Cancelamento", "CStat")
            dtretorno.Rows(0)("XMotivo") = RotinasNFCe.ObterValorChave(lcRetorno, "Cancelamento", "XMotivo")
            Try
                dtretorno.Rows(0)("xmlsatcancela") = RotinasNFCe.ObterValorChave(lcRetorno, "Cancelamento", "XML")
            Catch ex As Exception
            End Try
            dtretorno.Rows(0)("processado") = True
        End If

        Return dtretorno
    End Function

    ''' <summary>
    ''' Queries service status on ACbrClasse only. Returns the decoded reply text, or "XERRO" on any
    ''' failure, so callers compare against that literal instead of testing for an empty string.
    ''' </summary>
    Public Function ACBr_ConsultarStatus(Optional wl_exibirmensagem As Boolean = False) As String
        Dim lsRetorno As String = "XERRO"
        Dim lnRetorno As Integer = 0
        Dim lcMensagemRetorno As String = ""
        Dim lcMensagemExibir As String = ""

        Dim lcRespostaACBr As New StringBuilder(2048)
        Dim lcRespostaACBr_Size As Long = 2048

        ' The waiting screen opens before the call. No return sits between here and
        ' fechar_aguardando, so the screen is closed on success and on failure alike.
        exibir_aguardando_sefaz()

        Try
            ' The 2048-character buffer is enough for a status reply; the longer document replies
            ' elsewhere use 10240 or more.
            lnRetorno = ACbrClasse.NFE_StatusServico(lcRespostaACBr, lcRespostaACBr_Size)
        Catch ex As Exception
            lnRetorno = 1000
            lcMensagemRetorno = Err.Description
        End Try

        If lnRetorno = 0 Then
            Dim lcEncoding As Encoding = System.Text.Encoding.Default
            Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
            Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)
            lsRetorno = lcUTF8String
        End If

        fechar_aguardando()

        If wl_exibirmensagem Then
            ' The message is chosen after the waiting screen closes, so the message box does not
            ' appear behind it.
            Select Case lnRetorno
                Case -1
                    lcMensagemExibir = "Biblioteca não inicializada."
                Case -10
                    lcMensagemExibir = "Erro ao consultar Status do Serviço."
                Case 1000 'Erro não catalogado
                    lcMensagemExibir = lcMensagemRetorno
            End Select

            'Exibir mensagem
            If lcMensagemExibir <> "" Then
                Rotinas.mensagem("Atenção!", lcMensagemExibir)
            End If
        End If

        Return lsRetorno
    End Function

    ''' <summary>
    ''' Writes one configuration value on ACbrClasse. The message is always built, with the session
    ''' and key appended so the failing entry can be identified, but it is shown only when
    ''' wl_exibirmensagem is True. The return value is True only for 0.
    ''' </summary>
    Public Function ACBr_GravarValor(eSessao As String, eChave As String, sValor As String, Optional wl_exibirmensagem As Boolean = False) As Boolean
        Dim lsRetorno As Boolean = False
        Dim lnRetorno As Integer = 0
        Dim lcMensagemRetorno As String = ""
        Dim lcMensagemExibir As String = ""

        Try
            ' Always targets ACbrClasse, whatever instance other calls used.
            lnRetorno = ACbrClasse.NFE_ConfigGravarValor(eSessao, eChave, sValor)
        Catch ex As Exception
            lnRetorno = 1000
            lcMensagemRetorno = Err.Description
        End Try

        Select Case lnRetorno
            Case -1
                lcMensagemExibir = "Biblioteca não inicializada. - (" & eSessao & "-" & eChave & ")"
            Case -3
                lcMensagemExibir = "Erro ao ler a configuração. - (" & eSessao & "-" & eChave & ")"
            Case 1000 'Erro não catalogado
                lcMensagemExibir = lcMensagemRetorno & " - (" & eSessao & "-" & eChave & ")"
        End Select

        'Exibir mensagem
        If lcMensagemExibir <> "" Then
            If wl_exibirmensagem Then Rotinas.mensagem("Atenção!", lcMensagemExibir)
        End If

        If lnRetorno = 0 Then
            lsRetorno = True
        End If

        Return lsRetorno
    End Function

    ''' <summary>
    ''' Calls NFE_ConfigGravar on ACbrClasse with an empty argument. -5, -6 and -10 are reported in
    ''' wording close to the INI errors of ACBr_Inicializar. As in ACBr_GravarValor, the text is
    ''' built every time but shown only on request.
    ''' </summary>
    Public Function ACBr_Persistir(Optional wl_exibirmensagem As Boolean = False) As Boolean
        Dim lsRetorno As Boolean = False
        Dim lnRetorno As Integer = 0
        Dim lcMensagemRetorno As String = ""
        Dim lcMensagemExibir As String = ""

        Try
            lnRetorno = ACbrClasse.NFE_ConfigGravar("")
        Catch ex As Exception
            lnRetorno = 1000
            lcMensagemRetorno = Err.Description
        End Try

        Select Case lnRetorno
            Case -5
                lcMensagemExibir = "Não foi possível localizar o arquivo INI."
            Case -6
                lcMensagemExibir = "Não foi possível localizar o dirtório do arquivo INI."
            Case -10
                lcMensagemExibir = "Falha na execução do método."
            Case 1000 'Erro não catalogado
                lcMensagemExibir = lcMensagemRetorno
        End Select

        'Exibir mensagem
        If lcMensagemExibir <> "" Then
            If wl_exibirmensagem Then Rotinas.mensagem("Atenção!", lcMensagemExibir)
        End If

        If lnRetorno = 0 Then
            lsRetorno = True
        End If

        Return lsRetorno
    End Function

    ''' <summary>
    ''' Builds INI text one line per call, by reference. Every call after the first puts vbCrLf
    ''' before the new line, so no separator ever precedes the first line. Example: starting from
    ''' "[Identificacao]", parameter "Versao" with value "2.0" gives "[Identificacao]" &amp; vbCrLf
    ''' &amp; "Versao=2.0". An empty value writes the parameter alone, such as a section header
    ''' line, unless wl_inserir_igual asks for "Versao=". The function always returns True.
    ''' </summary>
    Public Function criar_linha_nfeini(ByRef wc_textocompleto As String, wc_parametro As String, Optional wc_valor As String = "", Optional wl_inserir_igual As Boolean = False) As Boolean
        'Exemplo: Var ref=a1, wc_parametro=Versao, wc_valor=2.0
        '         Resultado em wc_textocompleto=Versao=2.0
        If wc_textocompleto = "" Then
            ' On empty text the first line is written without a leading vbCrLf. If the parameter
            ' and the value are both empty and no equals sign is requested, the text stays empty.
            If wc_valor = "" Then
                If wl_inserir_igual Then
                    wc_textocompleto = wc_parametro & "="
                Else
                    wc_textocompleto = wc_parametro
                End If
            Else
                wc_textocompleto = wc_parametro & "=" & wc_valor
            End If
        Else
            ' On non-empty text a blank parameter ignores wc_valor and wl_inserir_igual and only
            ' adds a line break, leaving an empty line.
            If wc_parametro = "" Then
                wc_textocompleto = wc_textocompleto & vbCrLf
            Else
                If wc_valor = "" Then
                    If wl_inserir_igual Then
                        wc_textocompleto = wc_textocompleto & vbCrLf & wc_parametro & "="
                    Else
                        wc_textocompleto = wc_textocompleto & vbCrLf & wc_parametro
                    End If
                Else
                    wc_textocompleto = wc_textocompleto & vbCrLf & wc_parametro & "=" & wc_valor
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Emits an NFC-e online on ACbrClasse in four steps: clear the list, load wc_ini with
    ''' NFE_CarregarINI, send, then read the XML back. Each step returns early with processado False
    ''' on a nonzero code, so no later step runs after a failed one. wn_numeronota picks the reply
    ''' section for the note, and wn_qtditens sizes the XML buffer in ACBr_ObterXML.
    ''' </summary>
    Public Function ACBr_EmitirNFCe(wc_ini As String, wn_numeronota As Integer, wn_qtditens As Integer) As DataTable
        Dim dtretorno As New DataTable("envionfce")
        dtretorno.Columns.Add("CStat", GetType(Integer))
        dtretorno.Columns.Add("XMotivo", GetType(String))
        dtretorno.Columns.Add("processado", GetType(Boolean))
        dtretorno.Columns.Add("NomeArq", GetType(String))
        dtretorno.Columns.Add("chDfe", GetType(String))
        dtretorno.Columns.Add("offline", GetType(Boolean))
        dtretorno.Columns.Add("xmlsat", GetType(String))
        dtretorno.Rows.Add()
        dtretorno.Rows(0)("CStat") = 0
        dtretorno.Rows(0)("XMotivo") = ""
        dtretorno.Rows(0)("processado") = False
        dtretorno.Rows(0)("NomeArq") = ""
        dtretorno.Rows(0)("chDfe") = ""
        dtretorno.Rows(0)("offline") = False
        dtretorno.Rows(0)("xmlsat") = ""

        Dim lcRetorno As String = ""
        Dim lnRetorno As Integer = 0
        Dim lnRetornoCarregarINI As Integer = 0
        Dim lnEnviar As Integer = 0
        Dim lcMsg As String = ""

        'Fazer Limpar Lista
        Try
            ' Runs before loading so the send below works only on what this call loads. A failure
            ' here aborts before anything is loaded.
            lnRetorno = ACbrClasse.NFE_LimparLista
        Catch ex As Exception
            lnRetorno = 1000
            lcMsg = Err.Description
        End Try

        'Verificar o retorno
        Select Case lnRetorno
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao limpar lista DLL."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetorno <> 0 Then Return dtretorno

        'Carregar Arquivo INI com a NFC-e
        Try
            ' The same wc_ini text goes straight to the library; criar_linha_nfeini is one way to
            ' build it.
            lnRetornoCarregarINI = ACbrClasse.NFE_CarregarINI(wc_ini)
        Catch ex As Exception
            lnRetornoCarregarINI = 1000
            lcMsg = Err.Description
        End Try

        'Verificar o retorno
        Select Case lnRetornoCarregarINI
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao carregar .INI lista DLL."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetornoCarregarINI <> 0 Then Return dtretorno

        'Chamar a rotina para enviar Lote para SEFAZ
        Dim lcRespostaACBr As New StringBuilder(10240)
        Dim lcRespostaACBr_Size As Long = 10240

        Try
            ' The send uses the fixed arguments 1, False, True and False. The -19 and -10 branches
            ' below ask the "on" instance about timeouts, which is the instance that made the
            ' send.
            lnEnviar = ACbrClasse.NFE_Enviar(1, False, True, False, lcRespostaACBr, lcRespostaACBr_Size)
        Catch ex As Exception
            lnEnviar = 1000
            lcMsg = Err.Description
        End Try

        'Se retorno é 0, tudo certo, lote enviado
        If lnEnviar = 0 Then
            'Obter valor de retorno
            Try
                Dim lcEncoding As Encoding = System.Text.Encoding.Default
                Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
                Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)
                lcRetorno = lcUTF8String
            Catch ex As Exception
                lnEnviar = 1000
                lcMsg = Err.Description
            End Try
        End If

        'Verificar o retorno
        Select Case lnEnviar
            Case -19
                ' A confirmed timeout changes the -19 text to "Time Out conexão" and the -10 text
                ' to "Time Out contingência", and sets offline True in both cases. -17 and -11
                ' never check for a timeout.
                dtretorno.Rows(0)("XMotivo") = "Erro desconhecido. (" & lnEnviar & ")"
                'Antes de sair, verificar se é time out
                If ACBr_TimeOut("on", lnEnviar) Then
                    dtretorno.Rows(0)("XMotivo") = "Time Out conexão"
                    dtretorno.Rows(0)("offline") = True
                End If
            Case -17
                dtretorno.Rows(0)("XMotivo") = "Nenhuma NFC-e adicionada ao lote. (" & lnEnviar & ")"
            Case -11
                dtretorno.Rows(0)("XMotivo") = "Falha na validação do XML. (" & lnEnviar & ")"
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro de Validação. (" & lnEnviar & ")"
                'Antes de sair, verificar se é time out
                If ACBr_TimeOut("on", lnEnviar) Then
                    dtretorno.Rows(0)("XMotivo") = "Time Out contingência"
                    dtretorno.Rows(0)("offline") = True
                End If
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada. (" & lnEnviar & ")"
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnEnviar <> 0 Then Return dtretorno

        If lnEnviar = 0 Then
            ' Reply sections for a note are named "NFe" followed by the note number. For note
            ' 1234, NomeArq and chDfe are read from section "NFe1234", while CStat and XMotivo
            ' come from "Envio".
            Dim lcSerieetratamento As String = "NFe" & wn_numeronota.ToString

            dtretorno.Rows(0)("CStat") = RotinasNFCe.ObterValorChave(lcRetorno, "Envio", "CStat")
            dtretorno.Rows(0)("XMotivo") = RotinasNFCe.ObterValorChave(lcRetorno, "Envio", "XMotivo")
            dtretorno.Rows(0)("NomeArq") = RotinasNFCe.ObterValorChave(lcRetorno, lcSerieetratamento, "NomeArq")
            dtretorno.Rows(0)("chDfe") = RotinasNFCe.ObterValorChave(lcRetorno, lcSerieetratamento, "chDfe")
            dtretorno.Rows(0)("processado") = True

            'Obter o XML para envio do SAT
            Dim lcRetornoSAT As String = ""
            ' The XML is read from the same instance straight after the send, while the sent
            ' document is still loaded. Messages are off, so a failed read stores "XERRO" in
            ' xmlsat while processado stays True.
            lcRetornoSAT = ACBr_ObterXML(wn_qtditens)
            dtretorno.Rows(0)("xmlsat") = lcRetornoSAT
        End If

        Return dtretorno
    End Function

    ''' <summary>
    ''' Builds and signs an NFC-e without sending it. It clears ACbrClasse's list, loads wc_ini as
    ''' INI or XML according to wc_tipoarquivo, signs it, then reads the XML. On success XMotivo
    ''' holds the XML itself rather than a message, and processado is True. Every exit path closes
    ''' the waiting screen opened at the start.
    ''' </summary>
    Public Function ACBr_EmitirNFCeOffLine(wc_ini As String, wc_tipoarquivo As String, wn_qtditens As Integer) As DataTable
        Dim dtretorno As New DataTable("envionfce")
        dtretorno.Columns.Add("XMotivo", GetType(String))
        dtretorno.Columns.Add("processado", GetType(Boolean))
        dtretorno.Rows.Add()
        dtretorno.Rows(0)("XMotivo") = ""
        dtretorno.Rows(0)("processado") = False

        Dim lnRetorno As Integer = 0
        Dim lnRetornoCarregarXML As Integer = 0
        Dim lcMsg As String = ""

        exibir_aguardando_sefaz()

        'Fazer Limpar Lista
        Try
            ' Uses ACbrClasse; ACBr_Assinar and ACBr_ObterXML below also use ACbrClasse, so all
            ' four steps act on the same loaded document.
            lnRetorno = ACbrClasse.NFE_LimparLista
        Catch ex As Exception
            lnRetorno = 1000
            lcMsg = Err.Description
        End Try

        'Verificar o retorno
        Select Case lnRetorno
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao limpar lista DLL."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetorno <> 0 Then
            ' Each early return closes the waiting screen first, since it was opened before the
            ' first library call.
            fechar_aguardando()
            Return dtretorno
        End If

        'Carregar Arquivo INI com a NFC-e
        Try
            ' Only "ini" and "xml" are handled. Any other value leaves lnRetornoCarregarXML at 0,
            ' so the function goes on to sign and read without loading anything in this call.
            Select Case wc_tipoarquivo
                Case "ini"
                    lnRetornoCarregarXML = ACbrClasse.NFE_CarregarINI(wc_ini)
                Case "xml"
                    lnRetornoCarregarXML = ACbrClasse.NFE_CarregarXML(wc_ini)
            End Select
        Catch ex As Exception
            lnRetornoCarregarXML = 1000
            lcMsg = Err.Description
        End Try

        'Verificar o retorno
        Select Case lnRetornoCarregarXML
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao carregar .INI lista DLL."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetornoCarregarXML <> 0 Then
            fechar_aguardando()
            Return dtretorno
        End If

        'Assinar XML para poder gravar corretamente
        If Not ACBr_Assinar() Then
            fechar_aguardando()
            Return dtretorno
        End If

        'Fazer gravar e imprimir
        Dim lcretornoxml As String = ""
        ' False turns message boxes off. "XERRO" is the only failure signal this function checks.
        lcretornoxml = ACBr_ObterXML(wn_qtditens, False)

        'Verificar o retorno
        If lcretornoxml = "XERRO" Then
            dtretorno.Rows(0)("XMotivo") = "Erro ao Obter XML."
        Else
            dtretorno.Rows(0)("XMotivo") = lcretornoxml
            dtretorno.Rows(0)("processado") = True
        End If
        fechar_aguardando()

        Return dtretorno
    End Function

    ''' <summary>
    ''' Sends a stored NFC-e on ACbrClasseOff. It clears that instance's list, loads the XML text or
    ''' file in wc_xmlsat, and sends with the same fixed arguments as ACBr_EmitirNFCe. CStat and
    ''' XMotivo are then read from the "Envio" section. No XML is read back and no note section is
    ''' parsed.
    ''' </summary>
    Public Function ACBr_EnviarNFCePendente(wc_xmlsat As String) As DataTable
        Dim dtretorno As New DataTable("envionfce")
        dtretorno.Columns.Add("CStat", GetType(Integer))
        dtretorno.Columns.Add("XMotivo", GetType(String))
        dtretorno.Columns.Add("processado", GetType(Boolean))
        dtretorno.Columns.Add("offline", GetType(Boolean))
        dtretorno.Rows.Add()
        dtretorno.Rows(0)("CStat") = 0
        dtretorno.Rows(0)("XMotivo") = ""
        dtretorno.Rows(0)("processado") = False
        dtretorno.Rows(0)("offline") = False

        Dim lcRetorno As String = ""
        Dim lnRetorno As Integer = 0
        Dim lnRetornoCarregarXML As Integer = 0
        Dim lnEnviar As Integer = 0
        Dim lcMsg As String = ""

        'Fazer Limpar Lista
        Try
            ' Every step of this function uses ACbrClasseOff, so that instance must already be
            ' initialised through ACBr_Inicializar with a value other than "on".
            lnRetorno = ACbrClasseOff.NFE_LimparLista
        Catch ex As Exception
            lnRetorno = 1000
            lcMsg = Err.Description
        End Try

        'Verificar o retorno
        Select Case lnRetorno
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao limpar lista DLL."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetorno <> 0 Then Return dtretorno

        'Carregar Arquivo XML com a NFC-e
        Try
            ' The -10 text below mentions an INI although an XML is loaded here; the code value is
            ' what matters to callers.
            lnRetornoCarregarXML = ACbrClasseOff.NFE_CarregarXML(wc_xmlsat)
        Catch ex As Exception
            lnRetornoCarregarXML = 1000
            lcMsg = Err.Description
        End Try

        'Verificar o retorno
        Select Case lnRetornoCarregarXML
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao carregar .INI lista DLL."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetornoCarregarXML <> 0 Then Return dtretorno

        'Chamar a rotina para enviar Lote para SEFAZ
        Dim lcRespostaACBr As New StringBuilder(10240)
        Dim lcRespostaACBr_Size As Long = 10240

        Try
            lnEnviar = ACbrClasseOff.NFE_Enviar(1, False, True, False, lcRespostaACBr, lcRespostaACBr_Size)
        Catch ex As Exception
            lnEnviar = 1000
            lcMsg = Err.Description
        End Try

        'Se retorno é 0, tudo certo, lote enviado
        If lnEnviar = 0 Then
            'Obter valor de retorno
            Try
                Dim lcEncoding As Encoding = System.Text.Encoding.Default
                Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
                Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)
                lcRetorno = lcUTF8String
            Catch ex As Exception
                lnEnviar = 1000
                lcMsg = Err.Description
            End Try
        End If

        'Verificar o retorno
        Select Case lnEnviar
            ' Timeout checks here ask the "off" instance, which made the send, so ACBr_TimeOut
            ' reads the right last reply.
            Case -19
                dtretorno.Rows(0)("XMotivo") = "Erro desconhecido. (" & lnEnviar & ")"
                'Antes de sair, verificar se é time out
                If ACBr_TimeOut("off", lnEnviar) Then
                    dtretorno.Rows(0)("XMotivo") = "Time Out conexão"
                    dtretorno.Rows(0)("offline") = True
                End If
            Case -17
                dtretorno.Rows(0)("XMotivo") = "Nenhuma NFC-e adicionada ao lote. (" & lnEnviar & ")"
            Case -11
                dtretorno.Rows(0)("XMotivo") = "Falha na validação do XML. (" & lnEnviar & ")"
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro de Validação. (" & lnEnviar & ")"
                'Antes de sair, verificar se é time out
                If ACBr_TimeOut("off", lnEnviar) Then
                    dtretorno.Rows(0)("XMotivo") = "Time Out contingência"
                    dtretorno.Rows(0)("offline") = True
                End If
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada. (" & lnEnviar & ")"
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnEnviar <> 0 Then Return dtretorno

        If lnEnviar = 0 Then
            ' Unlike online emission, no file name or access key is read. The caller already holds
            ' the XML it passed in.
            dtretorno.Rows(0)("CStat") = RotinasNFCe.ObterValorChave(lcRetorno, "Envio", "CStat")
            dtretorno.Rows(0)("XMotivo") = RotinasNFCe.ObterValorChave(lcRetorno, "Envio", "XMotivo")
            dtretorno.Rows(0)("processado") = True
        End If

        Return dtretorno
    End Function

    ''' <summary>
    ''' Signs what is loaded on ACbrClasse; it loads nothing itself. It must follow NFE_CarregarINI
    ''' or NFE_CarregarXML on that instance, as ACBr_EmitirNFCeOffLine does. Returns True only for
    ''' 0.
    ''' </summary>
    Public Function ACBr_Assinar(Optional wl_exibirmensagem As Boolean = False) As Boolean
        Dim lsRetorno As Boolean = False
        Dim lnRetorno As Integer = 0
        Dim lcMensagemRetorno As String = ""
        Dim lcMensagemExibir As String = ""

        Try
            lnRetorno = ACbrClasse.NFE_Assinar()
        Catch ex As Exception
            lnRetorno = 1000
            lcMensagemRetorno = Err.Description
        End Try

        If wl_exibirmensagem Then
            Select Case lnRetorno
                Case -1
                    lcMensagemExibir = "Biblioteca não inicializada."
                Case -10
                    lcMensagemExibir = "Erro ao assinar NFC-e."
                Case 1000 'Erro não catalogado
                    lcMensagemExibir = lcMensagemRetorno
            End Select

            'Exibir mensagem
            If lcMensagemExibir <> "" Then
                Rotinas.mensagem("Atenção!", lcMensagemExibir)
            End If
        End If

        'Se retorno é 0, tudo certo, saiu sem erro
        If lnRetorno = 0 Then
            lsRetorno = True
        End If

        Return lsRetorno
    End Function

    ''' <summary>
    ''' Writes entry 0 of ACbrClasse's loaded list to wc_nomearquivo under wc_caminho; -13 reports
    ''' an out-of-range index. Codes -11 and -12 are listed but set no text, so they return False
    ''' without a message box even when one is requested.
    ''' </summary>
    Public Function ACBr_GravarXML(wc_nomearquivo As String, wc_caminho As String, Optional wl_exibirmensagem As Boolean = False) As Boolean
        Dim lsRetorno As Boolean = False
        Dim lnRetorno As Integer = 0
        Dim lcMensagemRetorno As String = ""
        Dim lcMensagemExibir As String = ""

        'Gravar a nota
        Try
            ' The first argument is fixed at 0, so only the first loaded document is ever written.
            lnRetorno = ACbrClasse.NFE_GravarXml(0, wc_nomearquivo, wc_caminho)
        Catch ex As Exception
            lnRetorno = 1000
            lcMensagemRetorno = Err.Description
        End Try

        If wl_exibirmensagem Then
            Select Case lnRetorno
                Case -10
                    lcMensagemExibir = "Erro ao gravar arquivo XML."
                Case -11
                Case -12
                Case -13
                    lcMensagemExibir = "Indice passado não corresponde ao intervalo."
                Case -14
                    lcMensagemExibir = "Erro ao gerar arquivo XML."
                Case -1
                    lcMensagemExibir = "Biblioteca não inicializada."
                Case 1000 'Erro não catalogado
                    lcMensagemExibir = lcMensagemRetorno
            End Select

            'Exibir mensagem
            If lcMensagemExibir <> "" Then
                Rotinas.mensagem("Atenção!", lcMensagemExibir)
            End If
        End If

        'Se retorno é 0, tudo certo, saiu sem erro
        If lnRetorno = 0 Then
            lsRetorno = True
        End If

        Return lsRetorno
    End Function

    ''' <summary>
    ''' Reads the XML of entry 0 from ACbrClasse and returns "XERRO" on any failure. Up to 5 items
    ''' the buffer holds 20240 characters. Above that each item adds 850, so 6 items give 20240 +
    ''' 5100 = 25340 and 20 items give 37240.
    ''' </summary>
    Public Function ACBr_ObterXML(wn_qtditens As Integer, Optional wl_exibirmensagem As Boolean = False) As String
        Dim lsRetorno As String = "XERRO"
        Dim lnRetorno As Integer = 0
        Dim lcMensagemRetorno As String = ""
        Dim lcMensagemExibir As String = ""

        'Definir o tamanho de XML caso a quantidade de itens seja maior que 5, pois o padrão foi aumentado
        Dim lnQtdBase As Integer = 20240
        ' The threshold makes a step: 5 items use 20240, but 6 items add 6 × 850, not 1 × 850,
        ' because the whole count is multiplied once it passes 5.
        If wn_qtditens > 5 Then
            lnQtdBase = lnQtdBase + (wn_qtditens * 850)
        End If

        Dim lcRespostaACBr As New StringBuilder(lnQtdBase)
        Dim lcRespostaACBr_Size As Long = lnQtdBase

        Try
            ' The size passed is the same lnQtdBase used for the builder's capacity, so both grow
            ' together with wn_qtditens.
            lnRetorno = ACbrClasse.NFE_ObterXml(0, lcRespostaACBr, lcRespostaACBr_Size)
        Catch ex As Exception
            lnRetorno = 1000
            lcMensagemRetorno = Err.Description
        End Try

        'Obter valor de retorno
        If lnRetorno = 0 Then
            ' Decoding is not wrapped in a Try here; the result replaces "XERRO" only when the
            ' call returned 0.
            Dim lcEncoding As Encoding = System.Text.Encoding.Default
            Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
            Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)
            lsRetorno = lcUTF8String
        End If

        If wl_exibirmensagem Then
            Select Case lnRetorno
                Case -10
                    lcMensagemExibir = "Erro ao executar função ObterXML."
                Case -13
                    lcMensagemExibir = "Intervalo inválido na função ObterXML."
                Case -1
                    lcMensagemExibir = "Biblioteca não inicializada."
                Case 1000 'Erro não catalogado
                    lcMensagemExibir = lcMensagemRetorno
            End Select

            'Exibir mensagem
            If lcMensagemExibir <> "" Then
                Rotinas.mensagem("Atenção!", lcMensagemExibir)
            End If
        End If

        Return lsRetorno
    End Function

    ''' <summary>
    ''' Builds an access key on ACbrClasse from the UF code, numeric code, model, series, number,
    ''' emission type, emission date text and CNPJ/CPF. Returns the decoded key, or "XERRO" on
    ''' failure.
    ''' </summary>
    Public Function ACBr_GerarChave(wn_ACodigoUF As Integer, wn_ACodigoNumerico As Integer, wn_AModelo As Integer, wn_ASerie As Integer,
                                    wn_ANumero As Integer, wn_ATpEmi As Integer, wc_AEmissao As String, wc_ACNPJCPF As String, Optional wl_exibirmensagem As Boolean = False) As String
        Dim lsRetorno As String = "XERRO"
        Dim lnRetorno As Integer = 0
        Dim lcMensagemRetorno As String = ""
        Dim lcMensagemExibir As String = ""

        ' 1024 characters are reserved for the generated key reply.
        Dim lcRespostaACBr As New StringBuilder(1024)
        Dim lcRespostaACBr_Size As Long = 1024

        Try
            ' The arguments go to the library in the same order as the parameters, with no
            ' validation here, so range errors surface only as a nonzero code.
            lnRetorno = ACbrClasse.NFE_GerarChave(wn_ACodigoUF, wn_ACodigoNumerico, wn_AModelo, wn_ASerie, wn_ANumero,
                                                  wn_ATpEmi, wc_AEmissao, wc_ACNPJCPF, lcRespostaACBr, lcRespostaACBr_Size)
        Catch ex As Exception
            lnRetorno = 1000
            lcMensagemRetorno = Err.Description
        End Try

        'Obter valor de retorno
        If lnRetorno = 0 Then
            Dim lcEncoding As Encoding = System.Text.Encoding.Default
            Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
            Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)
            lsRetorno = lcUTF8String
        End If

        If wl_exibirmensagem Then
            Select Case lnRetorno
                Case -1
                    lcMensagemExibir = "Biblioteca não inicializada."
                Case -10
                    lcMensagemExibir = "Erro ao executar função GerarChave."
                Case 1000 'Erro não catalogado
                    lcMensagemExibir = lcMensagemRetorno
            End Select

            'Exibir mensagem
            If lcMensagemExibir <> "" Then
                Rotinas.mensagem("Atenção!", lcMensagemExibir)
            End If
        End If

        Return lsRetorno
    End Function

    ''' <summary>
    ''' Decides whether a failed -10 or -19 was a connection timeout. It reads NFE_UltimoRetorno
    ''' from the instance named by wc_onoff, so it is called right after the failing call on that
    ''' same instance. Any exception, and any code other than -10 or -19, yields False.
    ''' </summary>
    Public Function ACBr_TimeOut(wc_onoff As String, wn_codigoretornoacbr As Integer) As Boolean
        Dim lsRetorno As Boolean = False

        Try
            Dim lnRetorno As Integer = 0
            Dim lcRespostaACBr As New StringBuilder(2048)
            Dim lcRespostaACBr_Size As Long = 2048

            If wc_onoff = "on" Then
                ' The return code of NFE_UltimoRetorno plays no part in the decision; only the
                ' reply text is examined.
                lnRetorno = ACbrClasse.NFE_UltimoRetorno(lcRespostaACBr, lcRespostaACBr_Size)
            Else
                lnRetorno = ACbrClasseOff.NFE_UltimoRetorno(lcRespostaACBr, lcRespostaACBr_Size)
            End If

            Dim lcEncoding As Encoding = System.Text.Encoding.Default
            Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
            Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)

            ' Lowercasing lets the lowercase search markers match however the library capitalised
            ' its text.
            lcUTF8String = LCase(lcUTF8String)

            Select Case wn_codigoretornoacbr
                Case -10
                    ' For -10 the helpers take the text after "erro interno:" and reduce it with
                    ' the digit set "0123456789". The result counts as a timeout only if IsNumeric
                    ' accepts it and it is not "0". If that yields "12" the result is True; "0" or
                    ' a non-numeric result gives False.
                    If verificar_texto_existe_string(lcUTF8String, "erro interno:") Then
                        Dim lcEstraiLinha As String = conteudo_linha_apostexto(lcUTF8String, "erro interno:")
                        lcEstraiLinha = conteudo_linha_enquanto_cadeia(lcEstraiLinha, "0123456789")
                        If IsNumeric(lcEstraiLinha) Then
                            If lcEstraiLinha <> "0" Then
                                lsRetorno = True
                            End If
                        End If
                    End If
                Case -19
                    ' For -19 only the literal "connection time out" marks a timeout; any other
                    ' wording in the last reply returns False.
                    If verificar_texto_existe_string(lcUTF8String, "connection time out") Then
                        lsRetorno = True
                    End If
            End Select
        Catch ex As Exception
        End Try

        Return lsRetorno
    End Function

    ''' <summary>
    ''' Looks up a document by access key on the instance chosen by wc_onoff. It returns CStat,
    ''' XMotivo and the protocol number from the "Consulta" section. The list is cleared first and
    ''' the reply buffer holds 10240 characters.
    ''' </summary>
    Public Function ACBr_Consultar(wc_onoff As String, wc_chaveacesso As String) As DataTable
        Dim dtretorno As New DataTable("envionfce")
        dtretorno.Columns.Add("CStat", GetType(Integer))
        dtretorno.Columns.Add("XMotivo", GetType(String))
        dtretorno.Columns.Add("protocolo", GetType(String))
        dtretorno.Columns.Add("processado", GetType(Boolean))
        dtretorno.Columns.Add("offline", GetType(Boolean))
        dtretorno.Rows.Add()
        dtretorno.Rows(0)("CStat") = 0
        dtretorno.Rows(0)("XMotivo") = ""
        dtretorno.Rows(0)("protocolo") = ""
        dtretorno.Rows(0)("processado") = False
        dtretorno.Rows(0)("offline") = False

        Dim lcRetorno As String = ""
        Dim lnRetorno As Integer = 0
        Dim lnRetornoLimpar As Integer = 0
        Dim lcMsg As String = ""

        'Fazer Limpar Lista
        Try
            If wc_onoff = "on" Then
                ' The clear uses the same instance as the query below, so both act on one list.
                lnRetornoLimpar = ACbrClasse.NFE_LimparLista
            Else
                lnRetornoLimpar = ACbrClasseOff.NFE_LimparLista
            End If
        Catch ex As Exception
            lnRetornoLimpar = 1000
            lcMsg = Err.Description
        End Try

        'Verificar o retorno
        Select Case lnRetornoLimpar
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao limpar lista DLL."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetornoLimpar <> 0 Then
            fechar_aguardando()
            Return dtretorno
        End If

        'Chamar a rotina para consultar a NF
        Dim lcRespostaACBr As New StringBuilder(10240)
        Dim lcRespostaACBr_Size As Long = 10240

        Try
            If wc_onoff = "on" Then
                ' The False argument is fixed; no caller-controlled option reaches the query.
                lnRetorno = ACbrClasse.NFE_Consultar(wc_chaveacesso, False, lcRespostaACBr, lcRespostaACBr_Size)
            Else
                lnRetorno = ACbrClasseOff.NFE_Consultar(wc_chaveacesso, False, lcRespostaACBr, lcRespostaACBr_Size)
            End If
        Catch ex As Exception
            lnRetorno = 1000
            lcMsg = Err.Description
        End Try

        'Se retorno é 0, tudo certo
        If lnRetorno = 0 Then
            'Obter valor de retorno
            Try
                Dim lcEncoding As Encoding = System.Text.Encoding.Default
                Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
                Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)
                lcRetorno = lcUTF8String
            Catch ex As Exception
                lnRetorno = 1000
                lcMsg = Err.Description
            End Try
        End If

        'Verificar o retorno
        Select Case lnRetorno
            ' The -19 and -10 checks both read the last response from the instance chosen by
            ' wc_onoff.
            Case -19
                dtretorno.Rows(0)("XMotivo") = "Erro desconhecido. (" & lnRetorno & ")"
                'Antes de sair, verificar se é time out
                If ACBr_TimeOut(wc_onoff, lnRetorno) Then
                    dtretorno.Rows(0)("XMotivo") = "Time Out conexão"
                    dtretorno.Rows(0)("offline") = True
                End If
            ' -12, -7 and -5 get no timeout recheck; only -19 and -10 can set offline.
            Case -12
                dtretorno.Rows(0)("XMotivo") = "Falha na validação da chave de acesso. (" & lnRetorno & ")"
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao consultar. (" & lnRetorno & ")"
                'Antes de sair, verificar se é time out
                If ACBr_TimeOut(wc_onoff, lnRetorno) Then
                    dtretorno.Rows(0)("XMotivo") = "Time Out contingência"
                    dtretorno.Rows(0)("offline") = True
                End If
            Case -7
                dtretorno.Rows(0)("XMotivo") = "Erro na comunicação HTTP (" & lnRetorno & ")"
            Case -5
                dtretorno.Rows(0)("XMotivo") = "Arquivo passado não existe. (" & lnRetorno & ")"
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada. (" & lnRetorno & ")"
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetorno <> 0 Then Return dtretorno

        If lnRetorno = 0 Then
            ' NProt from the same section fills protocolo. CStat and XMotivo follow the same
            ' section-key pattern as the other queries.
            dtretorno.Rows(0)("CStat") = RotinasNFCe.ObterValorChave(lcRetorno, "Consulta", "CStat")
            dtretorno.Rows(0)("XMotivo") = RotinasNFCe.ObterValorChave(lcRetorno, "Consulta", "XMotivo")
            dtretorno.Rows(0)("protocolo") = RotinasNFCe.ObterValorChave(lcRetorno, "Consulta", "NProt")
            dtretorno.Rows(0)("processado") = True
        End If

        Return dtretorno
    End Function

    ''' <summary>
    ''' Sends an event on ACbrClasseOff only. It clears the event list, loads the event INI in
    ''' wc_ini, sends with the fixed argument 1, and reads CStat, XMotivo and XML from the
    ''' "EVENTO001" section.
    ''' </summary>
    Public Function ACBr_EnviarEvento(wc_ini As String) As DataTable
        Dim dtretorno As New DataTable("envionfce")
        dtretorno.Columns.Add("CStat", GetType(Integer))
        dtretorno.Columns.Add("XMotivo", GetType(String))
        dtretorno.Columns.Add("xmlsatcancela", GetType(String))
        dtretorno.Columns.Add("processado", GetType(Boolean))
        dtretorno.Columns.Add("offline", GetType(Boolean))
        dtretorno.Rows.Add()
        dtretorno.Rows(0)("CStat") = 0
        dtretorno.Rows(0)("XMotivo") = ""
        dtretorno.Rows(0)("xmlsatcancela") = ""
        dtretorno.Rows(0)("processado") = False
        dtretorno.Rows(0)("offline") = False

        Dim lcRetorno As String = ""
        Dim lnRetorno As Integer = 0
        Dim lnRetornoCarregarXML As Integer = 0
        Dim lnEnviar As Integer = 0
        Dim lcMsg As String = ""

        'Fazer Limpar Lista
        Try
            lnRetorno = ACbrClasseOff.NFE_LimparListaEventos()
        Catch ex As Exception
            lnRetorno = 1000
            lcMsg = Err.Description
        End Try

        'Verificar o retorno
        Select Case lnRetorno
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao limpar lista DLL."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetorno <> 0 Then Return dtretorno

        'Carregar Arquivo INI com o evento
        Try
            ' NFE_CarregarEventoINI expects event content, not a document; the -10 text is shared
            ' with the document loaders.
            lnRetornoCarregarXML = ACbrClasseOff.NFE_CarregarEventoINI(wc_ini)
        Catch ex As Exception
            lnRetornoCarregarXML = 1000
            lcMsg = Err.Description
        End Try

        'Verificar o retorno
        Select Case lnRetornoCarregarXML
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao carregar .INI lista DLL."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetornoCarregarXML <> 0 Then Return dtretorno

        'Chamar a rotina para enviar Lote para SEFAZ
        Dim lcRespostaACBr As New StringBuilder(10240)
        Dim lcRespostaACBr_Size As Long = 10240

        Try
            'Verificar retornos
            'http://acbr.sourceforge.net/ACBrMonitor/variacoesderetorno.html#no_evento
            'Se a resposta é -19 é por que está OFF LINE, verificar o protocolo de Contingencia.
            'https://www.gov.br/receitafederal/pt-br/assuntos/orientacao-tributaria/documentos-fiscais/nf-e/arquivos-parte-c/nt_2018-006_ajustes-pontuais_e_divulgacao_da_contingencia_svc_v1.31_02032021.pdf
            lnEnviar = ACbrClasseOff.NFE_EnviarEvento(1, lcRespostaACBr, lcRespostaACBr_Size)
        Catch ex As Exception
            lnEnviar = 1000
            lcMsg = Err.Description
        End Try

        'Se retorno é 0, tudo certo, lote enviado
        If lnEnviar = 0 Then
            'Obter valor de retorno
            Try
                Dim lcEncoding As Encoding = System.Text.Encoding.Default
                Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
                Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)
                lcRetorno = lcUTF8String
            Catch ex As Exception
                lnEnviar = 1000
                lcMsg = Err.Description
            End Try
        End If

        'Verificar o retorno
        Select Case lnEnviar
            Case -19
                dtretorno.Rows(0)("XMotivo") = "Erro desconhecido. (" & lnEnviar & ")"
                'Antes de sair, verificar se é time out
                If ACBr_TimeOut("off", lnEnviar) Then
                    dtretorno.Rows(0)("XMotivo") = "Time Out conexão"
                    dtretorno.Rows(0)("offline") = True
                End If
            Case -17
                dtretorno.Rows(0)("XMotivo") = "Nenhuma NFC-e adicionada ao lote. (" & lnEnviar & ")"
            Case -11
                dtretorno.Rows(0)("XMotivo") = "Falha na validação do XML. (" & lnEnviar & ")"
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro de Validação. (" & lnEnviar & ")"
                'Antes de sair, verificar se é time out
                If ACBr_TimeOut("off", lnEnviar) Then
                    dtretorno.Rows(0)("XMotivo") = "Time Out contingência"
                    dtretorno.Rows(0)("offline") = True
                End If
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada. (" & lnEnviar & ")"
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnEnviar <> 0 Then Return dtretorno

        If lnEnviar = 0 Then
            dtretorno.Rows(0)("CStat") = RotinasNFCe.ObterValorChave(lcRetorno, "EVENTO001", "CStat")
            dtretorno.Rows(0)("XMotivo") = RotinasNFCe.ObterValorChave(lcRetorno, "EVENTO001", "XMotivo")
            ' Unlike ACBr_Cancelar, this XML read has no Try of its own, so an exception from
            ' ObterValorChave here reaches the caller.
            dtretorno.Rows(0)("xmlsatcancela") = RotinasNFCe.ObterValorChave(lcRetorno, "EVENTO001", "XML")
            dtretorno.Rows(0)("processado") = True
        End If

        Return dtretorno
    End Function

    ''' <summary>
    ''' Downloads documents for stNFCe's UF and CNPJ on ACbrClasse, passing "0" as the NSU argument.
    ''' It returns the whole decoded reply in XMotivo with processado True, and parses no fields.
    ''' The buffer holds 100240 characters, about ten times the size used by the other document
    ''' calls.
    ''' </summary>
    Public Function ACBr_PuxarNotasEmitidas() As DataTable
        Dim dtretorno As New DataTable("envionfce")
        dtretorno.Columns.Add("CStat", GetType(Integer))
        dtretorno.Columns.Add("XMotivo", GetType(String))
        dtretorno.Columns.Add("protocolo", GetType(String))
        dtretorno.Columns.Add("processado", GetType(Boolean))
        dtretorno.Columns.Add("offline", GetType(Boolean))
        dtretorno.Rows.Add()
        dtretorno.Rows(0)("CStat") = 0
        dtretorno.Rows(0)("XMotivo") = ""
        dtretorno.Rows(0)("protocolo") = ""
        dtretorno.Rows(0)("processado") = False
        dtretorno.Rows(0)("offline") = False

        Dim lcRetorno As String = ""
        Dim lnRetornoLimpar As Integer = 0
        Dim lnRetorno As Integer = 0
        Dim lcMsg As String = ""

        'Fazer Limpar Lista
        Try
            lnRetornoLimpar = ACbrClasse.NFE_LimparLista
        Catch ex As Exception
            lnRetornoLimpar = 1000
            lcMsg = Err.Description
        End Try

        'Verificar o retorno
        Select Case lnRetornoLimpar
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada."
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao limpar lista DLL."
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetornoLimpar <> 0 Then
            fechar_aguardando()
            Return dtretorno
        End If

        'Chamar a rotina para baixar os documentos
        Dim lcRespostaACBr As New StringBuilder(100240)
        Dim lcRespostaACBr_Size As Long = 100240

        Try
            ' stNFCe must already hold ibgeUF and cnpj; nothing here checks them before the call.
            lnRetorno = ACbrClasse.NFE_DistribuicaoDFePorUltNSU(stNFCe.ibgeUF, stNFCe.cnpj, "0", lcRespostaACBr, lcRespostaACBr_Size)
        Catch ex As Exception
            lnRetorno = 1000
            lcMsg = Err.Description
        End Try

        'Se retorno é 0, tudo certo
        If lnRetorno = 0 Then
            'Obter valor de retorno
            Try
                Dim lcEncoding As Encoding = System.Text.Encoding.Default
                Dim lcAsciiBytes As Byte() = lcEncoding.GetBytes(lcRespostaACBr.ToString())
                Dim lcUTF8String As String = System.Text.Encoding.UTF8.GetString(lcAsciiBytes)
                lcRetorno = lcUTF8String
            Catch ex As Exception
                lnRetorno = 1000
                lcMsg = Err.Description
            End Try
        End If

        'Verificar o retorno
        Select Case lnRetorno
            Case -19
                ' -19 is reported as a timeout directly, without ACBr_TimeOut, and offline is
                ' never set in this function.
                dtretorno.Rows(0)("XMotivo") = "Time out (" & lnRetorno & ")"
            Case -10
                dtretorno.Rows(0)("XMotivo") = "Erro ao baixar documentos. (" & lnRetorno & ")"
            Case -1
                dtretorno.Rows(0)("XMotivo") = "Biblioteca não inicializada. (" & lnRetorno & ")"
            Case 1000
                dtretorno.Rows(0)("XMotivo") = lcMsg
        End Select

        'Retornar sem erro
        If lnRetorno <> 0 Then Return dtretorno

        If lnRetorno = 0 Then
            ' The caller receives the raw reply and must parse it itself, for example with
            ' RotinasNFCe.ObterValorChave.
            dtretorno.Rows(0)("XMotivo") = lcRetorno
            dtretorno.Rows(0)("processado") = True
        End If

        Return dtretorno
    End Function

    ''' <summary>
    ''' Returns a value from 10000000 to 99999999. Random.Next excludes its upper bound of
    ''' 100000000, so the result always has exactly eight digits and fits in an Integer.
    ''' </summary>
    Public Function GerarNumeroAleatorio8Digitos() As Integer
        ' Crie um objeto Random
        Dim random As New Random()

        ' Gere um número aleatório de 8 dígitos (entre 10.000.000 e 99.999.999)
        Dim numeroAleatorio As Integer = random.Next(10000000, 100000000)

        ' Retorne o número gerado
        Return numeroAleatorio
    End Function
End Module
End Namespace
