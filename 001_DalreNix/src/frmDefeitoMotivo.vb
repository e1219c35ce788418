' Captures a typed defect reason and, on confirm, saves it trimmed to shared state.
Namespace DalreNix
Public Class frmDefeitoMotivo

#Region "INICIO"

    Private Sub frmDefeitoMotivo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtMotivo.Text = ""
    End Sub

#End Region

#Region "BOTOES"

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        VariaveisPublicas.stDefeito.motivo = Trim(txtMotivo.Text)
        ' Disposing closes the form; the reason leaves it only through the shared field.
        Me.Dispose()
    End Sub

#End Region

End Class
End Namespace
