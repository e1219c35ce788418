Namespace DalreNix
' Zalbemex product label.
Public Class rptZalbemex1
    Inherits rptEtiquetaProduto
End Class
End Namespace
