Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptEtiquetaProduto
    Inherits XtraReport

    Private Sub InitializeComponent()
        pctLogo = New XRPictureBox
        rpt_posicionar(pctLogo, "pctLogo", 0, 0, 100, 35)
        lblNome1 = rpt_rotulo("lblNome1", 100, 0, 230, 35, , , 8, True, TextAlignment.MiddleCenter)
        lblSigla = rpt_rotulo("lblSigla", 330, 0, 70, 35, , "etiquetas.sigla", 7, , TextAlignment.MiddleRight)
        lblMarca = rpt_rotulo("lblMarca", 0, 35, 400, 35, , "etiquetas.marca", 7, True)
        lblModelo = rpt_rotulo("lblModelo", 0, 70, 400, 35, , "etiquetas.modelo", 7)
        lblCor = rpt_rotulo("lblCor", 0, 105, 400, 35, , "etiquetas.cor_categoria", 7)
        XrBarCode1 = New XRBarCode
        rpt_posicionar(XrBarCode1, "XrBarCode1", 0, 140, 260, 85)
        XrBarCode1.Symbology = New DevExpress.XtraPrinting.BarCode.EAN13Generator()
        XrBarCode1.Module = 2.0!
        rpt_ligar(XrBarCode1, "etiquetas.codigo")
        lblTamanho = rpt_rotulo("lblTamanho", 260, 140, 140, 85, , "etiquetas.tamanhounico", 16, True, TextAlignment.MiddleCenter)
        lblTamanhoPQ = rpt_rotulo("lblTamanhoPQ", 260, 140, 140, 45, , "etiquetas.tamanhounico", 9, True, TextAlignment.MiddleCenter)
        lblTamanhoPQ.Visible = False
        lblPreco = rpt_rotulo("lblPreco", 0, 225, 115, 40, , "etiquetas.preco_de", 7)
        lblPrecoPor = rpt_rotulo("lblPrecoPor", 115, 225, 135, 40, , "etiquetas.preco_por", 8, True)
        lblReais = rpt_rotulo("lblReais", 250, 225, 40, 40, "R$", , 8, True, TextAlignment.MiddleRight)
        lblReais.Visible = False
        lblPrecoUnico = rpt_rotulo("lblPrecoUnico", 290, 225, 110, 40, , "etiquetas.preco_unico", 9, True, TextAlignment.MiddleRight)
        lblData1 = rpt_rotulo("lblData1", 0, 265, 120, 35, , "etiquetas.data", 6)
        lblCNPJ = rpt_rotulo("lblCNPJ", 120, 265, 280, 35, , "etiquetas.cnpj", 6)
        lblTroca = rpt_rotulo("lblTroca", 0, 300, 400, 35, , , 6, , TextAlignment.MiddleCenter)
        Detail = rpt_faixa(Of DetailBand)("Detail", 340, pctLogo, lblNome1, lblSigla, lblMarca, lblModelo, lblCor, XrBarCode1, lblTamanho, lblTamanhoPQ, lblPreco, lblPrecoPor, lblReais, lblPrecoUnico, lblData1, lblCNPJ, lblTroca)
        Bands.AddRange(New Band() {Detail})
        DataMember = "etiquetas"
        rpt_etiqueta(Me, Detail, 400, 340, 2)
    End Sub

    Friend WithEvents Detail As DetailBand
    Friend WithEvents pctLogo As XRPictureBox
    Friend WithEvents lblNome1 As XRLabel
    Friend WithEvents lblSigla As XRLabel
    Friend WithEvents lblMarca As XRLabel
    Friend WithEvents lblModelo As XRLabel
    Friend WithEvents lblCor As XRLabel
    Friend WithEvents XrBarCode1 As XRBarCode
    Friend WithEvents lblTamanho As XRLabel
    Friend WithEvents lblTamanhoPQ As XRLabel
    Friend WithEvents lblPreco As XRLabel
    Friend WithEvents lblPrecoPor As XRLabel
    Friend WithEvents lblReais As XRLabel
    Friend WithEvents lblPrecoUnico As XRLabel
    Friend WithEvents lblData1 As XRLabel
    Friend WithEvents lblCNPJ As XRLabel
    Friend WithEvents lblTroca As XRLabel
End Class
End Namespace
