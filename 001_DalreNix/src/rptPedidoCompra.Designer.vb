Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptPedidoCompra
    Inherits XtraReport

    Private Sub InitializeComponent()
        Const D As TextAlignment = TextAlignment.MiddleRight, M As TextAlignment = TextAlignment.MiddleCenter
        cellTotais = rpt_celula("cellTotais", , 1, True)
        ReportHeader = rpt_faixa(Of ReportHeaderBand)("ReportHeader", 300,
            rpt_rotulo("lblRede", 25, 0, 2900, 60, , "cabec.nomerede", 12, True, M),
            rpt_rotulo("lblNumero", 25, 60, 2900, 50, , "cabec.numero", 11, True, M),
            rpt_rotulo("lblCapData", 25, 120, 300, 40, "Emissão:"), rpt_rotulo("lblData", 325, 120, 600, 40, , "cabec.data"),
            rpt_rotulo("lblCapEntrega", 1000, 120, 300, 40, "Entrega:"), rpt_rotulo("lblEntrega", 1300, 120, 600, 40, , "cabec.dtentrega"),
            rpt_rotulo("lblCapFornecedor", 25, 160, 300, 40, "Fornecedor:"), rpt_rotulo("lblFornecedor", 325, 160, 2600, 40, , "cabec.fornecedor", , True),
            rpt_tabela("XrTable1", 25, 220, 2900, 45, rpt_linha(cellTotais)))
        Detail = rpt_faixa(Of DetailBand)("Detail", 45, rpt_rotulo("lblCapModelo", 25, 0, 550, 40, "Modelo", , , True),
            rpt_rotulo("lblCapCor", 575, 0, 300, 40, "Cor", , , True), rpt_rotulo("lblCapGrade", 875, 0, 1300, 40, "Grade", , , True, M),
            rpt_rotulo("lblCapQtd", 2175, 0, 120, 40, "Qtd", , , True, D), rpt_rotulo("lblCapBruto", 2295, 0, 170, 40, "Custo bruto", , , True, D),
            rpt_rotulo("lblCapCusto", 2465, 0, 170, 40, "Custo", , , True, D), rpt_rotulo("lblCapTotal", 2635, 0, 290, 40, "Total", , , True, D))
        detItens = rpt_faixa(Of DetailBand)("detItens", 85, rpt_rotulo("lblModelo", 25, 0, 550, 80, , "item.modelo"),
            rpt_rotulo("lblCor", 575, 0, 300, 80, , "item.cor"), rpt_rotulo("lblQtd", 2175, 0, 120, 80, , "item.qtd", , , D),
            rpt_rotulo("lblBruto", 2295, 0, 170, 80, , "item.precobruto", , , D, formato:="{0:n2}"), rpt_rotulo("lblCusto", 2465, 0, 170, 80, , "item.precocusto", , , D, formato:="{0:n2}"),
            rpt_rotulo("lblTotal", 2635, 0, 290, 80, , "item.precototal", , , D, formato:="{0:n2}"))
        For t = 1 To 20
            Dim col = Format(t, "00")
            detItens.Controls.AddRange(New XRControl() {rpt_rotulo("lblN" & col, 810 + t * 65, 0, 65, 40, , "item.n" & col, 7, True, M),
                rpt_rotulo("lblQ" & col, 810 + t * 65, 40, 65, 40, , "item.q" & col, 7, , M)})
        Next
        DetailReport = rpt_subrelatorio("DetailReport", "item", detItens)
        Bands.AddRange(New Band() {ReportHeader, Detail, DetailReport})
        DataMember = "cabec"
        rpt_pagina(Me, 2970, 2100, 0, 50)
    End Sub

    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents DetailReport As DetailReportBand
    Friend WithEvents detItens As DetailBand
    Friend WithEvents cellTotais As XRTableCell
End Class
End Namespace
