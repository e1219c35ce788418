' Declares four entry points of the native CliSiTef32I.dll library through Declare statements,
' which marshal String arguments as ANSI text by default. Each function returns an Integer code.
Namespace DalreNix
Public Class DeclararSiTef
    'Uso do Barramento
    Public Declare Function ConfiguraIntSiTefInterativoEx Lib "CliSiTef32I.dll" (
        ByVal IPSiTef As String,
        ByVal IdLoja As String,
        ByVal IdTerminal As String,
        ByVal Reservado As String,
        ByVal ParametrosAdicionais As String) As Integer

    Public Declare Function IniciaFuncaoSiTefInterativo Lib "CliSiTef32I.dll" (
        ByVal Funcao As Integer,
        ByVal Valor As String,
        ByVal CupomFiscal As String,
        ByVal DataFiscal As String,
        ByVal HoraFiscal As String,
        ByVal Operador As String,
        ByVal ParamAdic As String) As Integer

    ''' <summary>
    ''' The native side can write back the four ByRef Integers; Buffer goes as a byte array whose
    ''' size is passed separately in TamBuffer.
    ''' </summary>
    Public Declare Function ContinuaFuncaoSiTefInterativo Lib "CliSiTef32I.dll" (
        ByRef comando As Integer,
        ByRef tipoCampo As Integer,
        ByRef TamMin As Integer,
        ByRef TamMax As Integer,
        ByVal Buffer() As Byte,
        ByVal TamBuffer As Integer,
        ByVal Continua As Integer) As Integer

    Public Declare Function FinalizaFuncaoSiTefInterativo Lib "CliSiTef32I.dll" (
        ByVal Confirma As Integer,
        ByVal CupomFiscal As String,
        ByVal DataFiscal As String,
        ByVal HoraFiscal As String,
        ByVal ParamAdic As String) As Integer

End Class
End Namespace
