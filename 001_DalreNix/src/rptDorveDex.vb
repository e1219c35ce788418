Namespace DalreNix
' DorveDex product label.
Public Class rptDorveDex
    Inherits rptEtiquetaProduto
End Class
End Namespace
