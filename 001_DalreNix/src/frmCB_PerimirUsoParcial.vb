' Shows the cashback amounts held in the shared stCashback, asks whether to spend only the partial
' amount on this purchase, and stores the answer in stCashback.confirmaparcial before disposing
' itself.
Namespace DalreNix
Public Class frmCB_PerimirUsoParcial

    Private Sub frmCB_PerimirUsoParcial_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' "n2" formats with two decimals using the current culture's separators.
        lbl1.Text = "Para utilizar o valor total do Cashkback de R$ " & Format(stCashback.valortotal, "n2") _
        & ", o cliente deverá fazer uma compra mínima de R$ " & Format(stCashback.compraminima, "n2") & "."

        lbl2.Text = "Para essa compra o cliente pode utilizar R$ " & Format(stCashback.valorparcial, "n2") & " de Cashback, e o saldo restante não poderá mais ser utilizado."
        lbl3.Text = "Deseja utilizar R$ " & Format(stCashback.valorparcial, "n2") & " de Cashback ?"
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stCashback.confirmaparcial = True
        Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Writing False here overwrites any True left in the shared stCashback by an earlier
        ' answer.
        stCashback.confirmaparcial = False
        Dispose()
    End Sub
End Class
End Namespace
