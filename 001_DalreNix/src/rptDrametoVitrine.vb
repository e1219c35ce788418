Namespace DalreNix
' Drameto window card: the rptDrametoVitrine2 layout.
Public Class rptDrametoVitrine
    Inherits rptDrametoVitrine2
End Class
End Namespace
