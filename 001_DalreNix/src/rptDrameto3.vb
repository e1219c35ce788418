Namespace DalreNix
' Drameto product label, three across.
Public Class rptDrameto3
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340, 3)
    End Sub

End Class
End Namespace
