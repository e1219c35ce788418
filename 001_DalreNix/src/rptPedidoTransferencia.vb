Namespace DalreNix
' Transfer slip (frmTransferenciaIncluir): origin in subtitulo, destination in cliente, quantities only.
Public Class rptPedidoTransferencia
    Inherits rptPedidoCliente

    Public Sub New()
        SemValores()
        lblClienteTitulo.Text = "Destino:"
        lblVendedor.Visible = False
        lblNomeVendedor.Visible = False
    End Sub

End Class
End Namespace
