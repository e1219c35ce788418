Namespace DalreNix
' TorlaRas free-text label.
Public Class rptTorlaRasTextoLivre
    Inherits rptEtiquetaTexto
End Class
End Namespace
