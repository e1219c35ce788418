Namespace DalreNix
' Solnonia product label.
Public Class rptSolnonia1
    Inherits rptEtiquetaProduto
End Class
End Namespace
