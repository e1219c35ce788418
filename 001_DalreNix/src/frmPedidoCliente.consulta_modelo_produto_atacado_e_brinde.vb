' Builds the lines of a customer order in the table DsVenda.pedidovenda and handles the customer
' and home-delivery actions on this form. The product-search buttons open a model picker and then
' a colour/size picker, and then call one of several add routines: a normal line, a
' wholesale-priced line or a gift line. Each add routine reports its outcome through a return code
' or a Boolean that the button code turns into messages. The form and its dialogs pass data
' through shared structures. These are stModelo, stFracionado, stPromocao, stCliente,
' stMarketplace and stPedidoCliente, plus the wl_confirma flag. Each is reset before a dialog is
' shown and read after it closes. The totals and the stock check re-scan every row of pedidovenda
' on each call.
Imports DevExpress.XtraEditors

Namespace DalreNix
Partial Public Class frmPedidoCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs the same search-and-add flow as the search button and ignores its Boolean result.
    ''' </summary>
    Private Sub fraProduto_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraProduto.CustomButtonClick
        botao_buscar_produto()
    End Sub



    ''' <summary>
    ''' Adds one line at the wholesale price. The return codes are: -2 for an empty or failed lookup
    ''' or any exception, -1 when no product row exists, 0 when the wholesale price is zero, and -3
    ''' when the stock check refuses the sale. Any other return is the added product's cod_produto.
    ''' </summary>
    Public Function consulta_modelo_produto_atacado(wc_codigoproduto As String, wn_codigo As Integer, wn_qtde As Integer) As Integer
        Dim tb As New DataTable

        Try

            tb = busca_produto(wn_codigo, wc_codigoproduto)

            ' This runs before the row-count test, so this case returns -2, which the caller
            ' reports as a file-access error rather than "not registered".
            If Rotinas.tb_Vazia(tb) Then
                Return -2
            End If

            If tb.Rows.Count = 0 Then
                Return -1
            End If

            ' A zero wholesale price stops the add before any row is created, and the caller shows
            ' the "no price" message.
            If tb.Rows(0).Item("precoatacado") = 0 Then
                Return 0
            End If


            Dim wn_precoatual As Single
            wn_precoatual = tb.Rows(0).Item("precoatacado")


            ' The stock check runs only when bloqueiavenda is anything other than "N" and the form
            ' is not in exchange/return mode.
            If VariaveisPublicas.stLoja.bloqueiavenda <> "N" And Not Me.wl_trocadevolucao Then

                Dim wn_estoque As Integer = 0
                Dim wn_qtdevenda As Integer = 0
                Dim wn_codloja As Integer

                wn_codloja = VariaveisPublicas.stLoja.codigo
                ' When LojaMovEstoque is non-zero, that store's stock is checked instead of this
                ' store's.
                If VariaveisPublicas.stLoja.LojaMovEstoque <> 0 Then
                    wn_codloja = VariaveisPublicas.stLoja.LojaMovEstoque
                End If


                wn_estoque = retorna_quantidade_estoque(tb.Rows(0).Item("cod_produto"), wn_codloja, VariaveisPublicas.stLoja.bloqueiavenda)

                ' This value from the stock lookup ends the add with -3 and shows no stock message
                ' here.
                If wn_estoque = -100000 Then
                    Return -3
                End If

                ' Sums the quantities already on the order for the same product, counting only
                ' positive quantities, so return lines do not offset demand. The new quantity is
                ' then added on top.
                For i = 0 To DsVenda.pedidovenda.Rows.Count - 1

                    With DsVenda.pedidovenda.Rows.Item(i)
                        If .Item("cod_produto") = tb.Rows(0).Item("cod_produto") Then
                            If .Item("qtd") > 0 Then
                                wn_qtdevenda = wn_qtdevenda + .Item("qtd")
                            End If
                        End If
                    End With

                Next

                wn_qtdevenda = wn_qtdevenda + wn_qtde


                ' Example: stock 5 with existing lines of 2 and 1 plus a new 3 gives 6, and 5 - 6
                ' < 0, so the message is shown and nothing is added.
                If wn_estoque - wn_qtdevenda < 0 Then
                    Rotinas.mensagem("Atenção!", "Não existe estoque do produto para venda. " &
                                     "Estoque atual: " & wn_estoque & ".")
                    Return -3

                End If

            End If


            ' Resets the fraction state so an earlier confirmation cannot carry over. If the
            ' dialog is not shown, confirma stays False and the line is added unscaled.
            stFracionado.qtdfracionada = 1
            stFracionado.confirma = False

            ' The fraction dialog opens only for a product flagged as fractional that was entered
            ' with quantity 1.
            If tb.Rows(0).Item("fracionado") And wn_qtde = 1 Then

                stFracionado.marca = tb.Rows(0).Item("descricao_marca")
                stFracionado.modelo = tb.Rows(0).Item("descricao_modelo")

                frmProdutoFracionado.ShowDialog()

            End If


            ' The new row is appended empty and then filled through the last index.
            DsVenda.pedidovenda.Rows.Add()
            With DsVenda.pedidovenda.Rows.Item(DsVenda.pedidovenda.Rows.Count - 1)
                .Item("cod_produto") = tb.Rows(0).Item("cod_produto")
                ' When no code was passed in, the barcode from the lookup is stored as the line's
                ' code.
                .Item("codigo") = IIf(wc_codigoproduto = "", tb.Rows(0).Item("codbarras"), wc_codigoproduto)
                .Item("descricao") = tb.Rows(0).Item("descricao_marca") & vbCrLf & tb.Rows(0).Item("descricao_modelo")
                .Item("descricao_marca") = tb.Rows(0).Item("descricao_marca")
                .Item("descricao_modelo") = tb.Rows(0).Item("descricao_modelo")
                .Item("cod_modelo") = tb.Rows(0).Item("cod_modelo")
                .Item("cortamanho") = tb.Rows(0).Item("cor_aux") & vbCrLf & tb.Rows(0).Item("descricao_tamanho")
                .Item("brinde") = False
                .Item("chavebanca") = 0
                .Item("preco") = tb.Rows(0).Item("precoatacado")
                .Item("precovenda") = tb.Rows(0).Item("precoatacado")
                .Item("desconto") = 0
                .Item("usouatacado") = True
                .Item("IDCombo") = 0
                ' In exchange mode the quantity is stored negative with operacao "E", and normal
                ' sales store it positive with "S". verifica_se_tem_entrada relies on this sign.
                If Not Me.wl_trocadevolucao Then
                    .Item("qtd") = wn_qtde
                    .Item("operacao") = "S"
                Else
                    wn_qtde = wn_qtde * -1
                    .Item("qtd") = wn_qtde
                    .Item("operacao") = "E"
                End If
                .Item("prefixo") = ""
                ' A confirmed fraction scales both prices by the fractional quantity while qtd
                ' stays as entered. Example: 20.00 with a fraction of 0.5 gives 10.00, and the
                ' description is prefixed with the two-decimal quantity and the unit.
                If stFracionado.confirma Then
                    .Item("preco") = .Item("preco") * stFracionado.qtdfracionada
                    .Item("precovenda") = .Item("precovenda") * stFracionado.qtdfracionada
                    .Item("prefixo") = "(" & Format(stFracionado.qtdfracionada, "n2") & " " & tb.Rows(0).Item("descricao_unidade") & ")"
                    .Item("descricao") = .Item("prefixo") & " " & .Item("descricao")
                End If
            End With

            ' Photo errors are swallowed here, so the line already added stays and the product
            ' code is still returned.
            Try
                pctFoto.Image = Nothing
                lblFoto.Text = ""

                If stDigital.exibirfotopdv Then

                    lblFoto.Text = tb.Rows(0).Item("descricao_modelo")

                    If tb.Rows(0).Item("linkimg") <> "" Then
                        pctFoto.ImageLocation = tb.Rows(0).Item("linkimg")
                    End If
                End If
            Catch ex As Exception

            End Try

            ' Callers treat any value other than -3, -2, -1 and 0 as success.
            Return tb.Rows(0).Item("cod_produto")
        Catch ex As Exception
            ' Any exception raised in the lookup or while filling the line is reported as -2.
            Return -2
        End Try
    End Function


    ''' <summary>
    ''' Adds a gift line with quantity 1. It returns True only when the line was added, and each
    ''' failure path shows its own message before returning False.
    ''' </summary>
    Public Function consulta_brinde_produto(wc_codigoproduto As String, wn_codigo As Integer, wn_qtde As Integer) As Boolean
        Dim tb As New DataTable

        Try

            tb = busca_produto(wn_codigo, wc_codigoproduto)

            If Rotinas.tb_Vazia(tb) Then
                Rotinas.mensagem("Atenção!", "Erro ao acessar arquivo.")
                Return False
            End If

            If tb.Rows.Count = 0 Then
                Rotinas.mensagem("Atenção!", "Produto não cadastrado.")
                Return False
            End If

            Dim wn_totalpedido As Single

            ' The total uses precovenda, so earlier discounts are already deducted when it is
            ' passed to verifica_se_brinde. That call sets the stPromocao flags read below.
            wn_totalpedido = total_pedido()

            ' Cleared first so a promotion flag left from an earlier check cannot be mistaken for
            ' this model's result.
            stPromocao.empromocao = False

            verifica_se_brinde(tb.Rows(0)("cod_modelo"), wn_totalpedido, tbPRModelosBrinde, DsVenda.pedidovenda)

            ' A failed check gives a generic "not a gift" message when no promotion matched, and
            ' the promotion's own message when one did.
            If Not stPromocao.valorminimobrindeok And Not stPromocao.empromocao Then
                Rotinas.mensagem("Atenção!", "Produto não está cadastrado como brinde.")
                Return False
            ElseIf Not stPromocao.valorminimobrindeok And stPromocao.empromocao Then
                Rotinas.mensagem("Atenção!", stPromocao.mensagembrindiinvalido)
                Return False
            End If


            Dim wn_indicevenda As Integer = 0

            DsVenda.pedidovenda.Rows.Add()
            With DsVenda.pedidovenda.Rows.Item(DsVenda.pedidovenda.Rows.Count - 1)
                .Item("qtd") = 1
                .Item("cod_produto") = tb.Rows(0).Item("cod_produto")
                .Item("codigo") = IIf(wc_codigoproduto = "", tb.Rows(0).Item("codbarras"), wc_codigoproduto)
                .Item("descricao") = tb.Rows(0).Item("descricao_marca") & vbCrLf & tb.Rows(0).Item("descricao_modelo")
                .Item("descricao_marca") = tb.Rows(0).Item("descricao_marca")
                .Item("descricao_modelo") = tb.Rows(0).Item("descricao_modelo")
                .Item("cod_modelo") = tb.Rows(0).Item("cod_modelo")
                .Item("cortamanho") = tb.Rows(0).Item("cor_aux") & vbCrLf & tb.Rows(0).Item("descricao_tamanho")
                ' With no promotional price, the gift is sold at 0.01 and that cent is taken off
                ' the first sale line. Example: precoDE 15.00 gives preco 15.00, precovenda 0.01
                ' and desconto 14.99, and a first sale line at 30.00 becomes 29.99 with desconto
                ' raised by 0.01.
                If stPromocao.precoPOR = 0 Then

                    ' This search runs before this row's operacao is set, so it looks for the
                    ' first "S" line among the earlier rows.
                    wn_indicevenda = retorna_produto_primeira_saida()

                    .Item("preco") = stPromocao.precoDE
                    .Item("precovenda") = 0.01
                    .Item("desconto") = stPromocao.precoDE - 0.01

                    DsVenda.pedidovenda.Rows.Item(wn_indicevenda).Item("desconto") = DsVenda.pedidovenda.Rows.Item(wn_indicevenda).Item("desconto") + 0.01
                    DsVenda.pedidovenda.Rows.Item(wn_indicevenda).Item("precovenda") = DsVenda.pedidovenda.Rows.Item(wn_indicevenda).Item("precovenda") - 0.01


                Else
                    .Item("preco") = stPromocao.precoDE
                    .Item("precovenda") = stPromocao.precoPOR
                    .Item("desconto") = stPromocao.descontoR
                End If
                .Item("chavebanca") = 0
                .Item("brinde") = True
                .Item("operacao") = "S"
                .Item("usouatacado") = False
                .Item("IDCombo") = 0
                .Item("precoatacado") = 0
                .Item("naousarnovapromo") = True

            End With


            Return True

        Catch ex As Exception
            Rotinas.mensagem("Atenção!", "Erro ao acessar arquivo.")
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Returns the index of the first line whose operacao is "S". It also returns 0 when no such
    ''' line exists, which looks the same as a match on the first row.
    ''' </summary>
    Public Function retorna_produto_primeira_saida() As Integer

        Dim wn_indicevenda As Integer = 0

        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1

            With DsVenda.pedidovenda.Rows.Item(i)
                If .Item("operacao") = "S" Then
                    wn_indicevenda = i
                    Exit For
                End If
            End With

        Next

        Return wn_indicevenda

    End Function

    
    ''' <summary>
    ''' Sets stPromocao for a model, looking up model promotions first and brand/category promotions
    ''' only when none matched. It always returns True.
    ''' </summary>
    Public Function verificar_precos_promocionais(wn_codigomodelo As Integer, wn_codmarca As Integer, wn_codcategoria As Integer, wn_precoatual As Single) As Boolean

        stPromocao.empromocao = False
        stPromocao.tipopromocao = ""

        verifica_modelo_promocao(wn_codigomodelo, tbPRModelos)

        If Not stPromocao.empromocao Then
            verifica_itens_promocao(wn_codmarca, wn_codcategoria, tbPRItens)
        End If


        If stPromocao.empromocao Then
            Select Case stPromocao.tipopromocao
                ' A model promotion leaves the stPromocao prices as they are here.
                Case "M"

                Case "I"
                    Dim wn_preconovo As Single = 0

                    ' Example: price 50.00 with descontoP 10 gives 45.00, so the discount is 5.00,
                    ' precoDE is 50.00 and precoPOR is 45.00.
                    wn_preconovo = Math.Round(wn_precoatual * (1 - (stPromocao.descontoP / 100)), 2)
                    wn_preconovo = Math.Round(wn_precoatual - wn_preconovo, 2)

                    stPromocao.precoDE = wn_precoatual
                    stPromocao.descontoR = wn_preconovo
                    stPromocao.precoPOR = Math.Round(wn_precoatual - wn_preconovo, 2)

            End Select
        End If

        Return True

    End Function


    ''' <summary>
    ''' Applies the store's automatic voucher percentage the same way. Example: 80.00 at 5 gives a
    ''' discount of 4.00 and precoPOR 76.00. It always returns True.
    ''' </summary>
    Function verificar_desconto_automativo_valemercadoria(wn_precoatual As Single) As Boolean

        Dim wn_preconovo As Single

        stPromocao.precoDE = Math.Round(wn_precoatual, 2)
        stPromocao.precoPOR = Math.Round(wn_precoatual, 2)
        stPromocao.descontoR = 0


        wn_preconovo = 0

        wn_preconovo = Math.Round(wn_precoatual * (1 - (stLoja.DescontoValeAutomatico / 100)), 2)
        wn_preconovo = Math.Round(wn_precoatual - wn_preconovo, 2)

        stPromocao.precoDE = wn_precoatual
        stPromocao.descontoR = wn_preconovo
        stPromocao.precoPOR = Math.Round(wn_precoatual - wn_preconovo, 2)

        Return True
    End Function


    ''' <summary>
    ''' The order total at list price (qtd × preco), rounded to two decimals. Negative return lines
    ''' reduce it.
    ''' </summary>
    Public Function total_pedido_sem_desconto() As Single

        Dim wn_total As Single = 0

        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1

            With DsVenda.pedidovenda.Rows.Item(i)
                wn_total = wn_total + .Item("qtd") * .Item("preco")
            End With

        Next

        wn_total = Math.Round(wn_total, 2)

        Return wn_total

    End Function


    ''' <summary>
    ''' The order total at the selling price after discounts (qtd × precovenda), rounded to two
    ''' decimals.
    ''' </summary>
    Public Function total_pedido() As Single

        Dim wn_total As Single = 0

        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1

            With DsVenda.pedidovenda.Rows.Item(i)
                wn_total = wn_total + .Item("qtd") * .Item("precovenda")
            End With

        Next

        wn_total = Math.Round(wn_total, 2)

        Return wn_total

    End Function


    ''' <summary>
    ''' True as soon as any line has a negative quantity, which is how exchange lines are stored.
    ''' </summary>
    Public Function verifica_se_tem_entrada() As Boolean

        Dim wl_temEntrada As Boolean = False

        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1

            With DsVenda.pedidovenda.Rows.Item(i)
                If .Item("qtd") < 0 Then
                    wl_temEntrada = True
                    Exit For
                End If
            End With

        Next

        Return wl_temEntrada

    End Function


    ''' <summary>
    ''' Runs the full add flow from the pickers and always returns True. The outcome is shown
    ''' through messages and the cleared input fields.
    ''' </summary>
    Public Function botao_buscar_produto() As Boolean

        ' In gift mode the quantity is checked before any dialog opens.
        If wl_produtobrinde Then
            If spQtd.Value <> 1 Then
                Rotinas.mensagem("Atenção!", "Quantidade para brinde deve ser 1.")
                Return False
            End If
        End If

        stModelo.confirma = False
        stModelo.somentelistagem = False

        frmModelos.ShowDialog()

        If stModelo.confirma Then
            wl_confirma = False
            ' wl_confirma is reset so only a confirmation from this colour/size dialog lets the
            ' add proceed. wc_nomeform carries this form's name into the dialog.
            wc_nomeform = Me.Name

            frmSelecionarCorTamanho.ShowDialog()

            If wl_confirma Then

                Dim wn_indicenovoitem As Integer = 0
                Dim wl_brindeincluido As Boolean = False

                If wl_produtobrinde Then

                    wl_brindeincluido = consulta_brinde_produto("", stPedidoCliente.codigoproduto, Convert.ToInt32(spQtd.Value))

                    If wl_brindeincluido Then
                        txtProduto.Text = ""
                        spQtd.Value = 1

                        chkCompletar.Checked = Rotinas.marca_box_produto()

                        ' Gift mode lasts for one item only: it is switched off and the field
                        ' colours are restored after a successful gift.
                        wl_produtobrinde = False
                        txtProduto.BackColor = Color.White
                        txtProduto.ForeColor = Color.Black

                        txtProduto.Focus()
                    End If

                Else

                    ' The wholesale price is used only when the store enables it and the wholesale
                    ' checkbox is ticked.
                    If stLoja.atacado_usar And chkAtacado.Checked Then
                        wn_indicenovoitem = consulta_modelo_produto_atacado("", stPedidoCliente.codigoproduto, Convert.ToInt32(spQtd.Value))
                    Else
                        wn_indicenovoitem = consulta_modelo_produto("", stPedidoCliente.codigoproduto, Convert.ToInt32(spQtd.Value), False)
                    End If

                    ' Turns the add routines' return codes into messages. Any positive product
                    ' code clears the input fields for the next item.
                    Select Case wn_indicenovoitem

                        Case -2
                            Rotinas.mensagem("Atenção!", "Erro ao acessar arquivo.")

                        Case -1
                            Rotinas.mensagem("Atenção!", "Produto não cadastrado.")

                        Case 0
                            Rotinas.mensagem("Atenção!", "Produto sem preço não pode ser vendido.")

                        Case -3
                            ' Nothing was added and the message was already shown.


                        Case Else

                            txtProduto.Text = ""
                            spQtd.Value = 1

                            chkCompletar.Checked = Rotinas.marca_box_produto()

                            txtProduto.Focus()

                    End Select

                End If
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Opens the customer registration. When the customer field holds a valid CPF, it pre-fills a
    ''' person (codpessoa 1) with that CPF, and otherwise it passes the current selection.
    ''' </summary>
    Private Sub cmdCadastroCliente_Click(sender As Object, e As EventArgs) Handles cmdCadastroCliente.Click

        Dim wc_cpfvalido As String = ""

        wc_cpfvalido = verifica_se_cpf_valido(txtCliente.Text)

        If wc_cpfvalido <> "" Then
            stCliente.codpessoa = 1
            stCliente.cpf = wc_cpfvalido
            stCliente.cnpj = ""
        Else
            stCliente.codpessoa = Me.wn_codpessoaescolhido
            stCliente.cpf = Me.wc_cpfescolhido
            stCliente.cnpj = Me.wc_cnpjescolhido
        End If

        stCliente.exibirseleciona = True
        stCliente.confirma = False
        stCliente.codigo = 0
        stCliente.clientesacola = False


        frmCadastroCliente.ShowDialog()


        ' The chosen customer is copied back only when the dialog confirms.
        If stCliente.confirma Then


            Me.wn_codpessoaescolhido = stCliente.codpessoa
            Me.wc_nomeescolhido = stCliente.nome
            Me.wc_cpfescolhido = stCliente.cpf
            Me.wc_cnpjescolhido = stCliente.cnpj
            Me.wn_codigoclienteescolhido = stCliente.codigo

            ' The field is overwritten with the first 20 characters of the name's first block only
            ' when it is empty or starts with a digit, so a name typed there is kept.
            If Trim(txtCliente.Text) = "" Then
                txtCliente.Text = Mid(Rotinas.bloco_da_linha(stCliente.nome, 1), 1, 20)
            Else
                If Rotinas.my_isnumeric(Mid(txtCliente.Text, 1, 1)) Then
                    txtCliente.Text = Mid(Rotinas.bloco_da_linha(stCliente.nome, 1), 1, 20)
                End If
            End If


            ' The header shows the CPF for codpessoa 1 and the CNPJ otherwise. Header button 0 is
            ' shown so the link can be undone.
            fraNomeCliente.Text = "Cliente (" & IIf(Me.wn_codpessoaescolhido = 1, Me.wc_cpfescolhido, Me.wc_cnpjescolhido) & ")"
            fraNomeCliente.CustomHeaderButtons.Item(0).Properties.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' After confirmation, resets the customer link to a person (codpessoa 1) with customer code 0,
    ''' and hides the unlink button.
    ''' </summary>
    Private Sub fraNomeCliente_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraNomeCliente.CustomButtonClick

        If Not Rotinas.confirma("Cliente", "Pode desfazer o vinculo com cliente " & Me.wc_nomeescolhido & " ?") Then
            Exit Sub
        End If


        Me.wn_codpessoaescolhido = 1
        Me.wc_nomeescolhido = ""
        Me.wc_cpfescolhido = ""
        Me.wc_cnpjescolhido = ""
        Me.wn_codigoclienteescolhido = 0

        fraNomeCliente.Text = "Cliente"
        fraNomeCliente.CustomHeaderButtons.Item(0).Properties.Visible = False

    End Sub

    ''' <summary>
    ''' Same flow as botao_buscar_produto, but it uses the picker for products without a price and
    ''' calls consulta_modelo_produto with True. It always returns True.
    ''' </summary>
    Public Function botao_buscar_produto_sem_preco() As Boolean

        stModelo.confirma = False

        frmModelosSemPreco.ShowDialog()

        If stModelo.confirma Then
            wl_confirma = False
            wc_nomeform = Me.Name

            frmSelecionarCorTamanho.ShowDialog()

            If wl_confirma Then

                Dim wn_indicenovoitem As Integer = 0
                Dim wl_novaquantidade As Boolean = False

                wn_indicenovoitem = consulta_modelo_produto("", stPedidoCliente.codigoproduto, Convert.ToInt32(spQtd.Value), True)

                Select Case wn_indicenovoitem

                    Case -2
                        Rotinas.mensagem("Atenção!", "Erro ao acessar arquivo.")

                    Case -1
                        Rotinas.mensagem("Atenção!", "Produto não cadastrado.")

                    Case 0
                        Rotinas.mensagem("Atenção!", "Produto sem preço não pode ser vendido.")


                    Case Else

                        txtProduto.Text = ""
                        spQtd.Value = 1

                        chkCompletar.Checked = Rotinas.marca_box_produto()

                        txtProduto.Focus()

                End Select
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Runs four checks in order and stops at the first one that fails. It then passes the current
    ''' customer to the inter-store order dialog through stCliente and clears stMarketplace.
    ''' </summary>
    Private Sub cmdRecebaCasa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRecebaCasa.ItemClick

        If Not consiste_campos_recebaemcasa() Then
            Exit Sub
        End If

        If Not verificar_possibilidade_atendimento() Then
            Exit Sub
        End If

        If Not consitencias_valor_frete() Then
            Exit Sub
        End If

        If Not chamada_formularios.verifica_acesso_botao(30, 10, 80) Then
            Exit Sub
        End If

        stCliente.codpessoa = wn_codpessoaescolhido
        stCliente.cpf = wc_cpfescolhido
        stCliente.cnpj = wc_cnpjescolhido
        stCliente.confirma = False
        stCliente.codigo = wn_codigoclienteescolhido
        stCliente.clientesacola = False

        stMarketplace.confirma = False
        stMarketplace.codigopedido = 0

        frmPedidosEntreLojas_Cliente.ShowDialog()

        ' On confirmation the customer chosen in the dialog replaces the form's customer, and the
        ' order is saved under the code the dialog returned.
        If stMarketplace.confirma Then
            Me.wn_codpessoaescolhido = stCliente.codpessoa
            Me.wc_nomeescolhido = stCliente.nome
            Me.wc_cpfescolhido = stCliente.cpf
            Me.wc_cnpjescolhido = stCliente.cnpj
            Me.wn_codigoclienteescolhido = stCliente.codigo

            txtCliente.Text = Mid(Rotinas.bloco_da_linha(stCliente.nome, 1), 1, 20)

            fraNomeCliente.Text = "Cliente (" & IIf(Me.wn_codpessoaescolhido = 1, Me.wc_cpfescolhido, Me.wc_cnpjescolhido) & ")"
            fraNomeCliente.CustomHeaderButtons.Item(0).Properties.Visible = True

            ' The queue bar is refreshed only when the save succeeds.
            If salvar_pedido(stMarketplace.codigopedido) Then
                acerta_barra_fila()
            End If


        End If


    End Sub

End Class
End Namespace
