Namespace DalreNix
' Ralvevan product label with its logo box.
Public Class rptRalvevan
    Inherits rptEtiquetaProduto
End Class
End Namespace
