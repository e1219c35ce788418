Namespace DalreNix
' Torderel label: the 95 x 30 mm block layout.
Public Class rptTorderel1
    Inherits rptEtiquetaBloco30x95
End Class
End Namespace
