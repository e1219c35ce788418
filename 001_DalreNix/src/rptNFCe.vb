Imports DevExpress.XtraReports.UI

Namespace DalreNix
' DANFE NFC-e (RotinasNFCe.imprimir_via_nfce): the fiscal receipt with gross/discount/net table and the contingency copy line.
Public Class rptNFCe
    Inherits rptCupomFiscal

    Public Sub New()
        lblTitulo.Text = "DANFE NFC-e - Documento Auxiliar da Nota Fiscal de Consumidor Eletrônica"
        cellBruto = rpt_celula("cellBruto", , 1, , DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        cellDesconto = rpt_celula("cellDesconto", , 1, , DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        cellLiquido = rpt_celula("cellLiquido", , 1, True, DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        dtBrutoLiquido = rpt_tabela("dtBrutoLiquido", 25, 55, 750, 120, rpt_linha(rpt_celula("cellCapBruto", "Valor total R$", 2), cellBruto),
            rpt_linha(rpt_celula("cellCapDesconto", "Desconto R$", 2), cellDesconto), rpt_linha(rpt_celula("cellCapLiquido", "Valor a pagar R$", 2, True), cellLiquido))
        grupoTotal.HeightF = 180
        grupoTotal.Controls.AddRange(New XRControl() {dtBrutoLiquido})
        lblContingenciaVia = rpt_rotulo("lblContingenciaVia", 25, 45, 750, 40, , , 8, True, DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
        grupoContinencia1 = rpt_faixa(Of GroupFooterBand)("grupoContinencia1", 90, rpt_rotulo("lblContingencia", 25, 5, 750, 40, "EMITIDA EM CONTINGÊNCIA", , 8, True, DevExpress.XtraPrinting.TextAlignment.MiddleCenter), lblContingenciaVia)
        Bands.AddRange(New Band() {grupoContinencia1})
    End Sub

    Friend WithEvents dtBrutoLiquido As XRTable
    Friend WithEvents cellBruto As XRTableCell
    Friend WithEvents cellDesconto As XRTableCell
    Friend WithEvents cellLiquido As XRTableCell
    Friend WithEvents grupoContinencia1 As GroupFooterBand
    Friend WithEvents lblContingenciaVia As XRLabel

End Class
End Namespace
