' Lets the user edit each store's last NFC-e number and series in a grid, then saves every row in
' one SQL transaction. On load, missing CNPJ rows are added to nfce_controle first, then the table
' is loaded into tbControle and bound to the grid. If either step fails, the form is disposed.
Imports DevExpress.XtraEditors
Namespace DalreNix
Public Class frmNFCeNumeracao

    Dim tbControle As New DataTable

    Private Sub frmNFCeNumeracao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not AtualizarVersaoNFCe.incluir_cnpjs_faltantes_nfcecontrole() Then
            Me.Dispose()
            Exit Sub
        End If

        If Not carregar_tabelas_locais() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carregar_tabelas_locais() As Boolean
        tbControle.Rows.Clear()

        Try
            exibir_aguardando()
            ' tbControle is replaced by the returned table, so the earlier Clear only empties the
            ' previous instance.
            tbControle = carrega_cadastro_padrao("nfce_controle", "codigo", "")
            fechar_aguardando()

            ' An empty result counts as a failure, since there would be no rows to edit.
            If tb_Vazia(tbControle) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            NfcecontroleBindingSource.DataSource = tbControle
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' EndEdit and PostEditor push any pending cell edit into tbControle before the rows are
        ' read for saving.
        NfcecontroleBindingSource.EndEdit()
        GridView1.PostEditor()

        If Not confirma("Salvar", "Deseja salvar alterações ?") Then
            Exit Sub
        End If


        Dim transacao As Boolean = False

        Dim cmd As New SqlClient.SqlCommand
        Dim origem As SqlClient.SqlTransaction

        cmd.Connection = cnLoja
        ' Every row is written back, changed or not, matched by codigo.
        cmd.CommandText = "update nfce_controle set ultimanota=@pultimanota,serie=@pserie where codigo=@pcodigo"

        cmd.Parameters.Add("pultimanota", SqlDbType.Int)
        cmd.Parameters.Add("pserie", SqlDbType.Int)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        Try
            abrir_cnSQL(cnLoja)

            ' The transaction is opened in its own Try, so a connection failure exits before any
            ' update runs.
            origem = cnLoja.BeginTransaction
            cmd.Transaction = origem

        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(ex.Message)
            Exit Sub
        End Try

        Try
            For i As Integer = 0 To tbControle.Rows.Count - 1 Step 1
                With tbControle.Rows(i)
                    cmd.Parameters.Item("pultimanota").Value = .Item("ultimanota")
                    cmd.Parameters.Item("pserie").Value = .Item("serie")
                    cmd.Parameters.Item("pcodigo").Value = .Item("codigo")
                    cmd.ExecuteNonQuery()
                End With
            Next

            ' There is one commit after all rows, so a single failed update rolls back every row.
            origem.Commit()
            fechar_cn(cnLoja)

            mensagem("Atenção!", "Atualizações efetuadas com sucesso.")
            ' The form closes only after a successful save.
            Me.Dispose()

        Catch ex As Exception
            origem.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
