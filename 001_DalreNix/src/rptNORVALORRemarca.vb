Namespace DalreNix
' NORVALOR re-pricing card: old and new price.
Public Class rptNORVALORRemarca
    Inherits rptEtiquetaVitrine

    Public Sub New()
        DePor()
    End Sub

End Class
End Namespace
