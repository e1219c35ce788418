' Declares an empty public class with no members, fields or behavior.
Namespace DalreNix
Public Class rptEtiquetaPreco1

End Class
End Namespace
