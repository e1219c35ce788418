' Sells a gift voucher (VALE PRESENTE): the operator enters the voucher number with its check
' digit and an amount, then adds payment forms to DsCaixa.pagto_outras_operacoes until they add up
' to that amount. On confirmation the number and totals are checked and efetivar_venda_VP
' registers the sale through a web service, storing the returned key, number and dates in form
' fields. A single local transaction then writes the sale header, one payment row per form and a
' queue entry, and the voucher may then be printed. Loading must succeed before anything else, and
' the remote call must succeed before the local inserts, which read the fields it fills.
Imports DevExpress.XtraReports.UI

Namespace DalreNix
Public Class frmVP_Vender
    ''' <summary>
    ''' Filled only by efetivar_venda_VP from the service reply; cmdConfirma_Click writes this key
    ''' into venda_cabec and uses the number and dates below on the printed voucher.
    ''' </summary>
    Dim wn_chaveauxiliar As Integer
    Dim wc_numerovalegerado As String
    Dim wd_emissavale, wd_validadevale As Date
    ''' <summary>
    ''' These tables are replaced, not refilled, by carregar_tabelas_locais.
    ''' </summary>
    Dim tbVendaMovimento As New DataTable
    Dim tbVendaPagto As New DataTable
    Dim tbVendaPagtoGrupo As New DataTable
    ''' <summary>
    ''' Remaining amount still to be paid, set by calcular_saldo and read by SimpleButton2_Click to
    ''' decide whether another payment form can be offered.
    ''' </summary>
    Public wn_saldo As Single
    Private Sub frmVP_Vender_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' If any lookup table fails to load, the form is disposed during Load and never becomes
        ' usable.
        If Not (carregar_tabelas_locais()) Then
            Me.Dispose()
            Exit Sub
        End If

        iniciar_campos()

    End Sub
    Public Function carregar_tabelas_locais() As Boolean
        tbVendaMovimento.Rows.Clear()
        tbVendaPagto.Rows.Clear()
        tbVendaPagtoGrupo.Rows.Clear()
        Try
            exibir_aguardando()
            ' Only movements with IDmovimento 'VP' are kept; the first row's codigo becomes
            ' cod_vendamovimento of the sale header.
            tbVendaMovimento = carrega_cadastro_query(("select * from venda_movimento where IDmovimento='VP'"))
            tbVendaPagto = carrega_cadastro_padrao("venda_pagto", "codigo", "")
            tbVendaPagtoGrupo = carrega_cadastro_padrao("venda_pagtogrupo", "codigo", "")
            fechar_aguardando()
            If tb_Vazia(tbVendaMovimento) Or tb_Vazia(tbVendaPagto) Or tb_Vazia(tbVendaPagtoGrupo) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            ' Row 0 of this table is read unconditionally when saving, so an empty result must
            ' stop the form here.
            If tbVendaMovimento.Rows.Count = 0 Then
                erro_comum("Não existe a Forma de Pagamento VALE PRESENTE cadastrada.")
                Return False
            End If

            VendapagtoBindingSource.DataSource = tbVendaPagto

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Resets amount, number, payment rows and the print option; it always returns True.
    ''' </summary>
    Public Function iniciar_campos() As Boolean
        calValor.Value = 0
        txtNumero.Text = ""
        txtNumero.Enabled = True
        DsCaixa.pagto_outras_operacoes.Rows.Clear()
        chKImprimir.Checked = False

        Return True
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimming first keeps leading or trailing spaces out of the check-digit comparison and
        ' out of the value sent to the service.
        txtNumero.Text = Trim(txtNumero.Text)


        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor inválido.")
            calValor.Focus()
            Exit Sub
        End If


        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o número do Vale Presente.")
            txtNumero.Focus()
            Exit Sub
        End If

        Dim wvalido As Boolean = True
        Dim wc_num As String = ""
        ' The last character is taken as the check digit and the rest as the base; for "12345" the
        ' base is "1234" and "5" must match the digit computed from it.
        wc_num = Mid(txtNumero.Text, 1, Len(txtNumero.Text) - 1)

        ' The number is accepted if either a modulo-11 or an EAN-13 check digit matches; it is
        ' rejected only when both fail.
        If wc_num + gera_digito_modulo11(wc_num) <> txtNumero.Text Then
            If wc_num + gera_digito_EAN13(wc_num) <> txtNumero.Text Then
                wvalido = False
            End If

        End If

        If wvalido = False Then
            mensagem("Atenção!", "Número do Vale Presente inválido.")
            txtNumero.Focus()
            Exit Sub
        End If


        Dim wn_pagto As Single

        ' somatoria_formas also rounds calValor.Value to two decimals, so an amount of 50.004
        ' becomes 50.00 and equals payments totalling 50.00.
        wn_pagto = somatoria_formas()

        If wn_pagto <> calValor.Value Then
            mensagem("Atenção!", "Valor total do lançamento está diferente que a somatória das formas.")
            Exit Sub
        End If

        If Not confirma("Salvar", "Confirma a venda do Vale Presente ?") Then
            Exit Sub
        End If

        'salvar carregamento e registrar chave auxiliar na venda
        'replicar no caixa na hora do fechamento

        'efetivar carregamento


        If Not (efetivar_venda_VP()) Then
            Exit Sub
        End If


        Dim cnTrans As SqlClient.SqlTransaction
        Dim cmdIns As New SqlClient.SqlCommand
        Dim cmdInsItem As New SqlClient.SqlCommand
        Dim cmdInsFila As New SqlClient.SqlCommand

        'salvar tabela venda
        cmdIns.Connection = cnLoja
        ' Status 2, chaveretaguarda 0 and bccomissao 0 are fixed literals; the trailing
        ' scope_identity select makes ExecuteScalar return the new header's identity.
        cmdIns.CommandText = "insert into venda_cabec (" _
            + "cod_vendatipo," _
            + "cod_vendamovimento," _
            + "cod_usuario," _
            + "cod_vendedor," _
            + "cod_pedido," _
            + "cod_caixaloja," _
            + "cod_estacao," _
            + "data," _
            + "hora," _
            + "vldesconto," _
            + "vlliquido," _
            + "obs," _
            + "cod_status," _
            + "chaveretaguarda," _
            + "bccomissao," _
            + "chaveauxiliar)" _
            + " values (" _
            + "@pcod_vendatipo," _
            + "@pcod_vendamovimento," _
            + "@pcod_usuario," _
            + "@pcod_vendedor," _
            + "@pcod_pedido," _
            + "@pcod_caixaloja," _
            + "@pcod_estacao," _
            + "@pdata," _
            + "@phora," _
            + "@pvldesconto," _
            + "@pvlliquido," _
            + "@pobs," _
            + "2," _
            + "0," _
            + "0," _
            + "@pchaveauxiliar); select cast(scope_identity() as int)"
        cmdIns.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        cmdIns.Parameters.Add("pcod_estacao", SqlDbType.VarChar)
        cmdIns.Parameters.Add("pdata", SqlDbType.Date)
        cmdIns.Parameters.Add("phora", SqlDbType.VarChar)
        cmdIns.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdIns.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmdIns.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdIns.Parameters.Add("pchaveauxiliar", SqlDbType.Int)

        cmdIns.Parameters("pcod_vendatipo").Value = 5 'VENDA DE CARREGAMENTO
        ' Uses the VP movement loaded at form start.
        cmdIns.Parameters("pcod_vendamovimento").Value = tbVendaMovimento.Rows(0)("codigo")
        cmdIns.Parameters("pcod_usuario").Value = stUsuario.codigo
        cmdIns.Parameters("pcod_vendedor").Value = 0
        cmdIns.Parameters("pcod_pedido").Value = 0
        cmdIns.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
        cmdIns.Parameters("pcod_estacao").Value = stLoja.estacao
        ' Uses the cashier's operating date from stMensagemCaixa rather than the machine clock;
        ' only the time comes from hora_minuto_segundo.
        cmdIns.Parameters("pdata").Value = stMensagemCaixa.data_operacao
        cmdIns.Parameters("phora").Value = hora_minuto_segundo()
        cmdIns.Parameters("pvldesconto").Value = 0
        cmdIns.Parameters("pvlliquido").Value = calValor.Value
        cmdIns.Parameters("pobs").Value = "VENDA VALE PRESENTE"
        cmdIns.Parameters("pchaveauxiliar").Value = wn_chaveauxiliar

        'salvar tabela pagamento
        cmdInsItem.Connection = cnLoja
        ' Parameters are declared once here and their values are reassigned for each payment row
        ' inside the loop.
        cmdInsItem.CommandText = "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas,@pNSU,@pTEF,@pcodbandeira)"
        cmdInsItem.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmdInsItem.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cmdInsItem.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmdInsItem.Parameters.Add("pparcelas", SqlDbType.Int)
        cmdInsItem.Parameters.Add("pNSU", SqlDbType.VarChar)
        cmdInsItem.Parameters.Add("pTEF", SqlDbType.Bit)
        cmdInsItem.Parameters.Add("pcodbandeira", SqlDbType.VarChar)


        'replicar na fila para envio
        'replicar caixa imediatamente
        cmdInsFila.Connection = cnLoja
        cmdInsFila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cmdInsFila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cmdInsFila.Parameters.Add("pchave", SqlDbType.Int)
        ' Fixed record type 3; the key is set to the new sale's identity after the header insert.
        cmdInsFila.Parameters("ptiporegistro").Value = 3
        Dim wn_cod_venda As Integer = 0

        Dim wn_i2 As Integer

        ' Opening and beginning the transaction sit in their own Try so that a failure here exits
        ' before any insert, and cnTrans is always assigned when the second Catch runs.
        Try
            abrir_cnSQL(cnLoja)
            cnTrans = cnLoja.BeginTransaction

            cmdIns.Transaction = cnTrans
            cmdInsItem.Transaction = cnTrans
            cmdInsFila.Transaction = cnTrans

        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        Try
            ' The insert returns the venda_cabec code it generated.
            wn_cod_venda = cmdIns.ExecuteScalar

            'add pagamentos
            For wn_i2 = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
                ' Each payment row chosen on the form becomes one venda_financeiro row linked to
                ' the new header code.
                With DsCaixa.pagto_outras_operacoes.Rows(wn_i2)

                    cmdInsItem.Parameters("pcod_venda").Value = wn_cod_venda
                    cmdInsItem.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                    cmdInsItem.Parameters("pvalor").Value = .Item("valor")
                    cmdInsItem.Parameters("pparcelas").Value = .Item("qtde")
                    cmdInsItem.Parameters("pNSU").Value = .Item("NSU")
                    cmdInsItem.Parameters("pTEF").Value = .Item("TEF")
                    cmdInsItem.Parameters("pcodbandeira").Value = .Item("codbandeira")
                    cmdInsItem.ExecuteNonQuery()

                End With
            Next

            'incluir na fila detalhamento
            cmdInsFila.Parameters("pchave").Value = wn_cod_venda
            cmdInsFila.ExecuteNonQuery()

            ' The header, all payment rows and the queue entry are committed together; an
            ' exception in any insert rolls all of them back.
            cnTrans.Commit()

            ' The connection is closed before the queue refresh and printing, which run outside
            ' the transaction.
            fechar_cn(cnLoja)

            'chamada extra para enviar os dados...
            acerta_barra_fila()

            If chKImprimir.Checked Then
                Dim dsImp As New dsImpressao
                ' The report gets a one-row valetroca table; number and dates come from the
                ' service reply stored by efetivar_venda_VP, and the value is formatted like "R$
                ' 50,00" or "R$ 50.00" depending on the culture.
                dsImp.Tables("valetroca").Rows.Add()
                With dsImp.Tables("valetroca").Rows(0)
                    .Item("numero") = wc_numerovalegerado
                    .Item("valor") = "R$ " + Format(calValor.Value, "n2")
                    .Item("valorrecarga") = ""
                    .Item("emissao") = Format(wd_emissavale, "d")
                    .Item("validade") = Format(wd_validadevale, "d")
                    .Item("cliente") = ""
                    .Item("cpf") = ""
                    .Item("loja") = stLoja.descricao
                End With

                Dim rpt As New rptValePresente
                rpt.lblTitulo.Text = "VALE PRESENTE"
                rpt.lblRecarga.Text = ""
                rpt.DataSource = dsImp
                rpt.ShowPrintMarginsWarning = False
                rpt.ShowPreview()
            End If
            Me.Dispose()

        Catch ex As Exception
            ' After Commit the transaction's Connection is Nothing, so an exception during
            ' printing skips the rollback and only closes the connection and shows the error.
            If cnTrans.Connection IsNot Nothing Then cnTrans.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Registers the voucher sale remotely and stores the reply; wc_tipoacesso "D" calls
    ''' WebServiceLocal directly, any other value uses a SOAP client pointed at wc_cnWeb. Both paths
    ''' send the same arguments, and any exception is reported as a server connection failure.
    ''' </summary>
    Public Function efetivar_venda_VP() As Boolean
        Dim wl_ok As Boolean = True
        Dim tbResultado As New DataTable
        Dim wc_numero As String = ""
        wc_numero = Trim(txtNumero.Text)

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbResultado = WebServiceLocal.frmValePresente_vender(wn_wregcliente, wc_numero, stLoja.codigo, stUsuario.codigo, calValor.Value)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Dim wwebservice As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                exibir_aguardando()
                wwebservice = New webLordaNor.ServiceNVSoapClient()
                wwebservice.Endpoint.Address = New ServiceModel.EndpointAddress(wc_cnWeb)
                tbResultado = wwebservice.frmValePresente_vender(wn_wregcliente, wc_numero, stLoja.codigo, stUsuario.codigo, calValor.Value)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
                ' The client is aborted in Finally whether the call succeeded or not.
                If wwebservice IsNot Nothing Then wwebservice.Abort()
            End Try
        End If

        If wl_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' Only the first reply row is read: vf False means the service refused, and its mensagem
        ' is shown; on success mensagem carries the generated voucher number.
        If tbResultado.Rows(0)("vf") = False Then
            erro_comum(tbResultado.Rows(0)("mensagem"))
            Return False
        End If

        wn_chaveauxiliar = tbResultado.Rows(0)("codigo")
        wc_numerovalegerado = tbResultado.Rows(0)("mensagem")
        wd_emissavale = tbResultado.Rows(0)("emissao")
        wd_validadevale = tbResultado.Rows(0)("validade")

        Return True

    End Function
    ''' <summary>
    ''' Adds a payment form for the remaining balance: with an amount of 100 and 30 already entered,
    ''' the dialog is offered 70.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If calcular_saldo() = False Then
            Exit Sub
        End If

        If wn_saldo = 0 Then
            mensagem("Atenção!", "Não existe saldo a receber.")
            Exit Sub
        End If

        ' stEscolherForma is shared state with frmEscolherFormaPagto; its fields are reset here so
        ' values from a previous dialog do not carry over, and the dialog writes back group, form,
        ' parcels, value, NSU, TEF and card brand.
        stEscolherForma.codunico = 0
        stEscolherForma.captionbotao = "Receber"
        stEscolherForma.confirma = False
        stEscolherForma.nomeform = Me.Name
        stEscolherForma.valorsaldo = wn_saldo
        stEscolherForma.mostrartroco = False
        stEscolherForma.NSU = ""
        stEscolherForma.TEF = False
        stEscolherForma.codigobandeira = ""
        stEscolherForma.codigobandeira = ""

        frmEscolherFormaPagto.ShowDialog()

        If stEscolherForma.confirma = False Then
            Exit Sub
        End If

        ' Runs only after the dialog set confirma to True.
        incluir_forma()

    End Sub
    ''' <summary>
    ''' Returns False when payments exceed the amount, for example 120 entered against 100;
    ''' otherwise wn_saldo is the rounded difference, which can be 0.
    ''' </summary>
    Public Function calcular_saldo() As Boolean
        Dim wn_pagto As Single


        wn_pagto = somatoria_formas()
        wn_pagto = Math.Round(wn_pagto, 2)
        calValor.Value = Math.Round(calValor.Value, 2)

        If wn_pagto > calValor.Value Then
            mensagem("Atenção!", "Valor total do lançamento está menor que a somatória das formas.")
            Return False
        End If


        wn_saldo = calValor.Value - wn_pagto
        wn_saldo = Math.Round(wn_saldo, 2)

        Return True
    End Function
    ''' <summary>
    ''' Besides summing the payment values, it rounds calValor.Value to two decimals as a side
    ''' effect, which callers rely on before comparing totals.
    ''' </summary>
    Public Function somatoria_formas() As Single
        Dim wn_i As Integer
        Dim wn_pagto As Single = 0

        For wn_i = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
            With DsCaixa.pagto_outras_operacoes.Rows(wn_i)
                wn_pagto = wn_pagto + .Item("valor")
            End With
        Next

        wn_pagto = Math.Round(wn_pagto, 2)
        calValor.Value = Math.Round(calValor.Value, 2)

        Return wn_pagto
    End Function
    Public Function incluir_forma() As Boolean
        Dim wn_i As Integer

        ' Group 1 forms may appear at most once; any existing group 1 row blocks a second one.
        If stEscolherForma.cod_grupo = 1 Then
            'somente um é permitido

            For wn_i = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
                With DsCaixa.pagto_outras_operacoes.Rows(wn_i)
                    If .Item("cod_vendapagtogrupo") = 1 Then
                        mensagem("Atenção!", "Forma de pagamento do grupo DINHEIRO, só pode ser incluida uma vez.")
                        Return False
                    End If
                End With
            Next
        End If

        ' The new row is appended at the end and filled from the values the dialog left in
        ' stEscolherForma.
        DsCaixa.pagto_outras_operacoes.Rows.Add()
        With DsCaixa.pagto_outras_operacoes.Rows(DsCaixa.pagto_outras_operacoes.Rows.Count - 1)
            .Item("cod_vendapagtogrupo") = stEscolherForma.cod_grupo
            .Item("cod_vendapagto") = stEscolherForma.cod_forma
            .Item("qtde") = stEscolherForma.parcelas
            .Item("valor") = stEscolherForma.valor
            .Item("NSU") = stEscolherForma.NSU
            .Item("TEF") = stEscolherForma.TEF
            .Item("codbandeira") = stEscolherForma.codigobandeira

        End With

        Return True
    End Function
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click


        ' Exits when no valid grid row is selected; wn_linhadev maps the selected grid row to its
        ' index in the payment table.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The TEF warning is informational only; the deletion still proceeds if confirmed.
        If DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Item("TEF") = True Then
            mensagem("Atenção!", "Este pagamento foi autorizado via TEF. Deve ser cancelado junto a administradora do cartão.")
        End If

        Dim wn_valor As Single
        wn_valor = DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Item("valor")

        If Not confirma("Excluir", "Pode excluir o pagamento de R$ " + Format(wn_valor, "n2") + " ?") Then
            Exit Sub
        End If


        Try
            DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Delete()
            ' AcceptChanges removes the deleted row at once, so later loops over Rows do not read
            ' the Item of a row in Deleted state, which would throw.
            DsCaixa.pagto_outras_operacoes.AcceptChanges()
        Catch ex As Exception
            erro_comum(Err.Description)
            Exit Sub
        End Try
    End Sub
End Class
End Namespace
