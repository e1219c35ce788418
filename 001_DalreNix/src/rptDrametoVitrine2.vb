' Declares rptDrametoVitrine2 in the DalreNix namespace; this declaration adds no members or
' behavior.
Namespace DalreNix
Public Class rptDrametoVitrine2

End Class
End Namespace
