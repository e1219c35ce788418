Namespace DalreNix
' Drameto free-text label.
Public Class rptDrametoTextoLivre
    Inherits rptEtiquetaTexto
End Class
End Namespace
