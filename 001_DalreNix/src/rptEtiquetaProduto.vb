Imports DevExpress.XtraReports.UI

Namespace DalreNix
' Product label on the etiquetas table; the per-store label classes inherit it and set their own size.
Public Class rptEtiquetaProduto

    Friend ReadOnly Property XrPictureBox1 As XRPictureBox
        Get
            Return pctLogo
        End Get
    End Property

    ' Layouts with one price: lbl alone shows the price in campo.
    Protected Sub PrecoUnico(lbl As XRLabel, Optional campo As String = "precousar")
        For Each preco In {lblPreco, lblPrecoPor, lblPrecoUnico}
            preco.Visible = preco Is lbl
        Next
        rpt_ligar(lbl, "etiquetas." & campo)
        lblReais.Visible = campo = "precousar3"
    End Sub

    Public Shadows Sub ShowPreview()
        rpt_tabela_etiqueta(Me, {lblSigla, lblMarca, lblModelo, lblCor, XrBarCode1, lblTamanho, lblTamanhoPQ, lblPreco, lblPrecoPor, lblPrecoUnico, lblData1, lblCNPJ},
            {"sigla", "marca", "modelo", "cor_categoria", "codigo", "tamanhounico", "tamanhounico", "preco_de", "preco_por", "preco_unico", "data", "cnpj"},
            {"", "marca", "modelo", "cor", "", "grade_vitrine", "grade_vitrine", "", "", "precoatual", "", ""})
        DirectCast(Me, XtraReport).ShowPreview()
    End Sub

End Class
End Namespace
