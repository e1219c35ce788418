' Exposes entry points of InterfaceEpsonNF.dll as shared functions for opening and closing a port,
' printing plain text, and printing SAT sale and cancellation XML. Each passes its strings to the
' native library and returns the library's integer result.
Imports System.Runtime.InteropServices

Namespace DalreNix
Public Class DeclaraEpson
    ''' <summary>
    ''' No CharSet is given, so strings are marshalled with the default ANSI conversion.
    ''' </summary>
    <DllImport("InterfaceEpsonNF.dll", EntryPoint:="EPSON_IniciaPorta")>
    Public Shared Function EPSON_IniciaPorta(ByVal pszPorta As String) As Integer
    End Function

    <DllImport("InterfaceEpsonNF.dll", EntryPoint:="EPSON_FechaPorta")>
    Public Shared Function EPSON_FechaPorta() As Integer
    End Function

    <DllImport("InterfaceEpsonNF.dll", EntryPoint:="EPSON_SAT_Imprimir")>
    Public Shared Function EPSON_SAT_Imprimir(ByVal szXML As String, ByVal szTipo As String) As Integer
    End Function

    <DllImport("InterfaceEpsonNF.dll", EntryPoint:="EPSON_ImprimeTexto")>
    Public Shared Function EPSON_ImprimeTexto(ByVal pszTexto As String) As Integer
    End Function

    <DllImport("InterfaceEpsonNF.dll", EntryPoint:="EPSON_SAT_Imprimir_Cancelamento")>
    Public Shared Function EPSON_SAT_Imprimir_Cancelamento(ByVal szXML As String, ByVal szQRCodeVenda As String, ByVal szTeste As String) As Integer
    End Function
End Class
End Namespace
