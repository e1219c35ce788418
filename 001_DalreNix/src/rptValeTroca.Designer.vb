Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptValeTroca
    Inherits XtraReport

    Private Sub InitializeComponent()
        Const V As String = "valetroca."
        lblTitulo = rpt_rotulo("lblTitulo", 25, 0, 750, 60, "VALE TROCA", , 14, True, TextAlignment.MiddleCenter)
        lblRecarga = rpt_rotulo("lblRecarga", 25, 210, 250, 40)
        Detail = rpt_faixa(Of DetailBand)("Detail", 560, lblTitulo,
            rpt_rotulo("lblLoja", 25, 60, 750, 40, , V & "loja", 9, , TextAlignment.MiddleCenter),
            rpt_rotulo("lblCapNumero", 25, 110, 250, 50, "Número:"), rpt_rotulo("lblNumero", 275, 110, 500, 50, , V & "numero", 12, True),
            rpt_rotulo("lblCapValor", 25, 160, 250, 50, "Valor:"), rpt_rotulo("lblValor", 275, 160, 500, 50, , V & "valor", 12, True),
            lblRecarga, rpt_rotulo("lblValorRecarga", 275, 210, 500, 40, , V & "valorrecarga", 9, True),
            rpt_rotulo("lblCapEmissao", 25, 250, 250, 40, "Emissão:"), rpt_rotulo("lblEmissao", 275, 250, 500, 40, , V & "emissao"),
            rpt_rotulo("lblCapValidade", 25, 290, 250, 40, "Validade:"), rpt_rotulo("lblValidade", 275, 290, 500, 40, , V & "validade"),
            rpt_rotulo("lblCapCliente", 25, 330, 250, 40, "Cliente:"), rpt_rotulo("lblCliente", 275, 330, 500, 40, , V & "cliente"),
            rpt_rotulo("lblCapCPF", 25, 370, 250, 40, "CPF:"), rpt_rotulo("lblCPF", 275, 370, 500, 40, , V & "cpf"),
            rpt_rotulo("lblCapVendedor", 25, 410, 250, 40, "Vendedor:"), rpt_rotulo("lblVendedor", 275, 410, 500, 40, , V & "vendedor"),
            rpt_rotulo("lblAssinatura", 25, 480, 750, 70, "______________________________" & vbCrLf & "Assinatura", , , , TextAlignment.MiddleCenter))
        Bands.AddRange(New Band() {Detail})
        DataMember = "valetroca"
        rpt_pagina(Me, 800, 700, 0, 20)
    End Sub

    Friend WithEvents Detail As DetailBand
    Friend WithEvents lblTitulo As XRLabel
    Friend WithEvents lblRecarga As XRLabel
End Class
End Namespace
