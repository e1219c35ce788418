Namespace DalreNix
' Drameto outlet label.
Public Class rptDrametoOutlet1
    Inherits rptDrameto1

    Public Sub New()
        lblTroca.Text = "OUTLET"
    End Sub

End Class
End Namespace
