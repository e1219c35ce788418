Namespace DalreNix
Public Class AutenticacaoRPE
  Public Class Token
    Public Property token_type As String
    Public Property access_token As String
    ''' <summary>
    ''' Token lifetime in seconds, as in an OAuth 2 token reply.
    ''' </summary>
    Public Property expires_in As Integer
  End Class

  Public Class ErroAutenticacao
    Public Property error_description As String
  End Class
End Class
End Namespace
