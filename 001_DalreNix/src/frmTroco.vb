Namespace DalreNix
Public Class frmTroco
    Dim wn_saldo As Single = 0

    Private Sub frmTroco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CalcEdit2.Value = 0

        ' The balance due is read once, on load, from shared state, so that value must be set
        ' before this form opens.
        wn_saldo = VariaveisPublicas.stEscolherForma.valorsaldo

        cmdCancela.Text = "Fechar"

        lblSaldo.Text = "R$ " & Format(wn_saldo, "n2")

    End Sub

    Public Function calcula_troco() As Boolean
        Dim l_valor As Single = 0

        ' Change is the amount typed minus the balance, floored at zero: 50 against 37.50 gives
        ' 12.50, and 30 gives 0.
        l_valor = CSng(CalcEdit2.Value) - wn_saldo
        If l_valor < 0 Then l_valor = 0

        lblTroco.Text = "R$ " & Format(l_valor, "n2")

        ' Always returns False, whatever the amount entered.
        Return False
    End Function

    Private Sub CalcEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit2.EditValueChanged
        ' Recomputes the change on every edit of the amount.
        calcula_troco()

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

End Class
End Namespace
