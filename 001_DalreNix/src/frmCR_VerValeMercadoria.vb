Namespace DalreNix
Public Class frmCR_VerValeMercadoria

    Dim ds As New DataSet
    Dim tbVales As New DataTable

    Private Sub frmCR_VerValeMercadoria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The store's employees come with the VM deduction setup, as in frmEfetivarValeMercadoria.
        Dim wl_ok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                ds = WebServiceLocal.dsFuncionario_Verba(wn_wregcliente, stLoja.codigo, "VM")
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    ds = ws.dsFuncionario_Verba(wn_wregcliente, stLoja.codigo, "VM")
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()

        If wl_ok = False OrElse ds.Tables.Contains("func_cadastro") = False OrElse tb_Vazia(ds.Tables("func_cadastro")) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Me.Dispose()
            Exit Sub
        End If
        FuncionarioBindingSource.DataSource = ds.Tables("func_cadastro")

        optData.EditValue = 1
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today.AddMonths(6))
    End Sub

    ' An employee of another store, added to the list as frmDespesaFuncionario does.
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        stFuncionario.confirma = False
        frmBuscaFuncionarioRede.ShowDialog()
        If Not stFuncionario.confirma Then Exit Sub

        Dim tbFunc As DataTable = ds.Tables("func_cadastro")
        If tbFunc.Select("codigo=" & stFuncionario.codigo).Length = 0 Then
            Dim dr As DataRow = tbFunc.NewRow()
            dr("codigo") = stFuncionario.codigo
            dr("nome") = stFuncionario.nome
            dr("descricao") = stFuncionario.descricao
            tbFunc.Rows.Add(dr)
            tbFunc.AcceptChanges()
        End If
        cmbFuncionario.EditValue = stFuncionario.codigo
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If cmbFuncionario.EditValue Is Nothing OrElse IsDBNull(cmbFuncionario.EditValue) Then
            mensagem("Atenção!", "Informe o funcionário.")
            Exit Sub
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
        If wc_tipoacesso = "D" Then
            Try
                tbVales = WebServiceLocal.frmCarregaPDFuncionario(wn_wregcliente, cmbFuncionario.EditValue, dtInicio.DateTime, dtFinal.DateTime, optData.EditValue)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbVales = ws.frmCarregaPDFuncionario(wn_wregcliente, cmbFuncionario.EditValue, dtInicio.DateTime, dtFinal.DateTime, optData.EditValue)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()

        If wl_ok = False OrElse tb_Vazia(tbVales) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        GridControl1.DataSource = tbVales
        If tbVales.Rows.Count = 0 Then mensagem("Atenção!", "Nenhum Vale Mercadoria no período.")
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Vale Mercadoria - " & cmbFuncionario.Text & " - " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
