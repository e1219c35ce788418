' Shows the store's sales for the current month against up to three sales goals, plus a projection
' of where sales will end the month. On load, a server parameter is read first to set the
' restriction flag, then the single-row goals query runs with that flag. The loaded figures are
' copied into row 0 of DsCR.grafico_loja, which feeds the grid and chart. determina_analise reads
' that row to set the status texts. Pressing F3 with a confirmed on-screen keyboard clears the
' local flag, reruns the query and updates that same row.
Namespace DalreNix
Public Class frmMetaVendaGerente
    ''' <summary>
    ''' tbConsulta is replaced on every query and only its first row is read; tbRestricao holds the
    ''' parameter row whose restricao_consulta_loja column sets the flags below.
    ''' </summary>
    Private tbConsulta As New DataTable
    Private tbRestricao As New DataTable
    Private wl_restricao As Boolean
    ''' <summary>
    ''' wl_restricao keeps the server value, while wl_restricaolocal is the value actually sent to
    ''' dsCR_metas_lojaSN, so F3 can clear it without losing the original.
    ''' </summary>
    Private wl_restricaolocal As Boolean

    Private Sub frmMetaVendaGerente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.F3
                ' Prepares the shared stUsuario state the virtual keyboard dialog works with; the
                ' reload below only runs if the dialog leaves confirma set to True.
                With stUsuario
                    .confirma = False
                    .cod_tipo_maximo = 50
                    .permitecancelar = True
                End With
                frmTecladoVirtual.ShowDialog()
                If stUsuario.confirma = False Then Exit Sub
                ' The flag is only read by carrega_dataset, so the data is reloaded and the figures
                ' on screen are redrawn after clearing it.
                wl_restricaolocal = False
                If Not carrega_dataset() Then Exit Sub
                ' The row is updated in place rather than cleared, so descricao keeps the text
                ' written in Load; this relies on Load having already added row 0.
                Dim vl_vendas_mes As Decimal = tbConsulta.Rows(0).Item("vendas_mes")
                With DsCR.grafico_loja.Rows(0)
                    .Item("meta") = tbConsulta.Rows(0).Item("meta_loja")
                    .Item("meta2") = tbConsulta.Rows(0).Item("segundameta")
                    .Item("meta3") = tbConsulta.Rows(0).Item("terceirameta")
                    ' Same projection as in Load, computed inline: sales so far plus the daily
                    ' average times the days left in the month.
                    .Item("meta_estimada") = Math.Round(vl_vendas_mes + (vl_vendas_mes / Today.Day) * (Rotinas.ultimo_dia(Today).Day - Today.Day), 2)
                    .Item("venda_mes") = vl_vendas_mes
                End With
                determina_analise()

        End Select
    End Sub

    Private Sub frmMetaVendaGerente_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Shows the period box only for windows under 30 days, e.g. 1 gives "Um dia" and 7 gives
        ' "Últimos 7 dias"; 30 or more hides it.
        If stLoja.QtdDiasRelatorio < 30 Then
            If stLoja.QtdDiasRelatorio = 1 Then
                lblDias.Text = "Um dia"
            Else
                lblDias.Text = "Últimos " & Format(stLoja.QtdDiasRelatorio, "n0") & " dias"
            End If
            fraDias.Visible = True
        Else
            fraDias.Visible = False
        End If

        wl_restricaolocal = False
        wl_restricao = False
        ' The order matters, because carrega_dataset_WEB sets wl_restricaolocal, which
        ' carrega_dataset passes to the query; on either failure the form is disposed before
        ' anything is drawn.
        If Not carrega_dataset_WEB() Then
            Me.Dispose()
            Exit Sub
        End If

        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' Worked example: on day 10 of a 30-day month, qtd_dias_faltaram is 20, so sales of 1000
        ' project to 1000 + (1000 / 10) * 20 = 3000. On the last day the projection equals current
        ' sales, and Today.Day is at least 1, so the division never hits zero.
        Dim dia_mes_hoje As Integer = Today.Day
        Dim dt_ultimo_dia As Date = Rotinas.ultimo_dia(Today)
        Dim qtd_dias_faltaram As Integer = dt_ultimo_dia.Day - dia_mes_hoje

        Dim vl_vendas_mes As Decimal = 0
        With DsCR.grafico_loja.Rows
            ' Resets the chart table to exactly one row, which every later read of Rows(0) depends
            ' on.
            .Clear()
            .Add()
            With .Item(0)
                vl_vendas_mes = tbConsulta.Rows(0).Item("vendas_mes")
                .Item("descricao") = "Vendas e Metas"
                .Item("meta") = tbConsulta.Rows(0).Item("meta_loja")
                .Item("meta2") = tbConsulta.Rows(0).Item("segundameta")
                .Item("meta3") = tbConsulta.Rows(0).Item("terceirameta")
                .Item("meta_estimada") = Math.Round(vl_vendas_mes + (vl_vendas_mes / dia_mes_hoje) * qtd_dias_faltaram, 2)
                .Item("venda_mes") = vl_vendas_mes
            End With
        End With

        determina_analise()

    End Sub
    ''' <summary>
    ''' Loads the restricao_consulta_loja parameter, returning False after showing an error when the
    ''' call throws or the table comes back empty.
    ''' </summary>
    Public Function carrega_dataset_WEB() As Boolean
        tbRestricao.Rows.Clear()
        Rotinas.exibir_aguardando()
        Dim ok As Boolean
        ok = True
        ' Access type "D" calls WebServiceLocal directly; any other value builds a SOAP client
        ' pointed at wc_cnWeb.
        If wc_tipoacesso = "D" Then
            Try
                tbRestricao = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "restricao_consulta_loja", "codigo", "")
            Catch ex As Exception
                ok = False
            End Try
        Else
            Try
                Dim webLordaNor As New webLordaNor.ServiceNVSoapClient
                Try
                    webLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbRestricao = webLordaNor.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "restricao_consulta_loja", "codigo", "")
                Finally
                    ' Abort in Finally closes the client whether the call succeeded or threw; an
                    ' exception is then caught by the outer Try and turns ok to False.
                    webLordaNor.Abort()
                End Try
            Catch ex As Exception
                ok = False
            End Try
        End If
        Rotinas.fechar_aguardando()

        If ok = False Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        Else
            If Rotinas.tb_Vazia(tbRestricao) Then
                Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If
        End If

        ' Both flags take the server value here; only F3 later makes them differ.
        wl_restricao = tbRestricao.Rows(0).Item("restricao_consulta_loja")
        wl_restricaolocal = wl_restricao
        Return True

    End Function
    ''' <summary>
    ''' Fetches the current month's goals and sales for stLoja.codigo. It returns False on a failed
    ''' call, on a result with no columns (treated as an access error) or on no rows (the month's
    ''' goals are not set yet).
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbConsulta.Rows.Clear()
        Dim mes As Integer = Today.Month
        Dim ano As Integer = Today.Year
        Rotinas.exibir_aguardando()
        Dim ok As Boolean
        ok = True
        If wc_tipoacesso = "D" Then
            Try
                tbConsulta = WebServiceLocal.dsCR_metas_lojaSN(wn_wregcliente, mes, ano, stLoja.codigo, wl_restricaolocal, stLoja.QtdDiasRelatorio)
            Catch ex As Exception
                ok = False
            End Try
        Else
            Try
                Dim webLordaNor As New webLordaNor.ServiceNVSoapClient
                Try
                    webLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbConsulta = webLordaNor.dsCR_metas_lojaSN(wn_wregcliente, mes, ano, stLoja.codigo, wl_restricaolocal, stLoja.QtdDiasRelatorio)
                Finally
                    webLordaNor.Abort()
                End Try
            Catch ex As Exception
                ok = False
            End Try
        End If
        Rotinas.fechar_aguardando()

        If ok = False Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        Else
            If tbConsulta.Columns.Count = 0 Then
                Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            Else
                If tbConsulta.Rows.Count = 0 Then
                    Rotinas.mensagem("Atenção!", "Metas de Venda para o mês ainda não foram determinadas.")
                    Return False
                Else
                    With tbConsulta.Rows(0)
                        ' Null values become 0 so that the arithmetic in Load and F3 and the
                        ' comparisons in determina_analise always work on numbers.
                        If IsDBNull(.Item("vendas_mes")) Then .Item("vendas_mes") = 0
                        If IsDBNull(.Item("meta_loja")) Then .Item("meta_loja") = 0
                        If IsDBNull(.Item("segundameta")) Then .Item("segundameta") = 0
                        If IsDBNull(.Item("terceirameta")) Then .Item("terceirameta") = 0
                    End With
                End If
            End If
        End If

        Return True

    End Function
    ''' <summary>
    ''' Reads only row 0 of grafico_loja, so it must run after Load or F3 has filled it. It uses a
    ''' zero meta2 or meta3 to mean the goal does not exist.
    ''' </summary>
    Public Function determina_analise() As Boolean

        Dim nivelvendas As Integer = 0
        Dim nivelmeta As Integer = 0

        LabelControl1.Text = ""
        LabelControl2.Text = ""

        With DsCR.grafico_loja.Rows(0)

            ' Grid rows and chart series for the second and third goals are hidden when those
            ' goals are 0.
            VGridControl1.Rows("rowmeta2").Visible = (.Item("meta2") <> 0)
            VGridControl1.Rows("rowmeta3").Visible = (.Item("meta3") <> 0)

            ChartControl1.Series("Segunda Meta").Visible = (.Item("meta2") <> 0)
            ChartControl1.Series("Terceira Meta").Visible = (.Item("meta3") <> 0)

            ' With a single goal, the first goal's grid caption and Series(1) are labelled plain
            ' "Meta de Venda"; otherwise "Primeira Meta".
            If (.Item("meta2") = 0 And .Item("meta3") = 0) Then
                VGridControl1.Rows("rowmeta").Properties.Caption = "Meta de Venda"
                ChartControl1.Series(1).LegendText = "Meta de Venda"
                ChartControl1.Series(1).Name = "Meta de Venda"
            Else
                VGridControl1.Rows("rowmeta").Properties.Caption = "Primeira Meta"
                ChartControl1.Series(1).LegendText = "Primeira Meta"
                ChartControl1.Series(1).Name = "Primeira Meta"
            End If

            ' Sales are compared against each goal in turn. Equality and excess give the same
            ' message at each step, except that reaching a goal exactly while a higher goal exists
            ' points to that next goal.
            If .Item("venda_mes") < .Item("meta") Then
                LabelControl1.Text = "A Loja ainda NÃO ALCANÇOU a Primeira Meta de Vendas."
                nivelvendas = 0
            Else
                If .Item("venda_mes") = .Item("meta") Then

                    If .Item("meta2") = 0 Then
                        LabelControl1.Text = "A Loja ALCANÇOU a Meta de Vendas. Parabéns!"
                        nivelvendas = 2
                    Else
                        LabelControl1.Text = "A Loja ALCANÇOU a Primeira Meta de Vendas."
                        nivelvendas = 1
                    End If

                Else

                    ' A zero meta2 means meta was the only goal, so any sales above it count as
                    ' full success.
                    If .Item("meta2") = 0 Then
                        LabelControl1.Text = "A Loja ALCANÇOU a Meta de Vendas. Parabéns!"
                        nivelvendas = 2
                    Else
                        If .Item("venda_mes") < .Item("meta2") Then
                            LabelControl1.Text = "A Loja ALCANÇOU a Primeira Meta de Vendas. Vamos buscar a Segunda Meta!"
                            nivelvendas = 1
                        Else
                            If .Item("venda_mes") = .Item("meta2") Then

                                If .Item("meta3") = 0 Then
                                    LabelControl1.Text = "A Loja ALCANÇOU a Segunda Meta de Vendas. Parabéns!"
                                    nivelvendas = 3
                                Else
                                    LabelControl1.Text = "A Loja ALCANÇOU a Segunda Meta de Vendas. Vamos buscar a Terceira Meta!"
                                    nivelvendas = 2
                                End If

                            Else

                                ' Example: meta 100, meta2 200, meta3 0, sales 250 gives "ALCANÇOU
                                ' a Segunda Meta ... Parabéns!".
                                If .Item("meta3") = 0 Then
                                    LabelControl1.Text = "A Loja ALCANÇOU a Segunda Meta de Vendas. Parabéns!"
                                    nivelvendas = 3
                                Else

                                    If .Item("venda_mes") < .Item("meta3") Then
                                        LabelControl1.Text = "A Loja ALCANÇOU a Segunda Meta de Vendas. Vamos buscar a Terceira Meta!"
                                        nivelvendas = 2
                                    Else

                                        ' Both outcomes set the same text, so reaching or passing
                                        ' meta3 reads the same.
                                        If .Item("venda_mes") = .Item("meta3") Then
                                            LabelControl1.Text = "A Loja ALCANÇOU a Terceira Meta de Vendas. Parabéns!"
                                            nivelvendas = 3
                                        Else
                                            LabelControl1.Text = "A Loja ALCANÇOU a Terceira Meta de Vendas. Parabéns!"
                                            nivelvendas = 3
                                        End If

                                    End If

                                End If

                            End If
                        End If
                    End If

                End If

            End If

            ' estimativa
            If .Item("meta_estimada") < .Item("meta") Then
                LabelControl2.Text = "É proválvel que a Primeira Meta de Vendas NÃO seja alcançada."
                nivelmeta = 0
            Else
                ' The projection is first checked against meta; when there is no second goal,
                ' sales already at or above meta show "alcançada" instead of "provável".
                If .Item("meta2") = 0 Then
                    If .Item("venda_mes") >= .Item("meta") Then
                        LabelControl2.Text = "A Meta foi alcançada. Vamos continuar assim..."
                        nivelmeta = 3
                    Else
                        LabelControl2.Text = "É proválvel que a Primeira Meta de Vendas seja alcançada."
                        nivelmeta = 2
                    End If
                Else
                    ' Example: meta 100, meta2 150, meta3 200, projection 170 lands between meta2
                    ' and meta3, so the second goal is shown as likely.
                    If .Item("meta_estimada") < .Item("meta2") Then
                        LabelControl2.Text = "É proválvel que a Primeira Meta de Vendas seja alcançada."
                        nivelmeta = 1
                    Else
                        If .Item("meta3") = 0 Then
                            LabelControl2.Text = "É proválvel que a Segunda Meta de Vendas seja alcançada."
                            nivelmeta = 3
                        Else
                            ' A projection at or above meta3 shows the third goal as likely.
                            If .Item("meta_estimada") < .Item("meta3") Then
                                LabelControl2.Text = "É proválvel que a Segunda Meta de Vendas seja alcançada."
                                nivelmeta = 2
                            Else
                                LabelControl2.Text = "É proválvel que a Terceira Meta de Vendas seja alcançada."
                                nivelmeta = 3
                            End If
                        End If
                    End If
                End If
            End If

        End With

        Return True

    End Function

End Class
End Namespace
