' Confirm handler that checks the local date with the server, shows a message for each failure
' result, and runs Rotinas.apagar_antigos_reindexar only when the check returns iValido.
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraWaitForm

Namespace DalreNix
Public Class frmLimpezaPedidos


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim iRet As Integer = RotinasComunicacao.validar_data_servidor()
        ' Results other than these three cases, iValido among them, show no message here.
        Select Case iRet
            Case vbRmtValidarData.iDivergente
                Rotinas.mensagem("Atenção!", "A data do seu computador está diferente da data do Servidor Retaguarda. Acerte a data do seu computador antes de fechar o mês.")
            Case vbRmtValidarData.iErro
                Rotinas.mensagem("Atenção!", "Não foi possível validar a data com o Servidor. Por favor tente mais tarde.")
            Case vbRmtValidarData.iOffline
                Rotinas.mensagem("Atenção!", "Não foi possível acessar o Servidor. Verifique sua conexão com a internet e tente mais tarde.")
        End Select

        If iRet = vbRmtValidarData.iValido Then

            ' The local date is stored as the server date only after the server check passed.
            wd_data_do_servidor = Today
            If Rotinas.apagar_antigos_reindexar() Then
                Rotinas.mensagem("Atenção!", "Operação realizada com sucesso.")
            End If

        End If

        ' Disposed on every path, success or failure.
        Me.Dispose()

    End Sub

End Class
End Namespace
