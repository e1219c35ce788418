Namespace DalreNix
' Syvovel product label with lblPreco as its single price.
Public Class rptSyvovel
    Inherits rptEtiquetaProduto

    Public Sub New()
        PrecoUnico(lblPreco)
    End Sub

End Class
End Namespace
