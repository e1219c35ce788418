Namespace DalreNix
' Brands window card.
Public Class rptBrandsVitrine1
    Inherits rptEtiquetaVitrine
End Class
End Namespace
