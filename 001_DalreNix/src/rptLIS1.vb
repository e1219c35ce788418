Namespace DalreNix
' LIS product label.
Public Class rptLIS1
    Inherits rptEtiquetaProduto
End Class
End Namespace
