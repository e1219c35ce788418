Imports DevExpress.XtraReports.UI

Namespace DalreNix
' Window (vitrine) price card on the etiquetas_outras table; per-store window and price-change cards inherit it.
Public Class rptEtiquetaVitrine

    ' Price-change cards: the old price (preco_de) above the new one (preco_por).
    Protected Sub DePor()
        lblDe.Visible = True
        lblPrecoDe.Visible = True
        lblReais.Text = "POR R$"
        rpt_ligar(lblPreco, "etiquetas_outras.preco_por")
    End Sub

    Public Shadows Sub ShowPreview()
        rpt_tabela_etiqueta(Me, {lblMarca, lblModelo, lblCor, lblGrade, lblPrecoDe, lblPreco, lblParcela, lblParcelado},
            {"marca", "modelo", "cor", "grade_vitrine", "preco_de", "precousar3", "", "precoparcelado"},
            {"marca", "modelo", "cor", "grade_vitrine", "preco_de", "precoatual", "prefixo_parcelamento", "precoparcelado"})
        DirectCast(Me, XtraReport).ShowPreview()
    End Sub

End Class
End Namespace
