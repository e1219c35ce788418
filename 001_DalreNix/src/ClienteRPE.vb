Namespace DalreNix
Public Class ClienteRPE
  Public Class Cartao
    Public Property id As Integer
    Public Property idPortadorCredito As Integer
    ''' <summary>
    ''' CPF, area code and phone number are text, so leading zeros survive; an Integer would drop
    ''' them.
    ''' </summary>
    Public Property cpf As String
    Public Property nomePortadorCartao As String
    Public Property statusCartao As String
    Public Property panMascarado As String
    Public Property telefone As Telefone
    Public Property dataEmissao As Date
  End Class

  Public Class Telefone
    Public Property area As String
    Public Property telefone As String
  End Class

  Public Class ErroCliente

    Public Property message As String

  End Class
End Class
End Namespace
