Namespace DalreNix
Public Class frmMP_FotosCorVerFoto

    ' Shows one marketplace photo, stDigital.linkfoto (an address), as frmDigitalFotosFTP sets it.
    Private Sub frmMP_FotosCorVerFoto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Foto - " & stDigital.linkfoto
        Try
            PictureBox1.Load(stDigital.linkfoto)
        Catch ex As Exception
            erro_comum("Não foi possível carregar a foto.")
            Me.Dispose()
        End Try
    End Sub

    Private Sub cmdFechar_Click(sender As Object, e As EventArgs) Handles cmdFechar.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
