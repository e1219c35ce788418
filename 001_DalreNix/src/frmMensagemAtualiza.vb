' Shows an update message built from shared wc_mensagem_* values, and may set
' stUsuario.forcarversao to force an update before disposing itself.
Namespace DalreNix
Public Class frmMensagemAtualiza

    Private Sub frmMensagemAtualiza_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' An empty wc_mensagem_copia hides the link frame and the support button, so the confirmed
        ' path is then unreachable.
        If wc_mensagem_copia = "" Then
            fraLink.Visible = False
            cmdSuporte.Visible = False
        Else
            fraLink.Visible = True
            txtLink.Text = wc_mensagem_copia
            cmdSuporte.Visible = True
        End If

        ' Any other color value keeps the designer's background.
        Select Case wc_mensagem_cor

            Case "azul"
                Me.BackColor = Color.FromArgb(0, 103, 192)
            Case "vermelho"
                Me.BackColor = Color.FromArgb(192, 0, 0)
        End Select

        LabelControl1.Text = wc_mensagem_corpo
        LabelControl2.Text = wc_mensagem_titulo

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub

    Private Sub cmdSuporte_Click(sender As Object, e As EventArgs) Handles cmdSuporte.Click

        ' Resetting confirma before the dialog keeps an earlier true from passing as this answer.
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 10
        stUsuario.permitecancelar = True

        frmTecladoVirtual.ShowDialog()

        If stUsuario.confirma Then
            'forca atualizacao
            If forcar_versao() Then
                stUsuario.forcarversao = True
                Me.Dispose()
            End If
        End If

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        'forca atualizacao
        stUsuario.forcarversao = True
        Me.Dispose()
    End Sub

End Class
End Namespace
