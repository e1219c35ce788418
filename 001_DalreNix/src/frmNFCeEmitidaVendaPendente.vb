' Tells the operator that an NFC-e was issued but closing the sale failed, and returns the chosen
' follow-up through stNFCe.procedimento_falha: 1 for retry, 2 after the keyboard dialog confirms.
Imports DevExpress.XtraEditors

Namespace DalreNix
Public Class frmNFCeEmitidaVendaPendente
    Private Sub frmNFCeEmitidaVendaPendente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblChave.Text = stNFCe.chDfe
        ' Error counts up to 2 offer a retry; from 3 on, the support path is shown instead.
        If stNFCe.tentativas_erro_fechamento <= 2 Then
            cmdSuporte.Visible = False
            lbl1.Text = "A NFC-e foi emitida, porém houve um erro no fechamento da Venda"
            lbl2.Text = "Será feita nova tentativa. Clique em confirmar"
        Else
            cmdSuporte.Visible = True
            lbl1.Text = "Atenção! Entre em contato com o Suporte LordaNor"
            lbl2.Text = "Não feche essa tela"
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stNFCe.procedimento_falha = 1
        Me.Dispose()
    End Sub

    Private Sub cmdSuporte_Click(sender As Object, e As EventArgs) Handles cmdSuporte.Click
        ' Cleared first so that a cancelled dialog leaves this form open.
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 10
        stUsuario.permitecancelar = True
        frmTecladoVirtual.ShowDialog()
        ' Only a confirmed dialog sets 2 and closes the form.
        If stUsuario.confirma Then
            stNFCe.procedimento_falha = 2
            Me.Dispose()
        End If
    End Sub
End Class
End Namespace
