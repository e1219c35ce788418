Namespace DalreNix
' Order slip without values (RotinasDados.imprimir_pedido_sem_valor).
Public Class rptPedidoSemValor
    Inherits rptPedidoCliente

    Public Sub New()
        SemValores()
    End Sub

End Class
End Namespace
