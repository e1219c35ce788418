Namespace DalreNix
' Galmedex product label.
Public Class rptGalmedex
    Inherits rptEtiquetaProduto
End Class
End Namespace
