Namespace DalreNix
' Paraiso window card.
Public Class rptParaisoVitrine
    Inherits rptEtiquetaVitrine
End Class
End Namespace
