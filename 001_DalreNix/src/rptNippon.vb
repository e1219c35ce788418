Namespace DalreNix
' Nippon product label.
Public Class rptNippon
    Inherits rptEtiquetaProduto
End Class
End Namespace
