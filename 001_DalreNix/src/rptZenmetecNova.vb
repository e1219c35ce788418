Namespace DalreNix
' Zenmetec new label, three across.
Public Class rptZenmetecNova
    Inherits rptZenmetec1

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340, 3)
    End Sub

End Class
End Namespace
