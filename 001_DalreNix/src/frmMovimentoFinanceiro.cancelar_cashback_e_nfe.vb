' Supports the cancellation and fiscal-document actions on the sales movement form. Each remote
' operation describes its tables, fields or filters as DataTables built with the tabelas_IUD_* or
' tabelas_SELECT_* helpers. When wc_tipoacesso is "D" it sends them through WebServiceLocal;
' otherwise it uses a SOAP client pointed at wc_cnWeb, and a wait indicator is shown around the
' call. The guard functions warn the user and return False to stop the caller.
' apagar_nfe_acertar_pedido depends on verificar_status_nfe, which also fills stNFE.nota for its
' messages, and the button handlers pass data to their dialogs through shared structures such as
' stNFE and stNFCe.
Imports System.Net
Imports System.ServiceModel
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports RestSharp
Imports Newtonsoft.Json
Namespace DalreNix
Partial Public Class frmMovimentoFinanceiro
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Cancels a cashback record by updating the cb_cabec row whose codigo matches and writing 0
    ''' into cod_status. Returns False after warning the user if the remote call throws or if the
    ''' first row of its result has vf set to False.
    ''' </summary>
    Public Function cancelar_cashback_vinculado(ByVal wn_codigocashback As Int32) As Boolean

        Dim tbIUD As New DataTable("tabelas")
        Dim tbCamposIUD As New DataTable("campos")

        ' Both tables must be created before rows can be inserted. The inserted table row names
        ' the operation, the table and the key column, and each field row adds one column to set
        ' for that operation.
        tabelas_IUD_criar(tbIUD, tbCamposIUD)

        tabelas_IUD_inserirtabela(tbIUD, "update", "cb_cabec", "codigo", wn_codigocashback)
        tabelas_IUD_inserircampo(tbCamposIUD, "cb_cabec", "cod_status", "Int", 0, Today, "", 0, True)

        Dim wl_ok As Boolean = True
        Dim tbEXEC As New DataTable
        ' Both branches send the same payload and differ only in transport. The Finally block
        ' closes the wait indicator even when the call fails.
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tbEXEC = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbIUD, tbCamposIUD, "", "", 0)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                ' A new client is created for each call and aborted in Finally, so the channel is
                ' discarded whether or not the call succeeded.
                Dim svc As New webLordaNor.ServiceNVSoapClient
                Try
                    svc.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbEXEC = svc.atualizar_tabelas_padrao(wn_wregcliente, tbIUD, tbCamposIUD, "", "", 0)
                Finally
                    svc.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' Two kinds of failure lead to the same message: a transport exception, or a server reply
        ' whose vf flag is False.
        If wl_ok = False Then
            mensagem("Atenção!", "Não foi possível cancelar o cashback gerado por esta venda. Solicite cancelamento do cashback antes de cancelar a venda.")
            Return False
        Else
            If tbEXEC.Rows(0)("vf") = False Then
                mensagem("Atenção!", "Não foi possível cancelar o cashback gerado por esta venda. Solicite cancelamento do cashback antes de cancelar a venda.")
                Return False
            End If
        End If
        Return True
    End Function
    Private Sub BarButtonItem15_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        ' Access is checked with verifica_acesso_botao before the cancellation-codes dialog opens.
        If Not verifica_acesso_botao(10, 120, 100) Then Exit Sub
        frmCodigosCancelamentoFuncionario.ShowDialog()
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        frmResumoVendasMovimento.ShowDialog()
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        ' Only a machine marked as comunicador may sync, and only while communication is not
        ' paused. The user must also confirm before comunicacao_upload_download runs.
        If stLoja.comunicador <> "S" Then
            mensagem("Atenção!", "Este computador não é o comunicador.")
            Exit Sub
        End If
        If stLoja.pausa_comunicacao = "S" Then
            mensagem("Atenção!", "Sistema em Pausa.")
            Exit Sub
        End If
        If Not confirma("Comunicar", "Confirma comunicação com Retaguarda ?") Then Exit Sub
        Dim wl_velmerex As Boolean = False
        ' The VELMEREX user passes the velmerex flag to the sync.
        If stUsuario.descricao = "VELMEREX" Then wl_velmerex = True
        comunicacao_upload_download(True, wl_velmerex)
        ' After the sync, the queue bar and the movement grid are refreshed so they show the
        ' transferred data.
        acerta_barra_fila()
        filtrar_movimento()
    End Sub
    ''' <summary>
    ''' Any non-zero marketplace order code blocks the operation. An order code of 0 lets the caller
    ''' continue.
    ''' </summary>
    Public Function bloqueio_pedidos_marketplace(ByVal wn_codpedidomp As Integer) As Boolean
        If wn_codpedidomp <> 0 Then
            mensagem("Atenção!", "Pedidos para entrega em casa não podem utilizar esta opção.")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Guard used before cancelling a sale. A code of 0 means no cashback was generated, so there
    ''' is nothing to check. Otherwise the cashback row is loaded with the client name joined in
    ''' through cod_cliente.
    ''' </summary>
    Public Function bloqueio_pedidos_cashbackgerado(ByVal wn_codigocashgerado As Int32) As Boolean
        If wn_codigocashgerado = 0 Then Return True
        Dim tbTAB As New DataTable("tabelas")
        Dim tbCAMP As New DataTable("campos")
        Dim tbJOIN As New DataTable("join")
        Dim tbWHERE As New DataTable("where")
        Dim tbORDER As New DataTable("order")
        Dim tbGROUP As New DataTable("group")
        tabelas_SELECT_criar(tbTAB, tbCAMP, tbJOIN, tbWHERE, tbORDER, tbGROUP)
        tabelas_SELECT_inserirtabela(tbTAB, "cb_cabec", "cb_cabec", 0)
        tabelas_SELECT_inserircampos(tbCAMP, "cb_cabec", "cb_cabec.cod_status")
        tabelas_SELECT_inserircampos(tbCAMP, "cb_cabec", "cb_cabec.vlemissao")
        tabelas_SELECT_inserircampos(tbCAMP, "cb_cabec", "cb_cabec.dtemissao")
        tabelas_SELECT_inserircampos(tbCAMP, "cb_cabec", "clientes.nome")
        tabelas_SELECT_inserirjoin(tbJOIN, "cb_cabec", "inner join clientes on cb_cabec.cod_cliente=clientes.codigo")
        tabelas_SELECT_inserirwhere(tbWHERE, "cb_cabec", "cb_cabec.codigo", "Int", wn_codigocashgerado, Today, "", 0, False, "=")
        Dim tbCashback As New DataTable
        ' The wait indicator opens outside the Try blocks. Every exception is caught inside them,
        ' so the close call below is always reached.
        Call exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbCashback = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTAB, tbCAMP, tbWHERE, tbJOIN, tbORDER, tbGROUP)
            Catch ex As Exception
                ' On failure the result's columns are cleared before the tb_Vazia check below,
                ' which reports a load error.
                tbCashback.Columns.Clear()
            End Try
        Else
            Try
                Dim svc As New webLordaNor.ServiceNVSoapClient
                Try
                    svc.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbCashback = svc.select_tabelas_padrao_unica(wn_wregcliente, tbTAB, tbCAMP, tbWHERE, tbJOIN, tbORDER, tbGROUP)
                Finally
                    svc.Abort()
                End Try
            Catch ex As Exception
                tbCashback.Columns.Clear()
            End Try
        End If
        Call fechar_aguardando()
        If tb_Vazia(tbCashback) Then
            erro_comum("Erro ao carregar cashback.")
            Return False
        End If
        ' If no matching row comes back, the method returns True and the sale is not blocked.
        If tbCashback.Rows.Count <> 0 Then
            ' A non-zero status shows the cashback's value, issue date and client name, then
            ' returns False. Zero is the status that cancelar_cashback_vinculado writes.
            If tbCashback.Rows(0)("cod_status") <> 0 Then
                ' The value is formatted with two decimals ("n2"), and the date uses the
                ' short-date pattern ("d").
                Dim wc_vlemissao As String = "R$ " & Format(tbCashback.Rows(0)("vlemissao"), "n2")
                Dim wc_dtemissao As String = Format(tbCashback.Rows(0)("dtemissao"), "d")
                Dim wc_nomecliente As String = Trim(tbCashback.Rows(0)("nome"))
                mensagem("Atenção!", "Cashback de " + wc_vlemissao + " emitido em " + wc_dtemissao + " para o cliente " + wc_nomecliente + " será cancelado.")
                Return False
            End If
        End If
        Return True
    End Function
    Private Sub BarButtonItem12_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        ' Disposing the form closes it.
        Dispose()
    End Sub
    ''' <summary>
    ''' Undoes the exchange NF-e linked to the order on grid row wn_linha. The note code is read
    ''' from the local database, its remote status is checked, and the note is deleted remotely when
    ''' allowed. Finally the order's NF-e columns are reset locally. Returns True only when every
    ''' step it reaches succeeds.
    ''' </summary>
    Public Function apagar_nfe_acertar_pedido(ByVal wn_linha As Integer) As Boolean
        Dim wcSQL As New SqlClient.SqlCommand
        wcSQL.Connection = cnLoja
        wcSQL.CommandText = "select nfe_codigonota from pedido_cabec where codigo=@pcodigo"
        wcSQL.Parameters.Add("pcodigo", SqlDbType.Int)
        wcSQL.Parameters("pcodigo").Value = tbMovimento.Rows(wn_linha)("cod_pedido")
        Dim wn_codigonota As Integer = 0
        Try
            abrir_cnSQL(cnLoja)
            wn_codigonota = wcSQL.ExecuteScalar
            fechar_cn(cnLoja)
        Catch ex As Exception
            erro_comum(Err.Description)
            fechar_cn(cnLoja)
            Return False
        End Try
        ' A code of 0 means no NF-e is linked, so the method returns without changing
        ' pedido_cabec.
        If wn_codigonota = 0 Then Return True
        stNFE.codigonfegerada = wn_codigonota
        stNFE.codigostatusnota = verificar_status_nfe(stNFE.codigonfegerada)
        Dim wl_apagarNFE As Boolean = False
        ' Status 0 comes from verificar_status_nfe when the lookup fails, and it stops the method.
        ' Statuses 1 and 2 delete the note. Status 4 and any value not listed skip the deletion
        ' but still reset the order. Statuses 3 and 5 warn the user, naming stNFE.nota, and stop.
        Select Case stNFE.codigostatusnota
            Case 0
                Return False
            Case 1 'DIGITADA 
                wl_apagarNFE = True
            Case 2 'EMITIDA
                wl_apagarNFE = True
            Case 3 'PEDIDO CANCELAR
                mensagem("Atenção!", "Operação de troca com NF-e de entrada emitida. NF-e nº " & stNFE.nota & " deve ser cancelada.")
                Return False
            Case 4 'CANCELADA
                wl_apagarNFE = False
            Case 5 'ERRO DE EMISSAO
                mensagem("Atenção!", "Operação de troca com NF-e de entrada com erro. NF-e nº " & stNFE.nota & " deve ser corrigida e cancelada.")
                Return False
        End Select
        If wl_apagarNFE Then
            Dim tbIUD As New DataTable("tabelas")
            Dim tbCamposIUD As New DataTable("campos")

            tabelas_IUD_criar(tbIUD, tbCamposIUD)
            ' The item and reference rows are removed by cod_cabec before the header row is
            ' removed by codigo. This way no child rows are left pointing at a deleted header.
            tabelas_IUD_inserirtabela(tbIUD, "delete", "nfe_itens", "cod_cabec", stNFE.codigonfegerada)
            tabelas_IUD_inserirtabela(tbIUD, "delete", "nfe_ref", "cod_cabec", stNFE.codigonfegerada)
            tabelas_IUD_inserirtabela(tbIUD, "delete", "nfe_cabec", "codigo", stNFE.codigonfegerada)
            Dim wl_ok As Boolean = True
            Dim tbEXEC As New DataTable
            If wc_tipoacesso = "D" Then
                Try
                    Call exibir_aguardando()
                    tbEXEC = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbIUD, tbCamposIUD, "", "", 0)
                Catch ex As Exception
                    wl_ok = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    Call exibir_aguardando()
                    Dim svc As New webLordaNor.ServiceNVSoapClient
                    Try
                        svc.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                        tbEXEC = svc.atualizar_tabelas_padrao(wn_wregcliente, tbIUD, tbCamposIUD, "", "", 0)
                    Finally
                        svc.Abort()
                    End Try
                Catch ex As Exception
                    wl_ok = False
                Finally
                    fechar_aguardando()
                End Try
            End If
            ' If the remote deletion fails, the method returns before the local reset, so the
            ' order stays linked to the note.
            If wl_ok = False Then
                mensagem("Atenção!", "Nota Fiscal de Troca não foi apagada. Avisar Retaguarda.")
                Return False
            Else
                If tbEXEC.Rows(0)("vf") = False Then
                    mensagem("Atenção!", "Nota Fiscal de Troca não foi apagada. Avisar Retaguarda.")
                    Return False
                End If
            End If
        End If
        Dim wcSQL2 As New SqlClient.SqlCommand
        wcSQL2.Connection = cnLoja
        ' Setting nfe_entradaemitida and nfe_codigonota to 0 unlinks the order. The next call then
        ' takes the early return at the zero-code check.
        wcSQL2.CommandText = "update pedido_cabec set nfe_entradaemitida=0,nfe_codigonota=0 where codigo=@pcodigo"
        wcSQL2.Parameters.Add("pcodigo", SqlDbType.Int)
        wcSQL2.Parameters("pcodigo").Value = tbMovimento.Rows(wn_linha)("cod_pedido")
        Try
            abrir_cnSQL(cnLoja)
            wcSQL2.ExecuteNonQuery()
            fechar_cn(cnLoja)
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            fechar_cn(cnLoja)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Loads cod_status and nota for the given nfe_cabec codigo and stores the note number in
    ''' stNFE.nota as a side effect. Returns 0 when the load fails or no row is found, and callers
    ''' treat 0 as a reason to stop.
    ''' </summary>
    Public Function verificar_status_nfe(ByVal wn_codigonota As Integer) As Integer
        Dim tbNota As New DataTable
        Call exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbNota = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_cabec", "cod_status,nota", "codigo", "", "codigo", wn_codigonota)
            Catch ex As Exception
            End Try
        Else
            Try
                Dim svc As New webLordaNor.ServiceNVSoapClient
                Try
                    svc.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbNota = svc.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_cabec", "cod_status,nota", "codigo", "", "codigo", wn_codigonota)
                Finally
                    svc.Abort()
                End Try
            Catch ex As Exception
            End Try
        End If
        Call fechar_aguardando()
        If tb_Vazia(tbNota) Then
            fechar_aguardando()
            erro_comum("Não foi possível carregar tabelas locais.")
            Return 0
        End If
        If tbNota.Rows.Count = 0 Then
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possivel verificar o status atual da NF-e de troca.")
            Return 0
        End If
        stNFE.nota = tbNota.Rows(0)("nota")
        Return tbNota.Rows(0)("cod_status")
    End Function

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem17.ItemClick
        ' Issues an NF-e for a sale's coupon. Each check rejects the sale with its own message:
        ' marketplace order, sale type 4 or higher, non-positive net value, tiposn True, blank
        ' sat_chaveacesso, NF-e already issued, status other than 2, or a date outside the limit.
        If Not verifica_acesso_botao(10, 120, 110) Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub
        Dim MyDr As DataRow = tbMovimento.Rows(wn_linhadev(GridView1))
        If Not bloqueio_pedidos_marketplace(MyDr("cod_pedidomp")) Then Exit Sub
        If MyDr("cod_vendatipo") >= 4 Then
            mensagem("Atenção!", "Não pode ser emitida NF-e para este tipo de operação.")
            Exit Sub
        End If
        If MyDr("vlliquido") <= 0 Then
            mensagem("Atenção!", "Valor inválido para emissão de NF-e.")
            Exit Sub
        End If
        If MyDr("tiposn") = True Then
            mensagem("Atenção!", "Não existe Cupom Vinculado para emissão desse tipo de NF-e.")
            Exit Sub
        End If
        If Trim(MyDr("sat_chaveacesso")) = "" Then
            mensagem("Atenção!", "Não existe Cupom Vinculado para emissão desse tipo de NF-e.")
            Exit Sub
        End If
        If MyDr("nfe_cuponadaemitida") = True Then
            mensagem("Atenção!", "Já foi emitida NF-e para essa venda.")
            Exit Sub
        End If
        If MyDr("cod_status") <> 2 Then
            mensagem("Atenção!", "Esta venda não está com status de EMITDA. Não pode ser feito Cupom Fiscal.")
            Exit Sub
        End If
        ' The comparison is strict, so a sale dated exactly ten days before today still passes,
        ' and one dated eleven days before is rejected.
        If MyDr("data") < Today.AddDays(-10) Then
            mensagem("Atenção!", "Cupom Fiscal fora da data limite para emissão da NF-e. Consulte e Retaguarda.")
            Exit Sub
        End If
        stNFE.tiponfe = 2 'CUPOM FISCAL
        stNFE.textocheck = "Confirmo a emissão de NF-e para Cupom emitido"
        ' confirma is reset before the dialog opens, so only a confirmation made during this
        ' dialog marks the row as issued.
        stNFE.confirma = False
        stNFE.origem = MyDr("codigo")
        stNFE.codigonfegerada = 0
        ' A trimmed cpfcnpj of 18 characters sets codpessoa to 2. A null, blank or any other
        ' length leaves it at 1.
        stCliente.codpessoa = 1
        If Not IsDBNull(MyDr("cpfcnpj")) Then
            If Trim(MyDr("cpfcnpj")) <> "" Then
                If Len(Trim(MyDr("cpfcnpj"))) = 18 Then stCliente.codpessoa = 2
            End If
        End If
        frmEmitirNFE.ShowDialog()
        If stNFE.confirma Then
            MyDr("nfe_cuponadaemitida") = True
            ' AcceptChanges commits the flag in the local table, so the row does not stay marked
            ' as modified.
            MyDr.AcceptChanges()
        End If
        MyDr = Nothing
    End Sub
    Private Sub cmdReimprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdReimprimir.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        Dim wc_xmlsat As String = ""
        Dim MyDr As DataRow = tbMovimento.Rows(wn_linhadev(GridView1))
        ' The XML is checked for null before Trim is called. A null or blank value means there is
        ' no NFC-e to reprint.
        If IsDBNull(MyDr("xmlsat")) Then
            mensagem("Atenção!", "Não existe NFC-e vinculada a esta operação.")
            Exit Sub
        Else
            If Trim(MyDr("xmlsat")) = "" Then
                mensagem("Atenção!", "Não existe NFC-e vinculada a esta operação.")
                Exit Sub
            Else
                ' The XML is copied into a local variable so the printout uses the value read
                ' before the row reference is released.
                wc_xmlsat = MyDr("xmlsat")
            End If
        End If
        MyDr = Nothing
        If Not confirma("Reimpressão", "Deseja reimprimir a NFC-e  ?") Then Exit Sub
        Try
            imprimir_nfce_Windows("", wc_xmlsat, False)
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Links an NFC-e to a sale whose tiposn is still True. Sales with tiposn False already have
    ''' one, and marketplace, type-4-or-higher, non-positive and non-emitted (status not 2) sales
    ''' are rejected first.
    ''' </summary>
    Private Sub cmdVincularNFCeVelmerex_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdVincularNFCeVelmerex.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        Dim MyDr As DataRow = tbMovimento.Rows(wn_linhadev(GridView1))
        If Not bloqueio_pedidos_marketplace(MyDr("cod_pedidomp")) Then Exit Sub
        If MyDr("cod_vendatipo") >= 4 Then
            mensagem("Atenção!", "Não pode ser vinculada NFC-e para este tipo de operação.")
            Exit Sub
        End If
        If MyDr("vlliquido") <= 0 Then
            mensagem("Atenção!", "Valor inválido para vincular da NFC-e.")
            Exit Sub
        End If
        If MyDr("tiposn") = False Then
            mensagem("Atenção!", "Já existe NFC-e vinculada para esta venda.")
            Exit Sub
        End If
        If MyDr("cod_status") <> 2 Then
            mensagem("Atenção!", "Esta venda não está com status de EMITDA. Não pode ser feita vinculação de NFC-e.")
            Exit Sub
        End If
        stNFCe.confirma_vinculo = False
        frmVincularNFCeVelmerex.ShowDialog()
        If Not stNFCe.confirma_vinculo Then Exit Sub
        ' The grid row is updated and accepted locally before mudar_tiposn runs. If the remote
        ' change fails, the user is warned, but the local row keeps tiposn False and the new
        ' xmlsat.
        tbMovimento.Rows(wn_linhadev(GridView1))("tiposn") = False
        tbMovimento.Rows(wn_linhadev(GridView1))("xmlsat") = stNFCe.xmlsat
        tbMovimento.Rows(wn_linhadev(GridView1)).AcceptChanges()
        ' The remote update uses the CPF from stCupomFiscal together with the key, XML, issuer
        ' CNPJ, number and series that the dialog left in stNFCe.
        If mudar_tiposn(MyDr("codigo"), stCupomFiscal.cpf, stNFCe.chDfe, stNFCe.xmlsat, stNFCe.cnpjemissor, stNFCe.nfcenumero, stNFCe.nfceserie) Then
            acerta_barra_fila()
        Else
            mensagem("Atenção!", "Não foi possível mudar o tipo de emissão na Retaguarda.")
        End If
        MyDr = Nothing
    End Sub
End Class
End Namespace
