' Lets the user pick a sales station and a date and passes them to the station cash report in
' impressao_caixa. The station list is loaded from venda_caixa when the form opens, and both
' report buttons refuse to run until a station is selected.
Namespace DalreNix
Public Class frmRelacaoCaixasEstacao
    Dim tbEstacaoes As New DataTable
    Private Sub frmRelacaoCaixasEstacao_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtInicio.DateTime = Today
        ' With no stations there is nothing to report on, so the form disposes itself when loading
        ' fails or returns no rows.
        If carregar_tabelas_locais() <> True Then Me.Dispose()
    End Sub
    Function carregar_tabelas_locais() As Boolean
        tbEstacaoes.Rows.Clear()
        Try
            exibir_aguardando()

            ' Grouping by estacao yields one row per distinct station.
            tbEstacaoes = carrega_cadastro_query("select estacao from venda_caixa group by estacao")

            fechar_aguardando()

            If tb_Vazia(tbEstacaoes) = True Then

                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            EstacoesBindingSource.DataSource = tbEstacaoes

            Return True

        Catch ex As Exception

            ' The wait indicator is closed here too, since the query may throw while it is still
            ' shown.
            fechar_aguardando()
            erro_comum(ex.Message)

            Return False
        End Try

    End Function
    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click
        If LookUpEdit1.ItemIndex < 0 Then

            mensagem("Atenção!", "Selecione a estação.")
            LookUpEdit1.Focus()

            Exit Sub

        End If
        If confirma("Imprimir", "Pode imprimir relatório desta estação ?") = True Then

            impressao_caixa.impressao_relatorio_caixa_estacao(CStr(LookUpEdit1.EditValue), dtInicio.DateTime, False, True)

        End If
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If LookUpEdit1.ItemIndex < 0 Then

            mensagem("Atenção!", "Selecione a estação.")
            LookUpEdit1.Focus()

            Exit Sub

        End If
        ' Same call as the confirmed print, but with no prompt and True as the third argument.
        impressao_caixa.impressao_relatorio_caixa_estacao(CStr(LookUpEdit1.EditValue), dtInicio.DateTime, True, True)

    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
