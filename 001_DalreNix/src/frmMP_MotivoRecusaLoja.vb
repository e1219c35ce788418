' Dialog that asks for a refusal reason: Confirm trims the text, warns and keeps the form open if
' it is under 15 characters, otherwise stores it and disposes the form.
Namespace DalreNix
Public Class frmMP_MotivoRecusaLoja

    Private Sub frmMP_MotivoRecusaLoja_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtDescricao.Text = ""
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If Len(txtDescricao.Text) < 15 Then
            Rotinas.mensagem("Atenção!", "Descrição deve ter no mínimo 15 caracteres.")
            Exit Sub
        End If

        ' Cancel never reaches this assignment, so the stored field keeps whatever it held before.
        stTransferencia.motivorecusaatendimento = txtDescricao.Text

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
