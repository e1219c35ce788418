Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptSynovo
    Inherits XtraReport

    Private Sub InitializeComponent()
        Const D As TextAlignment = TextAlignment.MiddleRight
        ReportHeader = rpt_faixa(Of ReportHeaderBand)("ReportHeader", 110,
            rpt_rotulo("lblTitulo", 25, 0, 750, 50, "SIMULAÇÃO DE PARCELAMENTO SYNOVO", , 10, True, TextAlignment.MiddleCenter),
            rpt_rotulo("lblCapParcelas", 25, 65, 250, 40, "Parcelas", , , True), rpt_rotulo("lblCapPrimeira", 275, 65, 250, 40, "1ª parcela R$", , , True, D),
            rpt_rotulo("lblCapDemais", 525, 65, 250, 40, "Demais R$", , , True, D))
        Detail = rpt_faixa(Of DetailBand)("Detail", 40, rpt_rotulo("lblParcelas", 25, 0, 250, 40, , "synovo.parcelamento"),
            rpt_rotulo("lblPrimeira", 275, 0, 250, 40, , "synovo.primeira", , , D, formato:="{0:n2}"), rpt_rotulo("lblDemais", 525, 0, 250, 40, , "synovo.demais", , , D, formato:="{0:n2}"))
        Bands.AddRange(New Band() {ReportHeader, Detail})
        DataMember = "synovo"
        rpt_pagina(Me, 800, 500, 0, 20)
    End Sub

    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents Detail As DetailBand
End Class
End Namespace
