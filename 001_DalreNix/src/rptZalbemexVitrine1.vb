Namespace DalreNix
' Zalbemex window card.
Public Class rptZalbemexVitrine1
    Inherits rptEtiquetaVitrine
End Class
End Namespace
