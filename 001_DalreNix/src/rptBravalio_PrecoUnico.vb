Namespace DalreNix
' Bravalio label with a single price.
Public Class rptBravalio_PrecoUnico
    Inherits rptBravalio

    Public Sub New()
        PrecoUnico(lblPrecoUnico)
    End Sub

End Class
End Namespace
