Namespace DalreNix
' Order slip on pedidocliente_cabec/pedidocliente_item (RotinasDados.imprimir_pedido); the other slips on those tables inherit it.
Public Class rptPedidoCliente

    ' Slips without values: prices, discount and totals are hidden, the quantities stay.
    Protected Sub SemValores()
        For Each lbl In {lblCabUnitario, lblCabTotal, lblUnitario, lblTotal, lblLinhaDesconto, lblCapBruto, lblValorBruto, lblCapDesconto, lblDesconto, lblCapTotal, lblValorTotal}
            lbl.Visible = False
        Next
    End Sub

End Class
End Namespace
