Namespace DalreNix
' Tornevan product label.
Public Class rptTornevan
    Inherits rptEtiquetaProduto
End Class
End Namespace
