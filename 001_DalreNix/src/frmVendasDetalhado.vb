Namespace DalreNix
Public Class frmVendasDetalhado
    ''' <summary>
    ''' Holds the period of the last successful date check in filtrar_vendas, not the current picker
    ''' values, so the print title reflects the dates the grid was filtered with.
    ''' </summary>
    Private wd_inicio As Date
    Private wd_final As Date
    Dim tbVendas As New DataTable
    Dim tbVendedores As New DataTable
    Dim tbEstacoes As New DataTable
    Dim tbRestricao As New DataTable
    ''' <summary>
    ''' wl_restricao keeps the flag read from the web parameters, while wl_restricaolocal is the
    ''' working copy that picks the query and can be cleared with F3 without touching wl_restricao.
    ''' </summary>
    Dim wl_restricao As Boolean
    Dim wl_restricaolocal As Boolean

    ''' <summary>
    ''' F3 opens the virtual keypad modally after setting the stUsuario fields it reads, and clears
    ''' the local restriction only when the keypad returns with confirma True; the next filter then
    ''' drops the tiposn=0 condition.
    ''' </summary>
    Private Sub frmVendasDetalhado_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F3
                stUsuario.confirma = False
                stUsuario.cod_tipo_maximo = 50
                stUsuario.permitecancelar = True
                frmTecladoVirtual.ShowDialog()
                If stUsuario.confirma = False Then
                    Exit Sub
                Else
                    wl_restricaolocal = False
                End If
        End Select
    End Sub

    Private Sub frmVendasDetalhado_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        SimpleButton5.Focus()
    End Sub

    ''' <summary>
    ''' Flags are reset and both pickers start at today; the web parameters load only if the local
    ''' tables loaded, and a failure in either step disposes the form.
    ''' </summary>
    Private Sub frmVendasDetalhado_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        wl_restricaolocal = False
        wl_restricao = False
        dtInicio.DateTime = Today
        dtFinal.DateTime = Today

        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            If carrega_dataset_WEB() = False Then
                Me.Dispose()
            End If
        End If

        ' The print link stays visible only when the store allows managerial printing.
        If stLoja.impressaogerencial = False Then
            navImprimir.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the salesperson binding and the station checklist from local queries, closing the wait
    ''' indicator on both the normal and the exception path; an empty result in either table is
    ''' reported and returns False.
    ''' </summary>
    Function carrega_dataset() As Boolean
        DsVenda.venda_cabec.Rows.Clear()
        tbVendedores.Rows.Clear()
        tbEstacoes.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            tbVendedores = RotinasDados.carrega_cadastro_padrao("vendedor", "codigo", "")
            tbEstacoes = RotinasDados.carrega_cadastro_query("select estacao from venda_caixa group by estacao")
            Rotinas.fechar_aguardando()
            If tb_Vazia(tbVendedores) Or tb_Vazia(tbEstacoes) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            vendedorBindingSource.DataSource = tbVendedores
            CheckedComboBoxEdit1.Properties.Items.Clear()

            ' The list was cleared above, so item i is the one just added, and every station
            ' starts checked, so the first filter covers all stations.
            For i As Integer = 0 To tbEstacoes.Rows.Count - 1
                Dim row = tbEstacoes.Rows(i)
                CheckedComboBoxEdit1.Properties.Items.Add(row("estacao"))
                CheckedComboBoxEdit1.Properties.Items(i).CheckState = CheckState.Checked
            Next i

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the restricao_consulta_loja parameter either through the local helper when
    ''' wc_tipoacesso is "D" or through the SOAP client pointed at wc_cnWeb; the client is closed on
    ''' success and aborted on failure, and any exception or empty table yields False.
    ''' </summary>
    Function carrega_dataset_WEB() As Boolean
        tbRestricao.Rows.Clear()
        Rotinas.exibir_aguardando()

        Dim wlOK As Boolean = True

        If wc_tipoacesso = "D" Then
            Try
                tbRestricao = web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "restricao_consulta_loja", "codigo", "")
            Catch ex As Exception
                wlOK = False
            End Try
        Else
            Dim cliwsnv As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                cliwsnv = New webLordaNor.ServiceNVSoapClient
                cliwsnv.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tbRestricao = cliwsnv.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "restricao_consulta_loja", "codigo", "")
                cliwsnv.Close()
            Catch ex As Exception
                If cliwsnv IsNot Nothing Then cliwsnv.Abort()
                wlOK = False
            End Try
        End If

        Rotinas.fechar_aguardando()

        If wlOK = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If tb_Vazia(tbRestricao) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        Else
            ' Only the first returned row is used, and its value seeds both the stored and the
            ' working restriction flag.
            wl_restricao = tbRestricao.Rows(0)("restricao_consulta_loja")
            wl_restricaolocal = wl_restricao
        End If

        Return True
    End Function

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        filtrar_vendas()
    End Sub

    ''' <summary>
    ''' Builds and runs the sales query for the checked stations and the chosen period, binding the
    ''' result to the grid.
    ''' </summary>
    Function filtrar_vendas() As Boolean
        Dim ws_where As String = where_estacoes()

        If ws_where = "" Then
            mensagem("Atenção!", "Selecione pelo menos uma ESTAÇÃO.")
            Return False
        End If

        wd_inicio = dtInicio.DateTime
        wd_final = dtFinal.DateTime

        ' The start date may not be older than today minus QtdDiasRelatorio; with 30, a start
        ' exactly 30 days back passes because the test is strict, while 31 days back is rejected;
        ' the final date is not checked.
        Dim dataVerifica As Date = Today.AddDays(-1 * stLoja.QtdDiasRelatorio)
        If wd_inicio < dataVerifica Then
            mensagem("Atenção!", "Data inicial do período abaixo do permitido.")
            Return False
        End If

        Dim myConn As New SqlClient.SqlCommand

        myConn.Connection = cnLoja
        ' The restricted form adds tiposn=0; both forms keep only cod_vendatipo up to 3 and
        ' cod_status 2, ordered by date and time.
        If wl_restricaolocal Then
            myConn.CommandText = "SELECT * FROM venda_cabec WHERE venda_cabec.tiposn=0 and (data >= @pinicio) AND (data <= @pfinal) and venda_cabec.cod_vendatipo<=3 and cod_status=2 " & ws_where & " ORDER BY data,hora"
        Else
            myConn.CommandText = "SELECT * FROM venda_cabec WHERE (data >= @pinicio) AND (data <= @pfinal) and venda_cabec.cod_vendatipo<=3 and cod_status=2 " & ws_where & " ORDER BY data,hora"
        End If

        myConn.Parameters.Add("pinicio", SqlDbType.Date)
        myConn.Parameters.Add("pfinal", SqlDbType.Date)
        myConn.Parameters("pinicio").Value = wd_inicio
        myConn.Parameters("pfinal").Value = wd_final

        ' Parameter names reuse the item index exactly as where_estacoes does, skipping unchecked
        ' items in both loops, so every @pestN placeholder gets a value; the two loops must stay
        ' in step.
        For i As Integer = 0 To CheckedComboBoxEdit1.Properties.Items.Count - 1
            If CheckedComboBoxEdit1.Properties.Items(i).CheckState = CheckState.Checked Then
                myConn.Parameters.AddWithValue("pest" & i, Trim(CStr(CheckedComboBoxEdit1.Properties.Items(i).Value)))
            End If
        Next i

        ' Fill appends rows, so the table is emptied first to avoid mixing in the previous result.
        tbVendas.Rows.Clear()
        Try
            Dim adapVendas As New SqlClient.SqlDataAdapter(myConn)
            adapVendas.Fill(tbVendas)
            VendacabecBindingSource.DataSource = tbVendas
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    Function where_estacoes() As String

        Dim ws_where As String = ""

        For i As Integer = 0 To CheckedComboBoxEdit1.Properties.Items.Count - 1

            Dim item = CheckedComboBoxEdit1.Properties.Items(i)

            If item.CheckState = CheckState.Checked Then

                If ws_where = "" Then
                    ws_where = "and (venda_cabec.cod_estacao=@pest" & i
                Else
                    ws_where = ws_where & " or venda_cabec.cod_estacao=@pest" & i
                End If

            End If

        Next i

        If ws_where <> "" Then
            ws_where = ws_where & ")"
        End If

        Return ws_where

    End Function

    ''' <summary>
    ''' Prints the current grid with a title built from the last filtered period.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Relatório de Vendas - " & Format(wd_inicio, "") & " até " & Format(wd_final, ""), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
