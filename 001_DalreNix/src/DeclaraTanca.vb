' Declares four shared P/Invoke entry points into the native dllsat.dll, each taking an Integer
' session number and returning a raw IntPtr that callers must convert themselves.
Imports System.Runtime.InteropServices
Namespace DalreNix
Public Class DeclaraTanca

    <DllImport("dllsat.dll")>
    Public Shared Function ConsultarStatusOperacional(sessao As Integer, cod As String) As IntPtr

    End Function

    <DllImport("dllsat.dll")>
    Public Shared Function EnviarDadosVenda(sessao As Integer, cod As String, dados As String) As IntPtr

    End Function

    <DllImport("dllsat.dll")>
    Public Shared Function CancelarUltimaVenda(sessao As Integer, cod As String, chave As String, dadoscancel As String) As IntPtr

    End Function

    ''' <summary>
    ''' Unlike the other three, this takes only the session number and no code string.
    ''' </summary>
    <DllImport("dllsat.dll")>
    Public Shared Function ConsultarSAT(sessao As Integer) As IntPtr

    End Function

End Class
End Namespace
