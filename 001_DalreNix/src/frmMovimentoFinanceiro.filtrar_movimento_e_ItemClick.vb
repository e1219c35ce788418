' Loads the store's finished and cancelled sales for a date range into a grid and runs the actions
' on the selected sale: printing, details, issuing an NFC-e, printing a receipt, fixing payment,
' seller or date, moving the sale to another cash register and cancelling. filtrar_movimento fills
' tbMovimento, which backs VendacabecBindingSource and GridView1. Each button handler reads the
' selected row through wn_linhadev(GridView1) and passes data to modal dialogs through shared
' structures (stCupomFiscal, stFecharVenda, stVale, stNFCe) or flags such as wl_confirma.
' Cancelling updates the sale, reopens its order and queues sync records in one SQL transaction,
' and only after the commit cancels the electronic invoice by its access key.
Imports System.Data.SqlClient
Imports System.ServiceModel

Namespace DalreNix
Partial Public Class frmMovimentoFinanceiro
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False without touching the grid when the period is refused or the query fails. It
    ''' returns True after the grid has been rebound, so callers can refresh the grid simply by
    ''' calling it again.
    ''' </summary>
    Public Function filtrar_movimento() As Boolean
        Dim da As SqlDataAdapter
        Dim cm As SqlCommand

        ' A store limit of 0 turns the age check off. With a limit of 30, a wd_inicio 31 days
        ' before today gives wd_dias = 31 > 30, and the query is refused. A wd_inicio exactly 30
        ' days back is still allowed.
        If tbLoja.Rows(0)("qtddiasmovimentocaixa") <> 0 Then
            Dim wd_dias As Integer = DateDiff(DateInterval.Day, wd_inicio, Today)

            If wd_dias > tbLoja.Rows(0)("qtddiasmovimentocaixa") Then
                mensagem("Atenção!", "Período não autorizado para consulta.")
                Return False
            End If
        End If

        ' The table is cleared before every fill so that repeated refreshes (after the date or
        ' cash-register dialogs) don't pile up rows. If the query then fails, the grid stays
        ' empty.
        tbMovimento.Rows.Clear()
        da = New SqlDataAdapter
        cm = New SqlCommand
        cm.Connection = cnLoja
        ' marcar is a constant false bit added to every row as a selectable column. Only status 2
        ' and 3 rows are loaded, so a sale cancelled later (status 3) stays listed. Both date
        ' bounds are inclusive.
        cm.CommandText = "SELECT cast(0 as bit) as marcar,* FROM venda_cabec WHERE (data >= @pinicio) AND (data <= @pfinal) and (cod_status=2 or cod_status=3) ORDER BY data,hora"
        cm.Parameters.Add("pinicio", SqlDbType.Date)
        cm.Parameters.Add("pfinal", SqlDbType.Date)
        cm.Parameters("pinicio").Value = wd_inicio
        cm.Parameters("pfinal").Value = wd_final

        Try
            da = New SqlDataAdapter(cm)
            da.Fill(tbMovimento)
            VendacabecBindingSource.DataSource = tbMovimento
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Every button in this form checks access with the pair 10, 120 and its own third code
        ' (10, 20, 30 … 90). The order of the row, rule and access checks differs from handler to
        ' handler.
        If verifica_acesso_botao(10, 120, 10) = False Then
            Exit Sub
        End If

        ' The report title carries the queried range in short-date format, taken from the same
        ' wd_inicio and wd_final the query used.
        botao_imprimir(GridControl1, GridView1, "Movimento de Caixa - " + Format(wd_inicio, "d") + " até " + Format(wd_final, "d"), True)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If verifica_acesso_botao(10, 120, 20) = False Then
            Exit Sub
        End If

        frmMovimentoFinanceiroDetalhe.ShowDialog()
    End Sub

    ''' <summary>
    ''' Issues an NFC-e for an already finished sale. The sale must pass the marketplace block and
    ''' be of type below 4. It also needs a positive net value, tiposn still True (no NFC-e yet) and
    ''' status 2. The user must confirm twice, first here and then in the CPF dialog.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim dr As DataRow

        If verifica_acesso_botao(10, 120, 30) = False Then
            Exit Sub
        End If

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        dr = tbMovimento.Rows(wn_linhadev(GridView1))

        If bloqueio_pedidos_marketplace(dr("cod_pedidomp")) = False Then
            Exit Sub
        End If

        If dr("cod_vendatipo") >= 4 Then
            mensagem("Atenção!", "Não pode ser emitida NFC-e para este tipo de operação.")
            Exit Sub
        End If

        If dr("vlliquido") <= 0 Then
            mensagem("Atenção!", "Valor inválido para emissão da NFC-e.")
            Exit Sub
        End If

        ' tiposn True marks a sale that has no NFC-e yet. A successful issue sets it to False
        ' below, so the same sale can't be issued twice from this grid.
        If dr("tiposn") = False Then
            mensagem("Atenção!", "Já foi emitida NFC-e para esta venda.")
            Exit Sub
        End If

        If dr("cod_status") <> 2 Then
            mensagem("Atenção!", "Esta venda não está com status de EMITDA. Não pode ser feita NFC-e.")
            Exit Sub
        End If

        If confirma("Emitir NFC-e", "Confirma emissão da NFC-e para esta venda ?") = False Then
            Exit Sub
        End If

        ' confirma is reset before frmCPF opens, so closing the dialog without confirming leaves
        ' it False and the handler stops.
        stCupomFiscal.confirma = False
        ' codpessoa defaults to 1. A trimmed document of 18 characters, the length of a punctuated
        ' CNPJ (a punctuated CPF has 14), switches it to 2. An empty document keeps 1 with an
        ' empty cpfcnpj.
        stFecharVenda.codpessoa = 1

        If Trim(dr("cpfcnpj")) = "" Then
            stFecharVenda.cpfcnpj = ""
        Else
            stFecharVenda.cpfcnpj = Trim(dr("cpfcnpj"))
            If Len(stFecharVenda.cpfcnpj) = 18 Then
                stFecharVenda.codpessoa = 2
            End If
        End If

        stCupomFiscal.cpf = ""
        stCupomFiscal.naoaceitartecla = True
        stCupomFiscal.botaoconfirma = "Emitir NFC-e"
        stCupomFiscal.cupomtroca = False
        frmCPF.ShowDialog()

        If stCupomFiscal.confirma = False Then
            Exit Sub
        End If

        ' On success the local row is marked issued and the returned XML is stored. AcceptChanges
        ' keeps the row from counting as modified. The back office is then updated through
        ' mudar_tiposn. If that update fails, the user only sees a message and the local row stays
        ' marked issued.
        If EmitirNFCe.reemitir_cupom_fiscal(dr("codigo")) = True Then
            tbMovimento.Rows(wn_linhadev(GridView1))("tiposn") = False
            tbMovimento.Rows(wn_linhadev(GridView1))("xmlsat") = stNFCe.xmlsat
            tbMovimento.Rows(wn_linhadev(GridView1)).AcceptChanges()

            If mudar_tiposn(dr("codigo"), stCupomFiscal.cpf, stNFCe.chDfe, stNFCe.xmlsat, stNFCe.cnpjemissor, stNFCe.nfcenumero, stNFCe.nfceserie) = True Then
                acerta_barra_fila()
            Else
                mensagem("Atenção!", "Não foi possível mudar o tipo de emissão na Retaguarda.")
            End If
        End If

        dr = Nothing
    End Sub

    ''' <summary>
    ''' Prints an operation receipt, only for sale types 4 and above, the types the NFC-e handler
    ''' rejects. An "FF" movement also needs release from the back office first.
    ''' </summary>
    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        Dim dr As DataRow
        Dim wc_cop As String

        If verifica_acesso_botao(10, 120, 40) = False Then
            Exit Sub
        End If

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        dr = tbMovimento.Rows(wn_linhadev(GridView1))

        If dr("cod_vendatipo") < 4 Then
            mensagem("Atenção!", "Não pode ser impresso comprovante para este tipo de operação.")
            Exit Sub
        End If

        ' find_dataset looks up the movement's operation code in tbVendaMovimento, matching
        ' cod_vendamovimento against IDmovimento.
        wc_cop = find_dataset(tbVendaMovimento, "codigo", "IDmovimento", dr("cod_vendamovimento"))

        If wc_cop = "FF" Then
            If libera_imp_funcionarios() = False Then
                mensagem("Atenção!", "Impressão não liberada pela retaguarda.")
                Exit Sub
            End If
        End If

        impressao_caixa.impressao_comprovante_opercao(dr("codigo"), True)

        dr = Nothing
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If validacao_corrigir_pagamento() = False Then
            Exit Sub
        End If

        If verifica_acesso_botao(10, 120, 50) = False Then
            Exit Sub
        End If

        ' The sale date is handed to the correction dialog through the shared wd_datafinanceiro,
        ' so it must be set before ShowDialog.
        wd_datafinanceiro = tbMovimento.Rows(wn_linhadev(GridView1))("data")
        frmMovimentoFinanceiroCorrigir.ShowDialog()
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If validacao_corrigir_vendedor() = False Then
            Exit Sub
        End If

        If verifica_acesso_botao(10, 120, 60) = False Then
            Exit Sub
        End If

        frmMovimentoFinanceiroVendedor.ShowDialog()
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        ' No selected-row check is made in this handler before the date-change validation.
        If validacao_corrigir_data() = False Then
            Exit Sub
        End If

        If verifica_acesso_botao(10, 120, 70) = False Then
            Exit Sub
        End If

        ' wl_confirma is cleared first so that only a confirmed change in the dialog triggers a
        ' reload. A new date may move the sale outside the loaded range, and the reload handles
        ' that.
        wl_confirma = False
        frmMovimentoFinanceiroData.ShowDialog()

        If wl_confirma = True Then
            filtrar_movimento()
        End If
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        ' Mode 2 blocks the transfer outright for the guarded operation codes. There is no
        ' administrator override in this mode.
        If Bloqueio_Cancelamento_Drameto_Crediario(2) = True Then
            Exit Sub
        End If

        If validacao_transferir_de_caixa() = False Then
            Exit Sub
        End If

        If verifica_acesso_botao(10, 120, 80) = False Then
            Exit Sub
        End If

        wl_confirma = False
        frmMovimentoFinanceiroTransferirCaixa.ShowDialog()

        If wl_confirma = True Then
            filtrar_movimento()
        End If
    End Sub

    ''' <summary>
    ''' Returns True to block the caller. With no valid row it blocks. For any wn_registrocliente
    ''' other than 2048620 it never blocks. For that value, only "PC" or "FC" movements are guarded:
    ''' mode 1 allows an administrator override and mode 2 refuses. Any other code or mode returns
    ''' False.
    ''' </summary>
    Public Function Bloqueio_Cancelamento_Drameto_Crediario(wn_tipooperacao As Integer) As Boolean
        Dim wn_linha As Integer
        Dim wn_cod As Integer
        Dim wc_cop As String

        If linha_valida(GridView1) = False Then
            'da pra permitir porque a validaçao vai ter problema
            Return True
        End If

        If wn_registrocliente <> 2048620 Then
            Return False
        End If

        wn_linha = wn_linhadev(GridView1)
        wn_cod = tbMovimento.Rows(wn_linha)("cod_vendamovimento")
        wc_cop = find_dataset(tbVendaMovimento, "codigo", "idMovimento", wn_cod)

        If wc_cop = "PC" Or wc_cop = "FC" Then
            Select Case wn_tipooperacao
                Case 1
                    If confirma("Atenção!", "Operação não autorizada. Quer usar senha de Administrador ?") = False Then
                        Return True
                    End If

                    ' Asks for a user of at most type 20 with cancel permission on the virtual
                    ' keyboard. Only a confirmed login lets the caller go on.
                    stUsuario.confirma = False
                    stUsuario.cod_tipo_maximo = 20
                    stUsuario.permitecancelar = True
                    frmTecladoVirtual.ShowDialog()

                    If stUsuario.confirma = True Then
                        Return False
                    Else
                        Return True
                    End If
                Case 2
                    mensagem("Atenção!", "Operação não autorizada. Entre em contato com a Retaguarda.")
                    Return True
            End Select

        End If

        Return False
    End Function

    ''' <summary>
    ''' Cancels the selected sale. All checks, dialogs, the cashback cancellation and the optional
    ''' invoice cleanup run before any database write. Any refusal exits with the sale unchanged.
    ''' </summary>
    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        Dim dr As DataRow

        If validacao_cancelar_operacao() = False Then
            Exit Sub
        End If

        If verifica_acesso_botao(10, 120, 90) = False Then
            Exit Sub
        End If

        If Bloqueio_Cancelamento_Drameto_Crediario(1) = True Then
            Exit Sub
        End If

        Dim wl_vale As Boolean = False

        ' wl_vale is set only for sale types up to 3 whose generated-cashback check returns False.
        ' The linked cashback is then cancelled later, after every confirmation has passed.
        If tbMovimento.Rows(wn_linhadev(GridView1))("cod_vendatipo") <= 3 Then 'finalizadora vale
            If bloqueio_pedidos_cashbackgerado(tbMovimento.Rows(wn_linhadev(GridView1))("codigocashgerado")) = False Then
                wl_vale = True
            End If
        End If

        dr = tbMovimento.Rows(wn_linhadev(GridView1))

        ' For a marketplace order, a chaveretaguarda of 0 means the handler refuses. Otherwise the
        ' remote order must already be in cancelled status.
        If dr("cod_pedidomp") <> 0 Then
            If dr("chaveretaguarda") = 0 Then
                mensagem("Atenção!", "Para cancelar pedidos RECEBA EM CASA, a comunicação deve ser realizada e o pedido deve ser cancelado na Retaguarda.")
                Exit Sub
            Else
                If verificar_status_pedido_receba_em_casa(dr("cod_pedidomp")) = False Then
                    Exit Sub
                End If
            End If
        End If

        ' The offline check runs before any change, because the NFC-e itself is cancelled only
        ' after the database commit.
        If Trim(dr("sat_chaveacesso")) <> "" Then
            If verificar_se_offline() = True Then
                mensagem("Atenção!", "Sistema de NFC-e está offline no momento. Cancelamento não pode ser efetuado.")
                Exit Sub
            End If
        End If

        Dim wc_cop As String = ""
        wc_cop = find_dataset(tbVendaMovimento, "codigo", "IDmovimento", dr("cod_vendamovimento"))

        Dim wc_vendatipo As String
        wc_vendatipo = find_dataset(tbVendaTipo, "codigo", "descricao", dr("cod_vendatipo"))

        ' The reason is cleared so that a cancellation with no reason dialog writes an empty
        ' motivocancela.
        wc_motivocancelaPUBLIC = ""

        If dr("cod_vendatipo") <= 3 Then
            wl_motivocancelaPUBLIC = False
            ' retorna_variavel_int returns -1 when the setting can't be loaded. A value of 0 means
            ' no reason is required. Any other value opens the reason dialog, which must set
            ' wl_motivocancelaPUBLIC to True.
            wn_tamanhomotivoPUBLIC = retorna_variavel_int("loja", "tamanhomotivovendaex", "", 0)

            If wn_tamanhomotivoPUBLIC = -1 Then
                mensagem("Atenção!", "Não foi possível carregar configurações de cancelamento.")
                Exit Sub
            End If

            If wn_tamanhomotivoPUBLIC <> 0 Then
                frmMotivoCancelamentoPedido.ShowDialog()

                If wl_motivocancelaPUBLIC = False Then
                    Exit Sub
                End If
            End If
        End If

        ' Each operation code has its own cancellation dialog that reports back through
        ' stVale.confirma. VP and FF pass chaveauxiliar, while PC passes the sale codigo. Other
        ' codes use the FF dialog when valemercadoria is set, or else a plain confirmation showing
        ' the type description and the value to two decimals.
        Select Case wc_cop
            Case "VP"
                stVale.codigohistorico = dr("chaveauxiliar")
                stVale.confirma = False
                frmVP_Cancelar.ShowDialog()

                If stVale.confirma = False Then
                    Exit Sub
                End If

            Case "FF"
                stVale.codigohistorico = dr("chaveauxiliar")
                stVale.confirma = False
                stVale.descricaoaux = dr("obs")
                frmDespesaFuncionarioCancelar.ShowDialog()

                If stVale.confirma = False Then
                    Exit Sub
                End If

            Case "PC"
                stVale.confirma = False
                stVale.codigohistorico = dr("codigo")
                frmCredAbrirParcelasBaixadas.ShowDialog()

                If stVale.confirma = False Then
                    Exit Sub
                End If

            Case Else
                If dr("valemercadoria") = True Then
                    stVale.codigohistorico = dr("chaveauxiliar")
                    stVale.confirma = False
                    stVale.descricaoaux = dr("obs")
                    frmDespesaFuncionarioCancelar.ShowDialog()

                    If stVale.confirma = False Then
                        Exit Sub
                    End If
                Else
                    If confirma("Cancelamento", "Confirma cancelamento da operação " + wc_vendatipo + ", valor R$ " + Format(dr("vlliquido"), "n2")) = False Then
                        Exit Sub
                    End If
                End If

        End Select

        ' The cashback is cancelled before the sale update. If it fails, the sale stays active in
        ' the database.
        If wl_vale = True Then
            If cancelar_cashback_vinculado(tbMovimento.Rows(wn_linhadev(GridView1))("codigocashgerado")) = False Then
                Exit Sub
            End If
        End If

        ' Stores with ClienteTroca = 4 run apagar_nfe_acertar_pedido for sale type 2, passing the
        ' grid row index. The cancellation stops if it returns False.
        If stLoja.ClienteTroca = 4 Then
            If dr("cod_vendatipo") = 2 Then
                If apagar_nfe_acertar_pedido(wn_linhadev(GridView1)) = False Then
                    Exit Sub
                End If
            End If
        End If

        Dim cm As SqlCommand
        Dim cm_pedido As SqlCommand
        Dim cm_fila As SqlCommand
        Dim cm_filaPedido As SqlCommand

        ' Sets the sale to status 3 with today's date, the current time and the reason gathered
        ' above.
        cm = New SqlCommand
        cm.Connection = cnLoja
        cm.CommandText = "update venda_cabec set cod_status=3,dtcancela=@pdtcancela,hrcancela=@phrcancela,motivocancela=@pmotivocancela where codigo=@pcodigo"
        cm.Parameters.Add("pdtcancela", SqlDbType.Date)
        cm.Parameters.Add("phrcancela", SqlDbType.VarChar)
        cm.Parameters.Add("pmotivocancela", SqlDbType.VarChar)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)

        cm.Parameters("pdtcancela").Value = Today
        cm.Parameters("phrcancela").Value = hora_minuto_segundo()
        cm.Parameters("pmotivocancela").Value = wc_motivocancelaPUBLIC
        cm.Parameters("pcodigo").Value = dr("codigo")

        cm_pedido = New SqlCommand
        cm_pedido.Connection = cnLoja
        ' Puts the sale's order back to status 1.
        cm_pedido.CommandText = "update pedido_cabec set cod_status=1 where codigo=@pcodigo"
        cm_pedido.Parameters.Add("pcodigo", SqlDbType.Int)

        cm_pedido.Parameters("pcodigo").Value = dr("cod_pedido")

        cm_fila = New SqlCommand
        cm_fila.Connection = cnLoja
        ' Queues sync record type 4 for the sale. The matching type 6 record for its order is
        ' built below.
        cm_fila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cm_fila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cm_fila.Parameters.Add("pchave", SqlDbType.Int)

        cm_fila.Parameters("ptiporegistro").Value = 4
        cm_fila.Parameters("pchave").Value = dr("codigo")

        cm_filaPedido = New SqlCommand

        cm_filaPedido.Connection = cnLoja
        cm_filaPedido.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cm_filaPedido.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cm_filaPedido.Parameters.Add("pchave", SqlDbType.Int)

        cm_filaPedido.Parameters("ptiporegistro").Value = 6
        cm_filaPedido.Parameters("pchave").Value = dr("cod_pedido")

        Dim tran As SqlTransaction

        ' The connection and transaction are started in a separate Try block. A failure here only
        ' closes the connection and exits, because no command has run yet.
        Try
            abrir_cnSQL(cnLoja)
            tran = cnLoja.BeginTransaction
            cm.Transaction = tran
            cm_pedido.Transaction = tran
            cm_fila.Transaction = tran
            cm_filaPedido.Transaction = tran
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        Try
            cm.ExecuteNonQuery()
            cm_pedido.ExecuteNonQuery()
            cm_fila.ExecuteNonQuery()
            ' The order's queue record is written only when the sale has an order. All writes
            ' commit or roll back together.
            If dr("cod_pedido") <> 0 Then
                cm_filaPedido.ExecuteNonQuery()
            End If

            tran.Commit()
            fechar_cn(cnLoja)
            ' The in-memory row is set to status 3 only after the commit, and AcceptChanges keeps
            ' it from counting as an unsaved edit.
            dr("cod_status") = 3
            dr.AcceptChanges()
            acerta_barra_fila()
        Catch ex As Exception
            tran.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        ' The electronic invoice is cancelled after the sale is already committed as cancelled. If
        ' it fails, the sale stays cancelled without a cancellation key, and cancelar_nfce_chave
        ' has already shown the error.
        Dim wc_chaveAcesso As String
        wc_chaveAcesso = ""
        wc_chaveAcesso = Trim(dr("sat_chaveacesso"))

        If wc_chaveAcesso <> "" Then
            stNFCe.xmlsatcancela = ""
            ' On success the key and the cancellation XML are saved through
            ' grava_chave_cancelamento and copied into the row. AcceptChanges is not called after
            ' this copy.
            If cancelar_nfce_chave(wc_chaveAcesso, dr("cnpjemissor")) = True Then
                grava_chave_cancelamento(wc_chaveAcesso, stNFCe.xmlsatcancela, dr("codigo"))
                dr("sat_chaveacessocancela") = wc_chaveAcesso
                dr("xmlsatcancela") = stNFCe.xmlsatcancela
            End If
        End If

        dr = Nothing
    End Sub

    ''' <summary>
    ''' Builds a query description (table mp_pedido, field cod_status, codigo = the given id) and
    ''' runs it. The query runs locally when wc_tipoacesso is "D" and through the SOAP client at
    ''' wc_cnWeb otherwise. Returns True only when the order's status is 20, showing a message in
    ''' every other case.
    ''' </summary>
    Public Function verificar_status_pedido_receba_em_casa(wn_codpedidomp As Integer) As Boolean
        Dim dt_tabelas As New DataTable("tabelas")
        Dim dt_campos As New DataTable("campos")
        Dim dt_join As New DataTable("join")
        Dim dt_where As New DataTable("where")
        Dim dt_order As New DataTable("order")
        Dim dt_group As New DataTable("group")

        tabelas_SELECT_criar(dt_tabelas, dt_campos, dt_join, dt_where, dt_order, dt_group)
        tabelas_SELECT_inserirtabela(dt_tabelas, "mp_pedido", "mp_pedido", 0)
        tabelas_SELECT_inserircampos(dt_campos, "mp_pedido", "mp_pedido.cod_status")
        tabelas_SELECT_inserirwhere(dt_where, "mp_pedido", "mp_pedido.codigo", "Int", wn_codpedidomp, Today, "", 0, False, "=")

        Dim dt_rcebaemcasa As New DataTable

        exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try
                dt_rcebaemcasa = select_tabelas_padrao_unica(wn_wregcliente, dt_tabelas, dt_campos, dt_where, dt_join, dt_order, dt_group)
            Catch ex As Exception
                ' Clearing the columns marks a failed load. The two checks below tell a failed
                ' load apart from a query that found no order.
                dt_rcebaemcasa.Columns.Clear()
            End Try

        Else
            Dim objWeb As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                objWeb = New webLordaNor.ServiceNVSoapClient
                objWeb.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                dt_rcebaemcasa = objWeb.select_tabelas_padrao_unica(wn_wregcliente, dt_tabelas, dt_campos, dt_where, dt_join, dt_order, dt_group)
                objWeb.Close()
            Catch ex As Exception
                ' A faulted client is aborted rather than closed, as WCF channels in the Faulted
                ' state can't be closed cleanly.
                If objWeb IsNot Nothing Then objWeb.Abort()
                dt_rcebaemcasa.Columns.Clear()
            End Try
        End If

        fechar_aguardando()

        If tb_Vazia(dt_rcebaemcasa) = True Then
            erro_comum("Erro ao carregar status do Pedido RECEBA EM CASA.")
            Return False
        End If

        If dt_rcebaemcasa.Rows.Count = 0 Then
            mensagem("Atenção!", "Pedido RECEBA EM CASA não encontrado.")
            Return False
        End If

        If dt_rcebaemcasa.Rows(0)("cod_status") <> 20 Then 'Cancelado
            mensagem("Atenção!", "Pedido RECEBA EM CASA deve ser CANCELADO na Retaguarda antes de efetuar o cancelamento na loja.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Cancels an NFC-e by access key and issuer CNPJ. Returns True only when the first result row
    ''' has CStat 135, and leaves the cancellation XML in stNFCe.xmlsatcancela.
    ''' </summary>
    Public Function cancelar_nfce_chave(wc_chaveacesso As String, wc_cnpjemissor As String) As Boolean
        Dim dt_resultado As New DataTable

        ' Cleared up front so that, on any failure, callers never read the XML of an earlier
        ' cancellation.
        stNFCe.xmlsatcancela = ""

        ' If initialization fails, the function returns at once and ACBr_Finalizar is not called.
        If ACBr_Inicializar("on", stNFCe.arquivoINI, True) = False Then
            Return False
        End If

        Dim wl_retornar As Boolean = True
        dt_resultado = ACBr_Cancelar("on", wc_chaveacesso, wc_cnpjemissor)

        If dt_resultado.Rows(0)("CStat") = 135 Then
            stNFCe.xmlsatcancela = dt_resultado.Rows(0)("xmlsatcancela")
            wl_retornar = True
        Else
            erro_comum(dt_resultado.Rows(0)("XMotivo"))
            wl_retornar = False
        End If

        ' Finalization runs after every cancellation attempt, whatever the result, before the
        ' result is returned.
        ACBr_Finalizar("on", stNFCe.exibirmensagens)

        Return wl_retornar
    End Function

End Class
End Namespace
