' Shows the current store's receipt headers (sp_cabec), newest code first, so the user can copy
' one receipt's items into the open frmRecebimentoSemPedido form. carrega_dataset runs on Load and
' fills the dsTabelas field, which the grid's binding sources and the selection handler both read.
' On a confirmed selection, preencher_recebimento fetches that header's items and appends them to
' the other form's sempedido_receber table. Both fetches describe the query as a set of DataTables
' and send it to the server, either through WebServiceLocal or through a SOAP client.
Imports System.ServiceModel

Namespace DalreNix
Public Class frmRecebimentoSemPedidoUltimos

    ''' <summary>
    ''' Replaced wholesale by carrega_dataset. It must hold a "sp_cabec" table before
    ''' navSelecionar_LinkClicked runs.
    ''' </summary>
    Dim dsTabelas As New DataSet
    Private Sub frmRecebimentoSemPedidoUltimos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the user has already seen the error, and the form closes itself
        ' instead of showing empty grids.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns False on any server or communication failure, and also when the response has no
    ''' tables. In both cases erro_comum has already reported the problem.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim juncoes As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim ordens As New DataTable("order")
        Dim grid As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, juncoes, wheres, ordens, grid)

        ' loja, usuario and sp_status are fetched unfiltered. They feed the lookup binding sources
        ' that show names for the codes in the header grid.
        tabelas_SELECT_inserirtabela(tabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(campos, "loja", "codigo")
        tabelas_SELECT_inserircampos(campos, "loja", "fantasia")

        tabelas_SELECT_inserirtabela(tabelas, "usuario", "usuario", 0)
        tabelas_SELECT_inserircampos(campos, "usuario", "codigo")
        tabelas_SELECT_inserircampos(campos, "usuario", "descricao")

        tabelas_SELECT_inserirtabela(tabelas, "sp_status", "sp_status", 0)
        tabelas_SELECT_inserircampos(campos, "sp_status", "*")

        tabelas_SELECT_inserirtabela(tabelas, "sp_cabec", "sp_cabec", 20)
        tabelas_SELECT_inserircampos(campos, "sp_cabec", "*")
        ' Restricts headers to those made by the logged-in store (stLoja.codigo). The Today, "", 0
        ' and False arguments are passed along with the integer comparison value.
        tabelas_SELECT_inserirwhere(wheres, "sp_cabec", "cod_lojafeito", "Int", stLoja.codigo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(ordens, "sp_cabec", "codigo desc")

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly. Any other value goes through the
            ' SOAP client at the wc_cnWeb address.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, wheres, juncoes, ordens, grid)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    dsTabelas = ws.select_tabelas_padrao(wn_wregcliente, tabelas, campos, wheres, juncoes, ordens, grid)
                    ' Close on success, but Abort on failure, because a faulted WCF channel cannot
                    ' be closed cleanly. The rethrow then reaches the outer Catch, which hides the
                    ' wait indicator and shows the message.
                    ws.Close()
                Catch
                    ws.Abort()
                    Throw
                End Try
            End If
            fechar_aguardando()

            ' A response without tables means the server returned nothing usable. Without this
            ' check, the bindings below would receive Nothing.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            SpcabecBindingSource.DataSource = dsTabelas.Tables("sp_cabec")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            UsuarioBindingSource.DataSource = dsTabelas.Tables("usuario")
            SpstatusBindingSource.DataSource = dsTabelas.Tables("sp_status")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not dsTabelas.Tables("sp_cabec").Rows.Count > 0 Then
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If Not confirma("Copiar", "Deseja copiar esse recebimento ?") Then
            Exit Sub
        End If
        ' Reads the code from the DataTable row at the index that wn_linhadev returns for
        ' GridView1, not from the grid's visible row position.
        Dim codigo As Integer = dsTabelas.Tables("sp_cabec").Rows(wn_linhadev(GridView1))("codigo")

        ' The form closes only after the items are copied. On failure it stays open so the user
        ' can pick again or cancel.
        If preencher_recebimento(codigo) Then
            Me.Dispose()
        End If
    End Sub

    Public Function preencher_recebimento(wn_codcabec As Integer) As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim juncoes As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim ordens As New DataTable("order")
        Dim grid As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, juncoes, wheres, ordens, grid)

        tabelas_SELECT_inserirtabela(tabelas, "sp_itens", "sp_itens", 20)
        tabelas_SELECT_inserircampos(campos, "sp_itens", "produto.codigo as cod_produto")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "modelo.codigo as cod_modelo")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "modelo_cor.codigo as cod_modelocor")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "genero.descricao as descricao_genero")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "sp_itens.qtd")
        ' These are inner joins, so an item whose product, color, model, gender or size has no
        ' matching row is left out of the copy.
        tabelas_SELECT_inserirjoin(juncoes, "sp_itens", "inner join produto on sp_itens.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(juncoes, "sp_itens", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(juncoes, "sp_itens", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(juncoes, "sp_itens", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(juncoes, "sp_itens", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirwhere(wheres, "sp_itens", "sp_itens.cod_cabec", "Int", wn_codcabec, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(ordens, "sp_itens", "sp_itens.codigo")

        Dim dtTemp As New DataTable("itens")
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dtTemp = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, juncoes, ordens, grid)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    dtTemp = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, juncoes, ordens, grid)
                    ws.Close()
                Catch
                    ws.Abort()
                    Throw
                End Try
            End If
            fechar_aguardando()
            ' An empty result is treated as an error, so a header with no items copies nothing and
            ' returns False.
            If tb_Vazia(dtTemp) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Rows are appended to whatever sempedido_receber already holds, so copying twice
            ' duplicates the items. Columns are renamed on the way: descricao_modelo becomes
            ' descricao, and qtd becomes qtde.
            For i As Integer = 0 To dtTemp.Rows.Count - 1
                frmRecebimentoSemPedido.DsRecebimento.sempedido_receber.Rows.Add()
                ' Rows.Add() with no arguments appends a blank row, so the last index is the row
                ' that was just added.
                With frmRecebimentoSemPedido.DsRecebimento.sempedido_receber.Rows(frmRecebimentoSemPedido.DsRecebimento.sempedido_receber.Rows.Count - 1)
                    .Item("descricao") = dtTemp.Rows(i)("descricao_modelo")
                    .Item("cor_aux") = dtTemp.Rows(i)("cor_aux")
                    .Item("descricao_genero") = dtTemp.Rows(i)("descricao_genero")
                    .Item("descricao_tamanho") = dtTemp.Rows(i)("descricao_tamanho")
                    .Item("cod_modelo") = dtTemp.Rows(i)("cod_modelo")
                    .Item("cod_modelocor") = dtTemp.Rows(i)("cod_modelocor")
                    .Item("cod_produto") = dtTemp.Rows(i)("cod_produto")
                    .Item("qtde") = dtTemp.Rows(i)("qtd")
                End With
            Next
            ' AcceptChanges marks the copied rows as Unchanged. After this, GetChanges on that
            ' table does not report them as additions.
            frmRecebimentoSemPedido.DsRecebimento.sempedido_receber.AcceptChanges()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
