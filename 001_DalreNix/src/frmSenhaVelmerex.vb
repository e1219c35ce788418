Namespace DalreNix
' Second check for VELMEREX at a customer's store: the support desk answers the random challenge
' with six digits taken from the MD5 of challenge and customer registry.
Public Class frmSenhaVelmerex
    Private wc_desafio As String

    Private Sub frmSenhaVelmerex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Randomize()
        wc_desafio = strzeron(CInt(Int(Rnd() * 900000)) + 100000, 6)
        lblDesafio.Text = "Desafio: " & wc_desafio
        txtSenha.Text = ""
    End Sub

    Private Function contrasenha(ByVal wc_desafio As String, ByVal wn_registro As Integer) As String
        Dim hash() As Byte = Senhas.calculaMD5(wc_desafio & wn_registro)
        Return strzeron(BitConverter.ToUInt32(hash, 0) Mod 1000000, 6)
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Trim(txtSenha.Text) <> contrasenha(wc_desafio, wn_registrocliente) Then
            mensagem("Login", "Contra-senha inválida.")
            txtSenha.Text = ""
            txtSenha.Focus()
            Exit Sub
        End If
        frmTecladoVirtual.wl_contrasenha = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
