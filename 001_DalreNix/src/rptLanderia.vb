Namespace DalreNix
' Landeria product label.
Public Class rptLanderia
    Inherits rptEtiquetaProduto
End Class
End Namespace
