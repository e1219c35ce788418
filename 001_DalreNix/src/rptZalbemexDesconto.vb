Namespace DalreNix
' Zalbemex label with the cash price (precoavista) as its single price.
Public Class rptZalbemexDesconto
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_ligar(lblPrecoUnico, "etiquetas.precoavista")
    End Sub

End Class
End Namespace
