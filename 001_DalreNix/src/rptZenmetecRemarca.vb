Namespace DalreNix
' Zenmetec re-pricing card: old and new price.
Public Class rptZenmetecRemarca
    Inherits rptEtiquetaVitrine

    Public Sub New()
        DePor()
    End Sub

End Class
End Namespace
