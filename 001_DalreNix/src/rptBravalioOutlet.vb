Namespace DalreNix
' Bravalio outlet label.
Public Class rptBravalioOutlet
    Inherits rptBravalio

    Public Sub New()
        lblTroca.Text = "OUTLET"
    End Sub

End Class
End Namespace
