' Issues an electronic SAT fiscal receipt (CF-e) through the Daruma framework by making its calls
' in a fixed order: open, sell each item, totalize, pay, close. emitirCupomSAT_completo_Daruma
' copies the sale DataSet into auxiliary tables and works out the customer document. It then opens
' the receipt with abrir_SAT_Daruma and builds each item's XML fragment with preparar_tag_produto,
' using the item row and the store settings in stLoja. Every framework return code passes through
' TrataRetornoDaruma, which reports any value other than 1 and turns it into False, so the first
' failing step ends the issue.
Imports System.Data.SqlClient

Namespace DalreNix
Module EmitirSAT_Daruma

#Region "rotinas da impressora"

    ''' <summary>
    ''' Returns True only when opening, every item sale, totalization, payment and closing each
    ''' return 1. The first other code returns False after TrataRetornoDaruma has reported it. No
    ''' cancel is issued on these paths; a later open that meets -130 cancels before reopening.
    ''' </summary>
    Function emitirCupomSAT_completo_Daruma(ByVal dsCupom As DataSet, ByVal wl_teste As Boolean) As Boolean
        Dim iRetMetodo As Integer = 0
        Dim wc_dados As String = ""
        Dim dsCupomAux = New DataSet()

        ' The columns below are read back by name later in this module, so a renamed column breaks
        ' the XML. preparar_tag_produto reads codigo, descricao, ncm, unidade, qtd, qtd_c,
        ' vlbruto_c, desconto, desconto_c, descontototal_c, vltotal_c and cod_regimeentrada. The
        ' payment step reads formas.valor and formas.descricao, and totalization reads
        ' fecha.valoribpt.
        criar_tabela("itens", dsCupomAux, True)
        criar_tabela("formas", dsCupomAux, True)
        criar_tabela("fecha", dsCupomAux, True)


        ' Numeric columns have string twins ending in _c. The numeric ones drive the tests and
        ' sums in this module, while the _c strings are copied verbatim into the XML tags, so a
        ' row needs both filled consistently.
        dsCupomAux.Tables("itens").Columns.Add("codigo", GetType(String))
        dsCupomAux.Tables("itens").Columns.Add("descricao", GetType(String))
        dsCupomAux.Tables("itens").Columns.Add("aliquota", GetType(String))
        dsCupomAux.Tables("itens").Columns.Add("qtd", GetType(Integer))
        dsCupomAux.Tables("itens").Columns.Add("vlbruto", GetType(Single))
        dsCupomAux.Tables("itens").Columns.Add("desconto", GetType(Single))
        dsCupomAux.Tables("itens").Columns.Add("vlliquido", GetType(Single))
        dsCupomAux.Tables("itens").Columns.Add("vltotal", GetType(Single))
        dsCupomAux.Tables("itens").Columns.Add("qtd_c", GetType(String))
        dsCupomAux.Tables("itens").Columns.Add("vlbruto_c", GetType(String))
        dsCupomAux.Tables("itens").Columns.Add("desconto_c", GetType(String))
        dsCupomAux.Tables("itens").Columns.Add("vlliquido_c", GetType(String))
        dsCupomAux.Tables("itens").Columns.Add("vltotal_c", GetType(String))
        dsCupomAux.Tables("itens").Columns.Add("ncm", GetType(String))
        dsCupomAux.Tables("itens").Columns.Add("unidade", GetType(String))
        dsCupomAux.Tables("itens").Columns.Add("cod_regimeentrada", GetType(Integer))
        dsCupomAux.Tables("itens").Columns.Add("descontototal", GetType(Single))
        dsCupomAux.Tables("itens").Columns.Add("descontototal_c", GetType(String))

        dsCupomAux.Tables("formas").Columns.Add("descricao", GetType(String))
        dsCupomAux.Tables("formas").Columns.Add("valor", GetType(Single))
        dsCupomAux.Tables("formas").Columns.Add("parcelas", GetType(Integer))
        dsCupomAux.Tables("formas").Columns.Add("mensagem", GetType(String))
        dsCupomAux.Tables("formas").Columns.Add("valor_c", GetType(String))
        dsCupomAux.Tables("formas").Columns.Add("parcelas_c", GetType(String))
        dsCupomAux.Tables("formas").Columns.Add("codigoforma", GetType(String))

        ' fecha holds only string columns. The valoribpt of its first row is sent verbatim as the
        ' vCFeLei12741 total, so the table must have at least one row.
        dsCupomAux.Tables("fecha").Columns.Add("forma", GetType(String))
        dsCupomAux.Tables("fecha").Columns.Add("desconto", GetType(String))
        dsCupomAux.Tables("fecha").Columns.Add("total", GetType(String))
        dsCupomAux.Tables("fecha").Columns.Add("ibpt", GetType(String))
        dsCupomAux.Tables("fecha").Columns.Add("valoribpt", GetType(String))

        '------------------------------------------------------------------
        'carrega os dataset para o impressao
        OutrasFuncoes.carregar_dsECF(dsCupom, dsCupomAux)

        Dim j As Integer
        Dim k As Integer
        ' wn_total is a Single, so the sum of several payment values builds up in single precision
        ' before it is formatted.
        Dim wn_total As Single = 0
        Dim wc_total As String = ""
        Dim wc_forma As String = ""

        ' The copy into dsCupomAux runs before this Try, so an exception there reaches the caller
        ' instead of being reported and turned into False. Anything that throws from here on goes
        ' through the Catch, such as Rows(0) on an empty cupom_cabec or fecha table.
        Try
            ' Stays empty, and is passed that way, when cpf is null or empty, when its length does
            ' not fit the person type, or when wn_fabricante is neither 2 nor 5.
            Dim codAtivacao As String = ""

            If Not IsDBNull(stCupomFiscal.cpf) Then
                If stCupomFiscal.cpf <> "" Then
                    ' When pessoa is 1, only a 14-character value is accepted (the cpf case). For
                    ' any other pessoa value, only an 18-character value is accepted (the cnpj
                    ' case).
                    If stCupomFiscal.pessoa = 1 Then
                        If Len(stCupomFiscal.cpf) = 14 Then 'cpf
                            ' For wn_fabricante 2 the text is passed as stored. For 5 only the
                            ' digit runs are kept: 123.456.789-01 takes characters 1-3, 5-7, 9-11
                            ' and 13-14, giving 12345678901.
                            Select Case wn_fabricante
                                Case 2
                                    codAtivacao = stCupomFiscal.cpf
                                Case 5
                                    codAtivacao = Mid(stCupomFiscal.cpf, 1, 3) & Mid(stCupomFiscal.cpf, 5, 3) & Mid(stCupomFiscal.cpf, 9, 3) & Mid(stCupomFiscal.cpf, 13, 2)
                            End Select
                        End If
                    Else
                        If Len(stCupomFiscal.cpf) = 18 Then 'cnpj
                            Select Case wn_fabricante
                                Case 2
                                    codAtivacao = stCupomFiscal.cpf
                                Case 5
                                    ' For a formatted cnpj, 12.345.678/0001-95 takes characters
                                    ' 1-2, 4-6, 8-10, 12-15 and 17-18, giving 12345678000195.
                                    codAtivacao = Mid(stCupomFiscal.cpf, 1, 2) & Mid(stCupomFiscal.cpf, 4, 3) & Mid(stCupomFiscal.cpf, 8, 3) & Mid(stCupomFiscal.cpf, 12, 4) & Mid(stCupomFiscal.cpf, 17, 2)
                            End Select
                        End If
                    End If
                End If
            End If

            ' Opens the receipt with the document and with the name from the first cupom_cabec
            ' row. A failed open stops here, before any item is sent.
            iRetMetodo = abrir_SAT_Daruma(codAtivacao, dsCupom.Tables("cupom_cabec").Rows(0)("nome"))
            If TrataRetornoDaruma(iRetMetodo) = False Then Return False

            ' Items are sent in row order, one framework call per row. The first rejected item
            ' ends the issue, after the earlier items were already accepted.
            For j = 0 To (dsCupomAux.Tables("itens").Rows.Count - 1)
                With dsCupomAux.Tables("itens").Rows(j)
                    wc_dados = preparar_tag_produto(dsCupomAux.Tables("itens"), j)
                    iRetMetodo = DeclaraDarumaFrameWork.aCFeVender_SAT_Daruma(wc_dados)
                    If TrataRetornoDaruma(iRetMetodo) = False Then Return False
                End With
            Next

            ' Totalization carries only the vCFeLei12741 value, taken unchanged from fecha. No
            ' discount or surcharge on the total is sent here.
            iRetMetodo = DeclaraDarumaFrameWork.aCFeTotalizar_SAT_Daruma("<total><vCFeLei12741>" & dsCupomAux.Tables("fecha").Rows(0)("valoribpt") & "</vCFeLei12741></total>")
            If TrataRetornoDaruma(iRetMetodo) = False Then Return False

            wc_forma = ""
            wn_total = 0
            wc_total = ""

            ' Exactly one payment row is sent under its own trimmed description and value. Two or
            ' more rows are merged into one OUTROS payment with the summed value, e.g. 30.00 and
            ' 20.50 give OUTROS with 50.5. With no rows the Else branch also runs and sends OUTROS
            ' with 0.
            If dsCupomAux.Tables("formas").Rows.Count = 1 Then
                With dsCupomAux.Tables("formas").Rows(0)
                    wn_total = .Item("valor")
                    wc_forma = Trim(.Item("descricao"))
                End With
            Else
                wc_forma = "OUTROS"
                For k = 0 To dsCupomAux.Tables("formas").Rows.Count - 1
                    With dsCupomAux.Tables("formas").Rows(k)
                        wn_total = wn_total + .Item("valor")
                    End With
                Next


            End If
            wc_total = decimal_para_string(wn_total)

            ' Only one payment call is made per receipt, and its third argument is a literal empty
            ' string.
            iRetMetodo = DeclaraDarumaFrameWork.aCFEfetuarPagamento_SAT_Daruma(wc_forma, wc_total, "")
            If TrataRetornoDaruma(iRetMetodo) = False Then Return False

            ' Closes the receipt with an empty first argument and the store's obsSAT text. Only
            ' when this returns 1 does the function report success.
            iRetMetodo = DeclaraDarumaFrameWork.tCFEncerrar_SAT_Daruma("", stLoja.obsSAT)
            If TrataRetornoDaruma(iRetMetodo) = False Then Return False

        Catch ex As Exception
            ' Any exception in the Try is passed to erro_comum with its description and ends in
            ' False, the same as a failing return code.
            erro_comum(Err.Description)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Returns the framework code of the last call made, which is 1 when the receipt is open. On
    ''' -130 it cancels once and, only if the cancel returns 1, retries the open once. If the cancel
    ''' fails, the cancel's code is returned, and any other failure from the first open is returned
    ''' unchanged. The caller's TrataRetornoDaruma then reports whichever step failed.
    ''' </summary>
    Function abrir_SAT_Daruma(ByVal wc_CPF As String, ByVal wc_nome As String) As Integer
        Dim iRetMetodo As Integer = 0

        iRetMetodo = DeclaraDarumaFrameWork.aCFAbrir_SAT_Daruma(wc_CPF, wc_nome, "")
        'Se não foi possível abrir - tente cancelar um possível Cupom aberto
        If iRetMetodo <> 1 Then
            If iRetMetodo = -130 Then ' Já existe um CF-e aberto 
                ' There is no loop, so a second -130 from the retried open goes back to the caller
                ' as is.
                iRetMetodo = DeclaraDarumaFrameWork.tCFeCancelar_SAT_Daruma()
                If iRetMetodo = 1 Then
                    iRetMetodo = DeclaraDarumaFrameWork.aCFAbrir_SAT_Daruma(wc_CPF, wc_nome, "")
                End If
            End If
        End If

        Return iRetMetodo

    End Function

    ''' <summary>
    ''' Builds the prod and imposto XML for row wn_l of tbProduto as a single string with no
    ''' enclosing element, for aCFeVender_SAT_Daruma. Tax codes and rates come from stLoja, not from
    ''' the row; the row only decides between the normal set and the ST set.
    ''' </summary>
    Function preparar_tag_produto(ByVal tbProduto As DataTable, ByVal wn_l As Integer) As String
        Dim str_xml As String = ""
        Dim xCFOP As String
        Dim xorig_csosn_cst_icms As String
        Dim xIcms_Aliquota As String
        Dim xorig_cst_pis As String
        Dim xaliquotaPIS As String
        Dim xorig_cst_cofins As String
        Dim xaliquotaCOFINS As String
        Dim xTipoEntrada As Boolean = False

        ' cod_regimeentrada 1 always takes the normal set. Any other value takes the ST set unless
        ' cfopST is empty, in which case it falls back to the normal set. Example:
        ' cod_regimeentrada 2 with a non-empty cfopST uses cfopST, icms_cstST and the ST rates.
        If tbProduto.Rows(wn_l).Item("cod_regimeentrada") = 1 Then
            xTipoEntrada = True
        Else
            If stLoja.cfopST = "" Then xTipoEntrada = True

        End If

        If xTipoEntrada = True Then
            xCFOP = stLoja.cfop
            xorig_csosn_cst_icms = stLoja.icms_cst.ToString
            'xAliquota ICMS
            xIcms_Aliquota = decimal_para_string(stLoja.icms_aliquota)
            'CST pis e cofins
            xorig_cst_pis = stLoja.pis_cst.ToString
            ' PIS and COFINS rates use a different formatter from the ICMS rate. They are written
            ' only in the branch where regime_tributario is not S.
            xaliquotaPIS = decimal_para_string_4decimaisDIV100(stLoja.pis_aliquota)
            xorig_cst_cofins = stLoja.cofins_cst.ToString
            xaliquotaCOFINS = decimal_para_string_4decimaisDIV100(stLoja.cofins_aliquota)
        Else
            xCFOP = stLoja.cfopST
            xorig_csosn_cst_icms = stLoja.icms_cstST.ToString
            'xAliquota ICMS
            xIcms_Aliquota = decimal_para_string(stLoja.icms_aliquotaST)
            'CST pis e cofins
            xorig_cst_pis = stLoja.pis_cstST.ToString
            xaliquotaPIS = decimal_para_string_4decimaisDIV100(stLoja.pis_aliquotaST)
            xorig_cst_cofins = stLoja.cofins_cstST.ToString
            xaliquotaCOFINS = decimal_para_string_4decimaisDIV100(stLoja.cofins_aliquotaST)
        End If


        ' Only codigo, descricao and unidade pass through SecurityElement.Escape, which replaces
        ' &, <, >, quotes and apostrophes with entities. ncm, CFOP and the _c values are
        ' concatenated as they are.
        With tbProduto.Rows(wn_l)
            'tag principal
            str_xml = str_xml & "<prod>"
            str_xml = str_xml & "<cProd>" & System.Security.SecurityElement.Escape(.Item("codigo").ToString) & "</cProd>"
            str_xml = str_xml & "<xProd>" & System.Security.SecurityElement.Escape(.Item("descricao").ToString) & "</xProd>"
            str_xml = str_xml & "<NCM>" & .Item("ncm") & "</NCM>"
            str_xml = str_xml & "<CFOP>" & xCFOP & "</CFOP>"
            str_xml = str_xml & "<uCom>" & System.Security.SecurityElement.Escape(.Item("unidade").ToString) & "</uCom>"
            str_xml = str_xml & "<qCom>" & .Item("qtd_c") & "</qCom>"
            str_xml = str_xml & "<vUnCom>" & .Item("vlbruto_c") & "</vUnCom>"
            ' vDesc is written only for a non-zero desconto. With qtd 1 the row's desconto_c is
            ' used; with any other qtd, such as 3, descontototal_c is sent instead, so discounted
            ' rows need both strings filled.
            If (.Item("desconto") <> 0) Then
                If (.Item("qtd") = 1) Then
                    str_xml = str_xml & "<vDesc>" & .Item("desconto_c") & "</vDesc>"
                Else
                    str_xml = str_xml & "<vDesc>" & .Item("descontototal_c") & "</vDesc>"
                End If
            End If

            str_xml = str_xml & "</prod>"
            str_xml = str_xml & "<imposto>"

            ' regime_tributario S writes ICMSSN102 with the CSOSN code, adding pICMS only for a
            ' non-zero rate, and PIS and COFINS carry only their CST. Any other value writes
            ' ICMS00 with pICMS always present, plus PISAliq and COFINSAliq, which add a base vBC
            ' and a rate.
            If stLoja.regime_tributario = "S" Then
                str_xml = str_xml & "<ICMS>" & "<ICMSSN102>"
                ' Orig is fixed at 0 in both branches, whatever the row holds.
                str_xml = str_xml & "<Orig>0</Orig>"
                str_xml = str_xml & "<CSOSN>" & xorig_csosn_cst_icms & "</CSOSN>" 'Pode ser "102" ou o correto
                ' This test reads the same rate, normal or ST, that xIcms_Aliquota came from.
                If If(xTipoEntrada, stLoja.icms_aliquota, stLoja.icms_aliquotaST) <> 0 Then
                    str_xml = str_xml & "<pICMS>" & xIcms_Aliquota & "</pICMS>"
                End If

                str_xml = str_xml & "</ICMSSN102>" & "</ICMS>"

                str_xml = str_xml & "<PIS>"
                str_xml = str_xml & "<PISSN>"
                str_xml = str_xml & "<CST>" & xorig_cst_pis & "</CST>"
                str_xml = str_xml & "</PISSN>"
                str_xml = str_xml & "</PIS>"

                str_xml = str_xml & "<COFINS>"
                str_xml = str_xml & "<COFINSSN>"
                str_xml = str_xml & "<CST>" & xorig_cst_cofins & "</CST>"
                str_xml = str_xml & "</COFINSSN>"
                str_xml = str_xml & "</COFINS>"
            Else
                str_xml = str_xml & "<ICMS>" & "<ICMS00>"
                str_xml = str_xml & "<Orig>0</Orig>"
                str_xml = str_xml & "<CST>" & xorig_csosn_cst_icms & "</CST>"
                str_xml = str_xml & "<pICMS>" & xIcms_Aliquota & "</pICMS>" ' Alíquota do ICMS
                str_xml = str_xml & "</ICMS00>" & "</ICMS>"

                str_xml = str_xml & "<PIS>" & "<PISAliq>"
                str_xml = str_xml & "<CST>" & xorig_cst_pis & "</CST>"
                ' The base vBC for PIS, and again for COFINS, is the row's vltotal_c string, so
                ' both taxes share the same base.
                str_xml = str_xml & "<vBC>" & .Item("vltotal_c") & "</vBC>"
                str_xml = str_xml & "<pPIS>" & xaliquotaPIS & "</pPIS>"
                str_xml = str_xml & "</PISAliq>" & "</PIS>"

                str_xml = str_xml & "<COFINS>" & "<COFINSAliq>"
                str_xml = str_xml & "<CST>" & xorig_cst_cofins & "</CST>"
                str_xml = str_xml & "<vBC>" & .Item("vltotal_c") & "</vBC>"
                str_xml = str_xml & "<pCOFINS>" & xaliquotaCOFINS & "</pCOFINS>"
                str_xml = str_xml & "</COFINSAliq>" & "</COFINS>"
            End If
            str_xml = str_xml & "</imposto>"

        End With
        Return str_xml

    End Function

    ''' <summary>
    ''' Maps a framework return code to success, and only 1 gives True. Every other value, listed
    ''' below or not, is passed to Rotinas.erro_comum with the code in brackets and yields False.
    ''' Callers in this module therefore test only the Boolean and never report the code themselves.
    ''' </summary>
    Function TrataRetornoDaruma(ByVal iRetMetodo As Integer) As Boolean
        Dim iRetorno As Boolean = False

        Select Case iRetMetodo
            Case 1
                iRetorno = True
            Case 0
                'Não executado/ Tag inválida/ Não foi possível comunicar com impressora
                Rotinas.erro_comum("[0] - Método não executado/ Tag inválida/ Não foi possível comunicar com impressora")
            Case -6
                'TimeOut erro de comunicação com o SAT
                Rotinas.erro_comum("[-6] - TimeOut, erro de comunicação com o SAT")
            Case -7
                'Erro ao abrir comunicação com o SAT 
                Rotinas.erro_comum("[-7] - Erro ao abrir comunicação com o SAT")
            Case -40
                'Tag XML inválida
                Rotinas.erro_comum("[-40] - Tag XML inválida")
            Case -50
                'Impressora off-Line
                Rotinas.erro_comum("[-50] - Impressora off-Line")
            Case -51
                'Impressora sem papel 
                Rotinas.erro_comum("[-51] - Impressora sem papel")
            Case -99
                'Parâmetro inválido ou ponteiro nulo de parâmetro
                Rotinas.erro_comum("[-99] - Parâmetro inválido ou ponteiro nulo de parâmetro")
            Case -120
                'Encontrada tag inválida 
                Rotinas.erro_comum("[-120] - Encontrada tag inválida")
            Case -121
                'Estrutura Invalida 
                Rotinas.erro_comum("[-121] - Estrutura Invalida")
            Case -122
                'Tag obrigatória não foi informada 
                Rotinas.erro_comum("[-122] - Tag obrigatória não foi informada")
            Case -123
                'Tag obrigatória não tem valor preenchido 
                Rotinas.erro_comum("[-123] - Tag obrigatória não tem valor preenchido")
            Case -130
                'CFe já aberto 
                Rotinas.erro_comum("[-130] - CFe já aberto")
            Case -131
                'CFe não aberto 
                Rotinas.erro_comum("[-131] - CFe não aberto")
            Case -132
                'CFe não em fase de venda 
                Rotinas.erro_comum("[-132] - CFe não em fase de venda")
            Case -133
                'CFe não em fase de totalização 
                Rotinas.erro_comum("[-133] - CFe não em fase de totalização")
            Case -134
                'CFe não em fase de pagamento 
                Rotinas.erro_comum("[-134] - CFe não em fase de pagamento")
            Case -135
                'CFe não em fase de encerramento 
                Rotinas.erro_comum("[-135] - CFe não em fase de encerramento")
            Case -136
                'CFe em estado inválido para operação
                Rotinas.erro_comum("[-136] - CFe em estado inválido para operação")
            Case -140
                'Biblioteca auxiliar SAT.dll não foi encontrada/carregada 
                Rotinas.erro_comum("[-140] - Biblioteca auxiliar SAT.dll não foi encontrada/carregada")
            Case -141
                'Impressora inválida (modelo deve ser DR700 ou versão incompativel)
                Rotinas.erro_comum("[-141] - Impressora inválida (modelo deve ser DR700 ou versão incompativel)")
            Case -142
                'Resposta Incompleta do SAT 
                Rotinas.erro_comum("[-142] - Resposta Incompleta do SAT")
            Case 1084
                'Formato do Certificado Inválido 
                Rotinas.erro_comum("[1084] - Formato do Certificado Inválido")
            Case 1085
                'Assinatura do Aplicativo Comercial não confere 
                Rotinas.erro_comum("[1085] - Assinatura do Aplicativo Comercial não confere")
            Case 1218
                'CF-e-SAT Já está cancelado  
                Rotinas.erro_comum("[1218] - CF-e-SAT Já está cancelado")
            Case 1412
                'CFe de cancelamento não corresponde a um CFe emitido nos 30 minutos anteriores ao pedido de cancelamento
                Rotinas.erro_comum("[1412] - CFe de cancelamento não corresponde a um CFe emitido nos 30 minutos anteriores ao pedido de cancelamento")
            Case 1999
                'Erro desconhecido 
                Rotinas.erro_comum("[1999] - Erro desconhecido")
            Case 6001
                'Código de ativação inválido
                Rotinas.erro_comum("[6001] - Código de ativação inválido")
            Case 6002
                'SAT ainda não ativado
                Rotinas.erro_comum("[6002] - SAT ainda não ativado")
            Case 6003
                'SAT não vinculado ao AC
                Rotinas.erro_comum("[6003] - SAT não vinculado ao AC")
            Case 6004
                'Vinculação do AC não confere
                Rotinas.erro_comum("[6004] - Vinculação do AC não confere")
            Case 6005
                'Tamanho do CFe superior a 1500KB
                Rotinas.erro_comum("[6005] - Tamanho do CFe superior a 1500KB")
            Case 6006
                'SAT bloqueado pelo contribuinte
                Rotinas.erro_comum("[6006] - SAT bloqueado pelo contribuinte")
            Case 6007
                'SAT bloqueado pela SEFAZ
                Rotinas.erro_comum("[6007] - SAT bloqueado pela SEFAZ")
            Case 6008
                'SAT bloqueado por falta de comunicação
                Rotinas.erro_comum("[6008] - SAT bloqueado por falta de comunicação")
            Case 6009
                'SAT bloqueado, código de ativação incorreto
                Rotinas.erro_comum("[6009] - SAT bloqueado, código de ativação incorreto")
            Case 6010
                'Erro de validação do conteúdo
                Rotinas.erro_comum("[6010] - Erro de validação do conteúdo")
            Case 6098
                'SAT em processamento. Tente novamente
                Rotinas.erro_comum("[6098] - SAT em processamento. Tente novamente")
            Case 6099
                'Erro desconhecido
                Rotinas.erro_comum("[6099] - Erro desconhecido")
            Case 7001
                'Código de ativação inválido
                Rotinas.erro_comum("[7001] - Código de ativação inválido")
            Case 7002
                'Cupom Inválido
                Rotinas.erro_comum("[7002] - Cupom Inválido")
            Case 7003
                'SAT bloqueado pelo contribuinte
                Rotinas.erro_comum("[7003] - SAT bloqueado pelo contribuinte")
            Case 7004
                'SAT bloqueado pela SEFAZ
                Rotinas.erro_comum("[7004] - SAT bloqueado pela SEFAZ")
            Case 7005
                'SAT bloqueado por falta de comunicação
                Rotinas.erro_comum("[7005] - SAT bloqueado por falta de comunicação")
            Case 7006
                'SAT bloqueado, código de ativação incorreto
                Rotinas.erro_comum("[7006] - SAT bloqueado, código de ativação incorreto")
            Case 7007
                'Erro de validação do conteúdo
                Rotinas.erro_comum("[7007] - Erro de validação do conteúdo")
            Case 7098
                'SAT em processamento. Tente novamente
                Rotinas.erro_comum("[7098] - SAT em processamento. Tente novamente")
            Case 7099
                'Erro desconhecido
                Rotinas.erro_comum("[7099] - Erro desconhecido")
            Case 8098
                'SAT em processamento. Tente novamente
                Rotinas.erro_comum("[8098] - SAT em processamento. Tente novamente")
            Case 8099
                'Erro desconhecido
                Rotinas.erro_comum("[8099] - Erro desconhecido")
            Case 10001
                'Código de ativação inválido
                Rotinas.erro_comum("[10001] - Código de ativação inválido")
            Case 10098
                'SAT em processamento. Tente novamente
                Rotinas.erro_comum("[10098] - SAT em processamento. Tente novamente")
            Case 10099
                'Erro desconhecido
                Rotinas.erro_comum("[10099] - Erro desconhecido")
            Case 13001
                'Código de ativação inválido 
                Rotinas.erro_comum("[13001] - Código de ativação inválido")
            Case 13002
                'Erro de comunicação com a SEFAZ
                Rotinas.erro_comum("[13002] - Erro de comunicação com a SEFAZ")
            Case 13003
                'Assinatura fora do padrão informado
                Rotinas.erro_comum("[13003] - Assinatura fora do padrão informado")
            Case 13098
                'SAT em processamento. Tente novamente
                Rotinas.erro_comum("[13098] - SAT em processamento. Tente novamente")
            Case 13099
                'Erro desconhecido
                Rotinas.erro_comum("[13099] - Erro desconhecido")
            ' An unlisted code such as -200 produces "[(-200)] - Número de Erro não
            ' identificado..." and still returns False.
            Case Else
                'Outros erros (SAT fora de fase de Venda, fase de Pagamento...)
                Rotinas.erro_comum("[(" + iRetMetodo.ToString + ")] - Número de Erro não identificado. Consulte a Especificação de Requisitos SAT vigente.")
        End Select


        Return iRetorno

    End Function

#End Region

End Module
End Namespace
