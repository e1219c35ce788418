Namespace DalreNix
' Drameto tag.
Public Class rptDrametoTag
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340)
    End Sub

End Class
End Namespace
