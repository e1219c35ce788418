' Lets the user pick individual units from an earlier sale to exchange, then adds them as
' negative-quantity lines to the order on frmPedidoCliente. On load it first reads the sale header
' to get the cashback flag. That flag decides which price column the item query returns, so
' identificar_venda must run before buscar_compras_codigo. Items come from a direct call or from
' the SOAP service, depending on wc_tipoacesso, and are split into one row per unit in tbCompras,
' which is bound to the grid. Confirming checks that a row is marked and that each marked product
' exists in the local base, asks the user, then writes the rows and disposes the form.
Namespace DalreNix
Public Class frmSelecinarProdutosTrocaCupom
    ''' <summary>
    ''' One row per unit, bound to the grid; split_produtos replaces this object, so the binding
    ''' must be set after the split.
    ''' </summary>
    Dim tbCompras As New DataTable
    ''' <summary>
    ''' Raw query result, one row per sale item carrying its full quantity.
    ''' </summary>
    Dim tbComprasInicial As New DataTable
    ''' <summary>
    ''' Set from the sale header in identificar_venda and read when the item field list is built.
    ''' </summary>
    Dim wl_usadocashback As Boolean

    Private Sub frmSelecinarProdutosTrocaCupom_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        wl_usadocashback = False
        ' If the sale header cannot be read, the form is disposed before any items are queried.
        If Not identificar_venda() Then
            Me.Dispose()
            Exit Sub
        End If

        ' The result is ignored; on failure a message has already been shown and the grid is left
        ' unbound.
        buscar_compras_codigo()

    End Sub

    Function identificar_venda() As Boolean

        Dim tbVenda As New DataTable

        Try

            exibir_aguardando()

            ' "D" calls the function directly; any other value goes through a SOAP client whose
            ' endpoint is set to wc_cnWeb for this call.
            If wc_tipoacesso = "D" Then
                tbVenda = web_carrega_cadastro_padrao_int(wn_wregcliente, "venda_cabec", "codigo", "codigo", stCupomSatTroca.codigovenda)

            Else
                Using webn As New webLordaNor.ServiceNVSoapClient
                    webn.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbVenda = webn.web_carrega_cadastro_padrao_int(wn_wregcliente, "venda_cabec", "codigo", "codigo", stCupomSatTroca.codigovenda)
                End Using

            End If

            ' The wait indicator is closed here and in the Catch, so it is closed whether the call
            ' returns or throws.
            fechar_aguardando()

            ' The two failures get different messages: the tb_Vazia check is reported as a server
            ' load error, zero rows as a sale that could not be identified.
            If tb_Vazia(tbVenda) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tbVenda.Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi possível identificar a venda.")
                Return False
            End If

            ' Only the first row is read, and the value is converted implicitly to Boolean; a
            ' DBNull here throws and is caught, so the method returns False.
            wl_usadocashback = tbVenda.Rows(0).Item("usadocashback")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Function buscar_compras_codigo() As Boolean
        ' These named tables describe the parts of the SELECT; the helpers below fill them, and
        ' the query function receives them all.
        Dim tabelas_local As New DataTable("tabelas")
        Dim campos_local As New DataTable("campos")
        Dim join_local As New DataTable("join")
        Dim where_local As New DataTable("where")
        Dim order_local As New DataTable("order")
        Dim group_local As New DataTable("group")
        tabelas_SELECT_criar(tabelas_local, campos_local, join_local, where_local, order_local, group_local)


        tabelas_SELECT_inserirtabela(tabelas_local, "venda_item", "venda_item", 0)


        ' A constant false bit column gives each grid row an exchange checkbox that starts
        ' unchecked.
        tabelas_SELECT_inserircampos(campos_local, "venda_item", "cast(0 as bit) as trocar")
        tabelas_SELECT_inserircampos(campos_local, "venda_item", "produto.codigo as codigoproduto")
        tabelas_SELECT_inserircampos(campos_local, "venda_item", "produto.codbarras")
        tabelas_SELECT_inserircampos(campos_local, "venda_item", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(campos_local, "venda_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(campos_local, "venda_item", "modelo.codigo as codigomodelo")
        tabelas_SELECT_inserircampos(campos_local, "venda_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(campos_local, "venda_item", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(campos_local, "venda_item", "categoria.descricao as descricao_categoria")
        tabelas_SELECT_inserircampos(campos_local, "venda_item", "venda_item.qtde")
        If wl_usadocashback Then
            ' With cashback, precopadrao is aliased as precoliquido, so later code reads a single
            ' column name in both cases.
            tabelas_SELECT_inserircampos(campos_local, "venda_item", "venda_item.precopadrao as precoliquido")
        Else
            tabelas_SELECT_inserircampos(campos_local, "venda_item", "venda_item.precoliquido")
        End If


        ' All joins are inner, so an item with no matching produto, modelo_cor, modelo, marca,
        ' tamanho or categoria row is dropped from the list.
        tabelas_SELECT_inserirjoin(join_local, "venda_item", "inner join  venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(join_local, "venda_item", "inner join  produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join_local, "venda_item", "inner join  modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join_local, "venda_item", "inner join  modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join_local, "venda_item", "inner join  marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(join_local, "venda_item", "inner join  tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(join_local, "venda_item", "inner join  categoria on modelo.cod_categoria=categoria.codigo")


        tabelas_SELECT_inserirwhere(where_local, "venda_item", "venda_cabec.codigo", "Int", stCupomSatTroca.codigovenda, Today, "", 0, False, "=")

        ' Only items with positive quantity are listed; a zero quantity would produce no rows in
        ' split_produtos anyway.
        tabelas_SELECT_inserirwhere(where_local, "venda_item", "venda_item.qtde", "Int", 0, Today, "", 0, False, ">")

        tbCompras.Rows.Clear()
        tbComprasInicial.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbComprasInicial = select_tabelas_padrao_unica(wn_wregcliente, tabelas_local, campos_local, where_local, join_local, order_local, group_local)
            Else
                Using webn As New webLordaNor.ServiceNVSoapClient
                    webn.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbComprasInicial = webn.select_tabelas_padrao_unica(wn_wregcliente, tabelas_local, campos_local, where_local, join_local, order_local, group_local)
                End Using
            End If

            fechar_aguardando()

            If tb_Vazia(tbComprasInicial) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tbComprasInicial.Rows.Count = 0 Then
                mensagem("Atenção!", "Não foram encontrados cupons para utilizar em troca.")
                Return False
            End If

            ' Splitting must come before binding because it assigns a new table object to
            ' tbCompras.
            split_produtos()

            BuscacomprasBindingSource.DataSource = tbCompras
            GridView1.ExpandAllGroups()

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Pushes a pending checkbox edit from the grid into tbCompras; otherwise the last click
        ' might not be seen by the checks below.
        BuscacomprasBindingSource.EndEdit()
        GridView1.PostEditor()

        ' Order of steps: at least one row marked, products present locally, user confirms, then
        ' rows are written.
        If Not verificar_marcados() Then
            Exit Sub
        End If

        If Not verifica_produtos_base_local() Then
            Exit Sub
        End If

        If Not confirma("Trocar", "Confirma a troca dos produtos selecionados ?") Then
            Exit Sub
        End If

        incluir_produto_pedido()

        Me.Dispose()
    End Sub

    Public Function verificar_marcados() As Boolean

        Dim nItem As Integer
        Dim l_marcados As Boolean = False

        For nItem = 0 To tbCompras.Rows.Count - 1
            With tbCompras.Rows(nItem)
                ' Stops at the first marked row, since a single one is enough.
                If .Item("trocar") = True Then
                    l_marcados = True
                    Exit For
                End If
            End With
        Next

        If Not l_marcados Then
            mensagem("Atenção!", "Marque os produtos que serão trocados.")
        End If

        Return l_marcados

    End Function

    ''' <summary>
    ''' Each marked unit becomes one pedidovenda row with operation "E". The quantity is negated: a
    ''' unit row with qtde 1 becomes qtd -1.
    ''' </summary>
    Public Function incluir_produto_pedido() As Boolean

        Dim nItem As Integer

        For nItem = 0 To tbCompras.Rows.Count - 1
            If tbCompras.Rows(nItem)("trocar") = True Then
                frmPedidoCliente.DsVenda.pedidovenda.Rows.Add()
                With frmPedidoCliente.DsVenda.pedidovenda.Rows(frmPedidoCliente.DsVenda.pedidovenda.Rows.Count - 1)
                    .Item("cod_produto") = tbCompras.Rows(nItem)("codigoproduto")
                    .Item("codigo") = tbCompras.Rows(nItem)("codbarras")
                    ' Description and colour/size each join two source fields with a line break.
                    .Item("descricao") = tbCompras.Rows(nItem)("descricao_marca") & vbNewLine & tbCompras.Rows(nItem)("descricao_modelo")
                    .Item("descricao_marca") = tbCompras.Rows(nItem)("descricao_marca")
                    .Item("descricao_modelo") = tbCompras.Rows(nItem)("descricao_modelo")
                    .Item("cod_modelo") = tbCompras.Rows(nItem)("codigomodelo")
                    .Item("cortamanho") = tbCompras.Rows(nItem)("cor_aux") & vbNewLine & tbCompras.Rows(nItem)("descricao_tamanho")
                    .Item("brinde") = False
                    .Item("usouatacado") = False
                    .Item("precoatacado") = 0
                    .Item("IDCombo") = 0
                    .Item("qtd") = tbCompras.Rows(nItem)("qtde") * -1
                    ' Both price columns take precoliquido, which holds precopadrao when the sale
                    ' used cashback.
                    .Item("preco") = tbCompras.Rows(nItem)("precoliquido")
                    .Item("precovenda") = tbCompras.Rows(nItem)("precoliquido")
                    .Item("desconto") = 0
                    .Item("chavebanca") = 0
                    .Item("operacao") = "E"
                    .Item("brinde") = False
                End With
            End If
        Next

        ' Marks the added rows as unchanged in the order dataset, so they no longer carry the
        ' Added state.
        frmPedidoCliente.DsVenda.pedidovenda.AcceptChanges()

        Return True

    End Function

    ''' <summary>
    ''' Looks up each marked product in the local base and stops at the first missing one, naming
    ''' its model description in the message.
    ''' </summary>
    Public Function verifica_produtos_base_local() As Boolean
        Dim l_resultado As Boolean = True
        Dim tbProduto As New DataTable
        For nItem = 0 To tbCompras.Rows.Count - 1
            With tbCompras.Rows(nItem)
                If .Item("trocar") = True Then
                    ' The old table is cleared, then replaced by the lookup result.
                    tbProduto.Rows.Clear()
                    tbProduto = carrega_cadastro_padrao_int("produto", "codigo", .Item("codigoproduto"), "", "")
                    If tbProduto.Rows.Count = 0 Then
                        mensagem("Atenção!", "Produto " & .Item("descricao_modelo") & " não cadastrado na Base Local. Entre em contato com o Suporte LordaNor.")
                        l_resultado = False
                        Exit For
                    End If
                End If
            End With
        Next
        Return l_resultado
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel closes the form without adding anything to the order.
        Me.Dispose()
    End Sub

    Function split_produtos() As Boolean

        Dim nItem, nQtd As Integer

        ' Copy keeps the query's columns, including the aliases, and Clear then leaves an empty
        ' table with the same schema.
        tbCompras = tbComprasInicial.Copy
        tbCompras.Rows.Clear()

        For nItem = 0 To tbComprasInicial.Rows.Count - 1
            ' A sale item with qtde 3 yields three rows of qtde 1 at the same price, so the user
            ' can exchange one of the three.
            For nQtd = 1 To tbComprasInicial.Rows(nItem)("qtde")
                tbCompras.Rows.Add()
                With tbCompras.Rows(tbCompras.Rows.Count - 1)
                    .Item("trocar") = tbComprasInicial.Rows(nItem).Item("trocar")
                    .Item("codigoproduto") = tbComprasInicial.Rows(nItem).Item("codigoproduto")
                    .Item("codbarras") = tbComprasInicial.Rows(nItem).Item("codbarras")
                    .Item("descricao_marca") = tbComprasInicial.Rows(nItem).Item("descricao_marca")
                    .Item("descricao_modelo") = tbComprasInicial.Rows(nItem).Item("descricao_modelo")
                    .Item("codigomodelo") = tbComprasInicial.Rows(nItem).Item("codigomodelo")
                    .Item("cor_aux") = tbComprasInicial.Rows(nItem).Item("cor_aux")
                    .Item("descricao_tamanho") = tbComprasInicial.Rows(nItem).Item("descricao_tamanho")
                    .Item("descricao_categoria") = tbComprasInicial.Rows(nItem).Item("descricao_categoria")
                    ' Each split row holds one unit, so incluir_produto_pedido writes it as qtd
                    ' -1.
                    .Item("qtde") = 1
                    .Item("precoliquido") = tbComprasInicial.Rows(nItem).Item("precoliquido")
                End With
            Next
        Next

        Return True

    End Function

End Class
End Namespace
