Namespace DalreNix
' Renvevia label with the store logo.
Public Class rptRenvevia
    Inherits rptEtiquetaProduto
End Class
End Namespace
