Namespace DalreNix
' Taltadex product label.
Public Class rptTaltadexEtq
    Inherits rptEtiquetaProduto
End Class
End Namespace
