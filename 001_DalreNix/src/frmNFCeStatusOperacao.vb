' Shows the NFC-e service status. Each button click initializes the ACBr session, consults status,
' and then shows the status reason in a label and the raw response in a text box.
Namespace DalreNix
Public Class frmNFCeStatusOperacao

    Private Sub frmNFCeStatusOperacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblMotivo.Text = ""
        txtCompleto.Text = ""

    End Sub

    Private Sub cmdVelmerex_Click(sender As Object, e As EventArgs) Handles cmdVelmerex.Click
        Dim st As String
        Dim mensagem1 As String, mensagem2 As String

        ' A failed initialization exits before any label changes and without calling finalize.
        If ACBr_Funcoes.ACBr_Inicializar("on", stNFCe.arquivoINI, True) = False Then
            Exit Sub
        End If

        st = ACBr_Funcoes.ACBr_ConsultarStatus(True)

        ' verificar se conseque retorna dados
        If st <> "XERRO" Then

            mensagem1 = RotinasNFCe.ObterValorChave(st, "Status", "XMotivo")
            mensagem2 = st

            lblMotivo.Text = mensagem1
            txtCompleto.Text = mensagem2

        Else

            lblMotivo.Text = "ERRO NA CONSULTA"

        End If

        ACBr_Funcoes.ACBr_Finalizar("on", stNFCe.exibirmensagens)

    End Sub

End Class
End Namespace
