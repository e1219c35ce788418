Namespace DalreNix
Public Class frmLogComunicacao

    Dim tbLog As New DataTable

    Private Sub frmLogComunicacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Newest entries first; the table is written by RotinasComunicacao.gravar_log.
        tbLog = carrega_cadastro_padrao("log_transmissao", "codigo desc", "")
        If tb_Vazia(tbLog) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Me.Dispose()
            Exit Sub
        End If
        GridControl1.DataSource = tbLog
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Log de Comunicação", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
