' Loads a purchase order for receiving into this form, checks the quantities the user types and
' writes NCM codes, prices and brand CNPJs back to the store database. Load calls
' carrega_pedidos_receber, which fills dsReceber from the local web service or a SOAP client. On
' success, Load sets the buttons and grid grouping, snapshots the starting quantities and defines
' the columns of the working tables. Those tables must have their columns before modelos_sem_ncm
' and atualizar_ncm_preco_local fill or read them. Row edits are checked against each row's
' balance, and in model-color mode they are checked per model through verificar_margem_modelocor,
' using the margins on frmPedidos.
Imports System.Data.SqlClient
Imports System.ServiceModel

Namespace DalreNix
Partial Public Class frmReceber
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds the CP_NOCLOSE_BUTTON flag to the window class style, so the title-bar close button is
    ''' not active and the form must be closed by its own commands.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cpar As CreateParams = MyBase.CreateParams
            cpar.ClassStyle = cpar.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cpar
        End Get
    End Property
    Private Sub frmReceber_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' With a working area narrower than 1200 pixels the frame fills the form. A 1366-pixel
        ' screen, for example, docks it left at a fixed 1007 by 530 size instead.
        Dim wn_largura As Integer = SystemInformation.WorkingArea.Width
        If wn_largura < 1200 Then
            fraReceber.Dock = DockStyle.Fill
        Else
            fraReceber.Dock = DockStyle.Left
            fraReceber.Size = New Point(1007, 530)

        End If
        ' Restores the saved grid layout, keyed by this form's name.
        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        lblPedido.Text = stPedido.codigopedido
        lblFornecedor.Text = stPedido.fantasia
        ' The columns are cleared first because DataTable.Columns.Add throws on a duplicate name
        ' if Load runs again on the same instance.
        If tbQtdInicial.Columns.Count <> 0 Then
            tbQtdInicial.Columns.Clear()
        End If
        tbQtdInicial.Columns.Add("codigo", GetType(Integer))
        tbQtdInicial.Columns.Add("qtde", GetType(Integer))
        tbQtdInicial.Columns.Add("recebido", GetType(Integer))

        txtEAN.Text = ""
        ' The EAN frame is shown only when the store setting is "S", and the NF-e access key is
        ' filled in only when the repository already holds one.
        If stLoja.usar_codigo_EAN = "S" Then
            fraEAN.Visible = True
            If stRepositorio.chaveacessonfe <> "" Then
                txtChaveAcesso.Text = stRepositorio.chaveacessonfe
            End If
        Else
            fraEAN.Visible = False
        End If

        Dim wl_recebimento As Boolean = True

        ' An empty receipt type ends the form here, before any server call is made.
        wc_recebimentocompleto = RotinasDados.retorna_tipo_recebimentocompleto

        If wc_recebimentocompleto = "" Then
            Me.Dispose()
            Exit Sub
        Else
            ' wl_recebimento starts as True and is overwritten only here, so the Else at the end
            ' runs only when loading the order failed.
            wl_recebimento = carrega_pedidos_receber()
        End If


        If wl_recebimento = True Then
            verifica_enable_botoes()

            ' Groups by description when two consecutive rows share a description, and ungroups
            ' otherwise.
            If verifica_agrupar() Then
                GridView1.Columns.Item("descricao").Group()
            Else
                GridView1.Columns.Item("descricao").UnGroup()
            End If
            ' Groups start expanded when EAN scanning is in use, so every line is visible, and
            ' collapsed otherwise.
            If stLoja.usar_codigo_EAN = "S" Then
                GridView1.ExpandAllGroups()
            Else
                GridView1.CollapseAllGroups()
            End If

            Dim wn_i As Integer
            ' Row wn_i of the snapshot is filled right after it is added, so its index matches row
            ' wn_i of pedcompra_receber.
            For wn_i = 0 To dsReceber.Tables.Item("pedcompra_receber").Rows.Count - 1
                tbQtdInicial.Rows.Add()
                With tbQtdInicial.Rows(wn_i)
                    .Item("codigo") = dsReceber.Tables.Item("pedcompra_receber").Rows(wn_i).Item("codigo")
                    .Item("qtde") = dsReceber.Tables.Item("pedcompra_receber").Rows(wn_i).Item("qtde")
                    .Item("recebido") = dsReceber.Tables.Item("pedcompra_receber").Rows(wn_i).Item("recebido")
                End With
            Next
            ' AcceptChanges puts the snapshot rows in the Unchanged state, so they act as the
            ' baseline of the order as loaded.
            tbQtdInicial.AcceptChanges()

            ' Both notices are reset before reading, so notices from an earlier order are not
            ' shown again. Only the first obs row of each notice table is used.
            stPedido.avisogeral = ""
            stPedido.avisoloja = ""
            If dsReceber.Tables.Item("aviso").Rows.Count <> 0 Then
                stPedido.avisogeral = dsReceber.Tables.Item("aviso").Rows.Item(0).Item("obs")
            End If
            If dsReceber.Tables.Item("avisoloja").Rows.Count <> 0 Then
                stPedido.avisoloja = dsReceber.Tables.Item("avisoloja").Rows.Item(0).Item("obs")
            End If
            ' The notice dialog is modal, so the user must close it before working on the order.
            If stPedido.avisogeral <> "" Or stPedido.avisoloja <> "" Then
                frmMensagemPedido.ShowDialog()
            End If

            ' The model, item, NCM and brand tables get only their column layout here, and later
            ' steps fill them with rows.
            tbreceber_modelos.Columns.Add("codigo", GetType(Integer))
            tbreceber_modelos.Columns.Add("precovenda", GetType(Single))
            tbreceber_modelos.Columns.Add("precocusto", GetType(Single))
            tbreceber_modelos.Columns.Add("precoparcelado", GetType(Single))
            tbreceber_modelos.Columns.Add("cod_modelo", GetType(Integer))
            tbreceber_modelos.Columns.Add("cod_pedcompra", GetType(Integer))
            tbreceber_modelos.Columns.Add("qtdmodelocor", GetType(Integer))

            tbreceber_itens.Columns.Add("codigo", GetType(Integer))
            tbreceber_itens.Columns.Add("cod_produto", GetType(Integer))
            tbreceber_itens.Columns.Add("recebido", GetType(Integer))
            tbreceber_itens.Columns.Add("cod_modelo", GetType(Integer))
            tbreceber_itens.Columns.Add("qtdepedida", GetType(Integer))
            tbreceber_itens.Columns.Add("precocusto_pedido", GetType(Single))
            tbreceber_itens.Columns.Add("precovenda_pedido", GetType(Single))
            tbreceber_itens.Columns.Add("cod_pedcompra", GetType(Integer))

            tbmodelos_ncm.Columns.Add("codigo", GetType(Integer))
            tbmodelos_ncm.Columns.Add("descricao", GetType(String))
            tbmodelos_ncm.Columns.Add("ncm", GetType(String))
            tbmodelos_ncm.Columns.Add("itotal", GetType(Single))
            tbmodelos_ncm.Columns.Add("ifederal", GetType(Single))
            tbmodelos_ncm.Columns.Add("iestadual", GetType(Single))

            tbmarcas.Columns.Add("codigo", GetType(Integer))
            tbmarcas.Columns.Add("cnpj", GetType(String))
        Else
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Shows the waiting indicator and fetches the order dataset for the current client, receiving
    ''' store, order and supplier. Access type "D" uses the local web service, and any other type
    ''' uses a SOAP client pointed at wc_cnWeb. Any exception or a dataset with no tables shows an
    ''' error and returns False. Otherwise the grid is bound to pedcompra_receber and the function
    ''' returns True.
    ''' </summary>
    Public Function carrega_pedidos_receber() As Boolean
        Dim retorno As Boolean = True

        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                dsReceber = WebServiceLocal.carregar_pedido_receber(wn_wregcliente, frmPedidos.wn_lojarecebimento, stPedido.codigo, stPedido.codfornecedor)
            Catch ex As Exception
                retorno = False
            End Try
        Else
            Dim server As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ' The endpoint address is replaced at run time with wc_cnWeb, so whatever address
                ' is configured for the client is not used.
                server = New webLordaNor.ServiceNVSoapClient
                server.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                dsReceber = server.carregar_pedido_receber(wn_wregcliente, frmPedidos.wn_lojarecebimento, stPedido.codigo, stPedido.codfornecedor)
                ' Close is called only after a successful call. On an exception the channel is
                ' aborted instead, because closing a faulted WCF channel throws.
                server.Close()
            Catch ex As Exception
                If server IsNot Nothing Then server.Abort()
                retorno = False
            End Try
        End If

        ' The waiting indicator is closed before any error message, so it never stays on screen
        ' above the message.
        fechar_aguardando()
        If retorno = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' A call that returns without error but with no tables is treated as a failed load as
        ' well.
        If dsReceber.Tables.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' The grid edits the rows of dsReceber directly through this binding, and the row handlers
        ' below read the same rows.
        PedcomprareceberBindingSource.DataSource = dsReceber.Tables("pedcompra_receber")

        Return True
    End Function
    ''' <summary>
    ''' Walks the rows in order and counts how many consecutive rows share a description, resetting
    ''' the count at each change. It returns True as soon as a run reaches two. For example,
    ''' descriptions A,B,A give False, and A,A give True.
    ''' </summary>
    Public Function verifica_agrupar() As Boolean
        Dim wn_linha As Integer
        ' wn_linhamodelo is the run length that turns grouping on, and the count starts at 0 so
        ' the first row of a run counts as 1.
        Dim wn_linhamodelo As Integer = 2
        Dim wn_i As Integer = 0
        Dim wc_modelo As String = ""
        Dim wl_agrupar As Boolean = False
        With dsReceber.Tables.Item("pedcompra_receber")
            For wn_linha = 0 To .Rows.Count - 1
                With .Rows(wn_linha)
                    If wc_modelo <> .Item("descricao") Then
                        wc_modelo = .Item("descricao")
                        wn_i = 0
                    End If
                    wn_i += 1
                    If wn_i >= wn_linhamodelo Then
                        wl_agrupar = True
                        Exit For
                    End If
                End With
            Next
        End With
        Return wl_agrupar
    End Function
    ''' <summary>
    ''' Looks for any row with a remaining balance (qtde minus recebido greater than 0). If one
    ''' exists, the action buttons and editing of the "receber" column are enabled and the notice
    ''' label is hidden. If not, for example every row has qtde 10 and recebido 10, everything is
    ''' disabled and the label is shown. The function always returns True.
    ''' </summary>
    Public Function verifica_enable_botoes()
        Dim wn_i As Integer
        Dim wl_existe As Boolean = False

        With dsReceber.Tables.Item("pedcompra_receber")
            For wn_i = 0 To .Rows.Count - 1
                With .Rows(wn_i)
                    If .Item("qtde") - .Item("recebido") > 0 Then
                        wl_existe = True
                        Exit For
                    End If
                End With
            Next

            If wl_existe = True Then
                Me.lblAviso.Visible = False
                Me.cmdEfetivar.Enabled = True
                Me.cmdReceberTudo.Enabled = True
                Me.cmdReceberCor.Enabled = True
                Me.cmdLimparTudo.Enabled = True
                Me.cmdLimparCor.Enabled = True
                Me.cmdEtiquetas.Enabled = True
                Me.GridView1.Columns("receber").OptionsColumn.AllowEdit = True
                Me.GridView1.Columns("receber").OptionsColumn.AllowFocus = True
            Else
                Me.lblAviso.Visible = True
                Me.cmdEfetivar.Enabled = False
                Me.cmdReceberTudo.Enabled = False
                Me.cmdReceberCor.Enabled = False
                Me.cmdLimparTudo.Enabled = False
                Me.cmdLimparCor.Enabled = False
                Me.cmdEtiquetas.Enabled = False
                Me.GridView1.Columns("receber").OptionsColumn.AllowEdit = False
                Me.GridView1.Columns("receber").OptionsColumn.AllowFocus = False
            End If
        End With
        Return True
    End Function
    ''' <summary>
    ''' Checks the quantity just entered on a row against that row's remaining balance, but only
    ''' when the model-color margin is 0. An invalid quantity is reset to 0 after a message.
    ''' </summary>
    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        Dim wn_saldo As Integer
        Dim wn_receber As Integer
        If frmPedidos.wn_margemmodelocor = 0 Then
            ' GetDataSourceRowIndex turns the visible row handle into the index in
            ' pedcompra_receber, which stays correct while the grid is grouped or sorted.
            With Me.dsReceber.Tables.Item("pedcompra_receber").Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
                wn_saldo = (.Item("qtde") - .Item("recebido"))
                wn_receber = .Item("receber")
                ' Without a receiving margin the quantity may not exceed the balance. For example,
                ' qtde 10 and recebido 6 give a balance of 4, so a receber of 5 is reset to 0.
                If frmPedidos.wn_margemrecebimento = 0 Then
                    If wn_receber > wn_saldo Then
                        mensagem("Atenção!", "Quantidade recebida não pode ser maior que o saldo. Solicite correção do pedido pela Retaguarda.")
                        .Item("receber") = 0
                    End If
                Else
                    If wn_saldo <= 0 Then
                        mensagem("Atenção!", "Não existe saldo para recebimento.")
                        .Item("receber") = 0
                    Else
                        ' With a margin, up to that many items over the balance are allowed. With
                        ' a margin of 2 and a balance of 4, a receber of 6 is kept and 7 is reset.
                        If wn_saldo + frmPedidos.wn_margemrecebimento < wn_receber Then
                            mensagem("Atenção!", "Quantidade recebida não autorizada. Somente pode ser recebido " & frmPedidos.wn_margemrecebimento & " item(s) além do Saldo.")
                            .Item("receber") = 0
                        End If
                    End If
                End If
            End With
        Else
            'modelo cor
        End If
    End Sub
    ''' <summary>
    ''' Writes the collected NCM codes, the order prices and the brand CNPJs to the store database.
    ''' Each command commits on its own, and any exception makes the function return False. If
    ''' tbmodelos_ncm, tbreceber_modelos and tbmarcas are all empty, nothing is written.
    ''' </summary>
    Public Function atualizar_ncm_preco_local() As Boolean
        Dim wl_alterar_precovenda As Boolean = False
        Dim wl_retorno As Boolean = True
        ' Returns True at once when all three tables are empty, so the connection is not opened.
        If Me.tbmodelos_ncm.Rows.Count = 0 And Me.tbmarcas.Rows.Count = 0 And Me.tbreceber_modelos.Rows.Count = 0 Then Return True

        Try
            ' Each command is built once with typed parameters, and only the parameter values
            ' change for each row in the loops below.
            Dim cmdNCM As New SqlCommand
            cmdNCM.Connection = cnLoja
            cmdNCM.CommandText = "update modelo set ncm=@pncm,tributos_aproximados=@ptributos_aproximados,ifederal=@pifederal,iestadual=@piestadual where codigo=@pcodigo"
            cmdNCM.Parameters.Add("pncm", SqlDbType.VarChar)
            cmdNCM.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
            cmdNCM.Parameters.Add("pifederal", SqlDbType.Decimal)
            cmdNCM.Parameters.Add("piestadual", SqlDbType.Decimal)
            cmdNCM.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmdPrecoREC As New SqlCommand
            cmdPrecoREC.Connection = cnLoja
            cmdPrecoREC.CommandText = "update modelo_cor set precovenda=@pprecovenda,precoparcelado=@pprecoparcelado where codigo=@pcodigo"
            cmdPrecoREC.Parameters.Add("pprecovenda", SqlDbType.Decimal)
            cmdPrecoREC.Parameters.Add("pprecoparcelado", SqlDbType.Decimal)
            cmdPrecoREC.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmdPrecoPED As New SqlCommand
            cmdPrecoPED.Connection = cnLoja
            cmdPrecoPED.CommandText = "update modelo_cor set conferido='N',precovenda=@pprecovenda,precoparcelado=@pprecoparcelado where codigo=@pcodigo"
            cmdPrecoPED.Parameters.Add("pprecovenda", SqlDbType.Decimal)
            cmdPrecoPED.Parameters.Add("pprecoparcelado", SqlDbType.Decimal)
            cmdPrecoPED.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmdprecovenda As New SqlCommand
            cmdprecovenda.Connection = cnLoja
            cmdprecovenda.CommandText = "select precovenda from modelo_cor where codigo=@pcodigo"
            cmdprecovenda.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmd_atualizar_cnpj As New SqlCommand
            cmd_atualizar_cnpj.Connection = cnLoja
            cmd_atualizar_cnpj.CommandText = "update marca set cnpj=@pcnpj where codigo=@pcodigo"
            cmd_atualizar_cnpj.Parameters.Add("pcnpj", SqlDbType.VarChar)
            cmd_atualizar_cnpj.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim wn_precovenda As Single

            ' The connection is opened only after every command is prepared, and the Finally block
            ' closes it.
            abrir_cnSQL(cnLoja)
            Dim wn_i As Integer
            With tbmodelos_ncm
                For wn_i = 0 To .Rows.Count - 1
                    With .Rows(wn_i)
                        cmdNCM.Parameters("pncm").Value = .Item("ncm")
                        cmdNCM.Parameters("ptributos_aproximados").Value = .Item("itotal")
                        cmdNCM.Parameters("pifederal").Value = .Item("ifederal")
                        cmdNCM.Parameters("piestadual").Value = .Item("iestadual")
                        cmdNCM.Parameters("pcodigo").Value = .Item("codigo")
                        cmdNCM.ExecuteNonQuery()
                    End With
                Next
            End With

            wn_precovenda = 0
            With Me.tbreceber_modelos
                For wn_i = 0 To .Rows.Count - 1
                    With .Rows(wn_i)
                        cmdprecovenda.Parameters("pcodigo").Value = .Item("codigo")
                        ' Reads the current sale price of the model-color from the store, to
                        ' compare it with the price carried by the order.
                        wn_precovenda = cmdprecovenda.ExecuteScalar()
                        ' When the prices differ, the update also sets conferido to 'N' and flags
                        ' a price change. For example, a store price of 99.90 and an order price
                        ' of 89.90 take this branch, while equal prices only rewrite both price
                        ' columns.
                        If wn_precovenda <> .Item("precovenda") Then
                            cmdPrecoPED.Parameters("pprecovenda").Value = .Item("precovenda")
                            cmdPrecoPED.Parameters("pprecoparcelado").Value = .Item("precoparcelado")
                            cmdPrecoPED.Parameters("pcodigo").Value = .Item("codigo")
                            cmdPrecoPED.ExecuteNonQuery()
                            wl_alterar_precovenda = True
                        Else
                            cmdPrecoREC.Parameters("pprecovenda").Value = .Item("precovenda")
                            cmdPrecoREC.Parameters("pprecoparcelado").Value = .Item("precoparcelado")
                            cmdPrecoREC.Parameters("pcodigo").Value = .Item("codigo")
                            cmdPrecoREC.ExecuteNonQuery()
                        End If
                    End With
                Next
            End With


            With Me.tbmarcas

                ' Writes the CNPJ collected for each brand code in tbmarcas.
                For wn_i = 0 To .Rows.Count - 1
                    With .Rows(wn_i)
                        cmd_atualizar_cnpj.Parameters("pcnpj").Value = .Item("cnpj")
                        cmd_atualizar_cnpj.Parameters("pcodigo").Value = .Item("codigo")
                        cmd_atualizar_cnpj.ExecuteNonQuery()

                    End With
                Next
            End With

        Catch ex As Exception
            ' The error is swallowed and only reported through the False return. Updates that
            ' already ran stay applied.
            wl_retorno = False
        Finally
            fechar_cn(cnLoja)
        End Try
        ' The price-change notice comes after the connection is closed. It is shown even when a
        ' later step failed, as long as at least one price was changed before that.
        If wl_alterar_precovenda = True Then
            exibir_aviso_preco(verifica_alteracao_preco())
        End If
        Return wl_retorno

    End Function
    ''' <summary>
    ''' Checks the quantities in aggregate when model-color margin mode is on. Mode 1 adds up
    ''' balance and receber over every order row with the same cod_modelo as each tbreceber_modelos
    ''' row, and mode 2 matches cod_modelocor against that row's codigo. The first group whose total
    ''' exceeds balance plus margin shows a message and returns False. Mode 0 and any other value
    ''' return True.
    ''' </summary>
    Public Function verificar_margem_modelocor() As Boolean
        Dim wn_i, wn_j As Integer
        Dim wn_saldo As Integer
        Dim wn_receber As Integer
        Dim wc_modelo As String

        If frmPedidos.wn_margemmodelocor = 0 Then Return True

        Select Case frmPedidos.wn_margemmodelocor
            Case 1
                For wn_i = 0 To tbreceber_modelos.Rows.Count - 1
                    wn_saldo = 0
                    wn_receber = 0
                    For wn_j = 0 To Me.dsReceber.Tables.Item("pedcompra_receber").Rows.Count - 1
                        With Me.dsReceber.Tables.Item("pedcompra_receber").Rows(wn_j)
                            If .Item("cod_modelo") = tbreceber_modelos.Rows(wn_i).Item("cod_modelo") Then
                                wn_saldo = wn_saldo + .Item("qtde") - .Item("recebido")
                                wn_receber += .Item("receber")
                            End If
                        End With
                    Next
                    ' Example for mode 1: two colors with balances 3 and 2 and a margin of 1 allow
                    ' 6 units. Receiving 4 and 3 makes 7, so the check fails.
                    If wn_saldo + frmPedidos.wn_margemrecebimento < wn_receber Then
                        ' The name is looked up by cod_modelocor using the model row's codigo, the
                        ' same key that mode 2 compares on.
                        wc_modelo = find_dataset(dsReceber.Tables.Item("pedcompra_receber"), "cod_modelocor", "descricao", tbreceber_modelos.Rows(wn_i).Item("codigo"))
                        mensagem("Atenção", "Quantidade recebida para " & wc_modelo & " não pode ser maior que o pedido. Solicite correção.")
                        Return False
                    End If

                Next
            Case 2
                For wn_i = 0 To tbreceber_modelos.Rows.Count - 1
                    wn_saldo = 0
                    wn_receber = 0
                    For wn_j = 0 To Me.dsReceber.Tables.Item("pedcompra_receber").Rows.Count - 1
                        With Me.dsReceber.Tables.Item("pedcompra_receber").Rows(wn_j)
                            If .Item("cod_modelocor") = tbreceber_modelos.Rows(wn_i).Item("codigo") Then
                                wn_saldo = wn_saldo + .Item("qtde") - .Item("recebido")
                                wn_receber += .Item("receber")
                            End If
                        End With
                    Next
                    If wn_saldo + frmPedidos.wn_margemrecebimento < wn_receber Then
                        wc_modelo = find_dataset(dsReceber.Tables.Item("pedcompra_receber"), "cod_modelocor", "descricao", tbreceber_modelos.Rows(wn_i).Item("codigo"))
                        ' Mode 2 adds the color from cor_aux to the model description, so the
                        ' message names the exact model-color.
                        wc_modelo = wc_modelo & " " & find_dataset(dsReceber.Tables.Item("pedcompra_receber"), "cod_modelocor", "cor_aux", tbreceber_modelos.Rows(wn_i).Item("codigo"))
                        mensagem("Atenção", "Quantidade recebida para " & wc_modelo & " não pode ser maior que o pedido. Solicite correção.")
                        Return False
                    End If
                Next
        End Select

        Return True

    End Function
    ''' <summary>
    ''' Rebuilds tbmodelos_ncm from scratch. It adds one entry per cod_modelo for order rows that
    ''' have a quantity to receive and a null or blank NCM, and the inner loop skips models already
    ''' listed. The NCM comes from the NF-e XML by EAN, and the tax fields start at 0. Any exception
    ''' is shown and the function returns False.
    ''' </summary>
    Public Function modelos_sem_ncm() As Boolean
        Me.tbmodelos_ncm.Rows.Clear()
        Try
            Dim wc_ncm As String
            With dsReceber.Tables.Item("pedcompra_receber")
                Dim wl_incluir As Boolean
                Dim wn_i, wn_j As Integer
                For wn_i = 0 To .Rows.Count - 1
                    With .Rows(wn_i)
                        ' A database null is turned into an empty string before trimming, so a
                        ' null NCM and a blank NCM are treated the same way.
                        If IsDBNull(.Item("ncm")) Then
                            wc_ncm = ""
                        Else
                            wc_ncm = Trim(.Item("ncm"))
                        End If
                        ' Rows with nothing to receive are skipped even when their NCM is missing.
                        If .Item("receber") <> 0 And wc_ncm = "" Then
                            wl_incluir = True
                            For wn_j = 0 To tbmodelos_ncm.Rows.Count - 1
                                If .Item("cod_modelo") = Me.tbmodelos_ncm.Rows(wn_j).Item("codigo") Then
                                    wl_incluir = False
                                    Exit For
                                End If
                            Next
                            If wl_incluir = True Then
                                tbmodelos_ncm.Rows.Add()
                                With tbmodelos_ncm.Rows(tbmodelos_ncm.Rows.Count - 1)
                                    .Item("codigo") = dsReceber.Tables.Item("pedcompra_receber").Rows(wn_i).Item("cod_modelo")
                                    .Item("descricao") = dsReceber.Tables.Item("pedcompra_receber").Rows(wn_i).Item("descricao")
                                    ' verificar_ncm_xml may return an empty string, and that empty
                                    ' NCM is stored as is.
                                    .Item("ncm") = verificar_ncm_xml(dsReceber.Tables.Item("pedcompra_receber").Rows(wn_i).Item("codEAN"))
                                    .Item("itotal") = 0
                                    .Item("ifederal") = 0
                                    .Item("iestadual") = 0
                                End With
                            End If
                        End If

                    End With

                Next

            End With
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Scans the products loaded from the NF-e XML and returns the NCM of the first row whose cEAN
    ''' equals the given code. It returns an empty string when the table is empty or nothing
    ''' matches.
    ''' </summary>
    Public Function verificar_ncm_xml(ByVal wc_codEAN As String) As String
        Dim wc_retorno As String = ""
        If tbProdutosXML.Rows.Count <> 0 Then
            Dim wn_i As Integer
            For wn_i = 0 To tbProdutosXML.Rows.Count - 1
                With tbProdutosXML.Rows(wn_i)
                    If .Item("cEAN") = wc_codEAN Then
                        wc_retorno = .Item("NCM")
                        Exit For
                    End If
                End With
            Next
        End If
        Return wc_retorno

    End Function
End Class
End Namespace
