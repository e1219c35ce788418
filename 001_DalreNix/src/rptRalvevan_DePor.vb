Namespace DalreNix
' Ralvevan de/por card.
Public Class rptRalvevan_DePor
    Inherits rptEtiquetaVitrine

    Public Sub New()
        DePor()
    End Sub

End Class
End Namespace
