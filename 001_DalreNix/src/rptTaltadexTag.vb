Namespace DalreNix
' Taltadex tag.
Public Class rptTaltadexTag
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340)
    End Sub

End Class
End Namespace
