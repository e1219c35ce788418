' Declares the public class rptEtiquetaBloco30x95 here without adding any members.
Namespace DalreNix
Public Class rptEtiquetaBloco30x95

End Class
End Namespace
