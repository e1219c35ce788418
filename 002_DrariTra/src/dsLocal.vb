' 001's dsLocal (its files are linked in DrariTra.vbproj, as DrariTra.DalreNix.dsLocal) under the name the forms use.
Public Class dsLocal
    Inherits DalreNix.dsLocal
End Class
