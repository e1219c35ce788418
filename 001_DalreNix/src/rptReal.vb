Namespace DalreNix
' Real product label.
Public Class rptReal
    Inherits rptEtiquetaProduto
End Class
End Namespace
