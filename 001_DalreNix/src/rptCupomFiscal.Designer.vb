Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptCupomFiscal
    Inherits XtraReport

    Private Sub InitializeComponent()
        Const C As String = "cabecSAT.", I As String = "itemSAT.", F As String = "cupom_formas."
        Const M As TextAlignment = TextAlignment.MiddleCenter, D As TextAlignment = TextAlignment.MiddleRight
        XrPictureBox1 = New XRPictureBox
        rpt_posicionar(XrPictureBox1, "XrPictureBox1", 200, 0, 350, 150)
        fraLogo = New XRPanel
        rpt_posicionar(fraLogo, "fraLogo", 25, 0, 750, 150)
        fraLogo.Controls.AddRange(New XRControl() {XrPictureBox1})
        lblTitulo = rpt_rotulo("lblTitulo", 25, 300, 750, 80, , , 9, True, M)
        ReportHeader = rpt_faixa(Of ReportHeaderBand)("ReportHeader", 420, fraLogo,
            rpt_rotulo("lblNome", 25, 150, 750, 40, , C & "xNome", 9, True, M),
            rpt_rotulo("lblEndereco", 25, 190, 750, 35, , C & "xEndereco", 7, , M),
            rpt_rotulo("lblBairro", 25, 225, 750, 35, , C & "xBairro", 7, , M),
            rpt_rotulo("lblCNPJ", 25, 260, 750, 35, , C & "xCNPJ", 7, , M),
            lblTitulo, rpt_rotulo("lblExtrato", 25, 380, 750, 40, , C & "extrato", 9, True, M))
        gruCPFconsumidor = rpt_faixa(Of GroupHeaderBand)("gruCPFconsumidor", 45, rpt_rotulo("lblCPF", 25, 5, 750, 35, , C & "cpfconsumidor"))
        Detail = rpt_faixa(Of DetailBand)("Detail", 45, rpt_rotulo("lblCabItem", 25, 5, 500, 35, "# CÓD. DESCRIÇÃO / QTD UN VL.UNIT", , 7, True),
            rpt_rotulo("lblCabTotal", 525, 5, 250, 35, "VL.ITEM R$", , 7, True, D))

        lblItem2 = rpt_rotulo("lblItem2", 85, 40, 450, 35, , I & "item2", 7)
        lblTotalItem = rpt_rotulo("lblTotalItem", 535, 40, 240, 35, , I & "totalitem", 7, , D)
        itens = rpt_subrelatorio("itens", "itemSAT", rpt_faixa(Of DetailBand)("detItens", 80,
            rpt_rotulo("lblSeq", 25, 0, 60, 40, , I & "seq", 7), rpt_rotulo("lblItem", 85, 0, 690, 40, , I & "item", 7), lblItem2, lblTotalItem))
        formas = rpt_subrelatorio("formas", "cupom_formas",
            rpt_faixa(Of GroupHeaderBand)("cabFormas", 45, rpt_rotulo("lblCabForma", 25, 5, 500, 35, "FORMA DE PAGAMENTO", , 7, True),
                rpt_rotulo("lblCabValor", 525, 5, 250, 35, "VALOR PAGO R$", , 7, True, D)),
            rpt_faixa(Of DetailBand)("detFormas", 40, rpt_rotulo("lblForma", 25, 0, 500, 40, , F & "descricao", 7),
                rpt_rotulo("lblValorForma", 525, 0, 250, 40, , F & "valor", 7, , D, formato:="{0:n2}")))
        lblCapTotal = rpt_rotulo("lblCapTotal", 25, 5, 450, 45, "TOTAL R$", , 10, True)
        grupoTotal = rpt_faixa(Of GroupFooterBand)("grupoTotal", 55, lblCapTotal, rpt_rotulo("lblTotal", 475, 5, 300, 45, , C & "totalcupom", 10, True, D))
        obsBand = rpt_faixa(Of GroupFooterBand)("obsBand", 110, rpt_rotulo("lblObs", 25, 5, 750, 100, , C & "obssat", 7))

        barCODE = New XRBarCode
        rpt_posicionar(barCODE, "barCODE", 25, 280, 750, 100)
        qrCODE = New XRBarCode
        rpt_posicionar(qrCODE, "qrCODE", 250, 390, 300, 300)
        lblTributos = rpt_rotulo("lblTributos", 25, 5, 750, 90, , C & "tributos", 7, , M)
        ReportFooter = rpt_faixa(Of ReportFooterBand)("ReportFooter", 700, lblTributos,
            rpt_rotulo("lblNumeroSAT", 25, 100, 750, 40, , C & "numerosat", 8, True, M),
            rpt_rotulo("lblDataHora", 25, 140, 750, 35, , C & "datahora", 7, , M),
            rpt_rotulo("lblChave", 25, 180, 750, 90, , C & "numerocupom", 7, , M), barCODE, qrCODE)

        Bands.AddRange(New Band() {ReportHeader, gruCPFconsumidor, Detail, itens, formas, grupoTotal, obsBand, ReportFooter})
        DataMember = "cabecSAT"
        rpt_pagina(Me, 800, 2970, 0, 20)
    End Sub

    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents fraLogo As XRPanel
    Friend WithEvents XrPictureBox1 As XRPictureBox
    Friend WithEvents lblTitulo As XRLabel
    Friend WithEvents gruCPFconsumidor As GroupHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents itens As DetailReportBand
    Friend WithEvents lblItem2 As XRLabel
    Friend WithEvents lblTotalItem As XRLabel
    Friend WithEvents formas As DetailReportBand
    Friend WithEvents grupoTotal As GroupFooterBand
    Friend WithEvents lblCapTotal As XRLabel
    Friend WithEvents obsBand As GroupFooterBand
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents lblTributos As XRLabel
    Friend WithEvents barCODE As XRBarCode
    Friend WithEvents qrCODE As XRBarCode
End Class
End Namespace
