Namespace DalreNix
' Zenmetec label with a single price.
Public Class rptZenmetec1
    Inherits rptEtiquetaProduto

    Public Sub New()
        PrecoUnico(lblPrecoUnico)
    End Sub

End Class
End Namespace
