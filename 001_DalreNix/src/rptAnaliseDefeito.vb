Imports DevExpress.XtraReports.UI

Namespace DalreNix
' Defect analysis slip (RotinasDados.imprimir_analise_defeito): logo, items at precovenda, credit, texto, control number and barcode.
Public Class rptAnaliseDefeito
    Inherits rptPedidoCliente

    Public Sub New()
        lblVendedor.Visible = False
        lblNomeVendedor.Visible = False
        For Each lbl In {lblCapBruto, lblValorBruto, lblCapDesconto, lblDesconto}
            lbl.Visible = False
        Next
        lblCapTotal.Text = "Crédito R$"
        XrPictureBox1 = New XRPictureBox
        rpt_posicionar(XrPictureBox1, "XrPictureBox1", 225, 330, 350, 170)
        ReportHeader.HeightF = 500
        ReportHeader.Controls.AddRange(New XRControl() {XrPictureBox1})
        barCODE = New XRBarCode
        rpt_posicionar(barCODE, "barCODE", 100, 250, 600, 120)
        grupoAnalise = rpt_faixa(Of GroupFooterBand)("grupoAnalise", 380, rpt_rotulo("lblTexto", 25, 5, 750, 200, , "pedidocliente_cabec.texto"),
            rpt_rotulo("lblGerente", 25, 210, 750, 35, , "pedidocliente_cabec.gerente"), barCODE)
        Bands.AddRange(New Band() {grupoAnalise})
    End Sub

    Friend WithEvents grupoAnalise As GroupFooterBand
    Friend WithEvents XrPictureBox1 As XRPictureBox
    Friend WithEvents barCODE As XRBarCode

End Class
End Namespace
