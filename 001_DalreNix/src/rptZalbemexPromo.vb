Namespace DalreNix
' Zalbemex promotion card: old and new price.
Public Class rptZalbemexPromo
    Inherits rptEtiquetaVitrine

    Public Sub New()
        DePor()
    End Sub

End Class
End Namespace
