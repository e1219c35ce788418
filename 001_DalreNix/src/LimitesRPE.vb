' Groups plain data classes inside LimitesRPE; they hold only public auto-properties and no logic.
' The root class ties the other shapes together through object-typed properties: account extract,
' closed and future invoices, billing cycle, product and home address. Renda, Taxa and ErroCliente
' are standalone, since no class here refers to them. Any property left unset keeps its language
' default: 0 for numbers, False for Booleans and Nothing for strings and nested objects.
Namespace DalreNix
Public Class LimitesRPE
    ''' <summary>
    ''' Nested properties such as faturaFechada or ciclo stay Nothing until something assigns them,
    ''' so callers must check them before reading an inner member like faturaFechada.valorTotal.
    ''' </summary>
    Public Class root
        Public Property id As Integer
        Public Property nome As String
        Public Property rg As String
        Public Property cpf As String
        Public Property cartao As String
        Public Property email As String
        Public Property numeroCartaoTruncado As String
        Public Property clienteDataNascimento As String
        Public Property statusCliente As String
        Public Property statusAnalise As String
        Public Property contratoImpresso As String
        Public Property estanoCobranca As String
        Public Property extratoClienteResponse As Extratoclienteresponse
        ''' <summary>
        ''' This amount is a Single, while most amounts in Extratoclienteresponse are Strings, so
        ''' combining them needs a conversion first.
        ''' </summary>
        Public Property valorLancamentosFuturos As Single
        Public Property statusFaturaDigital As String
        Public Property faturaFechada As Faturafechada
        Public Property faturaFutura As Faturafutura
        Public Property statusCartao As String
        Public Property melhorDiaCompra As Integer
        Public Property senhaExpirada As Boolean
        Public Property ciclo As Ciclo
        Public Property dataFechamentoProxFatura As String
        Public Property produto As Produto
        Public Property dataCadastro As String
        Public Property estaEmPerda As Boolean
        Public Property numeroCartaoCriptografado As String
        Public Property idCartao As Integer
        Public Property permiteAcessoApp As Boolean
        Public Property estaEmAtraso As Boolean
        Public Property totalTentativasValidacaoCartao As Integer
        Public Property enderecoResidencial As Enderecoresidencial
        Public Property inibirEnvioFaturaGrafica As Boolean
        Public Property transicaoBandeira As String
        Public Property utilizaOverLimitPersonalizado As Boolean
        Public Property diasAtrasoTotal As Integer
        Public Property diasProvisionamento As Integer
    End Class

    ''' <summary>
    ''' limite, saldoDisponivel, devedorTotal and valorFaturaFechada are Strings, but saldoReservado
    ''' is a Single and the installment values are Integers, so these fields must be converted
    ''' before they are compared or added.
    ''' </summary>
    Public Class Extratoclienteresponse
        Public Property limite As String
        Public Property saldoDisponivel As String
        Public Property saldoReservado As Single
        Public Property saldoParceladoDisp As Integer
        Public Property limiteParcelado As Integer
        Public Property devedorTotal As String
        Public Property utilizaLimiteExtra As Boolean
        Public Property valorFaturaFechada As String
        Public Property clienteEmBloqueioJuridico As Boolean
    End Class

    ''' <summary>
    ''' valorTotal is a String here, while the minimum-payment and installment values are Singles.
    ''' </summary>
    Public Class Faturafechada
        Public Property id As Integer
        Public Property dataVencimento As String
        Public Property valorTotal As String
        Public Property valorMinimoRenegociacao As Single
        Public Property valorMinimoRotativo As Single
        Public Property valorPagamentoMinimo As Single
        Public Property valorPrestacoesParceladas As Single
        Public Property possuiPagamentoMinimo As Boolean
        Public Property hashFatura As String
    End Class

    ''' <summary>
    ''' valorTotal is a Single here, unlike the String valorTotal in Faturafechada, so the two
    ''' totals need different handling.
    ''' </summary>
    Public Class Faturafutura
        Public Property dataVencimento As String
        Public Property valorTotal As Single
    End Class

    ''' <summary>
    ''' ativo and corteUltimoDiaMes are Strings rather than Booleans, so tests on them compare text;
    ''' diaCorte and diaVencimento are whole-number days.
    ''' </summary>
    Public Class Ciclo
        Public Property id As Integer
        Public Property diaCorte As Integer
        Public Property diaVencimento As Integer
        Public Property descricao As String
        Public Property ativo As String
        Public Property corteUltimoDiaMes As String
        Public Property diasCarencia As Integer
        Public Property descricaoContaBancariaCicloAtual As String
        Public Property descricaoContaBancariaProximoCiclo As String
    End Class

    ''' <summary>
    ''' isProdutoDigital and isProdutoBandeirado are Strings, so checks on them compare text rather
    ''' than test a Boolean.
    ''' </summary>
    Public Class Produto
        Public Property id As Integer
        Public Property descricao As String
        Public Property isProdutoDigital As String
        Public Property isProdutoBandeirado As String
    End Class

    Public Class Enderecoresidencial
        Public Property logradouro As String
        Public Property numero As String
        Public Property bairro As String
        Public Property cep As String
        Public Property uf As String
        Public Property cidade As String
    End Class

    ''' <summary>
    ''' comprovada is a String, not a Boolean, and valor is a Single.
    ''' </summary>
    Public Class Renda
        Public Property id As Integer
        Public Property valor As Single
        Public Property comprovada As String
        Public Property idPessoa As Integer
    End Class

    ''' <summary>
    ''' desconto is an Integer while valorContratado is a Single, so mixed arithmetic converts the
    ''' Integer to Single.
    ''' </summary>
    Public Class Taxa
        Public Property descricao As String
        Public Property valorContratado As Single
        Public Property desconto As Integer
        Public Property dataFimDoCarencia As String
        Public Property numeroCobrancas As Integer
        Public Property natureza As String
    End Class

    ''' <summary>
    ''' Holds only a message text, and no other class in this file refers to it.
    ''' </summary>
    Public Class ErroCliente
        Public Property message As String
    End Class

End Class
End Namespace
