Imports DevExpress.XtraReports.UI

Namespace DalreNix
' Defect shipment slip (frmDefeitoIncluir): items and quantities, destination and motivo.
Public Class rptPedidoDefeito
    Inherits rptPedidoCliente

    Public Sub New()
        SemValores()
        lblVendedor.Visible = False
        lblNomeVendedor.Visible = False
        lblLojaDestino = rpt_rotulo("lblLojaDestino", 25, 5, 750, 40, , , 9, True)
        grupoDefeito = rpt_faixa(Of GroupFooterBand)("grupoDefeito", 130, lblLojaDestino,
            rpt_rotulo("lblCapMotivo", 25, 45, 150, 35, "Motivo:"), rpt_rotulo("lblMotivo", 175, 45, 600, 80, , "pedidocliente_cabec.motivo"))
        Bands.AddRange(New Band() {grupoDefeito})
    End Sub

    Friend WithEvents grupoDefeito As GroupFooterBand
    Friend WithEvents lblLojaDestino As XRLabel

End Class
End Namespace
