' Lists the cash sessions opened within a chosen date range and prints or previews the report for
' the one selected in the grid. On load both date pickers start at today and the status and user
' lookup tables are filled and bound; if that fails the form disposes itself. The filter button
' reruns the query into tbCaixa. Print and preview both read the selected row's codigo into
' stOperacoesCaixa.codigo before calling the report routine.
Imports System.Data.SqlClient
Namespace DalreNix
Public Class frmRelacaoCaixas
    Dim tbCaixaStatus As New DataTable
    Dim tbCaixa As New DataTable
    Dim tbUsuario As New DataTable

    Private Sub frmRelacaoCaixas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtInicio.DateTime = Today
        dtFinal.DateTime = Today

        ' A failed load closes the form before it can be used.
        If (Not (carregar_tabelas_locais())) Then Me.Dispose()
    End Sub
    Public Function carregar_tabelas_locais() As Boolean

        '//  limpa os datatables

        tbCaixaStatus.Rows.Clear()
        tbCaixa.Rows.Clear()
        tbUsuario.Rows.Clear()

        Try

            exibir_aguardando()

            tbCaixaStatus = carrega_cadastro_padrao("venda_caixastatus", "codigo", "")
            tbUsuario = carrega_cadastro_padrao("usuario", "codigo", "")

            fechar_aguardando()

            ' Either lookup table coming back empty counts as failure.
            If tb_Vazia(tbCaixaStatus) Or
                tb_Vazia(tbUsuario) Then

                Call erro_comum("Não foi possível carregar tabelas locais.")
                Return False

            End If

            ' The binding sources are attached only after both tables load successfully.
            VendacaixastatusBindingSource.DataSource = tbCaixaStatus
            UsuarioBindingSource.DataSource = tbUsuario

            Return True


        Catch ex As Exception

            fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False

        End Try

    End Function
    Public Function filtrar_caixas() As Boolean

        ' Clearing first makes each filter replace the previous results instead of appending to
        ' them.
        tbCaixa.Rows.Clear()
        Dim da As New SqlDataAdapter
        Dim cmd_Loja As New SqlCommand

        cmd_Loja.Connection = cnLoja
        cmd_Loja.CommandText = "select * from venda_caixa where dtabre>=@pinicio and dtabre<=@pfinal order by dtabre,hrabre"

        ' The Date type sends no time part, and both bounds are inclusive.
        cmd_Loja.Parameters.Add("pinicio", SqlDbType.Date)
        cmd_Loja.Parameters.Add("pfinal", SqlDbType.Date)

        cmd_Loja.Parameters.Item("pinicio").Value = dtInicio.DateTime
        cmd_Loja.Parameters.Item("pfinal").Value = dtFinal.DateTime

        Try
            da = New SqlDataAdapter(cmd_Loja)
            da.Fill(tbCaixa)

            VendacaixaBindingSource.DataSource = tbCaixa

            Return True

        Catch ex As Exception

            Call erro_comum(Err.Description)
            Return False

        End Try

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_caixas()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked


        If Not linha_valida(GridView1) Then Exit Sub
        If confirma("Imprimir", "Pode imprimir relatório deste caixa ?") Then

            ' wn_linhadev turns the grid's current row into an index into tbCaixa.
            stOperacoesCaixa.codigo = tbCaixa.Rows(wn_linhadev(GridView1))("codigo")
            impressao_caixa.impressao_relatorio_caixa(stOperacoesCaixa.codigo, False, True)

        End If

    End Sub

    Private Sub navVisualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVisualizar.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        ' Preview runs without confirmation and differs from printing only in the second argument.
        stOperacoesCaixa.codigo = tbCaixa.Rows(wn_linhadev(GridView1))("codigo")

        impressao_caixa.impressao_relatorio_caixa(stOperacoesCaixa.codigo, True, True)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
