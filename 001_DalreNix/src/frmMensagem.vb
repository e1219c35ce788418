' Fills a message dialog's title, body, background colour and optional copyable link from shared
' wc_mensagem_* values; its support button runs a virtual-keyboard confirmation and may set a
' forced-version flag before closing.
Namespace DalreNix
Public Class frmMensagem
    Private Sub frmMensagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' An empty copy text hides both the link frame and the support button, so the support path
        ' is offered only when there is text to copy.
        If wc_mensagem_copia = "" Then
            fraLink.Visible = False
            cmdSuporte.Visible = False
        Else
            fraLink.Visible = True
            txtLink.Text = wc_mensagem_copia
            cmdSuporte.Visible = True
        End If


        ' Any other colour value keeps the designer's background.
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
        ' Resetting confirma before the dialog stops a leftover true from an earlier use passing
        ' the check below.
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 10
        stUsuario.permitecancelar = True

        frmTecladoVirtual.ShowDialog()
        If Not stUsuario.confirma Then Exit Sub
        ' The form closes only when forcar_versao returns true; otherwise it stays open.
        If RotinasDados.forcar_versao() Then

            stUsuario.forcarversao = True
            Me.Dispose()


        End If
    End Sub
End Class
End Namespace
