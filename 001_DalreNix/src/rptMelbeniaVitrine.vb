Namespace DalreNix
' Melbenia window card.
Public Class rptMelbeniaVitrine
    Inherits rptEtiquetaVitrine
End Class
End Namespace
