Namespace DalreNix
' Paraiso large label for products without exchange.
Public Class rptParaisoGR_semtroca
    Inherits rptParaisoGR

    Public Sub New()
        lblTroca.Text = "PRODUTO SEM TROCA"
    End Sub

End Class
End Namespace
