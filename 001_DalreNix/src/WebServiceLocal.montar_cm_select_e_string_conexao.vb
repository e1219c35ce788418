' Builds SQL select text for store-level data loads, the connection string for a store's database,
' and the parts of a cashback offer. Each montar_cm_*_select function returns either a full-load
' query that marks every row with operation 'I', or an incremental query. The incremental query
' joins the table to its _atualiza change table for the store in @ploja, in change-key order.
' string_conexao chooses between a fixed direct connection and one built from a registration
' number. The cashback code is five random digits plus one mod-11 check digit, and the SMS text is
' a template whose CB placeholders are replaced.
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Namespace DalreNix
Partial Module WebServiceLocal

    Public Function montar_cm_loja_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String
        wc_select = ""
        If wl_cargatotal Then
            wc_select = "select fantasia,razao,siglaloja,nomeetiqueta,desconto,titulo_pedido,subtitulo_pedido,vias_pedido," &
                        "banca_autorizacao,bloqueiavenda,descontovm,prefixo_parcelamento,descontosupervisor,logo,tamanhomotivo," &
                        "ClienteTroca,DescontoValeAutomatico,OrdemImpressaoCupom,AlteraPrecoTroca,ObsPedidoVenda,ObsSacolaCliente" &
                        ",UsarCodigoEAN,tamanhomotivovendaex,DescontoValeAutomaticoPromo,deposito,impressaogerencial," &
                        "QtdDiasRelatorio,AlteracaoPrecoFechaCaixa,atacado_usar,atacado_vlminimo,atacado_qtdminimo,atacado_desconto," &
                        "diretorio_raiz,letra_raiz,exibirfotopdv,qtddiasmovimentocaixa,atacado_combo,atacado_multiplos,NFCeDetalhada,'I' as operacao from loja where codigo=@ploja"
        Else
            ' With wc_tb = "loja" this joins loja_atualiza on loja.codigo = loja_atualiza.cod_loja
            ' and returns one row per queued change, with that change's operacao, in ascending
            ' chave_atualiza order.
            wc_select = "select fantasia,razao,siglaloja,nomeetiqueta,desconto,titulo_pedido,subtitulo_pedido,vias_pedido," &
                        "banca_autorizacao,bloqueiavenda,descontovm,prefixo_parcelamento,descontosupervisor,logo,tamanhomotivo," &
                        "ClienteTroca,DescontoValeAutomatico,OrdemImpressaoCupom,AlteraPrecoTroca,ObsPedidoVenda,ObsSacolaCliente" &
                        ",UsarCodigoEAN,tamanhomotivovendaex,DescontoValeAutomaticoPromo,deposito,impressaogerencial," &
                        "QtdDiasRelatorio,AlteracaoPrecoFechaCaixa,atacado_usar,atacado_vlminimo,atacado_qtdminimo,atacado_desconto," &
                        "diretorio_raiz,letra_raiz,exibirfotopdv,qtddiasmovimentocaixa,atacado_combo,atacado_multiplos,NFCeDetalhada,operacao from " & wc_tb &
                        " inner join " & wc_tb & "_atualiza" &
                        " on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb &
                        " where loja=@ploja" &
                        " order by chave_atualiza"
        End If
        Return wc_select
    End Function
    Public Function montar_cm_usuario_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String
        wc_select = ""
        If wl_cargatotal Then
            wc_select = "select codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,'I' as operacao from " & wc_tb
        Else
            wc_select = "select codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,operacao from " & wc_tb &
                        " inner join " & wc_tb & "_atualiza" &
                        " on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb &
                        " where loja=@ploja" &
                        " order by chave_atualiza"
        End If
        Return wc_select
    End Function
    Public Function montar_cm_vendedor_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String
        wc_select = ""
        If wl_cargatotal Then
            wc_select = "select codigo,descricao,cod_loja,ativo,'I' as operacao from " & wc_tb
        Else
            wc_select = "select codigo,descricao,cod_loja,ativo,operacao from " & wc_tb &
                        " inner join " & wc_tb & "_atualiza" &
                        " on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb &
                        " where loja=@ploja" &
                        " order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' Same full/incremental pattern as the builders above; the payment columns must appear
    ''' identically in both branches.
    ''' </summary>
    Public Function montar_cm_vendapagto_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String
        wc_select = ""
        If wl_cargatotal Then
            wc_select = "select codigo,descricao,descricao_cupom,cod_grupo,ativo,pagacomissao,IDpagto,descontoforma,descontoacumulado," &
                        "cod_tef,solicitaNSU,cod_adm,cod_sistematef,'I' as operacao from " & wc_tb
        Else
            wc_select = "select codigo,descricao,descricao_cupom,cod_grupo,ativo,pagacomissao,IDpagto,descontoforma,descontoacumulado," &
                        "cod_tef,solicitaNSU,cod_adm,cod_sistematef,operacao from " & wc_tb &
                        " inner join " & wc_tb & "_atualiza" &
                        " on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb &
                        " where loja=@ploja" &
                        " order by chave_atualiza"
        End If
        Return wc_select
    End Function
    Public Function montar_cm_vendamovimento_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String
        wc_select = ""
        If wl_cargatotal Then
            wc_select = "select codigo,descricao,cod_tipo,ativo,IDmovimento,'I' as operacao from " & wc_tb
        Else
            wc_select = "select codigo,descricao,cod_tipo,ativo,IDmovimento,operacao from " & wc_tb &
                        " inner join " & wc_tb & "_atualiza" &
                        " on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb &
                        " where loja=@ploja" &
                        " order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' Differs from the button builder below only in selecting tipomaquina where that one selects
    ''' botao.
    ''' </summary>
    Public Function montar_cm_acesso_opcoes_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String
        wc_select = ""
        If wl_cargatotal Then
            wc_select = "select codigo,guia,opcao,tipomaquina,tipoacesso,'I' as operacao from " & wc_tb
        Else
            wc_select = "select codigo,guia,opcao,tipomaquina,tipoacesso,operacao from " & wc_tb &
                        " inner join " & wc_tb & "_atualiza" &
                        " on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb &
                        " where loja=@ploja" &
                        " order by chave_atualiza"
        End If
        Return wc_select
    End Function
    Public Function montar_cm_acesso_botao_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String
        wc_select = ""
        If wl_cargatotal Then
            wc_select = "select codigo,guia,opcao,botao,tipoacesso,'I' as operacao from " & wc_tb
        Else
            wc_select = "select codigo,guia,opcao,botao,tipoacesso,operacao from " & wc_tb &
                        " inner join " & wc_tb & "_atualiza" &
                        " on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb &
                        " where loja=@ploja" &
                        " order by chave_atualiza"
        End If
        Return wc_select
    End Function

    ''' <summary>
    ''' Takes the text between &lt;vNF&gt; and &lt;/vNF&gt;, strips the dots and divides by 100, so
    ''' "12.50" becomes 1250 and then 12.5. This assumes exactly two decimal digits after the dot.
    ''' With no such tag the result is 0.
    ''' </summary>
    Public Function retorna_valor_cupom_sat(ByVal wc_texto As String) As Single
        Dim wn_retorno As Single
        wn_retorno = 0
        Dim wc_bloco As String = Rotinas.conteudo_linha_entretexto(wc_texto, "<vNF>", "</vNF>")
        If wc_bloco <> "" Then
            wc_bloco = wc_bloco.Replace(".", "")
            wn_retorno = CSng(wc_bloco)
            wn_retorno = Math.Round(wn_retorno / 100, 2)
        End If
        Return wn_retorno
    End Function


    ''' <summary>
    ''' wc_tipoacesso and wc_cnDireta are module-level values. When the access type is "D", the
    ''' registration number is ignored and the stored direct connection string is returned
    ''' unchanged.
    ''' </summary>
    Public Function string_conexao(ByVal wn_registro As Integer) As String
        Dim wc_retorno As String = ""
        If wc_tipoacesso = "D" Then
            wc_retorno = wc_cnDireta
        Else
            wc_retorno = retorna_string_conexao(wn_registro)
        End If
        Return wc_retorno
    End Function
    Public Function retorna_string_conexao(ByVal wn_registo As Integer) As String
        ' The registration number is reduced by a fixed offset to give the database number, so
        ' 1357930 maps to catalog DB6.
        wn_registo = wn_registo - 1357924
        Try
            Dim wc_retorno As String = ""
            ' The server comes from the servidorRetaguarda app setting, falling back to a fixed
            ' local instance name when that setting is absent. The 10-second connect timeout
            ' bounds how long an unreachable server blocks the caller.
            wc_retorno = "User ID=sa;PWD=<password>;Initial Catalog=DB" & wn_registo & ";Connect Timeout=10;Data Source=" & If(Configuration.ConfigurationManager.AppSettings("servidorRetaguarda"), "localhost\LORDANOR")
            Return wc_retorno
        Catch ex As Exception
            ' Any exception while building the text yields an empty string, which callers receive
            ' instead of a connection string.
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Fills the cashback SMS template: CBNOME gets the first block of the name cut to 15
    ''' characters, and CBVALOR the value (two decimals when wn_codtipo is 1, none otherwise).
    ''' CBVALIDADE gets the expiry as dd/MM/yy, CBCODIGO the code, CBMAXVALOR the purchase amount,
    ''' and CBDATAINICIO the next day. Markers absent from the template are simply not filled.
    ''' </summary>
    Public Function gerar_mensagem_sms_cashback(ByVal wc_mensagempadrao As String, ByVal wc_nome As String, ByVal wd_validade As Date, ByVal wn_valor As Single, ByVal wc_codigo As String,
                                   ByVal wn_codtipo As Integer, ByVal wn_percentualmin As Single, ByVal wn_canalpadrao As Integer) As String
        Dim wc_retorno As String = wc_mensagempadrao
        wc_nome = Rotinas.bloco_da_linha(wc_nome, 1)
        wc_nome = Mid(wc_nome, 1, 15)
        ' The year is padded to four digits and only its last two are kept, giving a two-digit
        ' year.
        Dim wc_validade As String = Rotinas.strzeron(wd_validade.Day, 2) & "/" & Rotinas.strzeron(wd_validade.Month, 2) & "/" & Mid(Rotinas.strzeron(wd_validade.Year, 4), 3, 2)
        Dim wc_valor As String
        If wn_codtipo = 1 Then
            wc_valor = Format(wn_valor, "n2")
        Else
            wc_valor = Format(wn_valor, "n0")
        End If
        Dim wn_vrcompra As Single = 0
        ' At 0 or 100 percent the purchase equals the cashback value, which also keeps the
        ' division below from running with a zero divisor.
        If wn_percentualmin = 100 Or wn_percentualmin = 0 Then
            wn_vrcompra = wn_valor
            wn_vrcompra = Math.Round(wn_vrcompra, 2)
        Else
            ' Purchase amount needed for the cashback to be the given percentage, pushed up to a
            ' whole number; e.g. value 10 at 30% gives 33.33, then 34, and value 10 at 40% stays 25.
            wn_vrcompra = (wn_valor * 100) / wn_percentualmin
            wn_vrcompra = Math.Round(wn_vrcompra, 2)
            wn_vrcompra = CSng(Math.Ceiling(wn_vrcompra))
        End If
        Dim wc_vrcompra As String = Format(wn_vrcompra, "n2")
        Dim wc_datainicio As String

        ' The offer starts the day after the message is built, based on the machine's current
        ' date.
        Dim wd_data_inicio As Date = Today.AddDays(1)
        wc_datainicio = Rotinas.strzeron(wd_data_inicio.Day, 2) & "/" & Rotinas.strzeron(wd_data_inicio.Month, 2) & "/" & Mid(Rotinas.strzeron(wd_data_inicio.Year, 4), 3, 2)

        ' No marker contains another as a substring (CBMAXVALOR does not contain CBVALOR), so the
        ' order of these replacements does not change the result.
        wc_retorno = wc_retorno.Replace("CBNOME", wc_nome)
        wc_retorno = wc_retorno.Replace("CBVALOR", wc_valor)
        wc_retorno = wc_retorno.Replace("CBVALIDADE", wc_validade)
        wc_retorno = wc_retorno.Replace("CBCODIGO", wc_codigo)
        wc_retorno = wc_retorno.Replace("CBMAXVALOR", wc_vrcompra)
        wc_retorno = wc_retorno.Replace("CBDATAINICIO", wc_datainicio)

        ' Only channel 1 has its accents converted by Rotinas.acentosSMS; other channels keep the
        ' text as built.
        If wn_canalpadrao = 1 Then
            wc_retorno = Rotinas.acentosSMS(wc_retorno)
        End If
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Returns a six-character code: a random number from 1000 to 99998, zero-padded to five
    ''' digits, plus one mod-11 check digit. For example, 12345 becomes "123455".
    ''' </summary>
    Public Function gerar_randomico_cashback() As String
        Dim wn_randomico As Integer
        Dim wc_retorno As String = ""
        wn_randomico = proximo_randomico(1000, 99999)
        wc_retorno = Rotinas.strzeron(wn_randomico, 5)
        Dim wc_modulo As String = digitos_modulo_11_geral(wc_retorno, 5, 1)
        wc_retorno = wc_retorno & wc_modulo
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Draws an integer from wn_minimo up to but excluding wn_maximo using a cryptographic
    ''' generator. Raw 32-bit values at or above wn_limite are redrawn so that every remainder
    ''' modulo the range is equally likely. With 1000 and 99999 the range is 98999.
    ''' </summary>
    Private Function proximo_randomico(ByVal wn_minimo As Integer, ByVal wn_maximo As Integer) As Integer
        Dim wn_faixa As UInteger = CUInt(wn_maximo - wn_minimo)
        ' wn_limite is the largest multiple of the range not above UInteger.MaxValue, so the
        ' accepted values 0 to wn_limite - 1 split evenly across all remainders.
        Dim wn_limite As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod wn_faixa)
        Dim wb_bytes(3) As Byte
        Dim wn_valor As UInteger
        Using wo_gerador As RandomNumberGenerator = RandomNumberGenerator.Create()
            Do
                wo_gerador.GetBytes(wb_bytes)
                wn_valor = BitConverter.ToUInt32(wb_bytes, 0)
            Loop While wn_valor >= wn_limite
        End Using
        Return wn_minimo + CInt(wn_valor Mod wn_faixa)
    End Function

    ''' <summary>
    ''' Computes wn_qtd mod-11 check digits over a string of exactly wn_tamanho characters. Weights
    ''' run from length + 1 on the first character down to 2 on the last, and the digit is 11 minus
    ''' the sum mod 11, with 10 and 11 becoming 0. Each digit is appended before the next is
    ''' computed, so a second digit also covers the first. Example: "12345" has weights 6,5,4,3,2,
    ''' sum 50, 50 mod 11 = 6, digit 5.
    ''' </summary>
    Public Function digitos_modulo_11_geral(ByVal wc_string As String, ByVal wn_tamanho As Integer, ByVal wn_qtd As Integer) As String
        Dim wn_total As Integer, wn_digitos As Integer, wn_mult As Integer, wn_soma As Integer, wn_pos As Integer
        Dim wc_digitos As String = ""
        'verificar tamanho certo
        If Len(wc_string) <> wn_tamanho Then
            Return False
        End If
        For wn_digitos = 1 To wn_qtd
            wn_total = 0
            wn_mult = 2
            wn_soma = Len(wc_string)

            For wn_pos = 1 To wn_soma
                wn_total = wn_total + Val(Mid(wc_string, wn_pos, 1)) * (wn_soma + 2 - wn_pos)
            Next

            ' wn_total - Int(wn_total / 11) * 11 is the remainder of the weighted sum divided by
            ' 11.
            wn_total = 11 - (wn_total - Int(wn_total / 11) * 11)
            If wn_total = 10 Or wn_total = 11 Then
                wn_total = 0
            End If

            ' Appending the new digit lengthens wc_string, so the next pass uses one more position
            ' and shifted weights.
            wc_string = (wc_string + Trim(Str(wn_total)))
            wc_digitos = wc_digitos + Trim(Str(wn_total))

        Next
        Return wc_digitos
    End Function


End Module
End Namespace
