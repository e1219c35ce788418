Namespace DalreNix
' Marinho window card.
Public Class rptMarinhoVitrine
    Inherits rptEtiquetaVitrine
End Class
End Namespace
