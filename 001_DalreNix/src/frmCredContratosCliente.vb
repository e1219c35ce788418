Namespace DalreNix
Public Class frmCredContratosCliente

    Dim dsTabelas As New DataSet
    Dim tbParcelas As New DataTable

    ' Contracts of the customer chosen in frmClientesCrediario (stCliente.codigo and nome).
    Private Sub frmCredContratosCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblCliente.Text = stCliente.nome

        Dim wl_ok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                dsTabelas = WebServiceLocal.frmCredCarregaContratosCliente(wn_wregcliente, stCliente.codigo)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dsTabelas = ws.frmCredCarregaContratosCliente(wn_wregcliente, stCliente.codigo)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()

        ' A failed load comes back as a DataSet without tables.
        If wl_ok = False OrElse dsTabelas.Tables.Count = 0 Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Me.Dispose()
            Exit Sub
        End If

        Dim tbContratos As DataTable = dsTabelas.Tables("cred_contrato")
        tbContratos.Columns.Add("plano_descricao", GetType(String))
        tbContratos.Columns.Add("status_descricao", GetType(String))
        tbContratos.Columns.Add("loja_descricao", GetType(String))
        For Each dr As DataRow In tbContratos.Rows
            dr("plano_descricao") = descricao(dsTabelas.Tables("cred_planos"), "descricao", dr("codplano"))
            dr("status_descricao") = descricao(dsTabelas.Tables("cred_status"), "descricao", dr("codstatus"))
            dr("loja_descricao") = descricao(dsTabelas.Tables("loja"), "fantasia", dr("codloja"))
        Next
        tbContratos.AcceptChanges()

        ' Open instalments (contracts up to status 2) and settled ones (status 3 on) in one list.
        tbParcelas = dsTabelas.Tables("cred_parcelaaberto").Copy()
        tbParcelas.Merge(dsTabelas.Tables("cred_parcelaliquidado"), False, MissingSchemaAction.Add)
        tbParcelas.Columns.Add("status_descricao", GetType(String))
        atualizar_valores_parcelas()

        GridControl1.DataSource = tbContratos
        GridControl2.DataSource = Nothing
        If tbContratos.Rows.Count = 0 Then
            mensagem("Atenção!", "Cliente sem contratos de crediário.")
        End If
    End Sub

    Private Function descricao(tb As DataTable, wc_campo As String, wo_codigo As Object) As String
        If IsDBNull(wo_codigo) Then Return ""
        Return find_dataset(tb, "codigo", wc_campo, wo_codigo)
    End Function

    ' Days overdue and corrected value up to the server's today, as in frmCredReceberParcela.
    Private Sub atualizar_valores_parcelas()
        Dim wd_hoje As Date = data_sem_hora(dsTabelas.Tables("datahoje").Rows(0)("hoje"))
        Dim wn_multa As Single = 0
        Dim wn_diasmulta As Integer = 0
        Dim wn_inicioconta As Integer = 0
        If dsTabelas.Tables("cred_parametros").Rows.Count <> 0 Then
            With dsTabelas.Tables("cred_parametros").Rows(0)
                wn_multa = .Item("vlmulta")
                wn_diasmulta = .Item("vldiasmulta")
                wn_inicioconta = .Item("vliniciocontagem")
            End With
        End If

        For Each dr As DataRow In tbParcelas.Rows
            dr("status_descricao") = descricao(dsTabelas.Tables("cred_statusparcela"), "descricao", dr("codstatus"))
            If dr("codstatus") = 1 Then
                Dim wn_atraso As Integer = DateDiff(DateInterval.Day, dr("dtvencimento"), wd_hoje)
                If wn_atraso < 0 Then wn_atraso = 0
                dr("diasatraso") = wn_atraso
                If Not IsDBNull(dr("valorprotesto")) AndAlso dr("valorprotesto") <> 0 Then
                    dr("valorcorrigido") = dr("valorprotesto")
                Else
                    dr("valorcorrigido") = cred_rotinas.calcula_juros_parcela(dr("codstatus"), wn_atraso, dr("valor"), wn_multa, wn_diasmulta, wn_inicioconta, dr("liberamulta"), dr("liberajuros"), dsTabelas.Tables("cred_faixajuros"))
                End If
            Else
                dr("diasatraso") = 0
                dr("valorcorrigido") = 0
            End If
        Next
        tbParcelas.AcceptChanges()
    End Sub

    Private Sub navParcelas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navParcelas.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        Dim dr As DataRow = dsTabelas.Tables("cred_contrato").Rows(wn_linhadev(GridView1))
        Dim dv As New DataView(tbParcelas)
        dv.RowFilter = "codcontrato=" & dr("codigo")
        dv.Sort = "nparcela"
        GroupControl2.Text = "Parcelas do Contrato " & dr("ncontrato").ToString
        GridControl2.DataSource = dv.ToTable()
    End Sub

    ' For an agreement (tipoacordo 1), the instalments of the old contracts it replaced.
    Private Sub navAcordo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAcordo.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        Dim dr As DataRow = dsTabelas.Tables("cred_contrato").Rows(wn_linhadev(GridView1))
        If IsDBNull(dr("tipoacordo")) OrElse dr("tipoacordo") <> 1 Then
            mensagem("Atenção!", "O contrato selecionado não é um acordo.")
            Exit Sub
        End If

        Dim tbAcordo As New DataTable
        Dim wl_ok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbAcordo = WebServiceLocal.frmCredContratosDoAcordo(wn_wregcliente, dr("codigo"))
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbAcordo = ws.frmCredContratosDoAcordo(wn_wregcliente, dr("codigo"))
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()

        If wl_ok = False OrElse tb_Vazia(tbAcordo) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        GroupControl2.Text = "Parcelas incluídas no Acordo " & dr("ncontrato").ToString
        GridControl2.DataSource = tbAcordo
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Contratos do Cliente: " & stCliente.nome, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
