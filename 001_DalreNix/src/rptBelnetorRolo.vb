Namespace DalreNix
' Belnetor roll label: the A4x3x7 layout one label at a time.
Public Class rptBelnetorRolo
    Inherits rptEtiquetaA4x3x7

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340)
    End Sub

End Class
End Namespace
