Namespace DalreNix
' Evdetro tag.
Public Class rptEvdetroTag
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340)
    End Sub

End Class
End Namespace
