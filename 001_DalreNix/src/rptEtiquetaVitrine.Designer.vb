Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptEtiquetaVitrine
    Inherits XtraReport

    Private Sub InitializeComponent()
        lblMarca = rpt_rotulo("lblMarca", 0, 0, 700, 60, , "etiquetas_outras.marca", 12, True, TextAlignment.MiddleCenter)
        lblModelo = rpt_rotulo("lblModelo", 0, 60, 700, 45, , "etiquetas_outras.modelo", 10, , TextAlignment.MiddleCenter)
        lblCor = rpt_rotulo("lblCor", 0, 105, 700, 40, , "etiquetas_outras.cor", 8, , TextAlignment.MiddleCenter)
        lblGrade = rpt_rotulo("lblGrade", 0, 145, 700, 40, , "etiquetas_outras.grade_vitrine", 8, , TextAlignment.MiddleCenter)
        lblDe = rpt_rotulo("lblDe", 0, 185, 250, 45, "DE R$", , 10, , TextAlignment.MiddleRight)
        lblPrecoDe = rpt_rotulo("lblPrecoDe", 250, 185, 450, 45, , "etiquetas_outras.preco_de", 10)
        lblDe.Visible = False
        lblPrecoDe.Visible = False
        lblReais = rpt_rotulo("lblReais", 0, 230, 250, 70, "R$", , 14, True, TextAlignment.MiddleRight)
        lblPreco = rpt_rotulo("lblPreco", 250, 230, 450, 70, , "etiquetas_outras.precoatual", 22, True)
        lblParcela = rpt_rotulo("lblParcela", 0, 300, 350, 30, , "etiquetas_outras.prefixo_parcelamento", 7, , TextAlignment.MiddleRight)
        lblParcelado = rpt_rotulo("lblParcelado", 350, 300, 350, 30, , "etiquetas_outras.precoparcelado", 7)
        Detail = rpt_faixa(Of DetailBand)("Detail", 330, lblMarca, lblModelo, lblCor, lblGrade, lblDe, lblPrecoDe, lblReais, lblPreco, lblParcela, lblParcelado)
        Bands.AddRange(New Band() {Detail})
        DataMember = "etiquetas_outras"
        rpt_etiqueta(Me, Detail, 700, 330)
    End Sub

    Friend WithEvents Detail As DetailBand
    Friend WithEvents lblMarca As XRLabel
    Friend WithEvents lblModelo As XRLabel
    Friend WithEvents lblCor As XRLabel
    Friend WithEvents lblGrade As XRLabel
    Friend WithEvents lblDe As XRLabel
    Friend WithEvents lblPrecoDe As XRLabel
    Friend WithEvents lblReais As XRLabel
    Friend WithEvents lblPreco As XRLabel
    Friend WithEvents lblParcela As XRLabel
    Friend WithEvents lblParcelado As XRLabel
End Class
End Namespace
