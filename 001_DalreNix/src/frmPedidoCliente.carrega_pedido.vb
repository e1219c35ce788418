' Loads a saved customer order into the form and lets a toolbar button save it. The header and
' item tables are fetched by the order number in stPedidoCliente.numero and checked. Their values
' are then copied into the form fields, the customer frame caption and the DsVenda.pedidovenda
' grid table. The waiting indicator opened at the start of the Try is closed before each return
' inside it.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Namespace DalreNix
Partial Public Class frmPedidoCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when both tables load and the header has a row. Otherwise it shows an
    ''' error and returns False, so callers can decide whether to show the form.
    ''' stPedidoCliente.numero must be set before the call.
    ''' </summary>
    Public Function carrega_pedido() As Boolean

        stUsuario.codigoultimotroca = 0
        tbPedidoCabec.Rows.Clear()
        tbPedidoItem.Rows.Clear()

        Try
            exibir_aguardando()

            'carrega cabecalho
            tbPedidoCabec = carrega_cadastro_padrao_int("pedido_cabec", "codigo", stPedidoCliente.numero, "", "")

            'carrega itens
            tbPedidoItem = itens_pedido_completo(stPedidoCliente.numero)


            If tb_Vazia(tbPedidoCabec) Or tb_Vazia(tbPedidoItem) Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            ' This is reached only after tb_Vazia accepted both tables, and it guards the Rows(0)
            ' access below.
            If tbPedidoCabec.Rows.Count = 0 Then
                fechar_aguardando()
                erro_comum("Pedido não localizado.")
                Return False
            End If

            cmbVendedor.Enabled = False
            BarButtonItem9.Enabled = True

            ' Only the first header row is read; the order number is matched against the header's
            ' codigo column.
            With tbPedidoCabec.Rows(0)
                Text = "Pedido de Venda - Nº " & stPedidoCliente.numero
                txtCliente.Text = .Item("cliente")
                cmbVendedor.EditValue = .Item("cod_vendedor")
                wn_tipoautorizacaotroca = .Item("tipoautorizatroca")
                stPedidoCliente.valemercadoria = .Item("valemercadoria")
                wn_codpessoaescolhido = .Item("codpessoa")
                wc_nomeescolhido = .Item("nome")
                wc_cpfescolhido = .Item("cpf")
                wc_cnpjescolhido = .Item("cnpj")
                wn_codigoclienteescolhido = .Item("codigocliente")

                ' Picks the frame caption. A voucher order shows "Funcionário". A codigocliente of
                ' 0 shows plain "Cliente". Any other client shows its CPF when codpessoa is 1 and
                ' its CNPJ otherwise, so codpessoa 2 shows the CNPJ. The header button is visible
                ' only in the last case.
                If stPedidoCliente.valemercadoria Then
                    fraNomeCliente.Text = "Funcionário"
                    fraNomeCliente.CustomHeaderButtons(0).Properties.Visible = False
                Else
                    If wn_codigoclienteescolhido = 0 Then
                        fraNomeCliente.Text = "Cliente"
                        fraNomeCliente.CustomHeaderButtons(0).Properties.Visible = False
                    Else
                        fraNomeCliente.Text = "Cliente (" & IIf(wn_codpessoaescolhido = 1, wc_cpfescolhido, wc_cnpjescolhido) & ")"
                        fraNomeCliente.CustomHeaderButtons(0).Properties.Visible = True
                    End If
                End If

                wc_satchaveacessotroca = .Item("sat_chaveacesstroca")

                ' A DBNull becomes 0 because assigning DBNull straight to the field would throw.
                If IsDBNull(.Item("cod_respositorisattroca")) Then wn_codrespositorisattroca = 0 Else wn_codrespositorisattroca = .Item("cod_respositorisattroca")
            End With


            ' The grid table is rebuilt from scratch: one row is appended per item, then filled
            ' through the last row index.
            DsVenda.pedidovenda.Rows.Clear()

            For n_cont As Integer = 0 To tbPedidoItem.Rows.Count - 1

                DsVenda.pedidovenda.Rows.Add()

                With DsVenda.pedidovenda.Rows(DsVenda.pedidovenda.Rows.Count - 1)
                    .Item("cod_produto") = tbPedidoItem.Rows(n_cont).Item("cod_produto")
                    .Item("codigo") = tbPedidoItem.Rows(n_cont).Item("codbarras")
                    ' Brand and model are joined with a line break so the grid shows them on two
                    ' lines; cortamanho below does the same with colour and size.
                    .Item("descricao") = tbPedidoItem.Rows(n_cont).Item("descricao_marca") & vbNewLine & tbPedidoItem.Rows(n_cont).Item("descricao_modelo")
                    .Item("descricao_marca") = tbPedidoItem.Rows(n_cont).Item("descricao_marca")
                    .Item("descricao_modelo") = tbPedidoItem.Rows(n_cont).Item("descricao_modelo")
                    .Item("cod_modelo") = tbPedidoItem.Rows(n_cont).Item("cod_modelo")
                    .Item("cortamanho") = tbPedidoItem.Rows(n_cont).Item("cor_aux") & vbNewLine & tbPedidoItem.Rows(n_cont).Item("descricao_tamanho")
                    .Item("qtd") = tbPedidoItem.Rows(n_cont).Item("qtde")
                    .Item("preco") = tbPedidoItem.Rows(n_cont).Item("precopadrao")
                    .Item("precovenda") = tbPedidoItem.Rows(n_cont).Item("precoliquido")
                    .Item("desconto") = tbPedidoItem.Rows(n_cont).Item("desconto_v")
                    .Item("chavebanca") = tbPedidoItem.Rows(n_cont).Item("chavebanca")
                    .Item("operacao") = tbPedidoItem.Rows(n_cont).Item("operacao")
                    .Item("brinde") = tbPedidoItem.Rows(n_cont).Item("brinde")
                    .Item("usouatacado") = tbPedidoItem.Rows(n_cont).Item("usouatacado")
                    .Item("IDCombo") = tbPedidoItem.Rows(n_cont).Item("IDCombo")
                End With

            Next

            fechar_aguardando()

            Return True
        Catch ex As Exception
            ' Any failure while loading closes the indicator, shows the exception message and
            ' returns False.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' The toolbar is refreshed only when the save succeeds, and for a voucher order the form
        ' is then disposed.
        If salvar_pedido(0) Then
            acerta_barra_fila()
            If stPedidoCliente.valemercadoria Then Dispose()
        End If
    End Sub
End Class
End Namespace
