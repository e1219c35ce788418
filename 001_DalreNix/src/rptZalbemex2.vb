Namespace DalreNix
' Zalbemex product label, one at a time.
Public Class rptZalbemex2
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340)
    End Sub

End Class
End Namespace
