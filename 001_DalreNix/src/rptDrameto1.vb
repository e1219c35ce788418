Namespace DalreNix
' Drameto product label.
Public Class rptDrameto1
    Inherits rptEtiquetaProduto
End Class
End Namespace
