' Builds and previews product and price labels. concetrador_rotinas_etiqueta drives the flow. It
' turns a caller's grid into a list of codes and quantities and may swap in per-store prices from
' substituir_precovenda_precoloja. It then lets the user pick a layout in
' frmSelecionarTipoEtiqueta, asks for confirmation, fills one dsImpressao table through one of
' three generators and passes the dataset to imprime_etiqueta_produto. The generators read each
' product through carregar_tabela_produto and add one row per printed copy, after any blank
' lead-in rows. State is shared through the module fields tbLoja, tbPRModelos and tbPRItens and
' the globals stEtiqueta, stLoja and stPromocao.
Namespace DalreNix
Module Impressao
    ''' <summary>
    ''' Holds the store's siglaloja and nomeetiqueta columns. carregar_tabela_loja_promocoes
    ''' replaces it on every generator run, and only its first row is ever read.
    ''' </summary>
    Dim tbLoja As New DataTable
    ''' <summary>
    ''' Promotion tables for the current store. carregar_tabela_loja_promocoes fills them, and
    ''' gerar_tabela_etiquetas_outras passes them to verifica_modelo_promocao and
    ''' verifica_itens_promocao. With As New on a multi-name Dim, each of the two names gets its own
    ''' DataTable.
    ''' </summary>
    Dim tbPRModelos, tbPRItens As New DataTable
    ''' <summary>
    ''' Returns True only after a preview was opened. It returns False when the list is empty, the
    ''' layout dialog is not confirmed or the user declines. wc_campoqtd names the quantity column
    ''' of tbOrigem; when it is empty, no product list is built and tbOrigem itself is used as
    ''' free-text rows. wc_tipoetiqueta "P" selects the product generator and any other value the
    ''' other two. wl_usarprecotabela makes labels print the caller's wc_campopreco1 and
    ''' wc_campopreco2 columns instead of database prices.
    ''' </summary>
    Public Function concetrador_rotinas_etiqueta(tbOrigem As DataTable, wc_campoqtd As String, wc_campocodigo As String, wc_tipoetiqueta As String, Optional wl_usarprecotabela As Boolean = False, Optional wc_campopreco1 As String = "", Optional wc_campopreco2 As String = "") As Boolean
        ' Stays a table without columns when wc_campoqtd is empty, so the per-store price step
        ' then sends an empty request and the free-text path never reads it.
        Dim tbLista As New DataTable

        If wc_campoqtd <> "" Then
            tbLista = preencher_lista_produtos_etiqueta(tbOrigem, wc_campoqtd, wc_campocodigo, wl_usarprecotabela, wc_campopreco1, wc_campopreco2)
            ' preencher_lista_produtos_etiqueta keeps only rows with a positive quantity, so an
            ' empty result means nothing to print, and the flow stops before the layout dialog
            ' opens.
            If tbLista.Rows.Count = 0 Then
                mensagem("Atenção!", "Não existem etiquetas para impressão.")
                Return False
            End If
        End If

        ' Per-store prices are fetched only when the store has cdetqdiferenciada, is a deposito
        ' and labels use database prices, and only for types P and O. The same three-part test is
        ' repeated in gerar_tabela_etiquetas to choose sigla and precoatual, so the two places
        ' must change together.
        If stLoja.cdetqdiferenciada And wl_usarprecotabela = False And stLoja.deposito = True Then
            If wc_tipoetiqueta = "P" Or wc_tipoetiqueta = "O" Then
                Dim tbRetornoPrecoSubstituido As New DataTable
                tbRetornoPrecoSubstituido = substituir_precovenda_precoloja(tbLista)
                ' A result with no columns is how substituir_precovenda_precoloja signals failure.
                ' The error is shown but the flow goes on, so every row keeps the 0 that
                ' preencher_lista_produtos_etiqueta stored in precolojadiferenciado.
                If tbRetornoPrecoSubstituido.Columns.Count = 0 Then
                    erro_comum("Não foi possível carregar preços diferenciados por loja.")
                Else
                    ' Rows are matched by position: reply row x updates list row x. This relies on
                    ' the reply having one row per sent code, in the order they were sent.
                    For x = 0 To tbRetornoPrecoSubstituido.Rows.Count - 1
                        tbLista.Rows(x)("precolojadiferenciado") = tbRetornoPrecoSubstituido.Rows(x)("precovenda")
                    Next
                End If
            End If
        End If

        ' confirma_selecao is reset before the dialog so that a True left by an earlier run cannot
        ' pass as a confirmation. padrao_outras hands the requested type to the dialog. After it
        ' closes, inicio, precoanterior, tipotextolivre and tipo_selecionado are read from
        ' stEtiqueta by the steps below.
        stEtiqueta.confirma_selecao = False
        stEtiqueta.padrao_outras = wc_tipoetiqueta
        frmSelecionarTipoEtiqueta.ShowDialog()
        If stEtiqueta.confirma_selecao = False Then
            Return False
        End If

        ' Only one of the dataset's tables, etiquetas or etiquetas_outras, receives rows in a run,
        ' but the whole dataset is bound to the report.
        Dim dsImprimir As New dsImpressao
        If wc_campoqtd <> "" Then
            ' With a quantity column the prompt shows the total label count. The free-text path
            ' has no list to sum, so it asks a plain yes/no question instead.
            If pergunta_impressao_etiqueta(tbLista) = False Then
                Return False
            End If
        Else
            If confirma("Impressão", "Confirma impressão das etiquetas ?") = False Then
                Return False
            End If
        End If

        ' Type P goes to gerar_tabela_etiquetas with the dialog's precoanterior choice. Other
        ' types use gerar_tabela_etiquetas_outras when a product list exists. Otherwise they copy
        ' free text from tbOrigem through gerar_tabela_etiquetas_preco, which adds no blank
        ' lead-in rows.
        If wc_tipoetiqueta = "P" Then
            gerar_tabela_etiquetas(stEtiqueta.inicio, tbLista, dsImprimir.etiquetas, wl_usarprecotabela, stEtiqueta.precoanterior)
        Else
            If wc_campoqtd <> "" Then
                gerar_tabela_etiquetas_outras(stEtiqueta.inicio, tbLista, dsImprimir.etiquetas_outras, wl_usarprecotabela)
            Else
                gerar_tabela_etiquetas_preco(tbOrigem, dsImprimir.etiquetas_outras)
            End If
        End If

        ' The results of the generator and of the preview are not checked, so reaching this point
        ' always yields True.
        imprime_etiqueta_produto(dsImprimir)

        Return True
    End Function
    ''' <summary>
    ''' Asks for store-specific sale prices of the listed products for stEtiqueta.codigoloja and
    ''' wn_wregcliente. It sends a table (codigo, precovenda set to 0) with one row per product and
    ''' returns the call's table unchanged. On any exception it clears that table's columns, which
    ''' concetrador_rotinas_etiqueta reads as failure. When tbProdutosTrocar has rows, it must have
    ''' a cod_produto column.
    ''' </summary>
    Public Function substituir_precovenda_precoloja(tbProdutosTrocar As DataTable) As DataTable
        Dim tbEnvio As New DataTable("envio")
        tbEnvio.Columns.Add("codigo", GetType(Integer))
        tbEnvio.Columns.Add("precovenda", GetType(Single))

        With tbProdutosTrocar
            For x = 0 To tbProdutosTrocar.Rows.Count - 1
                With .Rows(x)
                    ' Rows.Add() with no values appends an empty row, so tbEnvio.Rows(x) is the
                    ' row just added and its index stays aligned with the source row.
                    tbEnvio.Rows.Add()
                    tbEnvio.Rows(x)("codigo") = .Item("cod_produto")
                    tbEnvio.Rows(x)("precovenda") = 0
                End With
            Next
        End With

        Dim ls As Boolean = True
        ' ls_ok stays True while no call has failed.
        Dim ls_ok As Boolean = True
        Dim tbRetorno As New DataTable
        ' exibir_aguardando and fechar_aguardando bracket the remote work. Both branches catch
        ' their own exceptions, so fechar_aguardando is also reached when the call fails.
        exibir_aguardando()

        ' wc_tipoacesso "D" calls carregar_precoporloja_etiquetas in-process. Any other value goes
        ' through the SOAP client with the same three arguments.
        If wc_tipoacesso = "D" Then
            Try
                tbRetorno = carregar_precoporloja_etiquetas(wn_wregcliente, stEtiqueta.codigoloja, tbEnvio)
            Catch ex As Exception
                ls_ok = False
            End Try
        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ' The endpoint is taken from wc_cnWeb on every call, not from configuration. If
                ' that global is not a valid absolute URI, the constructor throws inside the Try
                ' and the failure path is taken.
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tbRetorno = ws.carregar_precoporloja_etiquetas(wn_wregcliente, stEtiqueta.codigoloja, tbEnvio)
                ' Close runs only after a successful call. On an exception the client is aborted
                ' instead, because closing a faulted WCF channel can itself throw.
                ws.Close()
            Catch ex As Exception
                If ws IsNot Nothing Then
                    ws.Abort()
                End If
                ls_ok = False
            End Try
        End If

        fechar_aguardando()

        ' Clearing the columns turns every failure into the zero-column signal, even when part of
        ' a reply had been received. If the failure came before assignment, tbRetorno is still the
        ' column-less table created above.
        If ls_ok = False Then
            tbRetorno.Columns.Clear()
        End If

        Return tbRetorno
    End Function
    ''' <summary>
    ''' Normalizes any source grid into the fixed list shape every later step reads: cod_produto,
    ''' qtde, preco1, preco2, data, datastring, descricao and precolojadiferenciado. The caller
    ''' supplies the names of the code, quantity and two price columns. dtrecebeult and descricao
    ''' are copied only when the source has them. Rows with a zero or negative quantity are dropped,
    ''' so later steps see only positive quantities.
    ''' </summary>
    Public Function preencher_lista_produtos_etiqueta(tbOrigem As DataTable, wc_campoqtd As String, wc_campocodigo As String, wl_usarprecotabela As Boolean, wc_campopreco1 As String, wc_campopreco2 As String) As DataTable
        Dim tbRetorno As New DataTable
        tbRetorno.Columns.Add("cod_produto", GetType(Integer))
        tbRetorno.Columns.Add("qtde", GetType(Integer))
        tbRetorno.Columns.Add("preco1", GetType(Single))
        tbRetorno.Columns.Add("preco2", GetType(Single))
        tbRetorno.Columns.Add("data", GetType(Date))
        tbRetorno.Columns.Add("datastring", GetType(String))
        tbRetorno.Columns.Add("descricao", GetType(String))
        tbRetorno.Columns.Add("precolojadiferenciado", GetType(Single))


        With tbOrigem

            For x = 0 To .Rows.Count - 1
                With .Rows(x)
                    ' The quantity is compared late-bound. A value of 3 yields one list row with
                    ' qtde 3, which the generators later expand into three label rows.
                    If .Item(wc_campoqtd) > 0 Then
                        tbRetorno.Rows.Add()
                        tbRetorno.Rows(tbRetorno.Rows.Count - 1)("cod_produto") = .Item(wc_campocodigo)
                        tbRetorno.Rows(tbRetorno.Rows.Count - 1)("qtde") = .Item(wc_campoqtd)
                        ' Caller prices are copied only in table-price runs. Otherwise both are 0,
                        ' and the generators take prices from the product record instead.
                        If wl_usarprecotabela = True Then
                            tbRetorno.Rows(tbRetorno.Rows.Count - 1)("preco1") = .Item(wc_campopreco1)
                            tbRetorno.Rows(tbRetorno.Rows.Count - 1)("preco2") = .Item(wc_campopreco2)
                        Else
                            tbRetorno.Rows(tbRetorno.Rows.Count - 1)("preco1") = 0
                            tbRetorno.Rows(tbRetorno.Rows.Count - 1)("preco2") = 0
                        End If

                        ' When the column is missing or null, the date falls back to today but
                        ' datastring is left empty. Layouts bound to datastring then print no
                        ' date, while those bound to data show today's date.
                        If tbOrigem.Columns.Contains("dtrecebeult") Then
                            If IsDBNull(.Item("dtrecebeult")) Then
                                tbRetorno.Rows(tbRetorno.Rows.Count - 1)("data") = Today()
                                tbRetorno.Rows(tbRetorno.Rows.Count - 1)("datastring") = ""
                            Else
                                tbRetorno.Rows(tbRetorno.Rows.Count - 1)("data") = .Item("dtrecebeult")
                                tbRetorno.Rows(tbRetorno.Rows.Count - 1)("datastring") = Format(.Item("dtrecebeult"), "d")
                            End If
                        Else
                            tbRetorno.Rows(tbRetorno.Rows.Count - 1)("data") = Today()
                            tbRetorno.Rows(tbRetorno.Rows.Count - 1)("datastring") = ""
                        End If

                        If tbOrigem.Columns.Contains("descricao") Then
                            tbRetorno.Rows(tbRetorno.Rows.Count - 1)("descricao") = .Item("descricao")
                        End If

                        ' Starts at 0 and changes only when concetrador_rotinas_etiqueta copies in
                        ' the per-store price.
                        tbRetorno.Rows(tbRetorno.Rows.Count - 1)("precolojadiferenciado") = 0

                    End If
                End With
            Next
        End With

        Return tbRetorno
    End Function
    ''' <summary>
    ''' Sums qtde over the list and asks for confirmation with singular or plural wording, returning
    ''' True only on a yes. Example: rows with 2 and 3 give "Confirma impressão de 5 etiquetas ?",
    ''' and a total of 1 uses the singular text. The "n0" format adds group separators to large
    ''' totals. Rows from preencher_lista_produtos_etiqueta all have a positive qtde, so a zero
    ''' total comes only from an empty list.
    ''' </summary>
    Public Function pergunta_impressao_etiqueta(tbListaProdutos As DataTable) As Boolean
        Dim wc_mensagem As String = ""
        Dim wn_result As Integer = 0

        With tbListaProdutos
            For x = 0 To .Rows.Count - 1
                With .Rows(x)
                    wn_result = wn_result + .Item("qtde")
                End With
            Next
        End With

        If wn_result = 0 Then
            mensagem("Atenção!", "Não existem etiquetas para impressão.")
            Return False
        Else
            If wn_result = 1 Then
                wc_mensagem = "Confirma impressão de 1 etiqueta ?"
            Else
                wc_mensagem = "Confirma impressão de " & Format(wn_result, "n0") & " etiquetas ?"
            End If
            If confirma("Impressão", wc_mensagem) = True Then
                Return True
            End If
            Return False
        End If
    End Function
    ''' <summary>
    ''' Fills the etiquetas table for type P. After any blank lead-in rows, it loads each listed
    ''' product and adds one row per unit of qtde with descriptive fields, list-row dates, store
    ''' sigla and logo, and preformatted price strings. Prices come from the list when
    ''' wl_usarprecotabela is set; otherwise they come from the product, possibly replaced by the
    ''' per-store price. A product the query cannot return prints nothing, with no message. Always
    ''' returns True.
    ''' </summary>
    Public Function gerar_tabela_etiquetas(wn_inicio As Integer, tbListaProdutos As DataTable, tbEtiquetas As DataTable, wl_usarprecotabela As Boolean, wl_precoanterior As Boolean) As Boolean
        Dim wn_registro As Integer
        Dim wc_siglaloja As String = ""
        Dim wc_nomeetiqueta As String = ""
        Dim wc_generou1, wc_generou2, wc_categoria_sub_genero As String
        wc_generou1 = ""
        wc_generou2 = ""
        wc_categoria_sub_genero = ""

        ' Reloads tbLoja (the promotion tables it also loads are not used here). Sigla and logo
        ' name come from the first store row and stay empty when the load fails or returns no
        ' rows.
        carregar_tabela_loja_promocoes()
        If tbLoja.Columns.Count <> 0 Then
            If tbLoja.Rows.Count <> 0 Then
                wc_siglaloja = tbLoja.Rows(0)("siglaloja")
                wc_nomeetiqueta = tbLoja.Rows(0)("nomeetiqueta")
            End If
        End If
        Dim wn_descontoavista As Single = 0
        ' The cash discount is read only for this wn_registrocliente. For any other value it stays
        ' 0, and retorna_avista_zalbemex then prints the plain price.
        If wn_registrocliente = 2050870 Then
            wn_descontoavista = carregar_desconto_avista()
        End If

        ' These are the prefixes for the de/por price pair. Two wn_registrocliente values replace
        ' them with upper- or lower-case forms that include the currency sign.
        Dim wc_txtDe As String = "de "
        Dim wc_txtPor As String = "por "

        If wn_registrocliente = 2073730 Then
            wc_txtDe = "de R$ "
            wc_txtPor = "por R$ "
        End If

        If wn_registrocliente = 2054000 Then
            wc_txtDe = "DE R$ "
            wc_txtPor = "POR R$ "
        End If

        ' Blank rows must come before any product row so that the first real label lands on the
        ' sheet position chosen in the dialog.
        etiquetas_em_branco(wn_inicio, tbEtiquetas)

        Dim tbProduto As New DataTable
        Dim wn_preco As Single = 0
        Dim wc_precominimo As String
        wc_precominimo = ""

        With tbListaProdutos
            For x = 0 To .Rows.Count - 1
                With .Rows(x)
                    If .Item("qtde") <> 0 Then

                        tbProduto.Rows.Clear()
                        ' One query per list row, not per copy. All copies of a product reuse
                        ' tbProduto.Rows(0).
                        tbProduto = carregar_tabela_produto(.Item("cod_produto"))

                        ' A zero-column result is carregar_tabela_produto's failure signal, and
                        ' zero rows means the inner joins found no match. In both cases the
                        ' product prints nothing and the user is not told.
                        If tbProduto.Columns.Count <> 0 Then
                            If tbProduto.Rows.Count <> 0 Then
                                ' Expands the quantity into copies. Each pass builds a full row,
                                ' so qtde 4 yields four identical rows.
                                For v = 1 To .Item("qtde")
                                    tbEtiquetas.Rows.Add()
                                    wn_registro = tbEtiquetas.Rows.Count - 1
                                    With tbProduto.Rows(0)
                                        tbEtiquetas.Rows(wn_registro)("cod_modelo") = .Item("cod_modelo")
                                        tbEtiquetas.Rows(wn_registro)("modelo") = .Item("descricao_modelo")
                                        tbEtiquetas.Rows(wn_registro)("modelocurto") = bloco_da_linha(.Item("descricao_modelo"), 1)
                                        ' codigo keeps only the first 12 characters of codbarras,
                                        ' while codbarras holds the whole value.
                                        tbEtiquetas.Rows(wn_registro)("codigo") = Mid(.Item("codbarras"), 1, 12)
                                        tbEtiquetas.Rows(wn_registro)("codbarras") = .Item("codbarras")
                                        tbEtiquetas.Rows(wn_registro)("codproprio") = .Item("codproprio")
                                        tbEtiquetas.Rows(wn_registro)("codEAN") = .Item("codEAN")
                                        tbEtiquetas.Rows(wn_registro)("marca") = Trim(.Item("descricao_marca")) & " | " & Trim(.Item("descricao_grupo"))
                                        tbEtiquetas.Rows(wn_registro)("somarca") = Trim(.Item("descricao_marca"))
                                        tbEtiquetas.Rows(wn_registro)("marca_categoria") = Trim(.Item("descricao_marca")) & " " & Trim(.Item("descricao_categoria"))
                                        tbEtiquetas.Rows(wn_registro)("marca_ref_grupo") = Trim(.Item("descricao_marca")) & " " & Trim(.Item("descricao_modelo")) & " " & Trim(.Item("descricao_grupo"))
                                        tbEtiquetas.Rows(wn_registro)("cor") = .Item("cor_aux")
                                        tbEtiquetas.Rows(wn_registro)("cor_categoria") = Trim(.Item("cor_aux")) & " - " & Trim(.Item("descricao_categoria"))
                                        tbEtiquetas.Rows(wn_registro)("categoria") = Trim(.Item("descricao_categoria"))
                                        tbEtiquetas.Rows(wn_registro)("categoria_modelo") = Trim(.Item("descricao_categoria")) & " " & Trim(.Item("descricao_modelo"))
                                        tbEtiquetas.Rows(wn_registro)("colecao") = Trim(.Item("descricao_colecao"))

                                        ' If bloco_da_linha gives "FEMININO" for block 1 and
                                        ' "INFANTIL" for block 2, both are cut to "FEM" and "INF".
                                        ' With categoria "CALCADOS ESPORTIVOS", its first ten
                                        ' characters "CALCADOS E" are prefixed, giving "CALCADOS E
                                        ' FEM INF". When block 2 is empty, block 1 is kept whole.
                                        wc_generou1 = Trim(bloco_da_linha(.Item("descricao_genero"), 1))
                                        wc_generou2 = Trim(bloco_da_linha(.Item("descricao_genero"), 2))
                                        If wc_generou2 <> "" Then
                                            wc_generou1 = Trim(Mid(wc_generou1, 1, 3))
                                            wc_generou2 = Trim(Mid(wc_generou2, 1, 3))
                                            wc_generou1 = wc_generou1 & " " & wc_generou2
                                        End If
                                        wc_generou1 = Trim(Mid(.Item("descricao_categoria"), 1, 10)) & " " & wc_generou1
                                        tbEtiquetas.Rows(wn_registro)("categoria_genero") = wc_generou1
                                        wc_categoria_sub_genero = Trim(.Item("descricao_categoria")) & " " & Trim(.Item("descricao_subcategoria")) & " " & Trim(.Item("descricao_genero"))
                                        tbEtiquetas.Rows(wn_registro)("categoria_sub_genero") = wc_categoria_sub_genero

                                        ' Dates come from the list row, not the product: data is
                                        ' the last receipt date or today, and the data_ helpers
                                        ' derive the other forms from it. datahoje always uses
                                        ' today.
                                        tbEtiquetas.Rows(wn_registro)("data") = data_inverso(tbListaProdutos.Rows(x)("data"))
                                        tbEtiquetas.Rows(wn_registro)("datastring") = data_inverso_string(tbListaProdutos.Rows(x)("datastring"))
                                        tbEtiquetas.Rows(wn_registro)("mesano") = data_mes_ano(tbListaProdutos.Rows(x)("data"))
                                        tbEtiquetas.Rows(wn_registro)("mesanonumerico") = data_mes_ano_numerico(tbListaProdutos.Rows(x)("data"))
                                        tbEtiquetas.Rows(wn_registro)("anomes") = data_ano_mes(tbListaProdutos.Rows(x)("data"))
                                        tbEtiquetas.Rows(wn_registro)("dataformat") = Format(tbListaProdutos.Rows(x)("data"), "d")
                                        tbEtiquetas.Rows(wn_registro)("datahoje") = data_inverso(Today())
                                        tbEtiquetas.Rows(wn_registro)("tamanho") = .Item("descricao_tamanho")
                                        tbEtiquetas.Rows(wn_registro)("tamanhounico") = .Item("descricao_tamanho")
                                        ' A size whose trimmed text is exactly two characters,
                                        ' such as "38" or "GG", goes to tamanho2 and blanks
                                        ' tamanho. Any other length, such as "P" or "XGG", goes to
                                        ' tamanho and blanks tamanho2. tamanhounico always keeps
                                        ' the untrimmed size.
                                        If Len(Trim(.Item("descricao_tamanho"))) = 2 Then
                                            tbEtiquetas.Rows(wn_registro)("tamanho") = ""
                                            tbEtiquetas.Rows(wn_registro)("tamanho2") = Trim(.Item("descricao_tamanho"))
                                        Else
                                            tbEtiquetas.Rows(wn_registro)("tamanho") = Trim(.Item("descricao_tamanho"))
                                            tbEtiquetas.Rows(wn_registro)("tamanho2") = ""
                                        End If

                                        tbEtiquetas.Rows(wn_registro)("nomeamiga") = ""

                                        ' Under the same per-store condition as the price fetch,
                                        ' the sigla chosen in the dialog is used. Otherwise the
                                        ' first store row's siglaloja is used. Either way, the
                                        ' sigla values "LJ12" and "LJ31" also set nomeamiga.
                                        If stLoja.cdetqdiferenciada And wl_usarprecotabela = False And stLoja.deposito = True Then
                                            tbEtiquetas.Rows(wn_registro)("sigla") = stEtiqueta.siglaloja
                                            If stEtiqueta.siglaloja = "LJ12" Or stEtiqueta.siglaloja = "LJ31" Then
                                                tbEtiquetas.Rows(wn_registro)("nomeamiga") = "AMIGA"
                                            End If
                                        Else
                                            tbEtiquetas.Rows(wn_registro)("sigla") = wc_siglaloja
                                            If wc_siglaloja = "LJ12" Or wc_siglaloja = "LJ31" Then
                                                tbEtiquetas.Rows(wn_registro)("nomeamiga") = "AMIGA"
                                            End If
                                        End If
                                        tbEtiquetas.Rows(wn_registro)("logotipo") = wc_nomeetiqueta
                                        ' wn_preco starts as the product's precovenda. In
                                        ' table-price runs it stays that way, so precoatual,
                                        ' precoavista, precousar2 and preco6x use the product
                                        ' price while the de/por strings use the list prices.
                                        wn_preco = .Item("precovenda")

                                        If wl_usarprecotabela = True Then
                                            ' A de/por pair appears only when preco1 exceeds
                                            ' preco2. Example: 199.90 and 149.90 give "de 199.90"
                                            ' and "por 149.90" with preco_unico blank. With both
                                            ' at 149.90, only preco_unico "R$ 149.90" is filled.
                                            ' Digits follow the current culture's n2 format.
                                            If tbListaProdutos.Rows(x)("preco1") > tbListaProdutos.Rows(x)("preco2") Then
                                                tbEtiquetas.Rows(wn_registro)("preco_de") = wc_txtDe & Format(tbListaProdutos.Rows(x)("preco1"), "n2")
                                                tbEtiquetas.Rows(wn_registro)("preco_por") = wc_txtPor & Format(tbListaProdutos.Rows(x)("preco2"), "n2")
                                                tbEtiquetas.Rows(wn_registro)("preco_unico") = ""
                                            Else
                                                tbEtiquetas.Rows(wn_registro)("preco_de") = ""
                                                tbEtiquetas.Rows(wn_registro)("preco_por") = ""
                                                tbEtiquetas.Rows(wn_registro)("preco_unico") = "R$ " & Format(tbListaProdutos.Rows(x)("preco2"), "n2")
                                            End If

                                            If wl_precoanterior Then
                                                tbEtiquetas.Rows(wn_registro)("precousar") = "R$ " & Format(tbListaProdutos.Rows(x)("preco1"), "n2")
                                                tbEtiquetas.Rows(wn_registro)("precousar3") = Format(tbListaProdutos.Rows(x)("preco1"), "n2")
                                            Else
                                                tbEtiquetas.Rows(wn_registro)("precousar") = "R$ " & Format(tbListaProdutos.Rows(x)("preco2"), "n2")
                                                tbEtiquetas.Rows(wn_registro)("precousar3") = Format(tbListaProdutos.Rows(x)("preco2"), "n2")
                                            End If

                                        Else
                                            ' wl_usarprecotabela is already False in this branch,
                                            ' so this is the same condition that triggered the
                                            ' per-store fetch. The per-store price then drives
                                            ' every later price field of the row.
                                            If stLoja.cdetqdiferenciada And stLoja.deposito = True Then
                                                wn_preco = tbListaProdutos.Rows(x)("precolojadiferenciado")
                                            End If

                                            ' The de/por pair is printed only when the initial
                                            ' sale price exceeds the current one. Example:
                                            ' precovendainicial 199.90 with wn_preco 149.90 gives
                                            ' "de 199.90" and "por 149.90". Equal prices leave
                                            ' only preco_unico "R$ 149.90".
                                            If .Item("precovendainicial") > wn_preco Then
                                                tbEtiquetas.Rows(wn_registro)("preco_de") = wc_txtDe & Format(.Item("precovendainicial"), "n2")
                                                tbEtiquetas.Rows(wn_registro)("preco_por") = wc_txtPor & Format(wn_preco, "n2")
                                                tbEtiquetas.Rows(wn_registro)("preco_unico") = ""
                                            Else
                                                tbEtiquetas.Rows(wn_registro)("preco_de") = ""
                                                tbEtiquetas.Rows(wn_registro)("preco_por") = ""
                                                tbEtiquetas.Rows(wn_registro)("preco_unico") = "R$ " & Format(wn_preco, "n2")
                                            End If

                                            ' With wl_precoanterior set, precousar shows the
                                            ' product's precoanterior instead of the current
                                            ' price. precousar3 carries the same number without
                                            ' the "R$ " prefix.
                                            If wl_precoanterior Then
                                                tbEtiquetas.Rows(wn_registro)("precousar") = "R$ " & Format(.Item("precoanterior"), "n2")
                                                tbEtiquetas.Rows(wn_registro)("precousar3") = Format(.Item("precoanterior"), "n2")
                                            Else
                                                tbEtiquetas.Rows(wn_registro)("precousar") = "R$ " & Format(wn_preco, "n2")
                                                tbEtiquetas.Rows(wn_registro)("precousar3") = Format(wn_preco, "n2")
                                            End If
                                        End If

                                        tbEtiquetas.Rows(wn_registro)("cnpj") = "CNPJ:" & .Item("cnpj")
                                        tbEtiquetas.Rows(wn_registro)("grade_vitrine") = Trim(.Item("grade_vitrine"))

                                        tbEtiquetas.Rows(wn_registro)("precoparcelado") = Format(.Item("precoparcelado"), "n2")

                                        ' In the per-store case this equals wn_preco, which was
                                        ' already replaced above. The test is repeated so that
                                        ' table-price runs keep the product price here.
                                        If stLoja.cdetqdiferenciada And wl_usarprecotabela = False And stLoja.deposito = True Then
                                            tbEtiquetas.Rows(wn_registro)("precoatual") = "R$ " & Format(tbListaProdutos.Rows(x)("precolojadiferenciado"), "n2")
                                        Else
                                            tbEtiquetas.Rows(wn_registro)("precoatual") = "R$ " & Format(wn_preco, "n2")
                                        End If

                                        ' retorna_avista_zalbemex gives back the plain price
                                        ' whenever wn_descontoavista is 0, which holds for every
                                        ' wn_registrocliente except the one checked at the start.
                                        tbEtiquetas.Rows(wn_registro)("precoavista") = retorna_avista_zalbemex(wn_preco, wn_descontoavista)

                                        tbEtiquetas.Rows(wn_registro)("precousar2") = Format(wn_preco, "n2")

                                        ' Example: wn_preco 299.90 divided by six is 49.983…,
                                        ' stored as "49.98".
                                        tbEtiquetas.Rows(wn_registro)("preco6x") = retorna_parcelamento_solnonia(wn_preco)

                                        ' precousar is "R$ " plus an n2 number, so it exceeds nine
                                        ' characters only from 1000 upward, where the group
                                        ' separator appears. "R$ 999.99" (nine characters) is
                                        ' kept. "R$ 1,299.90" loses its first two characters and
                                        ' the leading space, becoming "1,299.90".
                                        wc_precominimo = Trim(tbEtiquetas.Rows(wn_registro)("precousar"))

                                        If Len(wc_precominimo) > 9 Then
                                            wc_precominimo = Mid(wc_precominimo, 3, Len(wc_precominimo) - 2)
                                            wc_precominimo = Trim(wc_precominimo)
                                            tbEtiquetas.Rows(wn_registro)("precousar") = wc_precominimo
                                        End If
                                    End With
                                Next
                            End If
                        End If

                    End If
                End With
            Next
        End With

        Return True

    End Function
    ''' <summary>
    ''' Fills etiquetas_outras for every type except P. It uses the same product lookup and per-unit
    ''' expansion as gerar_tabela_etiquetas, but writes a smaller field set. precoreais starts from
    ''' precovenda and may be replaced by a model promotion, an item promotion or the per-store
    ''' price, in that order. Two wn_registrocliente values also get split cash and instalment
    ''' fields. Always returns True.
    ''' </summary>
    Public Function gerar_tabela_etiquetas_outras(wn_inicio As Integer, tbListaProdutos As DataTable, tbEtiquetas As DataTable, wl_usarprecotabela As Boolean) As Boolean
        Dim wn_registro As Integer
        Dim wc_siglaloja As String = ""
        Dim wc_nomeetiqueta As String = ""
        Dim wc_preco As String = ""
        Dim wn_precoVista As Single = 0

        ' Loads the promotion tables that the lookups below read. Without this call, the lookups
        ' would see the previous run's tables or empty ones.
        carregar_tabela_loja_promocoes()

        If tbLoja.Columns.Count <> 0 Then
            If tbLoja.Rows.Count <> 0 Then
                wc_siglaloja = tbLoja.Rows(0)("siglaloja")
                wc_nomeetiqueta = tbLoja.Rows(0)("nomeetiqueta")
            End If
        End If

        etiquetas_em_branco(wn_inicio, tbEtiquetas)

        Dim tbProduto As New DataTable

        With tbListaProdutos

            For x = 0 To .Rows.Count - 1
                If .Rows(x)("qtde") <> 0 Then

                    tbProduto.Rows.Clear()
                    tbProduto = carregar_tabela_produto(.Rows(x)("cod_produto"))

                    If tbProduto.Columns.Count <> 0 Then
                        If tbProduto.Rows.Count <> 0 Then
                            ' The promotion lookups run again for every copy, so stPromocao always
                            ' reflects the current product when precoreais is built.
                            For v = 1 To .Rows(x)("qtde")
                                tbEtiquetas.Rows.Add()
                                wn_registro = tbEtiquetas.Rows.Count - 1
                                With tbProduto.Rows(0)
                                    tbEtiquetas.Rows(wn_registro)("modelo") = .Item("descricao_modelo")
                                    tbEtiquetas.Rows(wn_registro)("modelocurto") = bloco_da_linha(.Item("descricao_modelo"), 1)
                                    tbEtiquetas.Rows(wn_registro)("marca") = Trim(.Item("descricao_marca"))
                                    tbEtiquetas.Rows(wn_registro)("cor_aux") = Trim(.Item("cor_aux"))
                                    tbEtiquetas.Rows(wn_registro)("cor") = Trim(.Item("cor_aux"))

                                    ' Here preco_de and preco_por are bare numbers from
                                    ' precoanterior and precovenda, without the de/por prefixes
                                    ' used for type P, and no comparison decides which of them is
                                    ' shown.
                                    tbEtiquetas.Rows(wn_registro)("preco_de") = Format(.Item("precoanterior"), "n2")
                                    tbEtiquetas.Rows(wn_registro)("preco_por") = Format(.Item("precovenda"), "n2")

                                    tbEtiquetas.Rows(wn_registro)("precoatual") = Format(.Item("precovenda"), "n2")

                                    tbEtiquetas.Rows(wn_registro)("grade_vitrine") = .Item("grade_vitrine")

                                    tbEtiquetas.Rows(wn_registro)("precoparcelado") = Format(.Item("precoparcelado"), "n2")

                                    ' prefixo_parcelamento is copied from the store settings
                                    ' unchanged, so the layouts print whatever text stLoja holds.
                                    tbEtiquetas.Rows(wn_registro)("prefixo_parcelamento") = stLoja.prefixoparcelamento

                                    wc_preco = "R$ " & Format(.Item("precovenda"), "n2")

                                    ' The result is read from stPromocao right after each lookup,
                                    ' so the code relies on these calls leaving empromocao and the
                                    ' prices set for the product just checked.
                                    verifica_modelo_promocao(.Item("cod_modelo"), tbPRModelos)

                                    If stPromocao.empromocao = True Then
                                        ' A model promotion prints its precoPOR as is. The
                                        ' item-level check below runs only when no model promotion
                                        ' was found, so a model promotion takes precedence.
                                        wc_preco = "R$ " & Format(stPromocao.precoPOR, "n2")
                                    End If

                                    If stPromocao.empromocao = False Then
                                        verifica_itens_promocao(.Item("cod_marca"), .Item("cod_categoria"), tbPRItens)
                                        If stPromocao.empromocao = True Then
                                            ' An item promotion matched by brand and category
                                            ' applies descontoP as a percentage of precovenda.
                                            ' Example: 200 with descontoP 15 gives 200 × 0.85 =
                                            ' 170, printed "R$ 170.00".
                                            wn_precoVista = Math.Round(.Item("precovenda") * (1 - stPromocao.descontoP / 100), 2)
                                            wc_preco = "R$ " & Format(wn_precoVista, "n2")
                                        End If
                                    End If

                                    ' Runs after both promotion checks and ignores
                                    ' wl_usarprecotabela, so for a deposito store with
                                    ' cdetqdiferenciada this price replaces any promotional one.
                                    ' precolojadiferenciado is filled only in type O runs without
                                    ' table prices; otherwise it still holds 0.
                                    If stLoja.cdetqdiferenciada And stLoja.deposito = True Then
                                        wc_preco = "R$ " & Format(tbListaProdutos.Rows(x)("precolojadiferenciado"), "n2")
                                    End If

                                    tbEtiquetas.Rows(wn_registro)("precoreais") = wc_preco
                                    tbEtiquetas.Rows(wn_registro)("marca_modelo") = Trim(.Item("descricao_marca")) & " " & Trim(.Item("descricao_modelo"))
                                    ' retorna_parcelamento_zalbemex returns the whole precovenda
                                    ' rounded to cents with "R$ ", not a divided amount.
                                    tbEtiquetas.Rows(wn_registro)("parcela_zalbemex") = retorna_parcelamento_zalbemex(.Item("precovenda"))
                                    ' For these two wn_registrocliente values the price is split.
                                    ' From 179.99 upward, precoatual is blanked and the cash price
                                    ' plus a six-part instalment are shown. Below that, only
                                    ' precoatual is shown. Example: 179.99 / 6 = 29.998, printed
                                    ' as "30.00". These fields use precovenda, so promotions and
                                    ' store prices applied to precoreais do not reach them.
                                    ' marca_modelo_drameto reads the list row's descricao,
                                    ' which is filled only when the source table has that column.
                                    If wn_registrocliente = 2048620 Or wn_registrocliente = 5001609 Then
                                        tbEtiquetas.Rows(wn_registro)("marca_modelo_drameto") = Trim(tbListaProdutos.Rows(x)("descricao").ToString())
                                        If .Item("precovenda") >= 179.99 Then
                                            tbEtiquetas.Rows(wn_registro)("r_atual") = ""
                                            tbEtiquetas.Rows(wn_registro)("precoatual") = ""

                                            tbEtiquetas.Rows(wn_registro)("p_avista") = Format(.Item("precovenda"), "n2")
                                            tbEtiquetas.Rows(wn_registro)("r_avista") = "R$"

                                            tbEtiquetas.Rows(wn_registro)("p_parcelado") = retorna_parcelamento_drameto(.Item("precovenda"))
                                            tbEtiquetas.Rows(wn_registro)("r_parcelado") = "6x R$"

                                        Else
                                            tbEtiquetas.Rows(wn_registro)("r_atual") = "R$"
                                            tbEtiquetas.Rows(wn_registro)("precoatual") = Format(.Item("precovenda"), "n2")

                                            tbEtiquetas.Rows(wn_registro)("p_avista") = ""
                                            tbEtiquetas.Rows(wn_registro)("r_avista") = ""

                                            tbEtiquetas.Rows(wn_registro)("p_parcelado") = ""
                                            tbEtiquetas.Rows(wn_registro)("r_parcelado") = ""

                                        End If
                                    End If
                                    ' Filled for every row and client alike. The marca and modelo
                                    ' descriptions are cut to share a fixed length budget, as
                                    ' retorna_vitrine_NORVALOR shows.
                                    tbEtiquetas.Rows(wn_registro)("marca_modelo_norvalor") = retorna_vitrine_NORVALOR(.Item("descricao_marca"), .Item("descricao_modelo"))

                                End With
                            Next
                        End If
                    End If

                End If
            Next

        End With

        Return True

    End Function
    ''' <summary>
    ''' The result keeps the "R$ " prefix, unlike the drameto and solnonia helpers, which return
    ''' bare numbers for layouts that print the currency sign separately.
    ''' </summary>
    Public Function retorna_parcelamento_zalbemex(wn_preco As Single) As String
        Dim wc_retorno As String = ""
        wn_preco = Math.Round(wn_preco, 2)
        wc_retorno = "R$ " & Format(wn_preco, "n2")
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Divides the price, rounded to cents, by six and rounds the quotient to cents again,
    ''' returning a bare n2 string for a six-part instalment. Example: 240 gives "40.00", and 100
    ''' gives 16.666…, printed "16.67".
    ''' </summary>
    Public Function retorna_parcelamento_drameto(wn_preco As Single) As String
        Dim wc_retorno As String = ""
        wn_preco = Math.Round(wn_preco, 2)
        Dim wn_result As Single = Math.Round(wn_preco / 6, 2)
        wc_retorno = Format(wn_result, "n2")
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Same arithmetic as retorna_parcelamento_drameto; a change to one does not affect the
    ''' other.
    ''' </summary>
    Public Function retorna_parcelamento_solnonia(wn_preco As Single) As String
        Dim wc_retorno As String = ""
        wn_preco = Math.Round(wn_preco, 2)
        ' Used for preco6x in gerar_tabela_etiquetas, where it receives wn_preco, so per-store
        ' prices reach it. Example: 299.90 / 6 = 49.983…, printed "49.98".
        Dim wn_result As Single = Math.Round(wn_preco / 6, 2)
        wc_retorno = Format(wn_result, "n2")
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Returns "R$ " plus the price, discounted by wn_desconto percent when that is non-zero. Half
    ''' a cent is added before the n2 format rounds, which pushes the amount upward. Example: 99.99
    ''' with 10 gives 89.991, then 89.996, printed "R$ 90.00", where the plain discount would print
    ''' "R$ 89.99".
    ''' </summary>
    Public Function retorna_avista_zalbemex(wn_preco As Single, wn_desconto As Single) As String

        Dim wc_retorno As String = "R$ " & Format(wn_preco, "n2")
        Dim wn_result As Single = 0
        If wn_desconto <> 0 Then
            wn_result = wn_preco * (1 - wn_desconto / 100)
            wn_result = wn_result + 0.005
            wc_retorno = "R$ " & Format(wn_result, "n2")
        End If

        Return wc_retorno

    End Function
    ''' <summary>
    ''' Copies free-text rows from the caller's table into etiquetas_outras, one row per unit of
    ''' qtde. tbLista must carry qtde and linha1 to linha3. tipotextolivre 1 and 2 fill marca,
    ''' modelocurto and modelo alike, 3 fills only marca, and any other value adds no rows. No
    ''' product is read and no blank lead-in rows are added. Always returns True.
    ''' </summary>
    Public Function gerar_tabela_etiquetas_preco(tbLista As DataTable, tbEtiquetas As DataTable) As Boolean
        Select Case stEtiqueta.tipotextolivre
            Case 1
                With tbLista
                    For x = 0 To .Rows.Count - 1
                        If .Rows(x)("qtde") <> 0 Then
                            For y = 1 To .Rows(x)("qtde")
                                tbEtiquetas.Rows.Add()
                                tbEtiquetas.Rows(tbEtiquetas.Rows.Count - 1)("marca") = .Rows(x)("linha1")
                                tbEtiquetas.Rows(tbEtiquetas.Rows.Count - 1)("modelocurto") = .Rows(x)("linha2")
                                tbEtiquetas.Rows(tbEtiquetas.Rows.Count - 1)("modelo") = .Rows(x)("linha3")
                            Next
                        End If
                    Next
                End With
            Case 2
                With tbLista
                    For x = 0 To .Rows.Count - 1
                        If .Rows(x)("qtde") <> 0 Then
                            For y = 1 To .Rows(x)("qtde")
                                tbEtiquetas.Rows.Add()
                                tbEtiquetas.Rows(tbEtiquetas.Rows.Count - 1)("marca") = .Rows(x)("linha1")
                                tbEtiquetas.Rows(tbEtiquetas.Rows.Count - 1)("modelocurto") = .Rows(x)("linha2")
                                tbEtiquetas.Rows(tbEtiquetas.Rows.Count - 1)("modelo") = .Rows(x)("linha3")
                            Next
                        End If
                    Next
                End With
            Case 3
                With tbLista
                    For x = 0 To .Rows.Count - 1
                        If .Rows(x)("qtde") <> 0 Then
                            For y = 1 To .Rows(x)("qtde")
                                tbEtiquetas.Rows.Add()
                                tbEtiquetas.Rows(tbEtiquetas.Rows.Count - 1)("marca") = .Rows(x)("linha1")
                            Next
                        End If
                    Next
                End With
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Joins two texts with "/" inside a budget of twelve characters. Each part gets six characters
    ''' plus whatever the other part leaves unused. Example: "ABC" and "ABCDEFGHIJ" give excedente 6
    ''' + 3 = 9, so the second part is cut to "ABCDEFGHI" and the result is "ABC/ABCDEFGHI". A
    ''' Nothing part counts as empty, leaving all twelve characters to the other.
    ''' </summary>
    Function retorna_vitrine_NORVALOR(valor1 As String, valor2 As String) As String
        If valor1 Is Nothing Then
            valor1 = ""
        End If
        If valor2 Is Nothing Then
            valor2 = ""
        End If

        Dim quota As Integer = 6
        Dim excedente As Integer = 6

        If valor1.Length < 6 Then
            excedente += 6 - valor1.Length
        End If
        If valor2.Length < 6 Then
            quota += 6 - valor2.Length
        End If

        If valor1.Length > quota Then
            valor1 = valor1.Substring(0, quota)
        End If
        If valor2.Length > excedente Then
            valor2 = valor2.Substring(0, excedente)
        End If

        ' Trailing blanks are trimmed only after cutting, so lengths include padding. A value such
        ' as "AB" padded to six characters uses its full share and gives the other part no extra
        ' room.
        valor1 = valor1.TrimEnd()
        valor2 = valor2.TrimEnd()

        Return valor1 & "/" & valor2
    End Function


    ''' <summary>
    ''' Reloads tbLoja and both promotion tables for stLoja.codigo on every generator run. Rows are
    ''' cleared first, so if the reload throws, tbLoja keeps no rows and the callers leave sigla and
    ''' logo blank. A failure partway leaves the earlier fields replaced and the later ones from the
    ''' previous run. Callers here ignore the Boolean result and rely on the tbLoja checks instead.
    ''' </summary>
    Public Function carregar_tabela_loja_promocoes() As Boolean
        tbLoja.Rows.Clear()
        Try
            tbLoja = carrega_cadastro_padrao_campos("loja", "siglaloja,nomeetiqueta", "chave", "")
            tbPRModelos = carrega_pr_modelos(stLoja.codigo)
            tbPRItens = carrega_pr_itens(stLoja.codigo)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function carregar_tabela_produto(wn_codproduto As Integer) As DataTable
        Dim tbRetorno As New DataTable("retorno")
        Dim dpProduto As SqlClient.SqlDataAdapter
        Dim cmdProduto As New SqlClient.SqlCommand
        cmdProduto.Connection = cnLoja
        ' Because of the inner joins, a product appears only when its tamanho, modelo_cor, modelo,
        ' categoria, colecao, subcategoria, marca, grupo and genero rows all exist; otherwise no
        ' rows come back. The column aliases are the names the generators read, so renaming one
        ' breaks them.
        cmdProduto.CommandText = "select modelo.descricao as descricao_modelo,modelo.codigo as cod_modelo" &
            ",modelo.cod_marca,modelo.cod_categoria,produto.codbarras,produto.codproprio,produto.codEAN" &
            ",marca.descricao as descricao_marca,marca.cnpj,grupo.descricao as descricao_grupo" &
            ",modelo_cor.cor_aux,categoria.descricao as descricao_categoria,colecao.descricao as descricao_colecao" &
            ",subcategoria.descricao as descricao_subcategoria,genero.descricao as descricao_genero" &
            ",tamanho.descricao as descricao_tamanho,modelo.grade_vitrine" &
            ",modelo_cor.precoparcelado,modelo_cor.precovendainicial,modelo_cor.precoanterior" &
            ",modelo_cor.precovenda" &
            " from produto inner join tamanho on produto.cod_tamanho=tamanho.codigo" &
            " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" &
            " inner join modelo on modelo_cor.cod_modelo=modelo.codigo" &
            " inner join categoria on modelo.cod_categoria=categoria.codigo" &
            " inner join colecao on modelo.cod_colecao=colecao.codigo" &
            " inner join subcategoria on modelo.cod_subcategoria=subcategoria.codigo" &
            " inner join marca on modelo.cod_marca=marca.codigo" &
            " inner join grupo on modelo.cod_grupo=grupo.codigo" &
            " inner join genero on modelo.cod_genero=genero.codigo" &
            " where produto.codigo=@pcodigo"

        ' The product code is passed as an Int parameter rather than concatenated, so the command
        ' text stays fixed for every product.
        cmdProduto.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdProduto.Parameters("pcodigo").Value = wn_codproduto

        Try
            dpProduto = New SqlClient.SqlDataAdapter(cmdProduto)
            ' SqlDataAdapter.Fill opens cnLoja itself when it is closed and closes it afterwards;
            ' an already open connection is left open. On any error the columns are cleared, which
            ' is the failure signal the generators test.
            dpProduto.Fill(tbRetorno)
        Catch ex As Exception
            tbRetorno.Columns.Clear()
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Reads the largest descontoforma among venda_pagto rows with cod_grupo 1. cnLoja is opened
    ''' here explicitly, so it must be closed on entry. No row, since Nothing converts to 0, or any
    ''' exception yields 0, and retorna_avista_zalbemex then prints the undiscounted price.
    ''' </summary>
    Public Function carregar_desconto_avista() As Single
        Dim wn_retorno As Single = 0

        Dim cmdVenda As New SqlClient.SqlCommand
        cmdVenda.Connection = cnLoja
        cmdVenda.CommandText = "select top 1 descontoforma from venda_pagto where cod_grupo=1 order by descontoforma desc"

        Try
            cnLoja.Open()
            wn_retorno = cmdVenda.ExecuteScalar
            cnLoja.Close()
        Catch ex As Exception
            cnLoja.Close()
            wn_retorno = 0
        End Try

        Return wn_retorno
    End Function

