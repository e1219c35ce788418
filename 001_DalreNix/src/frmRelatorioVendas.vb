Namespace DalreNix
Public Class frmRelatorioVendas

    Dim tbGrupos As New DataTable
    Dim tbRestricao As New DataTable
    Dim dsVendas As New DataSet
    Dim wl_restricao As Boolean

    ' F3 lifts the Retaguarda's sales restriction after a supervisor password, as in frmCR_VendasVendedor.
    Private Sub frmRelatorioVendas_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F3 Then
            stUsuario.confirma = False
            stUsuario.cod_tipo_maximo = 50
            stUsuario.permitecancelar = True
            frmTecladoVirtual.ShowDialog()
            If stUsuario.confirma Then wl_restricao = False
        End If
    End Sub

    Private Sub frmRelatorioVendas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wl_ok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbRestricao = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "restricao_consulta_loja", "codigo", "")
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbRestricao = ws.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "restricao_consulta_loja", "codigo", "")
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        tbGrupos = carrega_cadastro_padrao("grupo", "descricao", "")
        Dim tbPagtoGrupo As DataTable = carrega_cadastro_padrao("venda_pagtogrupo", "codigo", "")
        fechar_aguardando()

        If wl_ok = False OrElse tb_Vazia(tbRestricao) OrElse tbRestricao.Rows.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Me.Dispose()
            Exit Sub
        End If
        If tb_Vazia(tbGrupos) Or tb_Vazia(tbPagtoGrupo) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Me.Dispose()
            Exit Sub
        End If
        wl_restricao = tbRestricao.Rows(0)("restricao_consulta_loja")
        GrupoBindingSource.DataSource = tbGrupos

        ' pgrupo1..6 are each seller's share of sales per payment group (venda_pagtogrupo codes 1 to 6).
        For wn_grupo As Integer = 1 To 6
            Dim wc_grupo As String = find_dataset(tbPagtoGrupo, "codigo", "descricao", wn_grupo)
            GridView1.Columns("pgrupo" & wn_grupo).Visible = (wc_grupo <> "")
            GridView1.Columns("pgrupo" & wn_grupo).Caption = "% " & wc_grupo
        Next

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = Today
        RadioGroup1.EditValue = 2
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        LookUpEdit1.Enabled = (RadioGroup1.EditValue = 1)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wn_grupo As Integer = 0
        If RadioGroup1.EditValue = 1 Then
            If LookUpEdit1.EditValue Is Nothing OrElse IsDBNull(LookUpEdit1.EditValue) Then
                mensagem("Atenção!", "Informe o grupo.")
                Exit Sub
            End If
            wn_grupo = LookUpEdit1.EditValue
        End If
        If dtInicio.EditValue Is Nothing Or dtFinal.EditValue Is Nothing Then
            mensagem("Atenção!", "Informe o período.")
            Exit Sub
        End If
        If dtFinal.DateTime < dtInicio.DateTime Then
            mensagem("Atenção!", "Data final menor que a data inicial.")
            Exit Sub
        End If

        Dim wl_ok As Boolean = True
        exibir_aguardando()
        Try
            If wc_tipoacesso = "D" Then
                dsVendas = WebServiceLocal.dsComissoesPremiosSN_Grupo(wn_wregcliente, dtInicio.DateTime.Date, dtFinal.DateTime.Date, stLoja.codigo, wl_restricao, wn_grupo)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dsVendas = ws.dsComissoesPremiosSN_Grupo(wn_wregcliente, dtInicio.DateTime.Date, dtFinal.DateTime.Date, stLoja.codigo, wl_restricao, wn_grupo)
                Finally
                    ws.Abort()
                End Try
            End If
        Catch ex As Exception
            wl_ok = False
        End Try
        fechar_aguardando()

        If wl_ok = False OrElse dsVendas.Tables.Contains("consulta") = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        If dsVendas.Tables("periodoliberado").Rows(0)("liberado") = False Then
            mensagem("Atenção!", "Período de consulta não autorizado pela Retaguarda.")
            Exit Sub
        End If

        ' Per seller: ticket = value / sales, pieces per sale, average price = value / pieces.
        Dim tbConsulta As DataTable = dsVendas.Tables("consulta")
        tbConsulta.Columns.Add("vendedor_descricao", GetType(String))
        tbConsulta.Columns.Add("ticket", GetType(Double))
        tbConsulta.Columns.Add("pa", GetType(Double))
        tbConsulta.Columns.Add("precomedio", GetType(Double))
        For Each dr As DataRow In tbConsulta.Rows
            dr("vendedor_descricao") = find_dataset(dsVendas.Tables("vendedores"), "codigo", "descricao", dr("cod_vendedor"))
            dr("ticket") = If(dr("qtde_vendas") = 0, 0, dr("valor_total") / dr("qtde_vendas"))
            dr("pa") = If(dr("qtde_vendas") = 0, 0, dr("qtde_total") / dr("qtde_vendas"))
            dr("precomedio") = If(dr("qtde_total") = 0, 0, dr("valor_total") / dr("qtde_total"))
        Next
        tbConsulta.AcceptChanges()
        GridControl1.DataSource = tbConsulta

        ' Share of each product group in the store's sales.
        Dim tbVendaGrupo As DataTable = dsVendas.Tables("vendagrupo")
        Dim wn_total As Double = 0
        For Each dr As DataRow In tbVendaGrupo.Rows
            wn_total += dr("valor_total")
        Next
        For Each dr As DataRow In tbVendaGrupo.Rows
            dr("pgrupo") = If(wn_total = 0, 0, Math.Round(dr("valor_total") * 100 / wn_total, 2))
        Next
        tbVendaGrupo.AcceptChanges()
        GridControl2.DataSource = tbVendaGrupo
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Vendas Acumuladas - " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
