Namespace DalreNix
' LIS product label, three across.
Public Class rptLIS3
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340, 3)
    End Sub

End Class
End Namespace
