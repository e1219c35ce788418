Namespace DalreNix
' Renvevia provisional label.
Public Class rptRenveviaProvisorio
    Inherits rptEtiquetaProduto
End Class
End Namespace
