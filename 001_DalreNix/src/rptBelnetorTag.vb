Namespace DalreNix
' Belnetor tag with the store logo.
Public Class rptBelnetorTag
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340)
    End Sub

End Class
End Namespace
