Namespace DalreNix
' Melbenia product label.
Public Class rptMelbenia
    Inherits rptEtiquetaProduto
End Class
End Namespace
