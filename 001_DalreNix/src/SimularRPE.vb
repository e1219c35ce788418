' Plain data classes that mirror the JSON reply of an installment simulation: Root holds
' simulations, each Simulacao holds payment plans, and each plan holds its installments and
' totals.
Imports System.Collections.Generic

Namespace DalreNix
Public Class SimularRPE
    Public Class Parcela
        Public Property valorParcela As Decimal
    End Class

    Public Class PlanoDeParcelamento
        Public Property parcelas As List(Of Parcela)
        Public Property numeroParcelas As Integer
        Public Property valorTotal As Decimal
        Public Property valorBase As Decimal
        Public Property vencimentoParcela As String
    End Class

    Public Class Simulacao
        Public Property planoDeParcelamento As List(Of PlanoDeParcelamento)
    End Class

    Public Class Root
        Public Property simulacoes As List(Of Simulacao)
    End Class
    ''' <summary>
    ''' Error reply shape that carries only a message text.
    ''' </summary>
    Public Class ErroCliente
        Public Property message() As String
    End Class
End Class
End Namespace