#Region "FUNÇÕES COMUNS ETIQUETAS"

    ''' <summary>
    ''' Adds empty rows so that printing on a partly used sheet starts at the chosen position.
    ''' Example: inicio 5 adds four blank rows, making the first product the fifth label; inicio 1
    ''' adds none. wn_inicio only decides whether blanks are added; the count comes from
    ''' stEtiqueta.inicio, which both generators also pass as wn_inicio.
    ''' </summary>
    Public Function etiquetas_em_branco(wn_inicio As Integer, tb As DataTable) As Boolean
        If wn_inicio <> 1 Then
            Dim wn_registro As Integer
            For x = 1 To stEtiqueta.inicio - 1
                tb.Rows.Add()
                wn_registro = tb.Rows.Count - 1
                tb.Rows(wn_registro)("modelo") = ""
                tb.Rows(wn_registro)("modelocurto") = ""
                ' codigo gets 0 and the other listed fields get empty strings. Every column named
                ' here must exist in the target table, or the assignment throws.
                tb.Rows(wn_registro)("codigo") = 0
                tb.Rows(wn_registro)("marca") = ""
                tb.Rows(wn_registro)("somarca") = ""
                tb.Rows(wn_registro)("marca_ref_grupo") = ""
                tb.Rows(wn_registro)("cor") = ""
                tb.Rows(wn_registro)("cor_categoria") = ""
                tb.Rows(wn_registro)("categoria") = ""
                tb.Rows(wn_registro)("data") = ""
                tb.Rows(wn_registro)("mesano") = ""
                tb.Rows(wn_registro)("tamanhounico") = ""
                tb.Rows(wn_registro)("tamanho") = ""
                tb.Rows(wn_registro)("tamanho2") = ""
                tb.Rows(wn_registro)("sigla") = ""
                tb.Rows(wn_registro)("logotipo") = ""
                tb.Rows(wn_registro)("preco_de") = ""
                tb.Rows(wn_registro)("preco_por") = ""
                tb.Rows(wn_registro)("preco_unico") = ""
                tb.Rows(wn_registro)("cnpj") = ""
                tb.Rows(wn_registro)("grade_vitrine") = ""
                tb.Rows(wn_registro)("precoparcelado") = ""
                tb.Rows(wn_registro)("precoatual") = ""
                tb.Rows(wn_registro)("cor_completa") = ""
            Next
        End If

        Return True

    End Function

