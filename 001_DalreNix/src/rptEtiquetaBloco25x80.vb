Namespace DalreNix
' 80 x 25 mm block label: the 95 x 30 mm layout on the smaller block.
Public Class rptEtiquetaBloco25x80
    Inherits rptEtiquetaBloco30x95

    Public Sub New()
        rpt_etiqueta(Me, Detail, 800, 250)
    End Sub

End Class
End Namespace
