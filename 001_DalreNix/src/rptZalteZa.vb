Namespace DalreNix
' ZalteZa product label.
Public Class rptZalteZa
    Inherits rptEtiquetaProduto
End Class
End Namespace
