' Takes a quantity from a numeric editor and reports it through the shared stFracionado structure
' before disposing the form. Only non-integer values set confirma True, while a value of 1 or
' cancelling leaves it False.
Imports System.Windows.Forms

Namespace DalreNix
Public Class frmProdutoFracionado

    Private Sub frmProdutoFracionado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        calFracionado.Value = 1
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim nValor As Single

        nValor = CSng(calFracionado.Value)

        ' Whole numbers other than 1, such as 3, are rejected and the form stays open, while 2.5
        ' passes.
        If nValor <> 1 Then

            If nValor = Math.Truncate(nValor) Then
                mensagem("Atenção!", "Para valores inteiros maiores que 1, informar diretamente no pedido.")
                Exit Sub
            End If

        End If

        If nValor = 1 Then
            stFracionado.confirma = False
        Else
            stFracionado.confirma = True
            stFracionado.qtdfracionada = nValor
        End If

        Me.Dispose()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        stFracionado.confirma = False
        Me.Dispose()
    End Sub

End Class
End Namespace
