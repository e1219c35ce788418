Namespace DalreNix
' Draravel product label.
Public Class rptDraravel
    Inherits rptEtiquetaProduto
End Class
End Namespace
