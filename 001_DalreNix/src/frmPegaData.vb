Namespace DalreNix
Public Class frmPegaData
    Private Sub frmPegaData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtInicio.DateTime = Today
        dtFinal.DateTime = Today
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If dtFinal.DateTime.Date < dtInicio.DateTime.Date Then
            mensagem("Atenção!", "Data final não pode ser menor que a data inicial.")
            dtFinal.Focus()
            Exit Sub
        End If
        stPeriodo.inicio = dtInicio.DateTime.Date
        stPeriodo.final = dtFinal.DateTime.Date
        stPeriodo.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPeriodo.confirma = False
        Me.Dispose()
    End Sub
End Class
End Namespace
