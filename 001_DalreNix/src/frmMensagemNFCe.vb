' Shows the stNFCe.textoform message and lets a user confirm it. The confirm button opens
' frmTecladoVirtual as a modal dialog, then reads the stUsuario fields it left to decide whether
' to set the stNFCe confirmation flags and close.
Namespace DalreNix
Public Class frmMensagemNFCe
    Private Sub frmMensagemNFCe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmdVelmerex.Visible = True
        lblTexto.Text = stNFCe.textoform
    End Sub

    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles SimpleButton22.Click
        ' Closes without setting either stNFCe flag.
        Me.Dispose()
    End Sub

    Private Sub cmdVelmerex_Click(sender As Object, e As EventArgs) Handles cmdVelmerex.Click
        ' Reset first so a leftover True from an earlier login cannot pass the check below.
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 70
        stUsuario.permitecancelar = True
        ' ShowDialog blocks, so confirma and descricao are read only after the keyboard form
        ' closes.
        frmTecladoVirtual.ShowDialog()

        If stUsuario.confirma Then
            ' Only VELMEREX or ADM PROVISÓRIO may confirm; any other login leaves both stNFCe flags
            ' unchanged.
            If stUsuario.descricao <> "VELMEREX" And stUsuario.descricao <> "ADM PROVISÓRIO" Then
                mensagem("Atenção!", "Opção disponível apenas para o usuário VELMEREX.")
                Exit Sub
            End If

            stNFCe.confirmatextoform = True
            stNFCe.loginvelmerexpendencias = True
            Me.Dispose()
        End If
    End Sub
End Class
End Namespace
