Namespace DalreNix
Public Class frmDigitarSenha

    Private Sub frmDigitarSenha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each load starts with an empty password box.
        txtSenha.Text = ""
    End Sub

    Private Sub frmDigitarSenha_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' The F2, F3 and F4 shortcuts work only when stLoja.usarteclado is 1; otherwise key
        ' presses reach the controls untouched.
        If stLoja.usarteclado = 1 Then
            Select Case e.KeyCode
                Case Keys.F2 ' confirma
                    If confirma_senha() = True Then Me.Dispose()
                Case Keys.F3 ' cancela
                    Me.Dispose()
                Case Keys.F4 ' senha
                    txtSenha.Focus()
            End Select
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If confirma_senha() = True Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Trims the box in place and rejects a blank or all-space entry. On success it stores the
    ''' password in the shared stUsarTeclado and flags it confirmed. Callers close the form only on
    ''' True, so a rejected entry leaves it open.
    ''' </summary>
    Function confirma_senha() As Boolean
        txtSenha.Text = Trim(txtSenha.Text)
        If txtSenha.Text = "" Then
            mensagem("Atenção!", "Informe a senha.")
            Return False
        End If
        stUsarTeclado.senha = txtSenha.Text
        stUsarTeclado.confirma = True
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Clearing the flag tells readers of stUsarTeclado that no password was accepted.
        stUsarTeclado.confirma = False
        Me.Dispose()
    End Sub

    Private Sub txtSenha_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSenha.KeyPress
        ' Enter in the password box works like the confirm button.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If confirma_senha() = True Then Me.Dispose()
        End If
    End Sub

End Class
End Namespace
