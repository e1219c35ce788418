Namespace DalreNix
' Drameto 2021 window card: the rptDrametoVitrine2 layout.
Public Class rptDrametoVitrine2021
    Inherits rptDrametoVitrine2
End Class
End Namespace
