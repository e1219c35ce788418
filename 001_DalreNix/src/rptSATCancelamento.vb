Imports DevExpress.XtraReports.UI

Namespace DalreNix
' SAT cancellation extract (OutrasFuncoes.imprimir_sat_cancelamento): the cancelled receipt's key and QR code, then the cancellation's.
Public Class rptSATCancelamento
    Inherits rptCupomFiscal

    Public Sub New()
        lblTitulo.Text = "CUPOM FISCAL ELETRÔNICO - SAT" & vbCrLf & "CANCELAMENTO"
        For Each faixa In New Band() {Detail, itens, formas, obsBand}
            faixa.Visible = False
        Next
        lblCapTotal.Visible = False
        lblTributos.DataBindings.Clear()
        lblTributos.Text = "DADOS DO CUPOM FISCAL ELETRÔNICO DE CANCELAMENTO"
        barCODECancela = New XRBarCode
        rpt_posicionar(barCODECancela, "barCODECancela", 25, 175, 750, 100)
        qrCODECancela = New XRBarCode
        rpt_posicionar(qrCODECancela, "qrCODECancela", 250, 285, 300, 300)
        grupoCancelado = rpt_faixa(Of GroupFooterBand)("grupoCancelado", 600,
            rpt_rotulo("lblCancelado", 25, 5, 750, 40, "DADOS DO CUPOM FISCAL ELETRÔNICO CANCELADO", , 8, True, DevExpress.XtraPrinting.TextAlignment.MiddleCenter),
            rpt_rotulo("lblDataHoraCancela", 25, 45, 750, 35, , "cabecSAT.datahoracancela", 7, , DevExpress.XtraPrinting.TextAlignment.MiddleCenter),
            rpt_rotulo("lblChaveCancela", 25, 80, 750, 90, , "cabecSAT.numerocupomcancela", 7, , DevExpress.XtraPrinting.TextAlignment.MiddleCenter), barCODECancela, qrCODECancela)
        Bands.AddRange(New Band() {grupoCancelado})
    End Sub

    Friend WithEvents grupoCancelado As GroupFooterBand
    Friend WithEvents barCODECancela As XRBarCode
    Friend WithEvents qrCODECancela As XRBarCode

End Class
End Namespace
