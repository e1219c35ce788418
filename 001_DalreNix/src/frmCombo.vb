' Lets the user assemble a product combo (bundle) and then hands its lines to the customer order
' form. On load, the combo headers fill the picker. Choosing a combo loads its header, list slots
' and allowed models into dsComboEscolha. Each product, whether scanned or searched, goes through
' consulta_modelo_produto: a stock check, then a slot match, then a new line in the form's own
' DsVenda.pedidovenda. Combo type 1 is complete when every slot is used, and any other type when
' enough lines exist. lblStatus carries the completeness state that confirming and further
' inclusion depend on.
Namespace DalreNix
Public Class frmCombo
    ''' <summary>
    ''' Holds the combo headers that feed the picker. It is replaced by each load, so the clear just
    ''' before the load only affects the old instance.
    ''' </summary>
    Dim tbComboCabec As New DataTable
    ''' <summary>
    ''' Holds the chosen combo as three tables named pr_combocabec, pr_combolista and
    ''' pr_combomodelos. Every method after the include button assumes these three tables exist and
    ''' that the header has a row 0.
    ''' </summary>
    Dim dsComboEscolha As New DataSet

    Private Sub frmCombo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fraTopo.Visible = True
        fraProdutos.Visible = False
        ' The form disposes itself when there are no combos or the load fails, so it closes
        ' without ever showing the product panel.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        chkCompletar.Checked = marca_box_produto()
        lblDescricao.Text = ""
        lblValor.Text = ""
        lblStatus.Text = ""
    End Sub

    ''' <summary>
    ''' Returns False, after telling the user, either when the header load fails (tb_Vazia or an
    ''' exception) or when it succeeds with zero rows. On success it binds the picker and preselects
    ''' the first combo's codigo.
    ''' </summary>
    Function carrega_dataset() As Boolean
        carrega_dataset = True
        tbComboCabec.Rows.Clear()
        Try
            exibir_aguardando()
            tbComboCabec = carrega_cadastro_padrao("pr_combocabec", "descricao", "")
            If tb_Vazia(tbComboCabec) Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas locais.")
                carrega_dataset = False
            End If
            ' This is a separate check so that an empty but valid result gets a warning rather
            ' than an error message.
            If carrega_dataset Then
                If tbComboCabec.Rows.Count = 0 Then
                    fechar_aguardando()
                    mensagem("Atenção!", "Não existem combos cadastrados para uso.")
                    carrega_dataset = False
                End If
            End If
            If carrega_dataset Then
                fechar_aguardando()
                PrcombocabecBindingSource.DataSource = tbComboCabec
                cmbCombo.EditValue = tbComboCabec.Rows(0).Item("codigo")
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum("Não foi possível carregar tabelas locais.")
            carrega_dataset = False
        End Try
    End Function

    ''' <summary>
    ''' Queues three selects filtered by the picked combo code: the header by codigo, and the slots
    ''' and allowed models by cod_cabec. They are then run as one batch.
    ''' </summary>
    Function carregar_combo_escolhido() As Boolean
        Dim tbTabelas As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tbTabelas, "pr_combocabec", "pr_combocabec", "*", "codigo", CInt(cmbCombo.EditValue), "", 0, "codigo", "", "")
        ' The extra usado column starts False on every slot, so each load of a combo resets which
        ' slots are taken.
        inserir_pedido_select(tbTabelas, "pr_combolista", "pr_combolista", "cast(0 as bit) as usado,*", "cod_cabec", CInt(cmbCombo.EditValue), "", 0, "codigo", "", "")
        inserir_pedido_select(tbTabelas, "pr_combomodelos", "pr_combomodelos", "*", "cod_cabec", CInt(cmbCombo.EditValue), "", 0, "codigo", "", "")

        dsComboEscolha.Tables.Clear()
        Try
            exibir_aguardando()
            dsComboEscolha = carrega_lista_tabelas(tbTabelas)
            fechar_aguardando()
            If dsComboEscolha.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdIncluirProduto_Click(sender As Object, e As EventArgs) Handles cmdIncluirProduto.Click
        If Not carregar_combo_escolhido() Then
            Exit Sub
        End If
        ' A cod_tipo of 1 means the combo has one total price and every slot must be filled. Other
        ' values price each item and only need a count of lines, as acertar_status_combo shows.
        If dsComboEscolha.Tables("pr_combocabec").Rows(0).Item("cod_tipo") = 1 Then
            fraTipo.Text = "Valor Total"
        Else
            fraTipo.Text = "Valor por Item"
        End If
        fraTopo.Visible = False
        fraProdutos.Visible = True
        lblDescricao.Text = cmbCombo.Text
        ' Shows the header's valortotal with two decimals, for example 149.9 becomes "R$ 149.90"
        ' under an invariant-style number format.
        lblValor.Text = "R$ " & Format(dsComboEscolha.Tables("pr_combocabec").Rows(0).Item("valortotal"), "n2")
        acertar_status_combo()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' A combo still marked PENDENTE cannot be confirmed. The label text is the only
        ' completeness flag.
        If lblStatus.Text = "PENDENTE" Then
            mensagem("Atenção!", "Combo ainda não está completo.")
            Exit Sub
        End If
        Dim wn_linha As Integer
        ' One random number from 1 to 999999 tags every line of this combo, so the order form can
        ' treat them as one group. It replaces the per-slot code that the lines carried while
        ' being edited here.
        Dim wn_IDCombo As Integer = Int(999999 * Rnd() + 1)

        ' Copies each line of this form's DsVenda into frmPedidoCliente's dataset column by
        ' column. Columns not listed, such as precoatacado, are not carried over.
        For wn_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
            frmPedidoCliente.DsVenda.pedidovenda.Rows.Add()
            With frmPedidoCliente.DsVenda.pedidovenda.Rows(frmPedidoCliente.DsVenda.pedidovenda.Rows.Count - 1)
                .Item("cod_produto") = DsVenda.pedidovenda.Rows(wn_linha).Item("cod_produto")
                .Item("codigo") = DsVenda.pedidovenda.Rows(wn_linha).Item("codigo")
                .Item("descricao") = DsVenda.pedidovenda.Rows(wn_linha).Item("descricao")
                .Item("descricao_marca") = DsVenda.pedidovenda.Rows(wn_linha).Item("descricao_marca")
                .Item("descricao_modelo") = DsVenda.pedidovenda.Rows(wn_linha).Item("descricao_modelo")
                .Item("cod_modelo") = DsVenda.pedidovenda.Rows(wn_linha).Item("cod_modelo")
                .Item("cortamanho") = DsVenda.pedidovenda.Rows(wn_linha).Item("cortamanho")
                .Item("brinde") = DsVenda.pedidovenda.Rows(wn_linha).Item("brinde")
                .Item("chavebanca") = DsVenda.pedidovenda.Rows(wn_linha).Item("chavebanca")
                .Item("preco") = DsVenda.pedidovenda.Rows(wn_linha).Item("preco")
                .Item("precovenda") = DsVenda.pedidovenda.Rows(wn_linha).Item("precovenda")
                .Item("desconto") = DsVenda.pedidovenda.Rows(wn_linha).Item("desconto")
                .Item("usouatacado") = DsVenda.pedidovenda.Rows(wn_linha).Item("usouatacado")
                .Item("qtd") = DsVenda.pedidovenda.Rows(wn_linha).Item("qtd")
                .Item("operacao") = DsVenda.pedidovenda.Rows(wn_linha).Item("operacao")
                .Item("IDCombo") = wn_IDCombo
                ' Marks every combo line with naousarnovapromo = True.
                .Item("naousarnovapromo") = True
            End With
        Next
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' When no product has been added yet, the form closes without asking.
        If DsVenda.pedidovenda.Rows.Count = 0 Then
            Me.Dispose()
            Exit Sub
        End If
        If confirma("Sair", "Deseja abandonar o Combo ?") Then
            Me.Dispose()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        incluir_produto_grid()
    End Sub

    ''' <summary>
    ''' When codes are numeric-only, so_numeros_dev decides whether to swallow the key. Enter trims
    ''' the text and tries to add the product, so scanner input ending in Return adds directly.
    ''' </summary>
    Private Sub txtProduto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProduto.KeyPress
        If Not wl_codigoaceitaletra Then
            e.Handled = so_numeros_dev(e, txtProduto, False)
        End If
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            txtProduto.Text = Trim(txtProduto.Text)
            incluir_produto_grid()
        End If
    End Sub

    ''' <summary>
    ''' Adds one unit of the typed code. It returns False on any rejection, after clearing and
    ''' refocusing the text box where the branch does so.
    ''' </summary>
    Function incluir_produto_grid() As Boolean
        If dsComboEscolha.Tables("pr_combocabec").Rows(0).Item("cod_tipo") = 1 Then
            ' Type 1 combos refuse items once VÁLIDO, because every slot is taken. Other types
            ' allow lines beyond the required count.
            If Not lblStatus.Text = "PENDENTE" Then
                mensagem("Atenção!", "Combo já está completo.")
                Return False
            End If
        End If
        ' completar_codigo may rewrite the typed code depending on the store setting and the
        ' checkbox. An empty result stops here before any lookup.
        txtProduto.Text = completar_codigo(stLoja.usar_codigo_proprio, chkCompletar.Checked, txtProduto.Text)
        If txtProduto.Text = "" Then
            txtProduto.Focus()
            Return False
        End If
        Dim wn_produtojaexiste As Integer = 0

        ' Looks up the product by barcode text, with code 0 and quantity 1. Any positive result
        ' means a line was already appended inside consulta_modelo_produto.
        wn_produtojaexiste = consulta_modelo_produto(txtProduto.Text, 0, 1)
        Select Case wn_produtojaexiste
            Case -3
                txtProduto.Text = ""
                'registro encontrado já foi tratado e mostrado ao usuario
                Return False
            Case -2
                txtProduto.Text = ""
                mensagem("Atenção!", "Erro ao acessar arquivo.")
                Return False
            Case -1
                'não achou
                mensagem("Atenção!", "Produto não cadastrado.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
            Case 0
                mensagem("Atenção!", "Produto sem preço não pode ser vendido.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
            Case Else
                '> 0

        End Select
        ' After a line is added, the status is refreshed, the input is cleared and the
        ' auto-complete checkbox is reset to its default.
        acertar_status_combo()
        txtProduto.Text = ""
        chkCompletar.Checked = marca_box_produto()
        txtProduto.Focus()
        Return True
    End Function

    Private Sub fraProduto_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraProduto.CustomButtonClick
        botao_buscar_produto()
    End Sub

    ''' <summary>
    ''' Runs a two-step picker. frmModelos reports through stModelo.confirma, then
    ''' frmSelecionarCorTamanho reports through wl_confirma and leaves the product code in
    ''' stPedidoCliente.codigoproduto. wc_nomeform tells that dialog which form called it. The
    ''' method returns True on every path.
    ''' </summary>
    Function botao_buscar_produto() As Boolean
        stModelo.confirma = False
        stModelo.somentelistagem = False
        frmModelos.ShowDialog()
        If stModelo.confirma = True Then
            wl_confirma = False
            wc_nomeform = Me.Name
            frmSelecionarCorTamanho.ShowDialog()

            If wl_confirma Then
                Dim wn_produtojaexiste As Integer = 0
                Dim wl_manterdados As Boolean = False

                ' Passes an empty barcode and the numeric code, so the new line's codigo falls
                ' back to the product's codbarras.
                wn_produtojaexiste = consulta_modelo_produto("", stPedidoCliente.codigoproduto, 1)
                Select Case wn_produtojaexiste
                    Case -2
                        mensagem("Atenção!", "Erro ao acessar arquivo.")
                        Return True
                    Case -1
                        'não achou
                        mensagem("Atenção!", "Produto não cadastrado.")
                        Return True
                    Case 0
                        mensagem("Atenção!", "Produto sem preço não pode ser vendido.")
                        Return True
                    Case Else
                        '> 0

                End Select
                acertar_status_combo()
                txtProduto.Text = ""
                chkCompletar.Checked = marca_box_produto()
                txtProduto.Focus()

            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Return codes: -2 means the lookup failed or threw, -1 means no product, -3 means a refusal
    ''' the user has already been told about, and otherwise cod_produto. Only a successful path
    ''' appends a row to DsVenda.pedidovenda and marks a slot used.
    ''' </summary>
    Function consulta_modelo_produto(wc_codigoproduto As String, wn_codigo As Integer, wn_qtde As Integer) As Integer
        Dim tbProduto As New DataTable
        Dim tbComboUsados As New DataTable

        Try
            tbProduto = busca_produto(wn_codigo, wc_codigoproduto)
            If tb_Vazia(tbProduto) Then
                Return -2
            End If
            If tbProduto.Rows.Count = 0 Then
                Return -1
            End If
            ' The stock check is skipped only when bloqueiavenda is exactly "N".
            If Not stLoja.bloqueiavenda = "N" Then
                Dim wn_estoque = 0
                Dim wn_estoquepedido = 0
                Dim wn_LojaEstoque As Integer = stLoja.codigo
                ' A non-zero LojaMovEstoque makes stock be read from that store instead of the
                ' current one.
                If stLoja.LojaMovEstoque <> 0 Then wn_LojaEstoque = stLoja.LojaMovEstoque


                wn_estoque = retorna_quantidade_estoque(tbProduto.Rows(0).Item("cod_produto"), wn_LojaEstoque, stLoja.bloqueiavenda)
                ' The -100000 result from the stock lookup is turned into -3, so callers show
                ' nothing more.
                If wn_estoque = -100000 Then
                    Return -3
                End If
                Dim wn_linhapedido As Integer
                'somar os pedidos em aberto
                For wn_linhapedido = 0 To DsVenda.pedidovenda.Rows.Count - 1
                    With DsVenda.pedidovenda.Rows(wn_linhapedido)
                        If .Item("cod_produto") = tbProduto.Rows(0).Item("cod_produto") Then
                            If .Item("qtd") > 0 Then
                                wn_estoquepedido += .Item("qtd")
                            End If
                        End If
                    End With
                Next
                wn_estoquepedido += wn_qtde

                If wn_estoque - wn_estoquepedido < 0 Then
                    mensagem("Atenção!", "Não existe estoque do produto para venda. Estoque atual: " & wn_estoque & ".")
                    Return -3
                End If
            End If

            ' The slot check happens last, so a slot is only marked used once stock has passed.
            ' Every later step runs without any further refusal.
            tbComboUsados = verificar_se_pertence_combo(tbProduto.Rows(0).Item("cod_modelo"))
            If tbComboUsados.Rows(0).Item("confirma") = False Then
                mensagem("Atenção!", "Produto não pertence ao Combo ou já foi incluido.")
                Return -3
            End If

            DsVenda.pedidovenda.Rows.Add()
            With DsVenda.pedidovenda.Rows(DsVenda.pedidovenda.Rows.Count - 1)
                .Item("cod_produto") = tbProduto.Rows(0).Item("cod_produto")
                ' Uses the typed code when one was given, otherwise the product's barcode.
                .Item("codigo") = IIf(wc_codigoproduto = "", tbProduto.Rows(0).Item("codbarras"), wc_codigoproduto)
                .Item("descricao") = tbProduto.Rows(0).Item("descricao_marca") & vbNewLine & tbProduto.Rows(0).Item("descricao_modelo")
                .Item("descricao_marca") = tbProduto.Rows(0).Item("descricao_marca")
                .Item("descricao_modelo") = tbProduto.Rows(0).Item("descricao_modelo")
                .Item("cod_modelo") = tbProduto.Rows(0).Item("cod_modelo")
                .Item("cortamanho") = tbProduto.Rows(0).Item("cor_aux") & vbNewLine & tbProduto.Rows(0).Item("descricao_tamanho")
                .Item("brinde") = False
                .Item("usouatacado") = False
                .Item("precoatacado") = 0
                .Item("chavebanca") = 0
                ' IDCombo is written twice. The final value is the matched slot's codigo, which
                ' cmdExcluir uses to free that slot again.
                .Item("IDCombo") = 0
                .Item("qtd") = wn_qtde
                ' The combo slot's valorlista becomes both the list price and the sale price, so
                ' the product's own price does not apply here.
                .Item("preco") = tbComboUsados.Rows(0).Item("valor")
                .Item("precovenda") = tbComboUsados.Rows(0).Item("valor")
                .Item("desconto") = 0
                .Item("precoatacado") = 0
                .Item("operacao") = "S"
                .Item("IDCombo") = tbComboUsados.Rows(0).Item("codigolista")
            End With

            Return tbProduto.Rows(0).Item("cod_produto")
        Catch ex As Exception
            Return -2
        End Try

    End Function

    ''' <summary>
    ''' Returns a one-row table with confirma, valor and codigolista, which defaults to False, 0 and
    ''' 0 when no slot matches or an error occurs. It marks the first matching slot as used as a
    ''' side effect.
    ''' </summary>
    Function verificar_se_pertence_combo(wn_codigomodelo As Integer) As DataTable
        Dim tbRetorno As New DataTable

        tbRetorno.Columns.Add("confirma", GetType(Boolean))
        tbRetorno.Columns.Add("valor", GetType(Single))
        tbRetorno.Columns.Add("codigolista", GetType(Integer))

        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("confirma") = False
        tbRetorno.Rows(0).Item("valor") = 0
        tbRetorno.Rows(0).Item("codigolista") = 0
        Try
            Dim wn_linha As Integer
            For wn_linha = 0 To dsComboEscolha.Tables("pr_combolista").Rows.Count - 1
                With dsComboEscolha.Tables("pr_combolista").Rows(wn_linha)
                    ' Type 1 only considers free slots. Type 2 considers every slot, so one slot
                    ' can match many times. For example, if slots 10 and 11 both allow model 55, a
                    ' type 1 combo takes 10, then 11, then refuses a third unit.
                    If .Item("usado") = False Or dsComboEscolha.Tables("pr_combocabec").Rows(0).Item("cod_tipo") = 2 Then
                        If verificar_modelo_lista(.Item("codigo"), wn_codigomodelo) Then
                            .Item("usado") = True
                            tbRetorno.Rows(0).Item("confirma") = True
                            tbRetorno.Rows(0).Item("valor") = .Item("valorlista")
                            tbRetorno.Rows(0).Item("codigolista") = .Item("codigo")
                            Exit For
                        End If
                    End If
                End With
            Next
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return tbRetorno
    End Function

    ''' <summary>
    ''' True when pr_combomodelos has a row with this list code and model code. The search stops at
    ''' the first hit.
    ''' </summary>
    Function verificar_modelo_lista(wn_codlista As Integer, wn_codigomodelo As Integer) As Boolean
        Dim wn_linha As Integer
        Dim wl_Ret As Boolean = False
        For wn_linha = 0 To dsComboEscolha.Tables("pr_combomodelos").Rows.Count - 1
            With dsComboEscolha.Tables("pr_combomodelos").Rows(wn_linha)
                If .Item("cod_lista") = wn_codlista And .Item("cod_modelo") = wn_codigomodelo Then
                    wl_Ret = True
                    Exit For
                End If
            End With
        Next

        verificar_modelo_lista = wl_Ret

    End Function

    ''' <summary>
    ''' Type 1 is VÁLIDO only when no slot has usado False. Other types are VÁLIDO once the number
    ''' of lines reaches the header's qtd, so for qtd 3 the status turns VÁLIDO at 3 lines. It
    ''' always returns True.
    ''' </summary>
    Function acertar_status_combo() As Boolean
        Dim wn_linha As Integer
        Dim wl_ok = True

        ' This is the same cod_tipo split used when matching slots.
        If dsComboEscolha.Tables("pr_combocabec").Rows(0).Item("cod_tipo") = 1 Then
            For wn_linha = 0 To dsComboEscolha.Tables("pr_combolista").Rows.Count - 1
                With dsComboEscolha.Tables("pr_combolista").Rows(wn_linha)
                    If .Item("usado") = False Then
                        wl_ok = False
                        Exit For
                    End If
                End With
            Next
        Else
            If DsVenda.pedidovenda.Rows.Count >= dsComboEscolha.Tables("pr_combocabec").Rows(0).Item("qtd") Then
                wl_ok = True
            Else
                wl_ok = False
            End If

        End If

        If wl_ok Then
            lblStatus.Text = "VÁLIDO"
            lblStatus.BackColor = Color.Green
            lblStatus.ForeColor = Color.White
        Else
            lblStatus.Text = "PENDENTE"
            lblStatus.BackColor = Color.Gold
            lblStatus.ForeColor = Color.Black
        End If
        acertar_status_combo = True
    End Function

    Private Sub cmdExcluir_Click(sender As Object, e As EventArgs) Handles cmdExcluir.Click
        If Not linha_valida(GridView1) Then Exit Sub

        ' For type 1, frees the slot this line took. The slot is found through the IDCombo saved
        ' on the line, and this must happen before the line is deleted.
        If dsComboEscolha.Tables("pr_combocabec").Rows(0).Item("cod_tipo") = 1 Then
            Dim wn_IDCombo As Integer = DsVenda.pedidovenda.Rows(wn_linhadev(GridView1)).Item("IDCombo")
            Dim wn_linha As Integer
            For wn_linha = 0 To dsComboEscolha.Tables("pr_combolista").Rows.Count - 1
                With dsComboEscolha.Tables("pr_combolista").Rows(wn_linha)
                    If .Item("codigo") = wn_IDCombo Then
                        .Item("usado") = False
                        Exit For
                    End If
                End With
            Next
        End If

        ' AcceptChanges removes the deleted row from the collection. Rows.Count, which the stock
        ' sum, the status count and the confirm copy all rely on, would otherwise still include
        ' it.
        DsVenda.pedidovenda.Rows(wn_linhadev(GridView1)).Delete()
        DsVenda.pedidovenda.AcceptChanges()
        acertar_status_combo()
    End Sub
End Class
End Namespace
