' Checks, edits and saves the state of a customer order whose items live in DsVenda.pedidovenda,
' and handles the form's toolbar buttons for exchanges, discounts, item removal, price changes,
' seller, photo and gift entry. consiste_campos is the gate before saving: it checks in turn the
' item count, the wholesale minimums through consiste_atacado, the seller, the client name, the
' exchange requirements and finally whether the stored order is still open. The button handlers
' share form-level flags such as wl_trocadevolucao, wl_produtobrinde and wn_tipoautorizacaotroca,
' and show the entry mode by the colours of txtProduto: red for exchange, khaki for gift, white
' for normal. Most sensitive actions call verifica_acesso_botao with a code triple and stop when
' it returns False. The structures stLoja, stCupomSatTroca and stUsuario carry settings and
' results to and from the modal dialogs.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Namespace DalreNix
Partial Public Class frmPedidoCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Starts as False, and each failed check shows a message and exits, so True is returned only
    ''' after every check passes. The cheap in-memory checks come first and the database lookup of
    ''' the order status comes last.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        consiste_campos = False
        If DsVenda.pedidovenda.Rows.Count = 0 Then
            mensagem("Atenção!", "Para salvar o pedido você precisa incluir os itens.")
            txtProduto.Focus()
            Exit Function
        End If

        If stLoja.atacado_usar Then
            If consiste_atacado() = False Then
                Exit Function
            End If
        End If

        If cmbVendedor.ItemIndex < 0 Then
            mensagem("Atenção!", "Selecione o vendedor.")
            cmbVendedor.Focus()
            Exit Function
        End If

        ' CONSISTENCIA NOME
        txtCliente.Text = Trim(txtCliente.Text)
        ' The name is trimmed and converted by acentos before its length is measured. An empty
        ' name is accepted, a one-letter name such as "A" is refused, and "Al" passes.
        txtCliente.Text = acentos(txtCliente.Text, True)
        If txtCliente.Text <> "" Then
            If Len(txtCliente.Text) < 2 Then
                mensagem("Atenção!", "Nome do cliente deve estar vazio ou ter no mínimo 2 caracteres.")
                txtCliente.Focus()
                Exit Function
            End If
        End If

        ' pedido_tem_troca is evaluated once, and only when one of the two exchange rules is
        ' active. Both blocks below reuse the result.
        Dim wl_temtroca As Boolean = False
        If stLoja.ClienteTroca = 3 Or stLoja.exigirchavesattroca = True Then
            wl_temtroca = pedido_tem_troca(DsVenda.pedidovenda)
        End If

        'CONSULTA SE CLIENTE ESTA PREENCHIDO PARA TROCAS (stLoja.clientetroca=3)
        If stLoja.ClienteTroca = 3 Then
            If wl_temtroca = True Then
                ' Under rule 3, an order containing exchanges cannot be saved while the chosen
                ' client code is zero.
                If wn_codigoclienteescolhido = 0 Then
                    mensagem("Atenção!", "Para trocas, preencher o cadastro do cliente.")
                    Exit Function
                End If
            End If
        End If

        'CONSULTA SE CHAVE DE ACESSO FOI DIGITADA PARA TROCA COM SAT
        If stLoja.exigirchavesattroca = True Then
            If wl_temtroca Then
                ' The key and repository already held by the form are loaded into stCupomSatTroca,
                ' and confirma is reset so that only the dialog setting it True lets saving
                ' continue. On confirmation the values are copied back, so a later save starts
                ' from them.
                stCupomSatTroca.chaveacesso = wc_satchaveacessotroca
                stCupomSatTroca.codigorepositorio = wn_codrespositorisattroca
                stCupomSatTroca.confirma = False
                frmInformarChaveAcessoTroca.ShowDialog()
                If Not stCupomSatTroca.confirma Then
                    Exit Function
                Else
                    wc_satchaveacessotroca = stCupomSatTroca.chaveacesso
                    wn_codrespositorisattroca = stCupomSatTroca.codigorepositorio
                End If
            End If
        End If

        'CONSULTA SE PEDIDO JÁ FOI UTILIZADO
        If stPedidoCliente.numero > 0 Then
            ' Only orders that already have a number are checked, so new orders skip the database.
            ' An order that pedido_aberto reports as closed cannot be saved again.
            If pedido_aberto(stPedidoCliente.numero) = False Then
                mensagem("Atenção!", "Este pedido já foi fechado. Não pode ser alterado.")
                Exit Function
            End If
        End If


        consiste_campos = True
    End Function

    ''' <summary>
    ''' Sums value (qtd × precovenda) and quantity over rows with positive qtd only, and also notes
    ''' whether any of those rows used a wholesale price. The minimums apply only in that case, and
    ''' a minimum of zero switches its check off. Example: with a minimum value of 100, rows of 2 ×
    ''' 30 and 1 × 25 total 85 and are refused.
    ''' </summary>
    Public Function consiste_atacado() As Boolean
        Dim wn_linha As Integer
        Dim wn_totalpedido As Single = 0
        Dim wn_qtditens As Integer = 0
        Dim wl_usouatacado As Boolean = False

        consiste_atacado = True


        For wn_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
            With DsVenda.pedidovenda.Rows.Item(wn_linha)
                If .Item("qtd") > 0 Then
                    wn_totalpedido = wn_totalpedido + (.Item("qtd") * .Item("precovenda"))
                    wn_qtditens = wn_qtditens + .Item("qtd")
                    ' A usouatacado flag on a row with zero or negative qtd is not counted,
                    ' because only positive rows reach this test.
                    If .Item("usouatacado") = True Then
                        wl_usouatacado = True
                    End If
                End If
            End With
        Next

        If wl_usouatacado Then
            If stLoja.atacado_vlminimo <> 0 Then
                If stLoja.atacado_vlminimo > wn_totalpedido Then
                    mensagem("Atenção!", "Para utilizar preço de Atacado, o valor mínimo do pedido deve ser R$ " & Format(stLoja.atacado_vlminimo, "n2") & ".")
                    Return False
                End If
            End If
            If stLoja.atacado_qtdminimo <> 0 Then
                If stLoja.atacado_qtdminimo > wn_qtditens Then
                    mensagem("Atenção!", "Para utilizar preço de Atacado, quantidade minima de itens deve ser " & Format(stLoja.atacado_qtdminimo, "n0") & ".")
                    Return False
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns True at the first row flagged usouatacado. When the store does not use wholesale
    ''' pricing, it returns False without scanning the rows.
    ''' </summary>
    Public Function verificar_se_usou_atacado() As Boolean
        Dim wn_linha As Integer

        verificar_se_usou_atacado = False

        If stLoja.atacado_usar Then
            For wn_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
                With DsVenda.pedidovenda.Rows.Item(wn_linha)
                    If .Item("usouatacado") = True Then
                        verificar_se_usou_atacado = True
                        Exit For
                    End If
                End With
            Next
        End If
    End Function

    ''' <summary>
    ''' Reads cod_status through a parameterised query. If no order row exists, ExecuteScalar
    ''' returns Nothing, which converts to 0 for the Integer. Any exception returns -1 after the
    ''' connection is closed and the error is reported.
    ''' </summary>
    Public Function verifica_pedido_efetivado(wn_pedido As Integer) As Integer
        'RETORNA STATUS DE UM PEDIDO 1=REÉM CRIADO 3=FINALIZADO
        Dim wn_status As Integer
        Dim wc_sql As String
        Dim cm As New SqlCommand

        cm.Connection = cnLoja
        wc_sql = "select cod_status from pedido_cabec where codigo=@pcodigo"


        cm.CommandText = wc_sql
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_pedido

        Try
            ' The connection is opened just for this query and closed on both the success path and
            ' the error path.
            abrir_cnSQL(cnLoja)
            wn_status = cm.ExecuteScalar()
            fechar_cn(cnLoja)
            verifica_pedido_efetivado = wn_status
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            verifica_pedido_efetivado = -1
        End Try
    End Function

    ''' <summary>
    ''' A count other than zero warns that the order number is already in use and returns True. An
    ''' exception also returns True, so callers treat a failed lookup like an existing order.
    ''' </summary>
    Public Function verifica_pedido_existe(wn_pedido As Integer) As Boolean
        'verifica se pedido já existe
        Dim wn_qtdpedidos As Integer
        Dim wc_sql As String
        Dim cm As New SqlCommand

        cm.Connection = cnLoja
        wc_sql = "select count(codigo) as qtdpedidos from pedido_cabec where codigo=@pcodigo"


        cm.CommandText = wc_sql
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_pedido

        Try
            abrir_cnSQL(cnLoja)
            wn_qtdpedidos = cm.ExecuteScalar()
            fechar_cn(cnLoja)
            If wn_qtdpedidos <> 0 Then
                mensagem("Atenção!", "Comanda já foi utilizada.")
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Toggles exchange/return entry mode. The setting that controls it depends on the station
    ''' type: type 4 reads libera_troca_caixa and other types read libera_troca, so the initial
    ''' value 3 is always overwritten.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Dim wn_liberatroca As Integer = 3

        If stLoja.tipoestacao = 4 Then
            wn_liberatroca = stLoja.libera_troca_caixa
        Else
            wn_liberatroca = stLoja.libera_troca
        End If

        ' Gift entry mode is cleared whenever this button is used, so gift and exchange modes are
        ' never on together.
        wl_produtobrinde = False

        'CONFIGURA E RETORNA DO ICONE
        If wl_trocadevolucao = True Then
            wl_trocadevolucao = False
            txtProduto.BackColor = Color.White
            txtProduto.ForeColor = Color.Black
            txtProduto.Focus()
            Exit Sub
        End If

        ' Under client rule 4, unless the stored key is "SEMCUPOM", an exchange can start only on
        ' an empty order.
        If stLoja.ClienteTroca = 4 And stCupomSatTroca.chaveacesso <> "SEMCUPOM" Then
            If DsVenda.pedidovenda.Rows.Count <> 0 Then
                mensagem("Atenção!", "Para efetuar a troca o pedido não pode conter nenhum item.")
                Exit Sub
            End If
        End If

        ' A setting of 1 asks for manager approval, 2 asks for button access, and 3 enters
        ' exchange mode directly. Any other value leaves the mode unchanged.
        Select Case wn_liberatroca
            Case 1 'PERMITE TROCAS LIVREMENTE
                'utilizamos o tipo 1 para aproveitar a consulta de alteração de preco e vendedore
                'pois antes de uma troca os 2 funcionalidades eram permitidas/refusadas
                'então utilizamos o recurso de uma vez só
                If wn_tipoautorizacaotroca = 1 And GridView1.RowCount <> 0 Then
                    txtProduto.BackColor = Color.Red
                    txtProduto.ForeColor = Color.White
                    wl_trocadevolucao = True
                    wn_tipoautorizacaotroca = 1
                Else
                    stUsuario.tipoautorizatroca = 0
                    ' The dialog returns its outcome in stUsuario.tipoautorizatroca, which is
                    ' reset to 0 first so that closing the dialog counts as a cancel.
                    frmSolicitarGerente.ShowDialog()
                    Select Case stUsuario.tipoautorizatroca
                        Case 0 'cancelou senha do gerente
                            txtProduto.Focus()
                            Exit Sub
                        Case 1 'autorizou senha sem exigir troca
                            If Not verifica_acesso_botao(30, 10, 20) Then Exit Sub
                            stUsuario.codigoultimotroca = stUsuario.codigoultimaautorizacao
                            txtProduto.BackColor = Color.Red
                            txtProduto.ForeColor = Color.White
                            wl_trocadevolucao = True
                            ' Type 2 is recorded only when no authorization existed yet, so an
                            ' earlier type 1 is not downgraded.
                            If wn_tipoautorizacaotroca = 0 Then
                                wn_tipoautorizacaotroca = 2
                            End If
                        Case 2 'autorizou senha e imagem de itens com desacordo da troc
                            txtProduto.BackColor = Color.Red
                            txtProduto.ForeColor = Color.White
                            wl_trocadevolucao = True
                            wn_tipoautorizacaotroca = 1
                    End Select
                End If
            Case 2 'PERMITE TROCAS COM SENHA
                If Not verifica_acesso_botao(30, 10, 20) Then Exit Sub
                stUsuario.codigoultimotroca = stUsuario.codigoultimaautorizacao
                txtProduto.BackColor = Color.Red
                txtProduto.ForeColor = Color.White
                wl_trocadevolucao = True
                wn_tipoautorizacaotroca = 2
            Case 3 'PERMITE TROCAS SEM TESTES DE EMPRESA
                txtProduto.BackColor = Color.Red
                txtProduto.ForeColor = Color.White
                wl_trocadevolucao = True
                wn_tipoautorizacaotroca = 3
        End Select

        ' The stored SAT key is cleared and asked for again. Cancelling the dialog reverts
        ' exchange mode. With a real key, products are picked in frmSelecinarProdutosTrocaCupom,
        ' and exchange mode is then switched off.
        If stLoja.ClienteTroca = 4 And stCupomSatTroca.chaveacesso <> "SEMCUPOM" Then
            stCupomSatTroca.chaveacesso = ""
            stCupomSatTroca.codigorepositorio = 0
            stCupomSatTroca.codigovenda = 0
            stCupomSatTroca.confirma = False
            frmInformarChaveAcessoTroca.ShowDialog()
            If stCupomSatTroca.confirma = False Then
                wl_trocadevolucao = False
                txtProduto.BackColor = Color.White
                txtProduto.ForeColor = Color.Black
            Else
                wc_satchaveacessotroca = stCupomSatTroca.chaveacesso
                wn_codrespositorisattroca = stCupomSatTroca.codigorepositorio
                If stCupomSatTroca.chaveacesso <> "SEMCUPOM" Then
                    stCupomSatTroca.confirmabusca = False
                    frmSelecinarProdutosTrocaCupom.ShowDialog()
                    wl_trocadevolucao = False
                    txtProduto.BackColor = Color.White
                    txtProduto.ForeColor = Color.Black
                End If
            End If
        End If
        txtProduto.Focus()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim wn_combo As Integer = -1
        Dim wn_totpedido As Single

        ' Discount is refused for combo items, for a negative order total, and for
        ' wholesale-priced rows when atacado_desconto is off. All of these checks run before
        ' verifica_acesso_botao.
        If linha_valida(GridView1) = False Then Exit Sub

        ' A null or zero IDCombo leaves wn_combo at -1, which marks the item as not belonging to a
        ' combo.
        If IsDBNull(DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Item("IDCombo")) = False Then
            If DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Item("IDCombo") <> 0 Then
                wn_combo = DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Item("IDCombo")
            End If
        End If

        If wn_combo <> -1 Then
            mensagem("Atenção!", "Desconto não pode ser aplicado em item pertencente a Combo.")
            Exit Sub
        End If

        wn_totpedido = total_pedido_sem_desconto()
        If wn_totpedido < 0 Then
            mensagem("Atenção!", "Desconto não pode ser usado para pedido com valor menor que ZERO.")
            Exit Sub
        End If

        If stLoja.atacado_usar Then
            If Not stLoja.atacado_desconto Then
                Dim wn_linha As Integer

                For wn_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
                    With DsVenda.pedidovenda.Rows.Item(wn_linha)
                        If .Item("usouatacado") = True Then
                            mensagem("Atenção!", "Desconto não permitido quando Preço de Atacado é utilizado.")
                            Exit Sub
                        End If
                    End With
                Next
            End If
        End If

        If Not verifica_acesso_botao(30, 10, 30) Then Exit Sub


        frmDescontoOpcoes.ShowDialog()
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Dim wn_totdesconto As Single = 0
        Dim wn_novounitario As Single
        Dim wn_linha As Integer

        ' Does nothing for an empty order or when the discounts sum to zero, so no confirmation is
        ' shown in those cases.
        If DsVenda.pedidovenda.Rows.Count = 0 Then Exit Sub

        For wn_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
            With DsVenda.pedidovenda.Rows.Item(wn_linha)
                wn_totdesconto = wn_totdesconto + .Item("desconto")
            End With
        Next

        If wn_totdesconto = 0 Then Exit Sub

        If Not confirma("Limpar", "Pode limpar desconto ?") Then Exit Sub

        wn_novounitario = 0

        ' Every row, including combo rows, gets precovenda restored from preco, desconto zeroed
        ' and naousarnovapromo cleared. The flag set afterwards records that the discount was
        ' changed.
        For wn_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
            With DsVenda.pedidovenda.Rows.Item(wn_linha)
                .Item("precovenda") = .Item("preco")
                .Item("desconto") = 0
                .Item("naousarnovapromo") = False
            End With
        Next

        DsVenda.pedidovenda.AcceptChanges()
        wl_editoupedido_e_mexeunodesconto = True

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Dim wn_posicao As Integer
        Dim wn_posicao2 As Integer
        Dim wl_itembrinde As Boolean
        Dim wn_linha As Integer
        Dim wl_descontoaplicado As Boolean

        If linha_valida(GridView1) = False Then Exit Sub

        'SOLICITA SENHA DE AUTORIZACAO DO GERENTE PARA EXCLUSAO DE ITEM
        If stPedidoCliente.numero <> 0 And stPedidoCliente.numero <> -1 Then
            If Not verifica_acesso_botao(30, 10, 40) Then Exit Sub
        End If

        wl_descontoaplicado = False
        wl_itembrinde = CBool(DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Item("brinde"))
        ' A normal item cannot be removed while any gift row exists, so gifts must be deleted
        ' first.
        If wl_itembrinde = False Then
            'CONSULTA SE EXISTE BRINDE ANTES DE EXCLUIR PRODUTO
            For wn_posicao = 0 To DsVenda.pedidovenda.Rows.Count - 1
                With DsVenda.pedidovenda.Rows.Item(wn_posicao)
                    If .Item("brinde") = True Then
                        mensagem("Atenção!", "Antes de excluir o item, o BRINDE deve ser excluído.")
                        Exit Sub
                    End If
                End With
            Next
        End If

        wn_posicao2 = -1

        'EXCLUI
        If DsVenda.pedidovenda.Rows.Count = 1 Then
            If wl_itembrinde Then
                If Not confirma("Excluir Brinde", "Deseja excluir o brinde " & Mid(DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Item("descricao_modelo"), 1, 20) & "... ?") Then Exit Sub
            Else
                If Not confirma("Excluir Item", "Deseja excluir item " & Mid(DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Item("descricao_modelo"), 1, 20) & "... ?") Then Exit Sub
            End If
        Else
            ' A discount is considered applied when any row has precovenda different from preco.
            ' In that case the confirmation warns that the discounts will be cancelled.
            For wn_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
                With DsVenda.pedidovenda.Rows.Item(wn_linha)
                    If .Item("preco") <> .Item("precovenda") Then
                        wl_descontoaplicado = True
                        Exit For
                    End If
                End With
            Next
            'CONSULTA se produto é pertencente a COMBO para excluir todos os outros itens do combo
            If IsDBNull(DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Item("IDCombo")) = False Then
                If DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Item("IDCombo") <> 0 Then
                    wn_posicao2 = DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Item("IDCombo")
                End If
            End If
            With DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1))
                If wl_itembrinde Then
                    If Not confirma("Excluir Brinde", "Deseja excluir o brinde " & Mid(.Item("descricao_modelo"), 1, 20) & "... ?") Then Exit Sub
                Else
                    If wn_posicao2 <> -1 Then
                        If Not confirma("Excluir Item", "Produto pertence a Combo. Todos os itens do combo serão excluidos. Confirma exclusão ?") Then Exit Sub
                    Else
                        If wl_descontoaplicado Then
                            If Not confirma("Excluir Item", "Deseja excluir item " & Mid(.Item("descricao_modelo"), 1, 20) & "... ? Os descontos aplicados serão cancelados.") Then Exit Sub
                        Else
                            If Not confirma("Excluir Item", "Deseja excluir item " & Mid(.Item("descricao_modelo"), 1, 20) & "... ?") Then Exit Sub
                        End If
                    End If
                End If
            End With
        End If

        If wl_itembrinde Then
            ' A gift priced at 0.01 returns that cent to the row given by
            ' retorna_produto_primeira_saida. Example: precovenda 49.99 with desconto 0.01 becomes
            ' 50.00 with desconto 0.00.
            If DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Item("precovenda") = 0.01 Then
                Dim wn_linha_descontar As Integer
                wn_linha_descontar = retorna_produto_primeira_saida()
                DsVenda.pedidovenda.Rows.Item(wn_linha_descontar).Item("desconto") = DsVenda.pedidovenda.Rows.Item(wn_linha_descontar).Item("desconto") - 0.01
                DsVenda.pedidovenda.Rows.Item(wn_linha_descontar).Item("precovenda") = DsVenda.pedidovenda.Rows.Item(wn_linha_descontar).Item("precovenda") + 0.01
            End If
            'SE É BRINDE NAO TEM COMBO E NAO TEM DESCONTO
            'SO EXCLUI O PRODUTO
            DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Delete()
            DsVenda.pedidovenda.AcceptChanges()
        Else
            DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1)).Delete()
            DsVenda.pedidovenda.AcceptChanges()
            If wn_posicao2 <> -1 Then
                ' Walks backwards so that marking rows deleted does not shift the indices still to
                ' be visited. The final AcceptChanges then removes every row of the same combo.
                For wn_posicao = (DsVenda.pedidovenda.Rows.Count - 1) To 0 Step -1
                    With DsVenda.pedidovenda.Rows.Item(wn_posicao)
                        If IsDBNull(.Item("IDCombo")) = False Then
                            If .Item("IDCombo") = wn_posicao2 Then
                                .Delete()
                            End If
                        End If
                    End With
                Next
                DsVenda.pedidovenda.AcceptChanges()
            Else
                If wl_descontoaplicado Then
                    Dim wn_totalproduto As Single = 0

                    ' Only rows outside a combo get their prices and discounts reset, so combo
                    ' pricing survives the removal of a normal item.
                    For wn_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
                        'ZERA TODOS OS DESCONTOS
                        With DsVenda.pedidovenda.Rows.Item(wn_linha)
                            If IsDBNull(.Item("IDCombo")) Then
                                .Item("precovenda") = .Item("preco")
                                .Item("desconto") = 0
                            Else
                                If .Item("IDCombo") = 0 Then
                                    .Item("precovenda") = .Item("preco")
                                    .Item("desconto") = 0
                                End If
                            End If
                        End With
                    Next

                    DsVenda.pedidovenda.AcceptChanges()
                End If

            End If

        End If

        ' Promotions are recalculated after any deletion, and item entry returns to normal mode.
        processar_promocao()

        wl_produtobrinde = False
        txtProduto.BackColor = Color.White
        txtProduto.ForeColor = Color.Black
        spQtd.Enabled = True
        cmdIncluirProduto.Enabled = True

    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick

        If linha_valida(GridView1) = False Then Exit Sub

        If Not verifica_acesso_botao(30, 10, 50) Then Exit Sub
        frmAlterarValor.ShowDialog()
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Dim wn_totpedido As Single
        Dim wn_linha As Integer
        Dim wn_desconto As Single = 0
        Dim wn_sobra As Single


        'DEVE SER EXECUTADA SOMENTE QUANDO EXISTE DEVOLUCAO NAO EXISTE VENDA 
        'E DEVOLUCAO É MAIOR QUE VENDA
        If linha_valida(GridView1) = False Then Exit Sub

        ' Allowed only when the order has return entries and its total without discount is
        ' negative.
        If verifica_se_tem_entrada() = False Then
            mensagem("Atenção!", "Esta opção só pode ser usada para pedidos onde existem trocas/devoluções.")
            Exit Sub
        End If

        wn_totpedido = total_pedido_sem_desconto()


        If wn_totpedido >= 0 Then
            mensagem("Atenção!", "Esta opção só pode ser usada para pedidos onde o valor das trocas/devoluções for maior que o das vendas.")
            Exit Sub
        End If

        If Not verifica_acesso_botao(30, 10, 60) Then Exit Sub

        ' wn_sobra starts at the negative total. Example: a sale of 1 × 30 and a return of -1 × 50
        ' give -20. The return row satisfies -50 <= -20, so desconto = -20 / -1 = 20, its
        ' precovenda drops to 30 and wn_sobra becomes -20 - (20 × -1) = 0.
        wn_sobra = wn_totpedido


        For wn_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
            With DsVenda.pedidovenda.Rows.Item(wn_linha)
                If wn_sobra <> 0 Then
                    If .Item("qtd") * .Item("preco") <= wn_sobra Then
                        wn_desconto = wn_sobra / .Item("qtd")
                        ' Rounding to cents can leave a remainder. wn_sobra is reduced by the
                        ' amount actually applied, so any leftover carries on to later rows.
                        wn_desconto = Math.Round(wn_desconto, 2)
                        .Item("precovenda") = .Item("precovenda") - wn_desconto
                        wn_sobra = wn_sobra - (wn_desconto * .Item("qtd"))
                    End If
                End If
            End With
        Next


        DsVenda.pedidovenda.AcceptChanges()
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        ' The seller combo is unlocked only after access code 70 passes.
        If Not verifica_acesso_botao(30, 10, 70) Then Exit Sub
        cmbVendedor.Enabled = True
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        With DsVenda.pedidovenda.Rows.Item(wn_linhadev(GridView1))
            ' Copies the brand, model name and model code into stModelo for the photo dialog. A
            ' model code of zero stops with an error.
            stModelo.descr_marca = .Item("descricao_marca")
            stModelo.descr_modelo = .Item("descricao_modelo")
            stModelo.cod_modelo = .Item("cod_modelo")
        End With
        If stModelo.cod_modelo = 0 Then
            erro_comum("Não foi possível consultar foto.")
            Exit Sub
        End If

        ' Disposing the default instance first means ShowDialog gets a fresh form that reads the
        ' current stModelo.
        frmDigitalFotosFTP.Dispose()
        frmDigitalFotosFTP.ShowDialog()
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        ' Works as a toggle. Entering gift mode requires consiste_inclusao_brinde, clears exchange
        ' mode and disables the quantity field and the include button, while leaving gift mode
        ' restores them.
        If wl_produtobrinde Then
            wl_produtobrinde = False
            txtProduto.BackColor = Color.White
            txtProduto.ForeColor = Color.Black
            spQtd.Enabled = True
            cmdIncluirProduto.Enabled = True
        Else
            If consiste_inclusao_brinde() Then
                wl_trocadevolucao = False
                wl_produtobrinde = True
                txtProduto.BackColor = Color.Khaki
                txtProduto.ForeColor = Color.Black
                spQtd.Enabled = False
                cmdIncluirProduto.Enabled = False
            End If
        End If
        txtProduto.Focus()
    End Sub

    Private Sub cmdCombo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdCombo.ItemClick
        frmCombo.ShowDialog()
    End Sub

End Class
End Namespace
