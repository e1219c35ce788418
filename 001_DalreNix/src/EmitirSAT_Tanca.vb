' Builds the XML of a sale coupon from a DataSet, sends it through EnviarDadosVenda, and on
' success saves, records and prints the document the device returns. emitirCupomSAT_completo_Tanca
' copies the coupon into a working DataSet. It then joins, in the module field str_Parametro, the
' header from preparar_tag_inicio, one det block per item from preparar_tag_produto, and the
' totals and payments from preparar_tag_final. The reply is checked by TrataRetornoTanca and
' handed to tanca_grava_imprime_atualiza, which splits it on pipes, decodes the Base64 XML, writes
' it under stTanca.pastasat, updates parametros_tanca.xml and prints. The stTanca values used in
' every header are loaded by atualiza_variaveis_tanca from that same parametros_tanca.xml, so that
' load has to have succeeded before a coupon is built.
Imports DalreNix.DeclaraTanca
Namespace DalreNix
Module EmitirSAT_Tanca

    ''' <summary>
    ''' Holds the XML being built for the current emission. emitirCupomSAT_completo_Tanca clears it
    ''' at the start of every call and appends each section in order, so the text is only complete
    ''' after preparar_tag_final has been added.
    ''' </summary>
    Dim str_Parametro As String = ""

    ''' <summary>
    ''' Returns True once the device reply passes TrataRetornoTanca. It returns False when the test
    ''' dialog is cancelled, when the reply is rejected, or when any step before that throws. When
    ''' wl_teste is True the XML is shown for editing before it is sent. The save and print step
    ''' afterwards does not change the result, since its return value is ignored and its exceptions
    ''' are caught.
    ''' </summary>
    Public Function emitirCupomSAT_completo_Tanca(dsCupom As DataSet, wl_teste As Boolean) As Boolean

        Dim k, j, wn_codretorno As Integer

        Dim wc_stringretorno, wc_mensagemretorno As String
        wc_stringretorno = ""
        wc_mensagemretorno = ""

        Dim rand As New Random

        str_Parametro = ""
        Dim ds As New DataSet


        Rotinas.criar_tabela("itens", ds, True)
        Rotinas.criar_tabela("formas", ds, True)
        Rotinas.criar_tabela("fecha", ds, True)

        ' Each amount exists twice: the Single columns feed comparisons and sums, while the _c
        ' String columns hold the text that is written into the XML as it is.
        ds.Tables("itens").Columns.Add("codigo", GetType(String))
        ds.Tables("itens").Columns.Add("descricao", GetType(String))
        ds.Tables("itens").Columns.Add("aliquota", GetType(String))
        ds.Tables("itens").Columns.Add("qtd", GetType(Integer))
        ds.Tables("itens").Columns.Add("vlbruto", GetType(Single))
        ds.Tables("itens").Columns.Add("desconto", GetType(Single))
        ds.Tables("itens").Columns.Add("vlliquido", GetType(Single))
        ds.Tables("itens").Columns.Add("vltotal", GetType(Single))

        ds.Tables("itens").Columns.Add("qtd_c", GetType(String))
        ds.Tables("itens").Columns.Add("vlbruto_c", GetType(String))
        ds.Tables("itens").Columns.Add("desconto_c", GetType(String))
        ds.Tables("itens").Columns.Add("vlliquido_c", GetType(String))
        ds.Tables("itens").Columns.Add("vltotal_c", GetType(String))

        ds.Tables("itens").Columns.Add("ncm", GetType(String))
        ds.Tables("itens").Columns.Add("unidade", GetType(String))
        ds.Tables("itens").Columns.Add("cod_regimeentrada", GetType(Integer))
        ds.Tables("itens").Columns.Add("descontototal", GetType(Single))
        ds.Tables("itens").Columns.Add("descontototal_c", GetType(String))

        ds.Tables("formas").Columns.Add("descricao", GetType(String))
        ds.Tables("formas").Columns.Add("valor", GetType(Single))
        ds.Tables("formas").Columns.Add("parcelas", GetType(Integer))
        ds.Tables("formas").Columns.Add("mensagem", GetType(String))
        ds.Tables("formas").Columns.Add("valor_c", GetType(String))
        ds.Tables("formas").Columns.Add("parcelas_c", GetType(String))
        ds.Tables("formas").Columns.Add("codigoforma", GetType(String))

        ' The fecha table holds totals as strings. Only row 0 is read: valoribpt goes into
        ' vCFeLei12741 and ibpt is the text passed on to printing.
        ds.Tables("fecha").Columns.Add("forma", GetType(String))
        ds.Tables("fecha").Columns.Add("desconto", GetType(String))
        ds.Tables("fecha").Columns.Add("total", GetType(String))
        ds.Tables("fecha").Columns.Add("ibpt", GetType(String))
        ds.Tables("fecha").Columns.Add("valoribpt", GetType(String))

        ' The working tables are passed with dsCupom to OutrasFuncoes.carregar_dsECF. The rest of
        ' the method reads the itens, formas and fecha rows by the column names added above, and
        ' it reads fecha row 0 directly.
        OutrasFuncoes.carregar_dsECF(dsCupom, ds)

        Dim wn_valorcupom As Single = 0
        Dim wc_valorcupom As String = ""
        Dim wc_impostosIBPT As String = ""

        Try


            Dim wc_cpfcnpj As String = ""

            ' The customer document is reduced to digits only when its length matches the masked
            ' form. Otherwise wc_cpfcnpj stays empty and the dest tag gets no CPF or CNPJ.
            If Not IsDBNull(VariaveisPublicas.stCupomFiscal.cpf) Then
                If VariaveisPublicas.stCupomFiscal.cpf <> "" Then
                    If VariaveisPublicas.stCupomFiscal.pessoa = 1 Then
                        'CPF
                        If Len(VariaveisPublicas.stCupomFiscal.cpf) = 14 Then
                            ' With pessoa 1, the masked CPF 123.456.789-01 (14 characters) becomes
                            ' 12345678901 by taking the pieces at positions 1, 5, 9 and 13, which
                            ' skips the dots and the dash.
                            wc_cpfcnpj = Mid(VariaveisPublicas.stCupomFiscal.cpf, 1, 3) + Mid(VariaveisPublicas.stCupomFiscal.cpf, 5, 3) + Mid(VariaveisPublicas.stCupomFiscal.cpf, 9, 3) + Mid(VariaveisPublicas.stCupomFiscal.cpf, 13, 2)
                        End If
                    Else
                        'CNPJ
                        If Len(VariaveisPublicas.stCupomFiscal.cpf) = 18 Then
                            ' Any other pessoa value is treated as a CNPJ: 12.345.678/0001-95 (18
                            ' characters) becomes 12345678000195 from the pieces at positions 1,
                            ' 4, 8, 12 and 17.
                            wc_cpfcnpj = Mid(VariaveisPublicas.stCupomFiscal.cpf, 1, 2) + Mid(VariaveisPublicas.stCupomFiscal.cpf, 4, 3) + Mid(VariaveisPublicas.stCupomFiscal.cpf, 8, 3) + Mid(VariaveisPublicas.stCupomFiscal.cpf, 12, 4) + Mid(VariaveisPublicas.stCupomFiscal.cpf, 17, 2)
                        End If
                    End If
                End If

            End If

            ' The header takes the customer name from row 0 of cupom_cabec in the original
            ' dsCupom, not from the working copy.
            str_Parametro = preparar_tag_inicio(VariaveisPublicas.stCupomFiscal.pessoa, wc_cpfcnpj, dsCupom.Tables("cupom_cabec").Rows(0)("nome"))

            For k = 0 To ds.Tables("itens").Rows.Count - 1
                With ds.Tables("itens").Rows(k)
                    ' The row index k is passed so that the item number in the XML is k + 1,
                    ' following the row order of itens.
                    str_Parametro += preparar_tag_produto(ds.Tables("itens"), k)
                End With
            Next

            wn_valorcupom = 0

            wc_valorcupom = ""

            ' The coupon value is the sum of valor over all formas rows. With no rows the loop
            ' does not run and the value stays 0, which is then the text handed to
            ' preparar_tag_final for its single payment entry.
            If ds.Tables("formas").Rows.Count = 1 Then
                With ds.Tables("formas").Rows(0)
                    wn_valorcupom = .Item("valor")
                End With
            Else
                For j = 0 To ds.Tables("formas").Rows.Count - 1
                    With ds.Tables("formas").Rows(j)
                        wn_valorcupom += .Item("valor")
                    End With
                Next
            End If

            wc_valorcupom = Rotinas.decimal_para_string(wn_valorcupom)

            ' The IBPT amount is taken as text from fecha row 0 and written without change.
            str_Parametro += preparar_tag_final(ds.Tables("formas"), wc_valorcupom, ds.Tables("fecha").Rows(0)("valoribpt"))

            ' In test mode the XML is placed in stCupomFiscal for frmXMLCupomTeste, which is shown
            ' modally. Only if that form sets xmlcupomtestereinviar to True is its possibly edited
            ' text sent; otherwise nothing is sent and False is returned.
            If wl_teste Then
                VariaveisPublicas.stCupomFiscal.xmlcupomteste = str_Parametro
                VariaveisPublicas.stCupomFiscal.xmlcupomtestereinviar = False
                frmXMLCupomTeste.ShowDialog()

                If VariaveisPublicas.stCupomFiscal.xmlcupomtestereinviar Then
                    str_Parametro = VariaveisPublicas.stCupomFiscal.xmlcupomteste
                Else
                    Return False
                End If
            End If

            ' A random number from 0 to 999998 goes to EnviarDadosVenda together with the
            ' activation code and the XML. The returned pointer is read as an ANSI string, and
            ' that pipe-delimited reply is parsed by TrataRetornoTanca and later by
            ' Sep_Delimitador.
            wc_stringretorno = Runtime.InteropServices.Marshal.PtrToStringAnsi(EnviarDadosVenda(rand.Next(999999), stTanca.codigoativacao, str_Parametro))

            ' On rejection TrataRetornoTanca has already shown the message, so this method only
            ' returns False.
            If Not TrataRetornoTanca(wc_stringretorno) Then
                Return False
            End If

            Dim wc_cuponsefaz As String = ""

            ' The trimmed ibpt text is passed on for the printed layout, separately from the
            ' valoribpt amount already inside the XML.
            wc_cuponsefaz = Trim(ds.Tables("fecha").Rows(0)("ibpt").ToString)

            Try
                ' The V passed here is stored as the type of the last coupon by
                ' tanca_parametros_ultimocupom.
                tanca_grava_imprime_atualiza(wc_stringretorno, "V", wc_cuponsefaz)
            Catch ex As Exception

            End Try


        Catch
            ' Any exception from building or sending is shown through Rotinas.erro_comum using the
            ' Err description.
            Rotinas.erro_comum(Err.Description)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Returns the opening of the document up to and including &lt;/dest&gt;, leaving infCFe and
    ''' CFe open for the item and final sections. The ide and emit values come from stTanca; the
    ''' customer CPF or CNPJ and the name are both optional.
    ''' </summary>
    Public Function preparar_tag_inicio(wn_pessoa As Integer, wc_cpfcnpj As String, wc_nomecliente As String) As String

        Dim wc_strretorno As String

        wc_strretorno = ""

        wc_nomecliente = Trim(wc_nomecliente)
        wc_cpfcnpj = Trim(wc_cpfcnpj)

        wc_strretorno += "<?xml version=""1.0"" encoding=""UTF-8""?>"

        wc_strretorno += "<CFe>"

        wc_strretorno += "<infCFe versaoDadosEnt=""0.07"">"

        wc_strretorno += "<ide>"

        wc_strretorno += "<CNPJ>" & stTanca.cnpjvelmerex & "</CNPJ>"

        wc_strretorno += "<signAC>" & stTanca.signac & "</signAC>"

        wc_strretorno += "<numeroCaixa>" & stTanca.numerocaixa & "</numeroCaixa>"

        wc_strretorno += "</ide>"

        wc_strretorno += "<emit>"

        wc_strretorno += "<CNPJ>" & stTanca.cnpjcliente & "</CNPJ>"

        wc_strretorno += "<IE>" & stTanca.iecliente & "</IE>"

        wc_strretorno += "<cRegTribISSQN>1</cRegTribISSQN>"

        wc_strretorno += "<indRatISSQN>N</indRatISSQN>"
        wc_strretorno += "</emit>"

        wc_strretorno += "<dest>"

        ' A document that is empty after trimming leaves out the tag. Pessoa 1 writes CPF and any
        ' other value writes CNPJ, the same choice made when the digits were extracted.
        If wc_cpfcnpj <> "" Then
            If wn_pessoa = 1 Then
                wc_strretorno += "<CPF>" & wc_cpfcnpj & "</CPF>"
            Else
                wc_strretorno += "<CNPJ>" & wc_cpfcnpj & "</CNPJ>"
            End If
        End If

        If wc_nomecliente <> "" Then
            ' The name is escaped with SecurityElement.Escape so characters such as & and < do not
            ' break the XML. An empty name leaves dest empty.
            wc_strretorno += "<xNome>" & System.Security.SecurityElement.Escape(wc_nomecliente) & "</xNome>"
        End If

        wc_strretorno += "</dest>"

        Return wc_strretorno

    End Function

    ''' <summary>
    ''' Builds one det block for row wn_l of the items table. Tax codes and rates come from stLoja,
    ''' using either the normal set or the ST set for the whole item. The layout of the tax groups
    ''' depends on stLoja.regime_tributario.
    ''' </summary>
    Public Function preparar_tag_produto(tbProduto As DataTable, wn_l As Integer) As String

        Dim wc_strretorno As String

        wc_strretorno = ""

        Dim wc_cfop As String
        Dim wc_cstIcms As String
        Dim wc_aliqIcms As String

        Dim wc_cstPis As String
        Dim wc_aliqPis As String

        Dim wc_cstCofins As String
        Dim wc_aliqCofins As String


        Dim wl_cfopcorreto As Boolean = False


        ' The normal set is used when the item's cod_regimeentrada is 1 or when no ST CFOP is
        ' configured. So an item with another regime still uses the normal values if stLoja.cfopST
        ' is empty.
        If tbProduto.Rows(wn_l).Item("cod_regimeentrada") = 1 Then
            wl_cfopcorreto = True
        Else
            If stLoja.cfopST = "" Then
                wl_cfopcorreto = True
            End If
        End If

        If wl_cfopcorreto Then
            wc_cfop = stLoja.cfop
            wc_cstIcms = stLoja.icms_cst.ToString
            wc_aliqIcms = Rotinas.decimal_para_string(stLoja.icms_aliquota)

            wc_cstPis = stLoja.pis_cst.ToString
            ' PIS and COFINS rates go through decimal_para_string_4decimaisDIV100, while the ICMS
            ' rate uses decimal_para_string, so the two kinds of rate are written by different
            ' formatting routines.
            wc_aliqPis = Rotinas.decimal_para_string_4decimaisDIV100(stLoja.pis_aliquota)

            wc_cstCofins = stLoja.cofins_cst.ToString
            wc_aliqCofins = Rotinas.decimal_para_string_4decimaisDIV100(stLoja.cofins_aliquota)

        Else
            wc_cfop = stLoja.cfopST
            wc_cstIcms = stLoja.icms_cstST.ToString
            wc_aliqIcms = Rotinas.decimal_para_string(stLoja.icms_aliquotaST)

            wc_cstPis = stLoja.pis_cstST.ToString
            wc_aliqPis = Rotinas.decimal_para_string_4decimaisDIV100(stLoja.pis_aliquotaST)

            wc_cstCofins = stLoja.cofins_cstST.ToString
            wc_aliqCofins = Rotinas.decimal_para_string_4decimaisDIV100(stLoja.cofins_aliquotaST)

        End If

        With tbProduto.Rows(wn_l)

            Dim wc_nitem As String

            ' The item number is 1-based and quoted for use as the attribute value: row 0 gives
            ' nItem="1".
            wc_nitem = """" & wn_l + 1 & """"


            wc_strretorno += "<det nItem=" & wc_nitem & ">"

            wc_strretorno += "<prod>"

            ' Code, description and unit are escaped because they are free text. NCM, quantity and
            ' the value columns are inserted as they are.
            wc_strretorno += "<cProd>" & System.Security.SecurityElement.Escape(.Item("codigo").ToString) & "</cProd>"

            wc_strretorno += "<xProd>" & System.Security.SecurityElement.Escape(.Item("descricao").ToString) & "</xProd>"

            wc_strretorno += "<NCM>" & .Item("ncm") & "</NCM>"

            wc_strretorno += "<CFOP>" & wc_cfop & "</CFOP>"

            wc_strretorno += "<uCom>" & System.Security.SecurityElement.Escape(.Item("unidade").ToString) & "</uCom>"

            wc_strretorno += "<qCom>" & .Item("qtd_c") & "</qCom>"

            wc_strretorno += "<vUnCom>" & .Item("vlbruto_c") & "</vUnCom>"
            wc_strretorno += "<indRegra>T</indRegra>"

            ' A discount tag is written only when desconto is not zero. For a quantity of 1 the
            ' per-unit desconto_c is used; for any other quantity the item total descontototal_c
            ' is used.
            If .Item("desconto") <> 0 Then
                If .Item("qtd") = 1 Then
                    wc_strretorno += "<vDesc>" & .Item("desconto_c") & "</vDesc>"
                Else
                    wc_strretorno += "<vDesc>" & .Item("descontototal_c") & "</vDesc>"
                End If
            End If

            wc_strretorno += "</prod>"

            wc_strretorno += "<imposto>"
            ' With regime S, the ICMSSN102 group carries the ICMS code as CSOSN, and PIS and
            ' COFINS carry only their CST, with no base or rate.
            If VariaveisPublicas.stLoja.regime_tributario = "S" Then
                wc_strretorno += "<ICMS>"
                wc_strretorno += "<ICMSSN102>"
                wc_strretorno += "<Orig>0</Orig>"
                wc_strretorno += "<CSOSN>" & wc_cstIcms & "</CSOSN>"
                ' The test reads stLoja.icms_aliquota whichever set was chosen above, while the
                ' value written is wc_aliqIcms from the chosen set.
                If VariaveisPublicas.stLoja.icms_aliquota <> 0 Then _
                    wc_strretorno += "<pICMS>" & wc_aliqIcms & "</pICMS>"
                wc_strretorno += "</ICMSSN102>"
                wc_strretorno += "</ICMS>"


                wc_strretorno += "<PIS>"
                wc_strretorno += "<PISSN>"
                wc_strretorno += "<CST>" & wc_cstPis & "</CST>"
                wc_strretorno += "</PISSN>"
                wc_strretorno += "</PIS>"

                wc_strretorno += "<COFINS>"
                wc_strretorno += "<COFINSSN>"
                wc_strretorno += "<CST>" & wc_cstCofins & "</CST>"
                wc_strretorno += "</COFINSSN>"
                wc_strretorno += "</COFINS>"


            Else

                Dim wc_nomeimposto As String

                ' ICMS codes 40, 41, 50 and 60 are written in an ICMS40 group with no rate. Any
                ' other code uses ICMS00 with pICMS.
                If wc_cstIcms = "40" Or wc_cstIcms = "41" Or wc_cstIcms = "50" Or wc_cstIcms = "60" Then
                    wc_nomeimposto = "ICMS40"

                    wc_strretorno += "<ICMS>"
                    wc_strretorno += "<" & wc_nomeimposto & ">"
                    wc_strretorno += "<Orig>0</Orig>"
                    wc_strretorno += "<CST>" & wc_cstIcms & "</CST>"
                    wc_strretorno += "</" & wc_nomeimposto & ">"
                    wc_strretorno += "</ICMS>"

                Else
                    wc_nomeimposto = "ICMS00"

                    wc_strretorno += "<ICMS>"
                    wc_strretorno += "<" & wc_nomeimposto & ">"
                    wc_strretorno += "<Orig>0</Orig>"
                    wc_strretorno += "<CST>" & wc_cstIcms & "</CST>"
                    wc_strretorno += "<pICMS>" & wc_aliqIcms & "</pICMS>"
                    wc_strretorno += "</" & wc_nomeimposto & ">"
                    wc_strretorno += "</ICMS>"

                End If


                wc_strretorno += "<PIS>"
                wc_strretorno += "<PISAliq>"

                wc_strretorno += "<CST>" & wc_cstPis & "</CST>"

                ' PIS and COFINS both use the item total vltotal_c as their base, with the rate
                ' text from the chosen set.
                wc_strretorno += "<vBC>" & .Item("vltotal_c") & "</vBC>"
                wc_strretorno += "<pPIS>" & wc_aliqPis & "</pPIS>"

                wc_strretorno += "</PISAliq>"
                wc_strretorno += "</PIS>"


                wc_strretorno += "<COFINS>"
                wc_strretorno += "<COFINSAliq>"

                wc_strretorno += "<CST>" & wc_cstCofins & "</CST>"

                wc_strretorno += "<vBC>" & .Item("vltotal_c") & "</vBC>"
                wc_strretorno += "<pCOFINS>" & wc_aliqCofins & "</pCOFINS>"

                wc_strretorno += "</COFINSAliq>"
                wc_strretorno += "</COFINS>"

            End If

            wc_strretorno += "</imposto>"

            wc_strretorno += "</det>"

        End With

        Return wc_strretorno

    End Function


    ''' <summary>
    ''' Closes the document opened by preparar_tag_inicio. It adds the total group, the payment list
    ''' and the closing infCFe and CFe tags, so it must be appended last.
    ''' </summary>
    Public Function preparar_tag_final(tbFormas As DataTable, wc_valorcupom As String, wc_impostosIBPT As String) As String

        Dim wc_strretorno As String

        wc_strretorno = ""

        wc_strretorno += "<total>"
        wc_strretorno += "<vCFeLei12741>" & wc_impostosIBPT & "</vCFeLei12741>"
        wc_strretorno += "</total>"

        wc_strretorno += "<pgto>"

        ' With no payment rows, a single MP with code 90 and wc_valorcupom is written. Otherwise
        ' one MP is written per row from that row's codigoforma and valor_c, and wc_valorcupom is
        ' not used.
        If tbFormas.Rows.Count = 0 Then

            wc_strretorno += "<MP>"
            wc_strretorno += "<cMP>90</cMP>"
            wc_strretorno += "<vMP>" & wc_valorcupom & "</vMP>"
            wc_strretorno += "</MP>"

        Else

            Dim k As Integer

            For k = 0 To tbFormas.Rows.Count - 1

                With tbFormas.Rows(k)

                    wc_strretorno += "<MP>"
                    wc_strretorno += "<cMP>" & tbFormas.Rows(k)("codigoforma") & "</cMP>"
                    wc_strretorno += "<vMP>" & tbFormas.Rows(k)("valor_c") & "</vMP>"
                    wc_strretorno += "</MP>"

                End With

            Next

        End If

        wc_strretorno += "</pgto>"

        wc_strretorno += "</infCFe>"

        wc_strretorno += "</CFe>"

        Return wc_strretorno

    End Function


    ''' <summary>
    ''' Builds a cancellation request for the given access key, which is placed in the chCanc
    ''' attribute. It uses the ide values from stTanca and empty emit, dest, total and infAdic
    ''' elements, and contains no items.
    ''' </summary>
    Public Function retorna_xml_cancelamento_Tanca(wc_chaveacesso As String) As String

        Dim wc_strretorno As String

        wc_strretorno = ""

        wc_strretorno += "<?xml version=""1.0"" encoding=""UTF-8"" ?>"

        wc_strretorno += "<CFeCanc>"

        wc_strretorno += "<infCFe chCanc=""" & wc_chaveacesso & """>"

        wc_strretorno += "<ide>"

        wc_strretorno += "<CNPJ>" & stTanca.cnpjvelmerex & "</CNPJ>"

        wc_strretorno += "<signAC>" & stTanca.signac & "</signAC>"

        wc_strretorno += "<numeroCaixa>" & stTanca.numerocaixa & "</numeroCaixa>"

        wc_strretorno += "</ide>"

        wc_strretorno += "<emit/>"

        wc_strretorno += "<dest>"

        wc_strretorno += "</dest>"

        wc_strretorno += "<total></total>"

        wc_strretorno += "<infAdic></infAdic>"

        wc_strretorno += "</infCFe>"

        wc_strretorno += "</CFeCanc>"

        Return wc_strretorno

    End Function


    ''' <summary>
    ''' Handles the reply of a successful send: split index 6 is Base64 XML, index 8 is the number
    ''' used as the file name, and index 10 is stored as cpfultimosat. If parsing fails, or writing
    ''' fails three times, it shows a message, clears the sale's SAT fields in stFecharVenda, sets
    ''' sat_extrato to ERRO1 or ERRO2 and returns False. Otherwise it records the last coupon,
    ''' prints and returns True.
    ''' </summary>
    Public Function tanca_grava_imprime_atualiza(wc_variavelretornoSAT As String, wc_operacao As String, wc_linhaimpostosIBPT As String) As Boolean

        Dim wc_qrcode As String
        Dim wc_qrcodedesc As String
        Dim wc_numerocupom As String
        Dim wc_nomearquivopath As String
        Dim wc_cpfultimosat As String

        wc_qrcode = ""
        wc_qrcodedesc = ""
        wc_numerocupom = ""
        wc_nomearquivopath = ""
        wc_cpfultimosat = ""

        Dim wn_k As Integer

        Dim wl_leuarquivo As Boolean = False

        ' Each failed attempt keeps the error text in stCupomFiscal.mensagemerro and shows a
        ' message before the next try. wl_leuarquivo is set only after every field has been read,
        ' so a throw on any of them counts as a failed attempt.
        For wn_k = 1 To 3
            Try

                wc_qrcode = Sep_Delimitador("|", 6, wc_variavelretornoSAT)

                wc_qrcodedesc = Base64ToString(wc_qrcode)

                wc_numerocupom = Sep_Delimitador("|", 8, wc_variavelretornoSAT)

                ' The XML is saved as <number>.xml under stTanca.pastasat, so a later coupon with
                ' the same number overwrites that file.
                wc_nomearquivopath = VariaveisPublicas.stTanca.pastasat & "\" & wc_numerocupom & ".xml"

                wc_cpfultimosat = Sep_Delimitador("|", 10, wc_variavelretornoSAT)
                wl_leuarquivo = True

            Catch ex As Exception
                VariaveisPublicas.stCupomFiscal.mensagemerro = Err.Description
                Rotinas.mensagem("Atenção!", "Falha na coversão do Arquivo do Sat. Clique no botão Fechar para tentar novamente.")
            End Try

            If wl_leuarquivo Then
                Exit For
            End If

        Next

        If Not wl_leuarquivo Then
            Rotinas.mensagem("Atenção!", "O Cupom foi emitido, mas não foi possível CONVERTER ARQUIVO. Entre em contato com o Suporte LordaNor e informe o erro abaixo. Se possível fotografe essa tela para enviar ao Suporte." & vbCrLf & vbCrLf & VariaveisPublicas.stCupomFiscal.mensagemerro)
            VariaveisPublicas.stFecharVenda.sat_chaveacesso = ""
            VariaveisPublicas.stFecharVenda.sat_extrato = "ERRO1"
            VariaveisPublicas.stFecharVenda.sat_nserie = ""
            VariaveisPublicas.stFecharVenda.xmlsat = ""
            Return False
        End If


        ' The flag is reused for the write step. The mensagemerro shown in the final message is
        ' the one set by the last failed write.
        wl_leuarquivo = False

        For wn_k = 1 To 3
            If tanca_grava_arquivo_XML(wc_qrcodedesc, wc_nomearquivopath) Then
                wl_leuarquivo = True
                Exit For
            End If
            Rotinas.mensagem("Atenção!", "Falha ao gravar arquivo do Cupom Fiscal. Clique no botão Fechar para tentar novamente.")
        Next

        If Not wl_leuarquivo Then
            Rotinas.mensagem("Atenção!", "O Cupom foi emitido, mas não foi possível GRAVAR ARQUIVO. Entre em contato com o Suporte LordaNor e informe o erro abaixo. Se possível fotografe essa tela para enviar ao Suporte." & vbCrLf & vbCrLf & VariaveisPublicas.stCupomFiscal.mensagemerro)
            VariaveisPublicas.stFecharVenda.sat_chaveacesso = ""
            VariaveisPublicas.stFecharVenda.sat_extrato = "ERRO2"
            VariaveisPublicas.stFecharVenda.sat_nserie = ""
            VariaveisPublicas.stFecharVenda.xmlsat = ""
            Return False
        End If

        ' The last coupon is recorded before printing, so it is saved even if a printing routine
        ' throws.
        tanca_parametros_ultimocupom(wc_numerocupom, wc_operacao, wc_cpfultimosat)

        ' wn_fabricante selects the printing routine: 8 and 9 call two different routines with the
        ' saved file path, and 9 also passes the IBPT line. Any other value prints nothing and
        ' still returns True.
        Select Case wn_fabricante
            Case 8
                imprimir_sat_Epson(wc_nomearquivopath)
            Case 9
                OutrasFuncoes.imprimir_sat_Windows(wc_nomearquivopath, wc_linhaimpostosIBPT)
        End Select

        Return True

    End Function

    ''' <summary>
    ''' Stores the XML in stFecharVenda.xmlsat before writing, so that value is set even when the
    ''' write fails. The file is created or overwritten, and any exception is kept in mensagemerro
    ''' and turned into False.
    ''' </summary>
    Public Function tanca_grava_arquivo_XML(wc_arquivoXML As String, wc_nomearquivopath As String) As Boolean

        Try
            VariaveisPublicas.stFecharVenda.xmlsat = wc_arquivoXML
            Using wa_Arq As New IO.StreamWriter(wc_nomearquivopath)
                wa_Arq.Write(wc_arquivoXML)
                wa_Arq.Close()
            End Using
        Catch
            VariaveisPublicas.stCupomFiscal.mensagemerro = Err.Description
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Writes the number, type and CPF of the last coupon into row 0 of parametros_tanca and saves
    ''' the whole table to parametros_tanca.xml in the current directory, the same file
    ''' atualiza_variaveis_tanca reads. Errors are shown, but the function returns True in every
    ''' case.
    ''' </summary>
    Public Function tanca_parametros_ultimocupom(wc_numerocupom As String, wc_tipocupom As String, wc_cpfultimosat As String) As Boolean

        Try

            frmIncial.DsLocal.parametros_tanca.Rows(0)("ultimosat") = wc_numerocupom
            frmIncial.DsLocal.parametros_tanca.Rows(0)("tipoultimosat") = wc_tipocupom
            frmIncial.DsLocal.parametros_tanca.Rows(0)("cpfultimosat") = wc_cpfultimosat

            frmIncial.DsLocal.parametros_tanca.AcceptChanges()

            frmIncial.DsLocal.parametros_tanca.WriteXml(CurDir() & "\parametros_tanca.xml")

        Catch
            Rotinas.erro_comum(Err.Description)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Reports whether a saved coupon file could be read, whether it is a cancellation, and, for a
    ''' cancellation, the text between the assinaturaQRCODE tags. Only the first line is checked, or
    ''' the second when the first does not start with &lt;CFe&gt; or &lt;CFeCanc&gt;, as in a file
    ''' that begins with an XML declaration. leituraok becomes True only when no exception occurred.
    ''' </summary>
    Public Function tipo_arquivo_SAT_Tanca(wc_nomedoarquivo As String) As DataTable

        Dim tbErro As New DataTable("retorno")

        tbErro.Columns.Add("leituraok", GetType(Boolean))
        tbErro.Columns.Add("cancelamento", GetType(Boolean))
        tbErro.Columns.Add("qrcode", GetType(String))

        tbErro.Rows.Add()
        tbErro.Rows(0)("leituraok") = False
        tbErro.Rows(0)("cancelamento") = False
        tbErro.Rows(0)("qrcode") = ""

        Try

            Dim readFile As New IO.StreamReader(wc_nomedoarquivo)

            Dim myString As String = readFile.ReadLine

            If Mid(myString, 1, 5) <> "<CFe>" And Mid(myString, 1, 9) <> "<CFeCanc>" Then
                myString = readFile.ReadLine
            End If

            readFile.Close()

            If Mid(myString, 1, 9) = "<CFeCanc>" Then
                tbErro.Rows(0)("cancelamento") = True
                tbErro.Rows(0)("qrcode") = Rotinas.conteudo_linha_entretexto(myString, "<assinaturaQRCODE>", "</assinaturaQRCODE>")
            End If

            tbErro.Rows(0)("leituraok") = True

        Catch ex As Exception

        End Try

        Return tbErro

    End Function

    ''' <summary>
    ''' Loads the SAT settings from parametros_tanca.xml in the current directory into stTanca. It
    ''' returns False with a message if the file is missing or cannot be read.
    ''' </summary>
    Public Function atualiza_variaveis_tanca() As Boolean

        Dim ArquivoParametros As New IO.FileInfo(CurDir() & "\parametros_tanca.xml")

        If Not ArquivoParametros.Exists Then
            Rotinas.erro_comum("Arquivo de configuração para SAT Tanca não encontrado.")
            Return False
        End If

        ' The rows are cleared first so that the row read from the file becomes row 0 instead of
        ' being added after old data; every value below is taken from row 0.
        frmIncial.DsLocal.parametros_tanca.Rows.Clear()

        Try
            frmIncial.DsLocal.parametros_tanca.ReadXml(CurDir() & "\parametros_tanca.xml")
        Catch ex As Exception
            Rotinas.erro_comum("Erro ao ler arquivo de configuração do SAT Tanca (parametros_tanca.xml).")
            Return False
        End Try
        With frmIncial.DsLocal.parametros_tanca.Rows(0)
            stTanca.pastasat = .Item("pastasat")

            stTanca.numeroserie = .Item("numeroserie")
            stTanca.codigoativacao = .Item("codigoativacao")

            stTanca.cnpjvelmerex = .Item("cnpjvelmerex")
            stTanca.signac = .Item("signac")

            stTanca.numerocaixa = .Item("numerocaixa")
            stTanca.cnpjcliente = .Item("cnpjcliente")
            stTanca.iecliente = .Item("iecliente")

            stTanca.ultimosat = .Item("ultimosat")
            stTanca.tipoultimosat = .Item("tipoultimosat")
            stTanca.cpfultimosat = .Item("cpfultimosat")

            stTanca.preview = .Item("preview")
        End With

        Return True

    End Function

    ''' <summary>
    ''' Splits dados on sep and returns the element at the zero-based posicao: for "a|b|c" and
    ''' posicao 1 the result is "b".
    ''' </summary>
    Public Function Sep_Delimitador(sep As String, posicao As Integer, dados As String) As String

        Dim ArrayRetorno() As String

        ArrayRetorno = dados.Split(sep)

        Return ArrayRetorno(posicao)

    End Function

    ''' <summary>
    ''' The bytes are read as UTF-8. Input that is not valid
    ''' Base64 throws FormatException.
    ''' </summary>
    Public Function Base64ToString(base64 As String) As String

        Dim utf8 As System.Text.Encoding = System.Text.Encoding.UTF8

        Dim buffer As Byte() = System.Convert.FromBase64String(base64)

        base64 = utf8.GetString(buffer)

        Return base64

    End Function

    ''' <summary>
    ''' Reads the return code and message from the pipe-delimited reply with
    ''' Rotinas.retorna_parte_string. For a status query the message is part 2; otherwise part 2 is
    ''' a validation code and part 3 is the message. Codes 06000, 07000 and 08000 return True. Code
    ''' 06010 shows the text from retorna_erro_validacao_Tanca, and any other code shows the reply's
    ''' message; both are shown only when wl_exibirerro is True.
    ''' </summary>
    Public Function TrataRetornoTanca(wc_stringretorno As String, Optional wl_consultastatus As Boolean = False, Optional wl_exibirerro As Boolean = True) As Boolean

        Dim wc_cod_retorno As String
        Dim wc_codigoerrovalidacao As String
        Dim wc_mensagemerro As String

        wc_cod_retorno = Rotinas.retorna_parte_string("|", 1, wc_stringretorno)

        If wl_consultastatus Then
            wc_codigoerrovalidacao = ""
            wc_mensagemerro = Rotinas.retorna_parte_string("|", 2, wc_stringretorno)
        Else
            wc_codigoerrovalidacao = Rotinas.retorna_parte_string("|", 2, wc_stringretorno)
            wc_mensagemerro = Rotinas.retorna_parte_string("|", 3, wc_stringretorno)
        End If

        ' Non-success cases leave this value in place and fall out of the Select, so they return
        ' False.
        TrataRetornoTanca = False

        Select Case wc_cod_retorno
            Case "06000"  ' SUCESSO.
                Return True
            Case "07000"    ' Consulta realizada com sucesso
                Return True
            Case "08000"
                Return True
            Case "06010"
                If wl_exibirerro Then Rotinas.erro_comum(retorna_erro_validacao_Tanca(wc_codigoerrovalidacao))
            Case Else
                If wl_exibirerro Then Rotinas.erro_comum(wc_mensagemerro)
        End Select

    End Function

    ''' <summary>
    ''' Code 9999 gives the plain message. Any other code is appended to it, so 1234 gives the
    ''' message followed by Código nº 1234.
    ''' </summary>
    Public Function retorna_erro_validacao_Tanca(wc_codigo As String) As String

        retorna_erro_validacao_Tanca = ""

        Select Case wc_codigo
            Case "9999"
                Return "Erro de Validação de Conteúdo."
        End Select

        Return "Erro de Validação de Conteúdo. Código nº " & wc_codigo & "."

    End Function

End Module
End Namespace
