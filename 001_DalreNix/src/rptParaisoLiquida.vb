Namespace DalreNix
' Paraiso clearance label.
Public Class rptParaisoLiquida
    Inherits rptParaisoGR

    Public Sub New()
        lblTroca.Text = "LIQUIDAÇÃO"
    End Sub

End Class
End Namespace
