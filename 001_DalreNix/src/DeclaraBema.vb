' Declares four external functions in dllsat.dll. Each takes an integer session first and returns
' an IntPtr, and the other three parameters in use are strings passed by value.
Namespace DalreNix
Public Class DeclaraBema
    Declare Function ConsultarStatusOperacional Lib "dllsat.dll" (ByVal sessao As Integer, ByVal cod As String) As IntPtr
    Declare Function EnviarDadosVenda Lib "dllsat.dll" (ByVal sessao As Integer, ByVal cod As String, ByVal dados As String) As IntPtr
    Declare Function CancelarUltimaVenda Lib "dllsat.dll" (ByVal sessao As Integer, ByVal cod As String, ByVal chave As String, ByVal dadoscancel As String) As IntPtr
    Declare Function ConsultarSAT Lib "dllsat.dll" (ByVal sessao As Integer) As IntPtr
End Class
End Namespace
