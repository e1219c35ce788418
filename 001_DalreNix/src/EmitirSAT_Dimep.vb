' Builds a CF-e SAT sale XML from a coupon DataSet, sends it through
' DeclaraDimep.EnviarDadosVenda, and on success saves, records and optionally prints the returned
' coupon. Emission copies the coupon into local item, payment and closing tables, then
' concatenates the XML in a fixed order: preparar_tag_inicio, one preparar_tag_produto per item,
' then preparar_tag_final. The reply is a "|"-separated string; TrataRetornoDimep decides success
' and Dimep_grava_imprime_atualiza extracts and stores the issued XML. Device settings live in
' parametros_dimep.xml in the current directory, which atualiza_variaveis_Dimep loads and
' Dimep_parametros_ultimocupom rewrites.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.IO

Namespace DalreNix
    Module EmitirSAT_Dimep
        ''' <summary>
        ''' Module-level buffer for the XML being built; emitirCupomSAT_completo_Dimep resets it at
        ''' the start of every emission so text from an earlier sale is never carried over.
        ''' </summary>
        Dim str_Parametro As String = ""
        ''' <summary>
        ''' Returns True once the device has accepted the sale, even if saving or printing the
        ''' returned coupon fails afterwards. Returns False on a rejected reply, an exception, or a
        ''' test preview the user did not confirm. With wl_teste set, the XML is shown for
        ''' inspection before sending.
        ''' </summary>
        Public Function emitirCupomSAT_completo_Dimep(ByVal dsCupom As DataSet, ByVal wl_teste As Boolean) As Boolean
            Dim wc_retorno As String = ""
            Dim wc_mensagemErro As String = ""
            Dim Random As New Random
            Dim wn_CodigoSessao As Integer
            Dim wc_numerocupom As String

            ' Must be cleared here because the buffer is shared module state and is only ever
            ' appended to below.
            str_Parametro = ""

            ' Working tables filled by carregar_dsECF: "itens" holds one row per product, "formas"
            ' one row per payment, and "fecha" the closing totals, of which only row 0 is read.
            Dim dsSat As New DataSet
            Rotinas.criar_tabela("itens", dsSat, True)
            Rotinas.criar_tabela("formas", dsSat, True)
            Rotinas.criar_tabela("fecha", dsSat, True)

            ' Numeric columns (qtd, desconto, valor) drive the decisions below, while the "_c"
            ' string columns hold the already formatted text written straight into the XML.
            dsSat.Tables("itens").Columns.Add("codigo", GetType(String))
            dsSat.Tables("itens").Columns.Add("descricao", GetType(String))
            dsSat.Tables("itens").Columns.Add("aliquota", GetType(String))
            dsSat.Tables("itens").Columns.Add("qtd", GetType(Integer))
            dsSat.Tables("itens").Columns.Add("vlbruto", GetType(Single))
            dsSat.Tables("itens").Columns.Add("desconto", GetType(Single))
            dsSat.Tables("itens").Columns.Add("vlliquido", GetType(Single))
            dsSat.Tables("itens").Columns.Add("vltotal", GetType(Single))
            dsSat.Tables("itens").Columns.Add("qtd_c", GetType(String))
            dsSat.Tables("itens").Columns.Add("vlbruto_c", GetType(String))
            dsSat.Tables("itens").Columns.Add("desconto_c", GetType(String))
            dsSat.Tables("itens").Columns.Add("vlliquido_c", GetType(String))
            dsSat.Tables("itens").Columns.Add("vltotal_c", GetType(String))
            dsSat.Tables("itens").Columns.Add("ncm", GetType(String))
            dsSat.Tables("itens").Columns.Add("unidade", GetType(String))
            dsSat.Tables("itens").Columns.Add("cod_regimeentrada", GetType(Integer))
            dsSat.Tables("itens").Columns.Add("descontototal", GetType(Single))
            dsSat.Tables("itens").Columns.Add("descontototal_c", GetType(String))

            ' codigoforma becomes the payment code cMP and valor_c its amount vMP; valor is used
            ' only to compute the coupon total.
            dsSat.Tables("formas").Columns.Add("descricao", GetType(String))
            dsSat.Tables("formas").Columns.Add("valor", GetType(Single))
            dsSat.Tables("formas").Columns.Add("parcelas", GetType(Integer))
            dsSat.Tables("formas").Columns.Add("mensagem", GetType(String))
            dsSat.Tables("formas").Columns.Add("valor_c", GetType(String))
            dsSat.Tables("formas").Columns.Add("parcelas_c", GetType(String))
            dsSat.Tables("formas").Columns.Add("codigoforma", GetType(String))
            ' valoribpt goes into the XML total tag, and ibpt is the text handed to the printing
            ' routine after a successful sale.
            dsSat.Tables("fecha").Columns.Add("forma", GetType(String))
            dsSat.Tables("fecha").Columns.Add("desconto", GetType(String))
            dsSat.Tables("fecha").Columns.Add("total", GetType(String))
            dsSat.Tables("fecha").Columns.Add("ibpt", GetType(String))
            dsSat.Tables("fecha").Columns.Add("valoribpt", GetType(String))

            ' Fills the three tables from dsCupom; everything after this reads dsSat, not dsCupom,
            ' except the customer name.
            OutrasFuncoes.carregar_dsECF(dsCupom, dsSat)

            Dim wn_l As Integer
            Dim wn_k As Integer
            Dim wn_somacupom As Single = 0
            Dim wc_somacupom As String = ""
            Dim wc_xmlCFe As String = ""


            Try

                ' Holds the buyer's document with punctuation removed, or stays empty, in which
                ' case preparar_tag_inicio writes no CPF or CNPJ tag.
                Dim wc_cpfcnpj As String = ""

                If Not IsDBNull(VariaveisPublicas.stCupomFiscal.cpf) Then
                    If VariaveisPublicas.stCupomFiscal.cpf <> "" Then
                        If VariaveisPublicas.stCupomFiscal.pessoa = 1 Then
                            ' A masked CPF has 14 characters; "123.456.789-01" becomes "123" &
                            ' "456" & "789" & "01" = "12345678901". Any other length leaves the
                            ' document empty.
                            If Len(VariaveisPublicas.stCupomFiscal.cpf) = 14 Then
                                wc_cpfcnpj = Mid(VariaveisPublicas.stCupomFiscal.cpf, 1, 3) & Mid(VariaveisPublicas.stCupomFiscal.cpf, 5, 3) & Mid(VariaveisPublicas.stCupomFiscal.cpf, 9, 3) & Mid(VariaveisPublicas.stCupomFiscal.cpf, 13, 2)
                            End If
                        Else
                            ' For pessoa other than 1, an 18-character masked CNPJ is expected;
                            ' "12.345.678/0001-90" becomes "12" & "345" & "678" & "0001" & "90" =
                            ' "12345678000190".
                            If Len(VariaveisPublicas.stCupomFiscal.cpf) = 18 Then
                                wc_cpfcnpj = Mid(VariaveisPublicas.stCupomFiscal.cpf, 1, 2) & Mid(VariaveisPublicas.stCupomFiscal.cpf, 4, 3) & Mid(VariaveisPublicas.stCupomFiscal.cpf, 8, 3) & Mid(VariaveisPublicas.stCupomFiscal.cpf, 12, 4) & Mid(VariaveisPublicas.stCupomFiscal.cpf, 17, 2)
                            End If
                        End If
                    End If
                End If


                ' Opens the CFe document; the customer name comes from row 0 of cupom_cabec, so
                ' that table must have at least one row.
                str_Parametro = preparar_tag_inicio(VariaveisPublicas.stCupomFiscal.pessoa, wc_cpfcnpj, dsCupom.Tables("cupom_cabec").Rows(0).Item("nome"))

                ' Items are appended in table order, and the row index also sets each item's nItem
                ' number.
                For wn_l = 0 To dsSat.Tables("itens").Rows.Count - 1
                    With dsSat.Tables("itens").Rows(wn_l)

                        str_Parametro = str_Parametro & preparar_tag_produto(dsSat.Tables("itens"), wn_l)

                    End With
                Next

                wn_somacupom = 0
                wc_somacupom = ""

                ' One payment row gives the total directly. Otherwise the rows are summed, so
                ' 30.50 and 19.50 give 50.00, and with no rows the total stays 0.
                If dsSat.Tables("formas").Rows.Count = 1 Then
                    With dsSat.Tables("formas").Rows(0)
                        wn_somacupom = .Item("valor")
                    End With
                Else
                    For wn_k = 0 To dsSat.Tables("formas").Rows.Count - 1
                        With dsSat.Tables("formas").Rows(wn_k)
                            wn_somacupom = wn_somacupom + .Item("valor")
                        End With
                    Next
                End If

                ' The formatted total is used only when there are no payment rows, as the amount
                ' of the single default payment entry.
                wc_somacupom = Rotinas.decimal_para_string(wn_somacupom)

                ' Closes the document opened by preparar_tag_inicio; the payment table and the
                ' IBPT value must come from the same dsSat.
                str_Parametro = str_Parametro & preparar_tag_final(dsSat.Tables("formas"), wc_somacupom, dsSat.Tables("fecha").Rows(0).Item("valoribpt"))

                ' Test mode puts the XML in stCupomFiscal and opens frmXMLCupomTeste. The form
                ' signals "send" through xmlcupomtestereinviar, and the possibly edited XML is
                ' read back from xmlcupomteste.
                If wl_teste Then
                    VariaveisPublicas.stCupomFiscal.xmlcupomteste = str_Parametro
                    VariaveisPublicas.stCupomFiscal.xmlcupomtestereinviar = False
                    frmXMLCupomTeste.ShowDialog()
                    ' If the user closes the preview without confirming, nothing is sent and the
                    ' emission reports failure.
                    If VariaveisPublicas.stCupomFiscal.xmlcupomtestereinviar Then
                        str_Parametro = VariaveisPublicas.stCupomFiscal.xmlcupomteste
                    Else
                        Return False
                    End If
                End If

                ' A random number below 999999 serves as the session code. The native call returns
                ' a pointer to an ANSI string, which is converted into the "|"-separated reply.
                wc_retorno = Marshal.PtrToStringAnsi(DeclaraDimep.EnviarDadosVenda(Random.Next(999999), VariaveisPublicas.stDimep.codigoativacao, str_Parametro))

                ' Any reply code other than the accepted ones stops here, after TrataRetornoDimep
                ' has shown the error.
                If Not TrataRetornoDimep(wc_retorno) Then
                    Return False
                End If

                ' Read only after acceptance, because it is needed only for printing.
                Dim wc_impostosIBPT As String = Trim(dsSat.Tables("fecha").Rows(0).Item("ibpt").ToString)

                ' Errors while saving or printing are swallowed so that a sale the device already
                ' accepted still returns True. Dimep_grava_imprime_atualiza reports its own
                ' failures to the user.
                Try
                    Dimep_grava_imprime_atualiza(wc_retorno, "V", wc_impostosIBPT)

                Catch ex As Exception

                End Try

            Catch ex As Exception
                ' Any exception during XML building or sending shows the error text and reports
                ' failure.
                Rotinas.erro_comum(Err.Description)
                Return False
            End Try

            Return True

        End Function
        ''' <summary>
        ''' Returns the opening of the sale XML: the declaration, CFe and infCFe start tags, the ide
        ''' and emit groups taken from stDimep, and a dest group. infCFe is left open for
        ''' preparar_tag_final to close.
        ''' </summary>
        Public Function preparar_tag_inicio(ByVal wn_pessoa As Integer, ByVal wc_cpfcnpj As String, ByVal wc_nomecliente As String) As String

            Dim wc_xmlCFe As String = ""
            wc_nomecliente = Trim(wc_nomecliente)

            wc_cpfcnpj = Trim(wc_cpfcnpj)

            ' Values from stDimep are inserted without escaping, so they must already be valid XML
            ' text.
            wc_xmlCFe = wc_xmlCFe & "<?xml version=""1.0"" encoding=""UTF-8""?>"
            wc_xmlCFe = wc_xmlCFe & "<CFe>"
            wc_xmlCFe = wc_xmlCFe & "<infCFe versaoDadosEnt=""0.07"">"

            wc_xmlCFe = wc_xmlCFe & "<ide>"
            wc_xmlCFe = wc_xmlCFe & "<CNPJ>" & VariaveisPublicas.stDimep.cnpjvelmerex & "</CNPJ>"
            wc_xmlCFe = wc_xmlCFe & "<signAC>" & VariaveisPublicas.stDimep.signac & "</signAC>"
            wc_xmlCFe = wc_xmlCFe & "<numeroCaixa>" & VariaveisPublicas.stDimep.numerocaixa & "</numeroCaixa>"
            wc_xmlCFe = wc_xmlCFe & "</ide>"

            wc_xmlCFe = wc_xmlCFe & "<emit>"
            wc_xmlCFe = wc_xmlCFe & "<CNPJ>" & VariaveisPublicas.stDimep.cnpjcliente & "</CNPJ>"
            wc_xmlCFe = wc_xmlCFe & "<IE>" & VariaveisPublicas.stDimep.iecliente & "</IE>"
            wc_xmlCFe = wc_xmlCFe & "<cRegTribISSQN>1</cRegTribISSQN>"
            wc_xmlCFe = wc_xmlCFe & "<indRatISSQN>N</indRatISSQN>"
            wc_xmlCFe = wc_xmlCFe & "</emit>"

            ' dest is always written, but it is empty when there is neither a document nor a name.
            ' pessoa 1 selects the CPF tag and any other value selects CNPJ.
            wc_xmlCFe = wc_xmlCFe & "<dest>"
            If wc_cpfcnpj <> "" Then
                If wn_pessoa = 1 Then
                    wc_xmlCFe = wc_xmlCFe & "<CPF>" & wc_cpfcnpj & "</CPF>"
                Else
                    wc_xmlCFe = wc_xmlCFe & "<CNPJ>" & wc_cpfcnpj & "</CNPJ>"
                End If
            End If
            If wc_nomecliente <> "" Then
                ' SecurityElement.Escape turns characters such as & and < into entities so a
                ' customer name cannot break the XML.
                wc_xmlCFe = wc_xmlCFe & "<xNome>" & System.Security.SecurityElement.Escape(wc_nomecliente) & "</xNome>"
            End If
            wc_xmlCFe = wc_xmlCFe & "</dest>"

            Return wc_xmlCFe

        End Function
        ''' <summary>
        ''' Returns one det element for row wn_l of the item table, with the product data and a tax
        ''' group whose layout depends on stLoja.regime_tributario and on the item's CST.
        ''' </summary>
        Public Function preparar_tag_produto(ByVal tbProduto As DataTable, ByVal wn_l As Integer) As String
            Dim wc_produto As String = ""

            Dim wc_cfop As String
            Dim wc_cst_icms As String
            Dim wc_pct_icms As String
            Dim wc_cst_pis As String
            Dim wc_pct_pis As String
            Dim wc_cst_cofins As String
            Dim wc_pct_cofins As String

            Dim wl_entradatributada As Boolean = False

            ' Store-level tax settings are used when the item's cod_regimeentrada is 1 or the
            ' store has no cfopST. Otherwise the ST set is used; for example, cod_regimeentrada 2
            ' with a filled cfopST takes every "...ST" field.
            If tbProduto.Rows(wn_l).Item("cod_regimeentrada") = 1 Then
                wl_entradatributada = True
            Else
                If VariaveisPublicas.stLoja.cfopST = "" Then
                    wl_entradatributada = True
                End If
            End If

            If wl_entradatributada Then
                wc_cfop = VariaveisPublicas.stLoja.cfop
                wc_cst_icms = VariaveisPublicas.stLoja.icms_cst.ToString
                wc_pct_icms = Rotinas.decimal_para_string(VariaveisPublicas.stLoja.icms_aliquota)
                wc_cst_pis = VariaveisPublicas.stLoja.pis_cst.ToString
                wc_pct_pis = Rotinas.decimal_para_string_4decimaisDIV100(VariaveisPublicas.stLoja.pis_aliquota)
                wc_cst_cofins = VariaveisPublicas.stLoja.cofins_cst.ToString
                wc_pct_cofins = Rotinas.decimal_para_string_4decimaisDIV100(VariaveisPublicas.stLoja.cofins_aliquota)
            Else
                wc_cfop = VariaveisPublicas.stLoja.cfopST
                wc_cst_icms = VariaveisPublicas.stLoja.icms_cstST.ToString
                wc_pct_icms = Rotinas.decimal_para_string(VariaveisPublicas.stLoja.icms_aliquotaST)
                wc_cst_pis = VariaveisPublicas.stLoja.pis_cstST.ToString
                wc_pct_pis = Rotinas.decimal_para_string_4decimaisDIV100(VariaveisPublicas.stLoja.pis_aliquotaST)
                wc_cst_cofins = VariaveisPublicas.stLoja.cofins_cstST.ToString
                wc_pct_cofins = Rotinas.decimal_para_string_4decimaisDIV100(VariaveisPublicas.stLoja.cofins_aliquotaST)
            End If

            With tbProduto.Rows(wn_l)

                ' nItem is one-based and quoted: row 0 gives nItem="1".
                Dim wc_nitem As String = Chr(34) & (wn_l + 1) & Chr(34)
                wc_produto = wc_produto & "<det nItem=" & wc_nitem & ">"
                wc_produto = wc_produto & "<prod>"

                wc_produto = wc_produto & "<cProd>" & .Item("codigo") & "</cProd>"
                wc_produto = wc_produto & "<xProd>" & System.Security.SecurityElement.Escape(.Item("descricao").ToString) & "</xProd>"
                wc_produto = wc_produto & "<NCM>" & .Item("ncm") & "</NCM>"
                wc_produto = wc_produto & "<CFOP>" & wc_cfop & "</CFOP>"
                wc_produto = wc_produto & "<uCom>" & .Item("unidade") & "</uCom>"
                wc_produto = wc_produto & "<qCom>" & .Item("qtd_c") & "</qCom>"
                wc_produto = wc_produto & "<vUnCom>" & .Item("vlbruto_c") & "</vUnCom>"
                wc_produto = wc_produto & "<indRegra>T</indRegra>"

                ' vDesc is written only for a non-zero discount. With quantity 1 it uses the
                ' per-unit desconto_c; otherwise it uses descontototal_c, the discount for the
                ' whole line.
                If .Item("desconto") <> 0 Then
                    If .Item("qtd") = 1 Then
                        wc_produto = wc_produto & "<vDesc>" & .Item("desconto_c") & "</vDesc>"
                    Else
                        wc_produto = wc_produto & "<vDesc>" & .Item("descontototal_c") & "</vDesc>"
                    End If
                End If

                If wn_l = 0 Then
                End If

                wc_produto = wc_produto & "</prod>"

                wc_produto = wc_produto & "<imposto>"

                ' For regime "S" the ICMSSN102 group carries the chosen CST as CSOSN, and PIS and
                ' COFINS carry only their CST. pICMS is included only when stLoja.icms_aliquota is
                ' non-zero, whichever branch supplied the other values.
                If VariaveisPublicas.stLoja.regime_tributario = "S" Then
                    wc_produto = wc_produto & "<ICMS><ICMSSN102>"
                    wc_produto = wc_produto & "<Orig>0</Orig>"
                    wc_produto = wc_produto & "<CSOSN>" & wc_cst_icms & "</CSOSN>"

                    If VariaveisPublicas.stLoja.icms_aliquota <> 0 Then
                        wc_produto = wc_produto & "<pICMS>" & wc_pct_icms & "</pICMS>"
                    End If

                    wc_produto = wc_produto & "</ICMSSN102></ICMS>"

                    wc_produto = wc_produto & "<PIS>"
                    wc_produto = wc_produto & "<PISSN>"
                    wc_produto = wc_produto & "<CST>" & wc_cst_pis & "</CST>"
                    wc_produto = wc_produto & "</PISSN>"
                    wc_produto = wc_produto & "</PIS>"

                    wc_produto = wc_produto & "<COFINS>"
                    wc_produto = wc_produto & "<COFINSSN>"
                    wc_produto = wc_produto & "<CST>" & wc_cst_cofins & "</CST>"
                    wc_produto = wc_produto & "</COFINSSN>"
                    wc_produto = wc_produto & "</COFINS>"

                Else
                    Dim wc_tipoicms As String

                    ' CST 40, 41, 50 and 60 use the ICMS40 group, which has no rate. Any other CST
                    ' uses ICMS00 with pICMS.
                    If wc_cst_icms = "40" Or wc_cst_icms = "41" Or wc_cst_icms = "50" Or wc_cst_icms = "60" Then
                        wc_tipoicms = "ICMS40"

                        wc_produto = wc_produto & "<ICMS><" & wc_tipoicms & ">"
                        wc_produto = wc_produto & "<Orig>0</Orig>"
                        wc_produto = wc_produto & "<CST>" & wc_cst_icms & "</CST>"

                        wc_produto = wc_produto & "</" & wc_tipoicms & "></ICMS>"
                    Else
                        wc_tipoicms = "ICMS00"

                        wc_produto = wc_produto & "<ICMS><" & wc_tipoicms & ">"
                        wc_produto = wc_produto & "<Orig>0</Orig>"
                        wc_produto = wc_produto & "<CST>" & wc_cst_icms & "</CST>"
                        wc_produto = wc_produto & "<pICMS>" & wc_pct_icms & "</pICMS>"
                        wc_produto = wc_produto & "</" & wc_tipoicms & "></ICMS>"
                    End If

                    ' PIS and COFINS use the line's vltotal_c as their base, with the rates
                    ' formatted by decimal_para_string_4decimaisDIV100.
                    wc_produto = wc_produto & "<PIS><PISAliq>"
                    wc_produto = wc_produto & "<CST>" & wc_cst_pis & "</CST>"
                    wc_produto = wc_produto & "<vBC>" & .Item("vltotal_c") & "</vBC>"
                    wc_produto = wc_produto & "<pPIS>" & wc_pct_pis & "</pPIS>"
                    wc_produto = wc_produto & "</PISAliq></PIS>"

                    wc_produto = wc_produto & "<COFINS><COFINSAliq>"
                    wc_produto = wc_produto & "<CST>" & wc_cst_cofins & "</CST>"
                    wc_produto = wc_produto & "<vBC>" & .Item("vltotal_c") & "</vBC>"
                    wc_produto = wc_produto & "<pCOFINS>" & wc_pct_cofins & "</pCOFINS>"
                    wc_produto = wc_produto & "</COFINSAliq></COFINS>"
                End If

                wc_produto = wc_produto & "</imposto>"

                wc_produto = wc_produto & "</det>"

            End With

            Return wc_produto

        End Function
        ''' <summary>
        ''' Returns the rest of the XML: the total group, one MP entry per payment row, and the
        ''' closing tags for infCFe and CFe left open by preparar_tag_inicio.
        ''' </summary>
        Public Function preparar_tag_final(ByVal tbFormas As DataTable, ByVal wc_valorcupom As String, ByVal wc_impostosIBPT As String) As String

            Dim wc_cuponom As String = ""

            Dim wn_k As Integer

            wc_cuponom = wc_cuponom & "<total>"
            ' The only value in total is the IBPT amount; no other totals are written here.
            wc_cuponom = wc_cuponom & "<vCFeLei12741>" & wc_impostosIBPT & "</vCFeLei12741>"
            wc_cuponom = wc_cuponom & "</total>"

            wc_cuponom = wc_cuponom & "<pgto>"

            ' With no payment rows, a single entry with code 90 and the whole coupon value is
            ' written, so pgto is never empty.
            If tbFormas.Rows.Count = 0 Then
                wc_cuponom = wc_cuponom & "<MP>"
                wc_cuponom = wc_cuponom & "<cMP>90</cMP>"
                wc_cuponom = wc_cuponom & "<vMP>" & wc_valorcupom & "</vMP>"
                wc_cuponom = wc_cuponom & "</MP>"
            Else
                ' Each payment row contributes its own code and preformatted amount, in table
                ' order.
                For wn_k = 0 To tbFormas.Rows.Count - 1
                    With tbFormas.Rows(wn_k)
                        wc_cuponom = wc_cuponom & "<MP>"
                        wc_cuponom = wc_cuponom & "<cMP>" & tbFormas.Rows(wn_k).Item("codigoforma") & "</cMP>"
                        wc_cuponom = wc_cuponom & "<vMP>" & tbFormas.Rows(wn_k).Item("valor_c") & "</vMP>"
                        wc_cuponom = wc_cuponom & "</MP>"
                    End With
                Next
            End If

            wc_cuponom = wc_cuponom & "</pgto>"

            wc_cuponom = wc_cuponom & "</infCFe>"
            wc_cuponom = wc_cuponom & "</CFe>"

            Return wc_cuponom

        End Function
        ''' <summary>
        ''' Returns a cancellation request for the coupon whose access key is given. It uses the
        ''' same ide values as a sale, with emit, dest, total and infAdic left empty.
        ''' </summary>
        Public Function retorna_xml_cancelamento_Dimep(ByVal wc_chaveacesso As String) As String

            Dim wc_xml As String = ""

            wc_xml = wc_xml & "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
            wc_xml = wc_xml & "<CFeCanc>"
            ' The key is inserted into the chCanc attribute unescaped, so it must not contain
            ' quotes.
            wc_xml = wc_xml & "<infCFe chCanc=""" & wc_chaveacesso & """>"

            wc_xml = wc_xml & "<ide>"
            wc_xml = wc_xml & "<CNPJ>" & VariaveisPublicas.stDimep.cnpjvelmerex & "</CNPJ>"
            wc_xml = wc_xml & "<signAC>" & VariaveisPublicas.stDimep.signac & "</signAC>"
            wc_xml = wc_xml & "<numeroCaixa>" & VariaveisPublicas.stDimep.numerocaixa & "</numeroCaixa>"
            wc_xml = wc_xml & "</ide>"
            wc_xml = wc_xml & "<emit/>"
            wc_xml = wc_xml & "<dest>"
            wc_xml = wc_xml & "</dest>"
            wc_xml = wc_xml & "<total></total>"
            wc_xml = wc_xml & "<infAdic></infAdic>"
            wc_xml = wc_xml & "</infCFe>"
            wc_xml = wc_xml & "</CFeCanc>"

            Return wc_xml

        End Function
        ''' <summary>
        ''' Takes the accepted sale reply, decodes the issued coupon XML and saves it as &lt;coupon
        ''' id&gt;.xml in stDimep.pastasat. It then records the coupon in the parameter file and
        ''' prints it when wn_fabricante is 10. Parsing and saving each get three attempts, with a
        ''' message between attempts. On final failure stFecharVenda gets blank fields and
        ''' sat_extrato "ERRO1" (parse) or "ERRO2" (save), and the function returns False.
        ''' </summary>
        Public Function Dimep_grava_imprime_atualiza(ByVal wc_variavelretornoSAT As String, ByVal wc_operacao As String, ByVal wc_linhaimpostosIBPT As String) As Boolean

            Dim wc_arquivoBase64 As String = ""
            Dim wc_arquivoXML As String = ""
            Dim wc_cuponemitido As String = ""
            Dim wc_arquivoXMLpath As String = ""
            Dim wc_cpfcnpjfinal As String = ""

            Dim wn_vezes As Integer
            Dim wl_sucessoARQUIVO As Boolean = False

            ' Each attempt re-parses the same reply string; a missing field or invalid Base64
            ' throws and is caught below.
            For wn_vezes = 1 To 3
                Try
                    ' Fields are counted from zero by Sep_Delimitador: 6 holds the Base64 coupon
                    ' XML, 8 the coupon identifier used as the file name, and 10 the buyer
                    ' document.
                    wc_arquivoBase64 = Sep_Delimitador("|", 6, wc_variavelretornoSAT)
                    wc_arquivoXML = Base64ToString(wc_arquivoBase64)

                    wc_cuponemitido = Sep_Delimitador("|", 8, wc_variavelretornoSAT)
                    wc_arquivoXMLpath = VariaveisPublicas.stDimep.pastasat & "\" & wc_cuponemitido & ".xml"

                    wc_cpfcnpjfinal = Sep_Delimitador("|", 10, wc_variavelretornoSAT)
                    wl_sucessoARQUIVO = True

                Catch ex As Exception
                    VariaveisPublicas.stCupomFiscal.mensagemerro = Err.Description
                    mensagem("Atenção!", "Falha na coversão do Arquivo do Sat. Clique no botão Fechar para tentar novamente.")
                End Try

                If wl_sucessoARQUIVO Then
                    Exit For
                End If
            Next
            ' Reached after three failed parses; the message says the coupon was issued because
            ' the device already accepted the sale.
            If Not wl_sucessoARQUIVO Then
                mensagem("Atenção!", "O Cupom foi emitido, mas não foi possível CONVERTER ARQUIVO. Entre em contato com o Suporte LordaNor e informe o erro abaixo. Se possível fotografe essa tela para enviar ao Suporte." & vbCrLf & vbCrLf & VariaveisPublicas.stCupomFiscal.mensagemerro)

                VariaveisPublicas.stFecharVenda.sat_chaveacesso = ""
                VariaveisPublicas.stFecharVenda.sat_extrato = "ERRO1"
                VariaveisPublicas.stFecharVenda.sat_nserie = ""
                VariaveisPublicas.stFecharVenda.xmlsat = ""

                Return False
            End If

            Dim wl_sucesso As Boolean = False
            ' Dimep_grava_arquivo_XML puts its error text in stCupomFiscal.mensagemerro, which the
            ' final failure message below displays.
            For wn_vezes = 1 To 3
                wl_sucesso = Dimep_grava_arquivo_XML(wc_arquivoXML, wc_arquivoXMLpath)
                If wl_sucesso Then
                    Exit For
                End If
                mensagem("Atenção!", "Falha ao gravar arquivo do Cupom Fiscal. Clique no botão Fechar para tentar novamente.")
            Next

            If Not wl_sucesso Then
                mensagem("Atenção!", "O Cupom foi emitido, mas não foi possível GRAVAR ARQUIVO. Entre em contato com o Suporte LordaNor e informe o erro abaixo. Se possível fotografe essa tela para enviar ao Suporte." & vbCrLf & vbCrLf & VariaveisPublicas.stCupomFiscal.mensagemerro)

                VariaveisPublicas.stFecharVenda.sat_chaveacesso = ""
                VariaveisPublicas.stFecharVenda.sat_extrato = "ERRO2"
                VariaveisPublicas.stFecharVenda.sat_nserie = ""
                VariaveisPublicas.stFecharVenda.xmlsat = ""

                Return False
            End If

            ' Runs only after the file is saved, so the recorded last coupon always has a matching
            ' XML file.
            Dimep_parametros_ultimocupom(wc_cuponemitido, wc_operacao, wc_cpfcnpjfinal)

            ' Printing reads the saved file path, so it must come after the save.
            Select Case VariaveisPublicas.wn_fabricante
                Case 10
                    OutrasFuncoes.imprimir_sat_Windows(wc_arquivoXMLpath, wc_linhaimpostosIBPT)
                Case Else
            End Select

            Return True

        End Function
        ''' <summary>
        ''' Stores the coupon XML in stFecharVenda.xmlsat and writes it to the given path, replacing
        ''' any existing file. Returns False and keeps the error text in stCupomFiscal.mensagemerro
        ''' if writing fails.
        ''' </summary>
        Public Function Dimep_grava_arquivo_XML(ByVal wc_arquivoXML As String, ByVal wc_nomearquivopath As String) As Boolean

            Try

                ' Assigned before the write, so xmlsat holds the XML even when the file cannot be
                ' created.
                VariaveisPublicas.stFecharVenda.xmlsat = wc_arquivoXML

                ' StreamWriter with only a path writes UTF-8 and overwrites the file.
                Dim sw As StreamWriter = New StreamWriter(wc_nomearquivopath)
                sw.Write(wc_arquivoXML)
                sw.Close()

                Return True
            Catch ex As Exception
                VariaveisPublicas.stCupomFiscal.mensagemerro = Err.Description
                Return False
            End Try

        End Function
        ''' <summary>
        ''' Saves the last coupon's number, operation type and buyer document in row 0 of
        ''' parametros_dimep and writes the table to the file read by atualiza_variaveis_Dimep.
        ''' </summary>
        Public Function Dimep_parametros_ultimocupom(ByVal wc_numerocupom As String, ByVal wc_tipocupom As String, ByVal wc_cpfultimosat As String) As Boolean

            Try

                frmIncial.DsLocal.parametros_dimep.Rows(0).Item("ultimosat") = wc_numerocupom
                frmIncial.DsLocal.parametros_dimep.Rows(0).Item("tipoultimosat") = wc_tipocupom
                frmIncial.DsLocal.parametros_dimep.Rows(0).Item("cpfultimosat") = wc_cpfultimosat
                ' Accepting the changes marks the row as unchanged, so WriteXml writes it as
                ' current data and not as a pending edit.
                frmIncial.DsLocal.parametros_dimep.AcceptChanges()
                ' The path depends on the current directory, which must match the one used when
                ' atualiza_variaveis_Dimep loaded the file.
                frmIncial.DsLocal.parametros_dimep.WriteXml(CurDir() & "\parametros_dimep.xml")

            Catch ex As Exception
                Rotinas.erro_comum(Err.Description)
            End Try

            ' Always True; write errors are only shown to the user.
            Return True

        End Function
        ''' <summary>
        ''' Inspects a saved SAT file and returns a one-row table: leituraok is True when the file
        ''' could be read, cancelamento is True for a cancellation, and qrcode holds the
        ''' assinaturaQRCODE content for cancellations.
        ''' </summary>
        Public Function tipo_arquivo_SAT_Dimep(ByVal wc_nomedoarquivo As String) As DataTable

            Dim dsRetorno As New DataTable("retorno")

            dsRetorno.Columns.Add("leituraok", GetType(Boolean))
            dsRetorno.Columns.Add("cancelamento", GetType(Boolean))
            dsRetorno.Columns.Add("qrcode", GetType(String))

            dsRetorno.Rows.Add()

            dsRetorno.Rows(0).Item("leituraok") = False
            dsRetorno.Rows(0).Item("cancelamento") = False
            dsRetorno.Rows(0).Item("qrcode") = ""

            Try

                ' Only the first two lines are examined, so the root element and its QR code
                ' signature must be on one of them. A file starting with a declaration line is
                ' handled by reading the next line.
                Using Reader As New StreamReader(wc_nomedoarquivo)
                Dim wc_linha As String = Reader.ReadLine()

                If Mid(wc_linha, 1, 5) <> "<CFe>" And Mid(wc_linha, 1, 9) <> "<CFeCanc>" Then
                    wc_linha = Reader.ReadLine()
                End If

                ' For a sale file cancelamento stays False and qrcode stays empty.
                If Mid(wc_linha, 1, 9) = "<CFeCanc>" Then
                    dsRetorno.Rows(0).Item("cancelamento") = True
                    dsRetorno.Rows(0).Item("qrcode") = Rotinas.conteudo_linha_entretexto(wc_linha, "<assinaturaQRCODE>", "</assinaturaQRCODE>")
                End If
                End Using

                ' Set only if no exception occurred, so a missing or unreadable file leaves
                ' leituraok False.
                dsRetorno.Rows(0).Item("leituraok") = True

            Catch ex As Exception
            End Try

            Return dsRetorno

        End Function
        ''' <summary>
        ''' Loads parametros_dimep.xml from the current directory into parametros_dimep and copies
        ''' row 0 into stDimep. It must run before any emission, since the XML header and the send
        ''' call read those fields.
        ''' </summary>
        Public Function atualiza_variaveis_Dimep() As Boolean

            Dim fiDimep As New FileInfo(CurDir() & "\parametros_dimep.xml")
            ' A missing file is reported and returns False without touching the current settings.
            If Not fiDimep.Exists Then
                erro_comum("Arquivo de configuração para SAT Dimep não encontrado.")
                Return False
            End If

            ' ReadXml adds rows to the table, so it is emptied first to make row 0 come from the
            ' file.
            frmIncial.DsLocal.parametros_dimep.Rows.Clear()

            Try
                frmIncial.DsLocal.parametros_dimep.ReadXml(CurDir() & "\parametros_dimep.xml")
            Catch ex As Exception
                erro_comum("Erro ao ler arquivo de configuração do SAT Dimep (parametros_Dimep.xml).")
                Return False
            End Try

            ' Any column missing from the file makes Item throw here, outside the Try.
            With frmIncial.DsLocal.parametros_dimep.Rows(0)
                VariaveisPublicas.stDimep.pastasat = .Item("pastasat")
                VariaveisPublicas.stDimep.numeroserie = .Item("numeroserie")
                VariaveisPublicas.stDimep.codigoativacao = .Item("codigoativacao")
                VariaveisPublicas.stDimep.cnpjvelmerex = .Item("cnpjvelmerex")
                VariaveisPublicas.stDimep.signac = .Item("signac")
                VariaveisPublicas.stDimep.numerocaixa = .Item("numerocaixa")
                VariaveisPublicas.stDimep.cnpjcliente = .Item("cnpjcliente")
                VariaveisPublicas.stDimep.iecliente = .Item("iecliente")

                VariaveisPublicas.stDimep.ultimosat = .Item("ultimosat")
                VariaveisPublicas.stDimep.tipoultimosat = .Item("tipoultimosat")
                VariaveisPublicas.stDimep.cpfultimosat = .Item("cpfultimosat")
                VariaveisPublicas.stDimep.preview = .Item("preview")
            End With

            Return True

        End Function
        ''' <summary>
        ''' Splits on "|" and returns the field at a zero-based index. "a|b|c" with position 1 gives
        ''' "b", and an index beyond the last field throws.
        ''' </summary>
        Public Function Sep_Delimitador(ByVal sep As String, ByVal posicao As Integer, ByVal dados As String) As String
            'sep é o separador |    posicao é a posição da informação para retornar  dados é a string dos dados
            Dim util As String() = dados.Split(sep)
            Return util(posicao)
        End Function
        ''' <summary>
        ''' Decodes Base64 and reads the bytes as UTF-8 text; invalid Base64 throws a
        ''' FormatException.
        ''' </summary>
        Public Function Base64ToString(ByVal base64 As String) As String
            Dim encoder As New System.Text.UTF8Encoding
            Dim bytArray() As Byte = Convert.FromBase64String(base64)
            ' Decoded as UTF-8.
            base64 = encoder.GetString(bytArray)
            Return base64
        End Function
        ''' <summary>
        ''' Classifies a "|"-separated device reply by its first field. Replies coded 06000, 07000
        ''' or 08000 return True. Code 06010 shows a validation message built from the second field,
        ''' and any other code shows the error text field. Nothing is shown when wl_exibirerro is
        ''' False.
        ''' </summary>
        Public Function TrataRetornoDimep(ByVal wc_stringretorno As String, Optional wl_consultastatus As Boolean = False, Optional wl_exibirerro As Boolean = True) As Boolean

            Dim wc_numeroerro As String = retorna_parte_string("|", 1, wc_stringretorno)
            Dim wc_msgerro As String
            Dim wc_conteudoerro As String

            ' Status-query replies carry the error text in field 2; other replies put a message
            ' code in field 2 and the text in field 3.
            If wl_consultastatus Then
                wc_msgerro = ""
                wc_conteudoerro = retorna_parte_string("|", 2, wc_stringretorno)
            Else
                wc_msgerro = retorna_parte_string("|", 2, wc_stringretorno)
                wc_conteudoerro = retorna_parte_string("|", 3, wc_stringretorno)
            End If

            Dim wl_retorno As Boolean = False

            Select Case wc_numeroerro
                Case "06000"
                    wl_retorno = True
                Case "07000"
                    wl_retorno = True
                Case "08000"
                    wl_retorno = True
                Case "06010"
                    If wl_exibirerro Then
                        erro_comum(retorna_erro_validacao_Dimep(wc_msgerro))
                    End If
                Case Else
                    If wl_exibirerro Then
                        erro_comum(wc_conteudoerro)
                    End If
            End Select

            Return wl_retorno

        End Function
        ''' <summary>
        ''' Builds the message shown for a validation reply; the code is appended, so "1234" gives
        ''' "Erro de Validação de Conteúdo. Código nº 1234.".
        ''' </summary>
        Public Function retorna_erro_validacao_Dimep(ByVal wc_codigo As String) As String
            Dim wc_erro As String = ""

            Select Case wc_codigo

                Case "9999"
                    wc_erro = "Erro de Validação de Conteúdo."

            End Select

            wc_erro = "Erro de Validação de Conteúdo. Código nº " & wc_codigo & "."

            Return wc_erro

        End Function

    End Module
End Namespace
