Namespace DalreNix
' Prints the order stPedidoCliente.numeroimprime: all copies (loja.vias_pedido) or one chosen copy;
' vale mercadoria prints one slip per instalment, a marketplace order its own slip with freight,
' semvalor an exchange ticket without prices for the items picked in frmTrocaEscolherItens (ds).
Public Class frmImprimePedidoCliente
    Public ds As New DataSet
    Private wl_sacola, wl_marketplace As Boolean
    Private wn_frete As Single

    Private Sub frmImprimePedidoCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_marketplace = stPedidoCliente.cod_pedidomp <> 0 And Not stPedidoCliente.semvalor
        If wl_marketplace Then
            ds = popular_pedido_relatorio_marketplace(stPedidoCliente.numeroimprime, False)
        Else
            ds = popular_pedido_relatorio(stPedidoCliente.numeroimprime)
        End If
        If ds.Tables.Count = 0 Then
            Me.Dispose()
            Exit Sub
        End If
        With ds.Tables("pedidocliente_cabec").Rows(0)
            wl_sacola = Not wl_marketplace AndAlso .Item("cod_sacolagerou") <> 0
            If wl_marketplace Then
                If Not carregar_frete(.Item("vltotal")) Then
                    Me.Dispose()
                    Exit Sub
                End If
            End If
        End With
        GroupControl1.Text = "Pedido nº " & stPedidoCliente.numeroimprime

        If stPedidoCliente.semvalor Then
            stPedidoCliente.semvalorconfirma = False
            frmTrocaEscolherItens.ShowDialog()
            If stPedidoCliente.semvalorconfirma Then imprimir_pedido_sem_valor(False, ds)
            Me.Dispose()
            Exit Sub
        End If

        If stPedidoCliente.imprimirpedidoauto = "S" Then
            imprimir_vias(False, stLoja.viaspedido)
            Me.Dispose()
            Exit Sub
        End If

        ' Single copies exist only for the ordinary slip.
        Dim wl_vias As Boolean = Not (wl_marketplace Or stPedidoCliente.valemercadoria)
        cmdCliente.Enabled = wl_vias
        cmdCaixa.Enabled = wl_vias
        cmdPacote.Enabled = wl_vias
    End Sub

    Private Function carregar_frete(ByVal wn_valorpedido As Single) As Boolean
        Dim tbFrete As New DataTable
        exibir_aguardando()
        Try
            If wc_tipoacesso = "D" Then
                tbFrete = WebServiceLocal.frmMarketplace_PedidosLojas_VerificarFrete(wn_wregcliente, wn_valorpedido)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbFrete = ws.frmMarketplace_PedidosLojas_VerificarFrete(wn_wregcliente, wn_valorpedido)
                Finally
                    ws.Abort()
                End Try
            End If
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End Try
        fechar_aguardando()
        If tbFrete.Rows(0)("vf") = False Then
            erro_comum(tbFrete.Rows(0)("mensagem"))
            Return False
        End If
        wn_frete = tbFrete.Rows(0)("valorfrete")
        Return True
    End Function

    Private Sub imprimir_vias(ByVal wl_visualizar As Boolean, ByVal wn_vias As Integer)
        Dim i As Integer
        If stPedidoCliente.valemercadoria Then
            For i = 1 To stVale.qtdparcelas
                imprimir_pedido_vale_mercadoria(wl_visualizar, ds, i)
            Next
        ElseIf wl_marketplace Then
            For i = 1 To wn_vias
                imprimir_pedido_marketplace(wl_visualizar, ds, wn_frete)
            Next
        Else
            For i = 0 To wn_vias - 1
                imprimir_pedido(wl_visualizar, ds, i, wl_sacola)
            Next
        End If
    End Sub

    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click
        imprimir_vias(chkVisualizar.Checked, Math.Max(stLoja.viaspedido, 1))
        Me.Dispose()
    End Sub

    Private Sub cmdVia_Click(sender As Object, e As EventArgs) Handles cmdCliente.Click, cmdCaixa.Click, cmdPacote.Click
        Dim wn_via As Integer = 0
        If sender Is cmdCaixa Then wn_via = 1
        If sender Is cmdPacote Then wn_via = 2
        imprimir_pedido(chkVisualizar.Checked, ds, wn_via, wl_sacola)
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
