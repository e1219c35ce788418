' Adds items to a customer order held in DsVenda.pedidovenda and handles the customer and product
' entry boxes around that. Pressing Enter in the customer box turns a typed CPF into a customer
' choice through the registration dialog. Pressing Enter in the product box does one of three
' things: with an empty box it saves the order, in gift mode it adds a gift, and otherwise it adds
' a product. incluir_produto_grid completes the code, calls consulta_modelo_produto (or the
' wholesale variant) and turns its numeric result codes into messages before resetting the entry
' fields and running promotion processing. consulta_modelo_produto finds the product, resolves
' promotional and manual prices, checks stock against quantities already in the order, asks for a
' fractional quantity and appends the order row. Data passes between these steps through shared
' structures such as stLoja, stPromocao, stFracionado, stCliente and stUsuario, and through form
' flags such as wl_produtobrinde and wl_trocadevolucao.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing

Namespace DalreNix
Partial Public Class frmPedidoCliente
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Checks whether a gift may be added, showing a message for the first failed rule and
    ''' returning False. The rules are tested in this order: the order has items, the gift catalog
    ''' table has rows, the quantity is exactly 1, total_pedido is above zero, and no existing row
    ''' is already flagged as a gift.
    ''' </summary>
    Public Function consiste_inclusao_brinde() As Boolean
        If DsVenda.pedidovenda.Rows.Count = 0 Then
            mensagem("Atenção!", "Pedido deve ter produtos para incluir um brinde.")
            Return False
        End If

        If tbPRModelosBrinde.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem brindes cadastrados.")
            Return False
        End If

        If spQtd.Value <> 1 Then
            mensagem("Atenção!", "Quantidade para brinde deve ser 1.")
            Return False
        End If

        Dim wn_totalpedido As Single
        wn_totalpedido = total_pedido()
        If wn_totalpedido <= 0 Then
            mensagem("Atenção!", "Pedido deve ter valor a pagar para incluir um brinde.")
            Return False
        End If

        Dim i As Integer
        Dim itemdefinalizacao As DataRow

        ' Scans every order row so that at most one gift row can exist per order.
        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1 Step 1
            itemdefinalizacao = DsVenda.pedidovenda.Rows(i)
            If itemdefinalizacao.Item("brinde") = True Then
                mensagem("Atenção!", "Já foi incluído BRINDE neste pedido.")
                Return False
            End If
            itemdefinalizacao = Nothing
        Next

        Return True
    End Function

    ''' <summary>
    ''' Closes the form by disposing it. Confirmation is skipped in view-only mode or when the order
    ''' has no rows, because nothing unsaved can be lost in those cases.
    ''' </summary>
    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        If stPedidoCliente.apenasvisualizar Then
            Me.Dispose()
            Exit Sub
        End If

        If DsVenda.pedidovenda.Rows.Count = 0 Then
            Me.Dispose()
            Exit Sub
        End If

        If confirma("Sair", "Pode sair sem salvar?") Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Only Enter is handled here. Other keys reach the text box unchanged.
    ''' </summary>
    Private Sub txtCliente_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCliente.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            Dim wc_cpf As String
            wc_cpf = verifica_se_cpf_valido(txtCliente.Text)
            If wc_cpf <> "" Then
                stCliente.exibirseleciona = True
                stCliente.codpessoa = 1
                stCliente.cpf = wc_cpf
                stCliente.cnpj = ""
                stCliente.confirma = False
                stCliente.codigo = 0
                stCliente.clientesacola = False

                ' The modal dialog reports back through stCliente. A choice counts only when
                ' confirma comes back True.
                frmCadastroCliente.ShowDialog()
                If stCliente.confirma = True Then
                    wn_codpessoaescolhido = stCliente.codpessoa
                    wc_nomeescolhido = stCliente.nome
                    wc_cpfescolhido = stCliente.cpf
                    wc_cnpjescolhido = stCliente.cnpj
                    wn_codigoclienteescolhido = stCliente.codigo

                    ' The box is replaced with the first 20 characters of the name's first block
                    ' when it is empty or starts with a digit, as it does after typing a CPF. A
                    ' typed name that starts with a letter is kept as is.
                    If Trim(txtCliente.Text) = "" Then
                        txtCliente.Text = Mid(bloco_da_linha(stCliente.nome, 1), 1, 20)
                    Else
                        If my_isnumeric(Mid(txtCliente.Text, 1, 1)) Then
                            txtCliente.Text = Mid(bloco_da_linha(stCliente.nome, 1), 1, 20)
                        End If
                    End If
                    ' The frame header shows the CPF when codpessoa is 1 and the CNPJ otherwise.
                    fraNomeCliente.Text = "Cliente (" & IIf(wn_codpessoaescolhido = 1, wc_cpfescolhido, wc_cnpjescolhido) & ")"

                    fraNomeCliente.CustomHeaderButtons.Item(0).Properties.Visible = True
                End If
            Else
                ' Text that is not a valid CPF just moves focus to the product box without opening
                ' the dialog.
                txtProduto.Focus()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Keeps only the digits, requires exactly 11 of them, and formats them as ddd.ddd.ddd-dd
    ''' before calling Valida_CPF. For example, "123 456 789 01" becomes "123.456.789-01", which is
    ''' returned only if Valida_CPF accepts it. Any other input returns an empty string.
    ''' </summary>
    Public Function verifica_se_cpf_valido(ByVal wc_cpf As String) As String
        Dim wc_cpfretornar As String
        Dim wc_aux As String
        Dim wc_aux1 As String
        wc_cpfretornar = ""
        wc_aux = conteudo_linha_caracteres_validos_string(wc_cpf, "0123456789")

        If wc_aux <> "" Then
            If Len(wc_aux) = 11 Then
                wc_aux1 = Mid(wc_aux, 1, 3) & "." & Mid(wc_aux, 4, 3) & "." & Mid(wc_aux, 7, 3) & "-" & Mid(wc_aux, 10, 2)
                If Valida_CPF(wc_aux1) Then
                    wc_cpfretornar = wc_aux1
                End If
            End If
        End If
        Return wc_cpfretornar
    End Function
    Private Sub txtProduto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProduto.KeyPress
        If wl_codigoaceitaletra = False Then
            ' When product codes must be numeric, so_numeros_dev decides whether the key is
            ' suppressed. Enter is still processed below either way.
            e.Handled = so_numeros_dev(e, txtProduto, False)
        End If

        Dim wc_codigoproduto As String
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtProduto.Text = Trim(txtProduto.Text)
            ' An empty product box on Enter means "finish": the order is saved and the queue bar
            ' is refreshed only if the save succeeds.
            If txtProduto.Text = "" Then
                If salvar_pedido(0) Then
                    acerta_barra_fila()
                End If
            Else
                ' wl_produtobrinde selects gift mode. A gift passes consiste_inclusao_brinde
                ' before incluir_brinde_grid is called.
                If wl_produtobrinde = True Then
                    If consiste_inclusao_brinde() Then
                        wc_codigoproduto = incluir_brinde_grid()
                        ' The include button and quantity spinner are re-enabled after any gift
                        ' attempt that passed validation, whether or not incluir_brinde_grid
                        ' succeeded.
                        cmdIncluirProduto.Enabled = True
                        spQtd.Enabled = True
                    End If
                Else
                    wc_codigoproduto = incluir_produto_grid()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The button always takes the regular product path, even while wl_produtobrinde is set.
    ''' </summary>
    Private Sub cmdIncluirProduto_Click(sender As Object, e As EventArgs) Handles cmdIncluirProduto.Click
        Dim wc_codigoproduto As String

        wc_codigoproduto = incluir_produto_grid()
    End Sub
    ''' <summary>
    ''' Adds the product typed in txtProduto and returns True on success. The code is first
    ''' completed according to the store's own-code setting and the completion checkbox; a code that
    ''' is empty after completion stops the process with focus on the box.
    ''' </summary>
    Public Function incluir_produto_grid() As Boolean
        txtProduto.Text = completar_codigo(stLoja.usar_codigo_proprio, chkCompletar.Checked, txtProduto.Text)
        If txtProduto.Text = "" Then
            txtProduto.Focus()
            Return False
        End If

        Dim wn_codproduto As Integer
        wn_codproduto = 0

        ' The wholesale lookup is used only when the store enables wholesale and the wholesale
        ' checkbox is ticked.
        If stLoja.atacado_usar And chkAtacado.Checked Then
            wn_codproduto = consulta_modelo_produto_atacado(txtProduto.Text, 0, spQtd.Value)
        Else
            wn_codproduto = consulta_modelo_produto(txtProduto.Text, 0, spQtd.Value, False)
        End If

        ' Values from -3 to 0 are failure codes. Any other value is the product id of the row just
        ' added, so it falls through to the reset below.
        Select Case wn_codproduto
            ' No message is shown here; consulta_modelo_produto shows its own message when it
            ' computes a stock shortfall.
            Case Is = -3    'estoque insuficiente
                Return False

            ' A file error keeps the typed code so it can be retried. The -1 and 0 cases clear the
            ' box instead.
            Case Is = -2
                mensagem("Atenção!", "Erro ao acessar arquivo.")
                Return False
            Case Is = -1
                mensagem("Atenção!", "Produto não cadastrado.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
            ' Zero means the product was found but has no usable price. The message depends on
            ' whether the wholesale price was asked for.
            Case Is = 0

                If stLoja.atacado_usar And chkAtacado.Checked Then
                    mensagem("Atenção!", "Produto sem preço definido para Atacado.")
                Else
                    mensagem("Atenção!", "Produto sem preço não pode ser vendido.")
                End If
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
        End Select

        ' After a successful add, the entry resets to quantity 1 with the completion checkbox
        ' restored. processar_promocao then runs over the order, which now includes the new row.
        txtProduto.Text = ""
        spQtd.Value = 1
        chkCompletar.Checked = marca_box_produto()
        txtProduto.Focus()

        processar_promocao()
        Return True
    End Function
    ''' <summary>
    ''' Adds a gift item and returns the result of consulta_brinde_produto. The quantity check is
    ''' repeated because the gift must always be a single unit.
    ''' </summary>
    Public Function incluir_brinde_grid() As Boolean
        If spQtd.Value <> 1 Then
            mensagem("Atenção!", "Quantidade para brinde deve ser 1.")
            Return False
        End If

        txtProduto.Text = completar_codigo(stLoja.usar_codigo_proprio, chkCompletar.Checked, txtProduto.Text)
        If txtProduto.Text = "" Then
            txtProduto.Focus()
            Return False
        End If

        Dim wl_retorno As Boolean
        wl_retorno = consulta_brinde_produto(txtProduto.Text, 0, spQtd.Value)

        ' On failure the code is cleared but gift mode stays on. On success gift mode ends and the
        ' box colors go back to white on black.
        If wl_retorno = False Then
            txtProduto.Text = ""
            txtProduto.Focus()
        Else
            txtProduto.Text = ""
            spQtd.Value = 1
            chkCompletar.Checked = marca_box_produto()
            wl_produtobrinde = False
            txtProduto.BackColor = Color.White
            txtProduto.ForeColor = Color.Black
            txtProduto.Focus()
        End If
        Return wl_retorno
    End Function

    ''' <summary>
    ''' Returns cod_produto after appending an order row. Otherwise it returns -2 (lookup flagged by
    ''' tb_Vazia, or any exception), -1 (no product row), 0 (zero price) or -3 (stock). wn_qtde is
    ''' stored as given for sales and negated for exchanges and returns.
    ''' </summary>
    Public Function consulta_modelo_produto(ByVal wc_codigoproduto As String, ByVal wn_codigo As Integer, ByVal wn_qtde As Integer, ByVal wl_produtosempreco As Boolean) As Integer
        Dim tbproduto As New DataTable
        Dim tb1 As New DataTable
        Try
            tbproduto = busca_produto(wn_codigo, wc_codigoproduto)
            If tb_Vazia(tbproduto) Then Return -2
            If tbproduto.Rows.Count = 0 Then Return -1

            ' precodigitado is reset to 0 before the dialog, so leaving it at 0 keeps the catalog
            ' price. A non-zero value overrides precovenda only in the local lookup table.
            If wl_produtosempreco = True Then
                stModelo.precodigitado = 0
                frmPegaPrecoProduto.ShowDialog()
                If stModelo.precodigitado <> 0 Then
                    tbproduto.Rows(0).Item("precovenda") = stModelo.precodigitado
                End If
            End If

            ' The zero-price check comes before the promotion and stock logic, so no dialog runs
            ' and no row is added for an unpriced product.
            If tbproduto.Rows(0).Item("precovenda") = 0 Then
                Return 0
            End If

            Dim wl_comdesconto As Boolean = False

            Dim wn_precovendaatacadoouvarejo As Single = tbproduto.Rows(0).Item("precovenda")

            Dim wn_precopromocional As Single = 0

            Dim wn_preconaopromo As Single = 0

            If wl_trocadevolucao = False Then
                tb1 = verifica_produto_em_promocao(tbproduto.Rows(0).Item("cod_produto"))
                If tb1.Rows.Count <> 0 Then
                    Dim row As DataRow = tb1.Rows(0)
                    wn_precopromocional = row.Item("precoliquido")

                    If wn_precopromocional < wn_precovendaatacadoouvarejo Then
                        If row.Item("confirmauso") = "S" Then
                            If confirma("Promoção", "Este produto está em promoção por " & Format(row.Item("precoliquido"), "n2") & ". Deseja utilizar o preço promocional ?") Then
                                If row.Item("comautorizacao") = "S" Then
                                    ' stUsuario is preset before the modal keyboard dialog, which
                                    ' reports back through stUsuario.confirma.
                                    stUsuario.confirma = False
                                    stUsuario.cod_tipo_maximo = 50
                                    stUsuario.permitecancelar = True
                                    frmTecladoVirtual.ShowDialog()
                                    If stUsuario.confirma Then
                                        wl_comdesconto = True
                                    Else
                                        wl_comdesconto = False
                                    End If
                                Else
                                    wl_comdesconto = True
                                End If
                            Else
                                wl_comdesconto = False
                            End If
                        Else
                            wl_comdesconto = True
                        End If
                    Else
                        wl_comdesconto = True
                    End If
                End If
            End If

            'consiste estoque
            Dim wn_qtdestoque As Integer
            Dim wn_qtdnopedido As Integer
            Dim wn_codlojaestoque As Integer
            Dim wn_retornoconsultaestoque As Integer

            Dim i As Integer
            ' Stock is checked only when the store blocks sales (bloqueiavenda other than "N") and
            ' this is not an exchange. A non-zero LojaMovEstoque replaces the store's own code as
            ' the stock location.
            If stLoja.bloqueiavenda <> "N" And wl_trocadevolucao = False Then
                wn_qtdestoque = 0
                wn_qtdnopedido = 0
                wn_codlojaestoque = stLoja.codigo
                If stLoja.LojaMovEstoque <> 0 Then
                    wn_codlojaestoque = stLoja.LojaMovEstoque
                End If
                wn_qtdestoque = retorna_quantidade_estoque(tbproduto.Rows(0).Item("cod_produto"), wn_codlojaestoque, stLoja.bloqueiavenda)


                'consulta estoque
                If wn_qtdestoque = -100000 Then
                    ' A stock result of -100000 ends the lookup with -3 and no message.
                    Return -3
                End If

                Dim itempedido As DataRow
                ' Adds up only positive quantities of the same product, so return rows with
                ' negative quantities do not count. The requested quantity is then added. For
                ' example, with stock 5, order rows of 3 and -1, and a request of 3, the total is
                ' 6 and 5 - 6 = -1, so the sale is blocked.
                For i = 0 To DsVenda.pedidovenda.Rows.Count - 1 Step 1
                    itempedido = DsVenda.pedidovenda.Rows(i)
                    If itempedido.Item("cod_produto") = tbproduto.Rows(0).Item("cod_produto") Then
                        If itempedido.Item("qtd") > 0 Then
                            wn_qtdnopedido = wn_qtdnopedido + itempedido.Item("qtd")
                        End If
                    End If
                    itempedido = Nothing
                Next
                wn_qtdnopedido = wn_qtdnopedido + wn_qtde

                wn_retornoconsultaestoque = wn_qtdestoque - wn_qtdnopedido
                If wn_retornoconsultaestoque < 0 Then
                    mensagem("Atenção!", "Não existe estoque do produto para venda. Estoque atual: " & wn_qtdestoque & ".")
                    Return -3
                End If
            End If
            'fim consiste estoque

            stFracionado.qtdfracionada = 1
            stFracionado.confirma = False
            ' The fraction state is reset first so that a non-fractional item, or a dismissed
            ' dialog, leaves confirma False and multiplier 1. The dialog opens only for fractional
            ' products entered with quantity 1.
            If tbproduto.Rows(0).Item("fracionado") And wn_qtde = 1 Then
                stFracionado.marca = tbproduto.Rows(0).Item("descricao_marca")
                stFracionado.modelo = tbproduto.Rows(0).Item("descricao_modelo")
                frmProdutoFracionado.ShowDialog()
            End If

            ' Rows.Add appends at the end, so the new row is fetched as the last row of the table.
            DsVenda.pedidovenda.Rows.Add()
            Dim itempedido1 As DataRow
            itempedido1 = DsVenda.pedidovenda.Rows(DsVenda.pedidovenda.Rows.Count - 1)
            itempedido1("cod_produto") = tbproduto.Rows(0).Item("cod_produto")
            ' codigo keeps the code as typed. When the product was found by wn_codigo with an
            ' empty code, the product barcode is used instead.
            itempedido1("codigo") = IIf(wc_codigoproduto = "", tbproduto.Rows(0).Item("codbarras"), wc_codigoproduto)
            ' The description and color/size fields join two values with a line break, giving
            ' two-line grid cells.
            itempedido1("descricao") = tbproduto.Rows(0).Item("descricao_marca") & vbCrLf & tbproduto.Rows(0).Item("descricao_modelo")
            itempedido1("descricao_marca") = tbproduto.Rows(0).Item("descricao_marca")
            itempedido1("descricao_modelo") = tbproduto.Rows(0).Item("descricao_modelo")
            itempedido1("cod_modelo") = tbproduto.Rows(0).Item("cod_modelo")
            itempedido1("cortamanho") = tbproduto.Rows(0).Item("cor_aux") & vbCrLf & tbproduto.Rows(0).Item("descricao_tamanho")
            itempedido1("brinde") = False
            itempedido1("usouatacado") = False
            itempedido1("precoatacado") = 0
            itempedido1("IDCombo") = 0
            itempedido1("cod_marca") = tbproduto.Rows(0).Item("cod_marca")
            itempedido1("cod_grupo") = tbproduto.Rows(0).Item("cod_grupo")
            itempedido1("cod_genero") = tbproduto.Rows(0).Item("cod_genero")
            itempedido1("cod_categoria") = tbproduto.Rows(0).Item("cod_categoria")
            itempedido1("cod_subcategoria") = tbproduto.Rows(0).Item("cod_subcategoria")
            itempedido1("cod_colecao") = tbproduto.Rows(0).Item("cod_colecao")

            ' Sale branch: positive quantity and operacao "S".
            If wl_trocadevolucao = False Then
                itempedido1("qtd") = wn_qtde
                ' With the promotion table accepted, the price is the lower of the promo and list
                ' prices, rounded to 2 decimals, and chavebanca records the promotion row's
                ' codigo.
                If wl_comdesconto Then
                    If wn_precopromocional < wn_precovendaatacadoouvarejo Then
                        wn_preconaopromo = wn_precopromocional
                    Else
                        wn_preconaopromo = wn_precovendaatacadoouvarejo
                    End If
                    wn_preconaopromo = Math.Round(wn_preconaopromo, 2)
                    itempedido1("preco") = wn_preconaopromo
                    itempedido1("precovenda") = wn_preconaopromo
                    itempedido1("desconto") = 0
                    itempedido1("chavebanca") = tb1.Rows(0).Item("codigo")
                    ' For merchandise-voucher orders with automatic discount, promotional items
                    ' are re-priced only when DescontoValeAutomaticoPromo is 2. The prices then
                    ' come from stPromocao as filled by
                    ' verificar_desconto_automativo_valemercadoria.
                    If stPedidoCliente.valemercadoria = True Then
                        If stLoja.DescontoValeAutomatico <> 0 Then
                            If stLoja.DescontoValeAutomaticoPromo = 2 Then
                                'verificar novo desconto automatico
                                verificar_desconto_automativo_valemercadoria(wn_preconaopromo)
                                itempedido1("preco") = stPromocao.precoDE
                                itempedido1("precovenda") = stPromocao.precoPOR
                                itempedido1("desconto") = stPromocao.descontoR
                                itempedido1("naousarnovapromo") = True
                            End If
                        End If
                    End If
                Else
                    ' When no promotion-table price is in use, chavebanca is 0 and
                    ' verificar_precos_promocionais fills stPromocao. A promotion sets preco to
                    ' precoDE, precovenda to precoPOR and desconto to descontoR.
                    itempedido1("chavebanca") = 0

                    'busca promoção
                    verificar_precos_promocionais(tbproduto.Rows(0).Item("cod_modelo"), tbproduto.Rows(0).Item("cod_marca"), tbproduto.Rows(0).Item("cod_categoria"), tbproduto.Rows(0).Item("precovenda"))
                    If stPromocao.empromocao Then
                        itempedido1("preco") = stPromocao.precoDE
                        itempedido1("precovenda") = stPromocao.precoPOR
                        itempedido1("desconto") = stPromocao.descontoR
                        itempedido1("naousarnovapromo") = True

                        If stPedidoCliente.valemercadoria = True Then
                            If stLoja.DescontoValeAutomatico <> 0 Then
                                If stLoja.DescontoValeAutomaticoPromo = 2 Then
                                    'verificar novo desconto automatico
                                    verificar_desconto_automativo_valemercadoria(stPromocao.precoPOR)
                                    itempedido1("preco") = stPromocao.precoDE
                                    itempedido1("precovenda") = stPromocao.precoPOR
                                    itempedido1("desconto") = stPromocao.descontoR
                                End If
                            End If
                        End If
                    Else
                        ' Without any promotion, the list price goes into both price fields.
                        ' precoatacado is copied only when it is not null, otherwise the 0 set
                        ' above stays. The voucher discount here needs only DescontoValeAutomatico
                        ' to be non-zero, without the Promo = 2 condition applied to promotional
                        ' items.
                        itempedido1("preco") = tbproduto.Rows(0).Item("precovenda")
                        itempedido1("precovenda") = tbproduto.Rows(0).Item("precovenda")
                        itempedido1("desconto") = 0
                        If IsDBNull(tbproduto.Rows(0).Item("precoatacado")) = False Then
                            itempedido1("precoatacado") = tbproduto.Rows(0).Item("precoatacado")
                        End If

                        If stPedidoCliente.valemercadoria = True Then
                            If stLoja.DescontoValeAutomatico <> 0 Then
                                verificar_desconto_automativo_valemercadoria(tbproduto.Rows(0).Item("precovenda"))
                                itempedido1("preco") = stPromocao.precoDE
                                itempedido1("precovenda") = stPromocao.precoPOR
                                itempedido1("desconto") = stPromocao.descontoR
                            End If
                        End If
                    End If
                End If
                itempedido1("operacao") = "S"
            Else
                ' Exchange and return branch: the quantity is negated (2 becomes -2) and operacao
                ' is "E". A promotion's precoPOR is used for both price fields with zero discount,
                ' unless the voucher re-pricing replaces them.
                wn_qtde = wn_qtde * -1
                itempedido1("qtd") = wn_qtde

                'busca promoção
                verificar_precos_promocionais(tbproduto.Rows(0).Item("cod_modelo"), tbproduto.Rows(0).Item("cod_marca"), tbproduto.Rows(0).Item("cod_categoria"), tbproduto.Rows(0).Item("precovenda"))
                If stPromocao.empromocao Then
                    itempedido1("preco") = stPromocao.precoPOR
                    itempedido1("precovenda") = stPromocao.precoPOR
                    itempedido1("desconto") = 0

                    If stPedidoCliente.valemercadoria = True Then
                        If stLoja.DescontoValeAutomatico <> 0 Then
                            If stLoja.DescontoValeAutomaticoPromo = 2 Then
                                'verificar novo desconto automatico
                                verificar_desconto_automativo_valemercadoria(stPromocao.precoPOR)
                                itempedido1("preco") = stPromocao.precoDE
                                itempedido1("precovenda") = stPromocao.precoPOR
                                itempedido1("desconto") = stPromocao.descontoR
                            End If
                        End If
                    End If
                Else
                    itempedido1("preco") = tbproduto.Rows(0).Item("precovenda")
                    itempedido1("precovenda") = tbproduto.Rows(0).Item("precovenda")
                    itempedido1("desconto") = 0

                    If stPedidoCliente.valemercadoria = True Then
                        If stLoja.DescontoValeAutomatico <> 0 Then
                            verificar_desconto_automativo_valemercadoria(tbproduto.Rows(0).Item("precovenda"))
                            itempedido1("preco") = stPromocao.precoDE
                            itempedido1("precovenda") = stPromocao.precoPOR
                            itempedido1("desconto") = stPromocao.descontoR
                        End If
                    End If
                End If

                itempedido1("chavebanca") = 0
                itempedido1("operacao") = "E"
                itempedido1("brinde") = False

            End If
            ' A confirmed fraction multiplies both prices and prefixes the description with the
            ' amount and unit. For example, a quantity of 0.50 on a price of 10.00 gives 5.00 and
            ' a prefix of "(0.50 " plus descricao_unidade plus ")".
            itempedido1("prefixo") = ""
            If stFracionado.confirma Then
                itempedido1("preco") = itempedido1("preco") * stFracionado.qtdfracionada
                itempedido1("precovenda") = itempedido1("precovenda") * stFracionado.qtdfracionada
                itempedido1("prefixo") = "(" & Format(stFracionado.qtdfracionada, "n2") & " " & tbproduto.Rows(0).Item("descricao_unidade") & ")"
                itempedido1("descricao") = itempedido1("prefixo") & " " & itempedido1("descricao")
            End If

            ' The photo is shown in its own Try so that an image error cannot turn the
            ' already-added row into a -2 result. The picture and label are cleared first so a
            ' previous product's photo is not left showing.
            Try
                pctFoto.Image = Nothing
                lblFoto.Text = ""
                If stDigital.exibirfotopdv Then
                    lblFoto.Text = tbproduto.Rows(0).Item("descricao_modelo")
                    If tbproduto.Rows(0).Item("linkimg") <> "" Then
                        pctFoto.ImageLocation = tbproduto.Rows(0).Item("linkimg")
                    End If
                End If
            Catch ex As Exception

            End Try


            ' The product id returned here is what incluir_produto_grid treats as success.
            Return tbproduto.Rows(0).Item("cod_produto")
        Catch ex As Exception
            ' Any exception in the lookup, pricing or row filling is reported as -2, the same code
            ' as a failed product read.
            Return -2
        End Try
    End Function
End Class
End Namespace
