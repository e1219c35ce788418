' Validates an integrated receipt of a purchase order against its nota fiscal and payable
' installments, then submits it to a web method in one call. The confirm click runs four checks in
' order: field checks, the installment total against the invoice value, online NCM validation that
' writes tax rates back into frmReceber.tbmodelos_ncm, and a server re-read of order quantities
' against a snapshot. After user confirmation it builds one-row receipt and header tables plus one
' title row per installment, and sends them with frmReceber's model, item, NCM and brand tables.
' wc_tipoacesso "D" routes the call through WebServiceLocal; any other value uses a SOAP client
' aimed at wc_cnWeb. Row 0 of the returned table decides whether stRecebimento.confirma is set and
' the form disposed, or its message is shown.
Imports System.ServiceModel
Imports DevExpress.XtraEditors

Namespace DalreNix
Partial Public Class frmReceberIntegrado
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click
        ' Each check returns False after showing its own message, and the first failure stops the
        ' click. The quantity check runs last and is the only one that calls the server, so local
        ' input errors are rejected before any network round trip.
        If consiste_campos_recebimento() = False Then Exit Sub

        If consiste_campos_pagar() = False Then Exit Sub

        ' Besides validating, this fills the itotal, ifederal and iestadual columns of each NCM
        ' row, so those rates are already present in tbmodelos_ncm when it is sent below.
        If consiste_ncm_pendente_online() = False Then Exit Sub

        If consistencia_quantidades_alteradas() = False Then Exit Sub

        If confirma("Receber", "Confirma recebimento ?") = False Then Exit Sub

        Dim tb As New DataTable

        exibir_aguardando()

        Dim wl_qtok As Boolean = True

        ' The flag goes out as wl_logqtdok and is False whenever the grid's summary totals of the
        ' two columns differ. For example, a saldo total of 10 against a receber total of 8 gives
        ' False, and 10 against 10 keeps True.
        If frmReceber.GridView1.Columns("colsaldo").SummaryItem.SummaryValue <> frmReceber.GridView1.Columns("receber").SummaryItem.SummaryValue Then
            wl_qtok = False
        End If

        Dim wl_temFormaPagamento As Boolean = False

        ' True only when wl_temforma is set and the number of installment rows differs from
        ' wn_qtdforma. For example, wn_qtdforma 3 with 2 rows gives True, and 3 with 3 rows gives
        ' False. It is sent as wl_logforma.
        If wl_temforma = True And wn_qtdforma <> DsPagar.parcelamento.Rows.Count Then
            wl_temFormaPagamento = True
        End If

        Dim tbPedidos As New DataTable("listapedidos")

        tbPedidos.Columns.Add("valoricmsitem", GetType(Single))
        tbPedidos.Columns.Add("valoricmspedido", GetType(Single))
        tbPedidos.Columns.Add("codigo", GetType(Integer))
        tbPedidos.Columns.Add("codigopedido", GetType(String))

        tbPedidos.Rows.Add()
        With tbPedidos.Rows(0)
            .Item("valoricmsitem") = stRecebimento.vicmsnota
            .Item("valoricmspedido") = stRecebimento.vicmspedido
            .Item("codigo") = stPedido.codigo
            .Item("codigopedido") = stPedido.codigopedido
        End With

        Dim tbRecebimento As New DataTable("recebimento")

        tbRecebimento.Columns.Add("wn_codigoloja", GetType(Integer))
        tbRecebimento.Columns.Add("wn_codigopedido", GetType(Integer))
        tbRecebimento.Columns.Add("wn_codigousuario", GetType(Integer))
        tbRecebimento.Columns.Add("wc_ndocumento", GetType(String))
        tbRecebimento.Columns.Add("wn_numeronf", GetType(Integer))
        tbRecebimento.Columns.Add("wn_valornf", GetType(Single))
        tbRecebimento.Columns.Add("wd_emissaonf", GetType(Date))
        tbRecebimento.Columns.Add("wl_logqtdok", GetType(Boolean))
        tbRecebimento.Columns.Add("wl_outradata", GetType(Boolean))
        tbRecebimento.Columns.Add("wd_outradata", GetType(Date))
        tbRecebimento.Columns.Add("wc_chaveacesso", GetType(String))
        tbRecebimento.Columns.Add("wn_chavefornecedor", GetType(Integer))
        tbRecebimento.Columns.Add("wc_serienf", GetType(String))
        tbRecebimento.Columns.Add("wn_codigolojaentradaestoque", GetType(Integer))
        tbRecebimento.Columns.Add("wn_vicmsnota", GetType(Single))
        tbRecebimento.Columns.Add("wn_vicmspedido", GetType(Single))
        tbRecebimento.Columns.Add("wn_cpnotajalancada", GetType(Integer))
        tbRecebimento.Columns.Add("wl_logforma", GetType(Boolean))
        tbRecebimento.Columns.Add("wc_lancarpagar", GetType(String))
        tbRecebimento.Columns.Add("wc_tiporecebimento", GetType(String))
        tbRecebimento.Columns.Add("wn_codigorepositorio", GetType(Integer))

        tbRecebimento.Rows.Add()
        ' The receipt travels as a single row; the stored order codes, user, loja fields and ICMS
        ' values come from shared state filled before this form opened, and the ICMS value of the
        ' note is set by consiste_campos_recebimento.
        With tbRecebimento.Rows(0)
            .Item("wn_codigoloja") = frmPedidos.wn_lojarecebimento
            .Item("wn_codigopedido") = stPedido.codigo
            .Item("wn_codigousuario") = stUsuario.codigo
            .Item("wc_ndocumento") = stPedido.codigopedido
            .Item("wn_numeronf") = CInt(txtNota.Text)
            .Item("wn_valornf") = CalcEdit1.Value
            .Item("wd_emissaonf") = data12(DateEdit1.DateTime)
            .Item("wl_logqtdok") = wl_qtok
            .Item("wl_outradata") = stRecebimento.outradatarecebimento
            .Item("wd_outradata") = stRecebimento.datarecebimento
            .Item("wc_chaveacesso") = Trim(txtChaveAcesso.Text)
            .Item("wn_chavefornecedor") = cmbFornecedor.EditValue
            .Item("wc_serienf") = Trim(txtSerie.Text)
            .Item("wn_codigolojaentradaestoque") = frmPedidos.wn_lojaentradaestoque
            .Item("wn_vicmsnota") = stRecebimento.vicmsnota
            .Item("wn_vicmspedido") = stRecebimento.vicmspedido
            .Item("wn_cpnotajalancada") = wn_cpnotajalancada
            .Item("wl_logforma") = wl_temFormaPagamento
            .Item("wc_lancarpagar") = "S"
            .Item("wc_tiporecebimento") = "I"
            .Item("wn_codigorepositorio") = 0
        End With

        'DATATABLE DE CABECALHO PARA LANCAR NF LOJA
        Dim tbCabecalho As New DataTable("cabecalho")

        tbCabecalho.Columns.Add("nota", GetType(String))
        tbCabecalho.Columns.Add("cod_lojalanca", GetType(Integer))
        tbCabecalho.Columns.Add("cod_ccusto", GetType(Integer))
        tbCabecalho.Columns.Add("cod_fornecedor", GetType(Integer))
        tbCabecalho.Columns.Add("cod_grupo", GetType(Integer))
        tbCabecalho.Columns.Add("cod_subgrupo", GetType(Integer))
        tbCabecalho.Columns.Add("dtemissao", GetType(Date))
        tbCabecalho.Columns.Add("vlbruto", GetType(Single))
        tbCabecalho.Columns.Add("vldesconto", GetType(Single))
        tbCabecalho.Columns.Add("vlliquido", GetType(Single))
        tbCabecalho.Columns.Add("cod_pedido", GetType(Integer))
        tbCabecalho.Columns.Add("cod_usuario", GetType(Integer))
        tbCabecalho.Columns.Add("automatico", GetType(String))
        tbCabecalho.Columns.Add("obs", GetType(String))
        tbCabecalho.Columns.Add("chaveacesso", GetType(String))
        tbCabecalho.Columns.Add("chavecnpj", GetType(String))

        'DATATABLE DE TITULOS PARA LANCAR NF LOJA
        Dim tbTitulo As New DataTable("tituloincluir")

        tbTitulo.Columns.Add("nparcela", GetType(Integer))
        tbTitulo.Columns.Add("titulo", GetType(String))
        tbTitulo.Columns.Add("cod_local", GetType(Integer))
        tbTitulo.Columns.Add("extra", GetType(String))
        tbTitulo.Columns.Add("dtvencimento", GetType(Date))
        tbTitulo.Columns.Add("vloriginal", GetType(Single))
        tbTitulo.Columns.Add("vldesconto", GetType(Single))
        tbTitulo.Columns.Add("documento", GetType(String))
        tbTitulo.Columns.Add("cod_cc", GetType(Integer))

        'carregando dados para grava
        Dim wn_lojalanca As Integer
        wn_lojalanca = stLoja.codigo
        ' When the current loja is a deposit, the note is posted under stLojaDeposito's code
        ' instead of the loja's own code.
        If stLoja.deposito = True Then wn_lojalanca = stLojaDeposito.codigo

        tbCabecalho.Rows.Add()
        With tbCabecalho.Rows(0)
            .Item("nota") = txtNota.Text
            .Item("cod_lojalanca") = wn_lojalanca
            ' The ccusto, grupo and subgrupo codes are always read from row 0 of their dsTabelas
            ' tables, so those tables need at least one row here.
            .Item("cod_ccusto") = dsTabelas.Tables("ccusto").Rows(0).Item("codigo")
            .Item("cod_fornecedor") = stPedido.codfornecedor
            .Item("cod_grupo") = dsTabelas.Tables("grupo").Rows(0).Item("codigo")
            .Item("cod_subgrupo") = dsTabelas.Tables("subgrupo").Rows(0).Item("codigo")
            .Item("dtemissao") = data12(DateEdit1.DateTime)
            ' With a repository discount, the gross value is rebuilt as invoice value plus
            ' discount and the net stays the invoice value. For example, invoice 1000 and vdesc 50
            ' give vlbruto 1050, vldesconto 50 and vlliquido 1000. With vdesc 0, gross and net are
            ' both 1000.
            If stRepositorio.vdesc = 0 Then
                .Item("vlbruto") = CalcEdit1.Value
                .Item("vldesconto") = 0
            Else
                .Item("vlbruto") = CType(CalcEdit1.Value, Single) + stRepositorio.vdesc
                .Item("vldesconto") = stRepositorio.vdesc
            End If

            .Item("vlliquido") = CalcEdit1.Value
            .Item("cod_pedido") = stPedido.codigo
            .Item("cod_usuario") = stUsuario.codigo
            .Item("automatico") = "N"
            .Item("obs") = ""
            .Item("chaveacesso") = txtChaveAcesso.Text
            .Item("chavecnpj") = cmbFornecedor.EditValue

        End With

        ' One title per installment row, numbered from 1 in row order, so three rows give nparcela
        ' 1, 2 and 3. Each title takes its local code from row 0 of local_titulo, and its cod_cc
        ' from row 0 of ccusto, with DBNull mapped to 0.
        For i = 0 To DsPagar.parcelamento.Rows.Count - 1
            tbTitulo.Rows.Add()
            With tbTitulo.Rows(tbTitulo.Rows.Count - 1)
                .Item("titulo") = DsPagar.parcelamento.Rows(i).Item("titulo")
                .Item("nparcela") = i + 1
                .Item("cod_local") = dsTabelas.Tables("local_titulo").Rows(0).Item("codigo")
                .Item("extra") = "N"
                .Item("dtvencimento") = data12(DsPagar.parcelamento.Rows(i).Item("dtvencimento"))
                .Item("vloriginal") = DsPagar.parcelamento.Rows(i).Item("vloriginal")
                .Item("vldesconto") = 0
                .Item("documento") = ""
                If IsDBNull(dsTabelas.Tables("ccusto").Rows(0).Item("cod_cc")) = True Then
                    .Item("cod_cc") = 0
                Else
                    .Item("cod_cc") = dsTabelas.Tables("ccusto").Rows(0).Item("cod_cc")
                End If


            End With
        Next

        ' The wait indicator is closed before the web call, so the service call runs without it.
        fechar_aguardando()

        If wc_tipoacesso = "D" Then

            Try
                Dim dstemp As New DataTable

                ' The server receives all tables in one request and answers with a DataTable. On
                ' an exception the error text is shown and the form stays open, leaving
                ' stRecebimento.confirma unchanged.
                tb = WebServiceLocal.recebimento_pedido_integradoNovo(wn_wregcliente,
                                                                      tbRecebimento,
                                                                      frmReceber.tbreceber_modelos,
                                                                      frmReceber.tbreceber_itens,
                                                                      frmReceber.tbmodelos_ncm,
                                                                      frmReceber.tbmarcas,
                                                                      tbCabecalho,
                                                                      tbTitulo)

            Catch ex As Exception

                erro_comum(Err.Description)

                Exit Sub

            End Try


        Else

            Dim wsweblordanor As webLordaNor.ServiceNVSoapClient = Nothing

            Try

                ' A new client is created for each call and its endpoint replaced with wc_cnWeb,
                ' so the configured default address is never used here.
                wsweblordanor = New webLordaNor.ServiceNVSoapClient

                wsweblordanor.Endpoint.Address = New EndpointAddress(wc_cnWeb)

                tb = wsweblordanor.recebimento_pedido_integradoNovo(wn_wregcliente,
                                                                     tbRecebimento,
                                                                     frmReceber.tbreceber_modelos,
                                                                     frmReceber.tbreceber_itens,
                                                                     frmReceber.tbmodelos_ncm,
                                                                     frmReceber.tbmarcas,
                                                                      tbCabecalho,
                                                                      tbTitulo)

                ' Close runs only after a successful call. The catch uses Abort instead, because a
                ' faulted WCF channel cannot be closed normally.
                wsweblordanor.Close()

            Catch ex As Exception

                If wsweblordanor IsNot Nothing Then wsweblordanor.Abort()

                erro_comum(Err.Description)

                Exit Sub

            End Try

        End If


        fechar_aguardando()

        ' Row 0 must carry a boolean "vf". True marks the receipt confirmed for the caller and
        ' disposes the form; False shows the server's "mensagem" and keeps the form open so the
        ' user can correct and retry.
        If tb.Rows(0).Item("vf") = True Then
            stRecebimento.confirma = True
            Dispose()
        Else
            erro_comum(tb.Rows(0).Item("mensagem"))
        End If

    End Sub

    Public Function consiste_campos_recebimento() As Boolean
        ' The trimmed text is written back into the controls, so the emptiness tests and the
        ' values sent later both see trimmed text.
        txtNota.Text = Trim(txtNota.Text)
        txtSerie.Text = Trim(txtSerie.Text)

        If txtNota.Text = "" Then
            mensagem("Atenção!", "Informe o número da nota fiscal.")
            txtNota.Focus()
            Return False
        End If
        If txtSerie.Text = "" Then
            mensagem("Atenção!", "Informe a série da nota fiscal.")
            txtSerie.Focus()
            Return False
        End If
        ' Only exactly zero is rejected; any other value passes this test.
        If CalcEdit1.Value = 0 Then
            mensagem("Atenção!", "Informe o valor da nota fiscal.")
            CalcEdit1.Focus()
            Return False
        End If
        ' The emission date must parse, must not be later than today and must not be earlier than
        ' today moved back three months. A date exactly three months back passes; one day earlier
        ' fails.
        If IsDate(DateEdit1.EditValue) = False Then
            mensagem("Atenção!", "Data de emissão da nota fiscal inválida.")
            DateEdit1.Focus()
            Return False
        Else
            If DateEdit1.DateTime > Today Then
                mensagem("Atenção!", "Data de emissão da nota fiscal não pode ser maior que hoje.")
                DateEdit1.Focus()
                Return False
            End If
            If DateEdit1.DateTime < Today.AddMonths(-3) Then
                mensagem("Atenção!", "Data de emissão da nota fiscal inválida. Menor que 3 meses.")
                DateEdit1.Focus()
                Return False
            End If
        End If
        ' A supplier key of zero or less means nothing was selected. Unlike the other checks, this
        ' one does not move focus.
        If cmbFornecedor.EditValue <= 0 Then
            mensagem("Atenção!", "Selecione o fornecedor com CNPJ correspondente a Nota Fiscal.")
            Return False
        End If

        ' NCM rows are checked only while the NCM frame is shown. EndEdit commits any pending grid
        ' edit into the bound table first, so a value still being typed is not read as empty.
        If fraNCM.Visible = True Then
            'modelos ncm
            ModelosncmBindingSource.EndEdit()

            Dim i As Integer
            Dim wc_ncm As String

            For i = 0 To frmReceber.tbmodelos_ncm.Rows.Count - 1
                With frmReceber.tbmodelos_ncm.Rows(i)

                    ' Null and blank NCM values are treated alike. The first empty row stops the
                    ' check and names its descricao.
                    If IsDBNull(.Item("ncm")) = True Then
                        wc_ncm = ""
                    Else
                        wc_ncm = Trim(.Item("ncm"))
                    End If

                    If wc_ncm = "" Then
                        mensagem("Atenção!", "Informe o NCM constante na Nota Fiscal para a Referência/Modelo: " & .Item("descricao") & ".")
                        Return False
                    End If

                End With
            Next
        End If

        Dim wc_cnpj As String

        ' When a CNPJ is requested, the CNPJ found for the selected supplier key is written into
        ' every brand row. AcceptChanges then clears the rows' modified state.
        If wl_solicitarcnpj = True Then
            wc_cnpj = find_dataset(frmReceber.dsReceber.Tables("cnpjfornecedor"), "chave", "cnpj", cmbFornecedor.EditValue)
            For i = 0 To frmReceber.dsReceber.Tables("marcas").Rows.Count - 1
                With frmReceber.dsReceber.Tables("marcas").Rows(i)
                    .Item("cnpj") = wc_cnpj
                End With
            Next

            frmReceber.dsReceber.Tables("marcas").AcceptChanges()
        End If

        ' The ICMS value of the note is stored only after every check above has passed; the click
        ' handler later copies it into the receipt table.
        stRecebimento.vicmsnota = wn_vicmsnota

        Return True
    End Function


    Public Function consiste_campos_pagar() As Boolean
        ' With the duplicatas frame hidden there are no installments to check, and the method
        ' passes at once.
        If fraDuplicatas.Visible = False Then Return True


        If DsPagar.parcelamento.Rows.Count = 0 Then
            mensagem("Atenção!", "As parcelas devem ser informadas.")
            Return False
        End If

        Dim i As Integer

        Dim wn_totparcelas As Single = 0
        Dim wn_round1 As Single
        Dim wn_round2 As Single

        For i = 0 To DsPagar.parcelamento.Rows.Count - 1
            With DsPagar.parcelamento.Rows(i)
                wn_totparcelas += .Item("vloriginal")
            End With
        Next

        ' Both totals are rounded to two decimals before the absolute difference is taken. A
        ' difference up to 1 is accepted: installments of 999.50 against 1000.00 pass with 0.50,
        ' while 998.90 fails with 1.10.
        wn_round1 = Math.Round(wn_totparcelas, 2)
        wn_round2 = Math.Round(CalcEdit1.Value, 2)

        Dim wn_dif As Single

        wn_dif = wn_round1 - wn_round2

        If (wn_dif < 0) Then
            wn_dif *= -1
        End If

        ' Once duplicates are marked as conferred, any difference between installments and invoice
        ' value is accepted.
        If wl_duplicatasconferidas = False Then
            If wn_dif > 1 Then
                mensagem("Atenção!", "Valor das parcelas não pode ser diferente do valor total.")
                Return False
            End If
        End If

        Return True
    End Function

    Public Function consiste_ncm_pendente_online() As Boolean


        Dim tbncm As New DataTable

        ' Each NCM row is sent to validar_ncm_tributos. An empty result means validation was
        ' impossible, a False "valido" rejects that model, and otherwise the three tax rates are
        ' copied into the row. AcceptChanges runs only after every row has passed.
        If fraNCM.Visible = True Then

            Dim i As Integer

            For i = 0 To frmReceber.tbmodelos_ncm.Rows.Count - 1
                With frmReceber.tbmodelos_ncm.Rows(i)
                    tbncm.Rows.Clear()
                    tbncm = validar_ncm_tributos(.Item("ncm"))

                    If tbncm.Rows.Count = 0 Then
                        mensagem("Atenção!", "Não foi possível validar NCM.")
                        Return False
                    End If

                    If tbncm.Rows(0).Item("valido") = False Then
                        mensagem("Atenção!", "NCM inválido para Referência/Modelo: " & .Item("descricao") & ".")
                        Return False
                    Else
                        .Item("itotal") = tbncm.Rows(0).Item("itotal")
                        .Item("ifederal") = tbncm.Rows(0).Item("ifederal")
                        .Item("iestadual") = tbncm.Rows(0).Item("iestadual")

                    End If

                End With
            Next


            frmReceber.tbmodelos_ncm.AcceptChanges()

        End If

        Return True
    End Function

    Public Function consistencia_quantidades_alteradas() As Boolean

        Dim tb As New DataTable

        Dim l_ok As Boolean = True

        ' The order's current quantities are re-read from the server over the same local or SOAP
        ' route used for the receipt. Any exception only clears l_ok, so every failure ends in one
        ' generic message.
        exibir_aguardando()

        If wc_tipoacesso = "D" Then

            Try

                tb = WebServiceLocal.carregar_pedido_receber_consistencia(wn_wregcliente,
                                                                          frmPedidos.wn_lojarecebimento,
                                                                          stPedido.codigo)
            Catch ex As Exception

                l_ok = False

            End Try

        Else

            Dim wsweblordanor As webLordaNor.ServiceNVSoapClient = Nothing

            Try

                wsweblordanor = New webLordaNor.ServiceNVSoapClient

                wsweblordanor.Endpoint.Address = New EndpointAddress(wc_cnWeb)

                tb = wsweblordanor.carregar_pedido_receber_consistencia(wn_wregcliente,
                                                                          frmPedidos.wn_lojarecebimento,
                                                                          stPedido.codigo)
                wsweblordanor.Close()
            Catch ex As Exception

                If wsweblordanor IsNot Nothing Then wsweblordanor.Abort()

                l_ok = False

            End Try

        End If

        fechar_aguardando()

        If l_ok = False Then
            erro_comum("Não foi possível fazer consistência de quantidades do pedido.")
            Return False
        End If

        ' Without the columns of the returned table the comparison cannot be trusted, so the
        ' receipt stops.
        If tb.Columns.Count = 0 Then
            erro_comum("Não foi possível fazer consistência de quantidades do pedido.")
            Return False
        End If

        ' The server's rows are compared with the tbQtdInicial snapshot. Differing row counts
        ' reject at once; otherwise each snapshot row is matched by codigo and must have equal
        ' qtde and recebido. For example, a snapshot row with qtde 10 and recebido 4 against a
        ' server row now at recebido 6 rejects the receipt.
        If tb.Rows.Count <> frmReceber.tbQtdInicial.Rows.Count Then
            mensagem("Atenção!", "Houve ateração das quantidades do pedido durante o processo de recebimento. Pedido não pode ser recebido neste momento. Inicie o recebimento novamente.")
            Return False
        End If

        Dim i As Integer
        Dim j As Integer

        For i = 0 To frmReceber.tbQtdInicial.Rows.Count - 1
            With frmReceber.tbQtdInicial.Rows(i)
                For j = 0 To tb.Rows.Count - 1
                    If .Item("codigo") = tb.Rows(j).Item("codigo") Then
                        If .Item("qtde") <> tb.Rows(j).Item("qtde") Or .Item("recebido") <> tb.Rows(j).Item("recebido") Then
                            mensagem("Atenção!", "Houve ateração das quantidades do pedido durante o processo de recebimento. Pedido não pode ser recebido neste momento. Inicie o recebimento novamente.")
                            Return False
                        End If
                    End If
                Next
            End With
        Next

        Return True

    End Function


    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        ' The cancel path clears confirma before disposing, so the caller reads the receipt as not
        ' confirmed.
        stRecebimento.confirma = False
        Dispose()
    End Sub


End Class
End Namespace
