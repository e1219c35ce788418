' Loads a saved sales order into the sale-closing form and then drives payment collection until
' the balance is settled. carrega_pedido reads the order header, items and salesperson and rejects
' orders that are not open, are merchandise vouchers, are exchanges from an earlier day, or are
' tied to another NFC-e issuer. It then fills the customer labels, the totals and the
' DsVenda.pedidovenda cart. The handlers share form-level state: wn_saldo, tbPedidoCabec and
' wl_avisosaidacomnfeemitida are set while loading and read later by receber_valores, cmdCalcular,
' cmdTroco and the exit and new-sale buttons. The expected order is load first, then payments,
' then fechar_venda once the balance reaches zero.
Imports DevExpress
Imports DevExpress.XtraEditors

Namespace DalreNix
Partial Public Class frmFecharVenda
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when every check passes and the cart is filled. Each failure path closes
    ''' the waiting screen before returning False, and most of them also clear and refocus
    ''' txtPedido. The parameter is reassigned from the header's codigo, so items are loaded by the
    ''' code that the header lookup returned.
    ''' </summary>
    Public Function carrega_pedido(ByVal wn_codigopedido As Integer) As Boolean

        Dim wn_cont As Integer

        ' Clearing first keeps a failed lookup from leaving the previous order's rows on screen.
        ' The three tables are then replaced by the objects that the loader functions return.
        tbPedidoCabec.Rows.Clear()
        tbPedidoItem.Rows.Clear()
        tbVendedor.Rows.Clear()

        Try
            exibir_aguardando()


            tbPedidoCabec = carrega_pedido_venda_avancado(wn_codigopedido)

            ' The header lookup may return no rows. Without this guard, Rows(0) would throw before
            ' the not-found message below could be shown.
            If tbPedidoCabec.Rows.Count <> 0 Then
                wn_codigopedido = tbPedidoCabec.Rows(0).Item("codigo")
            End If

            tbPedidoItem = itens_pedido_completo(wn_codigopedido)

            If tbPedidoCabec.Rows.Count <> 0 Then
                tbVendedor = carrega_cadastro_padrao_int("vendedor", "codigo", tbPedidoCabec.Rows(0).Item("cod_vendedor"), "", "")
            Else
                ' When there is no header, the salesperson lookup still runs with code 0, so
                ' tbVendedor is always assigned before the emptiness check.
                tbVendedor = carrega_cadastro_padrao_int("vendedor", "codigo", 0, "", "")
            End If


            ' Or evaluates all three tb_Vazia checks. Any one of them reports a local-table
            ' failure, and this check comes before the not-found test.
            If tb_Vazia(tbPedidoCabec) Or tb_Vazia(tbPedidoItem) Or tb_Vazia(tbVendedor) Then
                fechar_aguardando()
                erro_comum("Pedido: " & wn_codigopedido & ". Não foi possível carregar tabelas locais.")
                carrega_pedido = False
                Exit Function
            End If

            If tbPedidoCabec.Rows.Count = 0 Then
                fechar_aguardando()
                mensagem("Atenção!", "Pedido não localizado.")
                txtPedido.Text = ""
                txtPedido.Focus()
                carrega_pedido = False
                Exit Function
            Else
                With tbPedidoCabec.Rows(0)
                    ' Only status 1 passes, which the message treats as the open state. Any other
                    ' value rejects the order.
                    If .Item("cod_status") <> 1 Then
                        fechar_aguardando()
                        mensagem("Atenção!", "Pedido não está em aberto.")
                        txtPedido.Text = ""
                        txtPedido.Focus()
                        carrega_pedido = False
                        Exit Function
                    End If

                    If .Item("valemercadoria") = True Then
                        fechar_aguardando()
                        mensagem("Atenção!", "Utilize a rotina específica para Efetivar Vale Mercadoria.")
                        txtPedido.Text = ""
                        txtPedido.Focus()
                        carrega_pedido = False
                        Exit Function
                    End If


                    'agora faz as validações
                    If pedido_tem_troca(tbPedidoItem) Then
                        ' Applies only when pedido_tem_troca finds an exchange among the items.
                        ' The header date must equal Today, or the order is rejected.
                        If .Item("data") <> Today Then
                            fechar_aguardando()
                            mensagem("Atenção!", "Pedidos de Troca só podem ser fechados no dia da emissão.")
                            txtPedido.Text = ""
                            txtPedido.Focus()
                            carrega_pedido = False
                            Exit Function
                        End If
                    End If

                    If stNFCe.NFCeDetalhada Then
                        ' Runs only when NFCeDetalhada is set. A DBNull nfce_emissorerro skips the
                        ' test. When it holds a CNPJ different from the station's stNFCe.cnpj, the
                        ' station linked to that CNPJ is looked up and named in the message.
                        ' Unlike the other rejections, txtPedido is left as typed here.
                        If Not IsDBNull(tbPedidoCabec.Rows(0).Item("nfce_emissorerro")) Then
                            If tbPedidoCabec.Rows(0).Item("nfce_emissorerro") <> stNFCe.cnpj Then
                                Dim wc_caixaestacao As String
                                wc_caixaestacao = retorna_caixaestacao_pelo_cnpj(tbPedidoCabec.Rows(0).Item("nfce_emissorerro"))
                                fechar_aguardando()
                                mensagem("Atenção!", "CNPJ Emissor da NFC-e vinculada a esse pedido não é o configurado para o caixa. A operação deve ser realiza no caixa: " & wc_caixaestacao & ".")
                                carrega_pedido = False
                                Exit Function
                            End If
                        End If
                    End If


                    ' Reset before the test so a previous order's freight is not carried over. A
                    ' nonzero value makes incluir_frete_item_pedido add the freight after the
                    ' products.
                    wn_valorfretepedidointerno = 0
                    ' A nonzero cod_pedidomp takes the home-delivery path. If
                    ' carregar_frete_pedido_interno returns False, the whole load is abandoned.
                    If .Item("cod_pedidomp") <> 0 Then
                        'a nfce é gerada igual como se fosse um pedido normal
                        'porém, tem um item tipo SERVIÇO, e tem que fazer a validação das formas de pagto
                        'para não deixar acrescentar itens diferentes das parcelas que foram geradas e foi
                        'defino logo no pedido
                        If carregar_frete_pedido_interno() Then 'pega o valor do frete e guarda na var
                        Else
                            fechar_aguardando()
                            carrega_pedido = False
                            Exit Function
                        End If
                        lblPedidoEntregaEmCasa.Visible = True
                        'não permitir entrar a forma da tela ST, porque senão ele vende como se fosse PRODUTD, 
                        'perde a info do serviço. e só permitir vender em CAIXA, CRED, DEB e CHEQ
                        fraCliente.CustomHeaderButtons(0).Properties.Visible = False
                        ' These hidden states are recomputed from cod_pedidomp further down, so
                        ' both checks must agree.
                        fraCliente.CustomHeaderButtons(1).Properties.Visible = False
                        ' Edit stays disabled for these orders once the order loads.
                        cmdEditarPedido.Enabled = False
                    Else
                        cmdEditarPedido.Enabled = True
                    End If


                    ' Cleared so that only an NFe issued during this load marks the order. The
                    ' exit and new-sale handlers read this flag to call apagar_nfe_acertar_pedido.
                    wl_avisosaidacomnfeemitida = False
                    ' The waiting screen is closed first because emissao_nfe_troca can open
                    ' frmEmitirNFE modally. This runs before the header fields are copied to the
                    ' labels below, so a customer changed in that dialog is the one displayed.
                    If stLoja.ClienteTroca = 4 Then
                        'só emite a saida no fechamento, para deixar tudo pronto, já tirar da conta do cliente
                        'e depois é só emitir a entrada direto
                        fechar_aguardando()
                        If Not emissao_nfe_troca(wn_codigopedido) Then
                            carrega_pedido = False
                            Exit Function
                        End If

                    End If


                    ' After a successful load the order number and order search are locked, and
                    ' closing and new sale are enabled; editing only for orders without home delivery.
                    txtPedido.Enabled = False
                    fraVendedor.CustomHeaderButtons(0).Properties.Enabled = False
                    cmdPedido.Enabled = False
                    cmdIniciarVenda.Enabled = True
                    cmdEditarPedido.Enabled = (.Item("cod_pedidomp") = 0)
                    tilFechamento.Enabled = True
                    GroupControl2.Enabled = True

                    ' tbVendedor is known to have a row here, because the tb_Vazia check above
                    ' already returned on an empty table.
                    lblVendedor.Text = tbVendedor.Rows(0).Item("descricao")
                End With

                With tbPedidoCabec.Rows(0)

                    txtPedido.Text = .Item("codigo")
                    ' Example: vltotal 150 sets wn_saldo, wn_valorinicial and
                    ' wn_valorinicialpedido1 to 150, and second-order value and amount paid to 0.
                    ' The labels then show total 150.00, paid 0.00 and balance 150.00. The "Valor
                    ' Inicial" label is only written if it is still empty.
                    wn_saldo = .Item("vltotal")
                    wn_valorinicial = wn_saldo
                    wn_valorinicialpedido1 = wn_saldo
                    wn_valorinicialpedido2 = 0
                    wn_valorpago = 0
                    calcular_saldo(wn_valorinicial)
                    exibir_label_totais(wn_valorinicial, wn_valorpago)
                    lblCliente.Text = Trim(.Item("cliente"))


                    ' Records whether the order arrived with a discount, before any payment-method
                    ' discount is applied in this form.
                    If .Item("vldesconto") <> 0 Then
                        wl_pedidooriginaltemdesconto = True
                    Else
                        wl_pedidooriginaltemdesconto = False
                    End If

                    ' A customer code of 0 means an unregistered customer. Person type defaults to
                    ' 1 with empty name and documents, and the second header button stays hidden.
                    ' Both customer buttons stay hidden for home-delivery orders (cod_pedidomp).
                    If .Item("codigocliente") = 0 Then
                        lblNomeCliente.Text = "CLIENTE NÃO CADASTRADO"
                        wn_codpessoaescolhido = 1
                        wc_nomeescolhido = ""
                        wc_cpfescolhido = ""
                        wc_cnpjescolhido = ""
                        wn_codigoclienteescolhido = 0
                        fraCliente.CustomHeaderButtons(0).Properties.Visible = (.Item("cod_pedidomp") = 0)
                        fraCliente.CustomHeaderButtons(1).Properties.Visible = False
                    Else
                        lblNomeCliente.Text = Trim(.Item("nome"))

                        ' Person type 1 reads cpf. Any other value is treated as type 2 and reads
                        ' cnpj.
                        If .Item("codpessoa") = 1 Then
                            lblCPF.Text = .Item("cpf")
                            wn_codpessoaescolhido = 1
                            wc_cpfescolhido = .Item("CPF")
                            wc_cnpjescolhido = ""
                        Else
                            lblCPF.Text = .Item("cnpj")
                            wn_codpessoaescolhido = 2
                            wc_cpfescolhido = ""
                            wc_cnpjescolhido = .Item("CNPJ")
                        End If

                        wc_nomeescolhido = .Item("nome")
                        wn_codigoclienteescolhido = .Item("codigocliente")

                        fraCliente.CustomHeaderButtons(0).Properties.Visible = (.Item("cod_pedidomp") = 0)
                        fraCliente.CustomHeaderButtons(1).Properties.Visible = (.Item("cod_pedidomp") = 0)
                    End If
                End With


                'ja está colocando os as informações para o DataSet pedidovenda por que lá ja faz muitas validações,
                'tipo, se o produto ja está no carrinho, etc.
                Dim wc_descricao As String
                wc_descricao = ""

                ' The cart is rebuilt from scratch. Each iteration appends a row and fills the
                ' last row, so the cart keeps the item order of tbPedidoItem.
                DsVenda.pedidovenda.Rows.Clear()

                For wn_cont = 0 To tbPedidoItem.Rows.Count - 1
                    DsVenda.pedidovenda.Rows.Add()

                    With DsVenda.pedidovenda.Rows(DsVenda.pedidovenda.Rows.Count - 1)
                        .Item("cod_produto") = tbPedidoItem.Rows(wn_cont).Item("cod_produto")
                        .Item("codigo") = tbPedidoItem.Rows(wn_cont).Item("codbarras")

                        ' Example: brand "A", model "B" and prefix " P " give "P A" on one line
                        ' and "B" on the next. A DBNull or blank prefix leaves just brand,
                        ' newline, model.
                        wc_descricao = tbPedidoItem.Rows(wn_cont).Item("descricao_marca") & vbNewLine & tbPedidoItem.Rows(wn_cont).Item("descricao_modelo")

                        If IsDBNull(tbPedidoItem.Rows(wn_cont).Item("prefixo")) = False Then
                            If Trim(tbPedidoItem.Rows(wn_cont).Item("prefixo")) <> "" Then
                                wc_descricao = Trim(tbPedidoItem.Rows(wn_cont).Item("prefixo")) & " " & wc_descricao
                            End If
                        End If

                        .Item("descricao") = wc_descricao
                        .Item("descricao_marca") = tbPedidoItem.Rows(wn_cont).Item("descricao_marca")
                        .Item("descricao_modelo") = tbPedidoItem.Rows(wn_cont).Item("descricao_modelo")
                        .Item("cod_modelo") = tbPedidoItem.Rows(wn_cont).Item("cod_modelo")

                        .Item("cortamanho") = tbPedidoItem.Rows(wn_cont).Item("cor_aux") & vbNewLine & tbPedidoItem.Rows(wn_cont).Item("descricao_tamanho")
                        .Item("qtd") = tbPedidoItem.Rows(wn_cont).Item("qtde")
                        .Item("preco") = tbPedidoItem.Rows(wn_cont).Item("precopadrao")
                        ' The current and original price and discount fields start equal, each
                        ' copied from the same item column.
                        .Item("precovenda") = tbPedidoItem.Rows(wn_cont).Item("precoliquido")
                        .Item("precovendaoriginal") = tbPedidoItem.Rows(wn_cont).Item("precoliquido")
                        .Item("desconto") = tbPedidoItem.Rows(wn_cont).Item("desconto_v")
                        .Item("descontooriginal") = tbPedidoItem.Rows(wn_cont).Item("desconto_v")
                        .Item("chavebanca") = tbPedidoItem.Rows(wn_cont).Item("chavebanca")
                        .Item("operacao") = tbPedidoItem.Rows(wn_cont).Item("operacao")

                        .Item("cod_marca") = tbPedidoItem.Rows(wn_cont).Item("cod_marca")
                        .Item("cod_categoria") = tbPedidoItem.Rows(wn_cont).Item("cod_categoria")


                    End With

                Next

                If wn_valorfretepedidointerno <> 0 Then
                    incluir_frete_item_pedido()
                End If

                ' Cashback is shown only for a registered customer. Code 0 is the unregistered
                ' case set above.
                If tbPedidoCabec.Rows(0).Item("codigocliente") <> 0 Then
                    exibir_cashback(tbPedidoCabec.Rows(0).Item("codigocliente"))
                End If


                fechar_aguardando()
                carrega_pedido = True

            End If

        Catch ex As Exception
            ' Any exception closes the waiting screen, shows its message and returns False. Tables
            ' and the cart may be left partly filled.
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_pedido = False
        End Try

    End Function


    ''' <summary>
    ''' Returns True without issuing anything when sat_chaveacesstroca is "" or "SEMCUPOM", or when
    ''' nfe_entradaemitida is already True. Otherwise it returns the dialog's confirmation. It reads
    ''' tbPedidoCabec.Rows(0), so the header must already be loaded.
    ''' </summary>
    Public Function emissao_nfe_troca(ByVal wn_codigopedido As Integer) As Boolean

        'primeiro verifica se é troca por cartao ou cashback
        If tbPedidoCabec.Rows(0).Item("sat_chaveacesstroca") = "" Then
            'é troca por dinheiro
            Return True
        End If


        'No caso de troca por dinheiro, não gerar a nota de entrada até que o cliente passe anexo a nota referente a sua troca.
        '(25/11/2022)
        If tbPedidoCabec.Rows(0).Item("sat_chaveacesstroca") = "SEMCUPOM" Then
            'é troca por dinheiro
            Return True
        End If


        If tbPedidoCabec.Rows(0).Item("nfe_entradaemitida") = True Then
            Return True
        End If

        'se for troca, deve ja emitir a nota já no fechamento do pedido, fica mais organizado
        'já passa os produtos, e todo o controle vai ser feito pela nota
        'ja colocar o cliente do pedido
        With tbPedidoCabec.Rows(0)
            ' Copies the order's customer into stCliente, which acts as the dialog's input and
            ' also as its result.
            stCliente.codpessoa = .Item("codpessoa")
            stCliente.cpf = .Item("cpf")
            stCliente.cnpj = .Item("cnpj")
            stCliente.codigo = .Item("codigocliente")
        End With

        stNFE.tiponfe = 1 'ENTRADA, PARA DAR CONTROLE AO ESTOQUE
        stNFE.textocheck = "Confirmo a entrada dos produtos para troca"
        ' confirma starts False, so closing the dialog without confirming makes this function
        ' return False and aborts carrega_pedido.
        stNFE.confirma = False
        stNFE.origem = wn_codigopedido
        stNFE.codigonfegerada = 0
        stNFE.chaveacessotroca = tbPedidoCabec.Rows(0).Item("sat_chaveacesstroca")

        ' Modal call. Its results come back only through stNFE and stCliente.
        frmEmitirNFE.ShowDialog()

        If stNFE.confirma Then
            'alterar na tabela local para ir no cadastro legal depois ser atualizado na retaguardao

            With tbPedidoCabec.Rows(0)
                ' The dialog may have changed the customer, so its values are written back into
                ' the header row. AcceptChanges marks the row unchanged, and carrega_pedido then
                ' displays these values.
                .Item("codigocliente") = stCliente.codigo
                .Item("nome") = stCliente.nome
                .Item("codpessoa") = stCliente.codpessoa
                .Item("cpf") = stCliente.cpf
                .Item("cnpj") = stCliente.cnpj
            End With

            tbPedidoCabec.AcceptChanges()

            ' Marks that an NFe now exists for this order, so leaving or starting a new sale
            ' triggers apagar_nfe_acertar_pedido.
            wl_avisosaidacomnfeemitida = True

            exibir_cashback(stCliente.codigo)

        End If

        Return stNFE.confirma

    End Function


    ''' <summary>
    ''' Writes the "Valor Inicial" label only when it is empty or wl_obrigatorio is True, so it
    ''' keeps the first amount shown until something forces a refresh. The balance is bruto minus
    ''' pago; for example, 200 and 50 give 150.00. Always returns True.
    ''' </summary>
    Public Function exibir_label_totais(ByVal wn_bruto As Single, ByVal wn_pago As Single, Optional ByVal wl_obrigatorio As Boolean = False) As Boolean
        If wl_obrigatorio = True Then
            lblInicial.Text = "Valor Inicial R$ " & Format(wn_bruto, "n2")
        Else
            If lblInicial.Text = "" Then
                lblInicial.Text = "Valor Inicial R$ " & Format(wn_bruto, "n2")
            End If
        End If
        lblTotalBruto.Text = "R$ " & Format(wn_bruto, "n2")
        lblValorPago.Text = "R$ " & Format(wn_pago, "n2")
        lblSaldoPagar.Text = "R$ " & Format(wn_bruto - wn_pago, "n2")
        Return True
    End Function

    ''' <summary>
    ''' The payment warnings are informational and appear before the confirmation. After confirming,
    ''' the handler tries to reverse a validated cashback or coupon, undoes an exchange NFe,
    ''' finalizes ACBr and disposes the form, in that order.
    ''' </summary>
    Private Sub cmdSair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick

        If DsVenda.pedidovenda.Rows.Count > 0 Then
            If verifica_se_tem_forma_identficada("VP") = True Or verifica_se_tem_forma_identficada("VT") = True Then
                mensagem("Atenção!", "Foi utilizado Vale nesta venda. Entre em contato com a Retaguarda para cancelar a utilização.")
            End If

            If verifica_se_tem_forma_identficada("AD") = True Then
                mensagem("Atenção!", "Foi utilizado crédito de Análise de Defeito. Entre em contato com a Retaguarda para cancelar a utilização.")
            End If

            If verifica_se_tem_forma_identficada("CI") = True Then
                mensagem("Atenção!", "Foi utilizado Crediário. Entre em contato com a Retaguarda para cancelar o contrato.")
            End If
        End If

        If Not confirma("Sair", "Deseja sair sem salvar ?") Then
            Exit Sub
        End If

        If wl_cashbackcupomvalidado = True Then
            ' A False result means no automatic reversal happened. wn_tipocashcupomescolhido 1
            ' gets the cashback message, and any other value gets the coupon message.
            If estornar_validacao_cashback_cupom() = False Then
                'nao foi passado nenhuma NSU, então, estornar manualmente
                If wn_tipocashcupomescolhido = 1 Then
                    'cashback
                    mensagem("Atenção!", "Cashback foi utilizado. Entre em contato com a Retaguarda para cancelar a utilização.")
                Else
                    'cupom de desconto
                    mensagem("Atenção!", "Cupom de Desconto foi utilizado. Entre em contato com a Retaguarda para cancelar a utilização.")
                End If

            End If
        End If

        If wl_avisosaidacomnfeemitida = True Then
            apagar_nfe_acertar_pedido()
        End If


        ' ACBr is finalized before Dispose so the library is shut down while the form still
        ' exists.
        ACBr_Funcoes.ACBr_Finalizar("on", stNFCe.exibirmensagens)

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Linear scan of DsCaixa.pagto_venda that stops at the first row whose IDpagto equals wc_id.
    ''' An empty table gives False. The callers use the IDs that their messages tie to vouchers,
    ''' defect-analysis credit and store credit.
    ''' </summary>
    Public Function verifica_se_tem_forma_identficada(ByVal wc_id As String) As Boolean

        Dim wn_cont As Integer
        Dim wl_retorno As Boolean = False

        For wn_cont = 0 To DsCaixa.pagto_venda.Rows.Count - 1
            With DsCaixa.pagto_venda.Rows(wn_cont)
                If .Item("IDpagto") = wc_id Then
                    wl_retorno = True
                    Exit For
                End If
            End With
        Next

        Return wl_retorno

    End Function

    Private Sub cmdReceber_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReceber.ItemClick
        ' 0 tells receber_valores to offer the full current balance.
        receber_valores(0)
    End Sub

    Private Sub cmdCalcular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCalcular.ItemClick

        ' Payment-method discounts are refused if cashback, a percentage coupon or a value coupon
        ' is already in use. Each check exits before the dialog opens.
        If wl_cashbackutilizado = True Then
            mensagem("Atenção!", "Desconto por forma de pagamento não pode ser usando junto com Cashback.")
            Exit Sub
        End If

        If wl_cupomutilizado = True Then
            mensagem("Atenção!", "Desconto por forma de pagamento não pode ser usando junto com Cupom de Desconto.")
            Exit Sub
        End If

        If wl_cupomutilizadoreais = True Then
            mensagem("Atenção!", "Desconto por forma de pagamento não pode ser usando junto com Cupom de Desconto.")
            Exit Sub
        End If

        Dim wn_cont As Integer
        Dim wl_tem As Boolean = False

        ' Requires at least one row in tbVendaPagto with a nonzero descontoforma. An empty table
        ' also leads to the message below.
        For wn_cont = 0 To tbVendaPagto.Rows.Count - 1
            With tbVendaPagto.Rows(wn_cont)
                If .Item("descontoforma") <> 0 Then
                    wl_tem = True
                    Exit For
                End If
            End With
        Next

        If Not wl_tem Then
            mensagem("Atenção!", "Não existem formas de pagamento com desconto.")
            Exit Sub
        End If


        ' For this one registration code, the discount is allowed only when verificar_so_confeccao
        ' returns True.
        If wn_registrocliente = 2050870 Then
            If Not verificar_so_confeccao() Then
                mensagem("Atenção!", "Desconto válido apenas para CONFECÇÃO.")
                Exit Sub
            End If
        End If

        stEscolherForma.confirma = False
        stEscolherForma.valordiferenteinformado = 0
        'POR ENQUANTO NÃO VAI DEIXAR MEXER NO DESCONTO DO CAIXA RAPIDO
        frmCalcularPagamento.ShowDialog()

        If Not stEscolherForma.confirma Then
            Exit Sub
        End If

        ' A zero amount means the dialog's chosen payment is added directly. Otherwise the payment
        ' dialog opens preset with the amount the user entered.
        If stEscolherForma.valordiferenteinformado = 0 Then
            incluir_forma()
        Else
            receber_valores(stEscolherForma.valordiferenteinformado)
        End If

    End Sub

    Private Sub cmdTroco_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTroco.ItemClick
        ' The troco dialog receives the balance through stEscolherForma rather than as an
        ' argument.
        stEscolherForma.valorsaldo = wn_saldo
        frmTroco.ShowDialog()
    End Sub

    Private Sub cmdIniciarVenda_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIniciarVenda.ItemClick


        ' Confirmation is asked only when the cart has rows, so an empty form starts a new sale at
        ' once.
        If DsVenda.pedidovenda.Rows.Count > 0 Then
            If verifica_se_tem_forma_identficada("VP") = True Or verifica_se_tem_forma_identficada("VT") = True Then
                mensagem("Atenção!", "Foi utilizado Vale nesta venda. Entre em contato com a Retaguarda para cancelar a utilização.")
            End If

            If verifica_se_tem_forma_identficada("AD") = True Then
                mensagem("Atenção!", "Foi utilizado crédito de Análise de Defeito. Entre em contato com a Retaguarda para cancelar a utilização.")
            End If

            If verifica_se_tem_forma_identficada("CI") = True Then
                mensagem("Atenção!", "Foi utilizado Crediário. Entre em contato com a Retaguarda para cancelar o contrato.")
            End If

            If Not confirma("Inciar", "Pode iniciar nova venda ?") Then
                Exit Sub
            End If
        End If

        If wl_avisosaidacomnfeemitida = True Then
            apagar_nfe_acertar_pedido()
        End If
        ' Cleared after the NFe undo so a later exit does not repeat it.
        wl_avisosaidacomnfeemitida = False


        iniciar_venda()
    End Sub


    ''' <summary>
    ''' Editing is refused for two-order closings and once any payment row exists. After a confirmed
    ''' edit, customer data is cleared and the same order is reloaded. exibir_label_totais is then
    ''' called with True, because otherwise it keeps the old initial value.
    ''' </summary>
    Private Sub cmdEditarPedido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarPedido.ItemClick

        'editar pedido
        'abrir a rotina de consulta e editar pedido
        If stPedidoCliente.fechamento2pedidos = True Then
            mensagem("Atenção!", "Edição do pedido deve ser feita pela rotina Consulta Pedidos, para caso de fechamento de 2 pedidos.")
            Exit Sub
        End If

        If DsCaixa.pagto_venda.Rows.Count <> 0 Then
            mensagem("Atenção!", "Pedido só pode ser alterado antes do recebimento de valores.")
            Exit Sub
        End If

        Dim wn_codigo As Integer
        wn_codigo = tbPedidoCabec.Rows(0).Item("codigo")
        stPedidoCliente.vendasempedidodireto = False
        stPedidoCliente.numero = wn_codigo
        stPedidoCliente.confirma = False
        stPedidoCliente.valemercadoria = False
        stPedidoCliente.apenasvisualizar = False


        frmPedidoCliente.ShowDialog()

        If stPedidoCliente.confirma Then
            'se clicou em confirmar, ja foi confirmado que o cliente é o mesmo
            limpar_dados_cliente()
            carrega_pedido(wn_codigo)

            exibir_label_totais(wn_valorinicial, wn_valorpago, True)

        End If

    End Sub

    ''' <summary>
    ''' Refused while a cart is loaded. numero -1 and vendasempedidodireto True open
    ''' frmPedidoCliente to create an order. After confirmation, stPedidoCliente.numero is read back
    ''' as the order to load.
    ''' </summary>
    Private Sub cmdVendaSemPedido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVendaSemPedido.ItemClick

        If DsVenda.pedidovenda.Rows.Count <> 0 Then
            mensagem("Atenção!", "Já existe um pedido carregado. Inicie uma nova venda.")
            Exit Sub
        End If

        stPedidoCliente.vendasempedidodireto = True
        stPedidoCliente.numero = -1
        stPedidoCliente.confirma = False
        stPedidoCliente.valemercadoria = False
        stPedidoCliente.apenasvisualizar = False


        frmPedidoCliente.ShowDialog()

        If stPedidoCliente.confirma Then
            'verificar se imprime automaticamente as vias
            If tbParametros.Rows(0).Item("imprimirpedidoauto") = "S" Then
                stPedidoCliente.numeroimprime = stPedidoCliente.numero
                stPedidoCliente.nomecliente = ""
                stPedidoCliente.cod_pedidomp = 0
                stPedidoCliente.imprimirpedidoauto = "S"
                stPedidoCliente.semvalor = False

                'essa tela é chamada daqui porque é a mesma tela de impresso da tela Consulta Pedidos
                'por causa da gestão de pedido
                frmImprimePedidoCliente.ShowDialog()

                txtPedido.Text = stPedidoCliente.numero

                If carrega_pedido(stPedidoCliente.numero) Then
                    If cmdCashback.Visible = False Then
                    End If
                End If

            Else
                'não imprime automatico 
                txtPedido.Text = stPedidoCliente.numero
                If carrega_pedido(stPedidoCliente.numero) Then

                    If cmdCashback.Visible = False Then
                        ' Without automatic printing, a successful load opens payment collection
                        ' immediately, but only when the cashback button is hidden.
                        receber_valores(0)
                    End If

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' A negative balance is refused. A zero balance goes straight to fechar_venda and, on success,
    ''' to iniciar_venda, and in that case the function returns False. Otherwise one payment is
    ''' collected, and True means a payment was added.
    ''' </summary>
    Public Function receber_valores(ByVal wn_calculodesconto As Single) As Boolean

        If wn_saldo < 0 Then
            mensagem("Atenção!", "Saldo negativo. Venda não pode ser fechada.")
            Return False
        End If

        If wn_saldo = 0 Then
            If fechar_venda() Then
                iniciar_venda()
            End If
            Return False
        End If


        ' Resets the NSU, TEF and card-brand fields so data from a previous payment is not reused
        ' by the dialog.
        stEscolherForma.codunico = 0
        stEscolherForma.captionbotao = "Receber"
        stEscolherForma.confirma = False

        stEscolherForma.nomeform = Me.Name


        ' Example: with balance 100, passing 95 presets the dialog with 95, while passing 0
        ' presets it with 100.
        If wn_calculodesconto = 0 Then
            stEscolherForma.valorsaldo = wn_saldo
        Else
            stEscolherForma.valorsaldo = wn_calculodesconto
        End If

        stEscolherForma.mostrartroco = True


        stEscolherForma.NSU = ""
        stEscolherForma.TEF = False
        stEscolherForma.codigobandeira = ""


        frmEscolherFormaPagto.ShowDialog()

        If Not stEscolherForma.confirma Then
            Return False
        End If


        incluir_forma()

        ' The sale closes only when, after incluir_forma, both the balance and wn_descontopedido
        ' are zero.
        If wn_saldo = 0 And wn_descontopedido = 0 Then
            If fechar_venda() Then
                iniciar_venda()
            End If
        End If

        Return True

    End Function
End Class
End Namespace
