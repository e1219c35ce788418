Namespace DalreNix
' Bravalio product label.
Public Class rptBravalio
    Inherits rptEtiquetaProduto
End Class
End Namespace
