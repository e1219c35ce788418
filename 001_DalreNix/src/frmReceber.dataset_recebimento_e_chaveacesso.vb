' Converts a purchase order's receiving dataset into flat model, item and brand tables, counts
' units to receive by EAN barcode, and loads an NF-e from a repository by its 44-digit access key.
' validar_chaveacesso fetches the NF-e data and checks its CNPJ against the supplier's. It then
' calls preencher_quantidades_xml, which passes each product's EAN and quantity to
' receber_pelo_EAN. That function raises the "receber" column of dsReceber's pedcompra_receber
' rows, and preparar_dataset_recebimento later reads that column to build tbreceber_modelos and
' tbreceber_itens. Every remote call goes through WebServiceLocal when wc_tipoacesso is "D", and
' otherwise through a SOAP client pointed at wc_cnWeb.
Imports DevExpress.XtraEditors

Namespace DalreNix
Partial Public Class frmReceber
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds to tbreceber_modelos every color the service returns for the models already present
    ''' that is not yet listed. Each new row gets qtdmodelocor 0 and prices borrowed from a sibling
    ''' row of the same model. Returns False with a message when the call fails or returns a table
    ''' without columns.
    ''' </summary>
    Public Function provisorio_atualizar_todas_cores() As Boolean
        Dim wn_linha, wn_aux, wn_aux2 As Integer
        Dim wn_preco, wn_precocusto As Single
        ' Holds one row per distinct cod_modelo and is sent to the service as the list of models
        ' whose colors are wanted.
        Dim tb_mod As New DataTable("envio")
        tb_mod.Columns.Add("cod_modelo", GetType(Integer))
        Dim wl_add As Boolean
        Dim tbcores_modelo As New DataTable
        Dim wl_ok As Boolean
        'montar tabela dos modelos
        With tbreceber_modelos
            For wn_linha = 0 To .Rows.Count - 1
                With .Rows(wn_linha)
                    wl_add = True
                    ' Linear duplicate check against rows already collected, so a model with five
                    ' colors is sent only once.
                    For wn_aux = 0 To tb_mod.Rows.Count - 1
                        If .Item("cod_modelo") = tb_mod.Rows(wn_aux).Item("cod_modelo") Then
                            wl_add = False
                            Exit For
                        End If
                    Next
                    If wl_add Then
                        tb_mod.Rows.Add()
                        With tb_mod.Rows(tb_mod.Rows.Count - 1)
                            .Item("cod_modelo") = tbreceber_modelos.Rows(wn_linha).Item("cod_modelo")
                        End With
                    End If
                End With
            Next
            wl_ok = True
            exibir_aguardando()
            ' "D" goes to the local web service. Any other value creates a SOAP client whose
            ' endpoint is replaced by wc_cnWeb before the call.
            If wc_tipoacesso = "D" Then
                Try
                    ' An exception here only clears wl_ok, and the error is reported after the
                    ' waiting screen is closed.
                    tbcores_modelo = WebServiceLocal.CarregarCoresModelo_Dibs(wn_wregcliente, tb_mod)
                Catch ex As Exception
                    wl_ok = False
                End Try
            Else
                Try
                    Dim webLordaNor As New webLordaNor.ServiceNVSoapClient
                    Try
                        webLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        tbcores_modelo = webLordaNor.CarregarCoresModelo_Dibs(wn_wregcliente, tb_mod)
                    Finally
                        ' Abort runs in Finally, so the channel is torn down both after a
                        ' successful call and after a failed one.
                        webLordaNor.Abort()
                    End Try
                Catch ex As Exception
                    wl_ok = False
                End Try
            End If
            fechar_aguardando()
            If wl_ok Then
                ' A table with no columns is treated as a failed load, even though no exception
                ' was raised.
                If tbcores_modelo.Columns.Count = 0 Then
                    erro_comum("Não foi possível carregar cores para atualização.")
                    Return False
                End If
                'atualizar tabela de modelos
                For wn_linha = 0 To tbcores_modelo.Rows.Count - 1
                    With tbcores_modelo.Rows(wn_linha)
                        wl_add = True
                        For wn_aux = 0 To tbreceber_modelos.Rows.Count - 1
                            ' A color counts as present only when both cod_modelo and codigo match
                            ' an existing row.
                            If .Item("cod_modelo") = tbreceber_modelos.Rows(wn_aux).Item("cod_modelo") And _
                                .Item("codigo") = tbreceber_modelos.Rows(wn_aux).Item("codigo") Then
                                wl_add = False
                                Exit For
                            End If
                        Next
                        If wl_add Then
                            wn_preco = 0
                            wn_precocusto = 0
                            'captar preço e preco custo de uma das cor desta linha
                            For wn_aux2 = 0 To tbreceber_modelos.Rows.Count - 1
                                If tbreceber_modelos.Rows(wn_aux2).Item("cod_modelo") = tbcores_modelo.Rows(wn_linha).Item("cod_modelo") Then
                                    wn_preco = tbreceber_modelos.Rows(wn_aux2).Item("precovenda")
                                    wn_precocusto = tbreceber_modelos.Rows(wn_aux2).Item("precoparcelado")
                                    Exit For
                                End If
                            Next
                            tbreceber_modelos.Rows.Add()
                            With tbreceber_modelos.Rows(tbreceber_modelos.Rows.Count - 1)
                                .Item("codigo") = tbcores_modelo.Rows(wn_linha).Item("codigo")
                                .Item("precovenda") = wn_preco
                                .Item("precocusto") = tbcores_modelo.Rows(wn_linha).Item("precocusto")
                                .Item("precoparcelado") = wn_precocusto
                                .Item("cod_modelo") = tbcores_modelo.Rows(wn_linha).Item("cod_modelo")
                                .Item("cod_pedcompra") = stPedido.codigo
                                ' Zero quantity, so the added color shows in the grid without
                                ' counting any units.
                                .Item("qtdmodelocor") = 0
                            End With
                        End If
                    End With
                Next

            Else
                erro_comum("Não foi possível carregar cores para atualização.")
                Return False
            End If
            Return True
        End With
    End Function

    ''' <summary>
    ''' Adds up the positive "receber" values of all rows with the given cod_modelocor; DBNull and
    ''' non-positive values are ignored. Example: rows with receber 2, 3 and DBNull for the same
    ''' color give 5.
    ''' </summary>
    Public Function retorna_qtd_modelocor(tb As DataTable, wn_codmodelocor As Integer) As Integer
        'funcao que retorna uma soma de quantidades recebidas de um mesmo modelocor
        'utilizado para nao duplicar quantidade de cores no cpmodelo
        Dim retorno As Integer = 0
        Dim wn_aux As Integer

        For wn_aux = 0 To tb.Rows.Count - 1
            With tb.Rows(wn_aux)

                If .Item("cod_modelocor") = wn_codmodelocor Then
                    If Not (IsDBNull(.Item("receber"))) Then
                        If .Item("receber") > 0 Then
                            retorno += .Item("receber")
                        End If
                    End If
                End If

            End With
        Next

        Return retorno
    End Function

    ''' <summary>
    ''' Rebuilds tbreceber_modelos, tbreceber_itens and tbmarcas from dsReceber, and totals the
    ''' order's ICMS into stRecebimento.vicmspedido. Any exception shows Err.Description and returns
    ''' False.
    ''' </summary>
    Public Function preparar_dataset_recebimento() As Boolean
        'converte o dataset para 3 tabela, que é conhecida em dados e usada no programa diretamente, evitando confusão e erro no recebimento

        tbreceber_modelos.Rows.Clear()
        tbreceber_itens.Rows.Clear()
        tbmarcas.Rows.Clear()
        ' Reset here because the loop below only adds to it.
        stRecebimento.vicmspedido = 0
        'tabelas criadas preparar_dataset_pedidobanco()
        Try
            'tabela dos produtos - dataset ['pedcompra_receber'] - converte em 2 tabelas - tabeleransxml e modelos
            Dim wn_linha, wn_aux As Integer
            With dsReceber.Tables("pedcompra_receber")
                Dim wl_add As Boolean
                Dim wn_valoricms As Single
                For wn_linha = 0 To .Rows.Count - 1
                    With .Rows(wn_linha)

                        'tabela dos modelos - adiciona apenas modelocor com receber <> 0
                        If .Item("receber") <> 0 Then
                            'verificar se ja incluiu
                            wl_add = True
                            ' tbreceber_modelos is keyed by cod_modelocor stored in "codigo", so
                            ' each color appears once even when several source rows share it.
                            For wn_aux = 0 To tbreceber_modelos.Rows.Count - 1
                                If .Item("cod_modelocor") = tbreceber_modelos.Rows(wn_aux).Item("codigo") Then
                                    wl_add = False
                                    Exit For
                                End If
                            Next
                            If wl_add Then
                                tbreceber_modelos.Rows.Add()
                                With tbreceber_modelos.Rows(tbreceber_modelos.Rows.Count - 1)
                                    .Item("codigo") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("cod_modelocor")
                                    .Item("precovenda") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("precovenda_pedido")
                                    .Item("precocusto") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("precocusto_pedido")
                                    .Item("precoparcelado") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("precoparcelado_pedido")
                                    ' The color row carries the total to receive across all of its
                                    ' source rows, not just this row's value.
                                    .Item("qtdmodelocor") = retorna_qtd_modelocor(dsReceber.Tables("pedcompra_receber"), CInt(dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("cod_modelocor")))
                                    .Item("cod_modelo") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("cod_modelo")
                                    .Item("cod_pedcompra") = stPedido.codigo
                                End With
                            End If
                        End If

                        'tabela de itens - adiciona apenas modelocor com recebimento >0
                        If .Item("qtde") <> .Item("qtde_inicial") Or .Item("receber") <> 0 Then
                            'insere tudo
                            tbreceber_itens.Rows.Add()
                            With tbreceber_itens.Rows(tbreceber_itens.Rows.Count - 1)
                                .Item("codigo") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("codigo")
                                .Item("cod_produto") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("cod_produto")
                                .Item("recebido") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("receber")
                                .Item("cod_modelo") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("cod_modelo")
                                .Item("qtdepedida") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("qtde")
                                .Item("precocusto_pedido") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("precocusto_pedido")
                                .Item("precovenda_pedido") = dsReceber.Tables("pedcompra_receber").Rows(wn_linha).Item("precovenda_pedido")
                                .Item("cod_pedcompra") = stPedido.codigo
                            End With

                            ' ICMS is based on the ordered quantity, not the received one.
                            ' Example: qtde 10, precocusto_pedido 20.50, picmscompra 12 gives
                            ' 24.60.
                            wn_valoricms = .Item("qtde") * .Item("precocusto_pedido") * .Item("picmscompra") / 100
                            stRecebimento.vicmspedido += wn_valoricms

                        End If
                    End With
                Next

                For wn_linha = 0 To dsReceber.Tables("marcas").Rows.Count - 1
                    With dsReceber.Tables("marcas").Rows(wn_linha)
                        tbmarcas.Rows.Add()
                        ' Indexing by wn_linha relies on tbmarcas having been cleared at the top,
                        ' so the new row's position equals the loop counter.
                        tbmarcas.Rows(wn_linha)("codigo") = .Item("codigo")
                        tbmarcas.Rows(wn_linha)("cnpj") = .Item("cnpj")
                    End With
                Next

                ' Marks all copied rows as unchanged, so later edits are the only pending changes.
                tbreceber_modelos.AcceptChanges()
                tbreceber_itens.AcceptChanges()
                tbmarcas.AcceptChanges()
                ' Rounded once after summing, so per-row fractions are not rounded separately.
                stRecebimento.vicmspedido = Math.Round(stRecebimento.vicmspedido, 2)
            End With
            preparar_dataset_recebimento = True
        Catch ex As Exception
            erro_comum(Err.Description)
            preparar_dataset_recebimento = False
        End Try
    End Function

    ''' <summary>
    ''' Fetches the order's current quantities for frmPedidos.wn_lojarecebimento and compares them
    ''' with the tbQtdInicial snapshot. Returns False with a message when the call fails, the row
    ''' counts differ, or any item with the same codigo has a different qtde or recebido.
    ''' </summary>
    Public Function consistencia_quantidades_alteradas() As Boolean
        'vai trazer todos os itens do pedido de compra
        'compara quantidades do pedido atual com as que estao sendo recebidas, para ver se ocorreu alguma alteracao
        'usando em receber pedido, para nao receber um pedido que pode ter sido alterado - por outra loja por exemplo
        Dim tb As New DataTable
        Dim wl_ok As Boolean = True
        Dim wn_aux, wn_aux2 As Integer
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.carregar_pedido_receber_consistencia(wn_wregcliente,
                                                            frmPedidos.wn_lojarecebimento, stPedido.codigo)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim webLordaNor As New webLordaNor.ServiceNVSoapClient
                Try
                    webLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = webLordaNor.carregar_pedido_receber_consistencia(wn_wregcliente, frmPedidos.wn_lojarecebimento, stPedido.codigo)
                Finally
                    webLordaNor.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()
        If Not (wl_ok) Then
            erro_comum("Não foi possível fazer consistência de quantidades do pedido.")
            Return False
        End If
        ' A columnless result is reported like a failed call.
        If tb.Columns.Count = 0 Then
            erro_comum("Não foi possível fazer consistência de quantidades do pedido.")
            Return False
        End If

        ' A different row count means items were added or removed since the snapshot, so the
        ' field-by-field comparison is not attempted.
        If tb.Rows.Count <> tbQtdInicial.Rows.Count Then
            mensagem("Atenção!", "Houve ateração das quantidades do pedido durante o processo de recebimento. Pedido não pode ser recebido neste momento. Inicie o recebimento novamente.")
            Return False
        End If

        For wn_aux = 0 To tbQtdInicial.Rows.Count - 1
            With tbQtdInicial.Rows(wn_aux)
                ' Nested search by codigo; the order of the rows in the two tables does not
                ' matter.
                For wn_aux2 = 0 To tb.Rows.Count - 1
                    If .Item("codigo") = tb.Rows(wn_aux2).Item("codigo") Then
                        'achou item - comparar

                        If .Item("qtde") <> tb.Rows(wn_aux2).Item("qtde") Or .Item("recebido") <> tb.Rows(wn_aux2).Item("recebido") Then
                            mensagem("Atenção!", "Houve ateração das quantidades do pedido durante o processo de recebimento. Pedido não pode ser recebido neste momento. Inicie o recebimento novamente.")
                            Return False
                        End If

                    End If
                Next
            End With
        Next

        Return True
    End Function

    Private Sub txtEAN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEAN.KeyPress
        ' so_numeros_dev decides whether the key is swallowed. Enter then triggers one typed
        ' reading with quantity 1.
        e.Handled = so_numeros_dev(e, txtEAN, False)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            receber_pelo_EAN(txtEAN.Text, True, 1)
        End If
    End Sub

    Private Sub cmdIncluirProduto_Click(sender As Object, e As EventArgs) Handles cmdIncluirProduto.Click
        receber_pelo_EAN(txtEAN.Text, True, 1)
    End Sub

    ''' <summary>
    ''' Adds wn_qtd to "receber" on the first pedcompra_receber row with this EAN that still has a
    ''' positive balance (qtde - recebido - receber). Typed input must be exactly 13 characters and
    ''' gets on-screen feedback. XML-driven calls skip both. The function returns False only for
    ''' empty or wrong-length input.
    ''' </summary>
    Public Function receber_pelo_EAN(wc_codEAN As String, wl_digitado As Boolean, wn_qtd As Integer) As Boolean
        'dataset pedcompra_receber adicionado os seguintes campos: cod_produto, cod_modelocor, receber, recebido
        Dim wn_aux, wn_tot, wn_ok As Integer
        wc_codEAN = Trim(wc_codEAN)
        If wc_codEAN = "" Then
            Return False
        End If
        If wl_digitado Then
            If Len(wc_codEAN) <> 13 Then
                mensagem("Atenção!", "Código EAN deve conter 13 caracteres.")
                Return False
            End If
        End If
        wn_tot = 0
        wn_ok = 0
        For wn_aux = 0 To dsReceber.Tables("pedcompra_receber").Rows.Count - 1
            With dsReceber.Tables("pedcompra_receber").Rows(wn_aux)
                If .Item("codEAN") = wc_codEAN Then
                    ' 2 means the EAN was found, but so far without balance. The value stays 2
                    ' unless a later row with the same EAN has a balance, which sets it to 1.
                    wn_ok = 2
                    ' Example: qtde 10, recebido 4, receber 6 gives 0, so the search moves on to
                    ' the next row with the same EAN. With receber 5 it gives 1, and the full
                    ' wn_qtd is added to that row.
                    wn_tot = .Item("qtde") - .Item("recebido") - .Item("receber")
                    If wn_tot > 0 Then
                        .Item("receber") += wn_qtd
                        wn_ok = 1
                        Exit For
                    End If
                End If
            End With
        Next
        ' Only typed readings get messages; every outcome clears the field and returns focus for
        ' the next scan.
        If wl_digitado Then
            Select Case wn_ok
                Case 0
                    mensagem("Atenção!", "EAN não econtrado.")
                    txtEAN.Text = ""
                    txtEAN.Focus()
                Case 1
                    'deu tudo ok
                    txtEAN.Text = ""
                    txtEAN.Focus()
                Case 2
                    'achou, mas nao pde incluir novo item
                    mensagem("Atenção!", "EAN sem saldo para recebimento.")
                    txtEAN.Text = ""
                    txtEAN.Focus()
            End Select
        End If
        ' True is returned for found, not found and no-balance alike; the outcome is shown only
        ' through the messages above.
        Return True
    End Function

    Private Sub txtChaveAcesso_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChaveAcesso.KeyPress
        e.Handled = so_numeros_dev(e, txtChaveAcesso, False)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            ' Enter validates the key just like the button does.
            validar_chaveacesso()
        End If
    End Sub

    Private Sub cmdValidarChave_Click(sender As Object, e As EventArgs) Handles cmdValidarChave.Click
        validar_chaveacesso()
    End Sub

    Public Function validar_chaveacesso() As Boolean
        ' Compared before spaces are removed. When the same key is already loaded, the lookup is
        ' skipped and the XML already in memory is applied; preencher_quantidades_xml adds its
        ' quantities only once.
        If stRepositorio.chaveacessonfe = txtChaveAcesso.Text Then
            preencher_quantidades_xml()
            Return True
        End If
        ' Spaces are stripped before the length and check-digit validation, and the cleaned text
        ' is written back to the field.
        txtChaveAcesso.Text = tira_espacos(txtChaveAcesso.Text)
        If Len(txtChaveAcesso.Text) <> 44 Then
            mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
            Return False
        End If

        'validar chave de acesso e trazer dados do xml do repositorio
        If Not (validachavenfe(txtChaveAcesso.Text)) Then
            mensagem("Atenção!", "Chave de Acesso inválida.")
            Return False
        End If

        Dim wl_ok As Boolean = True
        Dim tb As New DataSet()
        ' Cleared before the lookup so a failed call does not leave the products of a previous
        ' key. They are replaced by copies further down.
        tbProdutosXML.Rows.Clear()
        tbDuplicatasXML.Rows.Clear()
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.buscar_chaveacesso_repositorio(wn_wregcliente, txtChaveAcesso.Text)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim webLordaNor As New webLordaNor.ServiceNVSoapClient
                Try
                    webLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = webLordaNor.buscar_chaveacesso_repositorio(wn_wregcliente, txtChaveAcesso.Text)
                Finally
                    webLordaNor.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()
        If Not (wl_ok) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tb.Tables.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' Assumes the returned DataSet holds the tables repositorio, cpnota, prod and dup.
        If tb.Tables("repositorio").Rows.Count = 0 Then
            mensagem("Atenção!", "XML não encontrado no repositório.")
            Return False
        End If

        With tb.Tables("repositorio").Rows(0)
            stRepositorio.chaveacessonfe = txtChaveAcesso.Text
            stRepositorio.numeronf = .Item("numeronf")
            stRepositorio.serienf = .Item("serienf")
            stRepositorio.valornf = .Item("valornf")
            stRepositorio.emissaonf = .Item("emissaonf")
            stRepositorio.cnpj = .Item("cnpj")
            stRepositorio.valoricms = .Item("valoricms")
            stRepositorio.vdesc = .Item("vdesc")
        End With

        ' 0 means no cpnota row exists for this key. cod_pedido is set only when one is found, so
        ' otherwise it keeps its earlier value.
        stRepositorio.codigo = 0
        If tb.Tables("cpnota").Rows.Count <> 0 Then
            stRepositorio.codigo = tb.Tables("cpnota").Rows(0).Item("codigo")
            stRepositorio.cod_pedido = tb.Tables("cpnota").Rows(0).Item("cod_pedido")
        End If

        tbProdutosXML = tb.Tables("prod").Copy
        tbDuplicatasXML = tb.Tables("dup").Copy

        'inserido 07/05/2015
        Dim wn_aux As Integer
        Dim wl_ok2 As Boolean = False
        ' The NF-e's CNPJ must match one of the supplier's registered CNPJs in dsReceber's
        ' cnpjfornecedor table.
        For wn_aux = 0 To dsReceber.Tables("cnpjfornecedor").Rows.Count - 1
            With dsReceber.Tables("cnpjfornecedor").Rows(wn_aux)
                If .Item("cnpj") = stRepositorio.cnpj Then
                    wl_ok2 = True
                    Exit For
                End If
            End With
        Next

        'se nao achou um mesmo cnpj - msg de erro e sair
        If Not (wl_ok2) Then
            mensagem("Atenção!", "O CNPJ " & stRepositorio.cnpj & " desta NFe não está cadastrado para o Fornecedor.")
            ' Clearing the stored key makes the next validation of this key repeat the full lookup
            ' instead of reusing this NF-e.
            stRepositorio.chaveacessonfe = ""
            Return False
        End If
        'fim insercao

        'realizar comprovacao e preenchimento das quantidades automaticamente por meio do EAN

        preencher_quantidades_xml()

        Return True
    End Function

    ''' <summary>
    ''' Feeds every XML product into receber_pelo_EAN as a non-typed reading, using cEAN as the code
    ''' and qCom as the quantity. Products whose EAN is missing or has no balance are passed over
    ''' silently.
    ''' </summary>
    Public Function preencher_quantidades_xml() As Boolean
        Dim wn_aux As Integer
        Dim wn_tot As Integer = 0
        ' The quantities of a key are added once; validating the same key again adds nothing until Limpar Tudo.
        If wc_chavepreenchida = stRepositorio.chaveacessonfe Then Return True
        ' Recorded before the loop, so a repeat call for the same key returns at the guard above.
        wc_chavepreenchida = stRepositorio.chaveacessonfe
        For wn_aux = 0 To tbProdutosXML.Rows.Count - 1
            With tbProdutosXML.Rows(wn_aux)
                receber_pelo_EAN(.Item("cEAN"), False, .Item("qCom"))
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' Swaps the decimal point for a comma, matching a comma-decimal culture, before the string is
    ''' returned as an Integer.
    ''' </summary>
    Public Function retorna_qtd_xml(wc_qtd As String) As Integer
        wc_qtd = wc_qtd.Replace(".", ",")
        Return wc_qtd
    End Function

End Class
End Namespace
