' Applies discount coupons while a sale is being closed, and also handles order freight, order
' printing and deletion of an exchange invoice, as part of frmFecharVenda. A percentage coupon
' (utilizacao_cupom) and a fixed-value coupon (utilizacao_cupom_reais) follow the same path: check
' the rules, confirm with the user, validate the codes remotely, rewrite precovenda on the
' DsVenda.pedidovenda rows, refresh the balance and totals, and lock the screen through
' bloqueio_tela_cashcupom. Remote calls go to WebServiceLocal when wc_tipoacesso is "D" and
' otherwise to a SOAP client pointed at wc_cnWeb. Each result is a table whose first row carries a
' vf flag and a mensagem. Shared state is kept in form-level values such as wn_valorinicial,
' wn_valorpago and stCashback, and in the validou column of tbCashback, which decides which codes
' are sent.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Namespace DalreNix
Partial Public Class frmFecharVenda
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variaveis "

#End Region

#Region "Rotinas"
    ''' <summary>
    ''' Passing True locks the coupon button, hides the first two header buttons of fraCliente and
    ''' disables order editing, sale start and GroupControl2, so the items cannot change once a
    ''' coupon has repriced them. Passing False restores them and gives the button a dark green
    ''' background. fraCliente must have at least two custom header buttons, and the function always
    ''' returns True.
    ''' </summary>
    Public Function bloqueio_tela_cashcupom(ByVal wl_bloqueio As Boolean) As Boolean
        If wl_bloqueio = True Then
            cmdCashback.Appearance.BackColor = Color.Transparent
            cmdCashback.Appearance.ForeColor = Color.Black
            cmdCashback.Enabled = False

            fraCliente.CustomHeaderButtons.Item(0).Properties.Visible = False
            fraCliente.CustomHeaderButtons.Item(1).Properties.Visible = False

            cmdEditarPedido.Enabled = False
            cmdIniciarVenda.Enabled = False
            GroupControl2.Enabled = False
        Else
            cmdCashback.Enabled = True
            cmdCashback.Appearance.BackColor = Color.FromArgb(0, 64, 0)
            cmdCashback.Appearance.ForeColor = Color.White

            fraCliente.CustomHeaderButtons.Item(0).Properties.Visible = True
            fraCliente.CustomHeaderButtons.Item(1).Properties.Visible = True

            cmdEditarPedido.Enabled = True
            cmdIniciarVenda.Enabled = True
            GroupControl2.Enabled = True
        End If
        Return True
    End Function

    ''' <summary>
    ''' Percentage coupon. The rule checks and the server validation run before any price is
    ''' touched, so an early return leaves the rows unchanged. Only after validation are the prices
    ''' reset and recalculated, and the amount the coupon removed is stored in wn_valorcupom.
    ''' </summary>
    Public Function utilizacao_cupom() As Boolean

        wn_descontocupom = stCashback.valor
        ' Incidence is the gross value of the items whose brand and category match the coupon.
        ' When it is zero, no item qualifies and the coupon is refused.
        stCashback.incidecupom = valor_venda_incide_cupom(stCashback.valor, stCashback.marca, stCashback.categoria)

        If stCashback.incidecupom = 0 Then
            mensagem("Atenção!", "Este pedido não possui produtos para utilização deste Cupom de Desconto. Verifique as regras do Cupom.")
            Return False
        End If

        stCashback.valorefetivodescontocupom = 0
        Dim wn_somacupom As Single = somatoria_itens()
        ' The server is given the discount as a percentage of the whole order. For example, a 10%
        ' coupon with an incidence of 200 and an item total of 500 gives a discount of 20, and 100
        ' * 20 / 500 gives 4.00.
        Dim wn_valordesconto As Single = wn_descontocupom * stCashback.incidecupom / 100
        stCashback.valorefetivodescontocupom = 100 * wn_valordesconto / wn_somacupom
        stCashback.valorefetivodescontocupom = Math.Round(stCashback.valorefetivodescontocupom, 2)

        If confirma("Cupom Desconto", "Deseja utilizar Cupom de Desconto de " & Format(wn_descontocupom, "n0") & "% ?" & vbCrLf & "Será aplicado desconto sobre R$ " & Format(stCashback.incidecupom, "n2") & ".") = False Then
            Return False
        End If

        If validar_codigo_cashback_cupom(stCashback.valorefetivodescontocupom) = False Then
            retirar_validacao()
            Return False
        End If

        'Verificar regras para utilizacao
        wl_cashbackcupomvalidado = True
        ' Prices are reset before calcular_cupomdesconto runs, so the discount is applied to the
        ' original values and never stacks on an earlier one.
        inicializar_precoliquido_precoliquidooriginal()
        calcular_cupomdesconto()

        cmdCashback.Text = "Cupom Utilizado" & vbCrLf & Format(wn_descontocupom, "n0") & "%"
        bloqueio_tela_cashcupom(True)

        Dim wn_tot As Single = somatoria_itens()
        ' The order is summed again after repricing. The difference from the starting total is the
        ' amount the coupon actually removed, rounded to cents.
        wn_valorcupom = Math.Round(wn_valorinicial - wn_tot, 2)
        calcular_saldo(wn_tot)
        exibir_label_totais(wn_tot, wn_valorpago, False)

        wl_cupomutilizado = True
        Return True
    End Function

    ''' <summary>
    ''' Adds precovenda * qtd for every row that aplicar_cupom_para_marca_categoria accepts, then
    ''' rounds the result to two decimals. Rows with a negative quantity subtract from the sum.
    ''' </summary>
    Public Function valor_venda_incide_cupom(ByVal wn_desconto As Single, ByVal wn_marca As Integer, ByVal wn_categoria As Integer) As Single

        Dim wn_valorincide As Single = 0
        Dim i As Integer

        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1
            With DsVenda.pedidovenda.Rows(i)
                If aplicar_cupom_para_marca_categoria(.Item("cod_marca"), wn_marca, .Item("cod_categoria"), wn_categoria) = True Then
                    wn_valorincide = wn_valorincide + (.Item("precovenda") * .Item("qtd"))
                End If
            End With
        Next

        Return Math.Round(wn_valorincide, 2)
    End Function
    ''' <summary>
    ''' A coupon brand or category of zero means "any". Both zero: every item matches. Brand zero
    ''' only: the category must match. Category zero only: the brand must match. Both set: both must
    ''' match. For example, a coupon with brand 0 and category 5 accepts every category-5 item,
    ''' whatever its brand.
    ''' </summary>
    Public Function aplicar_cupom_para_marca_categoria(ByVal wn_marca As Integer, ByVal wn_marcacupom As Integer, ByVal wn_categoria As Integer, ByVal wn_categoriacupom As Integer) As Boolean

        Dim wl_retorno As Boolean = False

        If wn_marcacupom = 0 And wn_categoriacupom = 0 Then
            wl_retorno = True
        Else
            If wn_marcacupom = 0 Then
                If wn_categoria = wn_categoriacupom Then
                    wl_retorno = True
                End If
            Else
                If wn_categoriacupom = 0 Then
                    If wn_marca = wn_marcacupom Then
                        wl_retorno = True
                    End If
                Else
                    If wn_categoria = wn_categoriacupom And wn_marca = wn_marcacupom Then
                        wl_retorno = True
                    End If
                End If
            End If
        End If

        Return wl_retorno

    End Function

    ''' <summary>
    ''' Fixed-value coupon. Unlike the percentage path, this one checks the sale total and the
    ''' minimum purchase before asking the user, and clears the validation flags when either check
    ''' fails.
    ''' </summary>
    Public Function utilizacao_cupom_reais() As Boolean

        wn_valorcupomreais = stCashback.valor

        'Testa Valor do Cupom menor que Valor da Venda
        If wn_valorcupomreais > wn_valorinicial Then
            mensagem("Atenção!", "Valor do Cupom não pode ser maior que o Valor da Venda.")
            retirar_validacao()
            Return False
        End If

        'Testa Valor Mínimo Venda
        Dim wn_compraminima As Single = stCashback.compraminima
        If wn_valorinicial < wn_compraminima Then
            mensagem("Atenção!", "Para utilizar este Cupom, o valor mínimo da venda deverá ser R$ " & Format(wn_compraminima, "n2") & ".")
            retirar_validacao()
            Return False
        End If

        'Verificar regras para utilizacao
        If confirma("Cupom", "Deseja utilizar o Cupom no valor de R$ " & Format(wn_valorcupomreais, "n2") & " ?") = False Then
            Return False
        End If

        'Validar Codigo Cashback 
        If validar_codigo_cashback_cupom(0) = False Then
            retirar_validacao()
            Return False
        End If

        'Calcular vendas de acordo com valor para desconto em cupom
        wl_cashbackcupomvalidado = True
        Dim wn_desconto As Single = 0
        inicializar_precoliquido_precoliquidooriginal()
        calcular_cupom_reais()

        cmdCashback.Text = "Cupom Utilizado" & vbCrLf & "Valor R$ " & Format(wn_valorcupomreais, "n2")
        bloqueio_tela_cashcupom(True)

        ' The remaining amount is the starting value minus the coupon, not a new sum of the rows.
        ' calcular_cupom_reais has already adjusted the rows to match this figure.
        Dim wn_Venda As Single = Math.Round(wn_valorinicial - wn_valorcupomreais, 2)

        calcular_saldo(wn_Venda)
        exibir_label_totais(wn_Venda, wn_valorpago, False)

        wl_cupomutilizadoreais = True

        Return True
    End Function

    ''' <summary>
    ''' Spreads a fixed-value coupon over the items as one common percentage. Only rows with a
    ''' positive quantity are repriced, but every row counts toward the repriced total.
    ''' </summary>
    Public Function calcular_cupom_reais() As Boolean
        Dim i As Integer
        Dim wn_precoliquido As Single = 0
        Dim wn_precoliquido_original As Single = 0
        Dim wn_rateio As Single

        With DsVenda.pedidovenda
            For i = 0 To .Rows.Count() - 1
                With .Rows(i)
                    If .Item("qtd") > 0 Then
                        wn_precoliquido_original = wn_precoliquido_original + (.Item("precovendaoriginal") * .Item("qtd"))
                    End If
                End With
            Next
        End With

        ' The coupon is turned into a percentage of the original value of the positive-quantity
        ' items. For example, a coupon of 25 on items worth 250 gives a rate of 10.00, so an item
        ' originally priced 39.90 becomes 35.91.
        wn_rateio = 100 * wn_valorcupomreais / wn_precoliquido_original
        wn_rateio = Math.Round(wn_rateio, 2)
        ' The same rate is stored in wn_descontocashback for use elsewhere on the form.
        wn_descontocashback = wn_rateio

        Dim wn_venda As Single = 0

        With DsVenda.pedidovenda
            For i = 0 To .Rows.Count() - 1
                With .Rows(i)
                    If .Item("qtd") > 0 Then
                        wn_precoliquido = .Item("precovendaoriginal") * (1 - (wn_rateio / 100))
                        wn_precoliquido = Math.Round(wn_precoliquido, 2)

                        .Item("precovenda") = wn_precoliquido
                        ' The discount is measured against preco, not precovendaoriginal, so it
                        ' includes any reduction made before the coupon.
                        .Item("desconto") = Math.Round(.Item("preco") - wn_precoliquido, 2)
                    End If
                    wn_venda = wn_venda + (.Item("precovenda") * .Item("qtd"))
                End With
            Next
        End With

        Dim wn_diferenca As Single
        Dim wn_vendainformada As Single

        wn_vendainformada = Math.Round(wn_valorinicial - wn_valorcupomreais, 2)
        wn_venda = Math.Round(wn_venda, 2)

        ' Rounding each item separately can leave the total a few cents away from wn_valorinicial
        ' - coupon. That difference is passed to acertar_arredondamento_cashbak so the rows add up
        ' to the expected amount.
        If wn_vendainformada <> wn_venda Then
            wn_diferenca = wn_venda - wn_vendainformada
            wn_diferenca = Math.Round(wn_diferenca, 2)
            If wn_diferenca <> 0 Then
                acertar_arredondamento_cashbak(wn_diferenca)
            End If
        End If

        ' Commits the price edits on the rows, so they no longer appear as pending changes.
        DsVenda.pedidovenda.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Returns the sum of precovenda * qtd over every row without rounding. Callers round the
    ''' result where they need to.
    ''' </summary>
    Public Function somatoria_itens() As Single

        Dim wn_total As Single = 0
        Dim i As Integer


        With DsVenda.pedidovenda
            For i = 0 To .Rows.Count() - 1
                With .Rows(i)
                    wn_total = wn_total + (.Item("precovenda") * .Item("qtd"))
                End With
            Next
        End With

        Return wn_total

    End Function

    ''' <summary>
    ''' Sets validou to False on every row of tbCashback, so later validation or reversal calls send
    ''' no codes. The failure paths call this after a rejection.
    ''' </summary>
    Public Function retirar_validacao() As Boolean
        Dim i As Integer
        For i = 0 To tbCashback.Rows.Count - 1
            With tbCashback.Rows(i)
                .Item("validou") = False
            End With
        Next
        Return True
    End Function


    ''' <summary>
    ''' Sends every code flagged validou to the server, each with its proportional sale and issue
    ''' amounts. The percentage path passes the effective discount percentage, and the fixed-value
    ''' path passes 0. It returns False, after telling the user, when there is no response or when
    ''' the server's vf is False.
    ''' </summary>
    Public Function validar_codigo_cashback_cupom(ByVal wn_valorefetivocupomdesconto As Single) As Boolean

        Dim tbRetorno As New DataTable
        Dim i As Integer
        Dim tbCodigos As New DataTable("codigos")
        tbCodigos.Columns.Add("vlvenda", GetType(Single))
        tbCodigos.Columns.Add("vlemissao", GetType(Single))
        tbCodigos.Columns.Add("codigo", GetType(Integer))

        For i = 0 To tbCashback.Rows.Count - 1
            With tbCashback.Rows(i)
                If .Item("validou") = True Then
                    If .Item("cod_tipo") = 1 Then
                        If wl_usocashbackparcial = True Then
                            ' For a type-1 code used partially, the issued value is scaled by the
                            ' share used. For example, vlemissao 50 with valorparcial 40 out of a
                            ' valor of 100 gives 20.00. Other codes send their full vlemissao.
                            .Item("vlemissaoproporcional") = Math.Round(.Item("vlemissao") * stCashback.valorparcial / stCashback.valor, 2)
                        Else
                            .Item("vlemissaoproporcional") = .Item("vlemissao")
                        End If
                    Else
                        .Item("vlemissaoproporcional") = .Item("vlemissao")
                    End If
                End If

            End With
        Next

        For i = 0 To tbCashback.Rows.Count - 1
            If tbCashback.Rows(i).Item("validou") = True Then
                tbCodigos.Rows.Add()
                With tbCodigos.Rows(tbCodigos.Rows.Count - 1)
                    .Item("vlvenda") = tbCashback.Rows(i).Item("vlvendaproporcional")
                    .Item("vlemissao") = tbCashback.Rows(i).Item("vlemissaoproporcional")
                    .Item("codigo") = tbCashback.Rows(i).Item("codigo")
                End With
            End If
        Next
        tbCodigos.AcceptChanges()

        'Envia tabela que contem os códigos para validar
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                ' If the call fails, the exception is swallowed and the columns of tbRetorno are
                ' cleared, so the emptiness check below reports that validation was not possible.
                tbRetorno = WebServiceLocal.frmCB_ValidarCashBack(wn_wregcliente, tbCodigos, wn_valorefetivocupomdesconto)
            Catch ex As Exception
                tbRetorno.Columns.Clear()
            End Try
        Else
            Try
                Dim WBS As New webLordaNor.ServiceNVSoapClient
                Try
                    WBS.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbRetorno = WBS.frmCB_ValidarCashBack(wn_wregcliente, tbCodigos, wn_valorefetivocupomdesconto)
                Finally
                    ' Abort runs in Finally, so the client channel is released whether the call
                    ' succeeds or throws.
                    WBS.Abort()
                End Try
            Catch ex As Exception
                tbRetorno.Columns.Clear()
            End Try
        End If

        If tb_Vazia(tbRetorno) Then
            mensagem("Atenção!", "Não foi possível validar Código de Resgate.")
            Return False
        End If
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Asks the server to undo the validation of the codes still flagged validou, sending only
    ''' their codigo. It shows no message and returns False when there is no response or when vf is
    ''' False.
    ''' </summary>
    Public Function estornar_validacao_cashback_cupom() As Boolean
        Dim tbRetorno As New DataTable
        Dim i As Integer
        Dim tbCodigos As New DataTable("codigos")
        tbCodigos.Columns.Add("codigo", GetType(Integer))

        For i = 0 To tbCashback.Rows.Count - 1
            If tbCashback.Rows(i).Item("validou") = True Then
                tbCodigos.Rows.Add()
                With tbCodigos.Rows(tbCodigos.Rows.Count - 1)
                    .Item("codigo") = tbCashback.Rows(i).Item("codigo")
                End With
            End If
        Next
        tbCodigos.AcceptChanges()

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.frmCB_EstornoValidacao(wn_wregcliente, tbCodigos)
            Catch ex As Exception
                tbRetorno.Columns.Clear()
            End Try
        Else
            Try
                Dim WBS As New webLordaNor.ServiceNVSoapClient
                Try
                    WBS.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbRetorno = WBS.frmCB_EstornoValidacao(wn_wregcliente, tbCodigos)
                Finally
                    WBS.Abort()
                End Try
            Catch ex As Exception
                tbRetorno.Columns.Clear()
            End Try
        End If

        If tb_Vazia(tbRetorno) Then
            Return False
        End If

        If tbRetorno.Rows(0).Item("vf") = False Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Builds the report data for stPedidoCliente.numeroimprime and prints or previews it once per
    ''' copy set in stLoja.viaspedido, passing the freight along. An empty dataset returns False. A
    ''' copy count of zero prints nothing but still returns True.
    ''' </summary>
    Public Function imprimir_visualizar_pedido_cliente(ByVal wl_visualizar As Boolean) As Boolean

        Dim resultado As New DataSet

        Dim i As Integer = 1

        resultado = popular_pedido_relatorio_marketplace(stPedidoCliente.numeroimprime, True)

        If resultado.Tables.Count = 0 Then
            Return False
        End If

        For i = 1 To stLoja.viaspedido
            imprimir_pedido_marketplace(wl_visualizar, resultado, wn_valorfretepedidointerno)
        Next

        Return True


    End Function

    ''' <summary>
    ''' Reads the order total from the first header row, asks the server for the freight on that
    ''' value, and adds any nonzero freight to vltotal. For example, a total of 150 with freight of
    ''' 12 becomes 162.
    ''' </summary>
    Public Function carregar_frete_pedido_interno() As Boolean

        Dim wn_valorpedido As Single = tbPedidoCabec.Rows(0).Item("vltotal")
        ' The freight is reset to zero first, so a failed call leaves no freight from an earlier
        ' call.
        wn_valorfretepedidointerno = 0
        Dim wl_sucesso As Boolean = True
        Dim tbFrete As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                ' The waiting indicator is closed in Finally, so it also goes away when the call
                ' throws.
                exibir_aguardando()
                tbFrete = WebServiceLocal.frmMarketplace_PedidosLojas_VerificarFrete(wn_wregcliente, wn_valorpedido)
            Catch ex As Exception
                wl_sucesso = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WBS As New webLordaNor.ServiceNVSoapClient
                Try
                    WBS.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbFrete = WBS.frmMarketplace_PedidosLojas_VerificarFrete(wn_wregcliente, wn_valorpedido)
                Finally
                    WBS.Abort()
                End Try
            Catch ex As Exception
                wl_sucesso = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_sucesso = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If tbFrete.Rows(0).Item("vf") = False Then
            erro_comum(tbFrete.Rows(0).Item("mensagem"))
            Return False
        Else
            wn_valorfretepedidointerno = tbFrete.Rows(0).Item("valorfrete")
            If wn_valorfretepedidointerno <> 0 Then
                tbPedidoCabec.Rows(0).Item("vltotal") = tbPedidoCabec.Rows(0).Item("vltotal") + wn_valorfretepedidointerno
            End If
            Return True
        End If

    End Function

    ''' <summary>
    ''' Appends the freight as a row with quantity 1 and all three prices equal to the freight. With
    ''' brand and category 0, it counts toward coupon incidence only when the coupon has both brand
    ''' and category set to 0. Any error is swallowed, so the function always returns True.
    ''' </summary>
    Public Function incluir_frete_item_pedido() As Boolean

        Try
            'Inclui Frete como item do pedido
            DsVenda.pedidovenda.Rows.Add()
            With DsVenda.pedidovenda.Rows(DsVenda.pedidovenda.Rows.Count - 1)
                .Item("cod_produto") = 0
                .Item("codigo") = "000"
                .Item("descricao") = "FRETE"
                .Item("descricao_marca") = ""
                .Item("descricao_modelo") = ""
                .Item("cod_modelo") = 0
                .Item("cortamanho") = ""
                .Item("qtd") = 1
                .Item("preco") = wn_valorfretepedidointerno
                .Item("precovenda") = wn_valorfretepedidointerno
                .Item("precovendaoriginal") = wn_valorfretepedidointerno
                .Item("desconto") = 0
                .Item("descontooriginal") = 0
                .Item("chavebanca") = 0
                .Item("operacao") = "S"
                .Item("cod_marca") = 0
                .Item("cod_categoria") = 0
            End With
        Catch ex As Exception
            'Nao incluir Frete
        End Try

        Return True


    End Function
    Private Sub cmdConsultaPreço_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConsultaPreco.ItemClick
        Call chamada_formularios.chamar_formulario(0, 20, 0)
    End Sub

    Private Sub cmdConsultaEstoque_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConsultaEstoque.ItemClick
        Call chamada_formularios.chamar_formulario(0, 10, 0)
    End Sub

#End Region


#Region "Troca"

#Region "Rotinas"
    ''' <summary>
    ''' Deletes the exchange invoice linked to the order, then clears the link on the local order.
    ''' With no invoice code it returns True. A status of 0 means the lookup failed and it returns
    ''' False. Status 1 returns True and leaves the invoice in place. Any other status (2) deletes
    ''' the invoice.
    ''' </summary>
    Public Function apagar_nfe_acertar_pedido() As Boolean
        If stNFE.codigonfegerada = 0 Then
            Return True
        End If

        Select Case verificar_status_nfe(stNFE.codigonfegerada)
            Case 0
                Return False
            Case 1
                Return True
            Case Else
                Dim tbTabelas As New DataTable("tabelas")
                Dim tbCampos As New DataTable("campos")

                Call tabelas_IUD_criar(tbTabelas, tbCampos)

                ' Items and references are queued for deletion before the header, so the child
                ' rows are removed before the record they point to.
                tabelas_IUD_inserirtabela(tbTabelas, "delete", "nfe_itens", "cod_cabec", stNFE.codigonfegerada)
                tabelas_IUD_inserirtabela(tbTabelas, "delete", "nfe_ref", "cod_cabec", stNFE.codigonfegerada)
                tabelas_IUD_inserirtabela(tbTabelas, "delete", "nfe_cabec", "codigo", stNFE.codigonfegerada)

                Dim wl_sucesso As Boolean = True
                Dim tbRetorno As New DataTable

                If wc_tipoacesso = "D" Then
                    Try
                        exibir_aguardando()
                        tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
                    Catch ex As Exception
                        wl_sucesso = False
                    Finally
                        fechar_aguardando()
                    End Try
                Else
                    Try
                        exibir_aguardando()
                        Dim WBS As New webLordaNor.ServiceNVSoapClient
                        Try
                            WBS.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                            tbRetorno = WBS.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
                        Finally
                            WBS.Abort()
                        End Try
                    Catch ex As Exception
                        wl_sucesso = False
                    Finally
                        fechar_aguardando()
                    End Try
                End If

                ' Failure here happens before the local update, so the order keeps its invoice
                ' code and the operation can be repeated.
                If wl_sucesso = False Then
                    mensagem("Atenção!", "Nota Fiscal de Troca não foi apagada. Avisar Retaguarda.")
                    Return False
                End If

                If tbRetorno.Rows(0).Item("vf") = False Then
                    'Erro Atualizar Tabelas Retaguarda
                    mensagem("Atenção!", "Nota Fiscal de Troca não foi apagada. Avisar Retaguarda.")
                    Return False
                End If

                'Apagar Codigo nota
                Dim cmdPedido As New SqlCommand
                cmdPedido.Connection = cnLoja
                cmdPedido.CommandText = "update pedido_cabec set nfe_entradaemitida=0,nfe_codigonota=0 where codigo=@pcodigo"
                cmdPedido.Parameters.Add("pcodigo", SqlDbType.Int)
                cmdPedido.Parameters("pcodigo").Value = tbPedidoCabec.Rows(0).Item("codigo")

                Try
                    abrir_cnSQL(cnLoja)
                    cmdPedido.ExecuteNonQuery()
                    fechar_cn(cnLoja)
                    Return True
                Catch
                    erro_comum(Err.Description)
                    fechar_cn(cnLoja)
                    Return False
                End Try

        End Select

    End Function

    ''' <summary>
    ''' Looks up cod_status in nfe_cabec for the given code. Exceptions are swallowed, which leaves
    ''' the table empty. It returns 0 when there is no data, 2 when the status is 2, and 1 for any
    ''' other status.
    ''' </summary>
    Public Function verificar_status_nfe(ByVal wn_codigonota As Integer) As Integer
        Dim tbRetorno As New DataTable


        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_cabec", "cod_status", "codigo", "", "codigo", wn_codigonota)
            Catch ex As Exception

            End Try
        Else
            Try
                Dim WBS As New webLordaNor.ServiceNVSoapClient
                Try
                    WBS.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbRetorno = WBS.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_cabec", "cod_status", "codigo", "", "codigo", wn_codigonota)
                Finally
                    WBS.Abort()
                End Try
            Catch ex As Exception

            End Try
        End If
        fechar_aguardando()

        If tb_Vazia(tbRetorno) Then
            fechar_aguardando()
            erro_comum("Não foi possível carregar tabelas locais.")
            Return 0
        End If

        If tbRetorno.Rows.Count = 0 Then
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possivel verificar o status atual da NF-e de troca.")
            Return 0
        End If

        If tbRetorno.Rows(0).Item("cod_status") = 2 Then
            Return 2
        Else
            Return 1
        End If


    End Function

    ''' <summary>
    ''' Passes the outstanding amount to frmSynovo. When nothing has been paid, that is the full
    ''' starting value, and zero when the starting value is zero. Otherwise it is the starting value
    ''' minus the amount paid, so 300 with 120 paid passes 180.
    ''' </summary>
    Private Sub cmdSynovo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSynovo.ItemClick
        If wn_valorpago = 0 Then
            If wn_valorinicial = 0 Then
                stFecharVenda.valorsynovo = 0
            Else
                stFecharVenda.valorsynovo = wn_valorinicial
            End If
        Else
            stFecharVenda.valorsynovo = wn_valorinicial - wn_valorpago
        End If

        frmSynovo.ShowDialog()

    End Sub

    Private Sub cmdRPE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRPE.ItemClick

        stRPE.valorcompra = 0

        ' Same remaining-balance rule as the Synovo button.
        If wn_valorpago = 0 Then
            If wn_valorinicial = 0 Then
                stRPE.valorcompra = 0
            Else
                stRPE.valorcompra = wn_valorinicial
            End If
        Else
            stRPE.valorcompra = wn_valorinicial - wn_valorpago
        End If

        ' The CPF is copied from the label text exactly as shown on screen, before the simulation
        ' dialog opens.
        stRPE.cpf = lblCPF.Text

        frmRPE_Simular.ShowDialog()

    End Sub

#End Region


#End Region


End Class
End Namespace
