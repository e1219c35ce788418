' Loads the lookup data for the transfer screens and handles the menu clicks that create, edit,
' delete, print, separate and receive transfers. Each server call either goes through
' WebServiceLocal when wc_tipoacesso is "D", or through a SOAP client pointed at wc_cnWeb. The
' results land in the shared ds and tbCanalMarketplace. The action handlers read the focused grid
' row and fill the shared stTransferencia and stOrigemDestino structures. They then open a modal
' form that reports back through the confirma flag, and a confirmed result usually triggers a list
' reload. Because the handlers resolve store names and channel descriptions from ds and
' tbCanalMarketplace, both loaders need to have succeeded before any action button is used.
#Region "Imports"

Imports System.Data.SqlClient
Imports DalreNix.webLordaNor
Imports System.ServiceModel

#End Region

Namespace DalreNix
Partial Public Class frmTransferencias
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Var locais"

#End Region

#Region "Rotinas"
    ''' <summary>
    ''' Fills ds with the basic transfer tables and binds them to the grid lookups. It returns False
    ''' after showing an error when the call throws or yields a DataSet with no tables. For example,
    ''' a lost connection sets processou to False, the wait screen closes, the message appears and
    ''' the function returns False. wl_splash only controls whether the wait screen is shown.
    ''' </summary>
    Function filtro_basicas(ByVal wl_splash As Boolean) As Boolean

        If wl_splash = True Then exibir_aguardando()

        Dim processou As Boolean = True

        ' In "D" mode the server method is invoked directly on WebServiceLocal, with no SOAP
        ' channel involved.
        If wc_tipoacesso = "D" Then

            Try
                ds = WebServiceLocal.carregar_tabelas_basicas_transferencias_servidor(wn_wregcliente)
            Catch ex As Exception
                processou = False
            End Try

        Else

            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ' The endpoint is replaced at run time with wc_cnWeb, so the address
                    ' configured for the client is not the one used.
                    ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    ds = ws.carregar_tabelas_basicas_transferencias_servidor(wn_wregcliente)
                Finally
                    ' Abort runs in Finally, so the channel is torn down whether the call returned
                    ' or threw. A successful result is already held in ds by then.
                    ws.Abort()
                End Try
            Catch ex As Exception
                processou = False
            End Try


        End If

        ' The wait screen is closed before the error checks, so it never stays open on an early
        ' return.
        If wl_splash = True Then fechar_aguardando()

        If Not processou Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' A DataSet without tables is handled exactly like a failed call.
        If ds.Tables.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False

        End If

        ' The same three DataTable objects (loja, status, origem) are each assigned to three
        ' lookup editors, so all nine editors read from one shared copy of the data.
        RepositoryItemLookUpEdit2.DataSource = ds.Tables("loja")
        RepositoryItemLookUpEdit7.DataSource = ds.Tables("status")
        RepositoryItemLookUpEdit3.DataSource = ds.Tables("origem")
        RepositoryItemLookUpEdit10.DataSource = ds.Tables("loja")
        RepositoryItemLookUpEdit5.DataSource = ds.Tables("status")
        RepositoryItemLookUpEdit4.DataSource = ds.Tables("origem")
        RepositoryItemLookUpEdit6.DataSource = ds.Tables("loja")
        RepositoryItemLookUpEdit9.DataSource = ds.Tables("status")
        RepositoryItemLookUpEdit8.DataSource = ds.Tables("origem")

        ' Reads row 0 of mp_parametros, so the server must return at least one row there. These
        ' two values are copied into stTransferencia for later use by the transfer forms.
        stTransferencia.lojarecusatransferencia = ds.Tables("mp_parametros").Rows(0)("lojarecusatransferencia")
        stTransferencia.motivorecusa = ds.Tables("mp_parametros").Rows(0)("motivorecusa")


        Return True

    End Function

    ''' <summary>
    ''' Loads the codigo and descricao columns of mp_canal into tbCanalMarketplace. The handlers
    ''' below use that table to turn a row's cod_canal into a channel description. Unlike
    ''' filtro_basicas, it shows no wait screen.
    ''' </summary>
    Function filtro_canaismarketplace() As Boolean

        Dim processou As Boolean = True

        If wc_tipoacesso = "D" Then

            Try
                tbCanalMarketplace = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
            Catch ex As Exception
                processou = False
            End Try

        Else

            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbCanalMarketplace = ws.web_carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                processou = False
            End Try


        End If

        If processou = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False

        End If

        ' A result with no columns counts as a failure, while a table that has columns but zero
        ' rows is accepted.
        If tbCanalMarketplace.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If


        Return True

    End Function
#End Region


#Region "Menu Superior"

    ''' <summary>
    ''' The three top-menu buttons reload the list, passing 1, 2 and 3 respectively as the first
    ''' argument to filtro and 0 as the transfer code.
    ''' </summary>
    Private Sub BarButtonItem13_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        filtro(1, 0, True)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        filtro(2, 0, True)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        filtro(3, 0, True)
    End Sub


#End Region


#Region "Menu de Itens De Acao"

    ''' <summary>
    ''' Creating a transfer is a two-step dialog: first the origin/destination picker, then the
    ''' inclusion form with operation "I".
    ''' </summary>
    Private Sub cmdNova_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNova.ItemClick

        ' confirma is cleared before the dialog opens, so closing the picker without confirming
        ' leaves it False and the handler stops.
        stOrigemDestino.confirma = False
        frmTransferenciaOrigemDestino.ShowDialog()

        If stOrigemDestino.confirma = False Then Exit Sub

        ' stTransferencia is shared across handlers, so its marketplace fields are reset here.
        ' Otherwise values from a previously opened marketplace transfer would carry into the new
        ' one.
        stTransferencia.confirma = False
        stTransferencia.codigo = 0
        stTransferencia.operacao = "I"
        stTransferencia.transferenciamarketplace = False
        stTransferencia.cod_pedidomp = 0
        stTransferencia.canal_marketplace = ""

        frmTransferenciaIncluir.ShowDialog()
        If stTransferencia.confirma = True Then
            ' A confirmed inclusion reloads the list with filter 1.
            filtro(1, 0, True)
        End If


    End Sub

    ''' <summary>
    ''' Editing is allowed only when three checks all pass: the origin store is the current store,
    ''' cod_origem is 2 and cod_status is 3. Each failed check shows its own message and stops.
    ''' </summary>
    Private Sub cmdEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditar.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        Dim drx As DataRow
        ' The index from wn_linhadev for GridView1 selects the matching row in tb1, and every
        ' field below is read from that row.
        drx = tb1.Rows(wn_linhadev(GridView1))

        If drx("cod_lojasaida") <> stLoja.codigo Then
            mensagem("Atenção!", "Você só pode editar Transferências onde a LOJA DE ORIGEM é está loja.")
            Exit Sub
        End If

        If drx("cod_origem") <> 2 Then
            mensagem("Atenção!", "Você só pode editar Transferências onde a PROCEDÊNCIA é LOJA.")
            Exit Sub
        End If

        If drx("cod_status") <> 3 Then
            mensagem("Atenção!", "Apenas Transferências com Status ENVIADO podem ser editadas.")
            Exit Sub
        End If

        stTransferencia.confirma = False
        stTransferencia.codigo = drx("codigo")
        stTransferencia.operacao = "A"
        ' A non-null cod_pedidomp marks a marketplace transfer. In that case the channel
        ' description is looked up in tbCanalMarketplace by the row's cod_canal.
        If Not IsDBNull(drx("cod_pedidomp")) Then
            stTransferencia.transferenciamarketplace = True
            stTransferencia.cod_pedidomp = drx("cod_pedidomp")
            stTransferencia.canal_marketplace = find_dataset(tbCanalMarketplace, "codigo", "descricao", drx("cod_canal"))
        Else
            stTransferencia.transferenciamarketplace = False
            stTransferencia.cod_pedidomp = 0
            stTransferencia.canal_marketplace = ""
        End If

        stOrigemDestino.origem = drx("cod_lojasaida")
        stOrigemDestino.destino = drx("cod_lojaentrada")
        ' Store names come from the fantasia column of ds's loja table, matched on codigo against
        ' the row's exit and entry store codes.
        stOrigemDestino.origem_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojasaida"))
        stOrigemDestino.destino_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojaentrada"))

        drx = Nothing

        frmTransferenciaIncluir.ShowDialog()
        If stTransferencia.confirma = True Then
            ' After a confirmed edit, the list is reloaded with 0 as the first argument and the
            ' edited transfer's code as the second.
            filtro(0, stTransferencia.codigo, True)
        End If

    End Sub

    ''' <summary>
    ''' Deletion uses the same three row checks as editing, plus an upfront refusal for one specific
    ''' client registry number. It also asks for confirmation before calling the server.
    ''' </summary>
    Private Sub cmdExcluir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluir.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        If wn_registrocliente = 2072920 Then
            mensagem("Atenção!", "Somente a Retaguarda pode excluir Transferências.")
            Exit Sub
        End If

        Dim drx As DataRow
        drx = tb1.Rows(wn_linhadev(GridView1))

        If drx("cod_lojasaida") <> stLoja.codigo Then
            mensagem("Atenção!", "Você só pode excluir Transferências onde a LOJA DE ORIGEM é está loja.")
            Exit Sub
        End If

        If drx("cod_origem") <> 2 Then
            mensagem("Atenção!", "Você só pode excluir Transferências onde a PROCEDÊNCIA é LOJA.")
            Exit Sub
        End If

        If drx("cod_status") <> 3 Then
            mensagem("Atenção!", "Apenas Transferências com Status ENVIADO podem ser excluídas.")
            Exit Sub
        End If

        If confirma("Excluir", "Pode excluir Transferência nº " & drx("codigo") & " ?") = False Then
            Exit Sub
        End If

        exibir_aguardando()

        Dim processou As Boolean

        If wc_tipoacesso = "D" Then
            Try
                ' The server returns whether the deletion succeeded; a False result and an
                ' exception both lead to the same connection message.
                processou = WebServiceLocal.excluir_transferencia_servidor(wn_wregcliente, drx("codigo"))
            Catch ex As Exception
                processou = False
            End Try
        Else

            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    processou = ws.excluir_transferencia_servidor(wn_wregcliente, drx("codigo"))
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                processou = False
            End Try

        End If

        fechar_aguardando()

        If processou = False Then
            mensagem("Atenção ", "Não foi possível excluir a transferência. Verifique sua conexão com a internet e tente novamente.")
            Exit Sub
        End If

        ' The row is removed locally instead of reloading the list. Delete followed by
        ' AcceptChanges makes the row disappear from tb1 and from the grid bound to it.
        drx.Delete()

        tb1.AcceptChanges()

        drx = Nothing

    End Sub

    ''' <summary>
    ''' Printing opens the inclusion form with operation "P". It requires only that the origin store
    ''' is the current store and that the status is not 1, and it does no reload afterwards.
    ''' </summary>
    Private Sub cmdImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick

        If linha_valida(GridView1) = False Then Exit Sub

        Dim drx As DataRow
        drx = tb1.Rows(wn_linhadev(GridView1))

        If drx("cod_lojasaida") <> stLoja.codigo Then
            mensagem("Atenção!", "Você só pode imprimir Transferências onde a LOJA DE ORIGEM é está loja.")
            Exit Sub
        End If

        If drx("cod_status") = 1 Then
            mensagem("Atenção!", "Transferências com status PENDENTE não podem ser impressas. Aguarde o status AUTORIZADO para solicitar a impressão.")
            Exit Sub
        End If

        stTransferencia.confirma = False
        stTransferencia.codigo = drx("codigo")
        stTransferencia.operacao = "P"
        If Not IsDBNull(drx("cod_pedidomp")) Then
            stTransferencia.transferenciamarketplace = True
            stTransferencia.cod_pedidomp = drx("cod_pedidomp")
            stTransferencia.canal_marketplace = find_dataset(tbCanalMarketplace, "codigo", "descricao", drx("cod_canal"))
        Else
            stTransferencia.transferenciamarketplace = False
            stTransferencia.cod_pedidomp = 0
            stTransferencia.canal_marketplace = ""
        End If

        stOrigemDestino.origem = drx("cod_lojasaida")
        stOrigemDestino.destino = drx("cod_lojaentrada")
        stOrigemDestino.origem_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojasaida"))
        stOrigemDestino.destino_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojaentrada"))

        drx = Nothing
        frmTransferenciaIncluir.ShowDialog()

    End Sub

    Private Sub cmdSair_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick
        ' Disposing the form closes it; the same applies to the other two exit buttons.
        Me.Dispose()
    End Sub



#End Region

#Region "Menu Lista Saída"
    ''' <summary>
    ''' Opens the separation form with operation "S" for the focused row of the outgoing list
    ''' (GridView3/tb2). It also passes the row's cod_origem as procedencia.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick


        If linha_valida(GridView3) = False Then Exit Sub
        Dim drx As DataRow
        drx = tb2.Rows(wn_linhadev(GridView3))

        stTransferencia.confirma = False
        stTransferencia.codigo = drx("codigo")
        stTransferencia.procedencia = drx("cod_origem")
        stTransferencia.operacao = "S"
        If Not IsDBNull(drx("cod_pedidomp")) Then
            stTransferencia.transferenciamarketplace = True
            stTransferencia.cod_pedidomp = drx("cod_pedidomp")
            stTransferencia.canal_marketplace = find_dataset(tbCanalMarketplace, "codigo", "descricao", drx("cod_canal"))
        Else
            stTransferencia.transferenciamarketplace = False
            stTransferencia.cod_pedidomp = 0
            stTransferencia.canal_marketplace = ""
        End If

        stOrigemDestino.origem = drx("cod_lojasaida")
        stOrigemDestino.destino = drx("cod_lojaentrada")
        stOrigemDestino.origem_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojasaida"))
        stOrigemDestino.destino_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojaentrada"))

        drx = Nothing
        frmTransferenciaSeparar.ShowDialog()

        ' After a confirmed separation, the outgoing list is reloaded first, so that tb2's row
        ' count reflects the current pending transfers before existe_transferencia is written.
        If stTransferencia.confirma = True Then
            filtro_pendentes_saida(True)
            Try
                Dim cmd1 As New SqlCommand
                cmd1.Connection = cnLoja
                cmd1.CommandText = "update parametros set existe_transferencia=@psimnao"
                cmd1.Parameters.Add("psimnao", SqlDbType.VarChar)
                ' For example, separating the last pending transfer leaves tb2 with 0 rows, so "N"
                ' is written; any remaining row writes "S".
                If tb2.Rows.Count = 0 Then
                    cmd1.Parameters("psimnao").Value = "N"
                Else
                    cmd1.Parameters("psimnao").Value = "S"
                End If
                Call abrir_cnSQL(cnTransmissao)
                cmd1.ExecuteNonQuery()
                Call fechar_cn(cnTransmissao)
            Catch ex As Exception
                If cnTransmissao.State = ConnectionState.Open Then Call fechar_cn(cnTransmissao)
            End Try

            ' The transfer notice is recomputed from verifica_transferencia, so it matches the
            ' flag just written.
            exibir_aviso_transferencia(verifica_transferencia())


        End If

    End Sub

    ''' <summary>
    ''' Opens the same separation form with operation "PS" for the focused outgoing row. Nothing is
    ''' reloaded afterwards, whatever the form sets in confirma.
    ''' </summary>
    Private Sub BarButtonItem32_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem32.ItemClick

        If linha_valida(GridView3) = False Then Exit Sub

        Dim drx As DataRow
        drx = tb2.Rows(wn_linhadev(GridView3))

        stTransferencia.confirma = False
        stTransferencia.codigo = drx("codigo")
        stTransferencia.procedencia = drx("cod_origem")
        stTransferencia.operacao = "PS"
        If Not IsDBNull(drx("cod_pedidomp")) Then
            stTransferencia.transferenciamarketplace = True
            stTransferencia.cod_pedidomp = drx("cod_pedidomp")
            stTransferencia.canal_marketplace = find_dataset(tbCanalMarketplace, "codigo", "descricao", drx("cod_canal"))
        Else
            stTransferencia.transferenciamarketplace = False
            stTransferencia.cod_pedidomp = 0
            stTransferencia.canal_marketplace = ""
        End If

        stOrigemDestino.origem = drx("cod_lojasaida")
        stOrigemDestino.destino = drx("cod_lojaentrada")
        stOrigemDestino.origem_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojasaida"))
        stOrigemDestino.destino_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojaentrada"))

        drx = Nothing
        frmTransferenciaSeparar.ShowDialog()

    End Sub


    Private Sub BarButtonItem27_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem27.ItemClick
        Me.Dispose()
    End Sub
