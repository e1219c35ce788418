Namespace DalreNix
Partial Public Class dsRPE
End Class
End Namespace
