' Builds a CF-e sale XML from a sale DataSet, sends it to the SAT device through EnviarDadosVenda,
' and, once the reply is accepted, decodes, saves and (for Bematech) prints the returned receipt.
' emitirCupomSAT_completo_Bema drives the flow. It fills an intermediate DataSet with
' OutrasFuncoes.carregar_dsECF, then concatenates the header, one det block per item and the
' total/payment tail. It hands the SAT reply to TrataRetornoBema and then to
' Bema_grava_imprime_atualiza. The code depends on shared state in stCupomFiscal, stBema, stLoja
' and stFecharVenda, so atualiza_variaveis_Bema must have loaded stBema from parametros_Bema.xml
' before any XML is built. Helpers for cancellation XML, reading saved SAT files and splitting
' replies sit alongside.
Imports System.Runtime.InteropServices
Imports DalreNix.DeclaraBema

Namespace DalreNix
Module EmitirSAT_Bema
    'Adicionei Função que emite Cupom com DataSet
    Dim str_Parametro As String = ""
    ' SAT makers by their wn_fabricante code (OutrasFuncoes.reemitir_cupom_fiscal); MFE, Control iD and Swebra have no code there.
    Enum eSAT_fabricante
        Elgin = 7
        Tanca = 8
        Dimep = 10
        Bematech = 11
        MFE = 12
        Control_iD = 13
        Swebra = 14
    End Enum
    ''' <summary>
    ''' Returns True once the SAT accepts the sale, even if saving or printing afterwards fails.
    ''' Returns False when test mode is cancelled, when TrataRetornoBema rejects the reply, or after
    ''' any exception, which is first shown through erro_comum.
    ''' </summary>
    Function emitirCupomSAT_completo_Bema(ByVal dsCupom As DataSet, ByVal wl_teste As Boolean) As Boolean
        Dim strRetornoSAT As String = ""
        Dim wc_envioCupom_resulta_string As String = ""
        ' Supplies the session number for EnviarDadosVenda; Next(999999) yields a value from 0 to
        ' 999998.
        Dim wc_aleatorio As New Random
        str_Parametro = ""
        Dim dsSAT As New DataSet
        ' The three tables start empty and get their columns here; carregar_dsECF fills them, so
        ' column names must match what it writes. The numeric columns drive decisions, while the
        ' "_c" columns hold preformatted text that goes straight into the XML.
        criar_tabela("itens", dsSAT, True)
        criar_tabela("formas", dsSAT, True)
        criar_tabela("fecha", dsSAT, True)
        With dsSAT.Tables("itens")
            .Columns.Add("codigo", GetType(String))
            .Columns.Add("descricao", GetType(String))
            .Columns.Add("aliquota", GetType(String))
            .Columns.Add("qtd", GetType(Integer))
            .Columns.Add("vlbruto", GetType(Single))
            .Columns.Add("desconto", GetType(Single))
            .Columns.Add("vlliquido", GetType(Single))
            .Columns.Add("vltotal", GetType(Single)) 'Desconsiderar se regime tributário for "Normal"

            .Columns.Add("qtd_c", GetType(String))
            .Columns.Add("vlbruto_c", GetType(String))
            .Columns.Add("desconto_c", GetType(String))
            .Columns.Add("vlliquido_c", GetType(String))
            .Columns.Add("vltotal_c", GetType(String))
            .Columns.Add("ncm", GetType(String))
            .Columns.Add("unidade", GetType(String))
            .Columns.Add("cod_regimeentrada", GetType(Integer))
            .Columns.Add("descontototal", GetType(Single))
            .Columns.Add("descontototal_c", GetType(String))
        End With

        With dsSAT.Tables("formas")
            .Columns.Add("descricao", GetType(String))
            .Columns.Add("valor", GetType(Single))
            .Columns.Add("parcelas", GetType(Integer))
            .Columns.Add("mensagem", GetType(String))
            .Columns.Add("valor_c", GetType(String))
            .Columns.Add("parcelas_c", GetType(String))
            .Columns.Add("codigoforma", GetType(String))
        End With

        With dsSAT.Tables("fecha")
            .Columns.Add("forma", GetType(String))
            .Columns.Add("desconto", GetType(String))
            .Columns.Add("total", GetType(String))
            .Columns.Add("ibpt", GetType(String))
            .Columns.Add("valoribpt", GetType(String))
        End With

        OutrasFuncoes.carregar_dsECF(dsCupom, dsSAT)
        'Declaro aqui variáveis para passar ao programa e facilitar a leitura
        'critica e depuração.
        Dim wn_i1 As Integer
        Dim wn_i2 As Integer
        Dim wn_valorcupomf As Single = 0
        Dim wc_valorcupom As String = ""
        Dim wc_itens_string As String = ""
        Dim wc_impostosIBPT As String = ""
        Try
            Dim wc_cpf00 As String = ""
            ' Strips the mask from the customer document. For pessoa 1, a 14-character CPF such as
            ' 123.456.789-09 becomes 12345678909. Otherwise an 18-character CNPJ such as
            ' 12.345.678/0001-95 becomes 12345678000195. Any other length leaves wc_cpf00 empty,
            ' so no CPF/CNPJ tag is written.
            If Not IsDBNull(stCupomFiscal.cpf) Then
                If stCupomFiscal.cpf <> "" Then
                    If stCupomFiscal.pessoa = 1 Then
                        If Len(stCupomFiscal.cpf) = 14 Then
                            wc_cpf00 = Mid(stCupomFiscal.cpf, 1, 3) + Mid(stCupomFiscal.cpf, 5, 3) + Mid(stCupomFiscal.cpf, 9, 3) + Mid(stCupomFiscal.cpf, 13, 2)
                        End If
                    Else
                        If Len(stCupomFiscal.cpf) = 18 Then
                            wc_cpf00 = Mid(stCupomFiscal.cpf, 1, 2) + Mid(stCupomFiscal.cpf, 4, 3) + Mid(stCupomFiscal.cpf, 8, 3) + Mid(stCupomFiscal.cpf, 12, 4) + Mid(stCupomFiscal.cpf, 17, 2)
                        End If
                    End If
                End If
            End If
            ' Expects cupom_cabec to have at least one row; the customer name comes from its first
            ' row.
            str_Parametro = preparar_tag_inicio(stCupomFiscal.pessoa, wc_cpf00, dsCupom.Tables("cupom_cabec").Rows(0)("nome"))

            ' Row order in "itens" sets the nItem numbering, because preparar_tag_produto derives
            ' nItem from the row index.
            For wn_i1 = 0 To dsSAT.Tables("itens").Rows.Count - 1
                With dsSAT.Tables("itens").Rows(wn_i1)
                    str_Parametro = str_Parametro & preparar_tag_produto(dsSAT.Tables("itens"), wn_i1)
                End With
            Next
            wn_valorcupomf = 0
            wc_valorcupom = ""
            ' The cupom value is the sum of all payment rows, for example 30.00 + 20.50 = 50.50.
            ' With no payment rows it stays 0, and that value is used by the single fallback MP in
            ' preparar_tag_final.
            If dsSAT.Tables("formas").Rows.Count = 1 Then
                With dsSAT.Tables("formas").Rows(0)
                    wn_valorcupomf = .Item("valor")
                End With
            Else
                For wn_i2 = 0 To dsSAT.Tables("formas").Rows.Count - 1
                    With dsSAT.Tables("formas").Rows(wn_i2)
                        wn_valorcupomf += .Item("valor")
                    End With
                Next
            End If
            wc_valorcupom = decimal_para_string(wn_valorcupomf)
            ' Requires "fecha" to hold a row; its valoribpt text becomes vCFeLei12741, and this
            ' call closes the document that preparar_tag_inicio opened.
            str_Parametro = str_Parametro & preparar_tag_final(dsSAT.Tables("formas"), wc_valorcupom, dsSAT.Tables("fecha").Rows(0)("valoribpt"))

            ' In test mode the XML is shown in frmXMLCupomTeste. The possibly edited text is sent
            ' only if the form sets xmlcupomtestereinviar; otherwise nothing reaches the SAT.
            If wl_teste Then
                stCupomFiscal.xmlcupomteste = str_Parametro
                stCupomFiscal.xmlcupomtestereinviar = False
                frmXMLCupomTeste.ShowDialog()
                If stCupomFiscal.xmlcupomtestereinviar Then
                    str_Parametro = stCupomFiscal.xmlcupomteste
                Else
                    Return False
                End If
            End If

            ' The native call returns a pointer, read here as an ANSI string; the reply is a
            ' "|"-separated record that both TrataRetornoBema and Bema_grava_imprime_atualiza
            ' split.
            strRetornoSAT = Marshal.PtrToStringAnsi(EnviarDadosVenda(wc_aleatorio.Next(999999), stBema.codigoativacao, str_Parametro))
            If Not TrataRetornoBema(strRetornoSAT) Then
                Return False
            End If

            ' The IBPT tax line is passed on only for printing the receipt.
            wc_impostosIBPT = Trim(dsSAT.Tables("fecha").Rows(0).Item("ibpt").ToString)

            ' Exceptions from saving and printing are swallowed so that a sale the SAT already
            ' accepted still returns True. Bema_grava_imprime_atualiza reports its own failures
            ' through mensagem and the ERRO1/ERRO2 markers.
            Try
                Bema_grava_imprime_atualiza(strRetornoSAT, "V", wc_impostosIBPT)
            Catch ex As Exception

            End Try

        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Opens the document through &lt;/dest&gt; and leaves infCFe and CFe open, so
    ''' preparar_tag_produto output and then preparar_tag_final must be appended in that order. Only
    ''' the customer name is escaped; the stBema values are inserted as they are. With an empty
    ''' document and name, dest is written empty.
    ''' </summary>
    Function preparar_tag_inicio(ByVal wn_pessoa As Integer, ByVal wc_cpfcnpj As String, ByVal wc_nomecliente As String) As String
        Dim wc_retorno As String = ""
        wc_nomecliente = Trim(wc_nomecliente)
        wc_cpfcnpj = Trim(wc_cpfcnpj)

        wc_retorno = wc_retorno & "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & "?>"
        wc_retorno = wc_retorno & "<CFe>"
        wc_retorno = wc_retorno & "<infCFe versaoDadosEnt=" & Chr(34) & "0.07" & Chr(34) & ">"
        wc_retorno = wc_retorno & "<ide>"
        wc_retorno = wc_retorno & "<CNPJ>" + stBema.cnpjvelmerex + "</CNPJ>"
        wc_retorno = wc_retorno & "<signAC>" + stBema.signac + "</signAC>"
        wc_retorno = wc_retorno & "<numeroCaixa>" + stBema.numerocaixa + "</numeroCaixa>"
        wc_retorno = wc_retorno & "</ide>"
        wc_retorno = wc_retorno & "<emit>"
        wc_retorno = wc_retorno & "<CNPJ>" + stBema.cnpjcliente + "</CNPJ>"
        wc_retorno = wc_retorno & "<IE>" + stBema.iecliente + "</IE>"
        wc_retorno = wc_retorno & "<cRegTribISSQN>1</cRegTribISSQN>"
        wc_retorno = wc_retorno & "<indRatISSQN>N</indRatISSQN>"
        wc_retorno = wc_retorno & "</emit>"
        wc_retorno = wc_retorno & "<dest>"
        If wc_cpfcnpj <> "" Then
            If wn_pessoa = 1 Then
                wc_retorno = wc_retorno & "<CPF>" + wc_cpfcnpj + "</CPF>"
            Else
                wc_retorno = wc_retorno & "<CNPJ>" + wc_cpfcnpj + "</CNPJ>"
            End If
        End If
        If wc_nomecliente <> "" Then wc_retorno = wc_retorno & "<xNome>" + System.Security.SecurityElement.Escape(wc_nomecliente) + "</xNome>"
        wc_retorno = wc_retorno & "</dest>"
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Produces the det block for row wn_l. The normal tax set from stLoja is used when the row's
    ''' cod_regimeentrada is 1 or stLoja.cfopST is empty; otherwise the ST set (cfopST, icms_cstST
    ''' and the ST rates) is used.
    ''' </summary>
    Function preparar_tag_produto(ByVal tbProduto As DataTable,
                                  ByVal wn_l As Integer) As String
        Dim wc_retorno As String = ""

        Dim wc_cfop, wc_cst_icms As String
        Dim wc_aliq_icms, wc_cst_pis, wc_aliq_pis As String
        Dim wc_cst_cofins, wc_aliq_cofins As String
        Dim wc_nitem As String

        Dim wl_cstnormal As Boolean = False
        If tbProduto.Rows(wn_l).Item("cod_regimeentrada") = 1 Then
            wl_cstnormal = True
        Else
            If stLoja.cfopST = "" Then
                wl_cstnormal = True
            End If
        End If
        If wl_cstnormal Then
            wc_cfop = stLoja.cfop
            wc_cst_icms = stLoja.icms_cst.ToString
            wc_aliq_icms = decimal_para_string(stLoja.icms_aliquota)
            wc_cst_pis = stLoja.pis_cst.ToString
            wc_aliq_pis = decimal_para_string_4decimaisDIV100(stLoja.pis_aliquota)
            wc_cst_cofins = stLoja.cofins_cst.ToString
            wc_aliq_cofins = decimal_para_string_4decimaisDIV100(stLoja.cofins_aliquota)
        Else
            wc_cfop = stLoja.cfopST
            wc_cst_icms = stLoja.icms_cstST.ToString
            wc_aliq_icms = decimal_para_string(stLoja.icms_aliquotaST)
            wc_cst_pis = stLoja.pis_cstST.ToString
            wc_aliq_pis = decimal_para_string_4decimaisDIV100(stLoja.pis_aliquotaST)
            wc_cst_cofins = stLoja.cofins_cstST.ToString
            wc_aliq_cofins = decimal_para_string_4decimaisDIV100(stLoja.cofins_aliquotaST)
        End If

        Dim drProduto As DataRow = tbProduto.Rows(wn_l)
        ' Quotes the 1-based item number for the attribute: row 0 gives nItem="1".
        wc_nitem = Chr(34) & CStr(wn_l + 1) & Chr(34)

        wc_retorno = wc_retorno & "<det nItem=" & wc_nitem & ">"
        wc_retorno = wc_retorno & "<prod>"
        wc_retorno = wc_retorno & "<cProd>" & System.Security.SecurityElement.Escape(drProduto.Item("codigo").ToString()) & "</cProd>"
        wc_retorno = wc_retorno & "<xProd>" & System.Security.SecurityElement.Escape(drProduto.Item("descricao").ToString()) & "</xProd>"
        ' NCM, quantity and unit price go in unescaped, as the preformatted text carregar_dsECF
        ' left in the row.
        wc_retorno = wc_retorno & "<NCM>" & drProduto.Item("ncm") & "</NCM>"
        wc_retorno = wc_retorno & "<CFOP>" & wc_cfop & "</CFOP>"
        wc_retorno = wc_retorno & "<uCom>" & System.Security.SecurityElement.Escape(drProduto.Item("unidade").ToString()) & "</uCom>"
        wc_retorno = wc_retorno & "<qCom>" & drProduto.Item("qtd_c") & "</qCom>"
        wc_retorno = wc_retorno & "<vUnCom>" & drProduto.Item("vlbruto_c") & "</vUnCom>"
        wc_retorno = wc_retorno & "<indRegra>T</indRegra>"
        ' A zero discount writes no vDesc. With quantity 1 the desconto_c text is used; any other
        ' quantity uses descontototal_c.
        If drProduto.Item("desconto") <> 0 Then
            If drProduto.Item("qtd") = 1 Then
                wc_retorno = wc_retorno & "<vDesc>" & drProduto.Item("desconto_c") & "</vDesc>"
            Else
                wc_retorno = wc_retorno & "<vDesc>" & drProduto.Item("descontototal_c") & "</vDesc>"
            End If
        End If
        wc_retorno = wc_retorno & "</prod>"
        wc_retorno = wc_retorno & "<imposto>"
        ' Regime "S" writes the ICMSSN102 group, with the chosen ICMS CST value as CSOSN, and
        ' PIS/COFINS groups carrying only the CST. pICMS is added only when stLoja.icms_aliquota
        ' is nonzero, a test that reads the normal rate whichever set was chosen.
        If stLoja.regime_tributario = "S" Then
            wc_retorno = wc_retorno & "<ICMS><ICMSSN102>"
            wc_retorno = wc_retorno & "<Orig>0</Orig>"
            wc_retorno = wc_retorno & "<CSOSN>" + wc_cst_icms + "</CSOSN>"
            If stLoja.icms_aliquota <> 0 Then
                wc_retorno = wc_retorno & "<pICMS>" + wc_aliq_icms + "</pICMS>"
            End If
            wc_retorno = wc_retorno & "</ICMSSN102></ICMS>"
            wc_retorno = wc_retorno & "<PIS>"
            wc_retorno = wc_retorno & "<PISSN>"
            wc_retorno = wc_retorno & "<CST>" + wc_cst_pis + "</CST>"
            wc_retorno = wc_retorno & "</PISSN>"
            wc_retorno = wc_retorno & "</PIS>"
            wc_retorno = wc_retorno & "<COFINS>"
            wc_retorno = wc_retorno & "<COFINSSN>"
            wc_retorno = wc_retorno & "<CST>" + wc_cst_cofins + "</CST>"
            wc_retorno = wc_retorno & "</COFINSSN>"
            wc_retorno = wc_retorno & "</COFINS>"
        Else
            Dim wc_stringICMS As String
            ' CST 40, 41, 50 or 60 uses the ICMS40 group without a rate; every other CST uses
            ' ICMS00 with pICMS.
            If wc_cst_icms = "40" Or wc_cst_icms = "41" Or wc_cst_icms = "50" Or wc_cst_icms = "60" Then
                wc_stringICMS = "ICMS40"
                wc_retorno = wc_retorno & "<ICMS><" + wc_stringICMS + ">"
                wc_retorno = wc_retorno & "<Orig>0</Orig>"
                wc_retorno = wc_retorno & "<CST>" + wc_cst_icms + "</CST>"
                wc_retorno = wc_retorno & "</" + wc_stringICMS + "></ICMS>"
            Else
                wc_stringICMS = "ICMS00"
                wc_retorno = wc_retorno & "<ICMS><" + wc_stringICMS + ">"
                wc_retorno = wc_retorno & "<Orig>0</Orig>"
                wc_retorno = wc_retorno & "<CST>" + wc_cst_icms + "</CST>"
                wc_retorno = wc_retorno & "<pICMS>" + wc_aliq_icms + "</pICMS>"
                wc_retorno = wc_retorno & "</" + wc_stringICMS + "></ICMS>"
            End If
            ' PIS and COFINS share vltotal_c as their base, with rates formatted by
            ' decimal_para_string_4decimaisDIV100.
            wc_retorno = wc_retorno & "<PIS><PISAliq>"
            wc_retorno = wc_retorno & "<CST>" + wc_cst_pis + "</CST>"
            wc_retorno = wc_retorno & "<vBC>" & drProduto.Item("vltotal_c") & "</vBC>"
            wc_retorno = wc_retorno & "<pPIS>" + wc_aliq_pis + "</pPIS>"
            wc_retorno = wc_retorno & "</PISAliq></PIS>"

            wc_retorno = wc_retorno & "<COFINS><COFINSAliq>"
            wc_retorno = wc_retorno & "<CST>" + wc_cst_cofins + "</CST>"
            wc_retorno = wc_retorno & "<vBC>" & drProduto.Item("vltotal_c") & "</vBC>"
            wc_retorno = wc_retorno & "<pCOFINS>" + wc_aliq_cofins + "</pCOFINS>"
            wc_retorno = wc_retorno & "</COFINSAliq></COFINS>"
        End If
        wc_retorno = wc_retorno & "</imposto>"
        wc_retorno = wc_retorno & "</det>"
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Writes the total and payment groups and closes infCFe and CFe. Each payment row gives one MP
    ''' from its codigoforma and valor_c; wc_valorcupom is used only in the no-row fallback, which
    ''' writes a single MP with code "90".
    ''' </summary>
    Function preparar_tag_final(ByVal tbFormas As DataTable, ByVal wc_valorcupom As String, ByVal wc_impostosIBPT As String) As String
        Dim wc_retorno As String = ""

        wc_retorno = wc_retorno & "<total>"
        wc_retorno = wc_retorno & "<vCFeLei12741>" & wc_impostosIBPT & "</vCFeLei12741>"
        wc_retorno = wc_retorno & "</total>"

        wc_retorno = wc_retorno & "<pgto>"
        If tbFormas.Rows.Count = 0 Then
            wc_retorno = wc_retorno & "<MP>"
            wc_retorno = wc_retorno & "<cMP>" + "90" + "</cMP>"
            wc_retorno = wc_retorno & "<vMP>" & wc_valorcupom & "</vMP>"
            wc_retorno = wc_retorno & "</MP>"
        Else
            Dim wn_i As Integer
            For wn_i = 0 To tbFormas.Rows.Count - 1
                With tbFormas.Rows(wn_i)
                    wc_retorno = wc_retorno & "<MP>"
                    wc_retorno = wc_retorno & "<cMP>" & tbFormas.Rows(wn_i)("codigoforma") & "</cMP>"
                    wc_retorno = wc_retorno & "<vMP>" & tbFormas.Rows(wn_i)("valor_c") & "</vMP>"
                    wc_retorno = wc_retorno & "</MP>"
                End With
            Next
        End If
        wc_retorno = wc_retorno & "</pgto>"

        wc_retorno = wc_retorno & "</infCFe>"
        wc_retorno = wc_retorno & "</CFe>"
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Builds a standalone cancellation document for the given access key, reusing the same ide
    ''' values as a sale; emit, dest, total and infAdic are left empty.
    ''' </summary>
    Function retorna_xml_cancelamento_Bema(ByVal wc_chaveacesso As String) As String
        Dim wc_retorno As String = ""
        wc_retorno = wc_retorno & "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        wc_retorno = wc_retorno & "<CFeCanc>"
        wc_retorno = wc_retorno & "<infCFe chCanc=" & Chr(34) + wc_chaveacesso + Chr(34) + ">"
        wc_retorno = wc_retorno & "<ide>"
        wc_retorno = wc_retorno & "<CNPJ>" + stBema.cnpjvelmerex + "</CNPJ>"
        wc_retorno = wc_retorno & "<signAC>" + stBema.signac + "</signAC>"
        wc_retorno = wc_retorno & "<numeroCaixa>" + stBema.numerocaixa + "</numeroCaixa>"
        wc_retorno = wc_retorno & "</ide>"
        wc_retorno = wc_retorno & "<emit/>"
        wc_retorno = wc_retorno & "<dest>"
        wc_retorno = wc_retorno & "</dest>"
        wc_retorno = wc_retorno & "<total></total>"
        wc_retorno = wc_retorno & "<infAdic></infAdic>"
        wc_retorno = wc_retorno & "</infCFe>"
        wc_retorno = wc_retorno & "</CFeCanc>"
        Return wc_retorno
    End Function

    ''' <summary>
    ''' Processes an accepted SAT reply in three steps: decode the XML, write it under
    ''' stBema.pastasat, then record it as the last coupon. Failures are flagged in
    ''' stFecharVenda.sat_extrato as "ERRO1" for the decode step or "ERRO2" for the write step.
    ''' Printing happens only for the Bematech maker. Returns False if either of the first two steps
    ''' never succeeds.
    ''' </summary>
    Function Bema_grava_imprime_atualiza(ByVal wc_variavelretornoSAT As String, ByVal wc_operacao As String, ByVal wc_linhaimpostosIBPT As String) As Boolean
        Dim wc_arquivoretornoXML As String = ""
        Dim wr_arquivoCUPOM_RDP As String = ""
        Dim wc_nomearquivo As String = ""
        Dim wc_nomearquivopath As String = ""
        Dim wc_cpfultimosat As String = ""

        Dim wn_i As Integer
        Dim wl_leu_arquivo As Boolean = False
        ' Reply fields are zero-based Split indices: for a|b|c|d|e|f|XML|h|NAME|j|CPF, index 6 is
        ' XML, 8 is NAME and 10 is CPF. A shorter reply or bad base64 throws here and is caught,
        ' so the loop tries again.
        For wn_i = 1 To 3
            Try
                wc_arquivoretornoXML = Sep_Delimitador("|", 6, wc_variavelretornoSAT)
                '=== convrtendo base64 em string e gravando
                wr_arquivoCUPOM_RDP = Base64ToString(wc_arquivoretornoXML)
                wc_nomearquivo = Sep_Delimitador("|", 8, wc_variavelretornoSAT)
                wc_nomearquivopath = stBema.pastasat + "\" + wc_nomearquivo + ".xml"
                wc_cpfultimosat = Sep_Delimitador("|", 10, wc_variavelretornoSAT)
                wl_leu_arquivo = True
                Exit For
            Catch ex As Exception
                stCupomFiscal.mensagemerro = Err.Description
                mensagem("Atenção!", "Falha na coversão do Arquivo do Sat. Clique no botão Fechar para tentar novamente.")
            End Try
        Next
        If Not wl_leu_arquivo Then
            mensagem("Atenção!", "O Cupom foi emitido, mas não foi possível CONVERTER ARQUIVO. Entre em contato com o Suporte LordaNor e informe o erro abaixo. Se possível fotografe essa tela para enviar ao Suporte." + vbCrLf + vbCrLf + stCupomFiscal.mensagemerro)
            With stFecharVenda
                .sat_chaveacesso = ""
                .sat_extrato = "ERRO1" 'se essa informação for ERRO1 o programa deverá entender que teve erro ao gravar o arquivo
                .sat_nserie = ""
                .xmlsat = ""
            End With
            Return False
        End If
        ' The same flag is reused to track whether the file write succeeded.
        wl_leu_arquivo = False
        '================================================ Salvando Arquivo na Pasta do SAT
        For wn_i = 1 To 3
            If Bema_grava_arquivo_XML(wr_arquivoCUPOM_RDP, wc_nomearquivopath) Then
                wl_leu_arquivo = True
                Exit For
            Else
                mensagem("Atenção!", "Falha ao gravar arquivo do Cupom Fiscal. Clique no botão Fechar para tentar novamente.")
            End If
        Next
        If Not wl_leu_arquivo Then
            mensagem("Atenção!", "O Cupom foi emitido, mas não foi possível GRAVAR ARQUIVO. Entre em contato com o Suporte LordaNor e informe o erro abaixo. Se possível fotografe essa tela para enviar ao Suporte." + vbCrLf + vbCrLf + stCupomFiscal.mensagemerro)
            With stFecharVenda
                .sat_chaveacesso = ""
                .sat_extrato = "ERRO2" 'se essa informação for ERRO2 o programa deverá entender que teve erro ao gravar o arquivo
                .sat_nserie = ""
                .xmlsat = ""
            End With
            Return False
        End If
        ' The last-coupon record is written only after the file is on disk, so it never names a
        ' file that failed to save.
        Bema_parametros_ultimocupom(wc_nomearquivo, wc_operacao, wc_cpfultimosat)
        '================================================================
        Select Case wn_fabricante
            Case eSAT_fabricante.Elgin

            Case eSAT_fabricante.MFE, Is = eSAT_fabricante.Tanca

            Case eSAT_fabricante.Control_iD

            Case eSAT_fabricante.Dimep

            Case eSAT_fabricante.Swebra

            Case eSAT_fabricante.Bematech
                imprimir_sat_Windows(wc_nomearquivopath, wc_linhaimpostosIBPT)
        End Select
        Return True
    End Function
    ''' <summary>
    ''' Stores the XML in stFecharVenda.xmlsat before opening the file, so the text is kept even if
    ''' the write fails. The StreamWriter overwrites any existing file. On failure the error text
    ''' goes to stCupomFiscal.mensagemerro for the caller's message.
    ''' </summary>
    Function Bema_grava_arquivo_XML(ByVal wc_arquivoXML As String, ByVal wc_nomearquivopath As String) As Boolean
        Dim wClArquivo As System.IO.StreamWriter = Nothing
        Try
            stFecharVenda.xmlsat = wc_arquivoXML
            wClArquivo = New System.IO.StreamWriter(wc_nomearquivopath)
            wClArquivo.Write(wc_arquivoXML)
            wClArquivo.Close()
            Return True
        Catch ex As Exception
            stCupomFiscal.mensagemerro = Err.Description
            Try
                If wClArquivo IsNot Nothing Then wClArquivo.Close()
            Catch
            End Try
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Updates the first row of parametros_bema and writes it to parametros_Bema.xml in the current
    ''' directory, the same file atualiza_variaveis_Bema reads. Errors are shown, and the function
    ''' returns True in every case.
    ''' </summary>
    Function Bema_parametros_ultimocupom(ByVal wc_numerocupom As String, ByVal wc_tipocupom As String, ByVal wc_cpfultimosat As String) As Boolean
        Try
            With frmIncial
                .DsLocal.parametros_bema.Rows(0).Item("ultimosat") = wc_numerocupom
                .DsLocal.parametros_bema.Rows(0).Item("tipoultimosat") = wc_tipocupom
                .DsLocal.parametros_bema.Rows(0).Item("cpfultimosat") = wc_cpfultimosat
                .DsLocal.parametros_bema.AcceptChanges()
                .DsLocal.parametros_bema.WriteXml(CurDir() + "\parametros_Bema.xml")
            End With
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Returns a one-row table. leituraok is True only if reading finished without an exception.
    ''' cancelamento and qrcode are filled only for a cancellation file.
    ''' </summary>
    Function tipo_arquivo_SAT_Bema(ByVal wc_nomedoarquivo As String) As DataTable
        Dim dtRetorno As New DataTable("retorno")
        With dtRetorno
            .Columns.Add("leituraok", GetType(Boolean))
            .Columns.Add("cancelamento", GetType(Boolean))
            .Columns.Add("qrcode", GetType(String))
            .Rows.Add()
            .Rows(0).Item("leituraok") = False
            .Rows(0).Item("cancelamento") = False
            .Rows(0).Item("qrcode") = ""
        End With
        Try
            Using wClArquivo As New System.IO.StreamReader(wc_nomedoarquivo)
            Dim linha As String = wClArquivo.ReadLine()
            ' Checks only the first line, and the second line when the first does not start with
            ' <CFe> or <CFeCanc>, for example an XML declaration line. The root tag and the QR
            ' code signature must therefore sit on the line that is checked.
            If Mid(linha, 1, 5) <> "<CFe>" And Mid(linha, 1, 9) <> "<CFeCanc>" Then
                linha = wClArquivo.ReadLine()
            End If
            If Mid(linha, 1, 9) = "<CFeCanc>" Then
                dtRetorno.Rows(0).Item("cancelamento") = True
                dtRetorno.Rows(0).Item("qrcode") = conteudo_linha_entretexto(linha, "<assinaturaQRCODE>", "</assinaturaQRCODE>")
            End If
            End Using
            dtRetorno.Rows(0).Item("leituraok") = True
        Catch ex As Exception

        End Try
        Return dtRetorno
    End Function
    ''' <summary>
    ''' Must run before any emission, since preparar_tag_inicio, retorna_xml_cancelamento_Bema and
    ''' EnviarDadosVenda read stBema. Returns False with a message if the file is missing or cannot
    ''' be parsed.
    ''' </summary>
    Function atualiza_variaveis_Bema() As Boolean
        Dim archivoDeLectura As New System.IO.FileInfo(CurDir() + "\parametros_Bema.xml")
        If Not archivoDeLectura.Exists Then
            erro_comum("Arquivo de configuração para SAT Bema não encontrado.")
            Return False
        End If
        With frmIncial
            ' Clears the rows first so ReadXml does not add a second row beside the old one,
            ' because every reader here uses Rows(0).
            .DsLocal.parametros_bema.Rows.Clear()
            Try
                .DsLocal.parametros_bema.ReadXml(CurDir() + "\parametros_Bema.xml")
            Catch ex As Exception
                erro_comum("Erro ao ler arquivo de configuração do SAT Bema (parametros_Bema.xml).")
                Return False
            End Try
            With .DsLocal.parametros_bema.Rows(0)
                stBema.pastasat = .Item("pastasat")
                stBema.numeroserie = .Item("numeroserie")
                stBema.codigoativacao = .Item("codigoativacao")
                stBema.cnpjvelmerex = .Item("cnpjvelmerex")
                stBema.signac = .Item("signac")
                stBema.numerocaixa = .Item("numerocaixa")
                stBema.cnpjcliente = .Item("cnpjcliente")
                stBema.iecliente = .Item("iecliente")
                stBema.ultimosat = .Item("ultimosat")
                stBema.tipoultimosat = .Item("tipoultimosat")
                stBema.cpfultimosat = .Item("cpfultimosat")
                stBema.preview = .Item("preview")
            End With
        End With
        Return True
    End Function
    ''' <summary>
    ''' Uses a zero-based position and throws when dados has too few fields; callers rely on that
    ''' exception to detect a short reply.
    ''' </summary>
    Function Sep_Delimitador(ByVal sep As String, ByVal posicao As Integer, ByVal dados As String) As String
        Dim separa() As String = dados.Split(sep)
        Return separa(posicao)
    End Function
    ''' <summary>
    ''' Decodes the base64 bytes as UTF-8; invalid input throws FormatException from
    ''' Convert.FromBase64String.
    ''' </summary>
    Public Function Base64ToString(ByVal base64 As String) As String
        Dim encoding As New System.Text.UTF8Encoding()
        Dim data() As Byte = Convert.FromBase64String(base64)
        base64 = encoding.GetString(data)
        Return base64
    End Function
    ''' <summary>
    ''' Treats reply codes 06000, 07000 and 08000 as success. On 06010 it shows the validation text
    ''' built from the message position; any other code shows the complement. wl_consultastatus
    ''' takes the complement from position 2 instead of 3, with no message. wl_exibirerro False
    ''' hides the error but still returns False.
    ''' </summary>
    Public Function TrataRetornoBema(wc_stringretorno As String, Optional wl_consultastatus As Boolean = False, Optional wl_exibirerro As Boolean = True) As Boolean
        Dim wc_codigoretorno As String
        Dim wc_mensagemretorno As String
        Dim wc_complemento As String
        wc_codigoretorno = retorna_parte_string("|", 1, wc_stringretorno)
        If wl_consultastatus Then
            wc_mensagemretorno = ""
            wc_complemento = retorna_parte_string("|", 2, wc_stringretorno)
        Else
            wc_mensagemretorno = retorna_parte_string("|", 2, wc_stringretorno)
            wc_complemento = retorna_parte_string("|", 3, wc_stringretorno)
        End If
        Dim wl_retornook As Boolean = False
        Select Case wc_codigoretorno
            Case "06000"
                wl_retornook = True
            Case "07000"
                wl_retornook = True
            Case "08000"
                wl_retornook = True
            Case "06010"
                If wl_exibirerro Then erro_comum(retorna_erro_validacao_Bema(wc_mensagemretorno))
            Case Else
                If wl_exibirerro Then erro_comum(wc_complemento)
        End Select
        Return wl_retornook
    End Function
    ''' <summary>
    ''' Always returns the sentence with the code appended, for example "123" gives "Erro de
    ''' Validação de Conteúdo. Código nº 123.", because the last assignment sets the result whatever
    ''' the Select chose.
    ''' </summary>
    Public Function retorna_erro_validacao_Bema(wc_codigo As String) As String
        Dim wc_descricaoerro As String = ""
        Select Case wc_codigo
            Case "9999"
            Case Else
                wc_descricaoerro = "Erro de Validação de Conteúdo."
        End Select
        wc_descricaoerro = "Erro de Validação de Conteúdo. Código nº " + wc_codigo + "."
        Return wc_descricaoerro
    End Function

End Module
End Namespace
