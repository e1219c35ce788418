Imports DevExpress.XtraReports.UI

Namespace DalreNix
' Exchange receipt of a sale (OutrasFuncoes.imprimir_sat_venda): items and quantities without values, and the sale's key.
Public Class rptCupomTroca
    Inherits rptCupomFiscal

    Public Sub New()
        lblTitulo.Text = "CUPOM DE TROCA"
        rpt_ligar(lblItem2, "itemSAT.item3")
        For Each ctl In New XRControl() {lblTotalItem, lblTributos, qrCODE}
            ctl.Visible = False
        Next
        For Each faixa In New Band() {gruCPFconsumidor, Detail, formas, grupoTotal, obsBand}
            faixa.Visible = False
        Next
    End Sub

End Class
End Namespace
