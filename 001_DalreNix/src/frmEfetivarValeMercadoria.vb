' Turns an open sales order flagged as vale mercadoria into a completed sale charged to an
' employee, split into monthly parcels. On load it reads the order from the local database and
' employees, limits and parameters from the server, either in process when wc_tipoacesso is "D" or
' through the SOAP client at wc_cnWeb otherwise. Confirming checks the employee's block flag, the
' due-date window and monthly limits, records the charge on the server, then writes the sale
' locally in one transaction. The server record carries wn_idduplicidade, so a charge left without
' its local sale can be deleted on cancel; a fresh id after success keeps the next attempt
' separate.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports System.ServiceModel
Imports System.Data.SqlClient

Namespace DalreNix
''' <summary>
''' The form holds server data in ds, the order in the three tbPedido/tbVendedor tables, and the
''' link between the server step and the local step in wn_chaveauxiliar, wn_idduplicidade and
''' wl_apagarlancamentoaosair.
''' </summary>
Public Class frmEfetivarValeMercadoria
    ''' <summary>
    ''' Replaced wholesale by carrega_dataset; later code reads its tables by name: parametros,
    ''' func_cadastro, func_pd and venda_pagto, always from row 0 for the last three apart from
    ''' func_cadastro.
    ''' </summary>
    Private ds As New DataSet
    ''' <summary>
    ''' Key returned by the server in efetivar_vale_mercadoria and written into
    ''' venda_cabec.chaveauxiliar, tying the local sale to the server record.
    ''' </summary>
    Private wn_chaveauxiliar As Integer
    Private tbPedidoCabec As New DataTable
    Private tbPedidoItem As New DataTable
    Private tbVendedor As New DataTable
    ''' <summary>
    ''' Random id sent with the server insert and with the delete on cancel; both must use the same
    ''' value, so it changes only on load and after a fully successful save.
    ''' </summary>
    Private wn_idduplicidade As Integer
    ''' <summary>
    ''' Set when the server step or the local step fails, so closing through navCancelar first
    ''' deletes any server record made with wn_idduplicidade.
    ''' </summary>
    Private wl_apagarlancamentoaosair As Boolean

    ''' <summary>
    ''' Adding this window class style disables the window's close button, so the form can only
    ''' leave through navCancelar or a successful save, both of which handle the flag above.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Load order matters: the order is validated before the server call, so an invalid order never
    ''' reaches the server, and either failure disposes the form at once.
    ''' </summary>
    Private Sub frmEfetivarValeMercadoria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'inicializar
        wn_idduplicidade = GerarNumeroAleatorio8Digitos()
        wl_apagarlancamentoaosair = False

        If Not carrega_pedido(stPedidoCliente.numero) Then
            Me.Dispose()
            Exit Sub
        End If

        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' -1 means no employee chosen; navFecharVenda rejects any EditValue of zero or less.
        cmbFuncionario.EditValue = -1
        lblTotal.Text = Format(Math.Round(stPedidoCliente.valorpedido, 2), "n2")
        lblParcela.Text = Format(Math.Round(stPedidoCliente.valorpedido, 2), "n2")

        'prioridades
        If ds.Tables("parametros").Rows(0).Item("diavale") = 0 Then
            ' A diavale of 0 means no fixed day: the due date is today and the user cannot change
            ' it.
            dteVale.DateTime = Date.Today
            dteVale.Enabled = False
        Else
            ' Otherwise the date defaults to the configured day of next month but stays editable,
            ' still subject to the extensaovale check on save.
            dteVale.DateTime = proximo_dia_vale()
            dteVale.Enabled = True
        End If

        ' Caps how many parcels the order may be split into; calcular_parcela divides by this
        ' spinner's value.
        SpinEdit1.Properties.MaxValue = ds.Tables("parametros").Rows(0).Item("maxparcelasvale")

    End Sub

    ''' <summary>
    ''' Builds the configured diavale in the month after today, clamping the day to that month's
    ''' length and carrying the year when today is in the last month.
    ''' </summary>
    Public Function proximo_dia_vale() As Date
        'SE PARAMETRO PARA DIA vale = DIA DE vale: DIA ATUAL
        'SE PARAMETRO PARA DIA vale > DIA DE vale: FATURAR DIA DE vale DO PROXIMO MES

        Dim wn_diaproximovale As Integer
        Dim wc_diaproximovale As String

        Dim wn_mesproximovale As Integer
        Dim wc_mesproximovale As String

        Dim wn_anoproximovale As Integer
        Dim wc_anoproximovale As String

        Dim wc_data As String



        'DIA ESTA NO PARAMETON
        wn_diaproximovale = ds.Tables("parametros").Rows(0).Item("diavale")
        wc_diaproximovale = strzeron(wn_diaproximovale, 2)


        'MES DO PROXIMO MES
        wn_mesproximovale = Date.Today.AddMonths(1).Month
        wc_mesproximovale = strzeron(wn_mesproximovale, 2)

        'ANO ROXIMO MES
        wn_anoproximovale = Date.Today.AddMonths(1).Year
        wc_anoproximovale = strzeron(wn_anoproximovale, 4)

        ' Clamps the day: with diavale 31 and next month being April, Math.Min(31, 30) gives 30,
        ' so the date becomes the 30th instead of an invalid 31st.
        wc_diaproximovale = strzeron(Math.Min(wn_diaproximovale, Date.DaysInMonth(wn_anoproximovale, wn_mesproximovale)), 2)
        wc_data = wc_diaproximovale & "/" & wc_mesproximovale & "/" & wc_anoproximovale

        ' The string is built as dd/MM/yyyy by the lines above, so parsing with that exact pattern
        ' cannot meet a day and month swap.
        Return Date.ParseExact(wc_data, "dd/MM/yyyy", Nothing)

    End Function

    ''' <summary>
    ''' Loads the employee and parameter tables for this store from the server; returns False, with
    ''' a message already shown, if any required table is empty so the caller can dispose the form.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' Clearing first means that if the call throws, ds has no tables left from an earlier
        ' load.
        ds.Tables.Clear()

        Try
            'carrega tabelas do servidor
            exibir_aguardando()

            ' Same call on both paths: "D" uses the in-process service, any other value opens a
            ' SOAP client pointed at wc_cnWeb and closes it after use.
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.dsFuncionario_Verba(wn_wregcliente, stLoja.codigo, "VM")
            Else
                Dim xcn As New webLordaNor.ServiceNVSoapClient
                xcn.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                ds = xcn.dsFuncionario_Verba(wn_wregcliente, stLoja.codigo, "VM")
                xcn.Close()
            End If

            fechar_aguardando()

            ' An empty DataSet is treated as a server failure, separate from the business checks
            ' that follow.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Each of these three tables must have rows: employees to choose from, the expense
            ' code (func_pd) read in limites_vale and efetivar_vale_mercadoria, and the payment
            ' method (venda_pagto) written to venda_financeiro.
            If ds.Tables("func_cadastro").Rows.Count = 0 Then
                mensagem("Atenção!", "Não existem funcionários cadastrados para esta loja.")
                Return False
            End If

            If ds.Tables("func_pd").Rows.Count = 0 Then
                mensagem("Atenção!", "Não existe a despesa VALE MERCADORIA cadastrada para lançamento.")
                Return False
            End If

            If ds.Tables("venda_pagto").Rows.Count = 0 Then
                mensagem("Atenção!", "Não existe a forma de pagamento identificada com VALE MERCADORIA.")
                Return False
            End If

            'GRIDS
            FunccadastroBindingSource.DataSource = ds.Tables("func_cadastro")

            ' The employee combo is bound to func_cadastro, so rows added in SimpleButton1_Click
            ' appear in it.
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the order header, its items and its salesperson from the local database, checks that
    ''' the order is open and flagged vale mercadoria, and copies the items into DsVenda.pedidovenda
    ''' for display.
    ''' </summary>
    Function carrega_pedido(ByVal wn_codigopedido As Integer) As Boolean
        'zera
        tbPedidoCabec.Rows.Clear()
        tbPedidoItem.Rows.Clear()
        tbVendedor.Rows.Clear()

        Try
            exibir_aguardando()

            'carrega tabelas locais
            tbPedidoCabec = carrega_cadastro_padrao_int("pedido_cabec", "codigo", wn_codigopedido, "", "")
            tbPedidoItem = itens_pedido_completo(wn_codigopedido)

            ' With no header row the salesperson is looked up with code 0 so the emptiness checks
            ' below still run on all three tables.
            If tbPedidoCabec.Rows.Count <> 0 Then
                tbVendedor = carrega_cadastro_padrao_int("vendedor", "codigo", tbPedidoCabec.Rows(0).Item("cod_vendedor"), "", "")
            Else
                tbVendedor = carrega_cadastro_padrao_int("vendedor", "codigo", 0, "", "")
            End If

            ' tb_Vazia failing on any of the three tables is reported as a load error; a missing
            ' header row is then reported separately as an order not found.
            If tb_Vazia(tbPedidoCabec) Or tb_Vazia(tbPedidoItem) Or tb_Vazia(tbVendedor) Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            If tbPedidoCabec.Rows.Count = 0 Then
                fechar_aguardando()
                mensagem("Atenção!", "Pedido não localizado.")
                Return False
            End If

            'declaracao
            Dim drPedido As DataRow
            Dim wn_contador As Integer

            'valida informacoes e transforma pedido em listview vale mercadoria
            drPedido = tbPedidoCabec.Rows(0)

            'pedido com status de aberto?
            If drPedido.Item("cod_status") <> 1 Then
                ' Only status 1 is accepted as open; grava_funcionario_local sets the order to
                ' status 2, so a second effectiveness attempt on the same order stops here.
                fechar_aguardando()
                mensagem("Atenção!", "Pedido não está em aberto.")
                Return False
            End If

            'pedido é de valemercadoria
            If drPedido.Item("valemercadoria") = False Then
                fechar_aguardando()
                mensagem("Atenção!", "Este pedido não é de Vale Mercadoria.")
                Return False
            End If

            ' Releases the local reference only; the row stays in tbPedidoCabec for use at save
            ' time.
            drPedido = Nothing

            'add itens
            DsVenda.pedidovenda.Rows.Clear()
            ' One display row per order item, appended and then filled through the last-row index.
            For wn_contador = 0 To tbPedidoItem.Rows.Count - 1
                DsVenda.pedidovenda.Rows.Add()
                With DsVenda.pedidovenda.Rows(DsVenda.pedidovenda.Rows.Count - 1)
                    .Item("cod_produto") = tbPedidoItem.Rows(wn_contador).Item("cod_produto")
                    .Item("codigo") = tbPedidoItem.Rows(wn_contador).Item("codbarras")
                    ' Brand and model are joined with a line break so the grid shows them on two
                    ' lines in one cell; they are also kept separately below.
                    .Item("descricao") = tbPedidoItem.Rows(wn_contador).Item("descricao_marca") & vbNewLine & tbPedidoItem.Rows(wn_contador).Item("descricao_modelo")
                    .Item("descricao_marca") = tbPedidoItem.Rows(wn_contador).Item("descricao_marca")
                    .Item("descricao_modelo") = tbPedidoItem.Rows(wn_contador).Item("descricao_modelo")
                    .Item("cod_modelo") = tbPedidoItem.Rows(wn_contador).Item("cod_modelo")
                    ' Color and size are combined the same way into one two-line display column.
                    .Item("cortamanho") = tbPedidoItem.Rows(wn_contador).Item("cor_aux") & vbNewLine & tbPedidoItem.Rows(wn_contador).Item("descricao_tamanho")
                    .Item("qtd") = tbPedidoItem.Rows(wn_contador).Item("qtde")
                    .Item("preco") = tbPedidoItem.Rows(wn_contador).Item("precopadrao")
                    .Item("precovenda") = tbPedidoItem.Rows(wn_contador).Item("precoliquido")
                    .Item("desconto") = tbPedidoItem.Rows(wn_contador).Item("desconto_v")
                    .Item("chavebanca") = tbPedidoItem.Rows(wn_contador).Item("chavebanca")
                    .Item("operacao") = tbPedidoItem.Rows(wn_contador).Item("operacao")
                End With
            Next

            fechar_aguardando()
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Recomputes the shown parcel value whenever the number of parcels changes.
    ''' </summary>
    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        calcular_parcela()
    End Sub

    ''' <summary>
    ''' Same recalculation as the spinner handler, kept for a value editor change event.
    ''' </summary>
    Private Sub calValor_EditValueChanged(sender As Object, e As EventArgs)
        calcular_parcela()
    End Sub

    ''' <summary>
    ''' Divides the order value by the parcel count and rounds to two decimals for display; e.g.
    ''' 100.00 over 3 parcels gives 33.333…, shown as 33.33.
    ''' </summary>
    Function calcular_parcela() As Boolean
        Dim wn_valorparcela As Single = 0
        wn_valorparcela = stPedidoCliente.valorpedido / Convert.ToSingle(SpinEdit1.Value)
        wn_valorparcela = Math.Round(wn_valorparcela, 2)

        lblParcela.Text = Format(wn_valorparcela, "n2")
        Return True
    End Function

    ''' <summary>
    ''' Runs the checks in order (employee chosen, employee not blocked, due date within
    ''' extensaovale days, monthly limits), then asks for confirmation, saves on the server and
    ''' locally, fills stVale for printing and closes.
    ''' </summary>
    Private Sub navFecharVenda_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFecharVenda.LinkClicked
        'validar
        If cmbFuncionario.EditValue <= 0 Then
            mensagem("Atenção!", "Escolha o funcionário.")
            cmbFuncionario.Focus()
            Exit Sub
        End If

        Dim wn_limitevm As Single 'limite disponivel para o funcionario
        ' Limit and block flag come from the func_cadastro row whose codigo matches the chosen
        ' employee.
        wn_limitevm = find_dataset_dec(ds.Tables("func_cadastro"), "codigo", "VMlimite", cmbFuncionario.EditValue)
        Dim optBloqueioVM As Boolean
        optBloqueioVM = find_dataset_bit(ds.Tables("func_cadastro"), "codigo", "optBloqueioVM", cmbFuncionario.EditValue)

        If optBloqueioVM = True Then
            mensagem("Atenção!", "Vale mercadoria indisponível no momento. Consulte a retaguarda.")
            cmbFuncionario.Focus()
            Exit Sub
        End If

        'verifica extensaovale
        Dim wn_extensaovale As Integer = ds.Tables("parametros").Rows(0).Item("extensaovale") 'para dias
        ' E.g. with extensaovale 30, any due date later than today plus 30 days is refused.
        If dteVale.DateTime > Date.Today.AddDays(wn_extensaovale) Then
            mensagem("Atenção!", "Vencimento do Vale Mercadoria maior que o permitido.")
            cmbFuncionario.Focus()
            Exit Sub
        End If

        'total parcelado
        Dim wn_valorparcela As Single = 0
        ' Recomputed here with the same formula as calcular_parcela, so the stored and printed
        ' parcel value matches the one shown.
        wn_valorparcela = stPedidoCliente.valorpedido / Convert.ToSingle(SpinEdit1.Value)
        ' A VMlimite of 0 means no limit, so the monthly check is skipped entirely.
        wn_valorparcela = Math.Round(wn_valorparcela, 2)

        'IGNORAR LIMITE ZERADO
        If wn_limitevm <> 0 Then
            'verifica limite comprado - totalmdo nos meses
            If Not limites_vale(wn_valorparcela, wn_limitevm) Then
                cmbFuncionario.Focus()
                Exit Sub
            End If
        End If


        'confirmar registro
        If Not confirma("Salvar", "Confirma efetivação do Vale Mercadoria ?") Then
            ' Nothing has been written yet, so declining leaves no state to undo.
            Exit Sub
        End If

        'salva no servidor
        If Not efetivar_vale_mercadoria(wn_valorparcela) Then
            ' The server step may have recorded the charge before failing, so cancel must try to
            ' delete it by wn_idduplicidade.
            wl_apagarlancamentoaosair = True
            Exit Sub
        End If

        'grava venda, pedido e demais no local
        If Not grava_funcionario_local(wn_valorparcela) Then
            ' The server charge exists but the local sale was rolled back; the flag makes cancel
            ' delete the server record.
            wl_apagarlancamentoaosair = True
            Exit Sub
        End If

        'finaliza
        wn_idduplicidade = GerarNumeroAleatorio8Digitos()
        wl_apagarlancamentoaosair = False

        Dim drPedido As DataRow
        drPedido = tbPedidoCabec.Rows(0)


        'gravar IMPRESSAO VALE MERCADORIA
        stVale.valortotal = drPedido.Item("vltotal")
        stPedidoCliente.numeroimprime = stPedidoCliente.numero
        stVale.nome = cmbFuncionario.Text
        stVale.qtdparcelas = SpinEdit1.EditValue
        stVale.vlparcelas = wn_valorparcela
        stVale.vencimento = dteVale.DateTime
        stPedidoCliente.valemercadoria = True

        drPedido = Nothing

        stVale.confirma = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Asks the server for the employee's existing totals for the expense code over the months the
    ''' new parcels cover, then rejects if any single month's total plus one parcel exceeds the
    ''' limit.
    ''' </summary>
    Function limites_vale(ByVal wn_valorparcela As Single, ByVal wn_limite As Single) As Boolean
        Dim wn_coddespesa As Integer = ds.Tables("func_pd").Rows(0).Item("codigo")

        Dim tbLimitesFuncionario As New DataTable
        Dim wl_vf As Boolean = True

        'obter parcelas
        Dim wdf_datainicio As Date = dteVale.DateTime
        ' The months queried run from the first day of the due date's month to the last day of the
        ' month qtdparcelas - 1 later; e.g. 3 parcels starting in March query March 1 to the end
        ' of May.
        Dim wn_qtdparcelas As Integer = SpinEdit1.EditValue

        'mesinicio e datafim
        Dim wdf_mesinicio As Date = primeiro_dia(wdf_datainicio)
        Dim wdf_mesfim As Date
        wdf_mesfim = wdf_mesinicio.AddMonths(wn_qtdparcelas - 1)
        wdf_mesfim = ultimo_dia(wdf_mesfim)

        exibir_aguardando()

        ' A thrown exception on either path is turned into wl_vf = False so the wait screen is
        ' always closed before the error message.
        If wc_tipoacesso = "D" Then
            Try
                tbLimitesFuncionario = WebServiceLocal.frmLimitesVale(wn_wregcliente, cmbFuncionario.EditValue, wn_coddespesa, wdf_mesinicio, wdf_mesfim)
            Catch ex As Exception
                wl_vf = False
            End Try
        Else
            Try
                Dim xcn As New webLordaNor.ServiceNVSoapClient
                xcn.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbLimitesFuncionario = xcn.frmLimitesVale(wn_wregcliente, cmbFuncionario.EditValue, wn_coddespesa, wdf_mesinicio, wdf_mesfim)
                xcn.Close()
            Catch ex As Exception
                wl_vf = False
            End Try
        End If


        fechar_aguardando()

        If Not wl_vf Then
            erro_comum("Não foi possível conferir limites do funcionário.")
            Return False
        End If

        ' An empty result is treated as failure rather than as zero usage, so the save is blocked
        ' when limits cannot be read.
        If tb_Vazia(tbLimitesFuncionario) Then
            mensagem("Atenção!", "Não foi possível conferir limites do funcionário.")
            Return False
        End If

        'percorrer todos os meses
        Dim wn_contador As Integer

        Dim wn_contadorlimites As Integer
        Dim wn_mes, wn_ano As Integer
        Dim wc_mesano As String
        Dim wn_totalmes As Single


        ' Checks one month per parcel, starting at the due date's month.
        For wn_contador = 1 To SpinEdit1.EditValue
            'definir mes
            wdf_datainicio = dteVale.DateTime.AddMonths(wn_contador - 1)
            wn_mes = wdf_datainicio.Month
            wn_ano = wdf_datainicio.Year
            wc_mesano = strzeron(wn_mes, 2) & "/" & strzeron(wn_ano, 4)

            'total do mes
            wn_totalmes = 0

            ' Sums every returned row for this month and year, since the server may return more
            ' than one row per month.
            For wn_contadorlimites = 0 To tbLimitesFuncionario.Rows.Count - 1
                If tbLimitesFuncionario.Rows(wn_contadorlimites).Item("mes") = wn_mes And tbLimitesFuncionario.Rows(wn_contadorlimites).Item("ano") = wn_ano Then
                    wn_totalmes = wn_totalmes + tbLimitesFuncionario.Rows(wn_contadorlimites).Item("totalmes")
                End If
            Next

            'se ultrapassar limite
            If (wn_totalmes + wn_valorparcela) > wn_limite Then
                ' E.g. limit 300, month total 250 and parcel 60 gives 310 > 300, so the month is
                ' named and the save stops; a sum exactly equal to the limit passes.
                mensagem("Atenção!", "Valor acumulado de parcelas para " & wc_mesano & ", ultrapassa valor do limite do funcionário.")
                Return False
            End If
        Next

        'saiu liberado
        Return True
    End Function

    ''' <summary>
    ''' Records the charge on the server as employee expense and payables, sending the parcel value,
    ''' count, due date, order value and wn_idduplicidade; on success keeps the returned codigo in
    ''' wn_chaveauxiliar for the local sale.
    ''' </summary>
    Function efetivar_vale_mercadoria(ByVal wn_valorparcela As Single) As Boolean
        Dim wl_vf As Boolean = True
        Dim tbretorno As New DataTable

        Dim wn_coddespesa As Integer = ds.Tables("func_pd").Rows(0).Item("codigo")

        Dim wc_obs As String = ""
        ' Builds the observation text with the parcel count, singular for one parcel.
        If SpinEdit1.EditValue = 1 Then
            wc_obs = "VALE MERCADORIA FEITO EM 1 PARCELA"
        Else
            wc_obs = "VALE MERCADORIA FEITO EM " & SpinEdit1.EditValue & " PARCELAS"
        End If



        ' Finally closes the wait screen whether the call succeeds or throws.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.frmPDFuncionarioIncluir_VM_ContasPagar(wn_wregcliente, cmbFuncionario.EditValue, wn_coddespesa, stLoja.codigo, Date.Today, dteVale.DateTime, wn_valorparcela, SpinEdit1.EditValue, wc_obs, stUsuario.codigo, stPedidoCliente.valorpedido, wn_idduplicidade)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim xcn As New webLordaNor.ServiceNVSoapClient
                xcn.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbretorno = xcn.frmPDFuncionarioIncluir_VM_ContasPagar(wn_wregcliente, cmbFuncionario.EditValue, wn_coddespesa, stLoja.codigo, Date.Today, dteVale.DateTime, wn_valorparcela, SpinEdit1.EditValue, wc_obs, stUsuario.codigo, stPedidoCliente.valorpedido, wn_idduplicidade)
                xcn.Close()
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' A connection failure and a rejection are reported differently: the first as a server
        ' message, the second with the server's own mensagem text.
        If Not wl_vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The server answers with one row whose vf column tells success, with mensagem on failure
        ' and codigo on success.
        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Return False
        End If

        'finalizar
        wn_chaveauxiliar = tbretorno.Rows(0).Item("codigo")
        Return True
    End Function

    ''' <summary>
    ''' Writes the local sale for the order in one transaction: header, items, stand item removal,
    ''' order closure, payment row and queue row; any failure rolls all of it back and returns
    ''' False.
    ''' </summary>
    Function grava_funcionario_local(ByVal wn_valorparcela As Single) As Boolean
        'declarar
        Dim drPedido As DataRow
        Dim cm As New SqlCommand

        'montar o insert de venda_cabec
        cm.Connection = cnLoja
        ' Status 2, chaveretaguarda 0 and valemercadoria 1 are fixed in the SQL text; everything
        ' else comes from the order header, the logged-in user, the store and this form.
        cm.CommandText = "insert into venda_cabec (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,cliente,data,hora,vldesconto,vlliquido,obs,tiposn,cod_status,chaveretaguarda,bccomissao,chaveauxiliar,valemercadoria,cod_funcionario,cod_usuariodesconto,cod_usuariotroca) values (@pcod_vendatipo,@pcod_vendamovimento,@pcod_usuario,@pcod_vendedor,@pcod_pedido,@pcod_caixaloja,@pcod_estacao,@pcliente,@pdata,@phora,@pvldesconto,@pvlliquido,@pobs,@ptiposn,2,0,@pbccomissao,@pchaveauxiliar,1,@pcod_funcionario,@pcod_usuariodesconto,@pcod_usuariotroca)"
        cm.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        cm.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        cm.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cm.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cm.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        cm.Parameters.Add("pcod_estacao", SqlDbType.VarChar)
        cm.Parameters.Add("pcliente", SqlDbType.VarChar)
        cm.Parameters.Add("pdata", SqlDbType.Date)
        cm.Parameters.Add("phora", SqlDbType.VarChar)
        cm.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cm.Parameters.Add("pobs", SqlDbType.VarChar)
        cm.Parameters.Add("ptiposn", SqlDbType.Bit)
        cm.Parameters.Add("pbccomissao", SqlDbType.Decimal)
        cm.Parameters.Add("pchaveauxiliar", SqlDbType.Int)
        cm.Parameters.Add("pcod_funcionario", SqlDbType.Int)
        cm.Parameters.Add("pcod_usuariodesconto", SqlDbType.Int)
        cm.Parameters.Add("pcod_usuariotroca", SqlDbType.Int)

        'parametros
        drPedido = tbPedidoCabec.Rows(0)
        cm.Parameters("pcod_vendatipo").Value = drPedido.Item("cod_vendatipo")
        cm.Parameters("pcod_vendamovimento").Value = 0
        cm.Parameters("pcod_usuario").Value = stUsuario.codigo
        cm.Parameters("pcod_vendedor").Value = drPedido.Item("cod_vendedor")
        cm.Parameters("pcod_pedido").Value = drPedido.Item("codigo")
        cm.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
        cm.Parameters("pcod_estacao").Value = stLoja.estacao
        cm.Parameters("pcliente").Value = drPedido.Item("cliente")
        ' The sale date is the cash register's operating date, not the computer's date.
        cm.Parameters("pdata").Value = stMensagemCaixa.data_operacao
        cm.Parameters("phora").Value = hora_minuto_segundo()
        cm.Parameters("pvldesconto").Value = drPedido.Item("vldesconto")
        cm.Parameters("pvlliquido").Value = drPedido.Item("vltotal")
        cm.Parameters("pobs").Value = "VALE MERCADORIA - " & Trim(cmbFuncionario.Text)
        ' The register's operator rules for commission come from the vale mercadoria payment
        ' method row loaded from the server.
        cm.Parameters("ptiposn").Value = True

        'verificar se acumula comissao
        If ds.Tables("venda_pagto").Rows(0).Item("pagacomissao") = "N" Then
            ' A pagacomissao of "N" gives a commission base of 0; any other value makes the whole
            ' order total the base.
            cm.Parameters("pbccomissao").Value = 0
        Else
            cm.Parameters("pbccomissao").Value = drPedido.Item("vltotal")
        End If

        ' Links the local sale to the server record created just before in
        ' efetivar_vale_mercadoria.
        cm.Parameters("pchaveauxiliar").Value = wn_chaveauxiliar

        'funcionario
        cm.Parameters("pcod_funcionario").Value = cmbFuncionario.EditValue

        cm.Parameters("pcod_usuariodesconto").Value = drPedido.Item("cod_usuariodesconto")
        cm.Parameters("pcod_usuariotroca").Value = drPedido.Item("cod_usuariotroca")
        drPedido = Nothing

        'obter chave da venda gravada
        Dim cmChaveRetaguarda As New SqlCommand
        cmChaveRetaguarda.Connection = cnLoja
        ' The new sale's key is read back as the highest codigo for this register; this runs
        ' inside the same transaction right after the insert.
        cmChaveRetaguarda.CommandText = "select top 1 codigo from venda_cabec where cod_caixaloja=@pcod_caixaloja order by codigo desc"
        cmChaveRetaguarda.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        cmChaveRetaguarda.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa

        'montar o insert de venda_itens
        Dim cmItem As New SqlCommand
        cmItem.Connection = cnLoja
        ' retornobanca is fixed at 0 for every item of this sale.
        cmItem.CommandText = "insert into venda_item (cod_venda,cod_produto,qtde,precopadrao,desconto_v,precoliquido,precototal,operacao,retornobanca) values (@pcod_venda,@pcod_produto,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido,@pprecototal,@poperacao,0)"
        cmItem.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmItem.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmItem.Parameters.Add("pqtde", SqlDbType.Int)
        cmItem.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        cmItem.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        cmItem.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cmItem.Parameters.Add("pprecototal", SqlDbType.Decimal)
        cmItem.Parameters.Add("poperacao", SqlDbType.VarChar)


        'declarando comando de travar pedido
        Dim cmpedido As New SqlCommand
        cmpedido.Connection = cnLoja
        ' Moves the order to status 2 and stores the voucher details on it, which is what makes
        ' carrega_pedido refuse the same order later.
        cmpedido.CommandText = "update pedido_cabec set cod_status=2,valemercadoriaefetivado=@pvalemercadoriaefetivado,vale_nome=@pvale_nome,vale_qtdparcelas=@pvale_qtdparcelas,vale_vlparcelas=@pvale_vlparcelas,vale_vencimento=@pvale_vencimento where codigo=@pcodigo"
        cmpedido.Parameters.Add("pvalemercadoriaefetivado", SqlDbType.Bit)
        cmpedido.Parameters.Add("pvale_nome", SqlDbType.VarChar)
        cmpedido.Parameters.Add("pvale_qtdparcelas", SqlDbType.Int)
        cmpedido.Parameters.Add("pvale_vlparcelas", SqlDbType.Decimal)
        cmpedido.Parameters.Add("pvale_vencimento", SqlDbType.Date)
        cmpedido.Parameters.Add("pcodigo", SqlDbType.Int)

        cmpedido.Parameters("pvalemercadoriaefetivado").Value = True
        cmpedido.Parameters("pvale_nome").Value = cmbFuncionario.Text
        cmpedido.Parameters("pvale_qtdparcelas").Value = SpinEdit1.EditValue
        cmpedido.Parameters("pvale_vlparcelas").Value = wn_valorparcela
        cmpedido.Parameters("pvale_vencimento").Value = dteVale.DateTime
        cmpedido.Parameters("pcodigo").Value = tbPedidoCabec.Rows(0).Item("codigo")

        'declarar t_pagtos
        Dim cmVendaPagto As New SqlCommand
        cmVendaPagto.Connection = cnLoja
        ' One payment row for the whole sale: the order total with the chosen number of parcels.
        cmVendaPagto.CommandText = "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas) values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas)"
        cmVendaPagto.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmVendaPagto.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cmVendaPagto.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmVendaPagto.Parameters.Add("pparcelas", SqlDbType.Int)


        'registro fila
        Dim cmFila As New SqlCommand
        cmFila.Connection = cnLoja
        cmFila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cmFila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cmFila.Parameters.Add("pchave", SqlDbType.Int)

        ' Queue record type 3 is used for these sales; its key is the new sale codigo.
        cmFila.Parameters("ptiporegistro").Value = 3

        'variaveis banca
        Dim wn_chavebancacabec As Integer
        Dim wn_qtdebancaitem As Integer

        'obter chavebanca
        Dim cmChaveBanca As New SqlCommand
        cmChaveBanca.Connection = cnLoja
        ' These four commands handle items that came from a stand (banca): find the stand, delete
        ' the item row, recount the stand's items and store the new count.
        cmChaveBanca.CommandText = "select cod_banca from banca_item where codigo=@pcodigo"
        cmChaveBanca.Parameters.Add("pcodigo", SqlDbType.Int)

        'qtde em banca_item
        Dim cmQtdeBancaItem As New SqlCommand
        cmQtdeBancaItem.Connection = cnLoja
        cmQtdeBancaItem.CommandText = "select count(codigo) from banca_item where cod_banca=@pcod_banca"
        cmQtdeBancaItem.Parameters.Add("pcod_banca", SqlDbType.Int)

        'gravar qtde em banca_item
        Dim cmGravarBanca As New SqlCommand
        cmGravarBanca.Connection = cnLoja
        cmGravarBanca.CommandText = "update banca_cabec set qtde=@pqtde where codigo=@pcodigo"
        cmGravarBanca.Parameters.Add("pqtde", SqlDbType.Int)
        cmGravarBanca.Parameters.Add("pcodigo", SqlDbType.Int)

        'excluir itens vendidos
        Dim cmExluirItensVendidos As New SqlCommand
        cmExluirItensVendidos.Connection = cnLoja
        cmExluirItensVendidos.CommandText = "delete from banca_item where codigo=@pcodigo"
        cmExluirItensVendidos.Parameters.Add("pcodigo", SqlDbType.Int)

        'execultando
        Dim wn_chaveretaguarda As Integer
        Dim wn_contador As Integer
        Dim ctrLoja As SqlTransaction

        ' Reset before the item loop; they only take new values for items with a nonzero
        ' chavebanca.
        wn_chavebancacabec = 0
        wn_qtdebancaitem = 0

        Try
            'cria a trasacao para o banco local
            abrir_cnSQL(cnLoja)
            ' Every command below is bound to this one transaction, so the commit or rollback
            ' covers them all together.
            ctrLoja = cnLoja.BeginTransaction

            'ligar comandos com a transacao
            cm.Transaction = ctrLoja
            ' A command left without the transaction would fail while the transaction is open on
            ' the connection.
            cmChaveRetaguarda.Transaction = ctrLoja
            cmItem.Transaction = ctrLoja
            cmpedido.Transaction = ctrLoja
            cmVendaPagto.Transaction = ctrLoja
            cmFila.Transaction = ctrLoja
            cmChaveBanca.Transaction = ctrLoja
            cmQtdeBancaItem.Transaction = ctrLoja
            cmGravarBanca.Transaction = ctrLoja
            cmExluirItensVendidos.Transaction = ctrLoja
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        ' Step order matters: the sale header must exist before its key can be read, and that key
        ' is needed for items, payment and queue rows.
        Try
            'Montando os comandos de transação
            'Gravar Venda
            cm.ExecuteNonQuery()

            'Obtendo chave retaguarda
            wn_chaveretaguarda = cmChaveRetaguarda.ExecuteScalar

            'Gravar itens
            For wn_contador = 0 To tbPedidoItem.Rows.Count - 1
                ' Reads from tbPedidoItem rather than the display table, because precototal is
                ' only present there.
                drPedido = tbPedidoItem.Rows(wn_contador)
                cmItem.Parameters("pcod_venda").Value = wn_chaveretaguarda
                cmItem.Parameters("pcod_produto").Value = drPedido.Item("cod_produto")
                cmItem.Parameters("pqtde").Value = drPedido.Item("qtde")
                cmItem.Parameters("pprecopadrao").Value = drPedido.Item("precopadrao")
                cmItem.Parameters("pdesconto_v").Value = drPedido.Item("desconto_v")
                cmItem.Parameters("pprecoliquido").Value = drPedido.Item("precoliquido")
                cmItem.Parameters("pprecototal").Value = drPedido.Item("precototal")
                cmItem.Parameters("poperacao").Value = drPedido.Item("operacao")

                cmItem.ExecuteNonQuery()

                ' A chavebanca of 0 means the item is not from a stand and skips the stand
                ' updates.
                If drPedido.Item("chavebanca") <> 0 Then
                    'obter cod_banca
                    cmChaveBanca.Parameters("pcodigo").Value = drPedido.Item("chavebanca")
                    ' The stand code is read before deleting the item, because afterwards the row
                    ' holding it is gone.
                    wn_chavebancacabec = cmChaveBanca.ExecuteScalar

                    'excluir item vendido de banca_item
                    cmExluirItensVendidos.Parameters("pcodigo").Value = drPedido.Item("chavebanca")
                    ' Deleting before counting makes the new count exclude the item just sold;
                    ' e.g. a stand with 5 items stores 4.
                    cmExluirItensVendidos.ExecuteNonQuery()

                    'obter qtde em banca_item
                    cmQtdeBancaItem.Parameters("pcod_banca").Value = wn_chavebancacabec
                    wn_qtdebancaitem = cmQtdeBancaItem.ExecuteScalar

                    'gravar qtde em banca_item
                    cmGravarBanca.Parameters("pqtde").Value = wn_qtdebancaitem
                    cmGravarBanca.Parameters("pcodigo").Value = wn_chavebancacabec
                    cmGravarBanca.ExecuteNonQuery()
                End If
                drPedido = Nothing
            Next

            'Gravar efetivar pedido de venda
            cmpedido.ExecuteNonQuery()

            'Gravar forma de pagamento
            cmVendaPagto.Parameters("pcod_venda").Value = wn_chaveretaguarda
            ' The payment method code is the first venda_pagto row from the server.
            cmVendaPagto.Parameters("pcod_vendapagto").Value = ds.Tables("venda_pagto").Rows(0).Item("codigo")
            cmVendaPagto.Parameters("pvalor").Value = tbPedidoCabec.Rows(0).Item("vltotal")
            cmVendaPagto.Parameters("pparcelas").Value = SpinEdit1.EditValue
            cmVendaPagto.ExecuteNonQuery()

            'Grava fila
            cmFila.Parameters("pchave").Value = wn_chaveretaguarda
            cmFila.ExecuteNonQuery()

            'finaliza
            ctrLoja.Commit()
            ' The connection is closed only after commit; the queue indicator is refreshed
            ' afterwards, outside the transaction.
            fechar_cn(cnLoja)

            acerta_barra_fila()
            Return True

        Catch ex As Exception
            ' Rolling back undoes every local write of this call; the server record is not touched
            ' here, which is why the caller sets wl_apagarlancamentoaosair.
            ctrLoja.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Lets the user pick an employee not in the loaded list through a search dialog; the dialog
    ''' reports its result through stFuncionario.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        'dlgBuscaFuncionarioRede
        stFuncionario.confirma = False
        frmBuscaFuncionarioRede.ShowDialog()

        If stFuncionario.confirma Then
            Dim wn_contador As Integer
            Dim wl_existe As Boolean
            ' Looks for the chosen code already in func_cadastro to avoid adding a duplicate row.
            For wn_contador = 0 To ds.Tables("func_cadastro").Rows.Count - 1
                With ds.Tables("func_cadastro").Rows(wn_contador)
                    If .Item("codigo") = stFuncionario.codigo Then
                        wl_existe = True
                        Exit For
                    End If
                End With

            Next
            ' Copies the name, description, block flag and limit, so navFecharVenda finds them by
            ' codigo exactly as for loaded employees.
            If Not wl_existe Then
                ds.Tables("func_cadastro").Rows.Add()
                With ds.Tables("func_cadastro").Rows(ds.Tables("func_cadastro").Rows.Count - 1)
                    .Item("codigo") = stFuncionario.codigo
                    .Item("nome") = stFuncionario.nome
                    .Item("descricao") = stFuncionario.descricao
                    .Item("optBloqueioVM") = stFuncionario.optBloqueioVM
                    .Item("VMlimite") = stFuncionario.VMlimite
                End With

                ' Accepting changes makes the added row count as unchanged data in the table.
                ds.Tables("func_cadastro").AcceptChanges()
            End If
            ' Selecting the employee works whether the row was just added or already there.
            cmbFuncionario.EditValue = stFuncionario.codigo
        End If
    End Sub


    ''' <summary>
    ''' With a pending server record the form closes only after the delete succeeds; if it fails the
    ''' form stays open so the user can try again.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If wl_apagarlancamentoaosair Then
            If apagar_duplicidade_lancamento() Then Me.Dispose()
        Else
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Asks the server to delete today's record for this store made with wn_idduplicidade; returns
    ''' True only when the server answers with vf set.
    ''' </summary>
    Function apagar_duplicidade_lancamento() As Boolean
        Dim wl_vf As Boolean = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Date.Today is sent along with the id, so the delete targets a record made on the
                ' same day.
                tbRetorno = WebServiceLocal.frmPDFuncionarioExcluirDuplicidade(wn_wregcliente, stLoja.codigo, Date.Today, wn_idduplicidade)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim xcn As New webLordaNor.ServiceNVSoapClient
                xcn.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbRetorno = xcn.frmPDFuncionarioExcluirDuplicidade(wn_wregcliente, stLoja.codigo, Date.Today, wn_idduplicidade)
                xcn.Close()
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor. Tente novamente.")
            Return False
        End If

        ' Same reply shape as the insert: vf for the outcome and mensagem for the error shown to
        ' the user.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Return False
        End If

        'finaliza
        Return True
    End Function

End Class
End Namespace
