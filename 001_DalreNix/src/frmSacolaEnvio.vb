' Turns an open customer order into a customer bag sent through a web service, then marks the
' order locally as sent. buscar_pedido loads the order header and items into two form-level
' tables, validates them, and asks for the customer's record to be confirmed before the value and
' confirmation panels are shown. cmdConfirma_Click copies those same tables into the header and
' item tables the service expects and sends them. On success, fechar_envio_local updates the order
' and queues it inside one transaction, and the order is then printed. buscar_pedido must succeed
' before the confirm button is visible, because every later step reads row 0 of tbPedidoCabec.
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmSacolaEnvio

    Private Sub frmSacolaEnvio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Text = ""
        ' The value, customer and confirmation panels stay hidden until buscar_pedido accepts an
        ' order.
        fraValor.Visible = False
        fraCliente.Visible = False
        fraConfirma.Visible = False
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        stPedidoCliente.tipodeconsulta = 5 'Tipo que relaciona somente "Faturamento normal" e só pedidos em aberto
        ' Reset before the dialog so that only a choice made in the lookup form can set it back to
        ' True.
        stPedidoCliente.confirma = False
        frmConsultaPedidoCliente.ShowDialog()
        If stPedidoCliente.confirma Then
            TextEdit1.Text = stPedidoCliente.numero
            buscar_pedido(stPedidoCliente.numero)
        End If
    End Sub

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' Key filtering is left to so_numeros_dev. Enter is still examined afterwards, so it
        ' triggers the search.
        e.Handled = so_numeros_dev(e, TextEdit1, False)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            TextEdit1.Text = Trim(TextEdit1.Text)
            If TextEdit1.Text = "" Then Exit Sub
            ' The trimmed text is converted to Integer implicitly.
            Dim wn_codpedido As Integer = TextEdit1.Text
            buscar_pedido(wn_codpedido)
        End If
    End Sub


    ''' <summary>
    ''' Shared by the search, the exchange and quantity helpers, the confirm handler and
    ''' fechar_envio_local, so they always describe the order last loaded.
    ''' </summary>
    Dim tbItens As New DataTable
    Dim tbPedidoCabec As New DataTable
    Public Function buscar_pedido(wn_codpedido As Integer) As Boolean
        'Limpa tabelas
        tbPedidoCabec.Rows.Clear()
        tbItens.Rows.Clear()
        Try
            Call exibir_aguardando()
            ' Both tables are replaced by new results. The earlier Rows.Clear only matters if a
            ' load throws.
            tbPedidoCabec = carrega_cadastro_padrao_int("pedido_cabec", "codigo", wn_codpedido, "", "")
            tbItens = carrega_cadastro_query_int("select pedido_item.*,modelo_cor.cod_modelo from pedido_item " &
                                                     "inner join produto on pedido_item.cod_produto=produto.codigo " &
                                                     "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
                                                     "where pedido_item.cod_pedido=@pvalor order by pedido_item.codigo", wn_codpedido)
            Call fechar_aguardando()
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(Err.Description)
            Return False
        End Try
        'Primeiro verifica se consultou tabelas
        If tb_Vazia(tbPedidoCabec) = True Or tb_Vazia(tbItens) = True Then
            Call erro_comum("Não foi possível carregar tabelas locais.")
            Return False
        End If
        Dim dr As DataRow
        'Verifica pedido
        If tbPedidoCabec.Rows.Count = 0 Then
            TextEdit1.Text = ""
            Call mensagem("Atenção!", "Pedido não encontrado.")
            Return False
        End If
        dr = tbPedidoCabec.Rows(0)
        'Verifica status
        If dr.Item("cod_status") <> 1 Then
            TextEdit1.Text = ""
            Call mensagem("Atenção!", "Pedido não está em aberto.")
            Return False
        End If
        'Verifica se tem cliente
        If IsDBNull(dr.Item("codigocliente")) Then
            TextEdit1.Text = ""
            Call mensagem("Atenção!", "Pedido deve estar relacionado com cliente.")
            Return False
        End If
        If dr.Item("codigocliente") = 0 Then
            TextEdit1.Text = ""
            Call mensagem("Atenção!", "Pedido deve estar relacionado com cliente.")
            Return False
        End If
        'Não pode ter registro de troca
        If pedido_tem_troca() Then
            TextEdit1.Text = ""
            Call mensagem("Atenção!", "Pedido não pode ter trocas para fazer Sacola do Cliente.")
            Return False
        End If
        'Não pode ser pedido de efetivação
        If Not IsDBNull(dr.Item("cod_sacolaefetivou")) Then
            TextEdit1.Text = ""
            Call mensagem("Atenção!", "Este pedido é de efetivação de Sacola do Cliente. Não pode ser usado.")
            Return False
        End If
        'Já joga o código do cliente para confirmar se tem cadastro
        With stCliente
            .codigo = dr.Item("codigocliente")
            .clientesacola = True
            .nomeform = Me.Name
            .confirma = False
        End With
        frmCadastroCliente.ShowDialog()
        If stCliente.confirma = False Then
            ' Exit Function returns False here, and the panels stay hidden. Unlike the other
            ' rejections, the order number is kept in the text box.
            Exit Function
        End If
        'Chegou aqui pode mostrar e pedir confirmação
        lblValor.Text = Format(tbPedidoCabec.Rows(0).Item("vltotal"), "n2")
        lblQtd.Text = Format(retorna_qtd(), "n0")
        fraValor.Visible = True
        fraCliente.Visible = True
        fraConfirma.Visible = True
        ' Locks the order search so the loaded tables cannot change between display and
        ' confirmation.
        fraPedido.Enabled = False
        Return True
    End Function
    ''' <summary>
    ''' A negative quantity marks an exchange line. The loop stops at the first one found, and an
    ''' empty table returns False.
    ''' </summary>
    Public Function pedido_tem_troca() As Boolean
        Dim wb_retorno As Boolean = False
        For i As Integer = 0 To tbItens.Rows.Count - 1
            With tbItens.Rows(i)
                If .Item("qtde") < 0 Then
                    wb_retorno = True
                    Exit For
                End If
            End With
        Next
        Return wb_retorno
    End Function
    ''' <summary>
    ''' Adds up all item quantities. For example, items of 2 and 3 give 5. Negative lines were
    ''' already rejected by pedido_tem_troca, so the sum counts only outgoing pieces.
    ''' </summary>
    Public Function retorna_qtd() As Integer
        Dim wn_retorno As Integer = 0
        For i As Integer = 0 To tbItens.Rows.Count - 1
            With tbItens.Rows(i)
                wn_retorno = wn_retorno + .Item("qtde")
            End With
        Next
        Return wn_retorno
    End Function


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If confirma("Enviar", "Confirma envio de Sacola para o Cliente ?") = False Then Exit Sub
        Dim wb_acertook As Boolean = True
        ' A single-row header in the shape sent to Sacola_Enviar, with status 1 and the order's
        ' seller, value and customer.
        Dim tbCabec As New DataTable("CabecSacola")
        tbCabec.Columns.Add("cod_status", GetType(System.Int32))
        tbCabec.Columns.Add("cod_loja", GetType(System.Int32))
        tbCabec.Columns.Add("cod_usuarios", GetType(System.Int32))
        tbCabec.Columns.Add("cod_vendedor", GetType(System.Int32))
        tbCabec.Columns.Add("pedidogerou", GetType(System.Int32))
        tbCabec.Columns.Add("valorsaida", GetType(System.Single))
        tbCabec.Columns.Add("qtdsaida", GetType(System.Int32))
        tbCabec.Columns.Add("codcliente", GetType(System.Int32))
        tbCabec.Rows.Add()
        With tbCabec.Rows(0)
            .Item("cod_status") = 1
            .Item("cod_loja") = stLoja.codigo
            .Item("cod_usuarios") = stUsuario.codigo
            .Item("cod_vendedor") = tbPedidoCabec.Rows(0).Item("cod_vendedor")
            .Item("pedidogerou") = tbPedidoCabec.Rows(0).Item("codigo")
            .Item("valorsaida") = tbPedidoCabec.Rows(0).Item("vltotal")
            ' The quantity is read back from the label that buscar_pedido filled, rather than
            ' recomputed.
            .Item("qtdsaida") = CInt(lblQtd.Text)
            .Item("codcliente") = tbPedidoCabec.Rows(0).Item("codigocliente")
        End With
        tbCabec.AcceptChanges()
        '*************************************
        Dim tbItem As New DataTable("ItemSacola")
        tbItem.Columns.Add("cod_produto", GetType(System.Int32))
        tbItem.Columns.Add("qtde", GetType(System.Int32))
        tbItem.Columns.Add("precopadrao", GetType(System.Single))
        tbItem.Columns.Add("desconto_v", GetType(System.Single))
        tbItem.Columns.Add("precoliquido", GetType(System.Single))
        tbItem.Columns.Add("cod_modelo", GetType(System.Int32))
        ' One item row is built for each order item in the same order, so index i matches the
        ' newly added row.
        For i As Integer = 0 To tbItens.Rows.Count - 1
            With tbItens.Rows(i)
                tbItem.Rows.Add()
                tbItem.Rows(i).Item("cod_produto") = .Item("cod_produto")
                tbItem.Rows(i).Item("qtde") = .Item("qtde")
                tbItem.Rows(i).Item("precopadrao") = .Item("precopadrao")
                tbItem.Rows(i).Item("desconto_v") = .Item("desconto_v")
                tbItem.Rows(i).Item("precoliquido") = .Item("precoliquido")
                tbItem.Rows(i).Item("cod_modelo") = .Item("cod_modelo")
            End With
        Next
        tbItem.AcceptChanges()

        Dim tbFechaEnvio As New DataTable
        Call exibir_aguardando()
        ' Access type "D" calls WebServiceLocal. Any other type builds a SOAP client pointed at
        ' wc_cnWeb.
        If wc_tipoacesso = "D" Then
            Try
                tbFechaEnvio = WebServiceLocal.Sacola_Enviar(wn_wregcliente, tbCabec, tbItem)
            Catch ex As Exception
                Call fechar_aguardando()
                Call erro_comum(Err.Description)
                ' A failed call leaves the local order untouched at status 1.
                Exit Sub
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbFechaEnvio = ws.Sacola_Enviar(wn_wregcliente, tbCabec, tbItem)
                Finally
                    ' Abort runs whether or not the call succeeded, so the client channel is
                    ' always released.
                    ws.Abort()
                End Try
            Catch ex As Exception
                Call fechar_aguardando()
                Call erro_comum(Err.Description)
                Exit Sub
            End Try
        End If
        Call fechar_aguardando()
        ' The service answers with a row whose vf flag reports success and whose mensagem holds
        ' the error text. On success, its codigo is the new bag's code.
        If tbFechaEnvio.Rows(0).Item("vf") = False Then
            Call erro_comum(tbFechaEnvio.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' A local failure only shows a warning, and printing still goes ahead, because the bag
        ' already exists on the service side.
        If Not fechar_envio_local(tbPedidoCabec.Rows(0).Item("codigo"), tbFechaEnvio.Rows(0).Item("codigo")) Then
            Call mensagem("Atenção!", "Não foi possível relacionar a Sacola com o Pedido. Entre em contato com o Suporte LordaNor.")
        End If

        stPedidoCliente.numeroimprime = tbPedidoCabec.Rows(0).Item("codigo")
        stPedidoCliente.valemercadoria = False
        stPedidoCliente.nomecliente = lblNome.Text
        stPedidoCliente.enderecocliente = lblEndereco.Text
        stPedidoCliente.bairrocliente = lblBairro.Text
        stPedidoCliente.cidadecliente = lblCidade.Text
        stPedidoCliente.cepcliente = lblCEP.Text
        stPedidoCliente.celularcliente = lblCelular.Text
        stPedidoCliente.cod_pedidomp = 0
        stPedidoCliente.imprimirpedidoauto = "N"
        stPedidoCliente.semvalor = False
        frmImprimePedidoCliente.ShowDialog()

        ' Closes the form after printing. Each send therefore starts from a fresh form.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Marks the order as status 2, records which bag it generated, and queues a venda_fila record
    ''' of type 8. Both writes commit together or roll back together.
    ''' </summary>
    Public Function fechar_envio_local(ByVal wn_codigopedido As Integer, ByVal wn_codigosacola As Integer) As Boolean
        Dim cmd As New SqlCommand
        cmd.Connection = cnLoja
        cmd.CommandText = "update pedido_cabec set cod_status=2,cod_sacolagerou=@pcod_sacolagerou where codigo=@pcodigo"
        cmd.Parameters.Add("pcod_sacolagerou", SqlDbType.Int)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters("pcod_sacolagerou").Value = wn_codigosacola
        cmd.Parameters("pcodigo").Value = wn_codigopedido

        Dim cmdFila As New SqlCommand
        cmdFila.Connection = cnLoja
        cmdFila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cmdFila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cmdFila.Parameters.Add("pchave", SqlDbType.Int)
        cmdFila.Parameters("ptiporegistro").Value = 8
        ' The queue key comes from the loaded order header, not from the wn_codigopedido
        ' parameter. The confirm handler passes the same value for both.
        cmdFila.Parameters("pchave").Value = tbPedidoCabec.Rows(0).Item("codigo")

        Dim tr As SqlTransaction
        Try
            Call abrir_cnSQL(cnLoja)
            tr = cnLoja.BeginTransaction
            cmd.Transaction = tr
            cmdFila.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cnLoja)
            Call erro_comum(Err.Description)
            Return False
        End Try
        Try
            cmd.ExecuteNonQuery()
            cmdFila.ExecuteNonQuery()
            tr.Commit()
            Call fechar_cn(cnLoja)
            ' Runs only after a successful commit.
            Call acerta_barra_fila()
            Return True
        Catch ex As Exception
            tr.Rollback()
            Call fechar_cn(cnLoja)
            Call erro_comum(Err.Description)
            Return False
        End Try
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes the form without sending anything.
        Me.Dispose()
    End Sub

End Class
End Namespace
