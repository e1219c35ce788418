Namespace DalreNix
' AlviLin product label.
Public Class rptAlviLin
    Inherits rptEtiquetaProduto
End Class
End Namespace
