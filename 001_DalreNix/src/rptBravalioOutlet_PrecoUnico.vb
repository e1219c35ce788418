Namespace DalreNix
' Bravalio outlet label with a single price.
Public Class rptBravalioOutlet_PrecoUnico
    Inherits rptBravalioOutlet

    Public Sub New()
        PrecoUnico(lblPrecoUnico)
    End Sub

End Class
End Namespace
