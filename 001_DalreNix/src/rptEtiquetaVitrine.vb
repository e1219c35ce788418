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

End Class
End Namespace
