Namespace DalreNix
' Overboard product label.
Public Class rptOverboard
    Inherits rptEtiquetaProduto
End Class
End Namespace
