' Clears the text box on load; confirming stores its trimmed text in wc_auxvar and disposes the
' form.
Namespace DalreNix
Public Class frmParteDescricaoModelo

    Private Sub frmParteDescricaoModelo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Text = ""
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        wc_auxvar = Trim(TextEdit1.Text)
        Me.Dispose()
    End Sub
End Class
End Namespace
