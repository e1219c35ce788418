' Handles adding and removing payment forms while a sale is being closed. It also applies an
' automatic per-form discount. incluir_forma checks the chosen form (stEscolherForma) against the
' rows already in DsCaixa.pagto_venda and, through verifica_desconto_forma_pagamento, settles the
' discount percentage. It then appends the row and calls calcular_saldo, exibir_label_totais and
' inicializar_precoliquido_precoliquidooriginal, and finally calcular_descontos_pedido, so item
' prices are reset before any discount is reapplied. The methods share form-level state:
' wn_valorinicial, wn_descontopedido, wn_descontoforma, wn_valorpago and wn_saldo, and the
' cashback and coupon flags, which switch the form discount off entirely.
Namespace DalreNix
Partial Public Class frmFecharVenda
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when every payment row has group code 1, 4, 5 or 6, and stops at the first row
    ''' outside that set; an empty payment table gives True.
    ''' </summary>
    Function verifica_so_dinheiro_debito_funcionario_outros() As Boolean

        verifica_so_dinheiro_debito_funcionario_outros = True

        Dim wn_contador As Integer

        For wn_contador = 0 To DsCaixa.pagto_venda.Rows.Count - 1
            With DsCaixa.pagto_venda.Rows(wn_contador)

                If .Item("cod_vendapagtogrupo") <> 1 And .Item("cod_vendapagtogrupo") <> 4 And .Item("cod_vendapagtogrupo") <> 5 And .Item("cod_vendapagtogrupo") <> 6 Then
                    verifica_so_dinheiro_debito_funcionario_outros = False
                    Exit Function
                End If

            End With
        Next

    End Function

    ''' <summary>
    ''' Returns False and leaves the payment table unchanged when a rule rejects the chosen form.
    ''' Otherwise it appends the form, recomputes the balance and labels, resets item prices and
    ''' reapplies any form discount.
    ''' </summary>
    Function incluir_forma() As Boolean

        Dim wn_contador As Integer
        Dim wl_temescolhidodinheiro, wl_forma_com_desconto As Boolean
        wl_temescolhidodinheiro = False
        wl_forma_com_desconto = False

        For wn_contador = 0 To DsCaixa.pagto_venda.Rows.Count - 1
            With DsCaixa.pagto_venda.Rows(wn_contador)

                ' The duplicate-cash flag is set only when an existing row and the new selection
                ' are both group 1.
                If .Item("cod_vendapagtogrupo") = 1 Then
                    'DINHEIRO
                    If stEscolherForma.cod_grupo = 1 Then
                        wl_temescolhidodinheiro = True
                    End If
                End If

                ' A discount already on an existing row only counts when no cashback or coupon is
                ' in use.
                If .Item("descontoforma") <> 0 Then
                    If wl_cashbackutilizado = False And wl_cupomutilizado = False And wl_cupomutilizadoreais = False Then
                        wl_forma_com_desconto = True
                    End If
                End If

            End With
        Next

        If wl_temescolhidodinheiro = True Then
            Call mensagem("Atenção!", "Forma de pagamento do grupo DINHEIRO, só pode ser incluida uma vez.")
            Return False
        End If

        If wl_cashbackutilizado = False And wl_cupomutilizado = False And wl_cupomutilizadoreais = False Then

            If DsCaixa.pagto_venda.Rows.Count <> 0 Then

                ' The rejection needs all three: an existing discounted row, a discount on the new
                ' form, and a nonzero wn_descontopedido already computed.
                If wl_forma_com_desconto = True Then
                    'ja existe forma de pagamento selecionada que utiliza desconto

                    If stEscolherForma.descontoforma <> 0 Then
                        'forma selecionada agora tem desconto
                        If wn_descontopedido <> 0 Then
                            'ja foi calculado desconto para o pedido original, n permite escolher outro desconto
                            Call mensagem("Atenção!", "Duas formas de pagamento com desconto não podem ser incluídas.")
                            Return False
                        End If
                    End If
                End If

            End If

        End If

        Dim wc_paga_comissao As String

        ' When two orders are being closed together, discounted forms are refused. So are forms
        ' whose pagacomissao value in tbVendaPagto is "N".
        If stPedidoCliente.fechamento2pedidos = True Then

            'Verificar se n escolheu alguma opcao q pagacomissao = s e q tem desconto
            If stEscolherForma.descontoforma <> 0 Then

                Call mensagem("Atenção!", "Não podem ser incluídas formas de pagamento com desconto para fechamento de 2 pedidos.")
                Return False

            End If

            wc_paga_comissao = find_dataset(tbVendaPagto, "codigo", "pagacomissao", stEscolherForma.cod_forma)

            If wc_paga_comissao = "N" Then

                Call mensagem("Atenção!", "Não podem ser incluídas formas de pagamento que não pagam comissão para fechamento de 2 pedidos.")
                Return False

            End If


        End If

        ' wl_pode_descont0 is passed to verifica_desconto_forma_pagamento and decides whether the
        ' form's discount may be applied at all.
        Dim wn_novovalor As Single = 0
        Dim wl_pode_descont0 As Boolean = False

        'Verificar se pode dar desconto para a forma
        If wl_pedidooriginaltemdesconto = False Then
            wl_pode_descont0 = True
        Else

            If stEscolherForma.descontoacumulado = True Then
                wl_pode_descont0 = True
            End If

        End If

        ' For this registration value, the discount is withdrawn unless every order item belongs
        ' to group 3 (see verificar_so_confeccao).
        If wn_registrocliente = 2050870 Then
            'Se tem item 2 S de desconto promocao, entao n pode dar desconto em outro item
            If verificar_so_confeccao() = False Then
                wl_pode_descont0 = False
            End If

        End If

        ' The returned percentage overwrites stEscolherForma.descontoforma, so the saved row
        ' carries the effective rate. A zero result means no discount for this form.
        If wl_cashbackutilizado = False And wl_cupomutilizado = False And wl_cupomutilizadoreais = False Then

            'verificar se a forma de pagamento pode ser utilizada com desconto
            stEscolherForma.descontoforma = verifica_desconto_forma_pagamento(wl_pode_descont0)

            If stEscolherForma.descontoforma <> 0 Then
                ' Example: wn_valorinicial 200 and rate 10 give wn_descontopedido 20. The form's
                ' value drops by 20 and the new order total becomes 180.
                wn_descontopedido = wn_valorinicial * stEscolherForma.descontoforma / 100
                wn_descontopedido = Math.Round(wn_descontopedido, 2)

                'diminui valor da forma escolhida tb
                stEscolherForma.valor = stEscolherForma.valor - wn_descontopedido

                fraTotalPedido.Text = "Total com Desconto"
                lblTotalBruto.Appearance.BackColor = Color.SteelBlue
                lblTotalBruto.Appearance.ForeColor = Color.White

                wn_novovalor = wn_valorinicial - wn_descontopedido
                wn_descontoforma = stEscolherForma.descontoforma

            Else
                wn_novovalor = wn_valorinicial
                wn_descontoforma = 0
            End If

        Else

            ' These three checks are independent; if more than one flag were set, the last true
            ' one would decide wn_novovalor.
            If wl_cashbackutilizado = True Then
                wn_novovalor = wn_valorinicial - wn_valorcashback
                wn_descontoforma = 0
            End If

            If wl_cupomutilizado = True Then
                wn_novovalor = wn_valorinicial - wn_valorcupom
                wn_descontoforma = 0
            End If

            If wl_cupomutilizadoreais = True Then
                wn_novovalor = wn_valorinicial - wn_valorcupomreais
                wn_descontoforma = 0
            End If

        End If

        ' Rows.Add with no values appends a row with default values; the last row is then filled
        ' from stEscolherForma.
        DsCaixa.pagto_venda.Rows.Add()

        With DsCaixa.pagto_venda.Rows(DsCaixa.pagto_venda.Rows.Count - 1)

            .Item("cod_vendapagtogrupo") = stEscolherForma.cod_grupo
            .Item("cod_vendapagto") = stEscolherForma.cod_forma
            .Item("qtde") = stEscolherForma.parcelas
            .Item("valor") = stEscolherForma.valor
            .Item("descontoforma") = stEscolherForma.descontoforma
            ' Installment text, e.g. 3 installments of 100 give "3 x 33.33", with the separator
            ' depending on the current culture.
            .Item("parcelamento") = stEscolherForma.parcelas & " x " & Format(Math.Round(stEscolherForma.valor / stEscolherForma.parcelas, 2), "n2")
            .Item("IDpagto") = stEscolherForma.IDforma
            .Item("NSU") = stEscolherForma.NSU
            .Item("TEF") = stEscolherForma.TEF
            .Item("codbandeira") = stEscolherForma.codigobandeira

        End With

        ' The balance is measured against the possibly discounted total, and the payment just
        ' added is included in the sum.
        calcular_saldo(wn_novovalor)

        exibir_label_totais(wn_novovalor, wn_valorpago, False)

        ' Prices go back to their originals first, so a discount applied by an earlier call is not
        ' compounded by the next one.
        inicializar_precoliquido_precoliquidooriginal()

        If wl_cashbackutilizado = False And wl_cupomutilizado = False And wl_cupomutilizadoreais = False Then
            'nao utiliza desconto aqui qdo escolhe cashback
            'apenas calcular os valores passo a passo

            If wn_descontoforma <> 0 Then
                ' The per-item discount is applied only when a form discount is active in this
                ' call.
                calcular_descontos_pedido()
            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' Returns 0 in four cases: a payment row already carries a discount, the chosen form has no
    ''' discount, the discount is not permitted, or the form does not pay exactly the remaining
    ''' balance (this last case also warns). A form paying the whole order keeps its own rate.
    ''' Otherwise the form's rate is turned into an equivalent rate over the whole order.
    ''' </summary>
    Function verifica_desconto_forma_pagamento(wl_descontopermitido As Boolean) As Single

        verifica_desconto_forma_pagamento = 0

        'somar valores das formas já escolhidas
        Dim wn_contador As Integer
        Dim wn_somapagamentos, wn_diferencapaga, wn_diferencaoriginal, wn_percentualdesconto As Single
        wn_somapagamentos = 0
        wn_diferencapaga = 0
        wn_diferencaoriginal = 0
        wn_percentualdesconto = 0

        For wn_contador = 0 To DsCaixa.pagto_venda.Rows.Count - 1
            With DsCaixa.pagto_venda.Rows(wn_contador)

                wn_somapagamentos = wn_somapagamentos + .Item("valor")

                'ao escolher uma nova forma de pagamento, n permite q o usuario utilize as formas normias de pagamentos nas demais escolhas
                If .Item("descontoforma") <> 0 Then
                    ' Leaving here returns 0, so only one discounted form can exist per sale.
                    Exit Function
                End If

            End With
        Next

        wn_somapagamentos = Math.Round(wn_somapagamentos, 2)
        ' Amount still unpaid before the new form is added.
        wn_diferencapaga = wn_valorinicial - wn_somapagamentos
        wn_diferencapaga = Math.Round(wn_diferencapaga, 2)

        ' A discounted form must close the sale, so its value has to match the remaining balance
        ' exactly.
        If stEscolherForma.descontoforma <> 0 And stEscolherForma.valor <> wn_diferencapaga Then
            'testar se pode dar dest0 automático
            Call mensagem("Atenção!", "Utilize a forma de pagamento com desconto automático como a última das formas escolhida pelo cliente.")
            Return 0
        Else

            If stEscolherForma.descontoforma <> 0 And stEscolherForma.valor = wn_diferencapaga And wl_descontopermitido = True Then

                If stEscolherForma.valor = wn_valorinicial Then
                    'significa q a forma escolhida eh a unica, dai pode mudar o valor sem maiores problemas
                    verifica_desconto_forma_pagamento = stEscolherForma.descontoforma
                Else
                    'ja foram outras formas, descobrir o percentual usado aqui
                    wn_diferencaoriginal = stEscolherForma.valor * stEscolherForma.descontoforma / 100
                    'somando o q parcialmente já tinha sido utilizado dos valores originais
                    wn_diferencaoriginal = stEscolherForma.valor + wn_somapagamentos - wn_diferencaoriginal
                    ' Example: total 200, already paid 100, new form 100 at 10%. Discount 10 gives
                    ' 100+100-10 = 190, and 190*100/200 = 95, so the rate is 100-95 = 5. Then 5%
                    ' of 200 reproduces the same 10 in incluir_forma.
                    wn_percentualdesconto = wn_diferencaoriginal * 100 / wn_valorinicial
                    wn_percentualdesconto = 100 - wn_percentualdesconto

                    wn_percentualdesconto = Math.Round(wn_percentualdesconto, 2)

                    verifica_desconto_forma_pagamento = wn_percentualdesconto

                End If

            End If

        End If

    End Function

    ''' <summary>
    ''' Restores precovenda and desconto from their original columns on every order item. It does
    ''' nothing, and returns False, when cashback or a coupon is in use. It returns True otherwise.
    ''' </summary>
    Function inicializar_precoliquido_precoliquidooriginal() As Boolean

        If wl_cashbackutilizado = True Or wl_cupomutilizado = True Or wl_cupomutilizadoreais = True Then
            Exit Function
        End If

        Dim wn_contador As Integer

        For wn_contador = 0 To DsVenda.pedidovenda.Rows.Count - 1
            With DsVenda.pedidovenda.Rows(wn_contador)

                .Item("precovenda") = .Item("precovendaoriginal")
                .Item("desconto") = .Item("descontooriginal")

            End With
        Next

        ' AcceptChanges marks the edited rows as unchanged, so these resets are not tracked as
        ' pending modifications.
        DsVenda.pedidovenda.AcceptChanges()

        inicializar_precoliquido_precoliquidooriginal = True

    End Function

    ''' <summary>
    ''' Reprices each item as precovendaoriginal reduced by wn_descontoforma percent, rounded to
    ''' cents, and stores preco minus that price as desconto. Example: original 50 and preco 50 at
    ''' 5% give 47.50 and desconto 2.50.
    ''' </summary>
    Function calcular_descontos_pedido() As Boolean

        Dim wn_contador As Integer
        Dim wn_precovendacomdesconto As Single = 0

        For wn_contador = 0 To DsVenda.pedidovenda.Rows.Count - 1
            With DsVenda.pedidovenda.Rows(wn_contador)

                wn_precovendacomdesconto = .Item("precovendaoriginal") * (1 - wn_descontoforma / 100)
                wn_precovendacomdesconto = Math.Round(wn_precovendacomdesconto, 2)
                .Item("precovenda") = wn_precovendacomdesconto
                .Item("desconto") = Math.Round(.Item("preco") - wn_precovendacomdesconto, 2)


            End With
        Next

        DsVenda.pedidovenda.AcceptChanges()

        calcular_descontos_pedido = True

    End Function

    ''' <summary>
    ''' Sums all payment rows into wn_valorpago and sets wn_saldo to the given total minus that sum,
    ''' rounded to cents. Example: total 180 and paid 100 give saldo 80.
    ''' </summary>
    Function calcular_saldo(wn_valorpedidoatual As Single) As Boolean

        Dim wn_contador As Integer
        Dim wn_somavalorespagos As Single = 0

        For wn_contador = 0 To DsCaixa.pagto_venda.Rows.Count - 1
            With DsCaixa.pagto_venda.Rows(wn_contador)

                wn_somavalorespagos = wn_somavalorespagos + .Item("valor")

            End With
        Next

        wn_somavalorespagos = Math.Round(wn_somavalorespagos, 2)

        wn_valorpago = wn_somavalorespagos

        wn_saldo = wn_valorpedidoatual - wn_somavalorespagos

        wn_saldo = Math.Round(wn_saldo, 2)

        ' Only an exact zero balance switches the button to closing the sale; a negative balance
        ' still shows "Receber".
        If wn_saldo = 0 Then
            cmdReceber.Caption = "Fechar Venda"
        Else
            cmdReceber.Caption = "Receber"
        End If

        calcular_saldo = True

    End Function

    ''' <summary>
    ''' The first header button opens receiving through receber_valores(0). The other buttons remove
    ''' the selected payment row after warnings and a confirmation.
    ''' </summary>
    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick

        If e.Button Is GroupControl2.CustomHeaderButtons(0) Then
            receber_valores(0)
            Exit Sub
        End If

        If linha_valida(GridView2) = False Then
            Exit Sub
        End If

        If DsCaixa.pagto_venda.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim wn_valorpagtoremover As Single = DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2)).Item("valor")
        Dim wc_IDpagto As Object = DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2)).Item("IDpagto")
        ' These messages are only warnings; the row is still removed if the user confirms below.
        Select Case wc_IDpagto

            Case "VP"
                Call mensagem("Atenção!", "Este Vale Presente já teve seu valor utilizado. A Retaguarda terá que estornar o pagamento para que o Vale volte a ter o valor original.")

            Case "VT"
                Call mensagem("Atenção!", "Este Vale Troca já teve seu valor utilizado. A Retaguarda terá que estornar o pagamento para que o Vale volte a ter o valor original.")

            Case "AD"
                Call mensagem("Atenção!", "Este crédito de Análise de Defeito já teve seu valor utilizado. A Retaguarda terá que alterar o Status de Pagamento para que o crédito volte a ter o valor original.")

            Case "CI"
                Call mensagem("Atenção!", "Este Crediário já teve seu valor utilizado. A Retaguarda terá que alterar o Status de Utilização para que o Crediário volte ao Status original.")

        End Select

        If DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2)).Item("TEF") = True Then
            Call mensagem("Atenção!", "Este pagamento foi autorizado via TEF. Deve ser cancelado junto a administradora do cartão.")
        End If

        If confirma("Excluir", "Pode excluir o pagamento de R$ " & Format(wn_valorpagtoremover, "n2") & " ?") = False Then
            Exit Sub
        End If

        Try
            ' Delete followed by AcceptChanges removes the row from the table outright, not just
            ' marking it deleted.
            DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2)).Delete()
            DsCaixa.pagto_venda.AcceptChanges()
        Catch ex As Exception
            Call erro_comum(Err.Description)
            Exit Sub
        End Try

        ' Clearing the order discount lets a discounted form be chosen again, since incluir_forma
        ' refuses one while this is nonzero.
        wn_descontopedido = 0

        ' Nested checks give cashback precedence, then coupon, then coupon in reais; the balance
        ' is measured against the original total minus that credit.
        If wl_cashbackutilizado = True Then
            'valores originais
            Dim wn_valorcomdesconto As Single
            wn_valorcomdesconto = Math.Round(wn_valorinicial - wn_valorcashback, 2)
            'atualiza saldo na tabela , caso tenha sido utilizado dinheiro
            calcular_saldo(wn_valorcomdesconto)

            exibir_label_totais(wn_valorcomdesconto, wn_valorpago, False)

        Else

            If wl_cupomutilizado = True Then
                'valores originais
                Dim wn_valorcomdesconto As Single
                wn_valorcomdesconto = Math.Round(wn_valorinicial - wn_valorcupom, 2)
                'atualiza saldo na tabela , caso tenha sido utilizado dinheiro
                calcular_saldo(wn_valorcomdesconto)

                exibir_label_totais(wn_valorcomdesconto, wn_valorpago, False)

            Else

                If wl_cupomutilizadoreais = True Then
                    'valores originais
                    Dim wn_valorcomdesconto As Single
                    wn_valorcomdesconto = Math.Round(wn_valorinicial - wn_valorcupomreais, 2)
                    'atualiza saldo na tabela , caso tenha sido utilizado dinheiro
                    calcular_saldo(wn_valorcomdesconto)

                    exibir_label_totais(wn_valorcomdesconto, wn_valorpago, False)

                Else

                    'atualiza saldo na tabela , caso tenha sido utilizado dinheiro
                    calcular_saldo(wn_valorinicial)

                    exibir_label_totais(wn_valorinicial, wn_valorpago, False)

                End If

            End If

        End If

        ' The header and total label return to their undiscounted look after any removal.
        fraTotalPedido.Text = "Total do Pedido"
        lblTotalBruto.Appearance.BackColor = Color.Transparent
        lblTotalBruto.Appearance.ForeColor = Color.Black

        ' Brings item prices back to their originals, undoing calcular_descontos_pedido; this is
        ' skipped when cashback or a coupon is in use.
        inicializar_precoliquido_precoliquidooriginal()

    End Sub

    ''' <summary>
    ''' True when every row of tbPedidoItem has cod_grupo 3, stopping at the first other group; an
    ''' empty item table gives True.
    ''' </summary>
    Function verificar_so_confeccao() As Boolean

        verificar_so_confeccao = True

        Dim wn_contador As Integer

        For wn_contador = 0 To tbPedidoItem.Rows.Count - 1
            With tbPedidoItem.Rows(wn_contador)

                If .Item("cod_grupo") <> 3 Then
                    verificar_so_confeccao = False
                    Exit Function
                End If

            End With
        Next

    End Function

    ''' <summary>
    ''' The header button's Tag chooses the action: 1 opens the customer dialog prefilled with the
    ''' current selection, and 2 clears the link after confirmation. The labels are refreshed only
    ''' when one of them took effect.
    ''' </summary>
    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCliente.CustomButtonClick

        Dim wl_confirma As Boolean = False

        Select Case e.Button.Properties.Tag

            Case 1 'novo cliente

                stCliente.exibirseleciona = True
                stCliente.codpessoa = wn_codpessoaescolhido
                stCliente.cpf = wc_cpfescolhido
                stCliente.cnpj = wc_cnpjescolhido

                ' confirma and codigo are reset so that a cancelled dialog is not read as a
                ' confirmed selection.
                stCliente.confirma = False
                stCliente.codigo = 0

                stCliente.clientesacola = False

                frmCadastroCliente.ShowDialog()

                If stCliente.confirma = True Then
                    wn_codpessoaescolhido = stCliente.codpessoa
                    wc_nomeescolhido = stCliente.nome
                    wc_cpfescolhido = stCliente.cpf
                    wc_cnpjescolhido = stCliente.cnpj
                    wn_codigoclienteescolhido = stCliente.codigo

                    ' The second header button (index 1) is shown only while a customer is linked.
                    fraCliente.CustomHeaderButtons.Item(1).Properties.Visible = True

                    wl_confirma = True

                    ' The cashback display is refreshed for the newly linked customer.
                    exibir_cashback(stCliente.codigo)

                End If

            Case 2  'excluir cliente

                If confirma("Cliente", "Pode desfazer o vinculo com cliente " & wc_nomeescolhido & " ?") = False Then
                    Exit Sub
                End If

                ' Unlinking sets the person type back to 1 and the customer code to 0, which the
                ' label logic below shows as an unregistered customer.
                wn_codpessoaescolhido = 1
                wc_nomeescolhido = ""
                wc_cpfescolhido = ""
                wc_cnpjescolhido = ""
                wn_codigoclienteescolhido = 0

                fraCliente.CustomHeaderButtons.Item(1).Properties.Visible = False

                wl_confirma = True

        End Select

        If wl_confirma = True Then
            ' A customer code of 0 means no registered customer is linked.
            If wn_codigoclienteescolhido = 0 Then
                lblCPF.Text = ""
                lblNomeCliente.Text = "CLIENTE NÃO CADASTRADO"
            Else
                lblNomeCliente.Text = Trim(wc_nomeescolhido)
                ' Person type 1 shows the CPF; any other type shows the CNPJ.
                If wn_codpessoaescolhido = 1 Then
                    lblCPF.Text = wc_cpfescolhido
                Else
                    lblCPF.Text = wc_cnpjescolhido
                End If
            End If
        End If

    End Sub

    Private Sub fraVendedor_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraVendedor.CustomButtonClick

        ' The confirmation flag is cleared first, so closing the dialog without confirming does
        ' not reload orders from a stale result.
        stPedidoCliente.confirma = False

        frmVendaDoisPedidos.ShowDialog()

        If stPedidoCliente.confirma = True Then
            Call carrega_dois_pedidos(stPedidoCliente.numero, stPedidoCliente.numerosegundopedido)
        End If

    End Sub

End Class
End Namespace
