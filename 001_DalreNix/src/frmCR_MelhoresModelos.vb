Namespace DalreNix
Public Class frmCR_MelhoresModelos

    Dim tbMarcas As New DataTable
    Dim tbMelhores As New DataTable
    Dim tbRestricao As New DataTable
    Dim wl_restricao As Boolean

    ' F3 lifts the Retaguarda's sales restriction after a supervisor password, as in frmCR_VendasVendedor.
    Private Sub frmCR_MelhoresModelos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F3 Then
            stUsuario.confirma = False
            stUsuario.cod_tipo_maximo = 50
            stUsuario.permitecancelar = True
            frmTecladoVirtual.ShowDialog()
            If stUsuario.confirma Then wl_restricao = False
        End If
    End Sub

    Private Sub frmCR_MelhoresModelos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        tbMarcas = carrega_cadastro_padrao("marca", "descricao", "")
        fechar_aguardando()

        If wl_ok = False OrElse tb_Vazia(tbRestricao) OrElse tbRestricao.Rows.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Me.Dispose()
            Exit Sub
        End If
        If tb_Vazia(tbMarcas) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Me.Dispose()
            Exit Sub
        End If
        wl_restricao = tbRestricao.Rows(0)("restricao_consulta_loja")
        MarcaBindingSource.DataSource = tbMarcas

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = Today
        RadioGroup1.EditValue = 2
        optOrdem.EditValue = 1
        optAgrupar.EditValue = 1
        chkRede.Checked = False
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        LookUpEdit1.Enabled = (RadioGroup1.EditValue = 1)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wn_marca As Integer = 0
        If RadioGroup1.EditValue = 1 Then
            If LookUpEdit1.EditValue Is Nothing OrElse IsDBNull(LookUpEdit1.EditValue) Then
                mensagem("Atenção!", "Informe a marca.")
                Exit Sub
            End If
            wn_marca = LookUpEdit1.EditValue
        End If
        If dtInicio.EditValue Is Nothing Or dtFinal.EditValue Is Nothing Then
            mensagem("Atenção!", "Informe o período.")
            Exit Sub
        End If
        If dtFinal.DateTime < dtInicio.DateTime Then
            mensagem("Atenção!", "Data final menor que a data inicial.")
            Exit Sub
        End If

        ' Top 50 by quantity (1) or value (2); per model or per model and colour; this store's
        ' sales or the whole network's. Stock is always this store's.
        Dim wd_inicio As Date = dtInicio.DateTime.Date
        Dim wd_final As Date = dtFinal.DateTime.Date
        Dim wn_ordem As Integer = optOrdem.EditValue
        Dim wl_cor As Boolean = (optAgrupar.EditValue = 2)
        Dim wl_rede As Boolean = chkRede.Checked
        Dim wl_ok As Boolean = True
        exibir_aguardando()
        Try
            If wc_tipoacesso = "D" Then
                If wl_cor And wl_rede Then
                    tbMelhores = WebServiceLocal.dsCR_melhores_modelos_DetalharCorRede(wn_wregcliente, wn_marca, wd_inicio, wd_final, stLoja.codigo, wn_ordem, wl_restricao)
                ElseIf wl_cor Then
                    tbMelhores = WebServiceLocal.dsCR_melhores_modelos_DetalharCor(wn_wregcliente, wn_marca, wd_inicio, wd_final, stLoja.codigo, wn_ordem, wl_restricao)
                ElseIf wl_rede Then
                    tbMelhores = WebServiceLocal.dsCR_melhores_modelos_AgruparCorRede(wn_wregcliente, wn_marca, wd_inicio, wd_final, stLoja.codigo, wn_ordem, wl_restricao)
                Else
                    tbMelhores = WebServiceLocal.dsCR_melhores_modelos_AgruparCor(wn_wregcliente, wn_marca, wd_inicio, wd_final, stLoja.codigo, wn_ordem, wl_restricao)
                End If
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    If wl_cor And wl_rede Then
                        tbMelhores = ws.dsCR_melhores_modelos_DetalharCorRede(wn_wregcliente, wn_marca, wd_inicio, wd_final, stLoja.codigo, wn_ordem, wl_restricao)
                    ElseIf wl_cor Then
                        tbMelhores = ws.dsCR_melhores_modelos_DetalharCor(wn_wregcliente, wn_marca, wd_inicio, wd_final, stLoja.codigo, wn_ordem, wl_restricao)
                    ElseIf wl_rede Then
                        tbMelhores = ws.dsCR_melhores_modelos_AgruparCorRede(wn_wregcliente, wn_marca, wd_inicio, wd_final, stLoja.codigo, wn_ordem, wl_restricao)
                    Else
                        tbMelhores = ws.dsCR_melhores_modelos_AgruparCor(wn_wregcliente, wn_marca, wd_inicio, wd_final, stLoja.codigo, wn_ordem, wl_restricao)
                    End If
                Finally
                    ws.Abort()
                End Try
            End If
        Catch ex As Exception
            wl_ok = False
        End Try
        fechar_aguardando()

        If wl_ok = False OrElse tb_Vazia(tbMelhores) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        GridView1.Columns("cor_aux").Visible = wl_cor
        GridControl1.DataSource = tbMelhores
    End Sub

    Private Sub navEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        With tbMelhores.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
        End With
        If stLoja.estoquetransferencia Then
            frmTransferenciaEstoque.ShowDialog()
        Else
            frmEstoque.ShowDialog()
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Melhores Modelos - " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
