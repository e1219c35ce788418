Namespace DalreNix
' Paraiso small label, three across.
Public Class rptParaisoPQ
    Inherits rptParaisoGR

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340, 3)
    End Sub

End Class
End Namespace
