' Lists customer orders in a grid and lets the operator view, edit, print, cancel, mark exchanges
' as checked, or pick one order for the calling screen, depending on the query type in
' VariaveisPublicas.stPedidoCliente.tipodeconsulta. On load, that type decides which navigation
' links and the date panel are visible. Then filtrar_pedidos fills tbPedidoCabec through
' consulta_pedidos, and carregar_tabelas_locais loads users and the exchange-ticket parameter.
' Each action reads the focused row through wn_linhadev and passes data to other dialogs by
' writing the shared VariaveisPublicas structures before ShowDialog. Database changes run in a
' transaction on cnLoja, and the in-memory row changes only after commit.
Imports System.ServiceModel

Namespace DalreNix
Public Class frmConsultaPedidoCliente
    ''' <summary>
    ''' Order headers shown in the grid. filtrar_pedidos replaces this reference with a new table on
    ''' each successful load, so the binding source has to be reassigned every time.
    ''' </summary>
    Dim tbPedidoCabec As New DataTable
    Dim tbUsuario As New DataTable
    ''' <summary>
    ''' Only the first row's ticketparatroca column is read, to decide whether the
    ''' print-without-value link is shown.
    ''' </summary>
    Dim tbParametros As New DataTable

    ''' <summary>
    ''' Set once the manager password dialog succeeds. For as long as this form stays open, later
    ''' exchange checks and cancellations skip the password prompt.
    ''' </summary>
    Dim wl_senhagerencialinformada As Boolean

    ''' <summary>
    ''' Order matters here: link visibility is set first, and the date pickers must hold today
    ''' before filtrar_pedidos reads them for types 2 to 5.
    ''' </summary>
    Private Sub frmConsultaPedidoCliente_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        wl_senhagerencialinformada = False

        ' All links start visible and the Select below hides those that do not apply. Any type
        ' outside 1 to 5 leaves every link visible and the date panel as designed.
        navSelecionar.Visible = True
        navEditar.Visible = True
        navVerItens.Visible = True
        navImprimir.Visible = True
        navCancelar.Visible = True
        navVistarTroca.Visible = True
        navSair.Visible = True

        'tipos de consultas de pedido
        'tipo = 1 - Pedidos do dia, apenas para visualizar - confirmar (trocas)
        'tipo = 2 - Pedidos do perido
        'tipo = 3 - Pedidos conferir troca
        'tipo = 4 - Pedidos do perido para gerar meio de pagamento
        'tipo = 5 - Pedidos do perido para gerar meio de entrega
        Select Case VariaveisPublicas.stPedidoCliente.tipodeconsulta
            ' Type 1 always queries the fixed window of yesterday to today, so the date panel is
            ' hidden.
            Case 1
                navSelecionar.Visible = False
                navVistarTroca.Visible = False
                fraTopo.Visible = False
            Case 2
                navSelecionar.Visible = False
                navVistarTroca.Visible = False
                fraTopo.Visible = True
            ' Type 3 is for checking exchanges, so the check link is shown while Edit and Cancel
            ' are hidden.
            Case 3
                navSelecionar.Visible = False
                navVistarTroca.Visible = True
                navEditar.Visible = False
                navCancelar.Visible = False
                fraTopo.Visible = False
            ' Types 4 and 5 are selection modes: the caller expects an order number back, so
            ' Select is shown and Cancel hidden.
            Case 4
                navSelecionar.Visible = True
                navVistarTroca.Visible = False
                navCancelar.Visible = False
                fraTopo.Visible = True
            Case 5
                navSelecionar.Visible = True
                navVistarTroca.Visible = False
                navCancelar.Visible = False
                fraTopo.Visible = True
        End Select

        dtInicio.DateTime = Today()
        dtFinal.DateTime = Today()

        ' If the order load fails, the form is disposed; filtrar_pedidos has already shown the
        ' error.
        If Not filtrar_pedidos(VariaveisPublicas.stPedidoCliente.tipodeconsulta) Then
            Me.Dispose()
        Else
            ' Selection modes start with the grid filtered to cod_status 1, which matches the rule
            ' in selecionar_pedido that only open orders can be picked.
            If VariaveisPublicas.stPedidoCliente.tipodeconsulta = 4 Or VariaveisPublicas.stPedidoCliente.tipodeconsulta = 5 Then
                GridView1.ActiveFilterString = "[cod_status] = 1"
            Else
                GridView1.ActiveFilterString = ""
            End If

            ' For station type 5, the total column follows the store's vervalorpdv flag. When
            ' hidden, AllowShowHide is also turned off so the column chooser cannot bring it back.
            If VariaveisPublicas.stLoja.tipoestacao = 5 Then
                If VariaveisPublicas.stLoja.vervalorpdv = "S" Then
                    GridView1.Columns("vltotal").Visible = True
                    GridView1.Columns("vltotal").OptionsColumn.AllowShowHide = True
                Else
                    GridView1.Columns("vltotal").Visible = False
                    GridView1.Columns("vltotal").OptionsColumn.AllowShowHide = False
                End If
            Else
                GridView1.Columns("vltotal").Visible = True
            End If
        End If
        ' Users and parameters load after the orders, so a failure here closes the form even when
        ' orders were found.
        If carregar_tabelas_locais() = False Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns False when either lookup table comes back empty or an exception is raised. On
    ''' success it binds users to UsuarioBindingSource and sets navImpSemValor visibility.
    ''' </summary>
    Function carregar_tabelas_locais() As Boolean
        tbUsuario.Rows.Clear()
        Try
            Call exibir_aguardando()

            ' Both loaders return new tables, so the rows cleared above are replaced rather than
            ' refilled.
            tbUsuario = carrega_cadastro_padrao("usuario", "codigo", "")
            tbParametros = carrega_cadastro_padrao_campos("parametros", "ticketparatroca", "id", "")

            Call fechar_aguardando()

            ' Or evaluates both tests, and either empty table is enough to fail.
            If tb_Vazia(tbUsuario) Or tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            'usuario
            UsuarioBindingSource.DataSource = tbUsuario

            ' Only "S" shows the link; any other value hides it.
            If tbParametros.Rows(0)("ticketparatroca") = "S" Then
                navImpSemValor.Visible = True
            Else
                navImpSemValor.Visible = False
            End If

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Maps the query type to a consulta_pedidos mode. Type 1 uses yesterday to today, types 2, 4
    ''' and 5 all use mode 2 with the picked period, and type 3 uses mode 3. Returns False on an
    ''' empty result or an exception, after showing a message.
    ''' </summary>
    Function filtrar_pedidos(ByVal wn_tipodeconsulta As Integer)
        'tipos de consultas de pedido
        'tipo = 1 - Pedidos do dia, apenas para visualizar - confirmar (trocas)
        'tipo = 2 - Pedidos do perido
        'tipo = 3 - Pedidos conferir troca
        'tipo = 4 - Pedidos do perido para gerar meio de pagamento
        'tipo = 5 - Pedidos do perido para gerar meio de entrega

        tbPedidoCabec.Rows.Clear()
        Try
            Call exibir_aguardando()

            ' Types 4 and 5 fetch exactly what type 2 fetches; the open-only restriction for them
            ' comes from the grid filter set in the Load handler, not from the query.
            Select Case wn_tipodeconsulta
                Case 1
                    tbPedidoCabec = consulta_pedidos(1, Today().AddDays(-1), Today())
                Case 2
                    tbPedidoCabec = consulta_pedidos(2, dtInicio.DateTime, dtFinal.DateTime)
                Case 3
                    tbPedidoCabec = consulta_pedidos(3, dtInicio.DateTime, dtFinal.DateTime)
                Case 4
                    tbPedidoCabec = consulta_pedidos(2, dtInicio.DateTime, dtFinal.DateTime)
                Case 5
                    tbPedidoCabec = consulta_pedidos(2, dtInicio.DateTime, dtFinal.DateTime)
            End Select

            Call fechar_aguardando()

            ' An empty period gets the same message as a load failure. The binding source is not
            ' reassigned on this path, so the grid keeps the earlier table whose rows were cleared
            ' at the start.
            If tb_Vazia(tbPedidoCabec) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            ' Rebinding is needed because tbPedidoCabec is a new table object after each
            ' consulta_pedidos call.
            ConsultapedidoBindingSource.DataSource = tbPedidoCabec

            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Reloads with the current dates and query type. The result is ignored because filtrar_pedidos
    ''' already reports its own errors.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        Call filtrar_pedidos(VariaveisPublicas.stPedidoCliente.tipodeconsulta)
    End Sub

    ''' <summary>
    ''' Double-click acts only in types 2, 4 and 5: it edits in the period query and
    ''' selects-and-closes in the selection modes. Types 1 and 3 do nothing.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridView1.DoubleClick

        Select Case VariaveisPublicas.stPedidoCliente.tipodeconsulta
            Case 2
                Call editar_pedido()
            Case 4
                If selecionar_pedido() Then
                    Me.Dispose()
                End If
            Case 5
                If selecionar_pedido() Then
                    Me.Dispose()
                End If
        End Select


    End Sub

    ''' <summary>
    ''' Validates the focused row and copies its codigo and vltotal into stPedidoCliente with
    ''' confirma True, for the caller to read after this form closes. Only orders with cod_status 1
    ''' qualify, and voucher orders are refused in every type except 4.
    ''' </summary>
    Function selecionar_pedido() As Boolean
        If linha_valida(GridView1) = False Then
            Return False
        End If

        ' The index from wn_linhadev is used directly as the row position in tbPedidoCabec, and it
        ' is evaluated again at each later use in this method.
        With tbPedidoCabec.Rows(wn_linhadev(GridView1))
            If .Item("cod_status") <> 1 Then
                mensagem("Atenção!", "Apenas pedidos com status ABERTO podem ser selecionados.")
                Return False
            End If

            ' Type 4 accepts voucher orders; type 5 refuses them.
            If VariaveisPublicas.stPedidoCliente.tipodeconsulta <> 4 Then
                If .Item("valemercadoria") = True Then
                    mensagem("Atenção!", "Pedidos do tipo Vale Mercadoria, não podem ser selecionados nesta opção.")
                    Return False
                End If
            End If
        End With

        VariaveisPublicas.stPedidoCliente.numero = tbPedidoCabec.Rows(wn_linhadev(GridView1))("codigo")
        VariaveisPublicas.stPedidoCliente.valorpedido = tbPedidoCabec.Rows(wn_linhadev(GridView1))("vltotal")
        ' confirma True tells the caller a choice was made; the edit and view paths set it False
        ' before opening their dialog.
        VariaveisPublicas.stPedidoCliente.confirma = True

        Return True

    End Function

    Private Sub navSelecionar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If selecionar_pedido() Then
            Me.Dispose()
        End If
    End Sub

    Private Sub navEditar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditar.LinkClicked
        editar_pedido()
    End Sub

    ''' <summary>
    ''' Opens frmPedidoCliente in edit mode for an order whose cod_status is 1, whose cod_pedidomp
    ''' is 0, and that pedido_aberto still reports as open. Afterwards it reloads the list if the
    ''' dialog left confirma True.
    ''' </summary>
    Function editar_pedido() As Boolean
        If linha_valida(GridView1) = False Then
            Return False
        End If

        With tbPedidoCabec.Rows(wn_linhadev(GridView1))
            If .Item("cod_status") <> 1 Then
                mensagem("Atenção!", "Apenas pedidos com status ABERTO podem ser editados.")
                Return False
            End If

            If .Item("cod_pedidomp") <> 0 Then
                mensagem("Atenção!", "Pedidos para entrega em casa não podem ser editados.")
                Return False
            End If
        End With

        ' The grid status was loaded earlier, so this asks pedido_aberto for the current state
        ' before editing.
        If pedido_aberto(tbPedidoCabec.Rows(wn_linhadev(GridView1))("codigo")) = False Then
            mensagem("Atenção!", "Este pedido já foi fechado. Não pode ser alterado.")
            Return False
        End If

        VariaveisPublicas.stPedidoCliente.vendasempedidodireto = False
        VariaveisPublicas.stPedidoCliente.numero = tbPedidoCabec.Rows(wn_linhadev(GridView1))("codigo")
        ' confirma is cleared before the dialog, so a True afterwards can only have been set while
        ' frmPedidoCliente was open.
        VariaveisPublicas.stPedidoCliente.confirma = False
        VariaveisPublicas.stPedidoCliente.valemercadoria = tbPedidoCabec.Rows(wn_linhadev(GridView1))("valemercadoria")
        VariaveisPublicas.stPedidoCliente.apenasvisualizar = False

        frmPedidoCliente.ShowDialog()

        ' The list is reloaded only on confirm; an abandoned edit leaves the grid as it was.
        If VariaveisPublicas.stPedidoCliente.confirma = True Then
            Call filtrar_pedidos(VariaveisPublicas.stPedidoCliente.tipodeconsulta)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Sets trocaconferida=1 for the focused order inside a transaction, then removes that row from
    ''' the local list. The password is asked only once per form session.
    ''' </summary>
    Private Sub navVistarTroca_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVistarTroca.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Before opening the password dialog, confirma in stUsuario is cleared, and
        ' cod_tipo_maximo and permitecancelar are set for it. A confirma still False afterwards
        ' aborts the action.
        If wl_senhagerencialinformada = False Then
            VariaveisPublicas.stUsuario.confirma = False
            VariaveisPublicas.stUsuario.cod_tipo_maximo = 50
            VariaveisPublicas.stUsuario.permitecancelar = True
            frmTecladoVirtual.ShowDialog()
            If VariaveisPublicas.stUsuario.confirma = False Then
                Exit Sub
            End If
            wl_senhagerencialinformada = True
        End If

        If confirma("Vistar Troca", "Confirma troca ?") = False Then
            Exit Sub
        End If

        Dim cmd As New SqlClient.SqlCommand

        cmd.Connection = VariaveisPublicas.cnLoja
        cmd.CommandText = "update pedido_cabec set trocaconferida=1 where codigo=@pcodigo"
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        ' The order code is captured from the row focused at click time, before the connection is
        ' opened.
        cmd.Parameters("pcodigo").Value = tbPedidoCabec.Rows(wn_linhadev(GridView1))("codigo")

        Dim tran As SqlClient.SqlTransaction

        ' Opening and beginning the transaction are kept apart from execution, so a failure here
        ' only closes the connection and there is no transaction to roll back.
        Try
            abrir_cnSQL(VariaveisPublicas.cnLoja)
            tran = VariaveisPublicas.cnLoja.BeginTransaction()
            cmd.Transaction = tran
        Catch ex As Exception
            fechar_cn(VariaveisPublicas.cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        Try
            cmd.ExecuteNonQuery()

            ' The commit comes before the DataTable changes, so the grid changes only after the
            ' database accepted the update.
            tran.Commit()
            fechar_cn(VariaveisPublicas.cnLoja)

            ' Delete followed by AcceptChanges removes the row outright instead of leaving it in
            ' the Deleted state.
            tbPedidoCabec.Rows(wn_linhadev(GridView1)).Delete()
            tbPedidoCabec.AcceptChanges()
        Catch ex As Exception
            tran.Rollback()
            fechar_cn(VariaveisPublicas.cnLoja)
            erro_comum(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the same order dialog as editing, but with apenasvisualizar True. Any status is
    ''' allowed, and the list is not reloaded afterwards.
    ''' </summary>
    Private Sub navVerItens_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVerItens.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        VariaveisPublicas.stPedidoCliente.vendasempedidodireto = False
        VariaveisPublicas.stPedidoCliente.numero = tbPedidoCabec.Rows(wn_linhadev(GridView1))("codigo")
        VariaveisPublicas.stPedidoCliente.confirma = False
        VariaveisPublicas.stPedidoCliente.valemercadoria = tbPedidoCabec.Rows(wn_linhadev(GridView1))("valemercadoria")
        VariaveisPublicas.stPedidoCliente.apenasvisualizar = True

        frmPedidoCliente.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prepares stPedidoCliente, plus stVale for vouchers, then opens frmImprimePedidoCliente.
    ''' Printing is refused when the store's viaspedido is 0 or the order has a cod_pedidomp. A
    ''' voucher must already be effected and prints with its installment data. A regular order whose
    ''' status is not 1 asks for the password every time, because this path never sets
    ''' wl_senhagerencialinformada.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If VariaveisPublicas.stLoja.viaspedido = 0 Then
            mensagem("Atenção!", "Impressão de Pedido desabilitada.")
            Exit Sub
        End If

        With tbPedidoCabec.Rows(wn_linhadev(GridView1))
            If .Item("cod_pedidomp") <> 0 Then
                mensagem("Atenção!", "Reeimpressão de pedido para envio não disponível.")
                Exit Sub
            End If

            If .Item("valemercadoria") = True Then
                If .Item("valemercadoriaefetivado") = False Then
                    mensagem("Atenção!", "Antes de imprimir, o Vale Mercadoria deve ser efetivado no caixa.")
                    Exit Sub
                End If
                VariaveisPublicas.stVale.valortotal = .Item("vltotal")
                VariaveisPublicas.stPedidoCliente.numeroimprime = .Item("codigo")
                VariaveisPublicas.stVale.nome = .Item("vale_nome")
                VariaveisPublicas.stVale.qtdparcelas = .Item("vale_qtdparcelas")
                VariaveisPublicas.stVale.vlparcelas = .Item("vale_vlparcelas")
                VariaveisPublicas.stVale.vencimento = .Item("vale_vencimento")

                VariaveisPublicas.stPedidoCliente.valemercadoria = True
            Else
                If .Item("cod_status") <> 1 Then
                    VariaveisPublicas.stUsuario.confirma = False
                    VariaveisPublicas.stUsuario.cod_tipo_maximo = 50
                    VariaveisPublicas.stUsuario.permitecancelar = True
                    frmTecladoVirtual.ShowDialog()
                    If VariaveisPublicas.stUsuario.confirma = False Then
                        Exit Sub
                    End If
                End If

                VariaveisPublicas.stPedidoCliente.numeroimprime = tbPedidoCabec.Rows(wn_linhadev(GridView1))("codigo")
                VariaveisPublicas.stPedidoCliente.valemercadoria = False
            End If
        End With

        ' These fields are set on every print: an empty customer name, the order's cod_pedidomp,
        ' imprimirpedidoauto "N" and semvalor False. navImpSemValor differs only in setting
        ' semvalor True.
        VariaveisPublicas.stPedidoCliente.nomecliente = ""
        VariaveisPublicas.stPedidoCliente.cod_pedidomp = tbPedidoCabec.Rows(wn_linhadev(GridView1))("cod_pedidomp")
        VariaveisPublicas.stPedidoCliente.imprimirpedidoauto = "N"
        VariaveisPublicas.stPedidoCliente.semvalor = False

        frmImprimePedidoCliente.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same print flow with semvalor True. The link is visible only when ticketparatroca is "S",
    ''' and it is refused for vouchers and for orders with a cod_pedidomp.
    ''' </summary>
    Private Sub navImpSemValor_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImpSemValor.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If VariaveisPublicas.stLoja.viaspedido = 0 Then
            mensagem("Atenção!", "Impressão de Pedido desabilitada.")
            Exit Sub
        End If

        With tbPedidoCabec.Rows(wn_linhadev(GridView1))
            If .Item("cod_pedidomp") <> 0 Then
                mensagem("Atenção!", "Opção não disponível para esse tipo de pedido.")
                Exit Sub
            End If

            If .Item("valemercadoria") = True Then
                mensagem("Atenção!", "Opção não disponível para Vale Mercadoria.")
                Exit Sub
            End If
        End With

        VariaveisPublicas.stPedidoCliente.nomecliente = ""
        VariaveisPublicas.stPedidoCliente.cod_pedidomp = tbPedidoCabec.Rows(wn_linhadev(GridView1))("cod_pedidomp")
        VariaveisPublicas.stPedidoCliente.imprimirpedidoauto = "N"
        VariaveisPublicas.stPedidoCliente.numeroimprime = tbPedidoCabec.Rows(wn_linhadev(GridView1))("codigo")
        VariaveisPublicas.stPedidoCliente.valemercadoria = False
        VariaveisPublicas.stPedidoCliente.semvalor = True

        frmImprimePedidoCliente.ShowDialog()


    End Sub

    ''' <summary>
    ''' Cancels an open order in this order of steps: status check, NFC-e emitter check, manager
    ''' password, optional reason, confirmation, and marketplace cancellation when cod_pedidomp is
    ''' set. Then one transaction sets status 3, releases linked banca_item entries and queues the
    ''' order in venda_fila. After commit, the row is updated in place and any NFC-e number held in
    ''' the nfce_*erro columns is processed.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbPedidoCabec.Rows(wn_linhadev(GridView1))
            If .Item("cod_status") <> 1 Then
                mensagem("Atenção!", "Apenas pedidos com status ABERTO podem ser cancelados.")
                Exit Sub
            End If

            '----------------------------------------------------------------------------
            '120722 - NFC-e - Detalhada Emissor
            If VariaveisPublicas.stNFCe.NFCeDetalhada Then
                ' A null emitter skips the check. A different CNPJ stops the cancel and names the
                ' station returned by retorna_caixaestacao_pelo_cnpj for that emitter.
                If IsDBNull(.Item("nfce_emissorerro")) = False Then
                    If .Item("nfce_emissorerro") <> VariaveisPublicas.stNFCe.cnpj Then
                        Dim lc_caixaestacao As String = AtualizarVersaoNFCe.retorna_caixaestacao_pelo_cnpj(.Item("nfce_emissorerro"))
                        mensagem("Atenção!", "CNPJ Emissor da NFC-e vinculada a esse pedido não é o configurado para o caixa. A operação deve ser realiza no caixa: " & lc_caixaestacao & ".")
                        Exit Sub
                    End If
                End If
            End If
            '----------------------------------------------------------------------------

            If wl_senhagerencialinformada = False Then
                VariaveisPublicas.stUsuario.confirma = False
                VariaveisPublicas.stUsuario.cod_tipo_maximo = 50
                VariaveisPublicas.stUsuario.permitecancelar = True
                frmTecladoVirtual.ShowDialog()
                If VariaveisPublicas.stUsuario.confirma = False Then
                    Exit Sub
                End If
                wl_senhagerencialinformada = True
            End If

            VariaveisPublicas.wc_motivocancelaPUBLIC = ""
            VariaveisPublicas.wl_motivocancelaPUBLIC = False
            ' tamanhomotivo comes from loja through retorna_variavel_int. A value of -1 is treated
            ' as a load failure, 0 means no reason is asked, and any other value opens the reason
            ' dialog.
            VariaveisPublicas.wn_tamanhomotivoPUBLIC = retorna_variavel_int("loja", "tamanhomotivo", "", 0)

            If VariaveisPublicas.wn_tamanhomotivoPUBLIC = -1 Then
                mensagem("Atenção!", "Não foi possível carregar configurações de cancelamento.")
                Exit Sub
            Else

                If VariaveisPublicas.wn_tamanhomotivoPUBLIC <> 0 Then
                    ' Both public reason variables are cleared above, so a reason from an earlier
                    ' cancellation cannot carry over. A flag still False after the dialog aborts.
                    frmMotivoCancelamentoPedido.ShowDialog()
                    If VariaveisPublicas.wl_motivocancelaPUBLIC = False Then
                        Exit Sub
                    End If
                End If

                If VariaveisPublicas.wn_tamanhomotivoPUBLIC <> 0 Then
                    If confirma("Cancelar", "Pode cancelar pedido nº " & .Item("codigo") & "? - Motivo: " & VariaveisPublicas.wc_motivocancelaPUBLIC & ".") = False Then
                        Exit Sub
                    End If
                Else
                    If confirma("Cancelar", "Pode cancelar pedido nº " & .Item("codigo") & "?") = False Then
                        Exit Sub
                    End If
                End If

                ' The marketplace call runs before the local transaction opens and is not undone
                ' if a later local step fails.
                If .Item("cod_pedidomp") <> 0 Then
                    If cancelar_pedido_marketplace(.Item("cod_pedidomp")) = False Then
                        Exit Sub
                    End If
                End If

                ' criar_tabela prepares the banca table inside the DataSet so the adapter below
                ' has a table to fill.
                Dim tbBanca As New DataSet
                Call criar_tabela("banca", tbBanca, True)

                Dim cmdBanca As New SqlClient.SqlCommand
                cmdBanca.Connection = VariaveisPublicas.cnLoja
                ' Only items with a nonzero chavebanca are linked to banca_item rows.
                cmdBanca.CommandText = "select chavebanca from pedido_item where cod_pedido=@pcod_pedido and chavebanca<>0"
                cmdBanca.Parameters.Add("pcod_pedido", SqlDbType.Int)
                cmdBanca.Parameters("pcod_pedido").Value = .Item("codigo")

                Dim cmd As New SqlClient.SqlCommand

                cmd.Connection = VariaveisPublicas.cnLoja
                ' Status 3 is what the grid later shows as CANCELADO. The nfce_*erro columns are
                ' nulled in the database, but the in-memory row keeps its values for the NFC-e
                ' step after commit.
                cmd.CommandText = "update pedido_cabec set cod_status=3,datacancela=@pdatacancela,usuariocancela=@pusuariocancela,motivocancela=@pmotivocancela,nfce_numeroerro=null,nfce_serieerro=null,nfce_emissorerro=null where codigo=@pcodigo"
                cmd.Parameters.Add("pdatacancela", SqlDbType.SmallDateTime)
                cmd.Parameters.Add("pusuariocancela", SqlDbType.Int)
                cmd.Parameters.Add("pmotivocancela", SqlDbType.VarChar)
                cmd.Parameters.Add("pcodigo", SqlDbType.Int)

                ' Records the user stored by the last authorization. With the remembered password,
                ' this can come from an earlier prompt in the same session.
                cmd.Parameters("pusuariocancela").Value = VariaveisPublicas.stUsuario.codigoultimaautorizacao
                cmd.Parameters("pmotivocancela").Value = VariaveisPublicas.wc_motivocancelaPUBLIC
                cmd.Parameters("pcodigo").Value = .Item("codigo")

                Dim cmdBanc As New SqlClient.SqlCommand
                cmdBanc.Connection = VariaveisPublicas.cnLoja
                cmdBanc.CommandText = "update banca_item set utilizado='N' where codigo=@pcodigo"
                cmdBanc.Parameters.Add("pcodigo", SqlDbType.Int)

                Dim cmdFila As New SqlClient.SqlCommand
                cmdFila.Connection = VariaveisPublicas.cnLoja
                cmdFila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
                cmdFila.Parameters.Add("ptiporegistro", SqlDbType.Int)
                cmdFila.Parameters.Add("pchave", SqlDbType.Int)
                cmdFila.Parameters("ptiporegistro").Value = 7
                cmdFila.Parameters("pchave").Value = .Item("codigo")

                Dim tran As SqlClient.SqlTransaction

                ' All four commands share one transaction, so the status change, the banca
                ' releases and the queue entry commit or roll back together.
                Try
                    abrir_cnSQL(VariaveisPublicas.cnLoja)
                    tran = VariaveisPublicas.cnLoja.BeginTransaction()
                    cmdBanca.Transaction = tran
                    cmd.Transaction = tran
                    cmdBanc.Transaction = tran
                    cmdFila.Transaction = tran
                Catch ex As Exception
                    fechar_cn(VariaveisPublicas.cnLoja)
                    erro_comum(Err.Description)
                    Exit Sub
                End Try

                Try

                    ' The cancel timestamp is taken at execution. The grid row later gets its own
                    ' Now(), so the two values can differ slightly.
                    cmd.Parameters("pdatacancela").Value = Now()
                    cmd.ExecuteNonQuery()

                    Dim tbAuxBanc As New SqlClient.SqlDataAdapter(cmdBanca)
                    ' The item select runs after the status update, on the same connection and
                    ' inside the same transaction.
                    tbAuxBanc.Fill(tbBanca.Tables("banca"))

                    Dim ln_i As Integer
                    ' For example, items with chavebanca 15 and 22 produce two updates that set
                    ' utilizado='N' on banca_item codes 15 and 22. An order with no such items
                    ' runs none.
                    For ln_i = 0 To tbBanca.Tables("banca").Rows.Count - 1
                        With tbBanca.Tables("banca").Rows(ln_i)
                            cmdBanc.Parameters("pcodigo").Value = .Item("chavebanca")
                            cmdBanc.ExecuteNonQuery()
                        End With
                    Next

                    cmdFila.ExecuteNonQuery()

                    tran.Commit()
                    fechar_cn(VariaveisPublicas.cnLoja)

                    ' The row is changed and accepted only after commit, so the grid matches the
                    ' database without a reload.
                    .Item("cod_status") = 3
                    .Item("status_descricao") = "CANCELADO"
                    .Item("datacancela") = Now()
                    .Item("motivocancela") = VariaveisPublicas.wc_motivocancelaPUBLIC
                    tbPedidoCabec.AcceptChanges()

                    acerta_barra_fila()

                    '----------------------------------------------------------------------------
                    '120722 - NFC-e - Detalhada Emissor
                    If IsDBNull(.Item("nfce_emissorerro")) = False Then
                        ' Offline, the number goes to incluir_nfce_limbo. Online, ACBr_Inutilizar
                        ' is tried for the current year. A CStat of 102 records the returned XML
                        ' through incluir_nfce_canceladainutilizada_comunicacao, and any other
                        ' value falls back to the limbo record.
                        If AtualizarVersaoNFCe.verificar_se_offline() Then
                            incluir_nfce_limbo(Today(), .Item("nfce_emissorerro"), .Item("nfce_numeroerro"), .Item("nfce_serieerro"), "I", "")
                        Else
                            Dim i_ano As Integer = Today().Year
                            ' If initialization fails, nothing is recorded for this number.
                            If ACBr_Inicializar("on", VariaveisPublicas.stNFCe.arquivoINI, True) Then
                                Dim tbInut As New DataTable
                                tbInut = ACBr_Inutilizar("on", i_ano, .Item("nfce_emissorerro"), .Item("nfce_serieerro"), .Item("nfce_numeroerro"))
                                If tbInut.Rows(0)("CStat") = 102 Then
                                    incluir_nfce_canceladainutilizada_comunicacao(Today(), .Item("nfce_emissorerro"), .Item("nfce_numeroerro"), .Item("nfce_serieerro"), "I", "", 0.0F, tbInut.Rows(0)("xmlsatcancela"))
                                Else
                                    incluir_nfce_limbo(Today(), .Item("nfce_emissorerro"), .Item("nfce_numeroerro"), .Item("nfce_serieerro"), "I", "")
                                End If
                                ACBr_Finalizar("on", VariaveisPublicas.stNFCe.exibirmensagens)
                            End If
                        End If
                    End If
                    '----------------------------------------------------------------------------


                Catch ex As Exception
                    If tran.Connection IsNot Nothing Then tran.Rollback()
                    fechar_cn(VariaveisPublicas.cnLoja)
                    erro_comum(Err.Description)
                End Try
            End If
        End With

    End Sub

    ''' <summary>
    ''' Asks the server to cancel the marketplace order, through WebServiceLocal when wc_tipoacesso
    ''' is "D" and otherwise through the SOAP client. Any exception during the call gives a
    ''' connection message and False. A False vf in the first result row shows that row's mensagem
    ''' and returns False.
    ''' </summary>
    Function cancelar_pedido_marketplace(ByVal wn_codpedidomp As Integer) As Boolean
        Dim vf As Boolean = True
        Dim tb_P As New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tb_P = WebServiceLocal.frmMP_CancelarPedido(VariaveisPublicas.wn_wregcliente, wn_codpedidomp, VariaveisPublicas.stUsuario.codigo)

            Catch ex As Exception
                vf = False
            Finally
                ' Finally closes the waiting indicator whether or not the call raised an
                ' exception.
                Call fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim svc As New webLordaNor.ServiceNVSoapClient

                ' The client's endpoint is replaced with the address in wc_cnWeb before the call.
                svc.Endpoint.Address = New EndpointAddress(VariaveisPublicas.wc_cnWeb)

                tb_P = svc.frmMP_CancelarPedido(VariaveisPublicas.wn_wregcliente, wn_codpedidomp, VariaveisPublicas.stUsuario.codigo)
                svc.Close()

            Catch ex As Exception
                vf = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If tb_P.Rows(0)("vf") = False Then
            erro_comum(tb_P.Rows(0)("mensagem"))
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Leaving this way does not touch stPedidoCliente.confirma; only selecionar_pedido sets it
    ''' True.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
