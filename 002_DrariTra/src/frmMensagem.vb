Namespace DalreNix
' 001's message window (its layout, frmMensagem.Designer.vb, is shared); the licence manager offers no support link.
Public Class frmMensagem
    Private Sub frmMensagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fraLink.Visible = False
        cmdSuporte.Visible = False
        If wc_mensagem_cor = "vermelho" Then Me.BackColor = Color.FromArgb(192, 0, 0)
        LabelControl1.Text = wc_mensagem_corpo
        LabelControl2.Text = wc_mensagem_titulo
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
