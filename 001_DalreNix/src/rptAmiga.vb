Namespace DalreNix
' Amiga product label, titled with nomeamiga.
Public Class rptAmiga
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_ligar(lblNome1, "etiquetas.nomeamiga")
    End Sub

End Class
End Namespace
