Namespace DalreNix
' Lists the open vale mercadoria orders; the chosen one is settled by frmEfetivarValeMercadoria.
Public Class frmSelecionarVMAberto
    Private tbPedido As New DataTable

    Private Sub frmSelecionarVMAberto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        exibir_aguardando()
        tbPedido = consulta_pedidos(1, Today, Today)
        fechar_aguardando()
        If tb_Vazia(tbPedido) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Me.Dispose()
            Exit Sub
        End If
        For i As Integer = tbPedido.Rows.Count - 1 To 0 Step -1
            If tbPedido.Rows(i)("valemercadoria") = False Then tbPedido.Rows(i).Delete()
        Next
        tbPedido.AcceptChanges()
        If tbPedido.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem Vales Mercadoria em aberto.")
            Me.Dispose()
            Exit Sub
        End If
        GridControl1.DataSource = tbPedido
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click, GridView1.DoubleClick
        If Not linha_valida(GridView1) Then Exit Sub
        With tbPedido.Rows(wn_linhadev(GridView1))
            stPedidoCliente.numero = .Item("codigo")
            stPedidoCliente.valorpedido = .Item("vltotal")
        End With
        stPedidoCliente.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPedidoCliente.confirma = False
        Me.Dispose()
    End Sub
End Class
End Namespace
