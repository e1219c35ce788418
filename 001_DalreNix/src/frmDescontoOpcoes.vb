' A discount dialog for an open sales order, applying a discount either to the order line focused
' in frmPedidoCliente's grid or to the whole order, as a percentage or as a currency amount. On
' load it reads the store's discount limits. It then picks a percentage ceiling from the
' gift-voucher flag or the user type, and it captures the item price and the order totals. Each
' edit of calDesconto recomputes the net value and paints the field red when the ceiling is
' exceeded. The confirm button runs consiste_campos, then desconto_liberado, which may open the
' authorization dialog and sets the shared stDesconto flags. Only when stDesconto.autorizado is
' set does it write desconto and precovenda into frmPedidoCliente.DsVenda.pedidovenda, accept the
' changes and dispose the form.
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Runtime.Serialization.Json


Imports DevExpress.XtraEditors
Imports System.Data.SqlClient


Namespace DalreNix
Public Class frmDescontoOpcoes

    ''' <summary>
    ''' Ceiling always held as a percentage. Percentage discounts are compared to it directly, while
    ''' currency discounts are compared to this percentage converted on the item price or the order
    ''' total.
    ''' </summary>
    Dim wn_descontomaximo As Single = 0
    ''' <summary>
    ''' Store row carrying the desconto, descontovm and descontosupervisor columns; only row 0 is
    ''' ever read.
    ''' </summary>
    Dim tbDesconto As New DataTable
    ''' <summary>
    ''' Unit price (preco) of the focused line, not qty × preco, so an item-mode discount is
    ''' expressed per unit.
    ''' </summary>
    Dim wn_valoritemselecionado As Single = 0
    ''' <summary>
    ''' Order total over positive-quantity lines only, captured once at load; optTipo swaps calBruto
    ''' between this and the item price.
    ''' </summary>
    Dim wn_valorpedido As Single = 0
    ''' <summary>
    ''' Signed total including negative-quantity lines, rounded to two decimals; consiste_campos
    ''' uses it as the cap for a whole-order currency discount.
    ''' </summary>
    Public wn_totalpedidocomtroca As Single = 0

    Private Sub frmDescontoOpcoes_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.lblNivel.Text = stUsuario.descricaotipo

        Me.fraDesconto.Text = "Desconto em %"
        calDesconto.Properties.MaxLength = 6
        Me.calDesconto.BackColor = Color.White
        Me.calDesconto.ForeColor = Color.Black

        ' Option codes used throughout: optTipo 1 = item, 2 = whole order; optCalculo 1 =
        ' percentage, 2 = currency.
        Me.optTipo.EditValue = 1
        Me.optCalculo.EditValue = 1

        ' The ceiling below reads row 0 of tbDesconto, so the form disposes itself and stops
        ' loading when that table could not be filled.
        If Me.carregar_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Gift-voucher orders take descontovm regardless of user. Otherwise types 10 and 20 get
        ' 100, types 30 and 70 get 0, type 40 the supervisor column, and 50, 54, 56 and 60 the
        ' desconto column passed through Senhas.descriptografa with a key from
        ' Rotinas.strzeron(stLoja.codigo, 4). Any other type keeps 0.
        If stPedidoCliente.valemercadoria = True Then
            Me.wn_descontomaximo = tbDesconto.Rows(0).Item("descontovm")
        Else
            Select Case stUsuario.codtipoescolhido
                Case 10, 20
                    Me.wn_descontomaximo = 100.0
                Case 30
                    Me.wn_descontomaximo = 0.0
                Case 40
                    Me.wn_descontomaximo = tbDesconto.Rows(0).Item("descontosupervisor")
                Case 50, 54, 56, 60
                    Me.wn_descontomaximo = Senhas.descriptografa(tbDesconto.Rows(0).Item("desconto"), Rotinas.strzeron(stLoja.codigo, 4))
                Case 70
                    Me.wn_descontomaximo = 0.0
            End Select
        End If


        With frmPedidoCliente
            ' Row under the grid's current focus as resolved by Rotinas.wn_linhadev; later methods
            ' repeat this lookup, so each acts on whichever row is focused at that moment.
            Dim rs = .DsVenda.pedidovenda.Rows(Rotinas.wn_linhadev(.GridView1))

            Me.lblItem.Text = rs("descricao_modelo")

            ' Whole-order mode stays unselectable for one-line orders and for orders holding any
            ' combo line. A focused line with negative quantity forces whole-order mode and locks
            ' the choice.
            If .DsVenda.pedidovenda.Rows.Count = 1 Then
                Me.optTipo.Enabled = False
            Else
                If Me.verifica_se_pedido_tem_combo() = True Then
                    Me.optTipo.Enabled = False
                Else
                    Me.optTipo.Enabled = True
                    With .DsVenda.pedidovenda.Rows(Rotinas.wn_linhadev(.GridView1))
                        If .Item("qtd") < 0 Then
                            Me.optTipo.EditValue = 2
                            Me.optTipo.Enabled = False
                            Me.lblItem.Text = "PEDIDO TODO"
                        Else
                            Me.optTipo.EditValue = 1
                        End If
                    End With
                End If
            End If


            Me.wn_valoritemselecionado = rs("preco")
            Me.wn_valorpedido = Me.total_pedido_sem_troca

        End With

        Me.calDesconto.Value = 0.0
        If Me.optTipo.EditValue = 1 Then
            Me.calBruto.Value = Me.wn_valoritemselecionado
            Me.calLiquido.Value = Me.wn_valoritemselecionado
            Me.fraValorBruto.Text = "Valor do Item"
        Else
            Me.calBruto.Value = Me.wn_valorpedido
            Me.calLiquido.Value = Me.wn_valorpedido
            Me.fraValorBruto.Text = "Valor do Pedido"
        End If

        ' Stored after the option set-up; consiste_campos reads it, and it is public for other
        ' forms.
        Me.wn_totalpedidocomtroca = Me.total_pedido_com_troca
    End Sub
    ''' <summary>
    ''' Returns True at the first row whose IDCombo is neither DBNull nor zero; an empty order or
    ''' one without such rows gives False.
    ''' </summary>
    Function verifica_se_pedido_tem_combo() As Boolean
        verifica_se_pedido_tem_combo = False
        For n = 0 To frmPedidoCliente.DsVenda.pedidovenda.Rows.Count - 1
            With frmPedidoCliente.DsVenda.pedidovenda.Rows(n)
                If Not IsDBNull(.Item("IDCombo")) Then
                    If .Item("IDCombo") <> 0 Then
                        verifica_se_pedido_tem_combo = True
                        Exit Function
                    End If
                End If
            End With
        Next
    End Function
    ''' <summary>
    ''' Returns False after showing an error either when the loaded table is empty or when loading
    ''' throws; the old rows are cleared before the table is replaced.
    ''' </summary>
    Function carregar_tabelas_locais() As Boolean
        Me.tbDesconto.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            Me.tbDesconto = RotinasDados.carrega_cadastro_padrao_campos("loja", "desconto,descontovm,descontosupervisor", "chave", "")
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(Me.tbDesconto) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas locais.")

                carregar_tabelas_locais = False
                Exit Function
            End If

            carregar_tabelas_locais = True
        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)

            carregar_tabelas_locais = False
        End Try

    End Function
    Public Function total_pedido_sem_troca() As Single
        Dim wn_valorpedido As Single = 0.0
        With frmPedidoCliente
            For n = 0 To .DsVenda.pedidovenda.Rows.Count - 1
                With .DsVenda.pedidovenda.Rows(n)
                    If .Item("qtd") > 0 Then
                        wn_valorpedido += (.Item("qtd") * .Item("preco"))
                    End If
                End With
            Next
        End With

        total_pedido_sem_troca = wn_valorpedido
    End Function
    ''' <summary>
    ''' Same sum but including negative-quantity lines, rounded to two decimals: the example above
    ''' gives 25.00 − 8.00 = 17.00.
    ''' </summary>
    Public Function total_pedido_com_troca() As Single
        Dim wn_valorpedido As Single = 0.0
        With frmPedidoCliente
            For n = 0 To .DsVenda.pedidovenda.Rows.Count - 1
                With .DsVenda.pedidovenda.Rows(n)
                    wn_valorpedido += (.Item("qtd") * .Item("preco"))
                End With
            Next
        End With

        total_pedido_com_troca = Math.Round(wn_valorpedido, 2)
    End Function
    ''' <summary>
    ''' Checks in order: zero, negative, then the upper bound. A percentage is capped at 100 in both
    ''' modes. An item currency amount is capped at the focused line's unit price, and an order
    ''' currency amount at wn_totalpedidocomtroca, the total net of negative lines.
    ''' </summary>
    Function consiste_campos() As Boolean
        If Me.calDesconto.Value = 0 Then
            Rotinas.mensagem("Atenção!", "Informe o " & Me.fraDesconto.Text & ".")
            Me.calDesconto.Focus()
            Return False
        End If

        If Me.calDesconto.Value < 0 Then
            Rotinas.mensagem("Atenção!", "Desconto não pode ser menos que NEGATIVO.")
            Me.calDesconto.Focus()
            Return False
        End If

        If Me.optTipo.EditValue = 1 Then 'item
            If Me.optCalculo.EditValue = 2 Then 'valor
                With frmPedidoCliente
                    If Me.calDesconto.Value > .DsVenda.pedidovenda.Rows(Rotinas.wn_linhadev(.GridView1)).Item("preco") Then
                        Rotinas.mensagem("Atenção!", "Desconto não pode ser maior que o valor do item.")
                        Return False
                    End If
                End With
            Else    'porcentagem
                If Me.calDesconto.Value > 100 Then
                    Rotinas.mensagem("Atenção!", "% de Desconto inválido.")
                    Return False
                End If
            End If
        Else

            If Me.optCalculo.EditValue = 2 Then 'valor
                If Me.calDesconto.Value > Me.wn_totalpedidocomtroca Then
                    Rotinas.mensagem("Atenção!", "Desconto não pode ser maior que o valor total do pedido.")
                    Return False
                End If
            Else    'porcentagem
                If Me.calDesconto.Value > 100 Then
                    Rotinas.mensagem("Atenção!", "% de Desconto inválido.")
                    Return False
                End If
            End If

        End If

        Return True
    End Function
    ''' <summary>
    ''' Returns False only when the discount exceeds the ceiling and the operator declines to ask
    ''' for authorization. Both stDesconto flags are reset first so values left by an earlier run
    ''' are not reused. Within the limit, autorizado is set here; above it,
    ''' frmDescontoAutorizacaoAutomatica runs and its outcome is read from stDesconto by the caller.
    ''' </summary>
    Function desconto_liberado() As Boolean
        Dim wn_valordesconto As Single = 0.0
        Dim wx_mensagem As String = ""
        Dim wl_desconto As Boolean = False

        stDesconto.autorizado = False
        stDesconto.zerar = False

        ' stDesconto.pedidointeiro publishes the chosen scope to code outside this form, including
        ' the authorization dialog.
        If Me.optTipo.EditValue = 2 Then
            stDesconto.pedidointeiro = True
        Else
            stDesconto.pedidointeiro = False
        End If

        ' Percentages are compared with the ceiling directly. Currency amounts are compared with
        ' the ceiling converted to money: 10% on a 25.00 order allows 2.50.
        If Me.optCalculo.EditValue = 1 Then
            If Me.calDesconto.Value > Me.wn_descontomaximo Then
                wl_desconto = True
                wx_mensagem = "Desconto não pode ser maior que " & Format(Me.wn_descontomaximo, "n2") & " %." & vbNewLine &
                "Deseja solicitar autorização ?"
            End If
        Else    'valor
            If Me.optTipo.EditValue = 1 Then   'item
                With frmPedidoCliente
                    With .DsVenda.pedidovenda.Rows(Rotinas.wn_linhadev(.GridView1))
                        wn_valordesconto = Math.Round(.Item("preco") * Me.wn_descontomaximo / 100, 2)
                    End With
                End With
            Else    'pedido
                wn_valordesconto = Math.Round(Me.total_pedido_sem_troca * Me.wn_descontomaximo / 100, 2)
            End If

            If Me.calDesconto.Value > wn_valordesconto Then
                wl_desconto = True
                wx_mensagem = "Desconto não pode ser maior que R$ " & Format(wn_valordesconto, "n2") & "." & vbNewLine &
                "Deseja solicitar autorização ?"
            End If
        End If

        If wl_desconto = True Then
            If Rotinas.confirma("Desconto", wx_mensagem) = True Then
                frmDescontoAutorizacaoAutomatica.ShowDialog()

                If stDesconto.autorizado = False Then
                    Me.calDesconto.Focus()
                    Return True
                End If
            Else
                stDesconto.autorizado = False
                Me.calDesconto.Focus()
                Return False
            End If
        Else
            stDesconto.autorizado = True
        End If

        Return True
    End Function
    Private Sub calDesconto_EditValueChanged(sender As Object, e As EventArgs) Handles calDesconto.EditValueChanged
        Me.calcular_liquido()
    End Sub
    ''' <summary>
    ''' Net is bruto × (1 − pct/100) or bruto − amount, rounded to two decimals. For example, 80.00
    ''' with 15% gives 68.00, and 80.00 with 5.00 gives 75.00. The ceiling colour is refreshed
    ''' afterwards.
    ''' </summary>
    Function calcular_liquido() As Boolean
        Dim wn_liquido As Single = 0

        If Me.optCalculo.EditValue = 1 Then
            wn_liquido = Me.calBruto.Value * (1 - (Me.calDesconto.Value / 100))
            wn_liquido = Math.Round(wn_liquido, 2)
        Else
            wn_liquido = Me.calBruto.Value - Me.calDesconto.Value
            wn_liquido = Math.Round(wn_liquido, 2)
        End If

        Me.calLiquido.Value = wn_liquido

        verifica_passaou_limite_desconto()

        Return True
    End Function
    ''' <summary>
    ''' Colour warning only; enforcement happens in desconto_liberado. Returns False without
    ''' recolouring when bruto is null or zero, which also keeps the division below from running on
    ''' zero.
    ''' </summary>
    Public Function verifica_passaou_limite_desconto() As Boolean
        If IsDBNull(Me.calBruto.Value) Then
            Return False
        End If

        If IsNothing(Me.calBruto.Value) Then
            Return False
        End If

        If Me.calBruto.Value = 0 Then
            Return False
        End If

        Dim wn_desc As Single = 0

        If Me.optCalculo.EditValue = 1 Then
            wn_desc = Me.calDesconto.Value
        Else
            ' Currency amount expressed as a percentage of bruto: 5.00 on 40.00 becomes 12.5
            ' before comparison with the ceiling.
            wn_desc = (Me.calDesconto.Value / Me.calBruto.Value) * 100
            wn_desc = wn_desc
        End If

        If wn_desc > Me.wn_descontomaximo Then
            Me.calDesconto.BackColor = Color.Firebrick
            Me.calDesconto.ForeColor = Color.White
        Else
            Me.calDesconto.BackColor = Color.White
            Me.calDesconto.ForeColor = Color.Black
        End If

        Return True
    End Function
    ''' <summary>
    ''' Changing scope swaps bruto between the unit price and the load-time order total and
    ''' recomputes the net using the discount already typed.
    ''' </summary>
    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged
        Select Case Me.optTipo.EditValue
            Case 1 'item
                Me.calBruto.Value = Me.wn_valoritemselecionado
                Me.fraValorBruto.Text = "Valor do Item"

                With frmPedidoCliente
                    Me.lblItem.Text = .DsVenda.pedidovenda.Rows(Rotinas.wn_linhadev(.GridView1)).Item("descricao_modelo")
                End With

            Case 2 'pedido todo
                Me.calBruto.Value = Me.wn_valorpedido
                Me.fraValorBruto.Text = "Valor do Pedido"
                Me.lblItem.Text = "PEDIDO TODO"
        End Select


        Me.calcular_liquido()
        Me.calDesconto.Focus()

    End Sub
    ''' <summary>
    ''' Field length allows 6 characters for a percentage and 8 for a currency amount, and the net
    ''' is recomputed because the same number now means something else.
    ''' </summary>
    Private Sub optCalculo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optCalculo.SelectedIndexChanged
        Select Case Me.optCalculo.EditValue
            Case 1
                Me.fraDesconto.Text = "Desconto em %"
                Me.calDesconto.Properties.MaxLength = 6
                Me.calcular_liquido()
            Case 2
                Me.fraDesconto.Text = "Desconto em R$"
                Me.calDesconto.Properties.MaxLength = 8
        End Select

        Me.calcular_liquido()
        Me.calDesconto.Focus()
    End Sub

    ''' <summary>
    ''' Nothing is written unless both checks pass and stDesconto.autorizado ends up True; the form
    ''' is disposed in every path that gets past the checks.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Me.consiste_campos() = False = True Then
            Exit Sub
        End If
        If Me.desconto_liberado() = False Then
            Exit Sub
        End If

        If stDesconto.autorizado = True Then

            ' When the authorization flow sets zerar, every line's desconto, preco and precovenda
            ' become 0 instead of applying the typed discount.
            If stDesconto.zerar = True Then
                With frmPedidoCliente
                    For nLinha = 0 To .DsVenda.pedidovenda.Rows.Count - 1
                        With .DsVenda.pedidovenda.Rows(nLinha)
                            .Item("desconto") = 0
                            .Item("preco") = 0
                            .Item("precovenda") = 0
                            .Item("naousarnovapromo") = False
                        End With
                    Next
                End With
            Else

                ' Whole order with a currency amount: the amount is split across positive-quantity
                ' lines in proportion to each line's value, then rounding residue is corrected.
                If Me.optTipo.EditValue = 2 And Me.optCalculo.EditValue = 2 Then 'todos os itens e valor

                    Dim wn_totalpedido As Single = 0
                    Dim wn_totalaplicado As Single = 0
                    Dim wn_percentual As Single = 0
                    Dim wn_descontounitario As Single = 0
                    Dim wn_descontolinha As Single = 0


                    wn_totalpedido = Me.total_pedido_sem_troca
                    wn_totalpedido = Math.Round(wn_totalpedido, 2)

                    With frmPedidoCliente

                        'calcular atributos temporarios
                        For n = 0 To .DsVenda.pedidovenda.Rows.Count - 1
                            With .DsVenda.pedidovenda.Rows(n)
                                If .Item("qtd") > 0 Then
                                    ' Each share is qty × preco over the sum of qty × preco
                                    ' for lines with qty above zero. Negative-quantity lines get
                                    ' no share and keep their price.
                                    wn_percentual = .Item("qtd") * .Item("preco") / wn_totalpedido
                                    ' The line discount is rounded and turned into a rounded
                                    ' per-unit discount. Requesting 10.00 on a single 3 × 10.00
                                    ' line gives a unit discount of 3.33 and a precovenda of 6.67.
                                    wn_descontolinha = Me.calDesconto.Value * wn_percentual
                                    wn_descontolinha = Math.Round(wn_descontolinha, 2)

                                    wn_descontounitario = Math.Round(wn_descontolinha / .Item("qtd"), 2)

                                    .Item("desconto") = wn_descontounitario

                                    .Item("precovenda") = .Item("preco") - wn_descontounitario
                                    .Item("naousarnovapromo") = True
                                End If
                            End With
                        Next

                        'totalizar valor aplicado separado pois existe arredondamento
                        For n = 0 To .DsVenda.pedidovenda.Rows.Count - 1
                            With .DsVenda.pedidovenda.Rows(n)
                                If .Item("qtd") > 0 Then
                                    ' Applied total is rebuilt from the rounded unit prices: the
                                    ' example yields 3 × 6.67 = 20.01.
                                    wn_totalaplicado += Math.Round(.Item("precovenda") * .Item("qtd"), 2)
                                End If
                            End With
                        Next

                        'totalizar valor total de desconto aplicado nos item do pedido
                        Dim wn_teste As Single = Math.Round(wn_totalpedido - wn_totalaplicado - Me.calDesconto.Value, 2)
                        Dim wn_desctotal As Single = 0


                        wn_desctotal = Math.Round(wn_teste, 2)

                        If wn_teste <> 0 Then
                            Dim wl_alterou_desconto As Boolean = False

                            'tentar retirar desconto do item com desconto que possui a quantidade igual 1
                            For n = 0 To .DsVenda.pedidovenda.Rows.Count - 1
                                With .DsVenda.pedidovenda.Rows(n)
                                    If .Item("qtd") = 1 Then    'pegando desconto no item com qtd igual 1 que possua desconto maior ou igual ao tentedo retirar
                                        If wn_desctotal <= .Item("desconto") Then
                                            .Item("precovenda") += wn_desctotal
                                            .Item("desconto") = .Item("preco") - .Item("precovenda")
                                            wl_alterou_desconto = True
                                            Exit For
                                        Else
                                            wn_desctotal = Math.Round(wn_desctotal - .Item("desconto"), 2)

                                            .Item("precovenda") = .Item("preco")
                                            .Item("desconto") = 0
                                        End If
                                    End If
                                End With
                            Next

                            ' Second pass runs only when no quantity-1 line absorbed the residual,
                            ' comparing against discount × qty and spreading the residual per unit
                            ' with rounding. A residual under half a cent per unit leaves the
                            ' price unchanged, as −0.01 over 3 units does.
                            If wl_alterou_desconto = False Then
                                'tentar retirar desconto do item com desconto que possui a quantidade maior que 1
                                For n = 0 To .DsVenda.pedidovenda.Rows.Count - 1
                                    With .DsVenda.pedidovenda.Rows(n)
                                        If .Item("qtd") > 0 Then 'pegando desconto no item com qtd maior que 0 que possua desconto maior ou igual ao tentedo retirar
                                            If wn_desctotal <= .Item("desconto") * .Item("qtd") Then
                                                .Item("precovenda") = Math.Round(.Item("precovenda") + wn_desctotal / .Item("qtd"), 2)
                                                .Item("desconto") = .Item("preco") - .Item("precovenda")
                                                Exit For
                                            Else
                                                wn_desctotal = Math.Round(wn_desctotal - .Item("desconto") * .Item("qtd"), 2)

                                                .Item("precovenda") = .Item("preco")
                                                .Item("desconto") = 0
                                            End If
                                        End If
                                    End With
                                Next
                            End If
                        End If

                        ' Any line whose discount ended below zero is put back at full price with
                        ' no discount.
                        For n = 0 To .DsVenda.pedidovenda.Rows.Count - 1
                            With .DsVenda.pedidovenda.Rows(n)
                                If .Item("desconto") < 0 Then
                                    .Item("precovenda") = .Item("preco")
                                    .Item("desconto") = 0
                                End If
                            End With
                        Next

                    End With

                Else

                    ' Remaining combinations: item mode touches only the focused row, and
                    ' whole-order percentage mode visits every row. Currency mode reaches here
                    ' only in item mode, where the amount is taken as a per-unit discount.
                    Dim nPos1 As Integer = 0
                    Dim nPos2 As Integer = 0
                    If Me.optTipo.EditValue = 1 Then    'item
                        nPos1 = Rotinas.wn_linhadev(frmPedidoCliente.GridView1)
                        nPos2 = Rotinas.wn_linhadev(frmPedidoCliente.GridView1)
                    Else    'pedido
                        nPos1 = 0
                        nPos2 = frmPedidoCliente.DsVenda.pedidovenda.Rows.Count - 1
                    End If

                    Dim wn_descontounitario As Single = 0

                    For n = nPos1 To nPos2
                        With frmPedidoCliente.DsVenda.pedidovenda.Rows(n)
                            ' Lines with zero or negative quantity are skipped and keep their
                            ' price.
                            If .Item("qtd") > 0 Then
                                If Me.optCalculo.EditValue = 1 Then 'porcentagem
                                    ' Per-unit discount is the rounded percentage of preco: 20% on
                                    ' 49.90 gives 9.98 and a precovenda of 39.92.
                                    wn_descontounitario = Math.Round(.Item("preco") * (Me.calDesconto.Value / 100), 2)

                                    .Item("desconto") = wn_descontounitario
                                    .Item("precovenda") = Math.Round(.Item("preco") - wn_descontounitario, 2)
                                Else    'valor
                                    wn_descontounitario = Me.calDesconto.Value
                                    wn_descontounitario = Math.Round(wn_descontounitario, 2)

                                    .Item("desconto") = wn_descontounitario
                                    .Item("precovenda") = Math.Round(.Item("preco") - wn_descontounitario, 2)
                                End If

                                ' Every line discounted here is flagged naousarnovapromo = True;
                                ' the zerar path sets it to False.
                                .Item("naousarnovapromo") = True
                            End If
                        End With
                    Next
                End If

            End If

            ' AcceptChanges commits the row edits so they no longer show as pending. The
            ' authorization code is then recorded as the last discount code, and the order form is
            ' flagged as having its discount changed.
            frmPedidoCliente.DsVenda.pedidovenda.AcceptChanges()
            stUsuario.codigoultimodesconto = stUsuario.codigoultimaautorizacao
            frmPedidoCliente.wl_editoupedido_e_mexeunodesconto = True
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Cancel closes the dialog without touching the order rows or stDesconto.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
