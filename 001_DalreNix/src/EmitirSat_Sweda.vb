' Builds the XML for a sale receipt from the sale data, sends it to the SAT device, and handles
' the reply: saving the returned XML, recording the last receipt and printing.
' emitirCupomSAT_completo_Sweda first copies the sale DataSet into helper tables. It then joins
' three pieces in order: preparar_tag_inicio opens CFe/infCFe, preparar_tag_produto adds one det
' block per item, and preparar_tag_final closes both. A successful reply goes to
' sweda_grava_imprime_atualiza, which decodes, saves and prints it. Device settings and
' last-receipt data sit in stSweda and in parametros_sweda.xml in the current directory;
' atualiza_variaveis_sweda reads that file and sweda_parametros_ultimocupom writes it.
Imports DalreNix.DeclaraSweda
Namespace DalreNix
Module EmitirSAT_Sweda

    ''' <summary>
    ''' Module-level buffer for the XML being built. It is cleared at the start of each emission
    ''' and, in test mode, may be replaced by the edited text from the preview dialog.
    ''' </summary>
    Dim str_Parametro As String = ""

    ''' <summary>
    ''' Returns True once the device has accepted the sale, even if saving or printing the reply
    ''' later fails. It returns False on a rejected reply, on a cancelled test preview, or on any
    ''' exception while the XML is built or sent. It reads stCupomFiscal and stSweda, so
    ''' atualiza_variaveis_sweda must already have filled stSweda.
    ''' </summary>
    Public Function emitirCupomSAT_completo_Sweda(dsCupom As DataSet, wl_teste As Boolean) As Boolean

        Dim strRetornoSAT As String = ""
        Dim c_stringqrcode As String = ""

        ' Supplies the session number passed with each send; Random.Next(999999) yields a value
        ' from 0 to 999998.
        Dim rand As New Random

        str_Parametro = ""

        'Carrega a descrição abaixo para poder preparar as tags do XML
        Dim dsECFAux As New DataSet
        ' Three helper tables: one row per item, one row per payment form, and the closing data.
        ' carregar_dsECF fills them from dsCupom after the columns below are declared.
        criar_tabela("itens", dsECFAux, True)
        criar_tabela("formas", dsECFAux, True)
        criar_tabela("fecha", dsECFAux, True)

        'CADA TABELA tBITENS, tbFORMAS, tbFECHA terá uma Colunas->TIpo 
        'String -> Colunas craidas
        dsECFAux.Tables("itens").Columns.Add("codigo", GetType(String))
        dsECFAux.Tables("itens").Columns.Add("descricao", GetType(String))
        dsECFAux.Tables("itens").Columns.Add("aliquota", GetType(String))
        dsECFAux.Tables("itens").Columns.Add("qtd", GetType(Integer))
        dsECFAux.Tables("itens").Columns.Add("vlbruto", GetType(Single))
        dsECFAux.Tables("itens").Columns.Add("desconto", GetType(Single))
        'vlbruto - desconto
        dsECFAux.Tables("itens").Columns.Add("vlliquido", GetType(Single))
        dsECFAux.Tables("itens").Columns.Add("vltotal", GetType(Single))
        ' The columns ending in _c are string versions of the numeric columns; the tag builders
        ' copy them into the XML exactly as stored.
        dsECFAux.Tables("itens").Columns.Add("qtd_c", GetType(String))
        dsECFAux.Tables("itens").Columns.Add("vlbruto_c", GetType(String))
        dsECFAux.Tables("itens").Columns.Add("desconto_c", GetType(String))
        'vlbruto - desconto
        dsECFAux.Tables("itens").Columns.Add("vlliquido_c", GetType(String))
        dsECFAux.Tables("itens").Columns.Add("vltotal_c", GetType(String))
        dsECFAux.Tables("itens").Columns.Add("ncm", GetType(String))
        dsECFAux.Tables("itens").Columns.Add("unidade", GetType(String))
        dsECFAux.Tables("itens").Columns.Add("cod_regimeentrada", GetType(Integer))
        dsECFAux.Tables("itens").Columns.Add("descontototal", GetType(Single))
        dsECFAux.Tables("itens").Columns.Add("descontototal_c", GetType(String))

        ' Each payment row needs codigoforma and valor_c, which become the cMP and vMP tags in
        ' preparar_tag_final.
        dsECFAux.Tables("formas").Columns.Add("descricao", GetType(String))
        dsECFAux.Tables("formas").Columns.Add("valor", GetType(Single))
        dsECFAux.Tables("formas").Columns.Add("parcelas", GetType(Integer))
        dsECFAux.Tables("formas").Columns.Add("mensagem", GetType(String))
        dsECFAux.Tables("formas").Columns.Add("valor_c", GetType(String))
        dsECFAux.Tables("formas").Columns.Add("parcelas_c", GetType(String))
        dsECFAux.Tables("formas").Columns.Add("codigoforma", GetType(String))

        '2-Como apenas têm também uma Coluna (do mesmo modo que as tb ITENS-FORMAS-FECHA têm mais)
        'a tabela FECHA, preenchemos ela com os dados que precisamos para fechar     
        'o SAT.
        'id , desconto , total , ibpt , valoribpt
        '1 , 12		 , 20.00 , 5.48	, 0.43	
        'Grava a 1ª Coldesconto ,Cria a 1ª Coltotal e Grava mais 3 Cols(desconto, ibpt, valoribpt)
        dsECFAux.Tables("fecha").Columns.Add("forma", GetType(String))
        ' Row 0 of this table must exist: its valoribpt feeds the IBPT total tag, and its ibpt is
        ' passed on for Windows printing.
        dsECFAux.Tables("fecha").Columns.Add("desconto", GetType(String))
        dsECFAux.Tables("fecha").Columns.Add("total", GetType(String))
        dsECFAux.Tables("fecha").Columns.Add("ibpt", GetType(String))
        dsECFAux.Tables("fecha").Columns.Add("valoribpt", GetType(String))

        ' 3-Carrega os dados do DATASET DsCupom (gerado após a venda) para o DsECFAUX
        ' pois agora iremos preparar as tags que alimentarão o XML
        OutrasFuncoes.carregar_dsECF(dsCupom, dsECFAux)

        ' From here every step is inside the Try, so a missing row or a bad cast ends the sale
        ' with erro_comum and False.
        Dim n_i, n_n As Integer
        Dim c_strvltotal, c_cpfusuario, c_nomeusuario As String
        Dim f_vltotal As Single = 0
        Dim ParDesc, ParValor As String
        Dim c_strvalorcupom As String = ""
        Dim c_strdescontoacrescimocupom As String = ""

        Try

            'Carrega as informações com os dados obrigatórios (cnfc, numerocaixa, signac, cnpjvelmerex, cpfcnpj do cliente)
            c_cpfusuario = ""
            ' The document is used only if it has the masked length for the person type; any other
            ' length leaves c_cpfusuario empty, so no CPF/CNPJ tag is written.
            If Not IsDBNull(stCupomFiscal.cpf) Then
                If stCupomFiscal.cpf <> "" Then
                    'SE PESSOA=1
                    If stCupomFiscal.pessoa = 1 Then
                        If Len(stCupomFiscal.cpf) = 14 Then
                            ' Removes the mask from a CPF. For example, "123.456.789-01" gives
                            ' "123" & "456" & "789" & "01" = "12345678901".
                            c_cpfusuario = Mid(stCupomFiscal.cpf, 1, 3) & Mid(stCupomFiscal.cpf, 5, 3) & Mid(stCupomFiscal.cpf, 9, 3) & Mid(stCupomFiscal.cpf, 13, 2)
                        End If
                    Else
                        If Len(stCupomFiscal.cpf) = 18 Then
                            ' Removes the mask from a CNPJ. For example, "12.345.678/0001-90"
                            ' gives "12" & "345" & "678" & "0001" & "90" = "12345678000190".
                            c_cpfusuario = Mid(stCupomFiscal.cpf, 1, 2) & Mid(stCupomFiscal.cpf, 4, 3) & Mid(stCupomFiscal.cpf, 8, 3) & Mid(stCupomFiscal.cpf, 12, 4) & Mid(stCupomFiscal.cpf, 17, 2)
                        End If
                    End If
                End If
            End If

            'Pega a primeira parte da TAG, a inicial, sem itens, formas de pagamento, etc...
            str_Parametro = preparar_tag_inicio(stCupomFiscal.pessoa, c_cpfusuario, dsCupom.Tables("cupom_cabec").Rows(0).Item("nome"))

            ' Começa criando as tags de itens!                 
            For n_i = 0 To dsECFAux.Tables("itens").Rows.Count - 1

                ' Items are numbered by their row order, because preparar_tag_produto turns the
                ' row index into nItem.
                With dsECFAux.Tables("itens").Rows(n_i)

                    'Pega as tags filhas da tbTAG_Produto
                    str_Parametro = str_Parametro + preparar_tag_produto(dsECFAux.Tables("itens"), n_i)

                End With

            Next

            'Cria as parceladas
            f_vltotal = 0
            c_strvltotal = ""

            'VERIFICAR SE JÁ EXISTE TOTAL QUE ENTRARÁ NA INFORMAÇÃO DO XML (dSECFAux.VLTOTAL)
            If dsECFAux.Tables("formas").Rows.Count = 1 Then
                ' With a single payment row, its value is the receipt total. With several rows the
                ' values are summed; with none, the total stays 0.
                With dsECFAux.Tables("formas").Rows(0)
                    f_vltotal = .Item("valor")
                End With
            Else
                'Totaliza em F_VLTOTAL
                For n_n = 0 To dsECFAux.Tables("formas").Rows.Count - 1

                    ' For example, payments of 12.50 and 7.50 give f_vltotal = 20.00. This total
                    ' is written into the XML only when there are no payment rows.
                    With dsECFAux.Tables("formas").Rows(n_n)
                        f_vltotal = f_vltotal + .Item("valor")
                    End With

                Next
            End If

            ' preparar_tag_final uses this string only for the fallback "other" payment when no
            ' payment rows exist.
            c_strvltotal = decimal_para_string(f_vltotal)

            '1- Total do Cupom e os códigos das formas de pagamento.
            str_Parametro += preparar_tag_final(dsECFAux.Tables("formas"), c_strvltotal, dsECFAux.Tables("fecha").Rows(0).Item("valoribpt"))

            ' Test mode shows the built XML in a dialog. If the user asks to resend, the possibly
            ' edited text in xmlcupomteste replaces the built XML; otherwise the method returns
            ' False and nothing is sent to the device.
            If wl_teste = True Then

                stCupomFiscal.xmlcupomteste = str_Parametro
                stCupomFiscal.xmlcupomtestereinviar = False
                frmXMLCupomTeste.ShowDialog()
                If stCupomFiscal.xmlcupomtestereinviar = True Then
                    str_Parametro = stCupomFiscal.xmlcupomteste
                Else
                    Return False
                End If

            End If


            'Envia dados para o SAT Sweda
            strRetornoSAT = System.Runtime.InteropServices.Marshal.PtrToStringAnsi(EnviarDadosVenda(rand.Next(999999), stSweda.codigoativacao, str_Parametro))

            'Trata retorno do SAT ou Nao(ERRO)
            If TrataRetornoSweda(strRetornoSAT) = False Then Return False

            ' Reached only after TrataRetornoSweda accepted the reply. The reply is the ANSI
            ' string read from the pointer that EnviarDadosVenda returns, called with the session
            ' number, the activation code and the XML.
            Dim c_impostoibpt As String

            c_impostoibpt = Trim(dsECFAux.Tables("fecha").Rows(0).Item("ibpt").ToString)

            ' The sale is already registered on the device at this point, so errors while saving
            ' or printing are ignored here and the method still returns True. The Boolean result
            ' is also discarded.
            Try
                sweda_grava_imprime_atualiza(strRetornoSAT, "V", c_impostoibpt)
            Catch ex As Exception

            End Try

        Catch ex As Exception
            ' Err.Description holds the message of the exception caught here.
            erro_comum(Err.Description)
            Return False

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Builds the XML declaration, opens CFe and infCFe, and writes the complete ide, emit and dest
    ''' groups. infCFe stays open for the item and closing fragments. The buyer name is escaped for
    ''' XML; a blank name or document leaves dest empty, but the dest tag is still written.
    ''' </summary>
    Function preparar_tag_inicio(wn_pessoa As Integer, wc_cpfcnpj As String, wc_nomecliente As String) As String

        Dim c_str As String = ""

        wc_nomecliente = Trim(wc_nomecliente)
        wc_cpfcnpj = Trim(wc_cpfcnpj)
        'tag SAT.infCFe.versaoDadosEnt
        c_str += "<?xml version=" + Chr(34) + "1.0" + Chr(34) + " encoding=" + Chr(34) + "UTF-8" + Chr(34) + "?>"
        c_str += "<CFe>"
        c_str += "<infCFe versaoDadosEnt=" + Chr(34) + "0.07" + Chr(34) + ">"

        'tag SAT.infCFe.inde
        c_str += "<ide>"
        'tag SAT.infCFe.ide.CNPJ
        c_str += "<CNPJ>" + stSweda.cnpjvelmerex + "</CNPJ>"
        'tag SAT.infCFe.ide.signAC
        c_str += "<signAC>" + stSweda.signac + "</signAC>"
        'Tag numeroCaixa 
        'Utilizado para identificar o PDV entre múltiplos PDV’s.
        c_str += "<numeroCaixa>" + stSweda.numerocaixa + "</numeroCaixa>"

        c_str += "</ide>"

        ' -->SAT.infCFe.emit
        c_str += "<emit>"

        'tag SAT.infCFe.emit.CNPJ
        c_str += "<CNPJ>" + stSweda.cnpjcliente + "</CNPJ>"
        'tag SAT.infCFe.emit.IE
        c_str += "<IE>" + stSweda.iecliente + "</IE>"

        ' These two emit fields are fixed values, whatever the store settings.
        c_str += "<cRegTribISSQN>1</cRegTribISSQN>"
        c_str += "<indRatISSQN>N</indRatISSQN>"

        'fecha a tag emit
        c_str += "</emit>"


        'tag SAT.infCFe.dest
        c_str += "<dest>"

        'tag SAT.infCFe.dest.CNPJ ou tag SAT.infCFe.dest.CPF
        If wc_cpfcnpj <> "" Then
            ' pessoa 1 writes the digits as CPF; any other value writes them as CNPJ. This matches
            ' how the caller chose which mask to remove.
            If wn_pessoa = 1 Then
                c_str += "<CPF>" + wc_cpfcnpj + "</CPF>"
            Else
                c_str += "<CNPJ>" + wc_cpfcnpj + "</CNPJ>"
            End If
        End If

        If wc_nomecliente <> "" Then
            'tag SAT.infCFe.dest.xNome   
            c_str += "<xNome>" + System.Security.SecurityElement.Escape(wc_nomecliente) + "</xNome>"
        End If

        'fecha a tag dest
        c_str += "</dest>"

        Return c_str

    End Function

    ''' <summary>
    ''' Builds one det block for row wn_l of the items table. Tax codes and rates come from stLoja,
    ''' not from the row. The normal or substitution set is chosen per item, and the tax group
    ''' layout depends on the store's tax regime.
    ''' </summary>
    Function preparar_tag_produto(tbProduto As DataTable, wn_l As Integer) As String

        Dim c_str As String = ""
        Dim c_cfop, c_icmscst, c_icmsaliquota, c_pisCST, c_pisaliquota, c_cofinsCST, c_cofinsaliquota As String
        Dim wc_cont As String
        Dim wl_exibe_regimentrada As Boolean = False

        'tag SAT.infCFe.det.imposto
        If tbProduto.Rows(wn_l).Item("cod_regimeentrada") = 1 Then
            ' The normal tax values are used when the item's cod_regimeentrada is 1, or when the
            ' store has no substitution CFOP. Only otherwise are the values ending in ST used.
            wl_exibe_regimentrada = True
        Else
            If stLoja.cfopST = "" Then
                wl_exibe_regimentrada = True
            End If
        End If

        If wl_exibe_regimentrada = True Then

            'CASO NÃO SEJA REGIME DE SUSBSTITUIÇÃO, ENVIA VALORES PARA TRIBUTAÇÃO NORMAL
            c_cfop = stLoja.cfop
            c_icmscst = stLoja.icms_cst.ToString
            c_icmsaliquota = decimal_para_string(stLoja.icms_aliquota)

            'Outros impostos com 4 casas decimais
            c_pisCST = stLoja.pis_cst.ToString
            c_pisaliquota = decimal_para_string_4decimaisDIV100(stLoja.pis_aliquota)

            c_cofinsCST = stLoja.cofins_cst.ToString
            c_cofinsaliquota = decimal_para_string_4decimaisDIV100(stLoja.cofins_aliquota)

        Else

            'CASO SEJA REGIME DE SUSBSTITUIÇÃO, ENVIA VALORES PARA TRIBUTAÇÃO Substituição
            c_cfop = stLoja.cfopST
            c_icmscst = stLoja.icms_cstST.ToString
            c_icmsaliquota = decimal_para_string(stLoja.icms_aliquotaST)

            'Outros impostos com 4 casas decimais
            c_pisCST = stLoja.pis_cstST.ToString
            c_pisaliquota = decimal_para_string_4decimaisDIV100(stLoja.pis_aliquotaST)

            c_cofinsCST = stLoja.cofins_cstST.ToString
            c_cofinsaliquota = decimal_para_string_4decimaisDIV100(stLoja.cofins_aliquotaST)

        End If

        With tbProduto.Rows(wn_l)

            ' nItem starts at 1, so row 0 becomes nItem="1".
            wc_cont = Chr(34) + CStr(wn_l + 1) + Chr(34)
            c_str += "<det nItem=" & wc_cont & ">"
            c_str += "<prod>"

            'tag SAT.infCFe.det.prod.cProd	 ---> CÓDIGO DO PRODUTO
            c_str += "<cProd>" & .Item("codigo") & "</cProd>"
            'tag SAT.infCFe.det.prod.xProd	 ---> DESCRIÇÃO DO PRODUTO
            c_str += "<xProd>" & System.Security.SecurityElement.Escape(.Item("descricao").ToString) & "</xProd>"

            'tag SAT.infCFe.det.prod.NCM
            c_str += "<NCM>" & .Item("ncm") & "</NCM>"

            'tag SAT.infCFe.det.prod.CFOP	
            c_str += "<CFOP>" & c_cfop & "</CFOP>"
            'tag SAT.infCFe.det.prod.uCom	 –-> UNIDADE COMERCIAL 
            c_str += "<uCom>" & .Item("unidade") & "</uCom>"
            'tag SAT.infCFe.det.prod.qCom 	 --> QTDE
            c_str += "<qCom>" & .Item("qtd_c") & "</qCom>"
            'tag SAT.infCFe.det.prod.pUnCom  --> VALOR UNITARIO DO ITEM
            c_str += "<vUnCom>" & .Item("vlbruto_c") & "</vUnCom>"
            'tag SAT.infCFe.det.prod.indRegra
            c_str += "<indRegra>T</indRegra>"

            'tag Desconto
            If .Item("desconto") <> 0 Then
                ' For a single unit, the item discount column is sent. For any other quantity, the
                ' total discount for the line is sent instead. No vDesc tag is written when the
                ' discount is 0.
                If .Item("qtd") = 1 Then
                    'tag de desconto em valor.
                    c_str += "<vDesc>" & .Item("desconto_c") & "</vDesc>"
                Else
                    'tag de desconto em valor.
                    c_str += "<vDesc>" & .Item("descontototal_c") & "</vDesc>"
                End If
            End If

            c_str += "</prod>"

            'abre tag imposto
            c_str += "<imposto>"

            ' "S" selects the Simples Nacional groups (ICMSSN102, PISSN, COFINSSN), which carry
            ' only codes. Any other value selects the normal groups, which carry rates and a tax
            ' base.
            If stLoja.regime_tributario = "S" Then

                'DADOS DO ICMS DO SIMPLES NACIONAL
                c_str += "<ICMS><ICMSSN102>"
                c_str += "<Orig>" + "0" + "</Orig>"

                c_str += "<CSOSN>" + c_icmscst + "</CSOSN>"
                ' pICMS is added only when this rate is not zero.
                If stLoja.icms_aliquota <> 0 Then
                    c_str += "<pICMS>" + c_icmsaliquota + "</pICMS>"
                End If

                c_str += "</ICMSSN102></ICMS>"

                c_str += "<PIS>"
                c_str += "<PISSN>"
                c_str += "<CST>" + c_pisCST + "</CST>"
                c_str += "</PISSN>"
                c_str += "</PIS>"


                c_str += "<COFINS>"
                c_str += "<COFINSSN>"
                c_str += "<CST>" + c_cofinsCST + "</CST>"
                c_str += "</COFINSSN>"
                c_str += "</COFINS>"


            Else
                'DADOS DO ICMS EMPRESA DE REGIME TRIBUTARIO NORMAL (NAO-SIMPLES)

                Dim c_icms_tag As String


                ' CSTs 40, 41, 50 and 60 use the ICMS40 group, which has no rate. Every other CST
                ' uses ICMS00 with pICMS.
                If c_icmscst = "40" Or c_icmscst = "41" Or c_icmscst = "50" Or c_icmscst = "60" Then
                    c_icms_tag = "ICMS40"
                    c_str += "<ICMS>" & "<" & c_icms_tag & ">"
                    c_str += "<Orig>" + "0" + "</Orig>"
                    c_str += "<CST>" + c_icmscst + "</CST>"
                    c_str += "</" & c_icms_tag & ">" & "</ICMS>"

                Else
                    c_icms_tag = "ICMS00"
                    c_str += "<ICMS>" & "<" & c_icms_tag & ">"
                    c_str += "<Orig>" + "0" + "</Orig>"
                    c_str += "<CST>" + c_icmscst + "</CST>"
                    c_str += "<pICMS>" + c_icmsaliquota + "</pICMS>"
                    c_str += "</" & c_icms_tag & ">" & "</ICMS>"

                End If


                'PIS TAG
                c_str += "<PIS>"
                c_str += "<PISAliq>"

                c_str += "<CST>" + c_pisCST + "</CST>"

                ' PIS and COFINS both use the item's vltotal_c as the tax base.
                c_str += "<vBC>" & .Item("vltotal_c") & "</vBC>"

                c_str += "<pPIS>" + c_pisaliquota + "</pPIS>"

                c_str += "</PISAliq>"
                c_str += "</PIS>"


                'COFINS TAG

                c_str += "<COFINS>"
                c_str += "<COFINSAliq>"
                c_str += "<CST>" + c_cofinsCST + "</CST>"

                c_str += "<vBC>" & .Item("vltotal_c") & "</vBC>"

                c_str += "<pCOFINS>" + c_cofinsaliquota + "</pCOFINS>"

                c_str += "</COFINSAliq>"
                c_str += "</COFINS>"

            End If

            'fecha as tags do imposto
            c_str += "</imposto>"

            c_str += "</det>"

        End With

        Return c_str

    End Function

    ''' <summary>
    ''' Writes the total and pgto groups and then closes infCFe and CFe, which preparar_tag_inicio
    ''' left open. That is why this fragment must come last. wc_impostosIBPT is inserted unchanged
    ''' into vCFeLei12741.
    ''' </summary>
    Function preparar_tag_final(tbFormas As DataTable, wc_valorcupom As String, wc_impostosIBPT As String) As String

        '--> Criação de tags finais e complementares

        Dim c_str As String = ""

        '--> SAT.infCFe.total    informações para fechar a venda
        c_str += "<total>"


        'TAG IBPT
        c_str += "<vCFeLei12741>" & wc_impostosIBPT & "</vCFeLei12741>"

        c_str += "</total>"

        'tag SAT.infCFe.pgto   (recebimentos)
        c_str += "<pgto>"

        ' With no payment rows, one MP with code 90 carries the receipt total, so pgto is never
        ' empty.
        If tbFormas.Rows.Count = 0 Then
            c_str += "<MP>"     'outras
            c_str += "<cMP>90</cMP>"

            c_str += "<vMP>" & wc_valorcupom & "</vMP>"

            c_str += "</MP>"

        Else
            Dim ni As Integer

            'LOOP ONDE SERÃO PREPARADAS AS TAGS PARA CADA TIPO DE PAGTO
            For ni = 0 To tbFormas.Rows.Count - 1

                With tbFormas.Rows(ni)

                    c_str += "<MP>"
                    ' One MP block per payment row, in row order, using the stored code and
                    ' formatted value.
                    c_str += "<cMP>" & tbFormas.Rows(ni).Item("codigoforma") & "</cMP>"
                    c_str += "<vMP>" & tbFormas.Rows(ni).Item("valor_c") & "</vMP>"
                    c_str += "</MP>"

                End With
            Next

        End If

        c_str += "</pgto>"
        ' These closing tags match the ones opened in preparar_tag_inicio.
        c_str += "</infCFe>"
        c_str += "</CFe>"

        Return c_str

    End Function

    ''' <summary>
    ''' Builds the cancellation XML for the receipt whose access key is given. The ide values come
    ''' from the same stSweda fields as in a sale. The other groups are written empty.
    ''' </summary>
    Function retorna_xml_cancelamento_Sweda(wc_chaveacesso As String) As String

        'Var String armazenará o XML
        Dim c_str As String = ""

        c_str += "<?xml version=" + Chr(34) + "1.0" + Chr(34) + " encoding=" + Chr(34) + "UTF-8" + Chr(34) + " ?>"
        c_str += "<CFeCanc>"

        'SAT.infCFe.Atributos.ID
        c_str += "<infCFe chCanc=" + Chr(34) + wc_chaveacesso + Chr(34) + ">"

        'SAT.infCFe.ide – Grupo de informações de identificação do aplicativo emissor do CF-e-SAT
        c_str += "<ide>"
        'Todos os valores informados nestes campos serão utilizados pela SEFAZ SP para anular o CF-e-SAT
        'SAT.infCFe.ide.CNPJ -->  Preencher com o CNPJ do Aplicativo Autorizado SEFAZ SP. 999
        c_str += "<CNPJ>" + stSweda.cnpjvelmerex + "</CNPJ>"
        'SAT.infCFe.ide.signAC --------> Preencher com o valor da assinatura digital do Aplicativo Autorizado SEFAZ SP. 999
        c_str += "<signAC>" + stSweda.signac + "</signAC>"
        'SAT.infCFe.ide.numeroCaixa --------> Preencher com o numeroCaixa do equipamento SAT que emitiu o CF-e-SAT original.
        'Utilizado para identificar o PDV entre múltiplos PDV’s . 999
        c_str += "<numeroCaixa>" + stSweda.numerocaixa + "</numeroCaixa>"
        c_str += "</ide>"

        ' emit is written as a self-closing tag; dest, total and infAdic are written as empty
        ' open/close pairs.
        c_str += "<emit/>"
        c_str += "<dest>"
        c_str += "</dest>"
        c_str += "<total></total>"
        c_str += "<infAdic></infAdic>"

        c_str += "</infCFe>"
        c_str += "</CFeCanc>"

        Return c_str

    End Function

    ''' <summary>
    ''' Takes the device's pipe-separated reply, decodes the XML in it, and saves it as "&lt;access
    ''' key&gt;.xml" in stSweda.pastasat. It then records the key as the last receipt and prints. If
    ''' decoding or saving fails, it shows a message, clears the stFecharVenda SAT fields, marks
    ''' sat_extrato as "ERRO1" or "ERRO2", and returns False before recording or printing.
    ''' </summary>
    Public Function sweda_grava_imprime_atualiza(wc_variavelretornoSAT As String, wc_operacao As String, wc_linhaimpostosIBPT As String) As Boolean

        Dim strXMLBase64 As String = ""
        Dim strXMLconvertido As String = ""
        Dim strChaveAcesso As String = ""
        Dim strNomeArquivoXML As String = ""
        Dim strCPFUltimoSat As String = ""

        Dim ni As Integer

        Dim wl_retorno As Boolean = False

        ' Up to three attempts, with a message after each failure. wl_retorno stops the loop on
        ' the first success.
        For ni = 1 To 3
            Try
                ' The indices are zero-based positions after splitting on "|": piece 6 is the
                ' Base64 XML, piece 8 the access key and piece 10 the CPF. A shorter reply raises
                ' an index exception, which the Catch handles.
                strXMLBase64 = Sep_Delimitador("|", 6, wc_variavelretornoSAT)
                strXMLconvertido = Base64ToString(strXMLBase64)
                strChaveAcesso = Sep_Delimitador("|", 8, wc_variavelretornoSAT)

                ' For example, pastasat "C:\SAT" and key "CFe123" give "C:\SAT\CFe123.xml".
                strNomeArquivoXML = stSweda.pastasat & "\" & strChaveAcesso & ".xml"
                strCPFUltimoSat = Sep_Delimitador("|", 10, wc_variavelretornoSAT)

                wl_retorno = True

            Catch ex As Exception
                stCupomFiscal.mensagemerro = Err.Description
                mensagem("Atenção!", "Falha na coversão do Arquivo do Sat. Clique no botão Fechar para tentar novamente.")
                'LOOP PARA TENTAR NOVAMENTE PEGAR O XML EM AÉ 3 VEZES.
            End Try
            If wl_retorno = True Then Exit For
        Next

        If wl_retorno = False Then

            mensagem("Atenção!", "O Cupom foi emitido, mas não foi possível CONVERTER ARQUIVO. Entre em contato com o Suporte LordaNor e informe o erro abaixo. Se possível fotografe essa tela para enviar ao Suporte." + vbCrLf + vbCrLf + stCupomFiscal.mensagemerro)

            stFecharVenda.sat_chaveacesso = ""
            stFecharVenda.sat_extrato = "ERRO1"
            stFecharVenda.sat_nserie = ""
            stFecharVenda.xmlsat = ""

            Return False
        End If

        wl_retorno = False
        For ni = 1 To 3

            ' Each failed write leaves the error text in stCupomFiscal.mensagemerro, which is
            ' shown if all three attempts fail.
            If sweda_grava_arquivo_XML(strXMLconvertido, strNomeArquivoXML) = True Then
                wl_retorno = True
                Exit For
            Else
                mensagem("Atenção!", "Falha ao gravar arquivo do Cupom Fiscal. Clique no botão Fechar para tentar novamente.")
            End If

        Next

        If wl_retorno = False Then

            mensagem("Atenção!", "O Cupom foi emitido, mas não foi possível GRAVAR ARQUIVO. Entre em contato com o Suporte LordaNor e informe o erro abaixo. Se possível fotografe essa tela para enviar ao Suporte." + vbCrLf + vbCrLf + stCupomFiscal.mensagemerro)

            stFecharVenda.sat_chaveacesso = ""
            stFecharVenda.sat_extrato = "ERRO2"
            stFecharVenda.sat_nserie = ""
            stFecharVenda.xmlsat = ""

            Return False
        End If

        ' wc_operacao is recorded as the type of the last receipt; emitirCupomSAT_completo_Sweda
        ' passes "V".
        sweda_parametros_ultimocupom(strChaveAcesso, wc_operacao, strCPFUltimoSat)

        ' Fabricante 6 and 7 select the two printing routines; any other value saves the file but
        ' prints nothing. Only the Windows routine receives the IBPT line.
        Select Case wn_fabricante
            Case 6 ' EPSON  / Esse código vale para as duas cópias do Cupom Fiscal
                imprimir_sat_Epson(strNomeArquivoXML)
            Case 7
                imprimir_sat_Windows(strNomeArquivoXML, wc_linhaimpostosIBPT)
        End Select

        Return True

    End Function

    ''' <summary>
    ''' Stores the XML text in stFecharVenda.xmlsat and writes it to the given path. On an
    ''' exception, the message goes to stCupomFiscal.mensagemerro and the result is False.
    ''' </summary>
    Public Function sweda_grava_arquivo_XML(wc_arquivoXML As String, wc_nomearquivopath As String) As Boolean

        Try
            ' This is assigned before the write, so xmlsat holds the text even if writing the file
            ' then fails.
            stFecharVenda.xmlsat = wc_arquivoXML
            'Grava o arquivo XML
            Dim wArquivo As New System.IO.StreamWriter(wc_nomearquivopath)
            wArquivo.Write(wc_arquivoXML)
            wArquivo.Close()

        Catch ex As Exception

            stCupomFiscal.mensagemerro = Err.Description
            Return False

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Saves the last receipt's key, type and CPF into row 0 of parametros_sweda and rewrites
    ''' parametros_sweda.xml, the file atualiza_variaveis_sweda reads. Row 0 must already exist.
    ''' </summary>
    Public Function sweda_parametros_ultimocupom(wc_numerocupom As String, wc_tipocupom As String, wc_cpfultimosat As String) As Boolean

        Try
            frmIncial.DsLocal.parametros_sweda.Rows(0).Item("ultimosat") = wc_numerocupom
            frmIncial.DsLocal.parametros_sweda.Rows(0).Item("tipoultimosat") = wc_tipocupom
            frmIncial.DsLocal.parametros_sweda.Rows(0).Item("cpfultimosat") = wc_cpfultimosat

            ' AcceptChanges marks the edited row as unchanged before the table is saved.
            frmIncial.DsLocal.parametros_sweda.AcceptChanges()
            frmIncial.DsLocal.parametros_sweda.WriteXml(CurDir() & "\" & "parametros_sweda" & ".xml")
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        ' Returns True even when the Try failed; errors are only shown through erro_comum.
        Return True

    End Function

    ''' <summary>
    ''' Inspects a saved SAT XML file. It returns a one-row table: leituraok shows whether the file
    ''' was read, cancelamento whether it is a cancellation, and qrcode holds the QR signature for
    ''' cancellations. Any read error leaves the defaults False, False and "".
    ''' </summary>
    Function tipo_arquivo_SAT_Sweda(wc_nomedoarquivo As String) As DataTable

        'GERA LINHA DE STATUS COM ESTADO CUMULATIVO DE ACERTO
        Dim dt_retorno As New DataTable("retorno")
        dt_retorno.Columns.Add("leituraok", GetType(Boolean))
        dt_retorno.Columns.Add("cancelamento", GetType(Boolean))
        dt_retorno.Columns.Add("qrcode", GetType(String))
        dt_retorno.Rows.Add()
        dt_retorno.Rows(0).Item("leituraok") = False
        dt_retorno.Rows(0).Item("cancelamento") = False
        dt_retorno.Rows(0).Item("qrcode") = ""

        Try
            Dim wsArq As New IO.StreamReader(wc_nomedoarquivo)
            Dim xmlLinha As String

            xmlLinha = wsArq.ReadLine

            ' If the first line is not a CFe or CFeCanc root (for example an XML declaration
            ' line), the second line is checked instead. Only one extra line is read.
            If Mid(xmlLinha, 1, 5) <> "<CFe>" And Mid(xmlLinha, 1, 9) <> "<CFeCanc>" Then
                xmlLinha = wsArq.ReadLine
            End If

            If Mid(xmlLinha, 1, 9) = "<CFeCanc>" Then
                dt_retorno.Rows(0).Item("cancelamento") = True
                ' The signature is taken from the same line as the root, so this expects the whole
                ' document on one line. A sale file (CFe) keeps qrcode empty.
                dt_retorno.Rows(0).Item("qrcode") = conteudo_linha_entretexto(xmlLinha, "<assinaturaQRCODE>", "</assinaturaQRCODE>")
            End If

            dt_retorno.Rows(0).Item("leituraok") = True
            wsArq.Close()
        Catch ex As Exception
        End Try

        Return dt_retorno

    End Function

    ''' <summary>
    ''' Loads parametros_sweda.xml from the current directory into the parametros_sweda table and
    ''' copies row 0 into stSweda. It returns False, with an error shown, if the file is missing or
    ''' cannot be read. It must run before a sale is built or sent, because those steps read
    ''' stSweda.
    ''' </summary>
    Function atualiza_variaveis_sweda() As Boolean

        Dim fiX2 As New System.IO.FileInfo(CurDir() & "\" & "parametros_sweda" & ".xml")

        ' VERIFICA SE A CONFIGURAÇÃO EXISTE
        If Not fiX2.Exists Then
            erro_comum("Arquivo de configuração para SAT Sweda não encontrado.")
            Return False
        End If

        'LÊ CONFIGURAÇÕES SAT
        frmIncial.DsLocal.parametros_sweda.Rows.Clear()

        Try
            ' The existing rows are cleared before this call, so ReadXml does not add the file's
            ' row to old ones and row 0 is the file's first row.
            frmIncial.DsLocal.parametros_sweda.ReadXml(CurDir() & "\" & "parametros_sweda" & ".xml")
        Catch ex As Exception
            erro_comum("Erro ao ler arquivo de configuração do SAT Sweda (parametros_sweda.xml).")
            Return False
        End Try

        ' Every column named here must be present in row 0; a missing column or row raises an
        ' exception that this method does not catch.
        With frmIncial.DsLocal.parametros_sweda.Rows(0)

            stSweda.pastasat = .Item("pastasat")
            stSweda.numeroserie = .Item("numeroserie")
            stSweda.codigoativacao = .Item("codigoativacao")
            stSweda.cnpjvelmerex = .Item("cnpjvelmerex")
            stSweda.signac = .Item("signac")
            stSweda.numerocaixa = .Item("numerocaixa")
            stSweda.cnpjcliente = .Item("cnpjcliente")
            stSweda.iecliente = .Item("iecliente")

            stSweda.ultimosat = .Item("ultimosat")
            stSweda.tipoultimosat = .Item("tipoultimosat")
            stSweda.cpfultimosat = .Item("cpfultimosat")
            stSweda.preview = .Item("preview")

        End With

        Return True

    End Function

    ''' <summary>
    ''' Splits dados on the first character of sep and returns the piece at the zero-based position.
    ''' For example, ("|", 1, "07000|A|B") returns "A". A position past the last piece raises an
    ''' exception.
    ''' </summary>
    Function Sep_Delimitador(ByVal sep As String, ByVal posicao As Integer, ByVal dados As String) As String
        Dim arr() As String
        arr = dados.Split(CChar(sep))

        Sep_Delimitador = arr(posicao)

    End Function

    Function Base64ToString(ByVal base64 As String) As String
        'Function to convert from Base64 a UTF8 String
        Dim encoder As New System.Text.UTF8Encoding
        Dim buffer() As Byte

        ' Invalid Base64 raises a FormatException. The decoded bytes are read as UTF-8.
        buffer = System.Convert.FromBase64String(base64)
        base64 = encoder.GetString(buffer)

        Return base64

    End Function

    ''' <summary>
    ''' Returns True only for reply codes 06000, 07000 and 08000. Other codes show an error unless
    ''' wl_exibirerro is False, and the result is still False. retorna_parte_string supplies the
    ''' pieces.
    ''' </summary>
    Function TrataRetornoSweda(wc_stringretorno As String, Optional ByVal wl_consultastatus As Boolean = False, Optional ByVal wl_exibirerro As Boolean = True) As Boolean

        Dim wc_codigoretorno, wc_mensagem1, wc_mensagem2 As String

        wc_codigoretorno = retorna_parte_string("|", 1, wc_stringretorno)

        ' In a status query, the message to show is piece 2 and there is no piece for a validation
        ' code. Otherwise piece 2 is the validation code and piece 3 the message.
        If wl_consultastatus = True Then
            wc_mensagem1 = ""
            wc_mensagem2 = retorna_parte_string("|", 2, wc_stringretorno)
        Else
            wc_mensagem1 = retorna_parte_string("|", 2, wc_stringretorno)
            wc_mensagem2 = retorna_parte_string("|", 3, wc_stringretorno)
        End If

        Dim wl_retorno As Boolean = False

        Select Case wc_codigoretorno

            Case "06000"
                'Dados enviados'
                'Retorno para consulta de aplicativos autorizados
                wl_retorno = True

            Case "07000"
                'Cupom emitido com sucesso
                wl_retorno = True

            Case "08000"
                'Cancelado com sucesso'
                wl_retorno = True

            ' For 06010, the validation code in wc_mensagem1 is turned into text by
            ' retorna_erro_validacao_Sweda.
            Case "06010"
                'Erro de validação
                If wl_exibirerro = True Then
                    erro_comum(retorna_erro_validacao_Sweda(wc_mensagem1))
                End If

            ' Any other code shows the device's own message from wc_mensagem2.
            Case Else
                If wl_exibirerro = True Then
                    erro_comum(wc_mensagem2)
                End If

        End Select

        Return wl_retorno

    End Function

    ''' <summary>
    ''' The Select result is overwritten below, so the text returned is the same for every code.
    ''' </summary>
    Function retorna_erro_validacao_Sweda(wc_codigo As String) As String

        Dim str As String = ""

        Select Case wc_codigo

            Case "9999"
                'Erro de Validação de Conteúdo'            

            Case Else
                str = "Erro de Validação de Conteúdo."

        End Select

        ' For example, code "1234" gives "Erro de Validação de Conteúdo. Código nº 1234."
        str = "Erro de Validação de Conteúdo. Código nº " & wc_codigo & "."

        Return str

    End Function

End Module
End Namespace
