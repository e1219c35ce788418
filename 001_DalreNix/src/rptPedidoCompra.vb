Namespace DalreNix
' Purchase order (frmPedidos.gerar_relatorio) on dsImpPedidoCompra: cabec header and one item line per model/colour with its 20 size columns.
Public Class rptPedidoCompra

End Class
End Namespace
