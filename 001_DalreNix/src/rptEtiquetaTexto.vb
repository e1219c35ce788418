Imports DevExpress.XtraReports.UI

Namespace DalreNix
' Free-text label (linha1..3 of frmImprimeEtiquetaPreco go to marca, modelocurto, modelo); the stores' TextoLivre labels inherit it.
Public Class rptEtiquetaTexto

    Public Shadows Sub ShowPreview()
        Dim campos = {"marca", "modelocurto", "modelo"}
        rpt_tabela_etiqueta(Me, {lblLinha1, lblLinha2, lblLinha3}, campos, campos)
        DirectCast(Me, XtraReport).ShowPreview()
    End Sub

End Class
End Namespace
