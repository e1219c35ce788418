Namespace DalreNix
' Salsa product label.
Public Class rptSalsa
    Inherits rptEtiquetaProduto
End Class
End Namespace
