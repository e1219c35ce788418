Namespace DalreNix
' Alta product label.
Public Class rptAlta
    Inherits rptEtiquetaProduto
End Class
End Namespace
