' Validates a customer order held in DsVenda.pedidovenda before it is sent to the customer's home,
' and applies a quantity promotion to its lines. The two server checks either aggregate or total
' the order. Each then calls a local routine or the SOAP service at wc_cnWeb, depending on
' wc_tipoacesso, and reads a one-row result: its vf column decides success and its mensagem is
' shown on refusal. processar_promocao builds a rule DataSet, a header row plus filter tables, and
' passes it to calcula_promocao. That method resets line prices, keeps eligible lines that pass
' the filters, and writes discounts back by row index.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO.File
Imports System.Drawing.Printing
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Events

Namespace DalreNix
Partial Public Class frmPedidoCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when the server accepts the order's product quantities for this customer
    ''' and store; a connection failure or a refusal shows a message and returns False.
    ''' </summary>
    Public Function verificar_possibilidade_atendimento() As Boolean

        Dim wvf As Boolean = True
        Dim dt As New DataTable
        Dim wn_linha, ii, x, wn_ultimalinha, wn_achou As Integer

        ' One row per distinct product code with its summed quantity, so two order lines of
        ' product 15 with qty 1 and 2 are sent as a single row 15 with qty 3.
        Dim dt_info As New DataTable("produtos")

        dt_info.Columns.Add("codigo", GetType(Integer))
        dt_info.Columns.Add("qtd", GetType(Integer))

        With DsVenda.pedidovenda
            For x = 0 To .Rows.Count - 1
                Dim dr As DataRow = DsVenda.pedidovenda.Rows(x)

                wn_achou = -1
                ' Linear search of the rows gathered so far; wn_achou stays -1 when the product
                ' has not been seen yet.
                For ii = 0 To dt_info.Rows.Count - 1
                    If dr!cod_produto = dt_info.Rows(ii).Item("codigo") Then
                        wn_achou = ii
                        Exit For
                    End If
                Next ii
                If wn_achou = -1 Then
                    dt_info.Rows.Add()
                    dt_info.Rows(dt_info.Rows.Count - 1)!codigo = dr!cod_produto
                    dt_info.Rows(dt_info.Rows.Count - 1)!qtd = dr!qtd
                Else
                    dt_info.Rows(wn_achou)!qtd = dt_info.Rows(wn_achou)!qtd + dr!qtd
                End If

                dr = Nothing
            Next x
        End With

        ' With "D" the check runs in-process; any other value goes through the web service, whose
        ' address is taken from wc_cnWeb at call time.
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()

                dt = frmMarketplace_PedidosLojas_Verificar(wn_wregcliente, stLoja.codigo, dt_info)
            Catch ex As Exception
                ' Any exception, whether from the call or from the wait screen, is reduced to the
                ' generic connection message below.
                wvf = False
            Finally
                fechar_aguardando()
            End Try


        Else

            Dim cs As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                exibir_aguardando()
                cs = New webLordaNor.ServiceNVSoapClient
                cs.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                dt = cs.frmMarketplace_PedidosLojas_Verificar(wn_wregcliente, stLoja.codigo, dt_info)
            Catch ex As Exception
                wvf = False
            Finally
                ' Abort tears down the client channel whether or not the call succeeded, and it
                ' does not throw on a faulted channel the way Close can.
                If cs IsNot Nothing Then cs.Abort()
                fechar_aguardando()
            End Try


        End If

        If wvf = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False

        End If

        ' Only the first result row is read; the server is expected to return at least one row
        ' with vf and mensagem columns.
        If dt.Rows(0).Item("vf") = False Then

            Call erro_comum(dt.Rows(0).Item("mensagem"))

            Return False

        Else

            Return True

        End If

    End Function

    ''' <summary>
    ''' Sends the order total to the server and, on acceptance, stores the returned freight value in
    ''' wn_valorfretepedidointerno for later use by the form.
    ''' </summary>
    Public Function consitencias_valor_frete() As Boolean

        ' The total is taken once before the call, so the server judges the freight against the
        ' order as it stands at this moment.
        Dim totalpedido = total_pedido()
        Dim wvf As Boolean = True
        Dim dt As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()

                dt = frmMarketplace_PedidosLojas_VerificarFrete(wn_wregcliente, totalpedido)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try


        Else

            Dim cs As webLordaNor.ServiceNVSoapClient = Nothing
            Try

                exibir_aguardando()
                cs = New webLordaNor.ServiceNVSoapClient
                cs.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                dt = cs.frmMarketplace_PedidosLojas_VerificarFrete(wn_wregcliente, totalpedido)
            Catch ex As Exception
                wvf = False
            Finally
                If cs IsNot Nothing Then cs.Abort()
                fechar_aguardando()
            End Try


        End If

        If wvf = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")

            Return False

        End If

        If dt.Rows(0).Item("vf") = False Then

            Call erro_comum(dt.Rows(0).Item("mensagem"))

            Return False

        Else

            ' The field is only updated on success; after a failure it keeps whatever value it
            ' held before.
            wn_valorfretepedidointerno = dt.Rows(0).Item("valorfrete")

            Return True

        End If

    End Function

    ''' <summary>
    ''' Runs the checks in a fixed order and stops at the first one that fails, so the user sees a
    ''' single message and, where relevant, focus moves to the field to correct.
    ''' </summary>
    Public Function consiste_campos_recebaemcasa() As Boolean

        If wn_codpessoaescolhido = 2 Then
            mensagem("Atenção!", "Opção não disponível para clientes Pessoa Jurídica.")
            Return False
        End If

        If DsVenda.pedidovenda.Rows.Count = 0 Then
            mensagem("Atenção!", "Incluir os itens para Enviar ao Cliente.")
            txtProduto.Focus()
            Return False
        End If

        ' The wholesale check runs only for stores with atacado_usar set; consiste_atacado shows
        ' its own message, since none is shown here.
        If stLoja.atacado_usar = True Then

            If consiste_atacado() = False Then

                Return False

            End If

        End If

        If cmbVendedor.ItemIndex < 0 Then
            mensagem("Atenção!", "Selecione o vendedor.")
            cmbVendedor.Focus()
            Return False
        End If

        Dim wl_tem_troca As Boolean = pedido_tem_troca(DsVenda.pedidovenda)

        If wl_tem_troca = True Then

            mensagem("Atenção!", "Não pode haver trocas para pedidos enviados ao cliente.")
            Return False

        End If

        ' A number above zero means the order already exists, so it must still be open to be
        ' changed; a new order skips this check.
        If stPedidoCliente.numero > 0 Then

            If pedido_aberto(stPedidoCliente.numero) = False Then

                Call mensagem("Atenção!", "Este pedido já foi fechado. Não pode ser alterado.")
                Return False

            End If

        End If


        Return True

    End Function


    Private Sub cmdConsultaPreco_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConsultaPreco.ItemClick
        chamar_formulario(0, 20, 0)
    End Sub

    ''' <summary>
    ''' Always returns True; it only decides whether to apply the promotion and, if so, which rule
    ''' to apply.
    ''' </summary>
    Public Function processar_promocao() As Boolean

        ' Every other customer register returns at once without touching prices.
        If wn_registrocliente <> 2049430 Then
            Return True
        End If

        ' The VELMEREX user skips the month and year check below, so the promotion is always
        ' computed for it; other users get it only within that period.
        If stUsuario.descricao <> "VELMEREX" Then

            Dim wn_mes As Integer = Today.Month
            Dim wn_ano As Integer = Today.Year

            ' Uses Or, so a mismatch in either the month or the year ends the method before any
            ' prices change.
            If wn_mes <> 10 Or wn_ano <> 2026 Then

                Return True

            End If


        End If


        Dim ds As New DataSet
        Dim dr As DataRow
        Dim wn_linha, x As Integer

        ' These seven tables are then read by name in calcula_promocao, so each one must exist in
        ' ds even when left empty.
        criar_tabela("cabec", ds, True)
        criar_tabela("marca", ds, True)
        criar_tabela("grupo", ds, True)
        criar_tabela("genero", ds, True)
        criar_tabela("categoria", ds, True)
        criar_tabela("subcategoria", ds, True)
        criar_tabela("colecao", ds, True)

        ds.Tables("cabec").Columns.Add("qtd", GetType(Integer))
        ds.Tables("cabec").Columns.Add("desconto", GetType(Single))
        ds.Tables("cabec").Columns.Add("tipodesconto", GetType(Single))
        ds.Tables("cabec").Columns.Add("apartirqtd", GetType(String))

        ' Rule header: every group of 2 lines gives 50 off the cheapest one (tipodesconto 1), and
        ' apartirqtd only matters for tipodesconto 2.
        ds.Tables("cabec").Rows.Add()
        ds.Tables("cabec").Rows(0)("qtd") = 2
        ds.Tables("cabec").Rows(0)("desconto") = 50
        ds.Tables("cabec").Rows(0)("tipodesconto") = 1
        ds.Tables("cabec").Rows(0)("apartirqtd") = "N"

        ds.Tables("marca").Columns.Add("coduso", GetType(Integer))
        ds.Tables("grupo").Columns.Add("coduso", GetType(Integer))
        ds.Tables("genero").Columns.Add("coduso", GetType(Integer))
        ds.Tables("categoria").Columns.Add("coduso", GetType(Integer))
        ds.Tables("subcategoria").Columns.Add("coduso", GetType(Integer))
        ds.Tables("colecao").Columns.Add("coduso", GetType(Integer))

        ' Only the genero filter is filled, with six codes; the other filter tables stay empty,
        ' and apagar_registros treats an empty filter as no restriction.
        ds.Tables("genero").Rows.Add()
        ds.Tables("genero").Rows(0)("coduso") = 2
        ds.Tables("genero").Rows.Add()
        ds.Tables("genero").Rows(1)("coduso") = 3
        ds.Tables("genero").Rows.Add()
        ds.Tables("genero").Rows(2)("coduso") = 6
        ds.Tables("genero").Rows.Add()
        ds.Tables("genero").Rows(3)("coduso") = 7
        ds.Tables("genero").Rows.Add()
        ds.Tables("genero").Rows(4)("coduso") = 16
        ds.Tables("genero").Rows.Add()
        ds.Tables("genero").Rows(5)("coduso") = 17

        calcula_promocao(ds)

        Return True

    End Function

    ''' <summary>
    ''' Reads the rule from the header row of ds, keeps the qualifying order lines in dt, and writes
    ''' desconto and precovenda back to pedidovenda through each line's index.
    ''' </summary>
    Public Function calcula_promocao(ds As DataSet) As Boolean

        Dim dt As New DataTable
        dt.Columns.Add("linhapedido", GetType(Integer))
        dt.Columns.Add("cod_marca", GetType(Integer))
        dt.Columns.Add("cod_grupo", GetType(Integer))
        dt.Columns.Add("cod_genero", GetType(Integer))
        dt.Columns.Add("cod_categoria", GetType(Integer))
        dt.Columns.Add("cod_subcategoria", GetType(Integer))
        dt.Columns.Add("cod_colecao", GetType(Integer))
        dt.Columns.Add("precopadrao", GetType(Single))
        dt.Columns.Add("precopromo", GetType(Single))

        Dim dv As DataView
        Dim dtOrdenado As DataTable
        Dim xi, xf, xpreco, desconto As Single
        Dim wn_linha, qtd, tipodesconto, x As Integer
        Dim apartirqtd As String

        ' Resets every promotion-enabled line to its list price with zero discount first, so
        ' repeated runs start from the same state and lines that no longer qualify lose an earlier
        ' discount.
        For x = 0 To DsVenda.pedidovenda.Rows.Count - 1
            Dim dr As DataRow = DsVenda.pedidovenda.Rows(x)
            If dr!naousarnovapromo = False Then
                dr!precovenda = dr!preco
                dr!desconto = 0
            End If
            dr = Nothing
        Next x


        For x = 0 To DsVenda.pedidovenda.Rows.Count - 1

            Dim dr As DataRow = DsVenda.pedidovenda.Rows(x)

            ' Only lines of a single unit, with operacao "S", that are not gifts and did not use
            ' wholesale pricing can take part; linhapedido stores the row index, so pedidovenda
            ' must not be reordered before the write-back.
            If dr!naousarnovapromo = False And dr!qtd = 1 And dr!operacao = "S" And dr!brinde = False And dr!usouatacado = False Then

                dt.Rows.Add()
                dt.Rows(dt.Rows.Count - 1)!linhapedido = x
                dt.Rows(dt.Rows.Count - 1)!cod_marca = dr!cod_marca
                dt.Rows(dt.Rows.Count - 1)!cod_grupo = dr!cod_grupo
                dt.Rows(dt.Rows.Count - 1)!cod_genero = dr!cod_genero
                dt.Rows(dt.Rows.Count - 1)!cod_categoria = dr!cod_categoria
                dt.Rows(dt.Rows.Count - 1)!cod_subcategoria = dr!cod_subcategoria
                dt.Rows(dt.Rows.Count - 1)!cod_colecao = dr!cod_colecao
                dt.Rows(dt.Rows.Count - 1)!precopadrao = dr!preco
                dt.Rows(dt.Rows.Count - 1)!precopromo = dr!preco

            End If

            dr = Nothing

        Next x

        ' Each filter removes the candidates whose code is missing from its non-empty list; a line
        ' must pass all six filters to remain.
        apagar_registros(dt, ds.Tables("marca"), "cod_marca")
        apagar_registros(dt, ds.Tables("grupo"), "cod_grupo")
        apagar_registros(dt, ds.Tables("genero"), "cod_genero")
        apagar_registros(dt, ds.Tables("categoria"), "cod_categoria")
        apagar_registros(dt, ds.Tables("subcategoria"), "cod_subcategoria")
        apagar_registros(dt, ds.Tables("colecao"), "cod_colecao")

        ' With fewer eligible lines than the group size, there is nothing to discount and prices
        ' stay at list.
        If dt.Rows.Count < ds.Tables("cabec").Rows(0)("qtd") Then

            Return True

        End If

        dv = New DataView(dt)

        ' Sorting by price descending puts the most expensive lines first and the cheapest last,
        ' which the case branches rely on.
        dv.Sort = "precopadrao DESC"

        dtOrdenado = dv.ToTable()

        qtd = ds.Tables("cabec").Rows(0)("qtd")
        desconto = ds.Tables("cabec").Rows(0)("desconto")
        tipodesconto = ds.Tables("cabec").Rows(0)("tipodesconto")
        apartirqtd = ds.Tables("cabec").Rows(0)("apartirqtd")

        Dim cont As Integer = 0

        ' Each pass uses up one group; the loop ends once fewer than qtd lines remain.
        Do While dtOrdenado.Rows.Count >= qtd

            Select Case tipodesconto

                Case 1

                    ' Case 1 discounts only the last, cheapest line. With prices 100, 80, 60, 40,
                    ' qtd 2 and 50 percent: 40 becomes 20, and then 40 and 100 are removed; next
                    ' 60 becomes 30, and 60 and 80 are removed.
                    xi = dtOrdenado.Rows(dtOrdenado.Rows.Count - 1)("precopadrao")
                    If desconto = 100 Then
                        ' A 100 percent discount leaves a price of 0.01 rather than zero: xi 40
                        ' gives xf 39.99 and xpreco 0.01.
                        xf = xi - 0.01
                        xpreco = Math.Round(xi - xf, 2)
                    Else
                        xf = Math.Round((xi * desconto / 100), 2)
                        xpreco = Math.Round(xi - xf, 2)
                    End If

                    DsVenda.pedidovenda.Rows(dtOrdenado.Rows(dtOrdenado.Rows.Count - 1)("linhapedido"))("desconto") = xf
                    DsVenda.pedidovenda.Rows(dtOrdenado.Rows(dtOrdenado.Rows.Count - 1)("linhapedido"))("precovenda") = xpreco

                    dtOrdenado.Rows.RemoveAt(dtOrdenado.Rows.Count - 1)

                    ' After the cheapest line goes, the qtd - 1 most expensive lines are removed
                    ' from the front as the rest of the group.
                    For x = 1 To qtd - 1

                        If dtOrdenado.Rows.Count > 0 Then

                            dtOrdenado.Rows.RemoveAt(0)

                        End If

                    Next x

                Case 2

                    Select Case apartirqtd

                        Case "N"

                            ' With "N" the qtd cheapest lines are all discounted and removed
                            ' together, so each pass handles the bottom of the remaining list.
                            For x = dtOrdenado.Rows.Count - qtd To dtOrdenado.Rows.Count - 1

                                xi = dtOrdenado.Rows(x)("precopadrao")
                                If desconto = 100 Then
                                    xf = xi - 0.01
                                    xpreco = Math.Round(xi - xf, 2)
                                Else
                                    xf = Math.Round((xi * desconto / 100), 2)
                                    xpreco = Math.Round(xi - xf, 2)
                                End If

                                DsVenda.pedidovenda.Rows(dtOrdenado.Rows(x)("linhapedido"))("desconto") = xf
                                DsVenda.pedidovenda.Rows(dtOrdenado.Rows(x)("linhapedido"))("precovenda") = xpreco

                            Next x

                            For x = 1 To qtd

                                dtOrdenado.Rows.RemoveAt(dtOrdenado.Rows.Count - 1)

                            Next x

                        Case "S"

                            ' With "S" every remaining line gets the discount and all of them are
                            ' deleted, so the loop ends after this pass.
                            For x = 0 To dtOrdenado.Rows.Count - 1

                                xi = dtOrdenado.Rows(x)("precopadrao")
                                If desconto = 100 Then
                                    xf = xi - 0.01
                                    xpreco = Math.Round(xi - xf, 2)
                                Else
                                    xf = Math.Round((xi * desconto / 100), 2)
                                    xpreco = Math.Round(xi - xf, 2)
                                End If

                                DsVenda.pedidovenda.Rows(dtOrdenado.Rows(x)("linhapedido"))("desconto") = xf
                                DsVenda.pedidovenda.Rows(dtOrdenado.Rows(x)("linhapedido"))("precovenda") = xpreco

                            Next x

                            For x = dtOrdenado.Rows.Count - 1 To 0 Step -1

                                dtOrdenado.Rows(x).Delete()

                            Next x

                    End Select

            End Select

            ' Commits pending row deletions so that Rows.Count in the loop condition reflects only
            ' the rows still in play.
            dtOrdenado.AcceptChanges()

        Loop

        Return True

    End Function

    ''' <summary>
    ''' Removes from tbX each row whose wc_campo value is not listed in tbPadrao.coduso, and leaves
    ''' tbX unchanged when tbPadrao has no rows.
    ''' </summary>
    Public Function apagar_registros(ByRef tbX As DataTable, tbPadrao As DataTable, wc_campo As String) As Boolean

        If tbPadrao.Rows.Count = 0 Then

            Return True

        End If

        ' Walks backwards because deleting a newly added row takes it out of the collection, which
        ' would shift the indexes of the rows still ahead in a forward loop.
        For x = tbX.Rows.Count - 1 To 0 Step -1

            Dim dr As DataRow = tbX.Rows(x)

            If verificar_inclusao(tbPadrao, dr(wc_campo)) = False Then

                dr.Delete()

            End If

            dr = Nothing

        Next x

        Return True

    End Function


    ''' <summary>
    ''' Returns True when any coduso in tbPadrao equals wn_valor, using a linear scan that stops at
    ''' the first match; an empty table gives False.
    ''' </summary>
    Public Function verificar_inclusao(tbPadrao As DataTable, wn_valor As Integer) As Boolean

        Dim ret As Boolean = False

        For x = 0 To tbPadrao.Rows.Count - 1
            Dim dr As DataRow = tbPadrao.Rows(x)
            If dr("coduso") = wn_valor Then
                ret = True
                Exit For
            End If
            dr = Nothing
        Next x

        Return ret
    End Function

End Class
End Namespace
