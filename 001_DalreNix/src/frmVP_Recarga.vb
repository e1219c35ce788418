' Recharges a gift voucher at the store cashier. The user types a voucher number, and the form
' looks it up through WebServiceLocal or a SOAP client, depending on wc_tipoacesso. It shows the
' voucher's balance, store and validity, and if the voucher has not expired it lets the user enter
' a recharge amount and split it across payment forms held in DsCaixa.pagto_outras_operacoes. On
' confirmation the recharge is first registered remotely, which supplies wn_chaveauxiliar. Then a
' sale header, one financial row per payment form and a queue row are written to cnLoja in one
' transaction, and a receipt can optionally be previewed.
Imports System.Data.SqlClient
Imports System.Data
Imports DevExpress.XtraReports.UI
Namespace DalreNix
Public Class frmVP_Recarga
    ''' <summary>
    ''' Key returned by the remote recharge in efetivar_recarga_VP; it is written into
    ''' venda_cabec.chaveauxiliar so the local sale points to the remote recharge record.
    ''' </summary>
    Dim wn_chaveauxiliar As Integer
    Dim tbVale As New DataTable
    ''' <summary>
    ''' True only while Load runs, so that the calValor change fired by iniciar_campos does not make
    ''' calValor_EditValueChanged read tbVale before any voucher has been loaded.
    ''' </summary>
    Dim wl_primeira As Boolean
    ''' <summary>
    ''' Set once the remote recharge succeeds, so a second confirmation after a failed local save
    ''' repeats only the local inserts and does not recharge the voucher twice.
    ''' </summary>
    Dim wl_recarga_efetivada As Boolean
    Dim tbVendaMovimento As New DataTable
    Dim tbVendaPagto As New DataTable
    Dim tbVendaPagtoGrupo As New DataTable
    ''' <summary>
    ''' Amount of the recharge not yet covered by payment forms, computed by calcular_saldo and
    ''' passed to the payment-form dialog.
    ''' </summary>
    Public wn_saldo As Single

    Private Sub frmVP_Recarga_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtNumero.Focus()
    End Sub

    Private Sub frmVP_Recarga_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_primeira = True
        ' If any local table fails to load, the form closes itself before the fields are
        ' initialised.
        If Not carregar_tabelas_locais() Then
            Me.Dispose()
        Else
            iniciar_campos()
        End If
        wl_primeira = False
    End Sub
    Function carregar_tabelas_locais() As Boolean
        tbVendaMovimento.Rows.Clear()
        tbVendaPagto.Rows.Clear()
        tbVendaPagtoGrupo.Rows.Clear()
        Try
            exibir_aguardando()
            ' Loads the 'VP' movement row; its codigo later fills venda_cabec.cod_vendamovimento,
            ' so confirmation depends on this row existing.
            tbVendaMovimento = carrega_cadastro_query("select * from venda_movimento where IDmovimento='VP'")
            tbVendaPagto = carrega_cadastro_padrao("venda_pagto", "codigo", "")
            tbVendaPagtoGrupo = carrega_cadastro_padrao("venda_pagtogrupo", "codigo", "")
            fechar_aguardando()
            If tb_Vazia(tbVendaMovimento) Or tb_Vazia(tbVendaPagto) Or tb_Vazia(tbVendaPagtoGrupo) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If
            If tbVendaMovimento.Rows.Count = 0 Then
                erro_comum("Não existe a Forma de Pagamento VALE PRESENTE cadastrada.")
                Return False
            End If
            ' Exposes the loaded payment forms to the form's controls through
            ' VendapagtoBindingSource.
            VendapagtoBindingSource.DataSource = tbVendaPagto
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Public Function iniciar_campos() As Boolean
        ' Resets the screen to the number-entry step: only the number frame is usable, and the
        ' voucher details, grid and action buttons stay hidden until a lookup succeeds.
        calValor.Value = 0
        txtNumero.Text = ""
        fraFormas.Visible = False
        GridControl1.Visible = False
        cmdConfirma.Visible = False
        fraLabel.Visible = False
        fraNumero.Enabled = True
        SimpleButton1.Visible = False
        SimpleButton2.Visible = False
        chKImprimir.Checked = False
        ' Drops any payment forms collected for an earlier voucher so their amounts do not count
        ' toward a new recharge.
        DsCaixa.pagto_outras_operacoes.Rows.Clear()
        Return True
    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        txtNumero.Text = Trim(txtNumero.Text)
        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o número do Vale Presente.")
            txtNumero.Focus()
            Exit Sub
        End If
        Dim vf As Boolean = True

        Dim wnvale As String = txtNumero.Text
        ' With access type "D" the call goes through WebServiceLocal; otherwise a SOAP client is
        ' created and pointed at the address in wc_cnWeb. Any exception in either path only clears
        ' vf, and a single generic message is shown afterwards.
        If wc_tipoacesso = "D" Then
            Try
                tbVale = WebServiceLocal.consultar_um_vale_presente(wn_wregcliente, wnvale)
            Catch ex As Exception
                vf = False
            End Try
        Else
            Try
                Dim xs As New webLordaNor.ServiceNVSoapClient
                Try
                    xs.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbVale = xs.consultar_um_vale_presente(wn_wregcliente, wnvale)
                Finally
                    ' Abort in Finally tears the client channel down whether the call returned or
                    ' threw.
                    xs.Abort()
                End Try
            Catch ex As Exception
                vf = False
            End Try
        End If
        fechar_aguardando()
        If vf = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        ' A result with no columns is treated as a failed query, while a result with columns but
        ' no rows means the voucher number does not exist.
        If tbVale.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        If tbVale.Rows.Count = 0 Then
            mensagem("Atenção!", "Vale Presente não cadastrado.")
            Exit Sub
        End If

        fraFormas.Visible = True
        fraLabel.Visible = True
        ' Locks the number field so that the later recharge applies to the voucher just looked up.
        fraNumero.Enabled = False
        With tbVale.Rows(0)
            lblSaldo.Text = Format(.Item("valorsaldo"), "n2")
            lblLoja.Text = .Item("fantasia")
            lblValidade.Text = format_data(.Item("dtvalidade"))
            lblSaldoFinal.Text = Format(0, "n2")
            ' Validity is compared by date only, against the server-supplied diahoje rather than
            ' the local clock. For example, validity on the 10th with diahoje on the 11th counts
            ' as expired, while both on the 10th is still valid. An expired voucher shows its data
            ' but gets no grid or buttons.
            Dim dtnow As Date = data_sem_hora(.Item("diahoje"))
            Dim dtval As Date = data_sem_hora(.Item("dtvalidade"))
            If dtval < dtnow Then
                mensagem("Atenção!", "Vale Presente vencido.")
                calValor.Enabled = False
            Else
                calValor.Enabled = True
                GridControl1.Visible = True
                cmdConfirma.Visible = True
                SimpleButton1.Visible = True
                SimpleButton2.Visible = True
            End If
        End With
    End Sub

    Private Sub calValor_EditValueChanged(sender As Object, e As EventArgs) Handles calValor.EditValueChanged
        If wl_primeira Then Exit Sub
        ' Previews the balance after the recharge. For example, a valorsaldo of 50.00 plus a
        ' recharge of 30.00 shows "80.00", and that label text is reused on the printed receipt.
        lblSaldoFinal.Text = Format(tbVale.Rows(0).Item("valorsaldo") + calValor.EditValue, "n2")
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtNumero.Text = Trim(txtNumero.Text)
        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor da Recarga inválido.")
            calValor.Focus()
            Exit Sub
        End If
        ' The payment forms must add up exactly to the recharge; both values are rounded to two
        ' decimals inside somatoria_formas. For example, 20 cash plus 10 card against a recharge
        ' of 30 passes, while 25 against 30 stops here.
        Dim wvaltotal As Single = somatoria_formas()
        If wvaltotal <> calValor.Value Then
            mensagem("Atenção!", "Valor total da recarga está diferente que a somatória das formas.")
            Exit Sub
        End If
        If Not confirma("Salvar", "Confirma recarga do Vale Presente ?") Then Exit Sub
        'coloca numero da nota vale presente a ser utilizada ----------------------------------------------------------------------------
        If Not wl_recarga_efetivada Then
            If Not efetivar_recarga_VP() Then
                Exit Sub
            End If
            wl_recarga_efetivada = True
            calValor.Enabled = False
        End If
        'declaro os comandos sql
        Dim scom_cab As New SqlCommand
        scom_cab.Connection = cnLoja
        ' Header of the recharge sale. cod_status, chaveretaguarda and bccomissao are fixed in the
        ' SQL, and the net value is the full recharge amount with no discount.
        scom_cab.CommandText = "insert into venda_cabec (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,obs,cod_status,chaveretaguarda,bccomissao,chaveauxiliar) values (@pcod_vendatipo,@pcod_vendamovimento,@pcod_usuario,@pcod_vendedor,@pcod_pedido,@pcod_caixaloja,@pcod_estacao,@pdata,@phora,@pvldesconto,@pvlliquido,@pobs,2,0,0,@pchaveauxiliar)"
        scom_cab.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        scom_cab.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        scom_cab.Parameters.Add("pcod_usuario", SqlDbType.Int)
        scom_cab.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        scom_cab.Parameters.Add("pcod_pedido", SqlDbType.Int)
        scom_cab.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        scom_cab.Parameters.Add("pcod_estacao", SqlDbType.VarChar)
        scom_cab.Parameters.Add("pdata", SqlDbType.Date)
        scom_cab.Parameters.Add("phora", SqlDbType.VarChar)
        scom_cab.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        scom_cab.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        scom_cab.Parameters.Add("pobs", SqlDbType.VarChar)
        scom_cab.Parameters.Add("pchaveauxiliar", SqlDbType.Int)
        scom_cab.Parameters.Item("pcod_vendatipo").Value = 5
        scom_cab.Parameters.Item("pcod_vendamovimento").Value = tbVendaMovimento.Rows(0).Item("codigo")
        scom_cab.Parameters.Item("pcod_usuario").Value = stUsuario.codigo
        scom_cab.Parameters.Item("pcod_vendedor").Value = 0
        scom_cab.Parameters.Item("pcod_pedido").Value = 0
        scom_cab.Parameters.Item("pcod_caixaloja").Value = stLoja.codigocaixa
        scom_cab.Parameters.Item("pcod_estacao").Value = stLoja.estacao
        scom_cab.Parameters.Item("pdata").Value = stMensagemCaixa.data_operacao
        scom_cab.Parameters.Item("phora").Value = hora_minuto_segundo()
        scom_cab.Parameters.Item("pvldesconto").Value = 0
        scom_cab.Parameters.Item("pvlliquido").Value = calValor.Value
        scom_cab.Parameters.Item("pobs").Value = "RECARGA VALE PRESENTE"
        scom_cab.Parameters.Item("pchaveauxiliar").Value = wn_chaveauxiliar
        Dim scom_max As New SqlCommand
        scom_max.Connection = cnLoja
        ' Reads back the new header's codigo as the highest codigo for this cash register, run
        ' inside the same transaction right after the insert.
        scom_max.CommandText = "select top 1 codigo from venda_cabec where cod_caixaloja=@pcod_caixaloja order by codigo desc"
        scom_max.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        scom_max.Parameters.Item("pcod_caixaloja").Value = stLoja.codigocaixa
        Dim scom_det As New SqlCommand
        scom_det.Connection = cnLoja
        scom_det.CommandText = "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas,@pNSU,@pTEF,@pcodbandeira)"
        scom_det.Parameters.Add("pcod_venda", SqlDbType.Int)
        scom_det.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        scom_det.Parameters.Add("pvalor", SqlDbType.Decimal)
        scom_det.Parameters.Add("pparcelas", SqlDbType.Int)
        scom_det.Parameters.Add("pNSU", SqlDbType.VarChar)
        scom_det.Parameters.Add("pTEF", SqlDbType.Bit)
        scom_det.Parameters.Add("pcodbandeira", SqlDbType.VarChar)
        Dim scom_fila As New SqlCommand
        scom_fila.Connection = cnLoja
        scom_fila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        scom_fila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        scom_fila.Parameters.Add("pchave", SqlDbType.Int)
        scom_fila.Parameters.Item("ptiporegistro").Value = 3 ' recarga vale
        Dim codcab As Integer
        Dim wx As Integer
        Dim strans As SqlTransaction
        ' Opens the connection and binds all four commands to one transaction; if this fails the
        ' connection is closed and nothing is inserted.
        Try
            abrir_cnSQL(cnLoja)
            strans = cnLoja.BeginTransaction
            scom_cab.Transaction = strans
            scom_max.Transaction = strans
            scom_det.Transaction = strans
            scom_fila.Transaction = strans
        Catch EX As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try
        'insert nas tabelas
        Try
            scom_cab.ExecuteNonQuery()
            codcab = scom_max.ExecuteScalar
            ' Writes one venda_financeiro row per collected payment form, each linked to the new
            ' header and carrying its instalments, NSU, TEF flag and card brand.
            For wx = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
                With DsCaixa.pagto_outras_operacoes.Rows(wx)
                    scom_det.Parameters.Item("pcod_venda").Value = codcab
                    scom_det.Parameters.Item("pcod_vendapagto").Value = .Item("cod_vendapagto")
                    scom_det.Parameters.Item("pvalor").Value = .Item("valor")
                    scom_det.Parameters.Item("pparcelas").Value = .Item("qtde")
                    scom_det.Parameters.Item("pNSU").Value = .Item("NSU")
                    scom_det.Parameters.Item("pTEF").Value = .Item("TEF")
                    scom_det.Parameters.Item("pcodbandeira").Value = .Item("codbandeira")
                    scom_det.ExecuteNonQuery()
                End With
            Next
            ' Queues the new header under record type 3, committed together with the header and
            ' financial rows.
            scom_fila.Parameters.Item("pchave").Value = codcab
            scom_fila.ExecuteNonQuery()
            strans.Commit()
            fechar_cn(cnLoja)
            acerta_barra_fila()

            If chKImprimir.Checked = True Then

                Dim dsi As New dsImpressao

                ' Builds a one-row dataset for the receipt. The number comes from the text box,
                ' the value is the final balance label, and the dates come from the looked-up
                ' voucher.
                dsi.Tables.Item("valetroca").Rows.Add()

                With dsi.Tables.Item("valetroca").Rows(0)
                    .Item("numero") = txtNumero.Text
                    .Item("valor") = "R$ " & lblSaldoFinal.Text
                    .Item("valorrecarga") = "R$ " & Format(calValor.Value, "n2")
                    .Item("emissao") = Format(tbVale.Rows(0).Item("dtemissao"), "d")
                    .Item("validade") = Format(tbVale.Rows(0).Item("dtvalidade"), "d")
                    .Item("cliente") = ""
                    .Item("cpf") = ""
                    .Item("loja") = stLoja.descricao
                End With

                Dim rpt As New rptValePresente

                rpt.lblTitulo.Text = "VALE PRESENTE"
                rpt.lblRecarga.Text = "VALOR RECARGA"

                rpt.DataSource = dsi

                rpt.ShowPrintMarginsWarning = False

                rpt.ShowPreview()
            End If

            ' The form closes after a successful save, whether or not the receipt was previewed.
            Me.Dispose()
        Catch EX As Exception
            ' After Commit the transaction's Connection is Nothing, so an error raised while
            ' printing does not attempt a rollback of already committed data.
            If strans.Connection IsNot Nothing Then strans.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Sends the voucher codigo, store, user, recharge amount and the server's diahoje to the
    ''' service. Row 0 of the returned table carries vf, mensagem and codigo, and on success codigo
    ''' becomes wn_chaveauxiliar.
    ''' </summary>
    Function efetivar_recarga_VP() As Boolean
        Dim vf As Boolean = True
        Dim wtabela As New DataTable
        Dim wid As Integer
        Dim wdtnow As Date
        With tbVale.Rows(0)
            wid = .Item("codigo")
            wdtnow = .Item("diahoje")
        End With
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    wtabela = WebServiceLocal.frmValePresente_recarregar(wn_wregcliente, wid, stLoja.codigo, stUsuario.codigo, calValor.Value, wdtnow)
                Catch ex As Exception
                    vf = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim xs As New webLordaNor.ServiceNVSoapClient
                    Try
                        xs.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        wtabela = xs.frmValePresente_recarregar(wn_wregcliente, wid, stLoja.codigo, stUsuario.codigo, calValor.Value, wdtnow)
                    Finally
                        xs.Abort()
                    End Try
                Catch ex As Exception
                    vf = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The service reports a refused recharge through vf = False, and its own message is shown
        ' to the user.
        If wtabela.Rows(0).Item("vf") = False Then
            erro_comum(wtabela.Rows(0).Item("mensagem"))
            Return False
        End If
        wn_chaveauxiliar = wtabela.Rows(0).Item("codigo")
        Return True
    End Function
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Adds a payment form for whatever part of the recharge is still uncovered; nothing opens
        ' when the forms already cover it or exceed it.
        If Not calcular_saldo() Then Exit Sub
        If wn_saldo = 0 Then
            mensagem("Atenção!", "Não existe saldo a receber.")
            Exit Sub
        End If
        ' stEscolherForma carries input to frmEscolherFormaPagto and carries the chosen form back
        ' (confirma, cod_grupo, cod_forma, parcelas, valor, NSU, TEF, codigobandeira). confirma is
        ' reset first so that closing the dialog without confirming adds nothing.
        stEscolherForma.codunico = 0
        stEscolherForma.captionbotao = "Receber"
        stEscolherForma.confirma = False
        stEscolherForma.nomeform = Me.Name
        stEscolherForma.valorsaldo = wn_saldo
        stEscolherForma.mostrartroco = False
        stEscolherForma.NSU = ""
        stEscolherForma.TEF = False  'vou capturar se foi tef a cada parcela salva na tabela de pagamentos
        stEscolherForma.codigobandeira = ""  'vou capturar se foi tef a cada parcela salva na tabela de pagamentos
        frmEscolherFormaPagto.ShowDialog()
        If stEscolherForma.confirma Then
            incluir_forma()
        End If
    End Sub

    ''' <summary>
    ''' Remaining balance is the recharge minus the forms, rounded to two decimals. For example, a
    ''' recharge of 100 with forms of 60 gives wn_saldo 40; forms of 120 give a warning and False.
    ''' </summary>
    Public Function calcular_saldo() As Boolean
        Dim wsoma As Single = somatoria_formas()
        wsoma = Math.Round(wsoma, 2)
        calValor.Value = Math.Round(calValor.Value, 2)
        If wsoma > calValor.Value Then
            mensagem("Atenção!", "Valor total do lançamento está menor que a somatória das formas.")
            Return False
        End If
        wn_saldo = calValor.Value - wsoma
        wn_saldo = Math.Round(wn_saldo, 2)
        Return True
    End Function
    Function somatoria_formas() As Single
        Dim wi As Integer
        Dim vl As Single
        vl = 0
        ' Sums the valor column over every row still in the table; deleted rows are already gone
        ' after AcceptChanges.
        For wi = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
            With DsCaixa.pagto_outras_operacoes.Rows(wi)
                vl = vl + .Item("valor")
            End With
        Next
        vl = Math.Round(vl, 2)
        ' Also rounds calValor in place as a side effect, so callers compare two values that are
        ' both at two decimals.
        calValor.Value = Math.Round(calValor.Value, 2)
        Return vl
    End Function
    Public Function incluir_forma() As Boolean
        ' A form of group 1 (the DINHEIRO group in the message) is refused if the list already
        ' holds one from that group.
        If stEscolherForma.cod_grupo = 1 Then
            Dim i As Integer
            With DsCaixa.pagto_outras_operacoes
                For i = 0 To .Rows.Count - 1
                    With .Rows(i)
                        If .Item("cod_vendapagtogrupo") = 1 Then
                            mensagem("Atenção!", "Forma de pagamento do grupo DINHEIRO, só pode ser incluida uma vez.")
                            Return False
                        End If
                    End With
                Next
            End With
        End If
        ' Appends an empty row and then fills the last row with the dialog's result.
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
    ''' <summary>
    ''' Removes the payment form selected in the grid, using the row index from wn_linhadev to
    ''' address the underlying table.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' A TEF form only triggers a warning; it can still be deleted locally, but the card
        ' authorisation is not reversed here.
        If DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Item("TEF") = True Then
            mensagem("Atenção!", "Este pagamento foi autorizado via TEF. Deve ser cancelado junto a administradora do cartão.")
        End If
        Dim wval As Single = DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Item("valor")
        If Not confirma("Excluir", "Pode excluir o pagamento de R$ " & Format(wval, "n2") & " ?") Then
            Exit Sub
        End If
        Try
            DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Delete()
            ' AcceptChanges removes the deleted row for good, so later sums, index lookups and the
            ' financial inserts no longer see it.
            DsCaixa.pagto_outras_operacoes.AcceptChanges()
        Catch ex As Exception
            erro_comum(Err.Description)
            Exit Sub
        End Try
    End Sub

End Class
End Namespace
