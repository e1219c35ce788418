Namespace DalreNix
' Drameto product label, one at a time.
Public Class rptDrameto4
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340)
    End Sub

End Class
End Namespace
