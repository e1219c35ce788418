' Lets the user choose which order items go on the exchange ticket. The grid edits
' frmImprimePedidoCliente's shared "pedidocliente_item" table directly. Confirming deletes every
' unmarked row from that table, then sets stPedidoCliente.semvalorconfirma to True. The other
' button closes the form and leaves the table and the flag unchanged.
Namespace DalreNix
Public Class frmTrocaEscolherItens
    Private Sub frmTrocaEscolherItens_Load(sender As Object, e As EventArgs) Handles Me.Load
        PedidoclienteitemBindingSource.DataSource = frmImprimePedidoCliente.ds.Tables("pedidocliente_item")
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim linha As Integer = 0
        Dim achou As Integer = 0
        For linha = 0 To frmImprimePedidoCliente.ds.Tables("pedidocliente_item").Rows.Count - 1
            With frmImprimePedidoCliente.ds.Tables("pedidocliente_item").Rows(linha)
                If .Item("marcar_troca") = True Then
                    achou = achou + 1
                End If
            End With
        Next
        ' With no row marked, the table stays untouched and the form stays open.
        If achou = 0 Then
            mensagem("Atenção!", "Marque pelo menos um produto para impressão no Ticker de Troca.")
            Exit Sub
        End If
        ' Walking backwards keeps the remaining indexes valid when a deleted row leaves the
        ' collection.
        For linha = frmImprimePedidoCliente.ds.Tables("pedidocliente_item").Rows.Count - 1 To 0 Step -1
            With frmImprimePedidoCliente.ds.Tables("pedidocliente_item").Rows(linha)
                If .Item("marcar_troca") = False Then
                    .Delete()
                End If
            End With
        Next
        ' Commits the deletions, so the rows are gone and the table holds only the marked items.
        frmImprimePedidoCliente.ds.Tables("pedidocliente_item").AcceptChanges()
        stPedidoCliente.semvalorconfirma = True
        Me.Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
