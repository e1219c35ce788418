Namespace DalreNix
' Fenvazo label with a single price.
Public Class rptFenvazo1
    Inherits rptEtiquetaProduto

    Public Sub New()
        PrecoUnico(lblPrecoUnico)
    End Sub

End Class
End Namespace
