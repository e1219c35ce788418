Namespace DalreNix
' Picks two open orders to be closed as one sale; carrega_dois_pedidos in frmFecharVenda loads them.
Public Class frmVendaDoisPedidos
    Private Sub frmVendaDoisPedidos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtPedido1.Text = ""
        txtPedido2.Text = ""
    End Sub

    Private Sub txtPedido_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPedido1.KeyPress, txtPedido2.KeyPress
        e.Handled = so_numeros_dev(e, sender, False)
    End Sub

    ' Returns the order code (a 1-3 digit entry may be the end of an open order's number), or 0.
    Private Function pedido_valido(ByVal txt As DevExpress.XtraEditors.TextEdit) As Integer
        If Val(txt.Text) <= 0 Then
            mensagem("Atenção!", "Informe o número do pedido.")
            txt.Focus()
            Return 0
        End If
        Dim tb As DataTable = carrega_pedido_venda_avancado(CInt(Val(txt.Text)))
        Dim wc_erro As String = ""
        If tb_Vazia(tb) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Return 0
        End If
        If tb.Rows.Count = 0 Then
            wc_erro = "Pedido " & txt.Text & " não localizado."
        ElseIf tb.Rows(0)("cod_status") <> 1 Then
            wc_erro = "Pedido " & tb.Rows(0)("codigo") & " não está em aberto."
        ElseIf tb.Rows(0)("valemercadoria") = True Then
            wc_erro = "Pedido " & tb.Rows(0)("codigo") & " é de Vale Mercadoria."
        ElseIf tb.Rows(0)("cod_pedidomp") <> 0 Then
            wc_erro = "Pedido " & tb.Rows(0)("codigo") & " é de entrega em casa e deve ser fechado sozinho."
        End If
        If wc_erro <> "" Then
            mensagem("Atenção!", wc_erro)
            txt.Focus()
            Return 0
        End If
        Return tb.Rows(0)("codigo")
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wn_pedido1 As Integer = pedido_valido(txtPedido1)
        If wn_pedido1 = 0 Then Exit Sub
        Dim wn_pedido2 As Integer = pedido_valido(txtPedido2)
        If wn_pedido2 = 0 Then Exit Sub
        If wn_pedido1 = wn_pedido2 Then
            mensagem("Atenção!", "Informe dois pedidos diferentes.")
            txtPedido2.Focus()
            Exit Sub
        End If
        stPedidoCliente.numero = wn_pedido1
        stPedidoCliente.numerosegundopedido = wn_pedido2
        stPedidoCliente.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPedidoCliente.confirma = False
        Me.Dispose()
    End Sub
End Class
End Namespace
