Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptValeTrocaUso
    Inherits XtraReport

    Private Sub InitializeComponent()
        Const V As String = "valetroca."
        lblTitulo = rpt_rotulo("lblTitulo", 25, 0, 750, 80, "COMPROVANTE DE UTILIZAÇÃO" & vbCrLf & "VALE TROCA", , 11, True, TextAlignment.MiddleCenter)
        lblCapValor = rpt_rotulo("lblCapValor", 25, 125, 300, 40, "Valor do vale:")
        ReportHeader = rpt_faixa(Of ReportHeaderBand)("ReportHeader", 500, lblTitulo,
            rpt_rotulo("lblCapNumeroUso", 25, 85, 300, 40, "Vale nº:"), rpt_rotulo("lblNumeroUso", 325, 85, 450, 40, , V & "numerouso", 10, True),
            lblCapValor, rpt_rotulo("lblValor", 325, 125, 450, 40, , V & "valor", 10, True, formato:="{0:n2}"),
            rpt_rotulo("lblCapValorUso", 25, 165, 300, 40, "Valor utilizado:"), rpt_rotulo("lblValorUso", 325, 165, 450, 40, , V & "valoruso", 10, True),
            rpt_rotulo("lblCapEmissao", 25, 205, 300, 40, "Emissão:"), rpt_rotulo("lblEmissao", 325, 205, 450, 40, , V & "emissao"),
            rpt_rotulo("lblCapValidadeUso", 25, 245, 300, 40, "Validade:"), rpt_rotulo("lblValidadeUso", 325, 245, 450, 40, , V & "validadeuso"),
            rpt_rotulo("lblCapCliente", 25, 285, 300, 40, "Cliente:"), rpt_rotulo("lblCliente", 325, 285, 450, 40, , V & "cliente"),
            rpt_rotulo("lblCapCPF", 25, 325, 300, 40, "CPF:"), rpt_rotulo("lblCPF", 325, 325, 450, 40, , V & "cpf"),
            rpt_rotulo("lblCapLoja", 25, 365, 300, 40, "Loja emissora:"), rpt_rotulo("lblLoja", 325, 365, 450, 40, , V & "loja"),
            rpt_rotulo("lblCapLojaUso", 25, 405, 300, 40, "Loja de uso:"), rpt_rotulo("lblLojaUso", 325, 405, 450, 40, , V & "lojauso"),
            rpt_rotulo("lblCapDataUso", 25, 445, 300, 40, "Data de uso:"), rpt_rotulo("lblDataUso", 325, 445, 450, 40, , V & "datauso"))
        Detail = rpt_faixa(Of DetailBand)("Detail", 190, rpt_rotulo("lblNovoVale", 25, 10, 750, 50, "NOVO VALE TROCA (SALDO)", , 11, True, TextAlignment.MiddleCenter),
            rpt_rotulo("lblCapNumero", 25, 60, 300, 40, "Número:"), rpt_rotulo("lblNumero", 325, 60, 450, 40, , V & "numero", 10, True),
            rpt_rotulo("lblCapSaldo", 25, 100, 300, 40, "Valor:"), rpt_rotulo("lblSaldo", 325, 100, 450, 40, , V & "valorsaldo", 10, True),
            rpt_rotulo("lblCapValidade", 25, 140, 300, 40, "Validade:"), rpt_rotulo("lblValidade", 325, 140, 450, 40, , V & "validade"))
        Bands.AddRange(New Band() {ReportHeader, Detail})
        DataMember = "valetroca"
        rpt_pagina(Me, 800, 900, 0, 20)
    End Sub

    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents lblTitulo As XRLabel
    Friend WithEvents lblCapValor As XRLabel
End Class
End Namespace
