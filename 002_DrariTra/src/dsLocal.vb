' 001's dsLocal (its files are linked in DrariTra.vbproj, as DrariTra.DalreNix.dsLocal) under the name the forms use.
Public Class dsLocal
    Inherits DalreNix.dsLocal

    Public Sub New()
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub
End Class
