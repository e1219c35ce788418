' Closes a sale made of two orders at once and applies any cashback or discount coupon the
' customer holds. carrega_dois_pedidos loads both order headers, their items and sellers, requires
' exactly two orders with the same customer code, sums their totals into the form's balance fields
' and copies the items into DsVenda.pedidovenda. For a registered customer it then calls
' exibir_cashback, which fetches credits through carregar_cashback, encodes which kinds exist with
' determinar_tipos_cashcupom, keeps only the chosen kind in tbCashback and labels cmdCashback.
' Clicking that button runs utilizacao_cashback, which checks the minimum purchase and then
' spreads the amount over the items through calcular_cashback and acertar_arredondamento_cashbak.
Namespace DalreNix
Partial Public Class frmFecharVenda
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only after both orders loaded, share a customer code and have at least one
    ''' seller row. Every refusal path closes the waiting indicator before its message.
    ''' </summary>
    Function carrega_dois_pedidos(ByVal wn_codigopedido1 As Integer, ByVal wn_codigopedido2 As Integer) As Boolean
        tbPedidoCabec.Rows.Clear()
        tbPedidoItem.Rows.Clear()
        tbVendedor.Rows.Clear()

        Try
            exibir_aguardando()
            tbPedidoCabec = carrega_dois_pedidos_venda(wn_codigopedido1, wn_codigopedido2)
            tbPedidoItem = itens_dois_pedidos_completo(wn_codigopedido1, wn_codigopedido2)

            If tbPedidoCabec.Rows.Count = 2 Then
                ' With both headers present, sellers are fetched by both seller codes in one
                ' query. When both orders share a seller only one row returns, and that row count
                ' later picks the seller label format.
                tbVendedor = carrega_cadastro_query_int2("select * from vendedor where codigo=@pvalor1 or codigo=@pvalor2", tbPedidoCabec.Rows(0).Item("cod_vendedor"), tbPedidoCabec.Rows(1).Item("cod_vendedor"))
            Else
                tbVendedor = carrega_cadastro_padrao_int("vendedor", "codigo", 0, "", "")

            End If

            ' Or evaluates all three emptiness checks, so an empty header, item or seller table
            ' each count as a failed load.
            If tb_Vazia(tbPedidoCabec) Or tb_Vazia(tbPedidoItem) Or tb_Vazia(tbVendedor) Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            If tbPedidoCabec.Rows.Count <> 2 Then
                fechar_aguardando()
                mensagem("Atenção!", "Não foram localizados 2 pedidos.")
                txtPedido.Text = ""
                txtPedido.Focus()
                Return False
            End If

            If tbVendedor.Rows.Count = 0 Then
                fechar_aguardando()
                mensagem("Atenção!", "Não foram localizados vendedores.")
                txtPedido.Text = ""
                txtPedido.Focus()
                Return False
            End If


            If tbPedidoCabec.Rows.Count = 0 Then
                fechar_aguardando()
                mensagem("Atenção!", "Pedido não localizado.")
                txtPedido.Text = ""
                txtPedido.Focus()
                Return False
            End If

            Dim i As Integer
            Dim wn_codigoCliente1 As Integer = 0
            Dim wn_codigoCliente2 As Integer = 0

            ' A null customer code is kept as 0, so two orders for an unregistered customer
            ' compare equal below and may be closed together.
            If Not IsDBNull(tbPedidoCabec.Rows(0).Item("codigocliente")) Then
                wn_codigoCliente1 = tbPedidoCabec.Rows(0).Item("codigocliente")
            End If
            If Not IsDBNull(tbPedidoCabec.Rows(1).Item("codigocliente")) Then
                wn_codigoCliente2 = tbPedidoCabec.Rows(1).Item("codigocliente")
            End If

            If wn_codigoCliente1 <> wn_codigoCliente2 Then
                fechar_aguardando()
                mensagem("Atenção!", "Pedidos para clientes diferentes não podem ser fechados ao mesmo tempo.")
                txtPedido.Text = ""
                txtPedido.Focus()
                Return False
            End If

            txtPedido.Enabled = False
            fraVendedor.CustomHeaderButtons(0).Properties.Enabled = False
            cmdPedido.Enabled = False
            cmdIniciarVenda.Enabled = True
            cmdEditarPedido.Enabled = True

            Me.tilFechamento.Enabled = True
            GroupControl2.Enabled = True

            ' One seller shows the full name. Two sellers show the first seven characters of each,
            ' joined by "|", so "ABCDEFGHIJ" and "KLMNOPQ" become "ABCDEFG|KLMNOPQ".
            If tbVendedor.Rows.Count = 1 Then
                lblVendedor.Text = tbVendedor.Rows(0).Item("descricao")
            Else
                lblVendedor.Text = Mid(tbVendedor.Rows(0).Item("descricao"), 1, 7) & "|" & Mid(tbVendedor.Rows(1).Item("descricao"), 1, 7)
            End If


            'encontrou o documento
            wn_saldo = tbPedidoCabec.Rows(0).Item("vltotal") + tbPedidoCabec.Rows(1).Item("vltotal")
            ' wn_valorinicial keeps the combined total before any cashback, for example 120.00 +
            ' 80.50 = 200.50. Later discount and rounding steps measure against it.
            wn_valorinicial = wn_saldo
            wn_valorinicialpedido1 = tbPedidoCabec.Rows(0).Item("vltotal")
            wn_valorinicialpedido2 = tbPedidoCabec.Rows(1).Item("vltotal")
            wn_valorpago = 0
            calcular_saldo(wn_valorinicial)
            exibir_label_totais(wn_valorinicial, wn_valorpago, False)


            'carrega dados do cliente do pedido
            With tbPedidoCabec.Rows(0)
                ' Customer data comes from the first header only. The earlier equality check makes
                ' the second header's customer the same.
                Me.lblCliente.Text = Trim(.Item("cliente"))

                ' The flag reflects only the first order's header discount.
                If .Item("vldesconto") <> 0 Then
                    wl_pedidooriginaltemdesconto = True
                Else
                    wl_pedidooriginaltemdesconto = False
                End If

                ' Code 0 marks an unregistered customer. The person type defaults to 1, and only
                ' the first header button of the customer frame stays visible.
                If .Item("codigocliente") = 0 Then
                    lblNomeCliente.Text = "CLIENTE NÃO CADASTRADO"
                    wn_codpessoaescolhido = 1
                    wc_nomeescolhido = ""
                    wc_cpfescolhido = ""
                    wc_cnpjescolhido = ""
                    wn_codigoclienteescolhido = 0
                    fraCliente.CustomHeaderButtons(0).Properties.Visible = True
                    fraCliente.CustomHeaderButtons(1).Properties.Visible = False
                Else
                    lblNomeCliente.Text = Trim(.Item("nome"))
                    ' Person type 1 takes the CPF. Any other value takes the CNPJ and is stored as
                    ' type 2.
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
                    fraCliente.CustomHeaderButtons(0).Properties.Visible = True
                    fraCliente.CustomHeaderButtons(1).Properties.Visible = True
                End If

            End With

            ' The grid is rebuilt from scratch, with one row for every item of both orders.
            DsVenda.pedidovenda.Rows.Clear()

            For i = 0 To tbPedidoItem.Rows.Count - 1
                DsVenda.pedidovenda.Rows.Add()
                With DsVenda.pedidovenda.Rows(DsVenda.pedidovenda.Rows.Count - 1)
                    .Item("cod_produto") = tbPedidoItem.Rows(i).Item("cod_produto")
                    .Item("codigo") = tbPedidoItem.Rows(i).Item("codbarras")
                    ' Brand and model, and colour and size, are joined with a line break so each
                    ' cell shows two lines.
                    .Item("descricao") = tbPedidoItem.Rows(i).Item("descricao_marca") & vbNewLine & tbPedidoItem.Rows(i).Item("descricao_modelo")
                    .Item("descricao_marca") = tbPedidoItem.Rows(i).Item("descricao_marca")
                    .Item("descricao_modelo") = tbPedidoItem.Rows(i).Item("descricao_modelo")
                    .Item("cod_modelo") = tbPedidoItem.Rows(i).Item("cod_modelo")
                    .Item("cortamanho") = tbPedidoItem.Rows(i).Item("cor_aux") & vbNewLine & tbPedidoItem.Rows(i).Item("descricao_tamanho")
                    .Item("qtd") = tbPedidoItem.Rows(i).Item("qtde")
                    .Item("preco") = tbPedidoItem.Rows(i).Item("precopadrao")
                    .Item("precovenda") = tbPedidoItem.Rows(i).Item("precoliquido")
                    ' The original net price and discount are stored apart so cashback and coupon
                    ' recalculations always start from the order's values rather than from an
                    ' already discounted price.
                    .Item("precovendaoriginal") = tbPedidoItem.Rows(i).Item("precoliquido")
                    .Item("desconto") = tbPedidoItem.Rows(i).Item("desconto_v")
                    .Item("descontooriginal") = tbPedidoItem.Rows(i).Item("desconto_v")
                    .Item("chavebanca") = tbPedidoItem.Rows(i).Item("chavebanca")
                    .Item("operacao") = tbPedidoItem.Rows(i).Item("operacao")
                    .Item("cod_marca") = tbPedidoItem.Rows(i).Item("cod_marca")
                    .Item("cod_categoria") = tbPedidoItem.Rows(i).Item("cod_categoria")
                End With
            Next

            ' Credits are looked up only for a registered customer.
            If tbPedidoCabec.Rows(0).Item("codigocliente") <> 0 Then
                exibir_cashback(tbPedidoCabec.Rows(0).Item("codigocliente"))
            End If

            fechar_aguardando()
            ' The order field shows both order numbers separated by "|". fechamento2pedidos marks
            ' the sale as a two-order closing.
            txtPedido.Text = stPedidoCliente.numero & "|" & stPedidoCliente.numerosegundopedido
            stPedidoCliente.fechamento2pedidos = True
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' The button is hidden and the chosen kind reset first, so a customer with no usable credit
    ''' leaves no button. Returns False only when the choice dialog closes without a choice.
    ''' </summary>
    Function exibir_cashback(ByVal wn_codigocliente As Integer) As Boolean
        cmdCashback.Visible = False
        wn_tipocashcupomescolhido = 0

        Dim wn_totalcash As Single = 0
        Dim wn_totalcupom As Single = 0
        Dim wn_totalcupomreais As Single = 0
        Dim wn_percentualminimo As Single = 0


        If carregar_cashback(wn_codigocliente) = True Then

            If tbCashback.Rows.Count = 0 Then
                'nada vem nesta situação
            Else
                Dim i As Integer
                ' vlemissao is summed per cod_tipo: 1 cashback, 2 percentage coupon, 3 coupon in
                ' reais. Rows with other type codes are ignored.
                For i = 0 To tbCashback.Rows.Count - 1
                    With tbCashback.Rows(i)
                        Select Case .Item("cod_tipo")
                            Case 1
                                wn_totalcash = wn_totalcash + .Item("vlemissao")
                            Case 2
                                wn_totalcupom = wn_totalcupom + .Item("vlemissao")
                            Case 3
                                wn_totalcupomreais = wn_totalcupomreais + .Item("vlemissao")
                        End Select
                    End With
                Next

                'este sempre deve vir
                determinar_tipos_cashcupom(wn_totalcash, wn_totalcupom, wn_totalcupomreais)
                ' Codes above 3 (12, 13, 23, 123) mean more than one kind is available, so the
                ' user picks one in a dialog, and 0 means it was cancelled. Codes 0 to 3 are used
                ' directly. Code 0 matches no case below, so nothing is shown.
                If wn_opcoescashcupom > 3 Then
                    stCashback.escolhacashcupom = 0
                    frmCB_CashCupom.ShowDialog()
                    If stCashback.escolhacashcupom = 0 Then
                        Return False
                    End If
                Else
                    stCashback.escolhacashcupom = wn_opcoescashcupom
                End If

                Select Case stCashback.escolhacashcupom
                    Case 1
                        ' After rows of other kinds are deleted, Rows(0) is a row of the chosen
                        ' kind. At least one exists because its total is non-zero.
                        apagar_cash_diferente(1)
                        ' A minimum percentage of 100 shows only the amount. Otherwise the label
                        ' adds the smallest purchase for which the cashback may be used.
                        If tbCashback.Rows(0).Item("percentualmincabec") = 100 Then
                            cmdCashback.Text = "Cashback" & vbNewLine & "R$ " & Format(wn_totalcash, "n2")
                        Else
                            wn_percentualminimo = retorna_valor_minimo_compra_cashback(tbCashback.Rows(0).Item("percentualmincabec"), wn_totalcash)
                            cmdCashback.Text = "Cashback de R$ " & Format(wn_totalcash, "n2") & vbNewLine & "Compra Mínima R$ " & Format(wn_percentualminimo, "n2")
                        End If
                        cmdCashback.Visible = True
                        wn_tipocashcupomescolhido = 1
                        ' The amount is kept rounded to cents for the later price spreading.
                        wn_valorcashback = Math.Round(wn_totalcash, 2)

                    Case 2
                        apagar_cash_diferente(2)
                        cmdCashback.Text = "Cupom de Desconto"
                        cmdCashback.Visible = True
                        wn_tipocashcupomescolhido = 2
                        ' For this kind the total is a percentage that calcular_cupomdesconto
                        ' applies to each item.
                        wn_descontocupom = Math.Round(wn_totalcupom, 2)

                    Case 3
                        apagar_cash_diferente(3)
                        cmdCashback.Text = "Cupom em R$"
                        If tbCashback.Rows(0).Item("compraminima") <> 0 Then
                            wn_percentualminimo = tbCashback.Rows(0).Item("compraminima")
                        End If
                        cmdCashback.Visible = True
                        wn_tipocashcupomescolhido = 3
                        wn_valorcupomreais = Math.Round(wn_totalcupomreais, 2)

                End Select


            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' The result is written to wn_opcoescashcupom rather than returned, and the function always
    ''' returns True. The seven conditions are mutually exclusive, so at most one assignment runs.
    ''' </summary>
    Function determinar_tipos_cashcupom(ByVal wn_totalcash As Single, ByVal wn_totalcupom As Single, ByVal wn_totalcupomreais As Single) As Boolean

        ' The digits of the code list which kinds have a non-zero total: 1 cashback, 2 percentage
        ' coupon, 3 coupon in reais. Example: cashback plus coupon in reais gives 13. When all
        ' three totals are zero, no branch matches and the code stays 0.
        wn_opcoescashcupom = 0
        If wn_totalcash <> 0 And wn_totalcupom = 0 And wn_totalcupomreais = 0 Then
            wn_opcoescashcupom = 1
        End If

        If wn_totalcash = 0 And wn_totalcupom <> 0 And wn_totalcupomreais = 0 Then
            wn_opcoescashcupom = 2
        End If

        If wn_totalcash = 0 And wn_totalcupom = 0 And wn_totalcupomreais <> 0 Then
            wn_opcoescashcupom = 3
        End If

        If wn_totalcash <> 0 And wn_totalcupom <> 0 And wn_totalcupomreais = 0 Then
            wn_opcoescashcupom = 12
        End If

        If wn_totalcash <> 0 And wn_totalcupom = 0 And wn_totalcupomreais <> 0 Then
            wn_opcoescashcupom = 13
        End If

        If wn_totalcash = 0 And wn_totalcupom <> 0 And wn_totalcupomreais <> 0 Then
            wn_opcoescashcupom = 23
        End If

        If wn_totalcash <> 0 And wn_totalcupom <> 0 And wn_totalcupomreais <> 0 Then
            wn_opcoescashcupom = 123
        End If


        Return True
    End Function


    ''' <summary>
    ''' Rows are visited backwards so indexes stay valid if a Delete removes a row at once.
    ''' AcceptChanges then drops every row marked deleted, leaving only rows of the given type.
    ''' </summary>
    Function apagar_cash_diferente(ByVal wn_codtipo As Integer) As Boolean
        Dim i As Integer
        For i = tbCashback.Rows.Count - 1 To 0 Step -1
            If tbCashback.Rows(i).Item("cod_tipo") <> wn_codtipo Then
                tbCashback.Rows(i).Delete()
            End If
        Next

        tbCashback.AcceptChanges()

        Return True
    End Function


    ''' <summary>
    ''' Access type "D" queries directly. Any other value calls the web service at the address in
    ''' wc_cnWeb. On any failure the columns are cleared and the outcome rests on tb_Vazia.
    ''' </summary>
    Function carregar_cashback(ByVal wn_codcliente As Integer) As Boolean
        tbCashback.Rows.Clear()


        If wc_tipoacesso = "D" Then
            Try
                tbCashback = buscar_cashback_cliente(wn_wregcliente, wn_codcliente)

            Catch ex As Exception
                tbCashback.Columns.Clear()
            End Try

        Else
            Try

                Dim wService As New webLordaNor.ServiceNVSoapClient
                Try
                    wService.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbCashback = wService.buscar_cashback_cliente(wn_wregcliente, wn_codcliente)
                Finally
                    ' Abort runs in Finally, so the client channel is torn down whether the call
                    ' returned or threw.
                    wService.Abort()
                End Try

            Catch ex As Exception
                tbCashback.Columns.Clear()
            End Try
        End If

        If tb_Vazia(tbCashback) Then
            Return False
        Else
            Return True
        End If

    End Function


    ''' <summary>
    ''' The fixed cashback amount becomes a percentage of the original value of items with positive
    ''' quantity, and that percentage is applied to each such item's original price. For example, a
    ''' total of 200.00 with cashback 30.00 gives 15%, so an item at 99.99 becomes 84.99.
    ''' </summary>
    Function calcular_cashback() As Boolean
        Dim i As Integer
        Dim wn_preco As Single = 0
        Dim wn_total As Single = 0
        Dim wn_percentualdesconto As Single = 0
        Dim wn_descontocashamosttra As Single = 0
        Dim wn_diferenca As Single = 0

        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1
            With DsVenda.pedidovenda.Rows(i)
                If .Item("qtd") > 0 Then
                    wn_total = wn_total + (.Item("precovendaoriginal") * .Item("qtd"))
                End If

            End With
        Next

        wn_percentualdesconto = (100 * wn_valorcashback) / wn_total
        wn_percentualdesconto = Math.Round(wn_percentualdesconto, 2)
        ' The percentage is kept in wn_descontocashback for the rest of the sale.
        wn_descontocashback = wn_percentualdesconto
        'tira o desconto do cashback

        wn_total = 0

        'recalcula os totais
        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1
            With DsVenda.pedidovenda.Rows(i)

                ' Rows with quantity zero or below keep their current price but are still added to
                ' the recomputed total below.
                If .Item("qtd") > 0 Then
                    wn_preco = .Item("precovendaoriginal") * (1 - (wn_percentualdesconto / 100))
                    wn_preco = Math.Round(wn_preco, 2)

                    .Item("precovenda") = wn_preco

                    ' The discount is measured from the list price preco, so it covers the order's
                    ' own discount plus the cashback share.
                    .Item("desconto") = Math.Round(.Item("preco") - wn_preco, 2)

                End If


                wn_total = wn_total + (.Item("precovenda") * .Item("qtd"))

            End With

        Next

        'considerar arredondamento
        wn_descontocashamosttra = wn_valorinicial - wn_valorcashback
        ' The target is the sale total minus cashback. In the two-order flow that is the combined
        ' total: 200.50 - 30.00 gives 170.50.
        wn_descontocashamosttra = Math.Round(wn_descontocashamosttra, 2)

        wn_total = Math.Round(wn_total, 2)
        If wn_descontocashamosttra <> wn_total Then
            wn_diferenca = wn_total - wn_descontocashamosttra
            wn_diferenca = Math.Round(wn_diferenca, 2)

            If wn_diferenca <> 0 Then
                ' The difference is items total minus target. If the items sum to 170.48 against
                ' 170.50, -0.02 is passed and the adjusted item's price rises by 0.02.
                acertar_arredondamento_cashbak(wn_diferenca)
            End If

        End If

        ' Commits the price edits so the rows no longer count as modified.
        DsVenda.pedidovenda.AcceptChanges()
        Return True
    End Function


    ''' <summary>
    ''' Moves the whole rounding gap onto the first row with quantity exactly 1. There the price
    ''' change equals the total change, so discount plus price for that row is unchanged. If no such
    ''' row exists, nothing is adjusted and the gap remains.
    ''' </summary>
    Function acertar_arredondamento_cashbak(ByVal wn_dif As Single) As Boolean
        Dim i As Integer
        Dim wn_novofinal As Single
        Dim wn_novopreco As Single

        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1

            With DsVenda.pedidovenda.Rows(i)
                If .Item("qtd") = 1 Then
                    wn_novofinal = .Item("desconto") + wn_dif
                    wn_novopreco = .Item("precovenda") - wn_dif
                    .Item("desconto") = wn_novofinal
                    .Item("precovenda") = wn_novopreco
                    Exit For
                End If
            End With
        Next

        Return True
    End Function


    ''' <summary>
    ''' Credits are refused once any payment line exists, since applying them changes item prices
    ''' and the sale total.
    ''' </summary>
    Private Sub cmdCashback_Click(sender As Object, e As EventArgs) Handles cmdCashback.Click
        wl_usocashbackparcial = False

        If DsCaixa.pagto_venda.Rows.Count <> 0 Then
            If wn_tipocashcupomescolhido = 1 Then
                mensagem("Atenção!", "Cashback deve ser utilizado antes de selecionar alguma forma de pagamento.")
            Else
                mensagem("Atenção!", "Cupom de Desconto deve ser utilizado antes de selecionar alguma forma de pagamento.")
            End If

            Exit Sub
        End If

        stCashback.valorparcial = 0
        ' When a minimum applies and partial use is allowed, the partial value is preset to that
        ' percentage of the sale total, for example 20% of 200.50 = 40.10.
        If tbCashback.Rows(0).Item("percentualmincabec") <> 100 Then
            If tbCashback.Rows(0).Item("permiteparcial") = True Then
                stCashback.valorparcial = retorna_valor_parcial_cashback(tbCashback.Rows(0).Item("percentualmincabec"), wn_valorinicial)
            End If
        End If

        stCashback.confirma = False
        ' The dialog sets stCashback.confirma. Only when it is True does the chosen kind's routine
        ' run.
        frmCB_Validar.ShowDialog()
        If stCashback.confirma = False Then
            Exit Sub
        Else

            Select Case wn_tipocashcupomescolhido
                Case 1
                    utilizacao_cashback()

                Case 2
                    utilizacao_cupom()

                Case 3
                    utilizacao_cupom_reais()
            End Select
        End If
    End Sub

    Function retorna_valor_minimo_compra_cashback(ByVal wn_percentualmin As Single, ByVal wn_valorcashback As Single) As Single
        Dim wn_valormincashback As Single

        ' Worked example: cashback 30 at 20% gives 150. Cashback 25 at 30% gives 83.33, then 84.
        wn_valormincashback = (wn_valorcashback * 100) / wn_percentualmin
        ' Rounding to cents before the ceiling keeps floating noise such as 150.0000001 from being
        ' raised to 151.
        wn_valormincashback = Math.Round(wn_valormincashback, 2)
        wn_valormincashback = Math.Ceiling(wn_valormincashback)

        Return wn_valormincashback

    End Function

    ''' <summary>
    ''' Gives the partial amount as a percentage of the sale value, rounded to cents, so 20% of
    ''' 170.00 gives 34.00.
    ''' </summary>
    Function retorna_valor_parcial_cashback(ByVal wn_percentualmin As Single, ByVal wn_valorvenda As Single) As Single
        Dim wn_valormincashback As Single

        wn_valormincashback = wn_valorvenda * wn_percentualmin / 100
        wn_valormincashback = Math.Round(wn_valormincashback, 2)

        Return wn_valormincashback

    End Function


    Function utilizacao_cashback() As Boolean
        Dim wn_valornovo As Single
        Dim wn_percminimo, wn_valormincashback, wn_valorparcial As Single

        ' The amount to use is read from stCashback.valor and must not exceed the sale total.
        wn_valorcashback = stCashback.valor
        If wn_valorcashback > wn_valorinicial Then
            mensagem("Atenção!", "Valor do Cashback não pode ser maior que o Valor da Venda.")
            retirar_validacao()
            Return False
        Else
            wn_percminimo = tbCashback.Rows(0).Item("percentualmincabec")
            wn_valormincashback = retorna_valor_minimo_compra_cashback(wn_percminimo, wn_valorcashback)
            wn_valorparcial = retorna_valor_parcial_cashback(wn_percminimo, wn_valorinicial)
            ' When the sale is below the minimum, the partial amount is offered if allowed. For
            ' example, cashback 50 at 20% needs 250. A sale of 200.50 then gets an offer of 40.10,
            ' and accepting it replaces the cashback amount with that value.
            If wn_valorinicial < wn_valormincashback Then

                If tbCashback.Rows(0).Item("permiteparcial") = True Then
                    stCashback.confirmaparcial = False
                    stCashback.valortotal = wn_valorcashback
                    stCashback.compraminima = wn_valormincashback
                    stCashback.valorparcial = wn_valorparcial
                    frmCB_PerimirUsoParcial.ShowDialog()
                    If stCashback.confirmaparcial Then
                        wl_usocashbackparcial = True
                        wn_valorcashback = wn_valorparcial
                    Else
                        retirar_validacao()
                        Return False
                    End If
                Else
                    mensagem("Atenção!", "Para utilizar este Cashback, o valor mínimo da venda deverá ser R$ " & Format(wn_valormincashback, "n2") & ".")
                    retirar_validacao()
                    Return False
                End If

            End If

            If Not confirma("Cashback", "Deseja utilizar Cashback no valor de R$ " & Format(wn_valorcashback, "n2") & " ?") Then
                ' Declining here leaves through Exit Function with the default False and, unlike
                ' the other refusals, does not call retirar_validacao.
                Exit Function
            End If

            'validar coodigo validacao
            If validar_codigo_cashback_cupom(0) = False Then
                retirar_validacao()
                Return False
            End If

            ' Only after the code check passes are the flags set and item prices changed.
            wl_cashbackcupomvalidado = True

            wn_valornovo = 0
            'reponho o desconto original
            inicializar_precoliquido_precoliquidooriginal()

            'faz cálculo do desconto parcial sobre todos itens
            calcular_cashback()

            cmdCashback.Text = "Cashbak Utilizado" & vbNewLine & "Valor R$ " & Format(wn_valorcashback, "n2")
            bloqueio_tela_cashcupom(True)
            ' The new total drives both the balance and the labels: 200.50 - 40.10 = 160.40. The
            ' amount already paid is kept.
            wn_valornovo = Math.Round(wn_valorinicial - wn_valorcashback, 2)
            calcular_saldo(wn_valornovo)
            exibir_label_totais(wn_valornovo, wn_valorpago, False)
            wl_cashbackutilizado = True

            Return True

        End If
    End Function

    ''' <summary>
    ''' wn_descontocupom is applied as a percentage to every row, whatever its quantity, starting
    ''' from the original net price. For example, 10% on 59.90 gives 53.91. No rounding gap is
    ''' redistributed here.
    ''' </summary>
    Function calcular_cupomdesconto() As Boolean
        Dim i As Integer
        Dim wn_preco As Single = 0
        Dim wn_total As Single = 0

        'recalcula com desconto do cupom
        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1
            With DsVenda.pedidovenda.Rows(i)

                wn_preco = .Item("precovendaoriginal") * (1 - (wn_descontocupom / 100))
                wn_preco = Math.Round(wn_preco, 2)

                .Item("precovenda") = wn_preco

                .Item("desconto") = Math.Round(.Item("preco") - wn_preco, 2)

                wn_total = wn_total + (wn_preco * .Item("qtd"))
            End With

        Next

        DsVenda.pedidovenda.AcceptChanges()
        Return True
    End Function

End Class
End Namespace
