Namespace DalreNix
' Brands large label, one at a time.
Public Class rptBrandsGde
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340)
    End Sub

End Class
End Namespace
