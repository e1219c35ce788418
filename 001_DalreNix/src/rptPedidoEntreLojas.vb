Imports DevExpress.XtraReports.UI

Namespace DalreNix
' Marketplace order slip (RotinasDados.imprimir_pedido_marketplace): the order slip plus freight and the paid stamp.
Public Class rptPedidoEntreLojas
    Inherits rptPedidoCliente

    Public Sub New()
        lblFrete = rpt_rotulo("lblFrete", 25, 170, 750, 40)
        GroupFooter3.HeightF = 215
        GroupFooter3.Controls.AddRange(New XRControl() {lblFrete})
        grupoPago = rpt_faixa(Of GroupFooterBand)("grupoPago", 90, rpt_rotulo("lblPago", 25, 10, 750, 70, "PAGO", , 20, True, DevExpress.XtraPrinting.TextAlignment.MiddleCenter))
        Bands.AddRange(New Band() {grupoPago})
    End Sub

    Friend WithEvents grupoPago As GroupFooterBand
    Friend WithEvents lblFrete As XRLabel

End Class
End Namespace
