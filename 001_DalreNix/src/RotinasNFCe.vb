' Prints NFC-e sale receipts from the authorized or contingency XML, and loads and checks this
' till's NFC-e setup and local NFC-e tables. For printing, imprimir_nfce_Windows loads the XML
' into an untyped DataSet. imprimir_nfce_venda then copies its tables (ide, emit, enderEmit,
' infProt, infNFeSupl, dest, prod, ICMSTot, detPag, infAdic) into the typed dsCupomFiscal and the
' module-level stRelNFCe. imprimir_via_nfce reads stRelNFCe back to set up and print each copy, so
' stRelNFCe has to be filled before any copy is printed. verificar_caixa_ini_variaveis fills the
' shared stNFCe from database rows, and then either warns about certificate expiry or runs the
' file and folder checks in verificar_entrada_caixa_nfce. The incluir_* functions open the shared
' connection cnLoja themselves and close it on every path; all of them except the pedido update
' write inside a transaction that is rolled back on failure.
Imports System.Xml
Imports System.IO
Imports DevExpress.XtraReports.UI
Namespace DalreNix
Module RotinasNFCe

    ''' <summary>
    ''' Report settings written by imprimir_nfce_venda and read by imprimir_via_nfce. Because it
    ''' lives at module level, it carries values between those calls and across sales, so any field
    ''' a sale does not assign still holds the previous sale's value.
    ''' </summary>
    Private stRelNFCe As StructureRelNFCe

    ''' <summary>
    ''' An empty wc_nomearquivo means wc_stringxml holds the XML text itself; otherwise the XML is
    ''' read from that path. A parse failure is reported through erro_comum and returns False. The
    ''' True returned at the end only means the XML was loaded, because imprimir_nfce_venda reports
    ''' its own print errors.
    ''' </summary>
    Public Function imprimir_nfce_Windows(ByVal wc_nomearquivo As String, ByVal wc_stringxml As String, ByVal wl_offline As Boolean) As Boolean

        Dim dsCupomSAT As New System.Data.DataSet

        ' se o nome do arquivo for nulo, então importar a string XML para o DatsSet
        If wc_nomearquivo = "" Then
            Try
                ' DataSet.ReadXml infers one table per XML element that has children, and repeated
                ' elements become rows. That is why later code finds several rows in "prod" and
                ' "detPag" but reads only row 0 of "ide", "emit" and the other header tables.
                Using reader As StringReader = New StringReader(wc_stringxml)
                    Using xmlReader As XmlReader = XmlReader.Create(reader)
                        dsCupomSAT.ReadXml(xmlReader)
                    End Using
                End Using
            Catch ex As Exception
                erro_comum(Err.Description)
                Return False
            End Try
        Else
            ' se contem caminho no arquivo XML
            Try
                dsCupomSAT.ReadXml(wc_nomearquivo)
            Catch ex As Exception
                erro_comum(Err.Description)
                Return False
            End Try
        End If


        imprimir_nfce_venda(dsCupomSAT)

        Return True
    End Function

    ''' <summary>
    ''' Maps the loaded NFC-e into dsCupomFiscal: one cabecSAT header row, one itemSAT row per
    ''' product and one cupom_formas row per payment. It stores barcode, QR code and band flags in
    ''' stRelNFCe, copies key, protocol, series and number into stFecharVenda, and prints one or two
    ''' copies. A missing required table or column throws inside the Try and ends in the generic
    ''' print-failure message with False.
    ''' </summary>
    Public Function imprimir_nfce_venda(ByVal dsSAT As DataSet) As Boolean
        Dim ds As New dsCupomFiscal
        Dim rptCupom As New rptCupomTrocaNFCe


        Dim wc_linha1 As String = ""
        Dim wc_linha2 As String = ""

        ' NFC-e
        Dim xProt As String = ""
        Dim nProt As String = ""

        Dim nNF As String = ""
        Dim sNF As String = ""
        ' Decides both where the access key comes from and whether two labelled copies are
        ' printed.
        Dim tem_contingencia As Boolean = False

        ' nf-ce contingencia
        If dsSAT.Tables.Contains("ide") Then
            If dsSAT.Tables("ide").Columns.Contains("tpEmis") Then
                ' Under the NFC-e layout, tpEmis 9 marks an offline-contingency emission, which
                ' has no infProt yet. The Item value is compared to 9 with late-bound conversion,
                ' so the XML text "9" matches.
                If dsSAT.Tables("ide").Rows(0).Item("tpEmis") = 9 Then tem_contingencia = True
            End If
        End If

        Try


            ' cabecSAT is expected to start empty, so the row added here is always index 0, which
            ' every later header write uses.
            ds.Tables("cabecSAT").Rows.Add()
            With ds.Tables("cabecSAT").Rows(0)
                .Item("xNome") = dsSAT.Tables("emit").Rows(0).Item("xNome")
                ' The street and number come first; the complement is appended only when it is
                ' present, non-blank and not the literal "Nao Informado".
                wc_linha1 = Trim(CStr(dsSAT.Tables("enderEmit").Rows(0).Item("xLgr"))) + " " + Trim(CStr(dsSAT.Tables("enderEmit").Rows(0).Item("nro")))
                If dsSAT.Tables("enderEmit").Columns.Contains("xCpl") Then
                    If Trim(CStr(dsSAT.Tables("enderEmit").Rows(0).Item("xCpl"))) <> "" Then
                        If Trim(CStr(dsSAT.Tables("enderEmit").Rows(0).Item("xCpl"))) <> "Nao Informado" Then
                            wc_linha1 = wc_linha1 + " " + Trim(CStr(dsSAT.Tables("enderEmit").Rows(0).Item("xCpl")))
                        End If
                    End If
                End If
                .Item("xEndereco") = wc_linha1
                ' The xBairro column actually receives neighbourhood, city and state joined by
                ' single spaces.
                wc_linha1 = Trim(CStr(dsSAT.Tables("enderEmit").Rows(0).Item("xBairro"))) + " " + Trim(CStr(dsSAT.Tables("enderEmit").Rows(0).Item("xMun"))) + " " + Trim(CStr(dsSAT.Tables("enderEmit").Rows(0).Item("UF")))
                .Item("xBairro") = wc_linha1
                .Item("xCNPJ") = "CNPJ: " + formata_CNPJ(CStr(dsSAT.Tables("emit").Rows(0).Item("CNPJ"))) + " - IE: " & dsSAT.Tables("emit").Rows(0).Item("IE")
                If tem_contingencia Then
                    ' In contingency the key comes from the infNFe Id attribute, which holds a
                    ' text prefix before the 44-digit key; keeping only the digits leaves the key
                    ' itself.
                    xProt = Trim(CStr(dsSAT.Tables("infNFe").Rows(0).Item("Id")))
                    xProt = conteudo_string_caracteres_validos(xProt, "0123456789")
                    ' stNFCe.chDfe is assigned only on the contingency path; an authorized note
                    ' leaves it unchanged.
                    stNFCe.chDfe = xProt
                Else
                    ' For an authorized note the key is taken from the protocol's chNFe.
                    xProt = Trim(CStr(dsSAT.Tables("infProt").Rows(0).Item("chNFe")))
                End If
                wc_linha1 = Trim(CStr(dsSAT.Tables("infNFeSupl").Rows(0).Item("qrCode")))
                stRelNFCe.qrCODE = wc_linha1
                ' The key is shown as space-separated groups of four digits, and it also becomes
                ' the barcode text.
                .Item("numerocupom") = retorna_numero_segmentado(xProt)
                stRelNFCe.barCODE = xProt

                ' CPF do consumidor
                If dsSAT.Tables.Contains("dest") Then
                    If dsSAT.Tables("dest").Rows.Count <> 0 Then
                        If dsSAT.Tables("dest").Columns.Contains("CPF") Then
                            If Trim(CStr(dsSAT.Tables("dest").Rows(0).Item("CPF"))) <> "" Then
                                ' Formatting through UInt64 restores leading zeros through the
                                ' mask: "01234567890" becomes 1234567890, which is printed as
                                ' "012.345.678-90", 14 characters long.
                                wc_linha2 = (Convert.ToUInt64(dsSAT.Tables("dest").Rows(0).Item("CPF"))).ToString("000\.000\.000\-00")
                            End If
                        Else
                            If dsSAT.Tables("dest").Columns.Contains("CNPJ") Then
                                If Trim(CStr(dsSAT.Tables("dest").Rows(0).Item("CNPJ"))) <> "" Then
                                    ' The CNPJ mask always produces 18 characters, for example
                                    ' "12345678000195" becomes "12.345.678/0001-95".
                                    wc_linha2 = (Convert.ToUInt64(dsSAT.Tables("dest").Rows(0).Item("CNPJ"))).ToString("00\.000\.000\/0000\-00")
                                End If
                            End If

                        End If
                    End If
                End If

                ' gruCPFconsumidor controls whether the report band with the consumer document is
                ' visible.
                If wc_linha2 = "" Then
                    stRelNFCe.gruCPFconsumidor = False
                Else
                    stRelNFCe.gruCPFconsumidor = True
                    ' The mask length tells the two documents apart: 14 characters means a CPF and
                    ' 18 means a CNPJ.
                    If Len(wc_linha2) = 14 Then
                        .Item("cpfconsumidor") = "CPF do Consumidor: " + wc_linha2
                    Else
                        .Item("cpfconsumidor") = "CNPJ do Consumidor: " + wc_linha2
                    End If
                End If

            End With

            Dim wn_contitem As Integer
            Dim wn_desconto_item As Single = 0
            Dim wn_quantidade As Single = 0
            Dim wn_vl_unitario As Single = 0
            Dim wn_vl_unitario_menos_desconto As Single = 0

            ' Each prod row adds exactly one itemSAT row, so wn_contitem indexes both tables in
            ' step; this holds only because the fresh dsCupomFiscal starts with no itemSAT rows.
            For wn_contitem = 0 To dsSAT.Tables("prod").Rows.Count - 1
                With dsSAT.Tables("prod").Rows(wn_contitem)
                    ds.Tables("itemSAT").Rows.Add()
                    ' 1ª linha do item - cupom
                    ' numero do item
                    wc_linha1 = ""
                    wc_linha1 = (wn_contitem + 1).ToString
                    ds.Tables("itemSAT").Rows(wn_contitem).Item("seq") = Trim(wc_linha1)
                    ' produto
                    wc_linha1 = ""
                    ' Each part is added with a leading space and the result is trimmed, which
                    ' gives "cProd xProd" with no leading blank.
                    wc_linha1 = wc_linha1 + " " & .Item("cProd")
                    wc_linha1 = wc_linha1 + " " & .Item("xProd")
                    ds.Tables("itemSAT").Rows(wn_contitem).Item("item") = Trim(wc_linha1)
                    ' 2ª linha do item - cupom
                    ' desconto por item
                    wn_desconto_item = 0
                    ' valor_string_single keeps at most two decimals, so a quantity such as
                    ' "1.2500" becomes 1.25 here.
                    wn_quantidade = valor_string_single(.Item("qCom"))
                    If dsSAT.Tables("prod").Columns.Contains("vDesc") Then
                        If Not IsDBNull(.Item("vDesc")) Then
                            If Trim(.Item("vDesc")) <> "" Then
                                wn_desconto_item = valor_string_single(.Item("vDesc"))
                                'quando não for de CE
                                wn_desconto_item = Math.Round(wn_desconto_item / wn_quantidade, 2)
                            End If
                        End If
                    End If
                    wn_vl_unitario = valor_string_single(.Item("vUnCom"))
                    wn_vl_unitario_menos_desconto = wn_vl_unitario - wn_desconto_item
                    ' regra estranha para casas decimaos
                    wc_linha1 = ""
                    wc_linha1 = wc_linha1 + " " + Format(wn_quantidade, "n0")
                    wc_linha1 = wc_linha1 + " " & .Item("uCom")
                    wc_linha1 = wc_linha1 + " X"
                    wc_linha1 = wc_linha1 + " " + Format(wn_vl_unitario, "n2")
                    ' The extra line with the discounted unit price appears only when the per-unit
                    ' discount is not zero.
                    If wn_desconto_item <> 0 Then
                        ' quando não for de CE
                        wc_linha1 = wc_linha1 + vbNewLine + "(Vl Unit com Desconto: " + Format(wn_vl_unitario_menos_desconto, "n2") + ")"
                    End If
                    ds.Tables("itemSAT").Rows(wn_contitem).Item("item2") = Trim(wc_linha1)
                    ' 3ª linha do item - cupom
                    ' quantidade do item e unidade de medida
                    wc_linha1 = ""
                    wc_linha1 = wc_linha1 + " " + Format(Val(.Item("qCom")), "n3")
                    wc_linha1 = wc_linha1 + " " & .Item("uCom")
                    ds.Tables("itemSAT").Rows(wn_contitem).Item("item3") = Trim(wc_linha1)
                    ' multiplicacao quantidade por vUnCom
                    wc_linha1 = ""
                    ' The item total is the raw qCom times vUnCom, before any discount; the
                    ' discount appears only in the totals block.
                    wc_linha1 = wc_linha1 + " " + Format(Val(.Item("qCom")) * Val(.Item("vUnCom")), "n2")
                    ds.Tables("itemSAT").Rows(wn_contitem).Item("totalitem") = Trim(wc_linha1)

                End With
            Next

            wc_linha1 = ""
            ' The receipt total is the note's vNF, which is already net of discounts.
            wc_linha1 = Format(valor_string_single(dsSAT.Tables("ICMSTot").Rows(0).Item("vNF")), "n2")
            ds.Tables("cabecSAT").Rows(0).Item("totalcupom") = wc_linha1

            '' tributos aproximado
            ' mensagem da SEFAZ

            wc_linha1 = Trim(stLoja.obsSAT)
            ' The store observation is copied only when it is non-blank, and in that case obsBand
            ' is set to False; otherwise stRelNFCe.obsBand keeps whatever value it already had.
            If wc_linha1 <> "" Then
                ds.Tables("cabecSAT").Rows(0).Item("obssat") = wc_linha1
                stRelNFCe.obsBand = False
            End If


            wc_linha1 = ""
            ' The infCpl free text from infAdic fills the tributos field only when both the table
            ' and the column exist.
            If dsSAT.Tables.Contains("infAdic") Then
                If dsSAT.Tables("infAdic").Columns.Contains("infCpl") Then
                    ds.Tables("cabecSAT").Rows(0).Item("tributos") = Trim(dsSAT.Tables("infAdic").Rows(0).Item("infCpl"))
                End If
            End If

            ' numero da nota e data e hora
            If dsSAT.Tables.Contains("infProt") Then
                ' A contingency note has no infProt, so the datahora line stays blank until the
                ' note is authorized.
                nProt = CStr(dsSAT.Tables("infProt").Rows(0).Item("nProt"))
                wc_linha1 = "Protocolo de Autorização Nº " & nProt
                ds.Tables("cabecSAT").Rows(0).Item("datahora") = wc_linha1
            Else
                ds.Tables("cabecSAT").Rows(0).Item("datahora") = ""
            End If

            ' numero da nota e data e hora
            wc_linha1 = ""
            ' An unparseable dhEmi makes both helpers return empty strings, which leaves only " -
            ' " in the line.
            wc_linha1 = ExtrairDataNFCe(CStr(dsSAT.Tables("ide").Rows(0).Item("dhEmi")))
            wc_linha1 = wc_linha1 + " - " + ExtrairHoraNFCe(CStr(dsSAT.Tables("ide").Rows(0).Item("dhEmi")))
            sNF = CStr(dsSAT.Tables("ide").Rows(0).Item("serie"))
            nNF = CStr(dsSAT.Tables("ide").Rows(0).Item("nNF"))
            ds.Tables("cabecSAT").Rows(0).Item("numerosat") = "NFC-e nº " & nNF & " Série " & sNF & " " & wc_linha1


            ' This flag is reset for every sale. The gross, discount and net block is shown only
            ' when ICMSTot carries a non-zero vDesc.
            stRelNFCe.dtBrutoLiquido = False
            If dsSAT.Tables("ICMSTot").Columns.Contains("vDesc") Then
                ' vDesc arrives as text such as "0.00"; the late-bound comparison with 0 converts
                ' it to a number, so a zero discount hides the block.
                If dsSAT.Tables("ICMSTot").Rows(0).Item("vDesc") <> 0 Then
                    stRelNFCe.dtBrutoLiquido = True
                    stRelNFCe.cellBruto = Format(valor_string_single(dsSAT.Tables("ICMSTot").Rows(0).Item("vProd")), "n2")
                    stRelNFCe.cellDesconto = Format(valor_string_single(dsSAT.Tables("ICMSTot").Rows(0).Item("vDesc")), "n2")
                    stRelNFCe.cellLiquido = Format(valor_string_single(dsSAT.Tables("ICMSTot").Rows(0).Item("vNF")), "n2")
                End If
            End If


            ' Each payment becomes one cupom_formas row, with its label taken from the tPag code
            ' and its amount parsed to two decimals.
            If dsSAT.Tables.Contains("detPag") Then
                For wn_contitem = 0 To dsSAT.Tables("detPag").Rows.Count - 1
                    With dsSAT.Tables("detPag").Rows(wn_contitem)
                        ds.Tables("cupom_formas").Rows.Add()
                        ds.Tables("cupom_formas").Rows(ds.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = retorna_descricao_pag_nfce(.Item("tPag"))
                        ds.Tables("cupom_formas").Rows(ds.Tables("cupom_formas").Rows.Count - 1).Item("valor") = valor_string_single(.Item("vPag"))

                    End With
                Next
            End If

            ' These values are handed to the sale-closing state. The SAT extract and serial fields
            ' are cleared because NFC-e has neither, and CInt throws when the series or number is
            ' not numeric, which falls into the catch below.
            stFecharVenda.sat_chaveacesso = xProt
            stFecharVenda.sat_extrato = ""
            stFecharVenda.sat_nserie = ""
            stFecharVenda.sat_protocolo = nProt
            stFecharVenda.sat_nfeserie = CInt(sNF)
            stFecharVenda.sat_nfenumero = CInt(nNF)

            ' The exchange receipt is a separate report bound to the same data, and it is only
            ' previewed after the NFC-e copies have been printed.
            If stCupomFiscal.cupomtroca Then

                rptCupom.DataSource = ds
                rptCupom.barCODE.Text = xProt

                ' imprimir logo da loja
                If stLoja.logotipoSAT = "S" Then
                    rptCupom.XrPictureBox1.Image = frmIncial.pctLogo710x355.Image
                Else
                    rptCupom.fraLogo.Visible = False
                End If
            End If

            rptCupom.ShowPrintMarginsWarning = False

            ' A contingency note prints two labelled copies; an authorized note prints a single
            ' copy with the contingency group hidden.
            If tem_contingencia Then
                imprimir_via_nfce(ds, "Via Estabelecimento")
                imprimir_via_nfce(ds, "Via Consumidor")

            Else
                imprimir_via_nfce(ds, "")
            End If

            If stCupomFiscal.cupomtroca Then
                rptCupom.ShowPreview()
            End If

            ' This assignment is reached only when every step above succeeded.
            imprimir_nfce_venda = True

        Catch ex As Exception
            erro_comum("Não foi possível fazer a impressão da NFC-e." & vbNewLine + Err.Description)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Builds a new rptNFCe for each copy and sends it to print. All barcode, QR code, band and
    ''' totals settings come from stRelNFCe, so this must run after imprimir_nfce_venda has filled
    ''' it for the current sale.
    ''' </summary>
    Public Function imprimir_via_nfce(ByVal ds As DataSet, ByVal wc_viacontingencia As String)
        Dim rptCupom As New rptNFCe

        rptCupom.qrCODE.Text = stRelNFCe.qrCODE
        rptCupom.barCODE.Text = stRelNFCe.barCODE
        rptCupom.gruCPFconsumidor.Visible = stRelNFCe.gruCPFconsumidor
        rptCupom.obsBand.Visible = stRelNFCe.obsBand

        ' The page grows by 150 units for each item beyond 30, so 34 items add 600 to PageHeight.
        If ds.Tables("itemSAT").Rows.Count > 30 Then rptCupom.PageHeight = rptCupom.PageHeight + ((ds.Tables("itemSAT").Rows.Count - 30) * 150)

        rptCupom.dtBrutoLiquido.Visible = stRelNFCe.dtBrutoLiquido
        ' The three total cells are written only when the block is visible; when it is hidden they
        ' keep the report's design-time text.
        If stRelNFCe.dtBrutoLiquido Then
            rptCupom.cellBruto.Text = stRelNFCe.cellBruto
            rptCupom.cellDesconto.Text = stRelNFCe.cellDesconto
            rptCupom.cellLiquido.Text = stRelNFCe.cellLiquido
        End If
        rptCupom.ShowPrintMarginsWarning = False

        ' imprimir logo da loja
        If stLoja.logotipoSAT = "S" Then
            rptCupom.XrPictureBox1.Image = frmIncial.pctLogo710x355.Image
        Else
            rptCupom.fraLogo.Visible = False
        End If

        ' An empty label hides the contingency group; any other text is shown as the copy name.
        If wc_viacontingencia = "" Then
            rptCupom.grupoContinencia1.Visible = False
        Else
            rptCupom.grupoContinencia1.Visible = True
            rptCupom.lblContingenciaVia.Text = wc_viacontingencia
        End If

        rptCupom.DataSource = ds
        rptCupom.Print("")

        imprimir_via_nfce = True
    End Function

    ''' <summary>
    ''' The value is parsed with its UTC offset, and the date is formatted as the clock time at that
    ''' offset, not converted to this machine's time zone. Returns an empty string when dhEmi cannot
    ''' be parsed.
    ''' </summary>
    Public Function ExtrairDataNFCe(dhEmi As String) As String
        Dim dtOffset As DateTimeOffset
        If DateTimeOffset.TryParse(dhEmi, dtOffset) Then
            Return dtOffset.ToString("dd/MM/yyyy")
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Same parsing as ExtrairDataNFCe, but returns the clock time as HH:mm:ss at the note's own
    ''' offset.
    ''' </summary>
    Public Function ExtrairHoraNFCe(dhEmi As String) As String
        Dim dtOffset As DateTimeOffset
        If DateTimeOffset.TryParse(dhEmi, dtOffset) Then
            Return dtOffset.ToString("HH:mm:ss")
        Else
            Return String.Empty
        End If
    End Function


    ''' <summary>
    ''' Runs every check instead of stopping at the first failure, and collects one paragraph per
    ''' problem. When anything is missing, the collected text is shown in frmMensagemNFCe, and the
    ''' result becomes True again only if that form sets stNFCe.confirmatextoform.
    ''' </summary>
    Public Function verificar_entrada_caixa_nfce() As Boolean
        Dim wc_aviso As String = ""

        verificar_entrada_caixa_nfce = True

        ' Only checks that an INI path was loaded into stNFCe; the file itself is not opened here.
        If stNFCe.arquivoINI = "" Then
            wc_aviso = criar_textoform(wc_aviso, "Memória do Arquivo INI de configuração da biblioteca NFC-e não encontrado.")
            verificar_entrada_caixa_nfce = False
        End If

        ' All DLLs are looked for in CurDir, the process's current working directory, which can
        ' differ from the executable's folder.
        If Not verificar_arquivo_existe(CurDir, "ACBrNFe32.dll") Then
            wc_aviso = criar_textoform(wc_aviso, "Arquivo DLL de configuração da biblioteca NFC-e não encontrado.")
            verificar_entrada_caixa_nfce = False
        End If

        ' The offline DLL is required only when the store uses the communicator ("S") or NFC-e is
        ' detailed per till.
        If stLoja.comunicador = "S" Or stNFCe.NFCeDetalhada Then
            If Not verificar_arquivo_existe(CurDir, "ACBrNFe32off.dll") Then
                wc_aviso = criar_textoform(wc_aviso, "Arquivo DLL-offline de configuração da biblioteca NFC-e não encontrado.")
                verificar_entrada_caixa_nfce = False
            End If
        End If

        If Not verificar_arquivo_existe(CurDir, "libcrypto-1_1.dll") Then
            wc_aviso = criar_textoform(wc_aviso, "Arquivo libcrypto-1_1.dll não encontrado.")
            verificar_entrada_caixa_nfce = False
        End If
        If Not verificar_arquivo_existe(CurDir, "libexslt.dll") Then
            wc_aviso = criar_textoform(wc_aviso, "Arquivo libexslt.dll não encontrado.")
            verificar_entrada_caixa_nfce = False
        End If
        If Not verificar_arquivo_existe(CurDir, "libiconv.dll") Then
            wc_aviso = criar_textoform(wc_aviso, "Arquivo libiconv.dll não encontrado.")
            verificar_entrada_caixa_nfce = False
        End If
        If Not verificar_arquivo_existe(CurDir, "libssl-1_1.dll") Then
            wc_aviso = criar_textoform(wc_aviso, "Arquivo libssl-1_1.dll não encontrado.")
            verificar_entrada_caixa_nfce = False
        End If
        If Not verificar_arquivo_existe(CurDir, "libxml2.dll") Then
            wc_aviso = criar_textoform(wc_aviso, "Arquivo libxml2.dll não encontrado.")
            verificar_entrada_caixa_nfce = False
        End If
        If Not verificar_arquivo_existe(CurDir, "libxslt.dll") Then
            wc_aviso = criar_textoform(wc_aviso, "Arquivo libxslt.dll não encontrado.")
            verificar_entrada_caixa_nfce = False
        End If

        If Not verificar_pasta_existe(CurDir() + "\Schemas") Then
            wc_aviso = criar_textoform(wc_aviso, "Pasta " + CurDir() + "\Schemas não encontrada.")
            verificar_entrada_caixa_nfce = False
        End If
        If Not verificar_pasta_existe(CurDir() + "\NFCe") Then
            wc_aviso = criar_textoform(wc_aviso, "Pasta " + CurDir() + "\NFCe não encontrada.")
            verificar_entrada_caixa_nfce = False
        End If
        ' This folder is checked at a fixed absolute path, independent of the current directory.
        If Not verificar_pasta_existe("C:\NFCeArquivos") Then
            wc_aviso = criar_textoform(wc_aviso, "Pasta C:\NFCeArquivos não encontrada.")
            verificar_entrada_caixa_nfce = False
        End If

        If Not verificar_entrada_caixa_nfce Then
            ' The flag is cleared before the dialog is shown, so a confirmation from an earlier
            ' check cannot carry over.
            stNFCe.confirmatextoform = False
            stNFCe.textoform = wc_aviso
            frmMensagemNFCe.ShowDialog()
            If stNFCe.confirmatextoform Then
                verificar_entrada_caixa_nfce = True
            End If

        End If
    End Function

    ' Gate of Fechar Venda (wl_inicializacao False) and load at start-up (True): fills stNFCe from
    ' loja, parametros and the nfce_emissor row of this till (the single row unless NFC-e is
    ' detailed per till); the gate then checks the NFC-e files, start-up warns about the certificate.
    Public Function verificar_caixa_ini_variaveis(ByVal wl_inicializacao As Boolean) As Boolean
        ' Returns False when any of the three tables is considered empty. At start-up this is
        ' silent; at the sale-closing gate it shows an error.
        Dim tbLoja As DataTable = carrega_cadastro_padrao_campos("loja", "NFCeDetalhada", "chave", "")
        Dim tbParametros As DataTable = carrega_cadastro_padrao_campos("parametros", "fase_reforma_tributaria", "id", "")
        Dim tbEmissor As DataTable = carrega_cadastro_padrao("nfce_emissor", "codigo", "")
        If tb_Vazia(tbLoja) Or tb_Vazia(tbParametros) Or tb_Vazia(tbEmissor) Then
            If Not wl_inicializacao Then erro_comum("Não foi possível carregar as configurações de NFC-e.")
            Return False
        End If
        ' NFCeDetalhada is True only when the loja row exists, the value is not null and it
        ' converts to True.
        stNFCe.NFCeDetalhada = tbLoja.Rows.Count <> 0 AndAlso tbLoja.Rows(0)("NFCeDetalhada") IsNot DBNull.Value AndAlso tbLoja.Rows(0)("NFCeDetalhada")
        ' A null fase_reforma_tributaria leaves stNFCe.fase_reforma unchanged.
        If tbParametros.Rows.Count <> 0 AndAlso Not IsDBNull(tbParametros.Rows(0)("fase_reforma_tributaria")) Then stNFCe.fase_reforma = tbParametros.Rows(0)("fase_reforma_tributaria")
        stNFCe.tipoestacao = stLoja.tipoestacao

        Dim dr As DataRow = Nothing
        ' The first matching row wins. When NFC-e is not detailed, that is simply the first
        ' emitter row; when it is detailed, it is the first row whose trimmed caixaestacao equals
        ' the trimmed stLoja.estacao.
        For Each drEmissor As DataRow In tbEmissor.Rows
            If Not stNFCe.NFCeDetalhada OrElse Trim(drEmissor("caixaestacao") & "") = Trim(stLoja.estacao) Then
                dr = drEmissor
                Exit For
            End If
        Next
        If dr Is Nothing Then
            If Not wl_inicializacao Then mensagem("Atenção!", "Emissor de NFC-e não configurado para o caixa " & stLoja.estacao & ".")
            Return False
        End If
        ' texto turns DBNull into an empty string by concatenation and trims it; valor turns
        ' DBNull into 0, so a missing number never throws when assigned.
        Dim texto = Function(c As String) Trim(dr(c) & "")
        Dim valor = Function(c As String) If(IsDBNull(dr(c)), 0, dr(c))
        With stNFCe
            .caixaestacao = texto("caixaestacao")
            .cod_regime = valor("cod_regime")
            .razaonfe = texto("razaonfe")
            .cnpj = texto("cnpj")
            .ie = texto("ie")
            .cep = texto("cep")
            .tipologradouro = texto("tipologradouro")
            .logradouro = texto("logradouro")
            .numero = texto("numero")
            .complemento = texto("complemento")
            .bairro = texto("bairro")
            .cidade = texto("cidade")
            .estado = texto("estado")
            .cidadeibge = valor("cidadeibge")
            .linkqrcode = texto("linkqrcode")
            .ibgeUF = valor("ibgeUF")
            ' Without a date the certificate warnings stay silent.
            .validadePFX = If(IsDBNull(dr("validadePFX")), Date.MaxValue, dr("validadePFX"))
            .icms_cst = texto("icms_cst")
            .icms_aliquota = valor("icms_aliquota")
            .pis_cst = texto("pis_cst")
            .pis_aliquota = valor("pis_aliquota")
            .cofins_cst = texto("cofins_cst")
            .cofins_aliquota = valor("cofins_aliquota")
            .cfop = texto("cfop")
            .icms_cstST = texto("icms_cstST")
            .icms_aliquotaST = valor("icms_aliquotaST")
            .pis_cstST = texto("pis_cstST")
            .pis_aliquotaST = valor("pis_aliquotaST")
            .cofins_cstST = texto("cofins_cstST")
            .cofins_aliquotaST = valor("cofins_aliquotaST")
            .cfopST = texto("cfopST")
            .obsSAT = texto("obsSAT")
            ' arquivoINI is null-safe but, unlike the texto fields, it is not trimmed.
            .arquivoINI = dr("arquivoINI") & ""
        End With

        ' At start-up only the certificate warning runs, and the file and folder checks are
        ' skipped.
        If wl_inicializacao Then
            mensagem_validade_certificado()
            Return True
        End If
        ' Support (VELMEREX) already accepted the missing files in frmMensagemNFCe.
        If stNFCe.loginvelmerexpendencias Then Return True
        Return verificar_entrada_caixa_nfce()
    End Function

    ''' <summary>
    ''' Joins folder and file name with a backslash and reports whether the file exists; a path that
    ''' cannot be read also counts as absent.
    ''' </summary>
    Public Function verificar_arquivo_existe(ByVal wc_caminho As String, ByVal wc_arquivo As String) As Boolean
        Dim fi As New System.IO.FileInfo(wc_caminho + "\" + wc_arquivo)
        If fi.Exists = False Then
            verificar_arquivo_existe = False
            Exit Function
        End If
        verificar_arquivo_existe = True
    End Function

    ''' <summary>
    ''' Reports whether the folder exists at the given path.
    ''' </summary>
    Public Function verificar_pasta_existe(ByVal wc_caminho As String) As Boolean
        If System.IO.Directory.Exists(wc_caminho) = False Then
            verificar_pasta_existe = False
            Exit Function
        End If
        verificar_pasta_existe = True
    End Function

    ''' <summary>
    ''' Appends a new paragraph with a blank line between paragraphs; the first message is taken
    ''' as-is, with no leading blank lines.
    ''' </summary>
    Public Function criar_textoform(ByVal wc_textocompleto As String, ByVal wc_novotexto As String) As String
        criar_textoform = ""
        If wc_textocompleto = "" Then
            criar_textoform = wc_novotexto
        Else
            criar_textoform = wc_textocompleto + vbNewLine + vbNewLine + wc_novotexto
        End If
    End Function


    ''' <summary>
    ''' Maps the two-digit tPag payment code from the XML to a printed label. The codes must match
    ''' exactly, as in "01", and any code not listed prints as "OUTRAS FORMAS".
    ''' </summary>
    Public Function retorna_descricao_pag_nfce(ByVal wc_forma As String) As String
        retorna_descricao_pag_nfce = ""
        Select Case wc_forma
            Case "01"
                retorna_descricao_pag_nfce = "Dinheiro"
            Case "02"
                retorna_descricao_pag_nfce = "Cheque"
            Case "03"
                retorna_descricao_pag_nfce = "Cartão de Crédito"
            Case "04"
                retorna_descricao_pag_nfce = "Cartão de Débito"
            Case "05"
                retorna_descricao_pag_nfce = "Crédito Loja"
            Case "10"
                retorna_descricao_pag_nfce = "Vale Alimentação"
            Case "11"
                retorna_descricao_pag_nfce = "Vale Refeição"
            Case "12"
                retorna_descricao_pag_nfce = "Vale Presente"
            Case "13"
                retorna_descricao_pag_nfce = "Vale Combustível"
            Case "15"
                retorna_descricao_pag_nfce = "Boleto Bancário"
            Case "16"
                retorna_descricao_pag_nfce = "Depósito Bancário"
            Case "17"
                retorna_descricao_pag_nfce = "Pagamento Instantâneo (PIX)"
            Case "18"
                retorna_descricao_pag_nfce = "Transferência bancária"
            Case "19"
                retorna_descricao_pag_nfce = "Cashback"
            Case "90"
                retorna_descricao_pag_nfce = " Sem pagamento"
            Case "99"
                retorna_descricao_pag_nfce = "Outros"
            Case Else
                retorna_descricao_pag_nfce = "OUTRAS FORMAS"
        End Select


    End Function

    ''' <summary>
    ''' Rearranges a compact year-month-day string into day/month/year by position: characters 7-8,
    ''' then 5-6, then 1-4.
    ''' </summary>
    Public Function retornar_data_formato(ByVal wc_data As String) As String
        retornar_data_formato = Mid(wc_data, 7, 2) + "/" + Mid(wc_data, 5, 2) + "/" + Mid(wc_data, 1, 4)
    End Function

    ''' <summary>
    ''' Inserts colons into a six-character time: "143005" becomes "14:30:05".
    ''' </summary>
    Public Function retornar_hora_formato(ByVal wc_hora As String) As String
        retornar_hora_formato = Mid(wc_hora, 1, 2) + ":" + Mid(wc_hora, 3, 2) + ":" + Mid(wc_hora, 5, 2)
    End Function

    ''' <summary>
    ''' Parses a dot-decimal number taken as digits before and after the ".". Only the first two
    ''' decimal digits are kept, padded with zeros: decimals "345" become 34 and "5" becomes 50. So
    ''' 12.345 yields 12.34 (dropped, not rounded) and 1.5 yields 1.50.
    ''' </summary>
    Public Function valor_string_single(ByVal wc_valor As String) As Single
        Dim wc_antes As String = CStr(conteudo_linha_antestexto(wc_valor, "."))
        wc_antes = conteudo_linha_caracteres_validos_string(wc_antes, "0123456789")
        Dim wc_apos As String = CStr(conteudo_linha_apostexto(wc_valor, "."))
        wc_apos = conteudo_linha_caracteres_validos_string(wc_apos, "0123456789")
        ' Appending "00" before taking two characters both pads short decimals and cuts long ones.
        wc_apos = Mid(wc_apos + "00", 1, 2)
        Dim wn_antes As Integer = CInt(wc_antes)
        Dim wn_apos As Integer = CInt(wc_apos)
        Dim wn_valor As Single = CSng(wn_antes + (wn_apos / 100))
        valor_string_single = CSng(Math.Round(wn_valor, 2))
    End Function

    ''' <summary>
    ''' Masks an 11-digit CPF by position: "12345678901" becomes "123.456.789-01". A shorter input
    ''' simply loses its trailing groups.
    ''' </summary>
    Public Function formata_CPF(ByVal wc_cpf As String) As String
        Dim wc_valor As String
        formata_CPF = ""
        wc_valor = Mid(wc_cpf, 1, 3) + "." + Mid(wc_cpf, 4, 3) + "." + Mid(wc_cpf, 7, 3) + "-" + Mid(wc_cpf, 10, 2)
        formata_CPF = wc_valor
    End Function
    ''' <summary>
    ''' Masks a 14-digit CNPJ by position: "12345678000195" becomes "12.345.678/0001-95".
    ''' </summary>
    Public Function formata_CNPJ(ByVal wc_cnpj As String) As String
        Dim wc_valor As String
        formata_CNPJ = ""
        wc_valor = Mid(wc_cnpj, 1, 2) + "." + Mid(wc_cnpj, 3, 3) + "." + Mid(wc_cnpj, 6, 3) + "/" + Mid(wc_cnpj, 9, 4) + "-" + Mid(wc_cnpj, 13, 2)
        formata_CNPJ = wc_valor
    End Function

    ''' <summary>
    ''' Splits a number into eleven groups of four characters separated by spaces, which fits a
    ''' 44-digit access key exactly. A shorter input leaves its last groups empty, so the result
    ''' ends in spaces.
    ''' </summary>
    Public Function retorna_numero_segmentado(ByVal wc_numero As String) As String
        Dim wc_numerosegmentado As String = ""
        wc_numerosegmentado = wc_numerosegmentado + Mid(wc_numero, 1, 4)
        wc_numerosegmentado = wc_numerosegmentado + " " + Mid(wc_numero, 5, 4)
        wc_numerosegmentado = wc_numerosegmentado + " " + Mid(wc_numero, 9, 4)
        wc_numerosegmentado = wc_numerosegmentado + " " + Mid(wc_numero, 13, 4)
        wc_numerosegmentado = wc_numerosegmentado + " " + Mid(wc_numero, 17, 4)
        wc_numerosegmentado = wc_numerosegmentado + " " + Mid(wc_numero, 21, 4)
        wc_numerosegmentado = wc_numerosegmentado + " " + Mid(wc_numero, 25, 4)
        wc_numerosegmentado = wc_numerosegmentado + " " + Mid(wc_numero, 29, 4)
        wc_numerosegmentado = wc_numerosegmentado + " " + Mid(wc_numero, 33, 4)
        wc_numerosegmentado = wc_numerosegmentado + " " + Mid(wc_numero, 37, 4)
        wc_numerosegmentado = wc_numerosegmentado + " " + Mid(wc_numero, 41, 4)

        retorna_numero_segmentado = wc_numerosegmentado
    End Function

    ''' <summary>
    ''' Reads one value from INI text held in memory. Lines may end in CRLF or LF, and section and
    ''' key names match without regard to case. The value is everything after the first "=",
    ''' trimmed, so "Chave = a=b" returns "a=b". The first match inside the named section wins, and
    ''' an empty string is returned when none is found.
    ''' </summary>
    Public Function ObterValorChave(iniString As String, nomeSecao As String, nomeChave As String) As String
        Dim linhas As String() = iniString.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
        Dim secaoEncontrada As Boolean = False

        For Each linha As String In linhas
            Dim linhaTrimmed As String = linha.Trim()
            If linhaTrimmed.StartsWith("[") AndAlso linhaTrimmed.EndsWith("]") Then
                ' Verifica se é o início de uma nova seção
                Dim secao As String = linhaTrimmed.Substring(1, linhaTrimmed.Length - 2)
                ' Every section header resets the flag, so keys are matched only while the current
                ' section is the requested one.
                secaoEncontrada = (secao.Equals(nomeSecao, StringComparison.OrdinalIgnoreCase))
            ElseIf secaoEncontrada AndAlso linhaTrimmed.Contains("=") Then
                ' Verifica se a linha contém a chave
                Dim partes As String() = linhaTrimmed.Split(New Char() {"="c}, 2)
                If partes.Length = 2 AndAlso partes(0).Trim().Equals(nomeChave, StringComparison.OrdinalIgnoreCase) Then
                    Return partes(1).Trim()
                End If
            End If
        Next

        ' Retorna vazio se a chave não for encontrada
        Return ""
    End Function

    ''' <summary>
    ''' Records a cancelled or voided NFC-e and queues it in venda_fila, all in one transaction. The
    ''' new row's codigo is read back as the highest codigo in the table and stored as the queue
    ''' row's chave.
    ''' </summary>
    Public Function incluir_nfce_canceladainutilizada_comunicacao(ByVal wd_dtemissao As Date, ByVal wc_cnpjemissor As String, ByVal wn_nfcenumero As Integer, ByVal wn_nfceserie As Integer, ByVal wc_tipo As String, ByVal wc_chaveacesso As String, ByVal wn_valor As Single, ByVal wc_xmlsatcancela As String) As Boolean
        ' Declaracoes de acesso ao banco de dados 
        Dim cmSQLIns As New SqlClient.SqlCommand
        Dim cmSQLSelect As New SqlClient.SqlCommand
        Dim cmSQLFila As New SqlClient.SqlCommand
        Dim wtrCR As SqlClient.SqlTransaction
        Dim wcChavevenda As Integer

        ' trabalhando localmente
        cmSQLIns.Connection = cnLoja

        cmSQLIns.CommandText = "insert into nfce_canceladainutilizada (dtemissao,cnpjemissor,nfcenumero,nfceserie,tipo,chaveacesso,valor,xmlsatcancela) values (@pdtemissao,@pcnpjemissor,@pnfcenumero,@pnfceserie,@ptipo,@pchaveacesso,@pvalor,@pxmlsatcancela)"

        cmSQLIns.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmSQLIns.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pnfcenumero", SqlDbType.Int)
        cmSQLIns.Parameters.Add("pnfceserie", SqlDbType.Int)
        cmSQLIns.Parameters.Add("ptipo", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmSQLIns.Parameters.Add("pxmlsatcancela", SqlDbType.VarChar)

        cmSQLIns.Parameters("pdtemissao").Value = wd_dtemissao
        cmSQLIns.Parameters("pcnpjemissor").Value = wc_cnpjemissor
        cmSQLIns.Parameters("pnfcenumero").Value = wn_nfcenumero
        cmSQLIns.Parameters("pnfceserie").Value = wn_nfceserie
        cmSQLIns.Parameters("ptipo").Value = wc_tipo
        cmSQLIns.Parameters("pchaveacesso").Value = wc_chaveacesso
        cmSQLIns.Parameters("pvalor").Value = wn_valor
        cmSQLIns.Parameters("pxmlsatcancela").Value = wc_xmlsatcancela

        cmSQLSelect.Connection = cnLoja
        cmSQLSelect.CommandText = "select top 1 codigo from nfce_canceladainutilizada order by codigo desc"

        cmSQLFila.Connection = cnLoja
        cmSQLFila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cmSQLFila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cmSQLFila.Parameters.Add("pchave", SqlDbType.Int)
        ' tiporegistro is fixed for this kind of record; only chave varies, and it is set after
        ' the insert.
        cmSQLFila.Parameters("ptiporegistro").Value = 10

        ' Grava dados 
        Try
            ' abre a conexao
            abrir_cnSQL(cnLoja)
            ' cria a transacao com o banco de dados
            wtrCR = cnLoja.BeginTransaction
            ' coloca a conexao com o banco na transacao
            cmSQLIns.Transaction = wtrCR
            ' All three commands share one transaction. If opening the connection or starting the
            ' transaction fails, the connection is closed and nothing is written.
            cmSQLSelect.Transaction = wtrCR
            cmSQLFila.Transaction = wtrCR
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        ' The insert, the codigo lookup and the queue insert commit together; any failure rolls
        ' back all three.
        Try
            cmSQLIns.ExecuteNonQuery()
            wcChavevenda = cmSQLSelect.ExecuteScalar
            cmSQLFila.Parameters("pchave").Value = wcChavevenda
            cmSQLFila.ExecuteNonQuery()
            wtrCR.Commit()
            fechar_cn(cnLoja)
            ' The queue indicator is refreshed only after a successful commit.
            acerta_barra_fila()
            Return True
        Catch ex As Exception
            wtrCR.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Stores one NFC-e in nfce_limbo inside its own transaction. On failure it rolls back, reports
    ''' through erro_comum and returns False.
    ''' </summary>
    Public Function incluir_nfce_limbo(ByVal wd_dtemissao As Date, ByVal wc_cnpjemissor As String, ByVal wn_nfcenumero As Integer, ByVal wn_nfceserie As Integer, ByVal wc_tipo As String, ByVal wc_chaveacesso As String) As Boolean
        ' Declaracoes de acesso ao banco de dados 
        Dim cmSQLIns As New SqlClient.SqlCommand
        Dim wtrCR As SqlClient.SqlTransaction
        ' trabalhando localmente
        cmSQLIns.Connection = cnLoja

        cmSQLIns.CommandText = "insert into nfce_limbo (dtemissao,cnpjemissor,nfcenumero,nfceserie,tipo,chaveacesso) values (@pdtemissao,@pcnpjemissor,@pnfcenumero,@pnfceserie,@ptipo,@pchaveacesso)"

        cmSQLIns.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmSQLIns.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pnfcenumero", SqlDbType.Int)
        cmSQLIns.Parameters.Add("pnfceserie", SqlDbType.Int)
        cmSQLIns.Parameters.Add("ptipo", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pchaveacesso", SqlDbType.VarChar)

        cmSQLIns.Parameters("pdtemissao").Value = wd_dtemissao
        cmSQLIns.Parameters("pcnpjemissor").Value = wc_cnpjemissor
        cmSQLIns.Parameters("pnfcenumero").Value = wn_nfcenumero
        cmSQLIns.Parameters("pnfceserie").Value = wn_nfceserie
        cmSQLIns.Parameters("ptipo").Value = wc_tipo
        cmSQLIns.Parameters("pchaveacesso").Value = wc_chaveacesso

        ' Grava dados 
        Try
            ' abre a conexao
            abrir_cnSQL(cnLoja)
            ' cria a transacao com o banco de dados
            wtrCR = cnLoja.BeginTransaction
            ' coloca a conexao com o banco na transacao
            cmSQLIns.Transaction = wtrCR
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        Try
            cmSQLIns.ExecuteNonQuery()
            wtrCR.Commit()
            fechar_cn(cnLoja)
            Return True
        Catch ex As Exception
            wtrCR.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Records on the order the NFC-e number, series and emitter that failed, with a single update
    ''' and no transaction. The function returns True on both paths; a failure shows up only through
    ''' erro_comum.
    ''' </summary>
    Public Function incluir_nfce_com_erro_no_pedido(ByVal wn_numeropedido As Integer, ByVal wn_numeronfce As Integer, ByVal wn_serienfce As Integer, ByVal wc_cnpjemissor As String) As Boolean
        ' Declaracoes de acesso ao banco de dados   
        Dim cmSQLUp As New SqlClient.SqlCommand

        ' trabalhando localmente
        cmSQLUp.Connection = cnLoja

        cmSQLUp.CommandText = "update pedido_cabec set nfce_numeroerro=@pnumero,nfce_serieerro=@pserie,nfce_emissorerro=@pnfce_emissorerro where codigo=@pcodigo"

        cmSQLUp.Parameters.Add("pnumero", SqlDbType.Int)
        cmSQLUp.Parameters.Add("pserie", SqlDbType.Int)
        cmSQLUp.Parameters.Add("pnfce_emissorerro", SqlDbType.VarChar)
        cmSQLUp.Parameters.Add("pcodigo", SqlDbType.Int)

        cmSQLUp.Parameters("pnumero").Value = wn_numeronfce
        cmSQLUp.Parameters("pserie").Value = wn_serienfce
        cmSQLUp.Parameters("pnfce_emissorerro").Value = wc_cnpjemissor
        cmSQLUp.Parameters("pcodigo").Value = wn_numeropedido

        ' Grava dados 
        Try
            ' abre a conexao
            abrir_cnSQL(cnLoja)
            cmSQLUp.ExecuteNonQuery()
            fechar_cn(cnLoja)
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try

        incluir_nfce_com_erro_no_pedido = True
    End Function

    ''' <summary>
    ''' Stores an NFC-e issued offline. When wc_chavelimbo is given, it also points the matching
    ''' nfce_limbo row to the new key through chaveref, in the same transaction.
    ''' </summary>
    Public Function incluir_nfce_offline(ByVal wn_numeronfce As Integer, ByVal wn_serienfce As Integer, ByVal wc_cnpjemissor As String, ByVal wc_chaveacesso As String, ByVal wc_xmlnfe As String, Optional ByVal wc_chavelimbo As String = "") As Boolean
        ' Declaracoes de acesso ao banco de dados 
        Dim cmSQLIns As New SqlClient.SqlCommand
        Dim cmSQLUp As New SqlClient.SqlCommand
        Dim wtrCR As SqlClient.SqlTransaction
        ' trabalhando localmente
        cmSQLIns.Connection = cnLoja
        cmSQLUp.Connection = cnLoja
        cmSQLIns.CommandText = "insert into nfce_offline (dtemissao,cnpjemissor,nfcenumero,nfceserie,chaveacesso,xmlnfe) values (@pdtemissao,@pcnpjemissor,@pnfcenumero,@pnfceserie,@pchaveacesso,@pxmlnfe)"
        cmSQLUp.CommandText = "update nfce_limbo set chaveref=@pchaveref where chaveacesso=@pchaveacesso"

        ' insert
        cmSQLIns.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cmSQLIns.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pnfcenumero", SqlDbType.Int)
        cmSQLIns.Parameters.Add("pnfceserie", SqlDbType.Int)
        cmSQLIns.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pxmlnfe", SqlDbType.VarChar)
        ' update
        cmSQLUp.Parameters.Add("pchaveref", SqlDbType.VarChar)
        cmSQLUp.Parameters.Add("pchaveacesso", SqlDbType.VarChar)

        ' The current time goes into a SmallDateTime parameter, which SQL Server stores to the
        ' minute.
        cmSQLIns.Parameters("pdtemissao").Value = Now
        cmSQLIns.Parameters("pcnpjemissor").Value = wc_cnpjemissor
        cmSQLIns.Parameters("pnfcenumero").Value = wn_numeronfce
        cmSQLIns.Parameters("pnfceserie").Value = wn_serienfce
        cmSQLIns.Parameters("pchaveacesso").Value = wc_chaveacesso
        cmSQLIns.Parameters("pxmlnfe").Value = wc_xmlnfe
        cmSQLUp.Parameters("pchaveref").Value = wc_chaveacesso
        cmSQLUp.Parameters("pchaveacesso").Value = wc_chavelimbo

        ' Grava dados 
        Try
            ' abre a conexao
            abrir_cnSQL(cnLoja)
            ' cria a transacao com o banco de dados
            wtrCR = cnLoja.BeginTransaction
            ' coloca a conexao com o banco na transacao
            cmSQLIns.Transaction = wtrCR
            cmSQLUp.Transaction = wtrCR

        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        Try
            cmSQLIns.ExecuteNonQuery()
            ' With no limbo key, only the insert runs.
            If wc_chavelimbo <> "" Then
                cmSQLUp.ExecuteNonQuery()
            End If
            wtrCR.Commit()
            fechar_cn(cnLoja)
            Return True
        Catch ex As Exception
            wtrCR.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Stores an offline NFC-e together with its error reason, at most once per access key. The
    ''' count and the insert run in one transaction, and an existing row for the key makes the call
    ''' a successful no-op.
    ''' </summary>
    Public Function incluir_nfce_offlineerro(ByVal wn_numeronfce As Integer, ByVal wn_serienfce As Integer, ByVal wc_cnpjemissor As String, ByVal wc_chaveacesso As String, ByVal wc_xmlnfe As String, ByVal wc_xmotivo As String, ByVal wc_xorigem As String) As Boolean
        ' Declaracoes de acesso ao banco de dados 
        Dim cmSQLIns As New SqlClient.SqlCommand
        Dim cmSQLselect As New SqlClient.SqlCommand
        Dim wtrCR As SqlClient.SqlTransaction

        Dim wn_contagem As Integer = 0

        ' trabalhando localmente
        cmSQLselect.Connection = cnLoja
        cmSQLselect.CommandText = "select count(codigo) from nfce_offlineerro where chaveacesso=@pchaveacesso"
        cmSQLselect.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmSQLselect.Parameters("pchaveacesso").Value = wc_chaveacesso

        cmSQLIns.Connection = cnLoja
        cmSQLIns.CommandText = "insert into nfce_offlineerro (dtemissao,cnpjemissor,nfcenumero,nfceserie,chaveacesso,xmlnfe,xmotivo,xorigem) values (@pdtemissao,@pcnpjemissor,@pnfcenumero,@pnfceserie,@pchaveacesso,@pxmlnfe,@pxmotivo,@pxorigem)"

        cmSQLIns.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmSQLIns.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pnfcenumero", SqlDbType.Int)
        cmSQLIns.Parameters.Add("pnfceserie", SqlDbType.Int)
        cmSQLIns.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pxmlnfe", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pxmotivo", SqlDbType.VarChar)
        cmSQLIns.Parameters.Add("pxorigem", SqlDbType.VarChar)

        cmSQLIns.Parameters("pdtemissao").Value = Today
        cmSQLIns.Parameters("pcnpjemissor").Value = wc_cnpjemissor
        cmSQLIns.Parameters("pnfcenumero").Value = wn_numeronfce
        cmSQLIns.Parameters("pnfceserie").Value = wn_serienfce
        cmSQLIns.Parameters("pchaveacesso").Value = wc_chaveacesso
        cmSQLIns.Parameters("pxmlnfe").Value = wc_xmlnfe
        ' The reason is cut to 200 characters and the origin to 50 before being stored.
        cmSQLIns.Parameters("pxmotivo").Value = Mid(wc_xmotivo, 1, 200)
        cmSQLIns.Parameters("pxorigem").Value = Mid(wc_xorigem, 1, 50)

        ' Grava dados 
        Try
            ' abre a conexao
            abrir_cnSQL(cnLoja)
            ' cria a transacao com o banco de dados
            wtrCR = cnLoja.BeginTransaction
            ' coloca a conexao com o banco na transacao
            cmSQLselect.Transaction = wtrCR

            cmSQLIns.Transaction = wtrCR
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        Try
            wn_contagem = cmSQLselect.ExecuteScalar

            ' Only the first error recorded for a key is kept; later calls still commit and return
            ' True.
            If wn_contagem = 0 Then
                cmSQLIns.ExecuteNonQuery()
            End If
            wtrCR.Commit()
            fechar_cn(cnLoja)
            Return True
        Catch ex As Exception
            wtrCR.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Treats the network as reachable when the configured urlVerificaInternet, or a fixed public
    ''' address when that setting is missing, can be opened for reading. Any exception returns
    ''' False.
    ''' </summary>
    Public Function EstaConectadoNaInternet() As Boolean
        Try
            Using client As New Net.WebClient()
                Using stream As Stream = client.OpenRead(If(System.Configuration.ConfigurationManager.AppSettings("urlVerificaInternet"), "https://www.google.com"))
                    Return True
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Warns according to the number of days from today until validadePFX. From 15 to 5 days it
    ''' shows a notice; from 4 to 2 days, tomorrow, today and after expiry it shows an error. At 16
    ''' days or more, including the Date.MaxValue set when no date is stored, nothing is shown, and
    ''' the result is True in every case.
    ''' </summary>
    Public Function mensagem_validade_certificado() As Boolean
        If IsDBNull(stNFCe.validadePFX) Then Return True
        ' DateDiff counts calendar days, so a certificate valid for 10 more days triggers the
        ' notice and one with 3 days left triggers the error.
        Dim wn_dias As Integer = DateDiff(DateInterval.Day, Today, stNFCe.validadePFX)
        Dim wc_aviso As String = vbNewLine + vbNewLine + "Avise o responsável pela renovação."
        If wn_dias <= 15 And wn_dias >= 5 Then
            mensagem("Atenção!", "Seu Certificado Digital vai vencer dia " & Format(stNFCe.validadePFX, "d") & "." & wc_aviso)
        End If
        If wn_dias < 5 And wn_dias >= 2 Then
            erro_comum("Seu Certificado Digital vai vencer dia " & Format(stNFCe.validadePFX, "d") & "." & wc_aviso)
        End If
        If wn_dias = 1 Then
            erro_comum("Seu Certificado Digital vence amanhã, dia " & Format(stNFCe.validadePFX, "d") & "." & wc_aviso)
        End If
        If wn_dias = 0 Then
            erro_comum("Seu Certificado Digital vence hoje, dia " & Format(stNFCe.validadePFX, "d") & "." & wc_aviso)
        End If
        If wn_dias < 0 Then
            erro_comum("Certificado Digital vencido em " & Format(stNFCe.validadePFX, "d") & ". Não será possível emitir NFC-e." & wc_aviso)
        End If
        Return True
    End Function

    ''' <summary>
    ''' The cell strings hold values already formatted with two decimals by imprimir_nfce_venda, so
    ''' imprimir_via_nfce copies them into the report as they are.
    ''' </summary>
    Private Structure StructureRelNFCe
        Dim qrCODE As String
        Dim barCODE As String
        Dim gruCPFconsumidor As Boolean
        Dim obsBand As Boolean
        Dim dtBrutoLiquido As Boolean
        Dim cellBruto As String
        Dim cellDesconto As String
        Dim cellLiquido As String
    End Structure


End Module
End Namespace
