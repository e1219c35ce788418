Namespace DalreNix
' Fenvazo window card.
Public Class rptFenvazoVitrine1
    Inherits rptEtiquetaVitrine
End Class
End Namespace
