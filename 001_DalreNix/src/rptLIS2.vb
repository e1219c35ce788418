Namespace DalreNix
' LIS product label, one at a time.
Public Class rptLIS2
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340)
    End Sub

End Class
End Namespace
