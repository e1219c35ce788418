' Records which items of a customer's pending bag came back and turns the rest into a sales order.
' On load, the bag selected in frmSacolasPendentes is read and its items are fetched into tbItens,
' either from the local web service or from the SOAP client. Each scanned product adds to an
' item's retornou count. When the user selects, consiste_campos totals what the customer kept,
' operacao_sacola changes the bag status on the server, and salvar_pedido writes the order header,
' the items and the counters in one SQL transaction. Every step reads the selected grid row of
' frmSacolasPendentes again, so all of them rely on that selection staying on the same bag.
Namespace DalreNix
Public Class frmSacolaRetorno

    ''' <summary>
    ''' Items of the bag, bound to the grid; the qtde and retornou columns of each row are the
    ''' working state that consiste_campos and salvar_pedido later read.
    ''' </summary>
    Private tbItens As New DataTable
    ''' <summary>
    ''' Bag key taken from the selected pending row on load and sent when the items are fetched.
    ''' </summary>
    Private wn_codsacola As Integer

    Private Sub frmSacolaRetorno_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim dw As DataRow
        ' wn_linhadev turns the grid's selection into a row index of tbPendentes; this same lookup
        ' is repeated later when the status is changed, the order is saved and the row is removed.
        dw = frmSacolasPendentes.tbPendentes.Rows(wn_linhadev(frmSacolasPendentes.GridView1))

        lblCliente.Text = dw("nome")
        lblPedido.Text = dw("pedidogerou")
        lblSaida.Text = Format(dw("dtsaida"), "d")
        lblRetorno.Text = Format(dw("dtprevisao"), "d")
        wn_codsacola = dw("codigosacola")

        dw = Nothing

        txtProduto.Text = ""
        spQtd.Value = 1

        ' A failed item load closes the form at once, so it never shows without a usable item
        ' table.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns False after showing an error when the call throws or returns a table with no
    ''' columns; on success the grid is rebound to the fresh table.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        ' Rows are cleared first, but the variable is then replaced by the table the service
        ' returns.
        tbItens.Rows.Clear()

        Try
            exibir_aguardando()

            Dim vs As Boolean = True

            ' Access type "D" goes through WebServiceLocal; any other value goes through a SOAP
            ' client pointed at wc_cnWeb.
            If wc_tipoacesso = "D" Then
                Try
                    tbItens = WebServiceLocal.Sacola_CarregarItens(wn_wregcliente, wn_codsacola)
                Catch ex As Exception
                    vs = False
                End Try
            Else
                Try
                    Dim wsi As New webLordaNor.ServiceNVSoapClient
                    Try
                        ' The endpoint address is overwritten at run time, so the address in the
                        ' client's configuration is not the one used.
                        wsi.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        tbItens = wsi.Sacola_CarregarItens(wn_wregcliente, wn_codsacola)
                    Finally
                        ' Abort in Finally tears the channel down whether the call succeeded or
                        ' threw.
                        wsi.Abort()
                    End Try
                Catch ex As Exception
                    vs = False
                End Try
            End If

            fechar_aguardando()

            If vs = False Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            ' A result with no columns is treated the same way as a failed call.
            If tbItens.Columns.Count = 0 Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            SacolaretornoBindingSource.DataSource = tbItens

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub txtProduto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProduto.KeyPress

        ' Unless letters are allowed in product codes, so_numeros_dev decides whether the key is
        ' swallowed.
        If wl_codigoaceitaletra = False Then
            e.Handled = so_numeros_dev(e, txtProduto, False)
        End If

        ' Enter adds the product only when the trimmed text is not empty; otherwise it just leaves
        ' the field trimmed.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtProduto.Text = Trim(txtProduto.Text)
            If txtProduto.Text <> "" Then
                incluir_produto_grid()
            End If
        End If

    End Sub

    Private Sub cmdIncluirProduto_Click(sender As Object, e As EventArgs) Handles cmdIncluirProduto.Click

        incluir_produto_grid()

    End Sub

    ''' <summary>
    ''' Returns True when the product was handled and the input was reset for the next scan, and
    ''' False when the field was empty or the lookup failed.
    ''' </summary>
    Public Function incluir_produto_grid() As Boolean

        ' completar_codigo may rewrite the typed code, for example by completing it when
        ' chkCompletar is checked, before it is looked up.
        txtProduto.Text = completar_codigo(stLoja.usar_codigo_proprio, chkCompletar.Checked, txtProduto.Text)

        If txtProduto.Text = "" Then
            txtProduto.Focus()
            Return False
        End If

        ' The quantity in spQtd is added to the matched item; a lookup with wn_codigo 0 searches
        ' by the typed code.
        Select Case consulta_modelo_produto(txtProduto.Text, 0, spQtd.Value)
            Case -3  'nao consistiu
                Return False
            Case -2
                mensagem("Atenção!", "Erro ao acessar arquivo.")
                Return False
            Case -1
                mensagem("Atenção!", "Produto não cadastrado.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
            ' Both 1 and 0 reach this branch, so the input is cleared and True is returned in
            ' either case; for 0, consulta_modelo_produto has already shown its message.
            Case Else
                txtProduto.Text = ""
                spQtd.Value = 1
                chkCompletar.Checked = marca_box_produto()
                txtProduto.Focus()
                Return True
        End Select

    End Function

    ''' <summary>
    ''' Finds the product, then adds wn_qtde to the retornou of the first bag item with the same
    ''' cod_produto that still has pending units, and returns one of the codes listed below.
    ''' </summary>
    Public Function consulta_modelo_produto(ByVal wc_codigoproduto As String, ByVal wn_codigo As Integer, wn_qtde As Integer) As Integer

        'Codigos de retorno:
        ' 1 - Encontrou o produto
        ' 0 - Não encontrou valor na Sacola
        ' -1 - Não cadastrado
        ' -2 - erro acesso ou vazio
        Dim tb As New DataTable

        Try
            tb = busca_produto(wn_codigo, wc_codigoproduto)
            ' tb_Vazia is checked before the row count, so an empty or failed lookup gives -2
            ' while a valid but empty result gives -1.
            If tb_Vazia(tb) Then
                Return -2
            End If
            If tb.Rows.Count = 0 Then
                Return -1
            End If

            Dim nj As Integer = -1

            Dim i As Integer
            ' When the same product appears in several rows, the first row that is not yet fully
            ' returned wins. For example, with rows of qtde 2/retornou 2 and qtde 1/retornou 0,
            ' the second row is chosen.
            For i = 0 To tbItens.Rows.Count - 1
                Dim dw As DataRow = tbItens.Rows(i)
                If tb.Rows(0)("cod_produto") = dw.Item("cod_produto") Then
                    ' Only the remaining capacity decides the match; the quantity added afterwards
                    ' is not limited to it.
                    If dw.Item("retornou") < dw.Item("qtde") Then
                        nj = i : Exit For
                    End If
                End If
                dw = Nothing
            Next

            If nj = -1 Then
                mensagem("Atenção!", "Este produto não consta na lista da Sacola do Cliente.")
                Return 0
            End If

            Dim dw1 As DataRow = tbItens.AsEnumerable.ElementAtOrDefault(nj)
            ' Example: qtde 3, retornou 2 and wn_qtde 2 give retornou 4. consiste_campos later
            ' rejects this because 3 - 4 is negative.
            dw1("retornou") += wn_qtde
            dw1 = Nothing

            Return 1

        Catch ex As Exception
            Return -2
        End Try

    End Function

    ''' <summary>
    ''' Totals filled by consiste_campos: the quantity kept and the value at precoliquido;
    ''' salvar_pedido rounds the value to two places.
    ''' </summary>
    Public wn_qtdtotal As Integer
    Public wn_valortotal As Single

    ''' <summary>
    ''' Kept quantity priced at precopadrao; the gap between it and wn_valortotal becomes the order
    ''' discount.
    ''' </summary>
    Public wn_valortotalbruto As Single

    ''' <summary>
    ''' Reset to False before the selection dialog opens; the flow continues only if it is True when
    ''' the dialog closes.
    ''' </summary>
    Public wl_confirmasacola As Boolean

    ''' <summary>
    ''' Becomes True once the server accepted the status change, so a retry after a failed save
    ''' skips operacao_sacola and only tries salvar_pedido again.
    ''' </summary>
    Private wl_statusalterado As Boolean = False

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        If consiste_campos() = False Then
            Exit Sub
        End If

        'mostrar formulário cm todos os itens, para que sejam selecionados apenas os que foram embira para venda
        wl_confirmasacola = False

        ' The selection dialog is modal; this method resumes only after it closes.
        frSacolaRetornoVenda.ShowDialog()

        If wl_confirmasacola = False Then
            Exit Sub
        End If

        'confirmar a inclusão da venda
        If confirma("Retorno", "Gerar pedido de venda para os produtos que ficaram com o Cliente ?") = False Then
            Exit Sub
        End If

        Dim wn_sacolaatualizar As Integer = frmSacolasPendentes.tbPendentes.Rows(wn_linhadev(frmSacolasPendentes.GridView1)).Item("codigosacola")
        Dim wn_pedidosacola As Integer = frmSacolasPendentes.tbPendentes.Rows(wn_linhadev(frmSacolasPendentes.GridView1)).Item("pedidogerou")

        Dim vs As Boolean = False

        ' OrElse short-circuits: with the status already changed, operacao_sacola is not called
        ' again. Status 2 is sent with the totals that consiste_campos just computed.
        If wl_statusalterado OrElse operacao_sacola(wn_sacolaatualizar, 2, wn_valortotal, wn_qtdtotal, 0) = True Then
            wl_statusalterado = True
            vs = salvar_pedido(wn_sacolaatualizar)

            ' The bag row is removed and the form closes only when the order was saved.
            If vs = True Then
                frmSacolasPendentes.tbPendentes.Rows(wn_linhadev(frmSacolasPendentes.GridView1)).Delete()
                frmSacolasPendentes.tbPendentes.AcceptChanges()
                Me.Dispose()
            End If


        End If


    End Sub

    ''' <summary>
    ''' Returns False after showing the error text when the service call throws or when the first
    ''' row of its result has vf False; that row's mensagem is then shown.
    ''' </summary>
    Public Function operacao_sacola(ByVal wn_codigosacola As Integer, wn_status As Integer, wn_valor As Single, wn_qtd As Integer, wn_codigopedido As Integer) As Boolean

        Dim tb As New DataTable
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.Sacola_MudarStatus_VoltaEstoque(wn_wregcliente, stLoja.codigo, wn_codigosacola, wn_status, wn_valor, wn_qtd, stUsuario.codigo)
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(Err.Description)
                Return False
            End Try
        Else
            Try
                Dim wsi As New webLordaNor.ServiceNVSoapClient
                Try
                    wsi.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = wsi.Sacola_MudarStatus_VoltaEstoque(wn_wregcliente, stLoja.codigo, wn_codigosacola, wn_status, wn_valor, wn_qtd, stUsuario.codigo)
                Finally
                    wsi.Abort()
                End Try
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(Err.Description)
                Return False
            End Try
        End If

        fechar_aguardando()

        ' The result is expected to hold at least one row carrying vf and mensagem.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Return False
        End If

        Return True

    End Function


    ''' <summary>
    ''' Walks every item, sums the kept quantity and values, and stores the totals only when every
    ''' check passes; wn_valortotalbruto is reset first and built up as the loop runs.
    ''' </summary>
    Public Function consiste_campos() As Boolean

        '1 - A qtde original deve ser maior
        '2 - Quantidade transferida para venda deve ser maior que 0 em algum item
        '3 - Valor total para recebimento do cliente deve ser maior que 0
        Dim i As Integer
        Dim ql As Integer = 0
        Dim vv As Single = 0

        wn_valortotalbruto = 0

        For i = 0 To tbItens.Rows.Count - 1
            Dim d As DataRow
            d = tbItens.Rows(i)
            ' Kept units are qtde minus retornou. Rows with zero kept are skipped. Example: qtde
            ' 3, retornou 1, precoliquido 9.5 and precopadrao 10 add 2 to ql, 19 to vv and 20 to
            ' the gross total.
            If (d.Item("qtde") - d.Item("retornou")) > 0 Then
                If d.Item("retornou") > d.Item("qtde") Then
                    mensagem("Atenção!", "Quantidade devolvida pelo cliente não pode ser maior que quantidade enviada.")
                    Return False
                End If

                ql += (d.Item("qtde") - d.Item("retornou"))
                vv += (d.Item("qtde") - d.Item("retornou")) * d.Item("precoliquido")

                wn_valortotalbruto += (d.Item("qtde") - d.Item("retornou")) * d.Item("precopadrao")

            ElseIf (d.Item("qtde") - d.Item("retornou")) < 0 Then
                mensagem("Atenção!", "Quantidade comprada não pode ser negativa.")
                Return False
            End If
            d = Nothing
        Next

        ' Nothing kept means every unit came back, which this screen does not handle.
        If ql <= 0 Then
            mensagem("Atenção!", "Para retorno total dos produtos, utilize opção de Retorno sem Venda.")
            Return False
        End If

        If vv <= 0 Then
            mensagem("Atenção!", "Não existe valor a ser cobrado do cliente.")
            Return False
        End If

        wn_qtdtotal = ql
        wn_valortotal = vv

        Return True

    End Function

    ''' <summary>
    ''' Writes one order for the kept units inside a single transaction, then opens the print dialog
    ''' for it. Returns False if the date, the connection or any statement fails.
    ''' </summary>
    Public Function salvar_pedido(ByVal wn_codsacola As Integer) As Boolean

        ' The order date comes from the database server's clock rather than from this machine's.
        If atualizar_wc_today() = False Then
            Return False
        End If
        Dim wn_codigo As Integer = 0

        ' The dd/mm/yyyy string from atualizar_wc_today is converted to DateTime by Visual Basic's
        ' implicit conversion before data_sem_hora is applied.
        Dim wd_data As New DateTime
        wd_data = wc_today
        wd_data = data_sem_hora(wd_data)

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cnLoja
        cm.CommandText = "insert into pedido_cabec (codigo,data,horapedido,cliente,cod_vendedor,cod_status,cod_vendatipo," +
                                 "vltotalbruto,vldesconto,vltotal,tipoautorizatroca,valemercadoria,trocaconferida,codpessoa,cpf,cnpj,codigocliente,nome,cod_sacolaefetivou,cod_usuario) " +
                                 "values (@pcodigo,@pdata,@phorapedido,@pcliente,@pcod_vendedor,@pcod_status,@pcod_vendatipo," +
                                 "@pvltotalbruto,@pvldesconto,@pvltotal,@ptipoautorizatroca,@pvalemercadoria,@ptrocaconferida,@pcodpessoa,@pcpf,@pcnpj,@pcodigocliente,@pnome,@pcod_sacolaefetivou,@pcod_usuario)"

        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters.Add("pdata", SqlDbType.Date)
        cm.Parameters.Add("phorapedido", SqlDbType.VarChar)
        cm.Parameters.Add("pcliente", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cm.Parameters.Add("pcod_status", SqlDbType.Int)
        cm.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        cm.Parameters.Add("pvltotalbruto", SqlDbType.Decimal)
        cm.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm.Parameters.Add("pvltotal", SqlDbType.Decimal)
        cm.Parameters.Add("ptipoautorizatroca", SqlDbType.Int)
        cm.Parameters.Add("pvalemercadoria", SqlDbType.Bit)
        cm.Parameters.Add("ptrocaconferida", SqlDbType.Bit)
        cm.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cm.Parameters.Add("pcpf", SqlDbType.VarChar)
        cm.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cm.Parameters.Add("pcodigocliente", SqlDbType.Int)
        cm.Parameters.Add("pnome", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_sacolaefetivou", SqlDbType.Int)
        cm.Parameters.Add("pcod_usuario", SqlDbType.Int)

        cm.Parameters("pdata").Value = wd_data
        cm.Parameters("phorapedido").Value = hora_minuto()
        ' The customer fields of the header come from the selected pending row, not from the item
        ' table.
        cm.Parameters("pcliente").Value = bloco_da_linha(frmSacolasPendentes.tbPendentes.Rows(wn_linhadev(frmSacolasPendentes.GridView1)).Item("nome"), 1)
        cm.Parameters("pcod_vendedor").Value = frmSacolasPendentes.tbPendentes.Rows(wn_linhadev(frmSacolasPendentes.GridView1)).Item("cod_vendedor")
        cm.Parameters("pcod_status").Value = 1
        cm.Parameters("ptipoautorizatroca").Value = 0
        cm.Parameters("pvalemercadoria").Value = False
        cm.Parameters("ptrocaconferida").Value = True
        cm.Parameters("pcodpessoa").Value = 1
        cm.Parameters("pcpf").Value = frmSacolasPendentes.tbPendentes.Rows(wn_linhadev(frmSacolasPendentes.GridView1)).Item("cpf")
        cm.Parameters("pcnpj").Value = ""
        cm.Parameters("pcodigocliente").Value = frmSacolasPendentes.tbPendentes.Rows(wn_linhadev(frmSacolasPendentes.GridView1)).Item("codcliente")
        cm.Parameters("pnome").Value = frmSacolasPendentes.tbPendentes.Rows(wn_linhadev(frmSacolasPendentes.GridView1)).Item("nome")
        cm.Parameters("pcod_sacolaefetivou").Value = wn_codsacola
        cm.Parameters("pcod_usuario").Value = stUsuario.codigo

        Dim cm1 As New SqlClient.SqlCommand
        cm1.Connection = cnLoja
        cm1.CommandText = "insert into pedido_item (cod_pedido,cod_produto,qtde,precopadrao,desconto_v,precoliquido,precototal,operacao,codigo_digitado,chavebanca,brinde) " +
                            "values (@pcod_pedido,@pcod_produto,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido,@pprecototal,@poperacao,@pcodigo_digitado,@pchavebanca,@pbrinde)"
        cm1.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cm1.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm1.Parameters.Add("pqtde", SqlDbType.Int)
        cm1.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        cm1.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        cm1.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cm1.Parameters.Add("pprecototal", SqlDbType.Decimal)
        cm1.Parameters.Add("poperacao", SqlDbType.VarChar)
        cm1.Parameters.Add("pcodigo_digitado", SqlDbType.VarChar)
        cm1.Parameters.Add("pchavebanca", SqlDbType.Int)
        cm1.Parameters.Add("pbrinde", SqlDbType.Bit)

        ' The last order number is read from parametros and written back inside the same
        ' transaction, so the number and the order rows are committed or rolled back together.
        Dim cp As New SqlClient.SqlCommand
        cp.Connection = cnLoja
        cp.CommandText = "select ultimopedido from parametros"

        Dim cpu As New SqlClient.SqlCommand
        cpu.Connection = cnLoja
        cpu.CommandText = "update parametros set ultimopedido=@pultimopedido,dataultimopedido=@pdataultimopedido"
        cpu.Parameters.Add("pultimopedido", SqlDbType.Int)
        cpu.Parameters.Add("pdataultimopedido", SqlDbType.Date)

        ' Each saved order also adds a row to venda_fila whose key is the new order number.
        Dim cx As New SqlClient.SqlCommand
        cx.Connection = cnLoja
        cx.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cx.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cx.Parameters.Add("pchave", SqlDbType.Int)
        cx.Parameters("ptiporegistro").Value = 6

        Dim xTran As SqlClient.SqlTransaction
        Dim wn_i As Integer
        Dim valordesc As Single = 0

        ' The discount is taken from the unrounded totals, and then each value is rounded by
        ' itself. Example: gross 20 and net 19 give a discount of 1.
        valordesc = wn_valortotalbruto - wn_valortotal

        wn_valortotalbruto = Math.Round(wn_valortotalbruto, 2)
        valordesc = Math.Round(valordesc, 2)
        wn_valortotal = Math.Round(wn_valortotal, 2)

        cm.Parameters("pcod_vendatipo").Value = 1
        cm.Parameters("pvltotalbruto").Value = wn_valortotalbruto
        cm.Parameters("pvldesconto").Value = valordesc

        cm.Parameters("pvltotal").Value = wn_valortotal

        ' All five commands must share the transaction before any of them runs; a failure here
        ' closes the connection before anything is written.
        Try
            abrir_cnSQL(cnLoja)
            xTran = cnLoja.BeginTransaction
            cm.Transaction = xTran
            cm1.Transaction = xTran
            cp.Transaction = xTran
            cpu.Transaction = xTran
            cx.Transaction = xTran
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        Try

            ' New order number = last number + 1, for example 41 becomes 42. This same value keys
            ' the header, the items, the counter update and the queue row.
            wn_codigo = cp.ExecuteScalar
            wn_codigo += 1
            cm.Parameters("pcodigo").Value = wn_codigo

            cm.ExecuteNonQuery()

            For wn_i = 0 To tbItens.Rows.Count - 1

                Dim dw As DataRow
                dw = tbItens.Rows(wn_i)

                ' Only items with kept units become order lines; items that were fully returned
                ' are left out.
                If (dw("qtde") - dw("retornou")) > 0 Then
                    cm1.Parameters("pcod_pedido").Value = wn_codigo
                    cm1.Parameters("pcod_produto").Value = dw("cod_produto")
                    cm1.Parameters("pqtde").Value = (dw("qtde") - dw("retornou"))
                    cm1.Parameters("pprecopadrao").Value = Math.Round(dw("precopadrao"), 2)
                    cm1.Parameters("pprecoliquido").Value = Math.Round(dw("precoliquido"), 2)

                    ' When the rounded standard and net prices are equal, the line discount is 0
                    ' whatever desconto_v holds.
                    If Math.Round(dw("precopadrao"), 2) = Math.Round(dw("precoliquido"), 2) Then
                        cm1.Parameters("pdesconto_v").Value = 0
                    Else
                        cm1.Parameters("pdesconto_v").Value = Math.Round(dw("desconto_v"), 2)
                    End If

                    ' Line total = kept units × net price, rounded. Example: 2 × 9.5 = 19.
                    cm1.Parameters("pprecototal").Value = Math.Round(((dw("qtde") - dw("retornou")) * dw("precoliquido")), 2)
                    cm1.Parameters("poperacao").Value = "S"
                    cm1.Parameters("pcodigo_digitado").Value = dw("codbarras")
                    cm1.Parameters("pchavebanca").Value = 0
                    cm1.Parameters("pbrinde").Value = 0

                    cm1.ExecuteNonQuery()

                End If

                dw = Nothing

            Next

            cpu.Parameters("pultimopedido").Value = wn_codigo
            cpu.Parameters("pdataultimopedido").Value = wd_data

            cpu.ExecuteNonQuery()

            cx.Parameters("pchave").Value = wn_codigo
            cx.ExecuteNonQuery()

            ' The commit makes the header, the lines, the counter and the queue row permanent
            ' together; the connection closes before printing.
            xTran.Commit()
            fechar_cn(cnLoja)

            ' These fields of stPedidoCliente set up the print dialog for the new order number.
            stPedidoCliente.numeroimprime = wn_codigo
            stPedidoCliente.nomecliente = ""
            stPedidoCliente.cod_pedidomp = 0
            stPedidoCliente.imprimirpedidoauto = "N"
            stPedidoCliente.semvalor = False
            frmImprimePedidoCliente.ShowDialog()

            Return True

        Catch ex As Exception
            ' After a commit, the transaction's Connection is Nothing, so an error raised later
            ' (for example while printing) skips the rollback.
            If xTran.Connection IsNot Nothing Then xTran.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    Private tbData As New DataTable

    ''' <summary>
    ''' Server date text in dd/mm/yyyy form, refreshed by atualizar_wc_today before each save.
    ''' </summary>
    Private wc_today As String = ""

    ''' <summary>
    ''' Reads the database server's current date; returns False and shows the error if the query
    ''' fails or returns no row.
    ''' </summary>
    Public Function atualizar_wc_today() As Boolean

        tbData.Rows.Clear()

        Try
            exibir_aguardando()

            ' SQL Server style 103 formats the date as dd/mm/yyyy.
            tbData = carrega_cadastro_query("SELECT CONVERT(varchar(10), getdate(), 103) as datasql")

            fechar_aguardando()
            wc_today = tbData.Rows(0)("datasql")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' A bag whose status already changed on the server leaves the pending list, even when its order was not saved.
        If wl_statusalterado Then
            frmSacolasPendentes.tbPendentes.Rows(wn_linhadev(frmSacolasPendentes.GridView1)).Delete()
            frmSacolasPendentes.tbPendentes.AcceptChanges()
        End If
        ' The form is disposed rather than hidden, so its item table and totals go with it.
        Me.Dispose()

    End Sub

End Class
End Namespace
