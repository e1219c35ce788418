' Issues an exchange voucher for a store order whose total is negative. The order number is typed
' or picked from a lookup dialog, and buscar_pedido loads the order header, items and seller into
' form-level tables. prepara_tela_vale locks or unlocks the form and works out the voucher value.
' cmdConfirma_Click must run after a successful lookup, because it reads those tables. It sends
' the items to the web service, closes the local order in one transaction through
' fechar_pedido_local, and prints the voucher.
Namespace DalreNix
Public Class frmValeTrocaEmitir
    ''' <summary>
    ''' Voucher amount as a positive number; it is set only by prepara_tela_vale(True) and later
    ''' sent to the service and printed.
    ''' </summary>
    Private wn_valorvale As Single
    Dim tbItens As New DataTable
    Dim tbPedidoCabec As New DataTable
    Dim tbVendedor As New DataTable

    Private Sub frmValeTrocaEmitir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        prepara_tela_vale(False)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' The shared lookup structure is set before the dialog opens, and confirma is reset so
        ' that a cancelled dialog leaves the form untouched.
        stPedidoCliente.tipodeconsulta = 5
        stPedidoCliente.confirma = False
        My.Forms.frmConsultaPedidoCliente.ShowDialog()

        If stPedidoCliente.confirma = True Then
            TextEdit1.Text = stPedidoCliente.numero
            buscar_pedido(stPedidoCliente.numero)
        End If
    End Sub

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress

        e.Handled = so_numeros_dev(e, TextEdit1, False)

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            TextEdit1.Text = Trim(TextEdit1.Text)

            If TextEdit1.Text = "" Then

                Exit Sub
            End If

            ' The string converts implicitly to Integer here, after the empty case has already
            ' returned.
            Dim wn_codpedido As Integer = TextEdit1.Text
            buscar_pedido(wn_codpedido)


        End If
    End Sub

    Function buscar_pedido(wn_codpedido As Integer) As Boolean

        ' The loader calls below replace these three tables, so these clears only take effect if
        ' loading throws and the method returns early.
        tbPedidoCabec.Rows.Clear()
        tbItens.Rows.Clear()
        tbVendedor.Rows.Clear()

        Try

            exibir_aguardando()

            tbPedidoCabec = carrega_cadastro_padrao_int("pedido_cabec", "codigo", wn_codpedido)
            tbItens = carrega_cadastro_query_int("select cod_produto,qtde,chavebanca,modelo_cor.cod_modelo from pedido_item inner join produto on pedido_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where cod_pedido=@pvalor", wn_codpedido)
            tbVendedor = carrega_cadastro_query_int("select vendedor.descricao from pedido_cabec inner join vendedor on pedido_cabec.cod_vendedor=vendedor.codigo where pedido_cabec.codigo=@pvalor", wn_codpedido)

            fechar_aguardando()

        Catch ex As Exception

            fechar_aguardando()

            erro_comum(Err.Description)
            Return False

        End Try


        If tb_Vazia(tbPedidoCabec) = True Or tb_Vazia(tbItens) = True Or tb_Vazia(tbVendedor) = True Then


            erro_comum("Não foi possível carregar tabelas locais.")
            Return False
        End If

        If tbPedidoCabec.Rows.Count = 0 Then

            TextEdit1.Text = ""

            mensagem("Atenção!", "Pedido não encontrado.")
            Return False

        End If

        Dim rPedido As DataRow = tbPedidoCabec.Rows(0)

        ' Only orders with status 1 can issue a voucher; any other status clears the field and
        ' stops.
        If rPedido.Item("cod_status") <> 1 Then

            TextEdit1.Text = ""

            mensagem("Atenção!", "Pedido não está em aberto.")
            Return False

        End If


        ' Only a negative total means there is credit to hand back; zero or positive totals are
        ' rejected.
        If rPedido.Item("vltotal") >= 0 Then

            TextEdit1.Text = ""

            mensagem("Atenção!", "Pedido não tem Saldo para Emitir Vale Troca.")
            Return False

        End If


        ' The form is locked only after every check has passed, so tbPedidoCabec is known to have
        ' a row here.
        prepara_tela_vale(True)

        Return True

    End Function

    Function prepara_tela_vale(wl_bloqueio As Boolean) As Boolean

        ' Passing False resets the form for a new lookup. Passing True needs a loaded order in
        ' tbPedidoCabec.
        If wl_bloqueio = False Then

            TextEdit1.ReadOnly = False
            SimpleButton1.Enabled = True
            TextEdit1.Text = ""
            lblValor.Text = ""
            txtCliente.Text = ""
            txtCPF.Text = ""

            txtCliente.Enabled = False
            txtCPF.Enabled = False

        Else

            TextEdit1.ReadOnly = True
            SimpleButton1.Enabled = False

            ' The total is negated to give the voucher value, for example -150.00 becomes 150.00
            ' and is shown as "R$ " followed by the number with two decimals.
            wn_valorvale = tbPedidoCabec.Rows(0).Item("vltotal")
            wn_valorvale = wn_valorvale * -1

            lblValor.Text = "R$ " & Format(wn_valorvale, "n2")

            ' If the order has a registered customer, the name and CPF are copied from it. A zero
            ' code enables the two fields so they can be typed in.
            If tbPedidoCabec.Rows(0).Item("codigocliente") <> 0 Then

                txtCliente.Text = tbPedidoCabec.Rows(0).Item("nome")
                txtCPF.Text = tbPedidoCabec.Rows(0).Item("cpf")

            Else

                txtCliente.Enabled = True
                txtCPF.Enabled = True
                txtCliente.Focus()

            End If

        End If


        Return True

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        txtCliente.Text = Trim(txtCliente.Text)

        If txtCliente.Text = "" Then

            mensagem("Atenção!", "Informe o nome do cliente.")
            txtCliente.Focus()
            Exit Sub

        End If

        ' The CPF is always checked here, including when it was filled in from the order.
        If Valida_CPF(txtCPF.Text) = False Then

            mensagem("Atenção!", "CPF inválido.")
            txtCPF.Focus()
            Exit Sub

        End If


        If confirma("Emitir", "Confima emissão do Vale Troca ?") = False Then
            Exit Sub
        End If

        Dim WTB As New DataTable

        Dim tbenvio As New DataTable("valetroca")

        tbenvio.Columns.Add("cod_produto", GetType(Integer))
        tbenvio.Columns.Add("qtde", GetType(Integer))
        tbenvio.Columns.Add("cod_modelo", GetType(Integer))

        ' Only product, quantity and model are sent. Rows are added in the same order as they are
        ' read, so Rows(i) is the row that was just added.
        For i As Integer = 0 To tbItens.Rows.Count - 1

            Dim rItens As DataRow = tbItens.Rows(i)

            tbenvio.Rows.Add()

            tbenvio.Rows(i).Item("cod_produto") = rItens.Item("cod_produto")
            tbenvio.Rows(i).Item("qtde") = rItens.Item("qtde")
            tbenvio.Rows(i).Item("cod_modelo") = rItens.Item("cod_modelo")

        Next

        ' The rows are marked Unchanged before the table is sent.
        tbenvio.AcceptChanges()


        Dim wl_executou As Boolean = True
        Dim wn_nrpedido As Integer = CInt(TextEdit1.Text)

        exibir_aguardando()

        ' With access type "D" the service method is called in-process; otherwise a SOAP client is
        ' pointed at wc_cnWeb. In the "D" branch a failure only clears the flag, and the generic
        ' message below is the only one shown.
        If wc_tipoacesso = "D" Then

            Try

                WTB = WebServiceLocal.frmValeTrocaEmitir_salvar(wn_wregcliente, stLoja.codigo, stUsuario.codigo, wn_valorvale, txtCliente.Text, txtCPF.Text, tbenvio, stValeTroca.tipo, stLoja.LojaMovEstoque, wn_nrpedido)

            Catch ex As Exception
                wl_executou = False
            End Try


        Else

            Try

                Dim wws As New webLordaNor.ServiceNVSoapClient
                Try
                    wws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    WTB = wws.frmValeTrocaEmitir_salvar(wn_wregcliente, stLoja.codigo, stUsuario.codigo, wn_valorvale, txtCliente.Text, txtCPF.Text, tbenvio, stValeTroca.tipo, stLoja.LojaMovEstoque, wn_nrpedido)
                Finally
                    ' The client is aborted in Finally, whether the call succeeded or threw.
                    wws.Abort()
                End Try


            Catch ex As Exception

                erro_comum(Err.Description)
                wl_executou = False

            End Try

        End If


        fechar_aguardando()

        If wl_executou = False Then

            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub

        End If


        ' A result with no columns is treated as a refused emission. Later lines read numero,
        ' emissao and validade from its first row.
        If WTB.Columns.Count = 0 Then

            mensagem("Atenção!", "Não foi possível emitir o Vale Troca. Verifique sua conexão com a internet e tente novamente.")
            Exit Sub

        End If


        'Fecha o pedido local e envia para o servidor remoto

        If fechar_pedido_local() = False Then
            ' The voucher has already been issued remotely at this point, so a failure here only
            ' warns and printing still goes ahead.
            mensagem("Atenção!", "Não foi possível fechar o pedido de venda. Faça o cancelamento do pedido.")
        End If


        'emite o relatorio do vale troca


        Dim ds As New dsImpressao
        Dim wc_doc As String = ""
        ds.Tables("valetroca").Rows.Add()

        With ds.Tables("valetroca").Rows(0)

            .Item("numero") = WTB.Rows(0).Item("numero")
            .Item("valor") = "R$ " & Format(wn_valorvale, "n2")
            .Item("emissao") = Format(WTB.Rows(0).Item("emissao"), "d")
            .Item("validade") = Format(WTB.Rows(0).Item("validade"), "d")
            .Item("cliente") = txtCliente.Text

            wc_doc = txtCPF.Text
            ' The CPF is masked from character positions. For "123.456.789-09" it keeps "123" and
            ' the 13th and 14th characters, giving "123.*****-09".
            wc_doc = Mid(wc_doc, 1, 3) & ".*****" & "-" & Mid(wc_doc, 13, 2)
            .Item("cpf") = wc_doc

            .Item("loja") = stLoja.descricao
            ' The seller name comes from the lookup made when the order was loaded.
            .Item("vendedor") = tbVendedor.Rows(0).Item("descricao")

        End With

        Dim rel As New rptValeTroca With {.DataSource = ds}
        rel.ShowPrintMarginsWarning = False
        rel.ShowPreview()

        ' The form is disposed after the preview, so each voucher needs the form to be opened
        ' again.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' All commands share cnLoja and one transaction. They are built first and bound to the
    ''' transaction once it starts. Returns False on any failure, after the error has been shown.
    ''' </summary>
    Function fechar_pedido_local() As Boolean

        Dim cm As New SqlClient.SqlCommand

        cm.Connection = cnLoja
        cm.CommandText = "update pedido_cabec set cod_status=2 where codigo=@pcodigo"

        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = tbPedidoCabec.Rows(0).Item("codigo")

        Dim cmBuscaBancaItemCodigo As New SqlClient.SqlCommand
        cmBuscaBancaItemCodigo.Connection = cnLoja
        cmBuscaBancaItemCodigo.CommandText = "select cod_banca from banca_item where codigo=@pcodigo"
        cmBuscaBancaItemCodigo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmQtdeItem As New SqlClient.SqlCommand
        cmQtdeItem.Connection = cnLoja
        cmQtdeItem.CommandText = "select count(codigo) from banca_item where cod_banca=@pcod_banca"
        cmQtdeItem.Parameters.Add("pcod_banca", SqlDbType.Int)

        Dim cmUpdateBancaQtde As New SqlClient.SqlCommand
        cmUpdateBancaQtde.Connection = cnLoja
        cmUpdateBancaQtde.CommandText = "update banca_cabec set qtde=@pqtde where codigo=@pcodigo"
        cmUpdateBancaQtde.Parameters.Add("pqtde", SqlDbType.Int)
        cmUpdateBancaQtde.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmDeleteBanca As New SqlClient.SqlCommand
        cmDeleteBanca.Connection = cnLoja
        cmDeleteBanca.CommandText = "delete from banca_item where codigo=@pcodigo"
        cmDeleteBanca.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmFila As New SqlClient.SqlCommand
        cmFila.Connection = cnLoja
        cmFila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cmFila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cmFila.Parameters.Add("pchave", SqlDbType.Int)
        ' Queue entries use record type 9 with the order code as the key.
        cmFila.Parameters("ptiporegistro").Value = 9
        cmFila.Parameters("pchave").Value = tbPedidoCabec.Rows(0).Item("codigo")

        Dim wn_transacao As SqlClient.SqlTransaction

        Dim wn_codbanca As Integer = 0
        Dim wn_qtdeitembanca As Integer = 0

        Try

            abrir_cnSQL(cnLoja)

            wn_transacao = cnLoja.BeginTransaction

            cm.Transaction = wn_transacao
            cmBuscaBancaItemCodigo.Transaction = wn_transacao
            cmQtdeItem.Transaction = wn_transacao
            cmUpdateBancaQtde.Transaction = wn_transacao
            cmDeleteBanca.Transaction = wn_transacao
            cmFila.Transaction = wn_transacao

        Catch ex As Exception

            ' If the connection opened but BeginTransaction failed, it is closed here before
            ' returning.
            fechar_cn(cnLoja)
            erro_comum(Err.Description)

            Return False

        End Try

        Try

            ' Only items with a nonzero chavebanca touch the banca tables; other items skip this
            ' loop body.
            For i As Integer = 0 To tbItens.Rows.Count - 1

                Dim rItem As DataRow = tbItens.Rows(i)

                'Vendeu a mercadoria de banca
                'Atualiza a quantidade e deleta o item da banca
                If rItem.Item("chavebanca") <> 0 Then

                    cmBuscaBancaItemCodigo.Parameters("pcodigo").Value = rItem.Item("chavebanca")
                    wn_codbanca = cmBuscaBancaItemCodigo.ExecuteScalar

                    'Deleta o item da banca
                    cmDeleteBanca.Parameters("pcodigo").Value = rItem.Item("chavebanca")
                    ' The item is deleted before counting, so the stored quantity leaves it out. A
                    ' banca with 5 items drops to 4.
                    cmDeleteBanca.ExecuteNonQuery()

                    cmQtdeItem.Parameters("pcod_banca").Value = wn_codbanca
                    wn_qtdeitembanca = cmQtdeItem.ExecuteScalar

                    cmUpdateBancaQtde.Parameters("pqtde").Value = wn_qtdeitembanca
                    cmUpdateBancaQtde.Parameters("pcodigo").Value = wn_codbanca
                    cmUpdateBancaQtde.ExecuteNonQuery()

                End If

            Next

            'cancela o pedido de venda original
            cm.ExecuteNonQuery()

            'grava a fila de envio do pedido cancelado para o servidor remoto
            cmFila.ExecuteNonQuery()

            ' Commit covers the banca changes, the status change and the queue entry together, so
            ' either all of them persist or none do.
            wn_transacao.Commit()

            fechar_cn(cnLoja)

            ' This runs only after a successful commit, once the new queue entry exists.
            acerta_barra_fila()

            Return True

        Catch ex As Exception

            ' A committed or rolled-back transaction has no Connection, so rollback is tried only
            ' while it is still active.
            If wn_transacao.Connection IsNot Nothing Then wn_transacao.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False

        End Try

    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closing disposes the form without issuing anything.
        Me.Dispose()
    End Sub
End Class
End Namespace
