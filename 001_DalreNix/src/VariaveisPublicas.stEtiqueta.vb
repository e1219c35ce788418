' Declares the shared stEtiqueta record and a per-user Etiqueta.ini path.
Imports System.Data.SqlClient
Namespace DalreNix

Public Module VariaveisPublicas


    Public stEtiqueta As TipoEtiqueta
    Dim _etiq As String = Application.UserAppDataPath + "\Etiqueta.ini"

End Module
End Namespace
