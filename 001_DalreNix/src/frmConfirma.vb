Namespace DalreNix
Public Class frmConfirma
    Private Sub frmConfirma_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If wc_mensagem_cor = "vermelho" Then
            Me.BackColor = Color.FromArgb(192, 0, 0)
        Else
            Me.BackColor = Color.FromArgb(0, 103, 192)
        End If

        LabelControl1.Text = wc_mensagem_corpo
        LabelControl2.Text = wc_mensagem_titulo

    End Sub

    Private Sub cmdSim_Click(sender As Object, e As EventArgs) Handles cmdSim.Click
        wl_mensagem_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdNao_Click(sender As Object, e As EventArgs) Handles cmdNao.Click
        wl_mensagem_confirma = False
        Me.Dispose()
    End Sub
End Class
End Namespace
