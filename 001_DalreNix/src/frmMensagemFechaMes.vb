' Month-close confirmation dialog with its window close button disabled, so it must be dismissed
' by confirming. Confirming checks the local date against the server and runs
' apagar_antigos_reindexar only when the date is valid. Every other result shows a warning.
Namespace DalreNix
Public Class frmMensagemFechaMes

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    '********* evite que o usuário apenas feche a janela pelo x ******************
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' OR keeps the base class styles and only adds the no-close flag.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub cmdConfirma_Click(sender As System.Object, e As EventArgs) Handles cmdConfirma.Click
        Dim resultado_data As Integer

        resultado_data = RotinasComunicacao.validar_data_servidor()
        Select Case resultado_data
            Case vbRmtValidarData.iDivergente
                Rotinas.mensagem("Atenção!", "A data do seu computador está diferente da data do Servidor Retaguarda. Acerte a data do seu computador antes de fechar o mês.")
            ' No message here; success is reported below only if cleanup returns True.
            Case vbRmtValidarData.iValido
            Case vbRmtValidarData.iErro
                Rotinas.mensagem("Atenção!", "Não foi possível validar a data com o Servidor. Por favor tente mais tarde.")
            Case vbRmtValidarData.iOffline
                Rotinas.mensagem("Atenção!", "Não foi possível acessar o Servidor. Verifique sua conexão com a internet e tente mais tarde.")
        End Select

        ' Only iValido deletes orders; any other value, including unlisted ones, skips cleanup.
        If resultado_data = vbRmtValidarData.iValido Then
            ' Set to the local date, which the server check has just accepted.
            wd_data_do_servidor = Today

            If apagar_antigos_reindexar() Then
                mensagem("Atenção!", "Operação realizada com sucesso.")
            End If
        End If

        ' Runs on every path, so a failed check closes the dialog without cleanup.
        Me.Dispose()
    End Sub
End Class
End Namespace
