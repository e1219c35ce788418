Namespace DalreNix
' Fofinhas product label.
Public Class rptFofinhas
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340, 3)
    End Sub

End Class
End Namespace
