Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptPagtoParcela01
    Inherits XtraReport

    Private Sub InitializeComponent()
        Const M As TextAlignment = TextAlignment.MiddleCenter, D As TextAlignment = TextAlignment.MiddleRight
        XrPictureBox1 = New XRPictureBox
        rpt_posicionar(XrPictureBox1, "XrPictureBox1", 225, 0, 350, 150)
        lblLoja1 = rpt_rotulo("lblLoja1", 25, 150, 750, 40, , , 9, True, M)
        lblLoja2 = rpt_rotulo("lblLoja2", 25, 190, 750, 35, , , 7, , M)
        lblLoja3 = rpt_rotulo("lblLoja3", 25, 225, 750, 35, , , 7, , M)
        lblLoja4 = rpt_rotulo("lblLoja4", 25, 260, 750, 35, , , 7, , M)
        lblLoja5 = rpt_rotulo("lblLoja5", 25, 295, 750, 35, , , 7, , M)
        lblData = rpt_rotulo("lblData", 25, 335, 375, 35)
        lblHora = rpt_rotulo("lblHora", 400, 335, 375, 35, , , , , D)
        txtLojaEmissao = rpt_rotulo("txtLojaEmissao", 25, 370, 750, 35)
        lblReimpressao = rpt_rotulo("lblReimpressao", 25, 405, 750, 40, , , 9, True, M)
        ReportHeader = rpt_faixa(Of ReportHeaderBand)("ReportHeader", 450, XrPictureBox1, lblLoja1, lblLoja2, lblLoja3, lblLoja4, lblLoja5, lblData, lblHora, txtLojaEmissao, lblReimpressao)
        Detail = rpt_faixa(Of DetailBand)("Detail", 130, rpt_rotulo("lblTitulo", 25, 0, 750, 50, "COMPROVANTE DE PAGAMENTO", , 10, True, M),
            rpt_rotulo("lblNome", 25, 50, 750, 40, , "capaparcela.nome", 9, True), rpt_rotulo("lblCPF", 25, 90, 750, 35, , "capaparcela.cpf"))

        lblParcelaTitulo = rpt_rotulo("lblParcelaTitulo", 25, 5, 750, 45, , , 9, True)
        DetailReport1 = rpt_subrelatorio("DetailReport1", "carne01",
            rpt_faixa(Of GroupHeaderBand)("GroupHeader1", 90, lblParcelaTitulo, rpt_rotulo("lblCapContrato", 25, 50, 300, 35, "Contrato / Parcela", , 7, True),
                rpt_rotulo("lblCapVencimento", 325, 50, 200, 35, "Vencimento", , 7, True), rpt_rotulo("lblCapValor", 525, 50, 250, 35, "Valor R$", , 7, True, D)),
            rpt_faixa(Of DetailBand)("Detail3", 75, rpt_rotulo("lblContrato", 25, 0, 300, 75, , "carne01.ncontrato"),
                rpt_rotulo("lblVencimento", 325, 0, 200, 40, , "carne01.vencimento"), rpt_rotulo("lblValor", 525, 0, 250, 40, , "carne01.valor", , , D, formato:="{0:n2}")))

        XrTableCell13 = rpt_celula("XrTableCell13", "Formas de Pagamento", 2, True)
        DetailReport2 = rpt_subrelatorio("DetailReport2", "formaspagamento",
            rpt_faixa(Of GroupHeaderBand)("GroupHeader2", 55, rpt_tabela("XrTable3", 25, 10, 750, 40, rpt_linha(XrTableCell13, rpt_celula("XrTableCell14", "Valor R$", 1, True, D)))),
            rpt_faixa(Of DetailBand)("Detail4", 40, rpt_rotulo("lblForma", 25, 0, 500, 40, , "formaspagamento.descricao"),
                rpt_rotulo("lblValorForma", 525, 0, 250, 40, , "formaspagamento.valor", , , D, formato:="{0:n2}")))

        Bands.AddRange(New Band() {ReportHeader, Detail, DetailReport1, DetailReport2})
        DataMember = "capaparcela"
        rpt_pagina(Me, 800, 1500, 0, 20)
    End Sub

    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents DetailReport1 As DetailReportBand
    Friend WithEvents DetailReport2 As DetailReportBand
    Friend WithEvents XrPictureBox1 As XRPictureBox
    Friend WithEvents lblLoja1 As XRLabel
    Friend WithEvents lblLoja2 As XRLabel
    Friend WithEvents lblLoja3 As XRLabel
    Friend WithEvents lblLoja4 As XRLabel
    Friend WithEvents lblLoja5 As XRLabel
    Friend WithEvents lblData As XRLabel
    Friend WithEvents lblHora As XRLabel
    Friend WithEvents txtLojaEmissao As XRLabel
    Friend WithEvents lblReimpressao As XRLabel
    Friend WithEvents lblParcelaTitulo As XRLabel
    Friend WithEvents XrTableCell13 As XRTableCell
End Class
End Namespace
