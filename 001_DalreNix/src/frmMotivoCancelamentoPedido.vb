' Collects a cancellation reason for an order and checks it against the minimum length held in
' wn_tamanhomotivoPUBLIC. On confirm, the trimmed text and a True flag are written to shared
' public variables for the caller to read after the form closes. Closing with the other button
' leaves those variables untouched.
Namespace DalreNix
Public Class frmMotivoCancelamentoPedido

    Private Sub frmMotivoCancelamentoPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Text = ""

        If wn_tamanhomotivoPUBLIC = 1 Then
            fraMotivo.Text = "Motivo do Cancelamento (1 caracter)"
        Else
            fraMotivo.Text = "Motivo do Cancelamento (" + Format(wn_tamanhomotivoPUBLIC, "n0") + " caracteres)"
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        TextEdit1.Text = Trim(TextEdit1.Text)

        If TextEdit1.Text = "" Then
            Call mensagem("Atenção!", "Informe o Motivo do Cancelamento.")
            TextEdit1.Focus()
            Exit Sub
        End If

        ' With a minimum of 10, a reason of 9 characters after trimming is rejected.
        If Len(TextEdit1.Text) < wn_tamanhomotivoPUBLIC Then
            Call mensagem("Atenção!", "Motivo deve conter pelo menos " + Format(wn_tamanhomotivoPUBLIC, "n0") + " caracteres.")
            TextEdit1.Focus()
            Exit Sub
        End If

        wl_motivocancelaPUBLIC = True
        wc_motivocancelaPUBLIC = TextEdit1.Text

        Me.Dispose()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
