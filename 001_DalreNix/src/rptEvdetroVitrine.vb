Namespace DalreNix
' Evdetro window card.
Public Class rptEvdetroVitrine
    Inherits rptEtiquetaVitrine
End Class
End Namespace
