Namespace DalreNix
Public Class frmBackup

    Private Sub frmBackup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtPasta.Text = "C:\LordaNorBackup"
    End Sub

    Private Sub txtPasta_EditValueChanged(sender As Object, e As EventArgs) Handles txtPasta.EditValueChanged
        lblArquivo.Text = nome_arquivo()
    End Sub

    ' One file per minute: dalrenix_yyyyMMdd_HHmm.bak in the chosen folder.
    Private Function nome_arquivo() As String
        Return Trim(txtPasta.Text).TrimEnd("\"c) & "\dalrenix_" & Format(Now, "yyyyMMdd_HHmm") & ".bak"
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Trim(txtPasta.Text) = "" Then
            mensagem("Atenção!", "Informe a pasta do Backup.")
            txtPasta.Focus()
            Exit Sub
        End If
        If confirma("Backup", "Confirma o Backup do Banco de Dados ?") = False Then Exit Sub

        Dim wc_arquivo As String = nome_arquivo()
        ' The backup is written by the SQL Server, which runs on this computer (the Servidor).
        Try
            IO.Directory.CreateDirectory(Trim(txtPasta.Text))
        Catch ex As Exception
        End Try

        ' sp_LordaNorBackupLoja is created with the local database (criar_banco_loja step 46).
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cnLoja
        cmd.CommandTimeout = 30 * 60
        cmd.CommandText = "exec sp_LordaNorBackupLoja @pnomearquivo"
        cmd.Parameters.Add("pnomearquivo", SqlDbType.VarChar)
        cmd.Parameters("pnomearquivo").Value = wc_arquivo

        exibir_aguardando()
        Try
            abrir_cnSQL(cnLoja)
            cmd.ExecuteNonQuery()
            fechar_cn(cnLoja)
            fechar_aguardando()
        Catch ex As Exception
            fechar_cn(cnLoja)
            fechar_aguardando()
            erro_comum("Não foi possível efetuar o Backup." & vbNewLine & ex.Message)
            Exit Sub
        End Try

        mensagem("Backup", "Backup efetuado com sucesso." & vbNewLine & wc_arquivo)
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
