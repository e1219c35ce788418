Namespace DalreNix
' Shows the cancellation code just generated (wc_auxvar) in a read-only box the user can copy.
Public Class frmMostrarCodigoCancelamento
    Private Sub frmMostrarCodigoCancelamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCodigo.Text = wc_auxvar
    End Sub

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
