Namespace DalreNix
Public Class frmConfirmaOpcoes
    Private Sub frmConfirmaOpcoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Closing with Esc counts as the third option, so retorno is never left from an earlier call.
        stConfirma.retorno = 3
        LabelControl2.Text = " " & stConfirma.titulo
        LabelControl1.Text = stConfirma.corpo
        cmdOpcao1.Text = stConfirma.botao1
        cmdOpcao2.Text = stConfirma.botao2
        cmdOpcao3.Text = stConfirma.botao3
        cmdOpcao1.Enabled = stConfirma.enablebot1
    End Sub

    Private Sub cmdOpcao1_Click(sender As Object, e As EventArgs) Handles cmdOpcao1.Click
        stConfirma.retorno = 1
        Me.Dispose()
    End Sub

    Private Sub cmdOpcao2_Click(sender As Object, e As EventArgs) Handles cmdOpcao2.Click
        stConfirma.retorno = 2
        Me.Dispose()
    End Sub

    Private Sub cmdOpcao3_Click(sender As Object, e As EventArgs) Handles cmdOpcao3.Click
        stConfirma.retorno = 3
        Me.Dispose()
    End Sub
End Class
End Namespace
