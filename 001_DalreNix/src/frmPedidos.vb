' Lists purchase orders for receiving goods and lets the user receive, print, label or view the
' history of the selected order. On load the form reads the receiving parameters and the store
' table, then decides which store receives the goods and which store takes the stock entry.
' Searches by order number, supplier, date range or electronic invoice key all replace the shared
' table tb, adjust each row's receiving procedure code in acertar_status_procedimento and rebind
' the grid. Each server call goes either to an in-process service object or to a SOAP client,
' depending on wc_tipoacesso, and any exception becomes a generic database error. The toolbar
' actions read the focused grid row of tb and pass its data to other forms through shared
' structures such as stPedido.
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Namespace DalreNix
Public Class frmPedidos
    ''' <summary>
    ''' Rows shown in the grid. Every search replaces this table, and the toolbar handlers index it
    ''' by the row number wn_linhadev returns for GridView1.
    ''' </summary>
    Dim tb As New DataTable
    ''' <summary>
    ''' Store table loaded at start. The fantasia value of its first row is used as the store name
    ''' in the location label and on the printed order.
    ''' </summary>
    Dim tbLoja As New DataTable
    ''' <summary>
    ''' Receiving-procedure codes, handed to the grid through PedidostatusrecebeBindingSource.
    ''' </summary>
    Dim tbStatusRecebe As New DataTable
    ''' <summary>
    ''' Public, reset to zero on load, then set from the parameters row by
    ''' carrega_margem_recebimento.
    ''' </summary>
    Public wn_margemrecebimento As Integer
    Public wn_margemmodelocor As Integer
    Public tbReceber As New DataTable
    ''' <summary>
    ''' Parameter read at load. When it is "C", the grid keeps the procedure codes the server sent,
    ''' and only procedure 2 may be received.
    ''' </summary>
    Dim wc_recebimentocompleto As String
    ''' <summary>
    ''' Parameter read at load. The value 2 sends both the receiving and the stock entry of a
    ''' deposit store to the deposit itself.
    ''' </summary>
    Dim wn_tipoentradaCD As Integer
    ''' <summary>
    ''' Store whose orders are listed. It is passed to the general filter, the label query and the
    ''' print query.
    ''' </summary>
    Public wn_lojarecebimento As Integer
    ''' <summary>
    ''' Store credited with the stock entry. It may differ from the receiving store.
    ''' </summary>
    Public wn_lojaentradaestoque As Integer
    Private Sub frmPedidos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Narrow screens, under 1200 pixels wide, let the grid fill the form. Wider screens dock
        ' it to the left at a fixed 940 by 530 size.
        Dim monitorWidth As Integer = SystemInformation.WorkingArea.Width
        If monitorWidth < 1200 Then
            fraGrid.Dock = DockStyle.Fill
        Else
            fraGrid.Dock = DockStyle.Left
            fraGrid.Size = New Point(940, 530)
        End If
        ' Restores any saved column layout for this grid, keyed by the form name as in cmdSalvaL
        ' and cmdExcluiL.
        carregar_layout_grid(GridView1, Me.Name)
        inicia_campos()
        wn_margemrecebimento = 0
        wn_margemmodelocor = 0
        ' Clears the invoice key in the shared repository structure so no key from an earlier use
        ' is carried into this session.
        stRepositorio.chaveacessonfe = ""
        DsRecebimento.pedcompra_consulta.Rows.Clear()
        ' Parameters must load first because the branch below reads wn_tipoentradaCD. Any failure
        ' closes the form by disposing it.
        If carrega_margem_recebimento() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' tbLoja must hold rows at this point, because the deposit branch below reads its first
        ' row.
        If carregar_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' Picks the receiving store and the stock-entry store. Example: a deposit store with
        ' tipoentradaCD 2 uses the deposit code for both; with any other value, goods are received
        ' at the deposit but stock goes to the current store. A normal store receives for itself
        ' and moves stock to LojaMovEstoque unless that value is 0.
        If stLoja.deposito Then
            If wn_tipoentradaCD = 2 Then
                lblLojaRecebimento.Text = "Recebimento para Loja: " + stLojaDeposito.fantasia + " - Entrada de Estoque para Loja: " + stLojaDeposito.fantasia
                lblLojaRecebimento.Visible = True
                wn_lojarecebimento = stLojaDeposito.codigo
                wn_lojaentradaestoque = stLojaDeposito.codigo
            Else
                lblLojaRecebimento.Text = "Recebimento para Loja: " + stLojaDeposito.fantasia + " - Entrada de Estoque para Loja: " & tbLoja.Rows(0)("fantasia")
                lblLojaRecebimento.Visible = True
                wn_lojarecebimento = stLojaDeposito.codigo
                wn_lojaentradaestoque = stLoja.codigo
            End If
        Else
            lblLojaRecebimento.Visible = False
            wn_lojarecebimento = stLoja.codigo
            If stLoja.LojaMovEstoque = 0 Then
                wn_lojaentradaestoque = stLoja.codigo
            Else
                wn_lojaentradaestoque = stLoja.LojaMovEstoque
            End If
        End If
    End Sub
    ''' <summary>
    ''' Focus is set again here once the form is visible; inicia_campos already sets it during Load,
    ''' before the form is shown.
    ''' </summary>
    Private Sub frmPedidos_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtpedido.Focus()
    End Sub
    ''' <summary>
    ''' Resets the search inputs: blank order number and supplier label, a date range from
    ''' primeiro_dia(Today) to ultimo_dia(Today), and an empty result table. It always returns True.
    ''' </summary>
    Function inicia_campos()
        txtpedido.Text = ""
        lblFornecedor.Text = ""
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        tb.Rows.Clear()
        txtpedido.Focus()
        Return True
    End Function
    ''' <summary>
    ''' Reads the parameters row holding both margins, tipoentradaCD and recebimentocompleto. A
    ''' thrown call, a table flagged by tb_Vazia or a table with no rows each show the same database
    ''' error and return False, leaving the fields unchanged.
    ''' </summary>
    Function carrega_margem_recebimento() As Boolean
        Dim WNotOK As Boolean = True
        Dim tbRetorno As New DataTable
        exibir_aguardando()
        ' Type "D" calls the service object in-process. Any other type opens a SOAP client pointed
        ' at wc_cnWeb, which Using disposes after the call. The same split appears in every server
        ' call in this class.
        If wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "margem_recebimento,margem_modelocor,tipoentradaCD,recebimentocompleto", "codigo", "")
            Catch ex As Exception
                WNotOK = False
            End Try
        Else
            Try
                Using RetornoWEB As New webLordaNor.ServiceNVSoapClient
                    RetornoWEB.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbRetorno = RetornoWEB.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "margem_recebimento,margem_modelocor,tipoentradaCD,recebimentocompleto", "codigo", "")
                End Using
            Catch ex As Exception
                WNotOK = False
            End Try
        End If
        fechar_aguardando()
        If WNotOK = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tb_Vazia(tbRetorno) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tbRetorno.Rows.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' Only the first row is read.
        Dim row As DataRow = tbRetorno.Rows(0)
        wn_margemrecebimento = row("margem_recebimento")
        wn_margemmodelocor = row("margem_modelocor")
        wn_tipoentradaCD = row("tipoentradaCD")
        wc_recebimentocompleto = row("recebimentocompleto")
        row = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Loads the store and receiving-status tables. If either table is flagged empty, or an
    ''' exception is thrown, it shows an error and returns False. The waiting indicator is closed on
    ''' both paths.
    ''' </summary>
    Function carregar_tabelas_locais() As Boolean
        'carregar tabela gerencial
        tbLoja.Rows.Clear()
        tbStatusRecebe.Rows.Clear()
        Try
            exibir_aguardando()
            tbLoja = carrega_cadastro_padrao("loja", "chave", "")
            tbStatusRecebe = carrega_cadastro_padrao("pedido_statusrecebe", "codigo", "")
            fechar_aguardando()
            If tb_Vazia(tbLoja) Or tb_Vazia(tbStatusRecebe) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If
            ' Rebinding is needed because carrega_cadastro_padrao returned a new table object
            ' rather than filling the old one.
            PedidostatusrecebeBindingSource.DataSource = tbStatusRecebe
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Trims the text on every key press, then searches on Enter when something was typed.
    ''' </summary>
    Private Sub txtpedido_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtpedido.KeyPress
        txtpedido.Text = Trim(txtpedido.Text)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If txtpedido.Text <> "" Then filtrar_numero_pedido(txtpedido.Text)
        End If
    End Sub
    ''' <summary>
    ''' Replaces tb with the orders matching one number. A thrown call or a table with no columns
    ''' counts as a database error. No rows gives a not-found message. Both cases return False
    ''' without rebinding the grid.
    ''' </summary>
    Function filtrar_numero_pedido(wc_codigopedido As String) As Boolean
        Dim wok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.pedidos_filtro_numero(wn_wregcliente, wc_codigopedido)
            Catch ex As Exception
                wok = False
            End Try
        Else
            Try
                Using RetornoWEB As New webLordaNor.ServiceNVSoapClient
                    RetornoWEB.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tb = RetornoWEB.pedidos_filtro_numero(wn_wregcliente, wc_codigopedido)
                End Using
            Catch ex As Exception
                wok = False
            End Try
        End If
        fechar_aguardando()
        If wok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tb.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tb.Rows.Count = 0 Then
            mensagem("Buscar", "Não foi encontrado pedido com o número informado.")
            Return False
        End If
        ' The status adjustment runs before binding so the grid shows the derived procedure codes.
        acertar_status_procedimento()
        PedcompraconsultaBindingSource.DataSource = tb
        Return True
    End Function
    ''' <summary>
    ''' Works like filtrar_numero_pedido but for several numbers. It copies each xPed value of
    ''' tbNumeros, in order, into a one-column table named envio, which is sent to the server.
    ''' </summary>
    Function filtrar_numero_pedido_varios(tbNumeros As DataTable) As Boolean
        Dim wok As Boolean = True
        Dim wn_loop As Integer
        Dim tbEnvio As New DataTable("envio")
        tbEnvio.Columns.Add("codigopedido", GetType(String))
        For wn_loop = 0 To tbNumeros.Rows.Count - 1
            tbEnvio.Rows.Add()
            tbEnvio.Rows(wn_loop)("codigopedido") = tbNumeros.Rows(wn_loop)("xPed")
        Next
        ' Marks the added rows as Unchanged before the table is sent.
        tbEnvio.AcceptChanges()
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.pedidos_filtro_numero_varios(wn_wregcliente, tbEnvio)
            Catch ex As Exception
                wok = False
            End Try
        Else
            Try
                Using RetornoWEB As New webLordaNor.ServiceNVSoapClient
                    RetornoWEB.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tb = RetornoWEB.pedidos_filtro_numero_varios(wn_wregcliente, tbEnvio)
                End Using
            Catch ex As Exception
                wok = False
            End Try
        End If
        fechar_aguardando()
        If wok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tb.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tb.Rows.Count = 0 Then
            mensagem("Buscar", "Não foi encontrado pedido com o número informado.")
            Return False
        End If
        acertar_status_procedimento()
        PedcompraconsultaBindingSource.DataSource = tb
        Return True
    End Function

    ''' <summary>
    ''' Runs the same search as cmdTileItem1: orders of the receiving store within the date pickers'
    ''' range, as search type 4.
    ''' </summary>
    Private Sub TileItem1_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
        filtrar_pedidos(4, "")
    End Sub
    ''' <summary>
    ''' Queries orders for wn_lojarecebimento with filters chosen by wn_tipobusca. Types 1 and 3
    ''' narrow the supplier range to stFornecedor.codigo at both ends and keep the wide default date
    ''' range. Types 2 and 4 keep all suppliers (0 to 999999999) and use the date pickers. Example:
    ''' type 1 with supplier 57 sends 57 to 57 with the default dates. wc_partedescricao is sent as
    ''' given.
    ''' </summary>
    Function filtrar_pedidos(wn_tipobusca As Integer, wc_partedescricao As String) As Boolean
        Dim wn_fornecedorinicio As Integer = 0
        Dim wn_fornecedorfinal As Integer = 999999999
        ' Parsed with an exact day/month/year pattern, so the default bounds do not depend on the
        ' machine's date order.
        Dim wd_datainicio As Date = Date.ParseExact("01/01/1980", "dd/MM/yyyy", Nothing)
        Dim wd_datafinal As Date = Date.ParseExact("01/01/2075", "dd/MM/yyyy", Nothing)
        Select Case wn_tipobusca
            Case 1, 3
                wn_fornecedorinicio = stFornecedor.codigo
                wn_fornecedorfinal = stFornecedor.codigo
            Case 2, 4
                wd_datainicio = dtInicio.DateTime
                wd_datafinal = dtFinal.DateTime
        End Select
        Dim wok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.pedidos_filtro_geral(wn_wregcliente, wn_lojarecebimento, wn_tipobusca, wn_fornecedorinicio, wn_fornecedorfinal, wd_datainicio, wd_datafinal, wc_partedescricao)
            Catch ex As Exception
                wok = False
            End Try
        Else
            Try
                Using RetornoWEB As New webLordaNor.ServiceNVSoapClient
                    RetornoWEB.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tb = RetornoWEB.pedidos_filtro_geral(wn_wregcliente, wn_lojarecebimento, wn_tipobusca, wn_fornecedorinicio, wn_fornecedorfinal, wd_datainicio, wd_datafinal, wc_partedescricao)
                End Using
            Catch ex As Exception
                wok = False
            End Try
        End If
        fechar_aguardando()
        If wok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' Unlike the number searches, an empty result is not reported here; the grid simply shows
        ' no rows.
        If tb.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        acertar_status_procedimento()
        PedcompraconsultaBindingSource.DataSource = tb
        Return True
    End Function

    ''' <summary>
    ''' Derives the receiving procedure for each row, unless recebimentocompleto is "C", in which
    ''' case the server values are kept. Orders with cod_status 0 become procedure 3. Orders at
    ''' procedure 1 become 2 when today lies within dtminimo to dtmaximo inclusive. Example: with
    ''' dtminimo on the 10th and dtmaximo on the 20th, today the 15th turns 1 into 2; on the 21st it
    ''' stays 1.
    ''' </summary>
    Function acertar_status_procedimento() As Boolean
        If wc_recebimentocompleto = "C" Then Return True
        Dim wn_loop As Integer
        For wn_loop = 0 To tb.Rows.Count - 1
            Dim row As DataRow = tb.Rows(wn_loop)
            If row("cod_status") = 0 Then
                row("cod_statusrecebe") = 3
            Else
                If row("cod_statusrecebe") = 1 Then
                    If Today >= row("dtminimo") And Today <= row("dtmaximo") Then
                        row("cod_statusrecebe") = 2
                    End If
                End If
            End If
            row = Nothing
        Next
        ' Accepting the edits leaves the rows Unchanged, so the derived codes look like loaded
        ' data to anything that checks row state.
        tb.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Loads the items of stPedido.codigo still to be received at the receiving store into the
    ''' public tbReceber, which cmdEtiquetas passes to the label routine. stPedido.codigo must be
    ''' set before the call.
    ''' </summary>
    Function carrega_pedidos_receber_para_etiqueta() As Boolean
        Dim ok As Boolean = True
        tbReceber.Rows.Clear()
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbReceber = WebServiceLocal.carregar_pedido_receber_etiquetas(wn_wregcliente, wn_lojarecebimento, stPedido.codigo)
            Catch ex As Exception
                ok = False
            End Try
        Else
            Try
                Using RetornoWEB As New webLordaNor.ServiceNVSoapClient
                    RetornoWEB.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbReceber = RetornoWEB.carregar_pedido_receber_etiquetas(wn_wregcliente, wn_lojarecebimento, stPedido.codigo)
                End Using
            Catch ex As Exception
                ok = False
            End Try
        End If
        fechar_aguardando()
        If ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' A table that tb_Vazia flags is reported as a database error and stops the label flow.
        If tb_Vazia(tbReceber) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Builds the print dataset for the focused order and opens a preview. Size and item rows are
    ''' copied from the server dataset, and each size gets positional column names. The header comes
    ''' from the focused row of tb. Items are folded into one row per model and colour, with the
    ''' quantity for each size in its q column.
    ''' </summary>
    Function gerar_relatorio(wc_tituloloja As String, dsServidor As DataSet) As Boolean
        Dim dsImp As New dsImpPedidoCompra
        Dim rpt As New rptPedidoCompra
        Dim wn_modelo As Integer = 0
        Dim wn_modelocor As Integer = 0
        Dim wn_qtde As Integer = 0
        Dim wn_itens As Integer = 1
        Dim wn_totalgrade As Integer = 0

        'tamanho
        For wn_loop = 0 To dsServidor.Tables("tamanho").Rows.Count - 1
            ' Copies the sizes in server order; that order fixes each size's column position
            ' below.
            With dsServidor.Tables("tamanho").Rows(wn_loop)
                dsImp.Tables("tamanho").Rows.Add()
                dsImp.Tables("tamanho").Rows(wn_loop)("codigo_tamanho") = .Item("codigo_tamanho")
                dsImp.Tables("tamanho").Rows(wn_loop)("descrica_tamanho") = .Item("descrica_tamanho")
                dsImp.Tables("tamanho").Rows(wn_loop)("ordem") = .Item("ordem")
                ' Column names are filled in a later pass, once all sizes are present.
                dsImp.Tables("tamanho").Rows(wn_loop)("nomecolunan") = ""
                dsImp.Tables("tamanho").Rows(wn_loop)("nomecolunaq") = ""
            End With
        Next
        'item
        For wn_loop = 0 To dsServidor.Tables("pedido_item").Rows.Count - 1
            ' Items are copied unchanged. The grouping below starts a row whenever model or colour
            ' changes and sums totals over the whole table.
            With dsServidor.Tables("pedido_item").Rows(wn_loop)
                dsImp.Tables("pedido_item").Rows.Add()
                dsImp.Tables("pedido_item").Rows(wn_loop)("qtde_total") = .Item("qtde_total")
                dsImp.Tables("pedido_item").Rows(wn_loop)("descricao_marca") = .Item("descricao_marca")
                dsImp.Tables("pedido_item").Rows(wn_loop)("descricao_modelo") = .Item("descricao_modelo")
                dsImp.Tables("pedido_item").Rows(wn_loop)("cor_aux") = .Item("cor_aux")
                dsImp.Tables("pedido_item").Rows(wn_loop)("codigo_tamanho") = .Item("codigo_tamanho")
                dsImp.Tables("pedido_item").Rows(wn_loop)("descricao_tamanho") = .Item("descricao_tamanho")
                dsImp.Tables("pedido_item").Rows(wn_loop)("cod_modelo") = .Item("cod_modelo")
                dsImp.Tables("pedido_item").Rows(wn_loop)("cod_modelocor") = .Item("cod_modelocor")
                dsImp.Tables("pedido_item").Rows(wn_loop)("precocustobruto") = .Item("precocustobruto")
                dsImp.Tables("pedido_item").Rows(wn_loop)("precocusto") = .Item("precocusto")
                dsImp.Tables("pedido_item").Rows(wn_loop)("precovenda") = .Item("precovenda")
                dsImp.Tables("pedido_item").Rows(wn_loop)("ordem") = .Item("ordem")
            End With
        Next

        'preencher nome da tabela grande
        For wn_loop = 0 To dsImp.Tables("tamanho").Rows.Count - 1
            ' The position in the size table picks the column: the first size gets n and q with
            ' index 1, the second index 2, and so on. The report's item table has a fixed set of
            ' these columns, which is why cmdImprimirPedido checks for a missing n21.
            With dsImp.Tables("tamanho").Rows(wn_loop)
                .Item("nomecolunan") = "n" + strzeron(wn_loop + 1, 2)
                .Item("nomecolunaq") = "q" + strzeron(wn_loop + 1, 2)
            End With
        Next

        'CABEC
        dsImp.Tables("cabec").Rows.Add()
        ' The order number, issue date, supplier and delivery date come from the focused grid row
        ' of tb, which must be the order whose data dsServidor holds.
        With dsImp.Tables("cabec").Rows(0)
            dsImp.Tables("cabec").Rows(0)("nomerede") = dsServidor.Tables("nome_rede").Rows(0)("nomerede")
            dsImp.Tables("cabec").Rows(0)("numero") = "PEDIDO DE COMPRA Nº " & tb.Rows(wn_linhadev(GridView1))("codigopedido")
            dsImp.Tables("cabec").Rows(0)("data") = format_data(tb.Rows(wn_linhadev(GridView1))("dtemissao"))
            dsImp.Tables("cabec").Rows(0)("fornecedor") = tb.Rows(wn_linhadev(GridView1))("fantasia")
            dsImp.Tables("cabec").Rows(0)("dtentrega") = format_data(tb.Rows(wn_linhadev(GridView1))("dtentrega"))
        End With

        For wn_loop_item = 0 To dsImp.Tables("pedido_item").Rows.Count - 1
            With dsImp.Tables("pedido_item").Rows(wn_loop_item)
                ' A new item row starts whenever the model or colour differs from the previous
                ' row. Example: rows (model 5, colour 2, qty 3) and (model 5, colour 2, qty 4)
                ' give one item row with qtd 7 and precototal of 7 times precocusto.
                If wn_modelo <> .Item("cod_modelo") Or wn_modelocor <> .Item("cod_modelocor") Then
                    wn_modelo = .Item("cod_modelo")
                    wn_modelocor = .Item("cod_modelocor")
                    wn_totalgrade = 0
                    'somar grade
                    For wn_loop = 0 To dsImp.Tables("pedido_item").Rows.Count - 1
                        With dsImp.Tables("pedido_item").Rows(wn_loop)
                            If wn_modelo = .Item("cod_modelo") And wn_modelocor = .Item("cod_modelocor") Then
                                wn_totalgrade = wn_totalgrade + .Item("qtde_total")
                            End If
                        End With
                    Next
                    'lancar novo item
                    dsImp.Tables("item").Rows.Add()
                    dsImp.Tables("item").Rows(dsImp.Tables("item").Rows.Count - 1)("modelo") = .Item("descricao_marca") & " " & .Item("descricao_modelo")
                    dsImp.Tables("item").Rows(dsImp.Tables("item").Rows.Count - 1)("cor") = .Item("cor_aux")
                    dsImp.Tables("item").Rows(dsImp.Tables("item").Rows.Count - 1)("qtd") = wn_totalgrade
                    dsImp.Tables("item").Rows(dsImp.Tables("item").Rows.Count - 1)("precobruto") = .Item("precocustobruto")
                    dsImp.Tables("item").Rows(dsImp.Tables("item").Rows.Count - 1)("precocusto") = .Item("precocusto")
                    dsImp.Tables("item").Rows(dsImp.Tables("item").Rows.Count - 1)("precototal") = wn_totalgrade * .Item("precocusto")
                    wn_itens = 1
                End If
                ' Only the first item row gets the size descriptions in its n columns; later rows
                ' leave them empty.
                If wn_loop_item = 0 Then
                    For wn_loop_tam = 0 To dsImp.Tables("tamanho").Rows.Count - 1
                        With dsImp.Tables("tamanho").Rows(wn_loop_tam)
                            dsImp.Tables("item").Rows(0)(nome_coluna("n", .Item("codigo_tamanho"), dsImp)) = .Item("descrica_tamanho")
                        End With
                    Next
                End If
                ' Each source row writes its quantity into the q column of its size in the most
                ' recent item row. A size code with no match yields an empty column name from
                ' nome_coluna, which the row indexer rejects.
                dsImp.Tables("item").Rows(dsImp.Tables("item").Rows.Count - 1)(nome_coluna("q", .Item("codigo_tamanho"), dsImp)) = .Item("qtde_total")
                wn_itens = wn_itens + 1
            End With
        Next

        'mandar para relatorio
        rpt.cellTotais.Text = wc_tituloloja
        rpt.DataSource = dsImp
        rpt.ShowPreview()
        Return True
    End Function
    ''' <summary>
    ''' Maps a size code to its column name: "n" asks for the name column, and any other type asks
    ''' for the quantity column. The first match wins, and an empty string is returned when the code
    ''' is not in the size table.
    ''' </summary>
    Function nome_coluna(wc_tipo As String, wn_codigotamanho As Integer, dsImpLocal As DataSet) As String
        Dim wc_resultado As String = ""
        Dim wn_loop As Integer
        For wn_loop = 0 To dsImpLocal.Tables("tamanho").Rows.Count - 1
            With dsImpLocal.Tables("tamanho").Rows(wn_loop)
                If .Item("codigo_tamanho") = wn_codigotamanho Then
                    If wc_tipo = "n" Then
                        wc_resultado = .Item("nomecolunan")
                    Else
                        wc_resultado = .Item("nomecolunaq")
                    End If
                    Exit For
                End If
            End With
        Next
        Return wc_resultado
    End Function
    ''' <summary>
    ''' Validates an NF-e access key and loads its stored XML data. Spaces are removed, then the key
    ''' must have 44 characters and pass validachavenfe. The repositorio table fills stRepositorio,
    ''' cpnota supplies the linked record when present, and the prod and dup tables are copied into
    ''' the shared XML tables. Returns True only when the XML named at least one order number and a
    ''' search was started.
    ''' </summary>
    Function validar_chaveacesso(wc_chaveacesso) As Boolean
        wc_chaveacesso = tira_espacos(wc_chaveacesso)
        If Len(wc_chaveacesso) <> 44 Then
            mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
            Return False
        End If
        If validachavenfe(wc_chaveacesso) = False Then
            mensagem("Atenção!", "Chave de Acesso inválida.")
            Return False
        End If
        'buscar xml
        Dim wok As Boolean = True
        Dim tbLocal As New DataSet
        ' The two XML tables are emptied first, so a failed lookup leaves no rows from an earlier
        ' key.
        tbProdutosXML.Rows.Clear()
        tbDuplicatasXML.Rows.Clear()
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbLocal = WebServiceLocal.buscar_chaveacesso_repositorio(wn_wregcliente, wc_chaveacesso)
            Catch ex As Exception
                wok = False
            End Try
        Else
            Try
                Using RetornoWEB As New webLordaNor.ServiceNVSoapClient
                    RetornoWEB.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbLocal = RetornoWEB.buscar_chaveacesso_repositorio(wn_wregcliente, wc_chaveacesso)
                End Using
            Catch ex As Exception
                wok = False
            End Try
        End If
        fechar_aguardando()
        If wok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tbLocal.Tables.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tbLocal.Tables("repositorio").Rows.Count = 0 Then
            mensagem("Atenção!", "XML não encontrado no repositório.")
            Return False
        Else
            Dim Row As DataRow = tbLocal.Tables("repositorio").Rows(0)
            stRepositorio.chaveacessonfe = wc_chaveacesso
            stRepositorio.numeronf = Row.Item("numeronf")
            stRepositorio.serienf = Row.Item("serienf")
            stRepositorio.valornf = Row.Item("valornf")
            stRepositorio.emissaonf = Row.Item("emissaonf")
            stRepositorio.cnpj = Row.Item("cnpj")
            stRepositorio.valoricms = Row.Item("valoricms")
            stRepositorio.vdesc = Row.Item("vdesc")
            Row = Nothing
            ' A codigo of 0 means no cpnota row came back. cod_pedido is set only when cpnota has
            ' a row and otherwise keeps its earlier value.
            stRepositorio.codigo = 0
            If tbLocal.Tables("cpnota").Rows.Count <> 0 Then
                stRepositorio.codigo = tbLocal.Tables("cpnota").Rows(0)("codigo")
                stRepositorio.cod_pedido = tbLocal.Tables("cpnota").Rows(0)("cod_pedido")
            End If

            ' Copies are taken so the shared tables are detached from the returned dataset.
            tbProdutosXML = tbLocal.Tables("prod").Copy()
            tbDuplicatasXML = tbLocal.Tables("dup").Copy()
        End If

        Dim wl_achou As Boolean = False
        ' One order number fills the box and runs the single search; several numbers are all sent
        ' to the multi-number search. A single blank xPed counts as no order. The search's own
        ' result does not affect the return value.
        txtpedido.Text = ""
        If tbLocal.Tables("pedidos").Columns.Count <> 0 Then
            If tbLocal.Tables("pedidos").Rows.Count <> 0 Then
                If tbLocal.Tables("pedidos").Rows.Count = 1 Then
                    If Trim(tbLocal.Tables("pedidos").Rows(0)("xPed")) <> "" Then
                        txtpedido.Text = Trim(tbLocal.Tables("pedidos").Rows(0)("xPed"))
                        filtrar_numero_pedido(txtpedido.Text)
                        wl_achou = True
                    End If
                Else
                    filtrar_numero_pedido_varios(tbLocal.Tables("pedidos"))
                    wl_achou = True
                End If
            End If
        End If
        If wl_achou = False Then
            mensagem("Atenção!", "XML não contem número de pedido.")
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' Starts receiving for the focused order after a series of checks, each of which stops with a
    ''' message: a valid row, no pause in database communication, not cancelled (cod_status 3), an
    ''' allowed procedure, and not pending approval (cod_status 0).
    ''' </summary>
    Private Sub cmdReceber_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReceber.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        If em_comunicacao_banco() Then
            mensagem("Atenção!", "Sistema em PAUSA. Não pode ser feito recebimento neste momento.")
            Exit Sub
        End If

        Dim row As DataRow
        row = tb.Rows(wn_linhadev(GridView1))
        If row("cod_status") = 3 Then
            mensagem("Atenção!", "Este pedido foi cancelado. Não pode ser feito recebimento de produtos.")
            Exit Sub
        End If
        ' In mode "C" only procedure 2 is accepted; otherwise every procedure except 3 is.
        ' Example: procedure 1 passes in normal mode but is refused under "C".
        If wc_recebimentocompleto = "C" Then
            If row("cod_statusrecebe") <> 2 Then
                mensagem("Atenção!", "Só podem ser recebidos pedidos com Procedimento RECEBER.")
                Exit Sub
            End If
        Else
            If row("cod_statusrecebe") = 3 Then
                mensagem("Atenção!", "Pedido com Procedimento NÃO RECEBER.")
                Exit Sub
            End If
        End If

        If row("cod_status") = 0 Then
            mensagem("Pendente", "Pedido ainda não foi aprovado para recebimento.")
            Exit Sub
        End If
        ' stPedido carries the order to frmReceber. confirma is cleared first so the dialog starts
        ' unconfirmed.
        stPedido.confirma = False
        stPedido.codigo = row("codigo")
        stPedido.codigopedido = row("codigopedido")
        stPedido.fantasia = row("fantasia")
        stPedido.codfornecedor = row("cod_fornecedor")
        row = Nothing
        frmReceber.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prints labels for the items still to be received. Stores flagged EtiquetaRecebimento "S" are
    ''' refused with a message pointing to the receiving history.
    ''' </summary>
    Private Sub cmdEtiquetas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEtiquetas.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If stLoja.EtiquetaRecebimento = "S" Then
            mensagem("Atenção!", "Impressão de etiquetas disponível apenas pela opção Histórico de Recebimento.")
            Exit Sub
        End If

        'load na rows
        Dim row As DataRow
        row = tb.Rows(wn_linhadev(GridView1))
        'guardar dados gerais
        stPedido.codigo = row("codigo")
        stPedido.codigopedido = row("codigopedido")
        stPedido.fantasia = row("fantasia")
        row = Nothing
        'carregar numeros de itens a receber
        If carrega_pedidos_receber_para_etiqueta() = False Then
            Exit Sub
        End If
        ' The model/colour selection dialog runs between loading tbReceber and printing. Labels go
        ' out only if wl_confirma is True when the dialog closes.
        wl_confirma = False
        frmSelecionarModeloCorImpressao.ShowDialog()
        If wl_confirma = False Then
            Exit Sub
        End If
        ' tbReceber is passed with the column names qtde and cod_produto.
        Call concetrador_rotinas_etiqueta(tbReceber, "qtde", "cod_produto", "P", False, "", "")

    End Sub

    ''' <summary>
    ''' Fetches the print data of the focused order for the receiving store and builds the report. A
    ''' deposit store titles it with the deposit name; any other store uses the first row of tbLoja.
    ''' </summary>
    Private Sub cmdImprimirPedido_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirPedido.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim dsServidor As New DataSet
        Dim wok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                dsServidor = WebServiceLocal.carrega_pedido_compra_impressao(wn_wregcliente, wn_lojarecebimento, tb.Rows(wn_linhadev(GridView1))("codigo"))
            Catch ex As Exception
                wok = False
            End Try
        Else
            Try
                Using RetornoWEB As New webLordaNor.ServiceNVSoapClient
                    RetornoWEB.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    dsServidor = RetornoWEB.carrega_pedido_compra_impressao(wn_wregcliente, wn_lojarecebimento, tb.Rows(wn_linhadev(GridView1))("codigo"))
                End Using
            Catch ex As Exception
                wok = False
            End Try
        End If
        fechar_aguardando()
        If wok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        If dsServidor.Tables.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        Try
            If stLoja.deposito Then
                gerar_relatorio("Loja: " & stLojaDeposito.fantasia, dsServidor)
            Else
                gerar_relatorio("Loja: " & tbLoja.Rows(0)("fantasia"), dsServidor)
            End If
        Catch
            ' A missing n21 column means the order has more sizes than the report's item table
            ' holds, so it is shown as a 20-size limit. Other errors are shown as raised.
            If Err.Description = "A coluna 'n21' não pertence à tabela item." Then
                erro_comum("Pedidos com mais de 20 Tamanhos diferentes não pode ser impresso.")
            Else
                erro_comum(Err.Description)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Opens the receiving history for the focused order. Only codigo, codigopedido and fantasia of
    ''' stPedido are set here.
    ''' </summary>
    Private Sub cmdHistorico_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdHistorico.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        'load na rows
        Dim row As DataRow
        row = tb.Rows(wn_linhadev(GridView1))
        'guardar dados gerais
        stPedido.codigo = row("codigo")
        stPedido.codigopedido = row("codigopedido")
        stPedido.fantasia = row("fantasia")
        row = Nothing
        frmHistoricoRecebimento.ShowDialog()

    End Sub

    ''' <summary>
    ''' Sent as type 4. Type 2 from cmdBuscaDataRecebimento sends the same ranges, so any difference
    ''' lies in how the server treats the type.
    ''' </summary>
    Private Sub cmdTileItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTileItem1.ItemClick
        filtrar_pedidos(4, "")
    End Sub

    ''' <summary>
    ''' Button version of the Enter-key search. An empty box prompts for a number instead.
    ''' </summary>
    Private Sub cmdBuscaNumero_Click(sender As System.Object, e As System.EventArgs) Handles cmdBuscaNumero.Click
        txtpedido.Text = Trim(txtpedido.Text)
        If txtpedido.Text = "" Then
            mensagem("Pedido", "Informe o número do pedido.")
            Exit Sub
        End If
        filtrar_numero_pedido(txtpedido.Text)

    End Sub
    ''' <summary>
    ''' Clears the repository key fields, asks for a key and validates it. The dialog sets
    ''' informarconfirma and informarchaveacessonfe. The validation shows its own messages, so its
    ''' result is not acted on here.
    ''' </summary>
    Private Sub cmdBuscaXML_Click(sender As System.Object, e As System.EventArgs) Handles cmdBuscaXML.Click
        stRepositorio.chaveacessonfe = ""
        stRepositorio.informarchaveacessonfe = ""
        stRepositorio.informarconfirma = False
        frmInformarChaveAcesso.ShowDialog()
        If stRepositorio.informarconfirma = False Then
            Exit Sub
        End If
        If validar_chaveacesso(stRepositorio.informarchaveacessonfe) = False Then
        End If

    End Sub

    ''' <summary>
    ''' Picks a supplier, then optionally part of a model description returned in wc_auxvar.
    ''' Example: a supplier alone searches with type 1; a supplier plus the text "ABC" searches with
    ''' type 3 and labels the search as supplier/ABC.
    ''' </summary>
    Private Sub cmdBuscaFornecedor_Click(sender As System.Object, e As System.EventArgs) Handles cmdBuscaFornecedor.Click
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.pedidocompra = True
        frmFornecedor.ShowDialog()
        If stFornecedor.confirma = False Then
            Exit Sub
        End If
        lblFornecedor.Text = stFornecedor.fantasia
        'buscar reduzido
        wc_auxvar = ""
        frmParteDescricaoModelo.ShowDialog()
        If wc_auxvar = "" Then
            filtrar_pedidos(1, "")
        Else
            lblFornecedor.Text = stFornecedor.fantasia & "/" & wc_auxvar
            filtrar_pedidos(3, wc_auxvar)
        End If

    End Sub

    ''' <summary>
    ''' Type 2 search over the date pickers' range for all suppliers.
    ''' </summary>
    Private Sub cmdBuscaDataRecebimento_Click(sender As System.Object, e As System.EventArgs) Handles cmdBuscaDataRecebimento.Click
        filtrar_pedidos(2, "")
    End Sub

    ''' <summary>
    ''' Saves the grid layout under this form's name. carregar_layout_grid restores it on the next
    ''' load, and cmdExcluiL removes it.
    ''' </summary>
    Private Sub cmdSalvaL_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaL.ItemClick
        salvar_layout_grid(GridView1, Me.Name)
    End Sub

    Private Sub cmdExcluiL_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiL.ItemClick
        excluir_layout_grid(Me.Name)
    End Sub

    ''' <summary>
    ''' Disposing closes the form.
    ''' </summary>
    Private Sub cmdSair_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick
        Me.Dispose()
    End Sub

End Class
End Namespace
