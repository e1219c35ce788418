Namespace DalreNix
' Marinho product label with lblPreco as its single price.
Public Class rptMarinhoProduto
    Inherits rptEtiquetaProduto

    Public Sub New()
        PrecoUnico(lblPreco)
    End Sub

End Class
End Namespace
