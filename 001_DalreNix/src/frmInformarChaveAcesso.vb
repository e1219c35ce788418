' Asks for a 44-character access key and validates it on Enter or on the button; a valid key is
' saved without spaces into stRepositorio with informarconfirma set True before the form disposes
' itself, while an invalid key shows a message and leaves the form open.
Namespace DalreNix
Public Class frmInformarChaveAcesso
    Private Sub frmInformarChaveAcesso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtChaveAcesso.Text = ""
    End Sub

    Private Sub txtChaveAcesso_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChaveAcesso.KeyPress
        e.Handled = so_numeros_dev(e, txtChaveAcesso, False)
        '*** PRESSIONOU ENTER
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            ' Enter is tested after the filter call, so the key still reaches validation whatever
            ' Handled was set to.
            If validar_chaveacesso(txtChaveAcesso.Text) Then
                stRepositorio.informarchaveacessonfe = tira_espacos(txtChaveAcesso.Text)
                stRepositorio.informarconfirma = True
                Call Me.Dispose()
            End If
        End If

    End Sub
    Private Sub cmdValidarChave_Click(sender As Object, e As EventArgs) Handles cmdValidarChave.Click
        If validar_chaveacesso(txtChaveAcesso.Text) Then
            stRepositorio.informarchaveacessonfe = tira_espacos(txtChaveAcesso.Text)
            stRepositorio.informarconfirma = True
            Call Me.Dispose()
        End If
    End Sub

    Function validar_chaveacesso(wc_chaveacesso) As Boolean
        wc_chaveacesso = tira_espacos(wc_chaveacesso)
        ' Spaces are removed first, so a key typed in digit groups separated by spaces still
        ' counts as 44 characters.
        If Len(wc_chaveacesso) <> 44 Then
            Call mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
            Return False
        End If

        If Not validachavenfe(wc_chaveacesso) Then
            Call mensagem("Atenção!", "Chave de Acesso inválida.")
            Return False
        End If

        Return True
    End Function

    Private Sub txtChaveAcesso_KeyDown(sender As Object, e As KeyEventArgs) Handles txtChaveAcesso.KeyDown
        'CARREGA COM O BUFFER DA MEMORIA DECONTROL+V
        If e.Control And e.KeyCode = Keys.V Then
            ' Ctrl+V replaces the whole text with the clipboard contents instead of inserting at
            ' the caret.
            txtChaveAcesso.Text = Clipboard.GetText
        End If
    End Sub

End Class
End Namespace
