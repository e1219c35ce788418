Namespace DalreNix
' Drameto outlet label, one at a time.
Public Class rptDrametoOutlet2
    Inherits rptDrameto2

    Public Sub New()
        lblTroca.Text = "OUTLET"
    End Sub

End Class
End Namespace
