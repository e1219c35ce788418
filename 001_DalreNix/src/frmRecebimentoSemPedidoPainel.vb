' Panel form that lists receipt headers (sp_cabec) for the current store, with store, user and
' status tables for lookups, and prints labels for the items of the selected receipt. Data arrives
' either through WebServiceLocal or through a SOAP client at wc_cnWeb, chosen by wc_tipoacesso.
' dsTabelas feeds the grid and is read again by the label handlers to find the selected header's
' code. tbEtiquetas is refilled by carrega_recebimento_para_etiqueta on each label request and
' then handed to concetrador_rotinas_etiqueta. carrega_dataset must have succeeded before any
' label handler can read a row.
Imports DevExpress.XtraNavBar
Imports System.Data
Imports System.ServiceModel

Namespace DalreNix
Public Class frmRecebimentoSemPedidoPainel
    ''' <summary>
    ''' Filled by carrega_dataset; the label handlers take the header code from its sp_cabec table
    ''' using the grid's row, so it has to match what the grid shows.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Public and replaced as a whole on each item load; its columns include qtd and qtdimprimir,
    ''' which select the print quantity.
    ''' </summary>
    Public tbEtiquetas As New DataTable

    Private Sub frmRecebimentoSemPedidoPainel_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Layout is keyed by the form name, the same key the save and delete layout buttons use.
        carregar_layout_grid(GridView1, Me.Name)
        ' On failure the error has already been shown, so the form is disposed instead of opening
        ' with empty bindings.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Describes the query as rows in helper tables, sends it to the server and binds the four
    ''' returned tables; returns True only when at least one table came back and the bindings were
    ''' set.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim juncoes As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim orderby As New DataTable("order")
        Dim groupby As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, juncoes, wheres, orderby, groupby)
        tabelas_SELECT_inserirtabela(tabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(campos, "loja", "codigo")
        tabelas_SELECT_inserircampos(campos, "loja", "fantasia")
        tabelas_SELECT_inserirtabela(tabelas, "usuario", "usuario", 0)
        tabelas_SELECT_inserircampos(campos, "usuario", "codigo")
        tabelas_SELECT_inserircampos(campos, "usuario", "descricao")
        tabelas_SELECT_inserirtabela(tabelas, "sp_status", "sp_status", 0)
        tabelas_SELECT_inserircampos(campos, "sp_status", "*")
        tabelas_SELECT_inserirtabela(tabelas, "sp_cabec", "sp_cabec", 50)
        tabelas_SELECT_inserircampos(campos, "sp_cabec", "*")
        ' Only headers whose cod_lojafeito equals the current store's code are loaded.
        tabelas_SELECT_inserirwhere(wheres, "sp_cabec", "cod_lojafeito", "Int", stLoja.codigo, Today, "", 0.0F, False, "=")
        ' Newest receipts come first.
        tabelas_SELECT_inserirorder(orderby, "sp_cabec", "codigo desc")

        Try
            exibir_aguardando()
            ' "D" uses WebServiceLocal; any other value goes through the SOAP client at the
            ' configured endpoint.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, wheres, juncoes, orderby, groupby)

            Else
                Dim wsql As New webLordaNor.ServiceNVSoapClient
                Try
                    wsql.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    dsTabelas = wsql.select_tabelas_padrao(wn_wregcliente, tabelas, campos, wheres, juncoes, orderby, groupby)
                    wsql.Close()
                Catch
                    ' Abort rather than Close, because a WCF channel that failed cannot be closed
                    ' cleanly; the rethrow lets the outer Catch report the error.
                    wsql.Abort()
                    Throw
                End Try
            End If
            fechar_aguardando()
            ' An empty DataSet is treated as a load failure.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Tables are looked up by name, so each name must match one passed to
            ' tabelas_SELECT_inserirtabela.
            SpcabecBindingSource.DataSource = dsTabelas.Tables("sp_cabec")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            UsuarioBindingSource.DataSource = dsTabelas.Tables("usuario")
            SpstatusBindingSource.DataSource = dsTabelas.Tables("sp_status")
            Return True

        Catch ex As Exception
            ' The wait indicator is closed on the error path too, otherwise it would stay open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navNovo_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navNovo.LinkClicked
        ' The flag is reset first so that only a confirmation inside this dialog triggers the
        ' reload.
        stRecebimento.confirma = False
        frmRecebimentoSemPedido.ShowDialog()
        If stRecebimento.confirma Then carrega_dataset()
    End Sub

    Private Sub navEtiquetas_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEtiquetas.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        ' Only a store with cdetqdiferenciada that is also a deposito picks the target store;
        ' cancelling stops the print, and otherwise stEtiqueta keeps its current values.
        If stLoja.cdetqdiferenciada Then
            If stLoja.deposito Then
                stLojaDeposito.confirma = False
                frmSelecionarLoja.ShowDialog()
                If Not stLojaDeposito.confirma Then Exit Sub
                stEtiqueta.siglaloja = stLojaDeposito.siglaloja
                stEtiqueta.codigoloja = stLojaDeposito.codigo
            End If
        End If

        ' The row index from wn_linhadev selects the header, and its codigo picks which items are
        ' loaded.
        Dim wn_codcabec As Integer = CInt(dsTabelas.Tables("sp_cabec").Rows(wn_linhadev(GridView1))("codigo"))

        ' Old rows are cleared before the loader replaces the table.
        tbEtiquetas.Rows.Clear()
        If Not carrega_recebimento_para_etiqueta(wn_codcabec) Then
            Exit Sub
        End If

        ' Prints with the received quantity column qtd as the count for each cod_produto.
        concetrador_rotinas_etiqueta(tbEtiquetas, "qtd", "cod_produto", "P", False, "", "")
    End Sub

    ''' <summary>
    ''' Same flow as navEtiquetas, except the user sets quantities in a dialog and printing uses
    ''' qtdimprimir.
    ''' </summary>
    Private Sub navEtiquetasEscolha_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEtiquetasEscolha.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        If stLoja.cdetqdiferenciada Then
            If stLoja.deposito Then
                stLojaDeposito.confirma = False
                frmSelecionarLoja.ShowDialog()
                If Not stLojaDeposito.confirma Then Exit Sub
                stEtiqueta.siglaloja = stLojaDeposito.siglaloja
                stEtiqueta.codigoloja = stLojaDeposito.codigo
            End If
        End If

        Dim wn_codcabec As Integer = CInt(dsTabelas.Tables("sp_cabec").Rows(wn_linhadev(GridView1))("codigo"))

        tbEtiquetas.Rows.Clear()
        If Not carrega_recebimento_para_etiqueta(wn_codcabec) Then
            Exit Sub
        End If

        frmRecebimentoSemPedidoEtiquetas.ShowDialog()

        ' An empty table after the dialog means there is nothing to print.
        If tbEtiquetas.Rows.Count = 0 Then Exit Sub

        concetrador_rotinas_etiqueta(tbEtiquetas, "qtdimprimir", "cod_produto", "P", False, "", "")


    End Sub


    ''' <summary>
    ''' Loads one receipt's items with brand, model, colour and size text; qtdimprimir starts at 0
    ''' for the selection dialog to fill. An empty result counts as failure.
    ''' </summary>
    Function carrega_recebimento_para_etiqueta(wn_codcabec As Integer) As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim juncoes As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim orderby As New DataTable("order")
        Dim groupby As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, juncoes, wheres, orderby, groupby)
        tabelas_SELECT_inserirtabela(tabelas, "sp_itens", "sp_itens", 0)
        tabelas_SELECT_inserircampos(campos, "sp_itens", "modelo_cor.codigo as cod_modelocor")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "marca.descricao as marca")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "modelo.descricao as modelo")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "modelo_cor.cor_aux as cor")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "sp_itens.qtd")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "cast(0 as int) as qtdimprimir")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "sp_itens.cod_produto")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "tamanho.descricao as descricao_tamanho")

        ' Inner joins leave out any item whose product, size, model-colour, model or brand row is
        ' missing.
        tabelas_SELECT_inserirjoin(juncoes, "sp_itens", "inner join produto on sp_itens.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(juncoes, "sp_itens", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(juncoes, "sp_itens", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(juncoes, "sp_itens", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(juncoes, "sp_itens", "inner join marca on modelo.cod_marca=marca.codigo")

        tabelas_SELECT_inserirwhere(wheres, "sp_itens", "sp_itens.cod_cabec", "Int", wn_codcabec, Today, "", 0.0F, False, "=")
        ' Labels follow the order of the item codes.
        tabelas_SELECT_inserirorder(orderby, "sp_itens", "sp_itens.codigo")
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbEtiquetas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, juncoes, orderby, groupby)
            Else
                Dim wsql As New webLordaNor.ServiceNVSoapClient
                Try
                    wsql.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbEtiquetas = wsql.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, juncoes, orderby, groupby)
                    wsql.Close()
                Catch
                    wsql.Abort()
                    Throw
                End Try
            End If
            fechar_aguardando()
            ' No rows is reported as a load error, so callers stop before printing.
            If tb_Vazia(tbEtiquetas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor. Carregamento de Etiquetas.")
                Return False
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing is done by disposing, the same as after a failed load.
        Me.Dispose()
    End Sub


    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name)
    End Sub

    ''' <summary>
    ''' Removes the saved layout stored under this form's name.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name)
    End Sub
End Class
End Namespace
