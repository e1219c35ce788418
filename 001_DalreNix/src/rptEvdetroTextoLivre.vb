Namespace DalreNix
' Evdetro free-text label.
Public Class rptEvdetroTextoLivre
    Inherits rptEtiquetaTexto
End Class
End Namespace
