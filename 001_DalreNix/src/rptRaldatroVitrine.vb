Namespace DalreNix
' Raldatro window card.
Public Class rptRaldatroVitrine
    Inherits rptEtiquetaVitrine
End Class
End Namespace
