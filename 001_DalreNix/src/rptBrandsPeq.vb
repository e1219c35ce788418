Namespace DalreNix
' Brands small label, three across.
Public Class rptBrandsPeq
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340, 3)
    End Sub

End Class
End Namespace