#End Region


    ''' <summary>
    ''' Picks a report by stEtiqueta.tipo_selecionado, binds the whole dataset as its data source,
    ''' adjusts a few labels and opens a preview. Several reports serve two numbers that differ only
    ''' in which price or size labels show or in the footer text. A number with no Case, such as 39,
    ''' 44 or 56, shows nothing, and the function returns True either way.
    ''' </summary>
    Public Function imprime_etiqueta_produto(ds As DataSet) As Boolean

        Select Case stEtiqueta.tipo_selecionado

            Case 1
                Dim rptImprimir As New rptEtiquetaA4x3x7
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                ' lblCNPJ visibility follows stEtiqueta.imprimir_cnpj. For type P the cnpj field
                ' is always filled with "CNPJ:" plus the brand's cnpj, and this switch only
                ' decides whether it is printed.
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.XrLabel8.Visible = True
                rptImprimir.XrLabel9.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()
            ' Cases 2 and 3 share rptEtiquetaBloco30x95 and differ only in whether the three price
            ' labels show. Cases 14 and 15 repeat that pair with a footer that adds a time limit.
            Case 2
                Dim rptImprimir As New rptEtiquetaBloco30x95
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecoPor.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.lblTroca.Text = "TROCA SOMENTE COM ESTA AFIXADA"
                rptImprimir.ShowPreview()
            Case 3
                Dim rptImprimir As New rptEtiquetaBloco30x95
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblPreco.Visible = False
                rptImprimir.lblPrecoPor.Visible = False
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.lblTroca.Text = "TROCA SOMENTE COM ESTA AFIXADA"
                rptImprimir.ShowPreview()
            ' Cases 4 and 5 form the same price-shown and price-hidden pair for
            ' rptEtiquetaBloco25x80.
            Case 4
                Dim rptImprimir As New rptEtiquetaBloco25x80
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecoPor.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()
            Case 5
                Dim rptImprimir As New rptEtiquetaBloco25x80
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblPreco.Visible = False
                rptImprimir.lblPrecoPor.Visible = False
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.ShowPreview()

            ' Cases 6 and 7 share rptParaisoGR and differ only in the footer text of
            ' lblRodapeTroca.
            Case 6
                Dim rptImprimir As New rptParaisoGR
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblRodapeTroca.Text = "Troca somente com esta etiqueta. PRAZO 30 DIAS."
                rptImprimir.ShowPreview()
            Case 7
                Dim rptImprimir As New rptParaisoGR
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblRodapeTroca.Text = "NÃO TROCAMOS MEIAS"
                rptImprimir.ShowPreview()
            Case 8
                Dim rptImprimir As New rptParaisoGR_semtroca
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.ShowPreview()

            Case 9
                Dim rptImprimir As New rptParaisoPQ
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.ShowPreview()
            Case 10
                Dim rptImprimir As New rptParaisoPQ_semtroca
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblRodapeTroca.Text = "NÃO TROCAMOS MEIAS"
                rptImprimir.ShowPreview()

            Case 11
                Dim rptImprimir As New rptParaisoPQ_semtroca
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblRodapeTroca.Text = "PRODUTO SEM TROCA"
                rptImprimir.ShowPreview()

            Case 12
                Dim rptImprimir As New rptParaisoLiquida
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 13
                Dim rptImprimir As New rptParaisoVitrine
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 14
                Dim rptImprimir As New rptEtiquetaBloco30x95
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecoPor.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.lblTroca.Text = "TROCA SOMENTE COM ESTA AFIXADA (PRAZO 30 DIAS)"
                rptImprimir.ShowPreview()
            Case 15
                Dim rptImprimir As New rptEtiquetaBloco30x95
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblPreco.Visible = False
                rptImprimir.lblPrecoPor.Visible = False
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.lblTroca.Text = "TROCA SOMENTE COM ESTA AFIXADA (PRAZO 30 DIAS)"
                rptImprimir.ShowPreview()
            Case 16
                Dim rptImprimir As New rptTorderel1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecoPor.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()
            Case 17
                Dim rptImprimir As New rptTorderel1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.lblPreco.Visible = False
                rptImprimir.lblPrecoPor.Visible = False
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.ShowPreview()
            Case 18
                Dim rptImprimir As New rptDrameto2
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 19
                Dim rptImprimir As New rptDrametoVitrine
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 20
                Dim rptImprimir As New rptDrametoTextoLivre
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 21
                Dim rptImprimir As New rptDrameto1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 22
                Dim rptImprimir As New rptDrametoOutlet2
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 23
                Dim rptImprimir As New rptDrametoOutlet1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 24
                Dim rptImprimir As New rptDrametoVitrine2
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 25
                Dim rptImprimir As New rptLIS2
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecopor.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()
            Case 26
                Dim rptImprimir As New rptLIS1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecopor.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()
            Case 27
                Dim rptImprimir As New rptLIS3
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecopor.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()

            Case 28
                Dim rptImprimir As New rptZalbemex1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecopor.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()

            Case 29
                Dim rptImprimir As New rptZalbemex1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPreco.Visible = False
                rptImprimir.lblPrecopor.Visible = False
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.ShowPreview()
            Case 30
                Dim rptImprimir As New rptZalbemexVitrine1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 31
                Dim rptImprimir As New rptZalbemexVitrine2
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 32
                Dim rptImprimir As New rptZalbemex2
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecopor.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()

            Case 33
                Dim rptImprimir As New rptBelnetorRolo
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                If stEtiqueta.imprimir_cnpj Then
                    rptImprimir.lblCNPJ.Visible = True
                Else
                    rptImprimir.lblCNPJ.Visible = False
                End If
                rptImprimir.XrLabel8.Visible = True
                rptImprimir.XrLabel9.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()

            Case 34
                Dim rptImprimir As New rptFenvazo1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()
            Case 35
                Dim rptImprimir As New rptFenvazo1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.ShowPreview()
            Case 36
                Dim rptImprimir As New rptFenvazoVitrine1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            ' Pairs 37/38 and 40/41 swap the size labels. The first pair hides lblTamanho and
            ' shows lblTamanhoPQ and the unique price; the second shows lblTamanho and hides
            ' lblTamanhoPQ and the price.
            Case 37
                Dim rptImprimir As New rptDrasalinLisa
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblTamanho.Visible = False
                rptImprimir.lblTamanhoPQ.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()
            Case 38
                Dim rptImprimir As New rptDrasalinFuro
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblTamanho.Visible = False
                rptImprimir.lblTamanhoPQ.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()

            Case 40
                Dim rptImprimir As New rptDrasalinLisa
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblTamanho.Visible = True
                rptImprimir.lblTamanhoPQ.Visible = False
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.ShowPreview()
            Case 41
                Dim rptImprimir As New rptDrasalinFuro
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblTamanho.Visible = True
                rptImprimir.lblTamanhoPQ.Visible = False
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.ShowPreview()

            Case 42
                Dim rptImprimir As New rptZenmetec1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()
            Case 43
                Dim rptImprimir As New rptZenmetec1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.ShowPreview()
            Case 45
                Dim rptImprimir As New rptZalbemexDesconto
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecopor.Visible = True
                rptImprimir.ShowPreview()

            Case 46
                Dim rptImprimir As New rptSolnonia1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPreco.Visible = True
                rptImprimir.lblPrecoPor.Visible = True
                rptImprimir.ShowPreview()
            Case 47
                Dim rptImprimir As New rptLanderia
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 48
                Dim rptImprimir As New rptZenmetecNova
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPreview()

            Case 49
                Dim rptImprimir As New rptZenmetecNova
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.ShowPreview()

            Case 50
                Dim rptImprimir As New rptFofinhas
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 51
                Dim rptImprimir As New rptDrametoVitrine2021
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 52
                Dim rptImprimir As New rptAmiga
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            ' rptRaldatroPadrao is used twice: here with a fixed name text, and in case 57 with
            ' another name, a hidden price and today's date.
            Case 53
                Dim rptImprimir As New rptRaldatroPadrao
                rptImprimir.lblNome1.Text = "RALDATRO"
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 54
                Dim rptImprimir As New rptRaldatroVitrine
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 55
                Dim rptImprimir As New rptRenveviaProvisorio
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 57
                Dim rptImprimir As New rptRaldatroPadrao
                rptImprimir.lblNome1.Text = "DEFEITOS"
                rptImprimir.lblPreco1.Visible = False
                ' The binding on lblData1 is cleared first; otherwise the bound field would
                ' replace the fixed date when the report renders.
                rptImprimir.lblData1.DataBindings.Clear()
                rptImprimir.lblData1.Text = Format(Today(), "d")
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 58
                Dim rptImprimir As New rptTornevan
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 59
                Dim rptImprimir As New rptDrameto3
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 60
                Dim rptImprimir As New rptDrameto4
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 61
                Dim rptImprimir As New rptDrametoTextoDePor
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            ' Cases 62 and 63 share rptMarinhoProduto and differ only in whether lblPreco shows.
            Case 62
                Dim rptImprimir As New rptMarinhoProduto
                rptImprimir.lblPreco.Visible = True
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 63
                Dim rptImprimir As New rptMarinhoProduto
                rptImprimir.lblPreco.Visible = False
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 64
                Dim rptImprimir As New rptMarinhoVitrine
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 65
                Dim rptImprimir As New rptZalbemexPromo
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 66

                Dim rptImprimir As New rptRenvevia
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                ' These layouts take their logo image from frmIncial.pctLogo710x355, so that
                ' picture box must hold the logo when printing.
                rptImprimir.XrPictureBox1.Image = frmIncial.pctLogo710x355.Image
                rptImprimir.ShowPreview()

            Case 67

                Dim rptImprimir As New rptRenveviaTag
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.XrPictureBox1.Image = frmIncial.pctLogo710x355.Image
                rptImprimir.ShowPreview()

            Case 68
                Dim rptImprimir As New rptSalsa
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 69
                Dim rptImprimir As New rptSyvovel
                rptImprimir.lblPreco.Visible = True
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 70
                Dim rptImprimir As New rptAlta
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 71
                Dim rptImprimir As New rptAltaTextoLivre
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 72
                Dim rptImprimir As New rptGalmedex
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 73
                Dim rptImprimir As New rptRalvevan
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 74
                Dim rptImprimir As New rptDorveDex
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 75
                Dim rptImprimir As New rptZalteZa
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 76
                Dim rptImprimir As New rptBrandsPeq
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 77
                Dim rptImprimir As New rptBrandsGde
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 78
                Dim rptImprimir As New rptBrandsTAG
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 79
                Dim rptImprimir As New rptBrandsVitrine1
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            ' Cases 80 and 81 share rptSalesProvisoria and show or hide the unique price together
            ' with lblReais.
            Case 80
                Dim rptImprimir As New rptSalesProvisoria
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.lblReais.Visible = True
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 81
                Dim rptImprimir As New rptSalesProvisoria
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.lblReais.Visible = False
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 82
                Dim rptImprimir As New rptRalvevan
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                ' Same report as case 73, with the logo picture hidden.
                rptImprimir.pctLogo.Visible = False
                rptImprimir.ShowPreview()

            Case 83
                Dim rptImprimir As New rptOverboard
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 84
                ' Cases 84 and 85 share rptPelratec and differ only in whether lblPrecoUnico
                ' shows.
                Dim rptImprimir As New rptPelratec
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.lblPrecoUnico.Visible = True
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 85
                Dim rptImprimir As New rptPelratec
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.lblPrecoUnico.Visible = False
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 86
                Dim rptImprimir As New rptVersaoTag
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 87
                Dim rptImprimir As New rptTaltadexTag
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 88
                Dim rptImprimir As New rptTaltadexEtq
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 89
                Dim rptImprimir As New rptNippon
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 90
                Dim rptImprimir As New rptMelbenia
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 91

                Dim rptImprimir As New rptEvdetroTag
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 92

                Dim rptImprimir As New rptEvdetroVitrine
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 93

                Dim rptImprimir As New rptEvdetroTextoLivre
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 94

                Dim rptImprimir As New rptMelbeniaVitrine
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 95

                Dim rptImprimir As New rptAlviLin
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 96

                Dim rptImprimir As New rptDraravel
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 97

                Dim rptImprimir As New rptBravalio
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 98

                Dim rptImprimir As New rptBelnetorTag
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.XrPictureBox1.Image = frmIncial.pctLogo710x355.Image
                rptImprimir.ShowPreview()

            Case 99

                Dim rptImprimir As New rptRalvevan_DePor
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 100

                Dim rptImprimir As New rptEmporio_DePor
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 101

                Dim rptImprimir As New rptBravalioOutlet
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 102

                Dim rptImprimir As New rptBravalio_PrecoUnico
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 103

                Dim rptImprimir As New rptBravalioOutlet_PrecoUnico
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 104

                Dim rptImprimir As New rptDrametoTag
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 105

                Dim rptImprimir As New rptTorlaRasTextoLivre
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 106

                Dim rptImprimir As New rptTorlaRasTextoDePor
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

            Case 107

                Dim rptImprimir As New rptReal
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 108

                Dim rptImprimir As New rptZenmetecRemarca
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 109
                Dim rptImprimir As New rptNORVALORTag
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 110
                Dim rptImprimir As New rptNORVALORRemarca
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()
            Case 111
                Dim rptImprimir As New rptNORVALORVitrine
                rptImprimir.ShowPrintMarginsWarning = False
                rptImprimir.DataSource = ds
                rptImprimir.ShowPreview()

        End Select

        Return True

    End Function

End Module
End Namespace
