Namespace DalreNix
' Emporio de/por card.
Public Class rptEmporio_DePor
    Inherits rptEtiquetaVitrine

    Public Sub New()
        DePor()
    End Sub

End Class
End Namespace
