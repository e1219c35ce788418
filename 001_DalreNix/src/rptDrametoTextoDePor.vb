Namespace DalreNix
' Drameto free-text de/por label: the rptTorlaRasTextoDePor layout.
Public Class rptDrametoTextoDePor
    Inherits rptTorlaRasTextoDePor
End Class
End Namespace
