' Lists goods-receipt headers from pedcompra_recebecabec, joined to pedcompra and fornecedor, and
' filters them by date range, NF number or NFe access key. Each search rebuilds the query and
' replaces the shared ds, which feeds both grid binding sources. Actions on the selected grid row
' read back from ds. One action opens a detail dialog through stPedido. The other prints labels:
' it finds the repositorio_nfe code for the row's access key, loads the items into tbReceber and
' passes them to concetrador_rotinas_etiqueta. Every server call goes to WebServiceLocal when
' wc_tipoacesso is "D", and otherwise to a SOAP client pointed at wc_cnWeb.
Namespace DalreNix
Public Class frmHistorioRecebimentoConciliado

    ''' <summary>
    ''' Replaced as a whole by each carrega_dataset call, and read by table name from the row
    ''' handlers, so a failed load leaves those handlers with no table.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Holds the item rows for label printing and is reassigned by
    ''' carrega_pedidos_receber_para_etiqueta on each print.
    ''' </summary>
    Dim tbReceber As New DataTable

    Private Sub frmHistorioRecebimentoConciliado_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Zero means no note number, which is what the search button checks for.
        spNota.Value = 0
        ' With the date filters applied as >= start and <= end, a load on the 10th lists receipts
        ' dated from the 7th through the 10th.
        dtInicio.DateTime = Today.AddDays(-3)
        dtFinal.DateTime = Today

        ' If the first load fails, the form disposes itself instead of opening with an empty grid.
        If carrega_dataset(1, "") = False Then
            Me.Dispose()
        End If

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If spNota.Value = 0 Then
            mensagem("Atenção!", "Informe o Número da Nota.")
            Exit Sub
        End If

        If carrega_dataset(2, "") = False Then
            Exit Sub
        End If
        ' A query that succeeds with no rows still rebinds the grid to the empty table before this
        ' message appears.
        If ds.Tables("pedcompra_recebecabec").Rows.Count = 0 Then
            mensagem("Atenção!", "Número de Nota não encontrado.")
            Exit Sub
        End If

    End Sub

    Private Sub cmdBuscarChaveAcesso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBuscarChaveAcesso.ItemClick

        ' Both shared fields are reset before the dialog so that a cancelled dialog cannot reuse a
        ' key or confirmation left from an earlier use.
        stRepositorio.informarchaveacessonfe = ""
        stRepositorio.informarconfirma = False
        frmInformarChaveAcesso.ShowDialog()

        If stRepositorio.informarconfirma = False Then
            Exit Sub
        End If

        If carrega_dataset(3, stRepositorio.informarchaveacessonfe) = False Then
            Exit Sub
        End If
        If ds.Tables("pedcompra_recebecabec").Rows.Count = 0 Then
            mensagem("Atenção!", "Número de Nota não encontrado.")
            Exit Sub
        End If

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' The result is ignored because carrega_dataset already reports its own errors.
        carrega_dataset(1, "")

    End Sub

    ''' <summary>
    ''' wn_tipo picks the filter: 1 for the date range, 2 for spNota and 3 for wc_chaveacesso. Any
    ''' other value applies only the store filter. Returns True when the server returned at least
    ''' one table, and False after showing an error.
    ''' </summary>
    Public Function carrega_dataset(ByVal wn_tipo As Integer, ByVal wc_chaveacesso As String) As Boolean

        Dim wdt_inicio As DateTime = dtInicio.DateTime
        Dim wdt_fim As DateTime = dtFinal.DateTime
        wdt_inicio = data_sem_hora(wdt_inicio)
        wdt_fim = data_sem_hora(wdt_fim)

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        Call tabelas_SELECT_inserirtabela(tabelas, "pedcompra_recebecabec", "pedcompra_recebecabec", 0)

        Call tabelas_SELECT_inserircampos(campos, "pedcompra_recebecabec", "pedcompra_recebecabec.codigo")
        Call tabelas_SELECT_inserircampos(campos, "pedcompra_recebecabec", "pedcompra_recebecabec.data")
        Call tabelas_SELECT_inserircampos(campos, "pedcompra_recebecabec", "pedcompra_recebecabec.numeronf")
        Call tabelas_SELECT_inserircampos(campos, "pedcompra_recebecabec", "pedcompra_recebecabec.valornf")
        Call tabelas_SELECT_inserircampos(campos, "pedcompra_recebecabec", "pedcompra_recebecabec.emissaonf")
        Call tabelas_SELECT_inserircampos(campos, "pedcompra_recebecabec", "pedcompra_recebecabec.chaveacessonfe")
        Call tabelas_SELECT_inserircampos(campos, "pedcompra_recebecabec", "pedcompra_recebecabec.cod_loja")
        Call tabelas_SELECT_inserircampos(campos, "pedcompra_recebecabec", "pedcompra_recebecabec.cod_lojaestoque")
        Call tabelas_SELECT_inserircampos(campos, "pedcompra_recebecabec", "pedcompra.codigopedido")
        Call tabelas_SELECT_inserircampos(campos, "pedcompra_recebecabec", "fornecedor.fantasia")

        Call tabelas_SELECT_inserirjoin(join, "pedcompra_recebecabec", "inner join pedcompra on pedcompra_recebecabec.cod_pedcompra=pedcompra.codigo")
        Call tabelas_SELECT_inserirjoin(join, "pedcompra_recebecabec", "inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo")

        ' When stLoja.deposito is True, no store filter is added and receipts from every store are
        ' listed.
        If stLoja.deposito = False Then
            Call tabelas_SELECT_inserirwhere(where, "pedcompra_recebecabec", "pedcompra_recebecabec.cod_loja", "Int", stLoja.codigo, Today, "", 0, False, "=")
        End If

        Select Case wn_tipo
            Case 1
                Call tabelas_SELECT_inserirwhere(where, "pedcompra_recebecabec", "pedcompra_recebecabec.data", "Date", 0, wdt_inicio, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where, "pedcompra_recebecabec", "pedcompra_recebecabec.data", "Date", 0, wdt_fim, "", 0, False, "<=")
            Case 2
                Call tabelas_SELECT_inserirwhere(where, "pedcompra_recebecabec", "pedcompra_recebecabec.numeronf", "Int", spNota.Value, Today, "", 0, False, "=")
            Case 3
                Call tabelas_SELECT_inserirwhere(where, "pedcompra_recebecabec", "pedcompra_recebecabec.chaveacessonfe", "String", 0, Today, wc_chaveacesso, 0, False, "=")
        End Select

        Call tabelas_SELECT_inserirorder(order, "pedcompra_recebecabec", "pedcompra_recebecabec.data")

        ' The loja table travels in the same request; LojaBindingSource uses it, and the label
        ' routine looks up siglaloja in it.
        Call tabelas_SELECT_inserirtabela(tabelas, "loja", "loja", 0)
        Call tabelas_SELECT_inserircampos(campos, "loja", "codigo")
        Call tabelas_SELECT_inserircampos(campos, "loja", "fantasia")
        Call tabelas_SELECT_inserircampos(campos, "loja", "siglaloja")

        ' Clearing the tables first means that if the request throws, the row handlers find no
        ' table and exit.
        ds.Tables.Clear()

        Try

            Call exibir_aguardando()

            ' Both branches send the same six descriptor tables; only the transport differs.
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim wbmtable As New webLordaNor.ServiceNVSoapClient()
                Try
                    wbmtable.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    ds = wbmtable.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, group)
                Finally
                    ' Abort runs in Finally, so the client is torn down whether the call succeeded
                    ' or threw.
                    wbmtable.Abort()
                End Try
            End If

            Call fechar_aguardando()

            ' No tables at all is treated as a server failure; zero rows in a returned table is
            ' left to the callers.
            If ds.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            HistoricoxmlBindingSource.DataSource = ds.Tables("pedcompra_recebecabec")
            LojaBindingSource.DataSource = ds.Tables("loja")

            Return True

        Catch ex As Exception

            ' The wait indicator must be closed here too, because an exception skips the close
            ' after the request.
            fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub cmdVerDetalhes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerDetalhes.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If ds.Tables("pedcompra_recebecabec") Is Nothing Then Exit Sub
        ' The index from wn_linhadev(GridView1) is used directly as a row index into the
        ' DataTable, so grid and table rows must line up.
        Dim linhadados As DataRow = ds.Tables("pedcompra_recebecabec").Rows(wn_linhadev(GridView1))
        ' The detail form receives the note number and receipt code through stPedido, which is set
        ' before ShowDialog.
        stPedido.codigonf = linhadados("numeronf")
        stPedido.codigorecebimento = linhadados("codigo")
        linhadados = Nothing

        frmHistoricoRecebimentoDetalhe.ShowDialog()

    End Sub

    Private Sub cmdImprimirEtq_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirEtq.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If ds.Tables("pedcompra_recebecabec") Is Nothing Then Exit Sub
        Dim linhadados As DataRow = ds.Tables("pedcompra_recebecabec").Rows(wn_linhadev(GridView1))
        ' A result of -1 means the lookup failed or found nothing, and a message has already been
        ' shown.
        Dim wn_codigorepositorio As Integer = carrega_chave_repositorio(linhadados("chaveacessonfe"))
        If wn_codigorepositorio = -1 Then
            Exit Sub
        End If

        If carrega_pedidos_receber_para_etiqueta(wn_codigorepositorio) = False Then
            Exit Sub
        End If

        ' The store code comes from the selected row, and its sigla comes from the loja table
        ' loaded with the grid.
        stEtiqueta.codigoloja = linhadados("cod_loja")
        stEtiqueta.siglaloja = find_dataset(ds.Tables("loja"), "codigo", "siglaloja", stEtiqueta.codigoloja)
        linhadados = Nothing

        ' tbReceber is passed with qtde as the quantity column and cod_produto as the product
        ' column.
        concetrador_rotinas_etiqueta(tbReceber, "qtde", "cod_produto", "P", False, "", "")

    End Sub

    ''' <summary>
    ''' Returns the codigo of the first repositorio_nfe row whose chaveacessonfe matches. If two
    ''' rows share the key, only the first is used. Returns -1 after a message when the server
    ''' fails, when nothing matches or when an exception occurs.
    ''' </summary>
    Public Function carrega_chave_repositorio(ByVal wc_chaveacesso As String) As Integer

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        Call tabelas_SELECT_inserirtabela(tabelas, "repositorio_nfe", "repositorio_nfe", 0)
        Call tabelas_SELECT_inserircampos(campos, "repositorio_nfe", "repositorio_nfe.codigo")
        Call tabelas_SELECT_inserirwhere(where, "repositorio_nfe", "repositorio_nfe.chaveacessonfe", "String", 0, Today, wc_chaveacesso, 0, False, "=")

        Dim tb As New DataTable

        Try

            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim wbmtable As New webLordaNor.ServiceNVSoapClient()
                Try
                    wbmtable.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = wbmtable.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                Finally
                    wbmtable.Abort()
                End Try
            End If

            Call fechar_aguardando()

            ' tb_Vazia is checked separately from the row count, so a server failure and a missing
            ' XML give different messages.
            If tb_Vazia(tb) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return -1
            End If

            If tb.Rows.Count = 0 Then
                mensagem("Atenção!", "Recebimento do XML não encontrado.")
                Return -1
            End If

            ' The field is converted implicitly to the Integer return type.
            Return tb.Rows(0)("codigo")

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return -1
        End Try

    End Function

    Public Function carrega_pedidos_receber_para_etiqueta(ByVal wn_codigorepositorio As Integer) As Boolean

        ' Records a failure from either transport branch; the exception itself is dropped in
        ' favour of the generic message below.
        Dim wresult = True

        ' If the call then throws, tbReceber is not reassigned and keeps this emptied table.
        tbReceber.Rows.Clear()

        Call exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try
                tbReceber = WebServiceLocal.carregar_pedido_conciliado_etiquetas(wn_wregcliente, wn_codigorepositorio)
            Catch ex As Exception
                wresult = False
            End Try
        Else
            Try
                Dim wbmtable As New webLordaNor.ServiceNVSoapClient()
                Try
                    wbmtable.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbReceber = wbmtable.carregar_pedido_conciliado_etiquetas(wn_wregcliente, wn_codigorepositorio)
                Finally
                    wbmtable.Abort()
                End Try
            Catch ex As Exception
                wresult = False
            End Try
        End If

        Call fechar_aguardando()

        If wresult = False Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' A call that returns without throwing still fails here if tb_Vazia judges the returned
        ' table empty.
        If tb_Vazia(tbReceber) Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        Return True

    End Function

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick

        ' Disposing the form closes it directly, the same way the load handler does when the first
        ' load fails.
        Me.Dispose()

    End Sub

End Class
End Namespace
