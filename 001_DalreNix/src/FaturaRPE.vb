Namespace DalreNix
''' <summary>
''' Shapes for the profile and bill reply. Json.NET fills them by property name, so each name must
''' keep the reply's spelling.
''' </summary>
Public Class FaturaRPE

    Public Class Rootobject
        Public Property Property1 As Class1
    End Class

    Public Class Class1
        Public Property nome As String
        Public Property nomeSocial As String
        Public Property email As String
        ''' <summary>
        ''' Dates stay as text, so reading the reply does no culture-dependent date parsing.
        ''' </summary>
        Public Property dataNascimento As String
        Public Property rg As String
        Public Property cartaoTruncado As String
        Public Property profissao As Profissao
        Public Property enderecoResidencial As Enderecoresidencial
        Public Property faturaFechada As Faturafechada
        Public Property faturaFutura As Faturafutura
        Public Property idConta As Integer
    End Class

    Public Class Profissao
        Public Property idProfissao As Integer
        Public Property descricao As String
    End Class

    Public Class Enderecoresidencial
        Public Property logradouro As String
        Public Property numero As String
        Public Property bairro As String
        Public Property cep As String
        Public Property uf As String
        Public Property cidade As String
    End Class

    Public Class Faturafechada
        Public Property id As Integer
        Public Property dataVencimento As String
        Public Property valorTotal As Integer
        Public Property valorMinimoRenegociacao As Single
        Public Property valorMinimoRotativo As Single
        Public Property valorPagamentoMinimo As Single
        Public Property valorPrestacoesParceladas As Single
        Public Property possuiPagamentoMinimo As Boolean
        Public Property hashFatura As String
    End Class

    Public Class Faturafutura
        Public Property dataVencimento As String
        Public Property valorTotal As Single
    End Class

  ''' <summary>
  ''' This is a separate type from ClienteRPE.ErroCliente despite the same shape, so code must name
  ''' the enclosing class.
  ''' </summary>
  Public Class ErroCliente

    Public Property message As String

  End Class

End Class

End Namespace
