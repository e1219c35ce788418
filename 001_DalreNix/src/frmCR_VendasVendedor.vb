' Shows a store's sales per salesperson against their goals, as a chart and an optional grid, for
' a chosen month or for a short rolling window. Loading the form first reads the store's
' query-restriction flag, and the form is disposed if that fails. The filter button then loads
' store goals, salesperson goals and sales, and merges them into the grafico_loja table through
' popular_grafico and devolver_meta_vendedor. Every data call goes to the local service when
' wc_tipoacesso is "D", and otherwise to the SOAP client at wc_cnWeb. The restriction flag set at
' load is what later sales queries send, unless F3 clears it.
Imports DevExpress.XtraNavBar

Namespace DalreNix
Public Class frmCR_VendasVendedor

    ''' <summary>
    ''' Filled by filtrar_mes_ano on each query and read by popular_grafico; the two goal tables are
    ''' read by devolver_meta_vendedor.
    ''' </summary>
    Dim tbLoja_resumo As New DataTable
    Dim tbVendas_vendedor As New DataTable
    Dim tbMetas_loja As New DataTable
    Dim tbMetas_vendedor As New DataTable

    Dim tbRestricao As New DataTable
    ''' <summary>
    ''' wl_restricao keeps the server's value; wl_restricaolocal is the copy passed to the sales
    ''' query, and F3 can turn it off for the rest of the form's life.
    ''' </summary>
    Dim wl_restricao As Boolean
    Dim wl_restricaolocal As Boolean

    Private Sub frmCR_VendasVendedor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.F3

                ' Resetting confirma first means that closing the keyboard without confirming
                ' leaves the restriction in place.
                stUsuario.confirma = False
                stUsuario.cod_tipo_maximo = 50
                stUsuario.permitecancelar = True
                frmTecladoVirtual.ShowDialog()

                If stUsuario.confirma = False Then Exit Sub

                ' Takes effect on the next query only; the chart already shown is not reloaded.
                wl_restricaolocal = False

        End Select

    End Sub

    Private Sub frmCR_VendasVendedor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        wl_restricao = False

        If carrega_dataset_WEB() = False Then
            Me.Dispose()
        Else

            GridControl1.Visible = False
            navLista.Caption = "Visualizar Lista"

            Me.DsCR.vendas_vendedor.Rows.Clear()

            cmbAno.Properties.Items.Clear()
            ' Fills the year list with the current year and the six before it, zero-padded to four
            ' digits to match the "yyyy" parse in filtrar_mes_ano.
            For I As Integer = 0 To 6
                cmbAno.Properties.Items.Add(Strzeron(Today.AddYears(I * -1).Year, 4))
            Next
            cmbMes.EditValue = Strzeron(Today.Month, 2)
            cmbAno.EditValue = Strzeron(Today.Year, 4)

            Me.DsCR.grafico_loja.Rows.Clear()

            If stLoja.impressaogerencial = False Then navImprimirGrafico.Visible = False

        End If

        ' Below 30 days the store uses a rolling window instead of the calendar month; for
        ' example, 7 shows "Últimos 7 dias" and filtrar_mes_ano then queries from seven days ago
        ' up to today.
        If stLoja.QtdDiasRelatorio < 30 Then

            If stLoja.QtdDiasRelatorio = 1 Then
                lblDias.Text = "Um dia"
            Else
                lblDias.Text = "Últimos " + Format(stLoja.QtdDiasRelatorio, "n0") + " dias"
            End If

            fraDias.Visible = True
        Else
            fraDias.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Loads the restriction flag and returns False after an error message if the call throws or
    ''' returns no rows, so the caller can close the form. The waiting indicator is closed before
    ''' either message.
    ''' </summary>
    Public Function carrega_dataset_WEB() As Boolean

        tbRestricao.Rows.Clear()

        exibir_aguardando()

        Dim wl_erro As Boolean = False

        If wc_tipoacesso = "D" Then

            Try
                tbRestricao = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "restricao_consulta_loja", "codigo", "")
            Catch ex As Exception
                wl_erro = True
            End Try

        Else

            Try

                Using mtz As New webLordaNor.ServiceNVSoapClient
                mtz.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                tbRestricao = mtz.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "restricao_consulta_loja", "codigo", "")
                End Using

            Catch ex As Exception
                wl_erro = True
            End Try

        End If

        fechar_aguardando()

        If wl_erro = True Then erro_comum("Não foi possível acessar o banco de dados.") : Return False
        If tb_Vazia(tbRestricao) = True Then erro_comum("Não foi possível acessar o banco de dados.") : Return False

        ' Only the first row is read, and it sets both the server flag and the working copy.
        wl_restricao = tbRestricao.Rows(0)("restricao_consulta_loja")
        wl_restricaolocal = wl_restricao

        Return True

    End Function

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        ' The third chart series is shown only when the selected month and year are the current
        ' ones.
        If Today.Month = Val(cmbMes.EditValue) And
            Today.Year = Val(cmbAno.EditValue) Then
            ChartControl2.Series(2).Visible = True
        Else
            ChartControl2.Series(2).Visible = False
        End If

        filtrar_mes_ano()

    End Sub

    Public Function filtrar_mes_ano() As Boolean

        Dim wn_mes As Integer = cmbMes.EditValue
        Dim wn_ano As Integer = cmbAno.EditValue

        ' The month value must be two digits for the "dd/MM/yyyy" parse; month "03" gives the
        ' first of March, and ultimo_dia gives the end date.
        Dim dti As Date = Date.ParseExact("01/" & cmbMes.EditValue & "/" & cmbAno.EditValue, "dd/MM/yyyy", Nothing)
        Dim dtf As Date = ultimo_dia(dti)

        If stLoja.QtdDiasRelatorio < 30 Then

            dtf = Today
            ' The rolling window replaces only the sales dates; the goal queries below still use
            ' the selected month and year.
            dti = Today.AddDays(-1 * stLoja.QtdDiasRelatorio)

        End If

        Me.DsCR.grafico_loja.Rows.Clear()

        Dim wl_err As Boolean = False

        Try

            exibir_aguardando()

            Using mtz As New webLordaNor.ServiceNVSoapClient
            ' The client is created in both modes, but its address is set, and the client used,
            ' only for remote access.
            If wc_tipoacesso <> "D" Then mtz.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

            If wc_tipoacesso = "D" Then
                tbMetas_loja = WebServiceLocal.dsVenda_metas_loja_mes_ano(wn_wregcliente, stLoja.codigo, wn_mes, wn_ano)
                tbMetas_vendedor = WebServiceLocal.dsVenda_metas_vendedor_loja_mes_ano(wn_wregcliente, stLoja.codigo, wn_mes, wn_ano)

            Else
                tbMetas_loja = mtz.dsVenda_metas_loja_mes_ano(wn_wregcliente, stLoja.codigo, wn_mes, wn_ano)
                tbMetas_vendedor = mtz.dsVenda_metas_vendedor_loja_mes_ano(wn_wregcliente, stLoja.codigo, wn_mes, wn_ano)
            End If
            ' Empty store goals mark an error, but the sales are still loaded and charted before
            ' the error is shown.
            If tb_Vazia(tbMetas_loja) = True Then wl_err = True

            If wc_tipoacesso = "D" Then
                tbVendas_vendedor = WebServiceLocal.dsCR_vendas_vendedor_maiorvendaSN(wn_wregcliente, dti, dtf, stLoja.codigo, wl_restricaolocal)
            Else
                tbVendas_vendedor = mtz.dsCR_vendas_vendedor_maiorvendaSN(wn_wregcliente, dti, dtf, stLoja.codigo, wl_restricaolocal)
            End If
            End Using

            If tb_Vazia(tbVendas_vendedor) = True Then
                wl_err = True

            Else
                If tbVendas_vendedor.Rows.Count <> 0 Then
                    ' A first row with codigo and cod_loja both 0 is the server's signal that the
                    ' period is refused; the chart stays empty and False is returned.
                    If tbVendas_vendedor.Rows(0)("codigo") = 0 And tbVendas_vendedor.Rows(0)("cod_loja") = 0 Then
                        fechar_aguardando()
                        mensagem("Atenção!", "Perído de consulta não autorizado pela Retaguarda.")
                        Return False
                    End If

                    ' Column 0 writes the sales totals into column index 1 of grafico_loja.
                    popular_grafico(0)

                End If

            End If

            Me.DsCR.grafico_loja.AcceptChanges()

            fechar_aguardando()

            ' On error the series names and grid captions keep their previous month labels.
            If wl_err = True Then erro_comum("Não foi possível processar consulta.") : Return False

            ChartControl2.Series(0).Name = "Vendas " & Strzeron(dti.Month, 2) & "/" & Strzeron(dti.Year, 4)
            ChartControl2.Series(1).Name = "Meta " & Strzeron(dti.Month, 2) & "/" & Strzeron(dti.Year, 4)

            ' Labels come from dti, so in rolling-window mode they show the month where the window
            ' starts.
            GridView1.Columns("venda_mes").Caption = "Vendas " & Strzeron(dti.Month, 2) & "/" & Strzeron(dti.Year, 4)
            GridView1.Columns("meta").Caption = "Meta " & Strzeron(dti.Month, 2) & "/" & Strzeron(dti.Year, 4)

        Catch ex As Exception

            fechar_aguardando()
            ' Exceptions are only shown, and the function still reaches Return True.
            erro_comum(ex.Message)

        End Try

        Return True

    End Function

    ''' <summary>
    ''' For each sales row it searches grafico_loja by codigo. A match has only the wn_coluna + 1
    ''' column overwritten. A new code gets a row with name, goal, store, sales and projection, so a
    ''' repeated code keeps its first goal and projection.
    ''' </summary>
    Public Function popular_grafico(ByVal wn_coluna As Integer) As Boolean

        Dim wl_encontrou As Boolean
        Dim wn_ind, wn_ind2 As Integer

        Dim wn_diaatual As Integer = Today.Day
        Dim wn_ultimodia As Integer = ultimo_dia(Today).Day
        ' Days left in the current month, taken from today whatever month is selected.
        Dim wn_proximoatualizar As Integer = wn_ultimodia - wn_diaatual

        For wn_ind = 0 To tbVendas_vendedor.Rows.Count - 1

            With tbVendas_vendedor.Rows(wn_ind)

                wl_encontrou = False
                For wn_ind2 = 0 To Me.DsCR.grafico_loja.Rows.Count - 1

                    If .Item("codigo") = Me.DsCR.grafico_loja.Rows(wn_ind2)("codigo") Then
                        wl_encontrou = True

                        Me.DsCR.grafico_loja.Rows(wn_ind2)(wn_coluna + 1) = .Item("total_venda")

                        Exit For
                    End If
                Next

                If wl_encontrou = False Then

                    Me.DsCR.grafico_loja.Rows.Add()

                    Me.DsCR.grafico_loja.Rows(Me.DsCR.grafico_loja.Rows.Count - 1)("codigo") = .Item("codigo")
                    Me.DsCR.grafico_loja.Rows(Me.DsCR.grafico_loja.Rows.Count - 1)("fantasia") = .Item("descricao")
                    Me.DsCR.grafico_loja.Rows(Me.DsCR.grafico_loja.Rows.Count - 1)("meta") = devolver_meta_vendedor(.Item("cod_loja"), .Item("codigo"))
                    Me.DsCR.grafico_loja.Rows(Me.DsCR.grafico_loja.Rows.Count - 1)("cod_loja") = .Item("cod_loja")

                    Me.DsCR.grafico_loja.Rows(Me.DsCR.grafico_loja.Rows.Count - 1)(wn_coluna + 1) = .Item("total_venda")
                    ' Projects month-end sales from the daily average so far: 1500 sold by day 15
                    ' of a 30-day month gives 1500 + (1500 / 15) * 15 = 3000.
                    Me.DsCR.grafico_loja.Rows(Me.DsCR.grafico_loja.Rows.Count - 1)("meta_estimada") = Math.Round(.Item("total_venda") + ((.Item("total_venda") / (wn_diaatual)) * wn_proximoatualizar), 2)

                End If

            End With

        Next

        Return True

    End Function

    ''' <summary>
    ''' Returns the salesperson's own goal from the first row matching cod_vendedor. If there is
    ''' none, or it is null, it falls back to the meta_vendedor column of the store-goal row for
    ''' wn_codloja, and returns 0 when both are missing or null.
    ''' </summary>
    Public Function devolver_meta_vendedor(ByVal wn_codloja As Integer,
                                  ByVal wn_codvendedor As Integer) As Double

        Dim wn_retorno As Double = 0

        Dim wn_ind As Integer
        Dim wl_achou As Boolean = False

        For wn_ind = 0 To tbMetas_vendedor.Rows.Count - 1

            With tbMetas_vendedor.Rows(wn_ind)

                If .Item("cod_vendedor") = wn_codvendedor Then

                    If IsDBNull(.Item("meta_vendedor")) = True Then
                        wn_retorno = 0
                    Else
                        wn_retorno = .Item("meta_vendedor")
                        wl_achou = True
                    End If

                    ' The search stops at the first match even when its goal is null; wl_achou
                    ' stays False then, so the store fallback still runs.
                    Exit For

                End If

            End With

        Next

        If wl_achou = False Then

            For wn_ind = 0 To tbMetas_loja.Rows.Count - 1

                With tbMetas_loja.Rows(wn_ind)

                    If .Item("cod_loja") = wn_codloja Then

                        If IsDBNull(.Item("meta_vendedor")) = True Then
                            wn_retorno = 0
                        Else
                            wn_retorno = .Item("meta_vendedor")
                        End If

                        Exit For

                    End If

                End With

            Next

        End If

        Return wn_retorno

    End Function

    Private Sub navLista_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked
        ' The caption text itself is the toggle state, so the two caption strings must stay in
        ' step with the ones set at load.
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            GridControl1.Visible = True

            Exit Sub

        End If

        navLista.Caption = "Visualizar Lista"
        GridControl1.Visible = False

    End Sub
    Private Sub navImprimirGrafico_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim wc_obs As String = ""

        ' preview

        Dim printableComponentReportLink1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())

        Me.ChartControl2.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        printableComponentReportLink1.Component = Me.ChartControl2

        AddHandler printableComponentReportLink1.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea


        ' The title goes into the shared variable before CreateDocument, which builds the page
        ' header through the attached handler.
        wc_auxtitulogrid = "Gráfico de Vendas por Vendedor"

        printableComponentReportLink1.Margins.Left = 40
        printableComponentReportLink1.Margins.Right = 40
        printableComponentReportLink1.Landscape = True


        printableComponentReportLink1.CreateDocument()
        printableComponentReportLink1.ShowPreview()
    End Sub

    Private Sub navSair_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing disposes the form rather than hiding it, so it has to be created again to reopen
        ' it.
        Me.Dispose()

    End Sub


End Class
End Namespace
