Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptComprovanteOperacao
    Inherits XtraReport

    Private Sub InitializeComponent()
        Const C As String = "caixa_cabec."
        lblGrupo = rpt_rotulo("lblGrupo", 225, 260, 550, 40, , , 9, True)
        lblSubGrupo = rpt_rotulo("lblSubGrupo", 225, 300, 550, 40, , , 9, True)
        lblValor = rpt_rotulo("lblValor", 225, 340, 550, 50, , , 12, True)
        lblObs = rpt_rotulo("lblObs", 225, 390, 550, 110)
        Detail = rpt_faixa(Of DetailBand)("Detail", 620,
            rpt_rotulo("lblTitulo", 25, 0, 750, 50, "COMPROVANTE DE OPERAÇÃO", , 11, True, TextAlignment.MiddleCenter),
            rpt_rotulo("lblSigla", 25, 50, 750, 40, , C & "sigla", 10, True, TextAlignment.MiddleCenter),
            rpt_rotulo("lblDataHora", 25, 90, 750, 35, , C & "datahora", , , TextAlignment.MiddleCenter),
            rpt_rotulo("lblCapEstacao", 25, 130, 200, 35, "ESTAÇÃO", , , True), rpt_rotulo("lblEstacao", 225, 130, 550, 35, , C & "estacao"),
            rpt_rotulo("lblCapUsuario", 25, 165, 200, 35, "OPERADOR", , , True), rpt_rotulo("lblUsuario", 225, 165, 550, 35, , C & "usuario"),
            rpt_rotulo("lblCapAbertura", 25, 200, 200, 35, "ABERTURA", , , True), rpt_rotulo("lblAbertura", 225, 200, 350, 35, , C & "dtabre", formato:="{0:d}"),
            rpt_rotulo("lblHoraAbertura", 575, 200, 200, 35, , C & "hrabre", , , TextAlignment.MiddleRight),
            rpt_rotulo("lblCapGrupo", 25, 260, 200, 40, "OPERAÇÃO", , , True), lblGrupo,
            rpt_rotulo("lblCapSubGrupo", 25, 300, 200, 40, "MOVIMENTO", , , True), lblSubGrupo,
            rpt_rotulo("lblCapValor", 25, 340, 200, 50, "VALOR R$", , , True), lblValor,
            rpt_rotulo("lblCapObs", 25, 390, 200, 40, "OBS.", , , True), lblObs,
            rpt_rotulo("lblAssinatura", 25, 540, 750, 70, "______________________________" & vbCrLf & "Assinatura", , , , TextAlignment.MiddleCenter))
        Bands.AddRange(New Band() {Detail})
        DataMember = "caixa_cabec"
        rpt_pagina(Me, 800, 700, 0, 20)
    End Sub

    Friend WithEvents Detail As DetailBand
    Friend WithEvents lblGrupo As XRLabel
    Friend WithEvents lblSubGrupo As XRLabel
    Friend WithEvents lblValor As XRLabel
    Friend WithEvents lblObs As XRLabel
End Class
End Namespace
