Namespace DalreNix
' Paraiso small label for products without exchange.
Public Class rptParaisoPQ_semtroca
    Inherits rptParaisoPQ

    Public Sub New()
        lblTroca.Text = "PRODUTO SEM TROCA"
    End Sub

End Class
End Namespace
