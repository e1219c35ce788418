Namespace DalreNix
' Zalbemex window card, two across.
Public Class rptZalbemexVitrine2
    Inherits rptEtiquetaVitrine

    Public Sub New()
        rpt_etiqueta(Me, Detail, 700, 330, 2)
    End Sub

End Class
End Namespace
