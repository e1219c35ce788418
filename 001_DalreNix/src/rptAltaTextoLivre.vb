Namespace DalreNix
' Alta free-text label.
Public Class rptAltaTextoLivre
    Inherits rptEtiquetaTexto
End Class
End Namespace