#End Region

#Region "Menu Lista Entrada"
    ''' <summary>
    ''' Receiving a transfer first requires the driver dialog to be confirmed. Only then is the
    ''' focused row of the incoming list (GridView5/tb3) read and the separation form opened with
    ''' operation "E".
    ''' </summary>
    Private Sub BarButtonItem39_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem39.ItemClick


        If linha_valida(GridView5) = False Then Exit Sub

        stMotorista.confirma = False
        frmTransferenciaMotorista.ShowDialog()

        ' Cancelling the driver dialog returns before stTransferencia is touched.
        If stMotorista.confirma = False Then Exit Sub

        Dim drx As DataRow
        drx = tb3.Rows(wn_linhadev(GridView5))

        stTransferencia.confirma = False
        stTransferencia.codigo = drx("codigo")
        stTransferencia.procedencia = drx("cod_origem")
        stTransferencia.operacao = "E"
        If Not IsDBNull(drx("cod_pedidomp")) Then
            stTransferencia.transferenciamarketplace = True
            stTransferencia.cod_pedidomp = drx("cod_pedidomp")
            stTransferencia.canal_marketplace = find_dataset(tbCanalMarketplace, "codigo", "descricao", drx("cod_canal"))
        Else
            stTransferencia.transferenciamarketplace = False
            stTransferencia.cod_pedidomp = 0
            stTransferencia.canal_marketplace = ""
        End If

        stOrigemDestino.origem = drx("cod_lojasaida")
        stOrigemDestino.destino = drx("cod_lojaentrada")
        stOrigemDestino.origem_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojasaida"))
        stOrigemDestino.destino_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojaentrada"))

        drx = Nothing
        frmTransferenciaSeparar.ShowDialog()

        If stTransferencia.confirma = True Then
            ' A confirmed receipt reloads the incoming pending list.
            filtro_pendentes_entrada(True)
        End If

    End Sub

    ''' <summary>
    ''' Opens the separation form with operation "PE" for the focused incoming row, without the
    ''' driver dialog and without reloading afterwards.
    ''' </summary>
    Private Sub BarButtonItem55_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem55.ItemClick
        If linha_valida(GridView5) = False Then Exit Sub

        Dim drx As DataRow
        drx = tb3.Rows(wn_linhadev(GridView5))

        stTransferencia.confirma = False
        stTransferencia.codigo = drx("codigo")
        stTransferencia.procedencia = drx("cod_origem")
        stTransferencia.operacao = "PE"
        If Not IsDBNull(drx("cod_pedidomp")) Then
            stTransferencia.transferenciamarketplace = True
            stTransferencia.cod_pedidomp = drx("cod_pedidomp")
            stTransferencia.canal_marketplace = find_dataset(tbCanalMarketplace, "codigo", "descricao", drx("cod_canal"))
        Else
            stTransferencia.transferenciamarketplace = False
            stTransferencia.cod_pedidomp = 0
            stTransferencia.canal_marketplace = ""
        End If

        stOrigemDestino.origem = drx("cod_lojasaida")
        stOrigemDestino.destino = drx("cod_lojaentrada")
        stOrigemDestino.origem_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojasaida"))
        stOrigemDestino.destino_descr = find_dataset(ds.Tables("loja"), "codigo", "fantasia", drx("cod_lojaentrada"))

        drx = Nothing
        frmTransferenciaSeparar.ShowDialog()

    End Sub


    Private Sub BarButtonItem50_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem50.ItemClick
        Me.Dispose()
    End Sub
#End Region


End Class
End Namespace
