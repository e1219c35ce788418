' Each button stores one code (1, 2 or 0) in the shared stRecebimento.tiporecebimento field and
' then disposes the form, which leaves the choice there after the form closes.
Namespace DalreNix
Public Class frmTipoRecebimento

    Private Sub SimpleButton28_Click(sender As Object, e As EventArgs) Handles SimpleButton28.Click
        stRecebimento.tiporecebimento = 1
        Me.Dispose()
    End Sub

    Private Sub SimpleButton30_Click(sender As Object, e As EventArgs) Handles SimpleButton30.Click
        stRecebimento.tiporecebimento = 2
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Zero is stored explicitly, so a code left from an earlier pick is replaced.
        stRecebimento.tiporecebimento = 0
        Me.Dispose()
    End Sub

End Class
End Namespace
