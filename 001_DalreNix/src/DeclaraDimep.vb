' Declares four functions exported by the native dllsat.dll, each taking an integer session number
' and returning a raw IntPtr that the caller still has to read into a managed value.
Imports System.Runtime.InteropServices.Marshal
Imports System.Diagnostics.Process
Namespace DalreNix
Public Class DeclaraDimep
    Public Declare Function ConsultarStatusOperacional Lib "dllsat.dll" (ByVal sessao As Integer, ByVal cod As String) As IntPtr
    Public Declare Function EnviarDadosVenda Lib "dllsat.dll" (ByVal sessao As Integer, ByVal cod As String, ByVal dados As String) As IntPtr
    Public Declare Function CancelarUltimaVenda Lib "dllsat.dll" (ByVal sessao As Integer, ByVal cod As String, ByVal chave As String, ByVal dadoscancel As String) As IntPtr
    Public Declare Function ConsultarSAT Lib "dllsat.dll" (ByVal sessao As Integer) As IntPtr
End Class
End Namespace
