' Displays the installment rows held in frmCodigosCancelamentoFuncionario.tbParcelasVM and stores
' the user's confirm or cancel choice in stFuncionario.confirma before disposing itself.
Imports DevExpress.XtraEditors

Namespace DalreNix
Public Class frmMostrarParcelasVM


    Private Sub frmMostrarParcelasVM_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The rows shown come from that other form's table, so it should be filled before this
        ' form loads.
        Me.FuncdespesasdiaBindingSource.DataSource = frmCodigosCancelamentoFuncionario.tbParcelasVM

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stFuncionario.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stFuncionario.confirma = False
        Me.Dispose()
    End Sub
End Class
End Namespace
