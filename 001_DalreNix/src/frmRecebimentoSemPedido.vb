' Runs a form that records goods received without a purchase order. On load it reads the
' tipoentradaCD parameter and the store list, then decides which store receives the goods and
' which store's stock is increased. The user picks a model and its colours in dialogs, and each
' colour's products are fetched through a server-side SELECT built from descriptor tables and
' appended to DsRecebimento.sempedido_receber with quantity 0. On confirmation, the grid is turned
' into header, item and model-colour tables and sent either through WebServiceLocal (access type
' "D") or through a SOAP client pointed at wc_cnWeb.
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Security.Cryptography.X509Certificates
Imports DalreNix.webLordaNor
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraNavBar.ViewInfo
Imports DevExpress.XtraNavBar
Imports DalreNix.Rotinas

Namespace DalreNix
Public Class frmRecebimentoSemPedido
    ''' <summary>
    ''' Cleared before the colour dialog opens and read after it closes; Load gives it a single
    ''' integer column "codigo" only when it has no columns yet.
    ''' </summary>
    Public tbCoresSelecionadas As New DataTable()
    Private tbLoja As New DataTable

    ''' <summary>
    ''' Filled from the first row of the parametros query; in a deposit store, the value 2 sends
    ''' stock to the deposit itself, and any other value sends it to stLoja.
    ''' </summary>
    Private wn_tipoentradaCD As Integer
    Public wn_lojarecebimento As Integer
    ''' <summary>
    ''' The only store code sent to the server, as cod_loja in the header row built by
    ''' preencher_tabelas.
    ''' </summary>
    Public wn_lojaentradaestoque As Integer

    ''' <summary>
    ''' The three document fields are copied into header row 0 after the data dialog confirms and
    ''' before the server call.
    ''' </summary>
    Public wc_nrdocumento As String
    Public wd_dtdocumento As DateTime
    Public wn_vldocumento As Single

    ''' <summary>
    ''' tbCabec, tbItens and tbModeloCor get their columns on the first preencher_tabelas call and
    ''' only have their rows cleared on later calls, so a retried confirmation does not duplicate
    ''' data.
    ''' </summary>
    Private tbCabec As New DataTable("tb_cabec")
    Private tbItens As New DataTable("tb_itens")
    Public tbModeloCor As New DataTable("tb_modelocor")

    ''' <summary>
    ''' The order matters: the grid is emptied, the parameter is loaded, then the stores; either
    ''' load failing disposes the form and exits before any store code is assigned.
    ''' </summary>
    Private Sub frmRecebimentoSemPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If tbCoresSelecionadas.Columns.Count = 0 Then
            tbCoresSelecionadas.Columns.Add("codigo", GetType(Integer))
        End If

        DsRecebimento.sempedido_receber.Rows.Clear()

        If Not carrega_margem_recebimento() Then
            Me.Dispose()
            Exit Sub
        End If

        If Not carregar_tabelas_locais() Then
            Me.Dispose()
            Exit Sub
        End If

        ' Example: a deposit with tipoentradaCD 2 uses the deposit code for both stores; a deposit
        ' with any other value receives as the deposit but enters stock under stLoja.codigo.
        If stLoja.deposito Then
            If wn_tipoentradaCD = 2 Then
                lblLojaRecebimento.Text = "Recebimento para Loja: " & stLojaDeposito.fantasia & " - Entrada de Estoque para Loja: " & stLojaDeposito.fantasia
                lblLojaRecebimento.Visible = True

                wn_lojarecebimento = stLojaDeposito.codigo
                wn_lojaentradaestoque = stLojaDeposito.codigo
            Else
                lblLojaRecebimento.Text = "Recebimento para Loja: " & stLojaDeposito.fantasia & " - Entrada de Estoque para Loja: " & tbLoja.Rows(0).Item("fantasia")
                lblLojaRecebimento.Visible = True

                wn_lojarecebimento = stLojaDeposito.codigo
                wn_lojaentradaestoque = stLoja.codigo
            End If
        Else
            lblLojaRecebimento.Visible = False
            wn_lojarecebimento = stLoja.codigo

            ' A LojaMovEstoque of 0 means no redirection: with stLoja.codigo 5, a value of 0 gives
            ' entry store 5, and a value of 8 gives 8.
            If stloja.LojaMovEstoque = 0 Then
                wn_lojaentradaestoque = stLoja.codigo
            Else
                wn_lojaentradaestoque = stloja.LojaMovEstoque
            End If
        End If

    End Sub
    ''' <summary>
    ''' Replaces tbLoja with a fresh load; both an empty result and an exception report an error and
    ''' return False, and the catch also closes the waiting indicator opened before the call.
    ''' </summary>
    Function carregar_tabelas_locais() As Boolean
        tbLoja.Rows.Clear()
        Try
            exibir_aguardando()
            tbLoja = RotinasDados.carrega_cadastro_padrao("loja", "chave", "")
            fechar_aguardando()
            If Rotinas.tb_Vazia(tbLoja) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Picks the data route by wc_tipoacesso; any exception only sets bConfirma to False, so the
    ''' waiting indicator is always closed once after either branch, and the error is reported after
    ''' that.
    ''' </summary>
    Function carrega_margem_recebimento() As Boolean
        Dim tbCarrega As New DataTable

        Dim bConfirma As Boolean = True

        Rotinas.exibir_aguardando()

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                tbCarrega = WebServiceLocal.web_carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "parametros", "tipoentradaCD", "codigo", "")
            Catch ex As Exception
                bConfirma = False
            End Try
        Else
            Try
                ' The generated client's endpoint is replaced with wc_cnWeb; Abort in the Finally
                ' tears the channel down whether the call returns or throws, and the outer Catch
                ' turns a throw into a failed load.
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                    tbCarrega = ws.web_carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "parametros", "tipoentradaCD", "codigo", "")
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                bConfirma = False
            End Try
        End If

        Rotinas.fechar_aguardando()

        If Not bConfirma Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' An exception, an empty table and a table with zero rows all end with the same message
        ' and False, so the caller cannot tell them apart.
        If Rotinas.tb_Vazia(tbCarrega) Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If tbCarrega.Rows.Count = 0 Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        With tbCarrega.Rows(0)
            ' Only the first row is read; any further rows are ignored.
            wn_tipoentradaCD = .Item("tipoentradaCD")
        End With

        Return True
    End Function
    Private Sub navIncluir_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        Dim xx As Integer

        ' Both flags are reset before the model dialog so that a confirm left over from an earlier
        ' use is not taken as a new selection.
        stModelo.confirma = False
        stModelo.somentelistagem = False

        frmModelos.ShowDialog()

        If stModelo.confirma Then
            tbCoresSelecionadas.Rows.Clear()

            frmSelecionaCor.ShowDialog()

            If tbCoresSelecionadas.Rows.Count <> 0 Then
                ' The whole colour selection is rejected if any of its colours is already in the
                ' grid; nothing is added in that case.
                If verificar_se_cor_incluida() Then

                    For xx = 0 To tbCoresSelecionadas.Rows.Count - 1
                        With tbCoresSelecionadas.Rows(xx)
                            ' On the first colour that fails, every grid row of that model is
                            ' removed and the loop stops. Example: with colours A, B and C, a
                            ' failure on B removes A's rows and C is never tried.
                            If Not incluir_cor(.Item("codigo")) Then
                                excluir_modelo_completo(stModelo.cod_modelo)
                                Exit For
                            End If
                        End With
                    Next
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Compares every selected code with every grid row's cod_modelocor and returns False at the
    ''' first match after warning the user; an empty grid or an empty selection returns True.
    ''' </summary>
    Function verificar_se_cor_incluida() As Boolean
        Dim bConfirma As Boolean = True
        Dim xx As Integer
        Dim yy As Integer

        For xx = 0 To tbCoresSelecionadas.Rows.Count - 1
            For yy = 0 To DsRecebimento.sempedido_receber.Rows.Count - 1
                With DsRecebimento.sempedido_receber.Rows(yy)
                    If .Item("cod_modelocor") = tbCoresSelecionadas.Rows(xx).Item("codigo") Then
                        Rotinas.mensagem("Atenção!", "Foram selecionadas cores que já exitem na lista de recebimento.")
                        bConfirma = False
                        Return bConfirma
                    End If
                End With
            Next
        Next
        Return bConfirma
    End Function
    ''' <summary>
    ''' The local tbModeloCor hides the form field of the same name, so the table later sent to the
    ''' server is not touched here. Each returned product row, one per size, becomes a grid row with
    ''' qtde 0, and cod_modelo is taken from stModelo rather than from the query.
    ''' </summary>
    Function incluir_cor(ByVal wn_codigo As Integer) As Boolean
        Dim tbModeloCor As New DataTable

        Try
            tbModeloCor = busca_produtopedido(wn_codigo)

            ' busca_produtopedido signals failure by returning a table with its columns cleared,
            ' which these checks treat as a failure like an empty result.
            If Rotinas.tb_Vazia(tbModeloCor) Then
                Rotinas.erro_comum("Falha na inclusão do produto.")
                Return False
            End If

            If tbModeloCor.Rows.Count = 0 Then
                Rotinas.erro_comum("Falha na inclusão do produto.")
                Return False
            End If

            Dim xx As Integer

            For xx = 0 To tbModeloCor.Rows.Count - 1
                DsRecebimento.sempedido_receber.Rows.Add()

                With DsRecebimento.sempedido_receber.Rows(DsRecebimento.sempedido_receber.Rows.Count - 1)
                    .Item("descricao") = tbModeloCor.Rows(xx).Item("descricao_modelo")
                    .Item("cor_aux") = tbModeloCor.Rows(xx).Item("cor_aux")
                    .Item("precovenda") = tbModeloCor.Rows(xx).Item("precovenda")
                    .Item("precocusto") = tbModeloCor.Rows(xx).Item("precocusto")

                    .Item("descricao_genero") = tbModeloCor.Rows(xx).Item("descricao_genero")
                    .Item("descricao_marca") = tbModeloCor.Rows(xx).Item("descricao_marca")
                    .Item("descricao_tamanho") = tbModeloCor.Rows(xx).Item("descricao_tamanho")

                    .Item("cod_modelo") = VariaveisPublicas.stModelo.cod_modelo
                    .Item("cod_modelocor") = wn_codigo
                    .Item("cod_produto") = tbModeloCor.Rows(xx).Item("cod_produto")

                    .Item("qtde") = 0

                End With
            Next

            Return True
        Catch ex As Exception
            Rotinas.erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Walks backwards because Delete removes rows that were only ever added, which shifts the rows
    ''' above them; AcceptChanges then drops any rows left marked as deleted. It returns True in all
    ''' cases.
    ''' </summary>
    Function excluir_modelo_completo(wn_codigomodelo As Integer) As Boolean
        Dim xx As Integer

        For xx = DsRecebimento.sempedido_receber.Rows.Count - 1 To 0 Step -1
            With DsRecebimento.sempedido_receber.Rows(xx)
                If .Item("cod_modelo") = wn_codigomodelo Then
                    .Delete()
                End If
            End With
        Next

        DsRecebimento.sempedido_receber.AcceptChanges()

        Return True
    End Function
    ''' <summary>
    ''' Describes the query as rows in descriptor tables (tables, fields, joins, where, order,
    ''' group) that the server turns into one SELECT. Because all joins are inner joins, a product
    ''' lacking a model, brand, gender or size match is left out of the result.
    ''' </summary>
    Function busca_produtopedido(wn_codigomodelocor As Integer) As DataTable
        Dim tbprodutoaux As New DataTable("produto")

        Dim tbDadosTabela As New DataTable("tabelas")
        Dim tbDadosCampos As New DataTable("campos")
        Dim tbDadosJoin As New DataTable("join")
        Dim tbDadoswhere As New DataTable("where")
        Dim tbDadosOrder As New DataTable("order")
        Dim tbDadosGroup As New DataTable("group")

        Rotinas.tabelas_SELECT_criar(tbDadosTabela, tbDadosCampos, tbDadosJoin, tbDadoswhere, tbDadosOrder, tbDadosGroup)

        Rotinas.tabelas_SELECT_inserirtabela(tbDadosTabela, "produto", "produto", 0)

        Rotinas.tabelas_SELECT_inserircampos(tbDadosCampos, "produto", "produto.codigo as cod_produto")
        Rotinas.tabelas_SELECT_inserircampos(tbDadosCampos, "produto", "modelo_cor.cor_aux")

        Rotinas.tabelas_SELECT_inserircampos(tbDadosCampos, "produto", "modelo_cor.precovenda")
        Rotinas.tabelas_SELECT_inserircampos(tbDadosCampos, "produto", "modelo_cor.precocusto")

        Rotinas.tabelas_SELECT_inserircampos(tbDadosCampos, "produto", "modelo.descricao as descricao_modelo")
        Rotinas.tabelas_SELECT_inserircampos(tbDadosCampos, "produto", "modelo.codigo as cod_modelo")
        Rotinas.tabelas_SELECT_inserircampos(tbDadosCampos, "produto", "modelo_cor.codigo as cod_modelocor")
        Rotinas.tabelas_SELECT_inserircampos(tbDadosCampos, "produto", "tamanho.descricao as descricao_tamanho")
        Rotinas.tabelas_SELECT_inserircampos(tbDadosCampos, "produto", "marca.descricao as descricao_marca")
        Rotinas.tabelas_SELECT_inserircampos(tbDadosCampos, "produto", "genero.descricao as descricao_genero")

        Rotinas.tabelas_SELECT_inserirjoin(tbDadosJoin, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbDadosJoin, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbDadosJoin, "produto", "inner join marca on modelo.cod_marca=marca.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbDadosJoin, "produto", "inner join genero on modelo.cod_genero=genero.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbDadosJoin, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")

        ' Limits the result to products whose modelo_cor.codigo equals the requested model-colour
        ' code.
        Rotinas.tabelas_SELECT_inserirwhere(tbDadoswhere, "produto", "modelo_cor.codigo", "Int", wn_codigomodelocor, Today(), "", 0, False, "=")

        Try
            Rotinas.exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbprodutoaux = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbDadosTabela, tbDadosCampos, tbDadoswhere, tbDadosJoin, tbDadosOrder, tbDadosGroup)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                    tbprodutoaux = ws.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbDadosTabela, tbDadosCampos, tbDadoswhere, tbDadosJoin, tbDadosOrder, tbDadosGroup)
                Finally
                    ws.Abort()
                End Try
            End If

            Rotinas.fechar_aguardando()

            ' On an empty result or an exception, the columns are cleared and the table is still
            ' returned; the exception path shows no message here, and the caller reports the
            ' failure.
            If Rotinas.tb_Vazia(tbprodutoaux) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                tbprodutoaux.Columns.Clear()
            End If
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            tbprodutoaux.Columns.Clear()
        End Try

        Return tbprodutoaux
    End Function

    Private Sub navExcluir_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        Dim wc_descricao As String
        Dim wn_codmodelo As Integer

        ' wn_linhadev maps the focused grid row to its index in sempedido_receber, which is then
        ' used to read the description and the model code.
        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If

        wc_descricao = DsRecebimento.sempedido_receber.Rows(Rotinas.wn_linhadev(GridView1)).Item("descricao")

        If Not Rotinas.confirma("Excluir", "Pode excluir a referência " & wc_descricao & " do recebimento ?") Then
            Exit Sub
        End If

        wn_codmodelo = DsRecebimento.sempedido_receber.Rows(Rotinas.wn_linhadev(GridView1)).Item("cod_modelo")

        ' Removes every colour and size of the selected model, not only the focused row. Example:
        ' selecting a red row of model 10 also removes that model's blue rows.
        excluir_modelo_completo(wn_codmodelo)
    End Sub

    ''' <summary>
    ''' The steps run in this order: validate, build the tables, reset wl_confirma and open the data
    ''' dialog, ask for confirmation, fill the document fields, then send. Any step declining leaves
    ''' the form open with the grid intact.
    ''' </summary>
    Private Sub navEfetivar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEfetivar.LinkClicked
        Dim wc_msg As String

        If Not consiste_campos() Then
            Exit Sub
        End If

        preencher_tabelas()

        VariaveisPublicas.wl_confirma = False

        frmRecebimentoSemPedidoDados.ShowDialog()

        If Not VariaveisPublicas.wl_confirma Then
            Exit Sub
        End If

        If Not Rotinas.confirma("Efetivar", "Pode efetivar o recebimento ?") Then
            Exit Sub
        End If

        ' Row 0 exists because preencher_tabelas always adds exactly one header row just before
        ' the data dialog opens.
        tbCabec.Rows(0).Item("dtdocumento") = wd_dtdocumento
        tbCabec.Rows(0).Item("vldocumento") = wn_vldocumento
        tbCabec.Rows(0).Item("nrdocumento") = wc_nrdocumento

        wc_msg = ""

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                wc_msg = WebServiceLocal.recebimento_sem_pedido(VariaveisPublicas.wn_wregcliente, tbCabec, tbItens, tbModeloCor)
            Catch ex As Exception
                wc_msg = Err.Description
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                    wc_msg = ws.recebimento_sem_pedido(VariaveisPublicas.wn_wregcliente, tbCabec, tbItens, tbModeloCor)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wc_msg = Err.Description
            End Try
        End If

        ' An empty reply means success; the confirm flag is set in stRecebimento and the form is
        ' disposed. Any other text, including an exception's description, is shown and the user
        ' can retry, which rebuilds the tables.
        If wc_msg = "" Then
            Rotinas.mensagem("Atenção!", "Recebimento efetuado com sucesso.")
            VariaveisPublicas.stRecebimento.confirma = True
            Me.Dispose()
        Else
            Rotinas.erro_comum(wc_msg)
        End If
    End Sub
    ''' <summary>
    ''' Builds the three tables sent to the server. Example: three rows of the same colour with
    ''' quantities 3, 0 and 2 give two item rows, one model-colour row and a qtdtotal of 5. It
    ''' always returns True.
    ''' </summary>
    Function preencher_tabelas() As Boolean
        Dim xx As Integer

        If tbCabec.Columns.Count = 0 Then
            tbCabec.Columns.Add("cod_loja", GetType(Integer))
            tbCabec.Columns.Add("cod_lojafeito", GetType(Integer))
            tbCabec.Columns.Add("cod_usuario", GetType(Integer))
            tbCabec.Columns.Add("qtdtotal", GetType(Integer))
            tbCabec.Columns.Add("dtdocumento", GetType(DateTime))
            tbCabec.Columns.Add("vldocumento", GetType(Single))
            tbCabec.Columns.Add("nrdocumento", GetType(String))
            tbCabec.Columns.Add("obsmarca", GetType(String))
        Else
            tbCabec.Rows.Clear()
        End If

        If tbItens.Columns.Count = 0 Then

            tbItens.Columns.Add("cod_produto", GetType(Integer))
            tbItens.Columns.Add("cod_modelo", GetType(Integer))
            tbItens.Columns.Add("qtd", GetType(Integer))
        Else
            tbItens.Rows.Clear()
        End If

        If tbModeloCor.Columns.Count = 0 Then
            tbModeloCor.Columns.Add("cod_modelocor", GetType(Integer))
            tbModeloCor.Columns.Add("cor_aux", GetType(String))
            tbModeloCor.Columns.Add("precovenda", GetType(Single))
            tbModeloCor.Columns.Add("novoprecovenda", GetType(Single))
            tbModeloCor.Columns.Add("precocusto", GetType(Single))
            tbModeloCor.Columns.Add("novoprecocusto", GetType(Single))
            tbModeloCor.Columns.Add("descricao", GetType(String))
        Else
            tbModeloCor.Rows.Clear()
        End If

        ' The header gets exactly one row; header row 0 is what navEfetivar later completes with
        ' the document fields.
        tbCabec.Rows.Add()

        With tbCabec.Rows(0)
            .Item("cod_loja") = wn_lojaentradaestoque
            .Item("cod_lojafeito") = VariaveisPublicas.stLoja.codigo
            .Item("cod_usuario") = VariaveisPublicas.stUsuario.codigo
            .Item("qtdtotal") = retorna_qtd_total()
            .Item("obsmarca") = retorna_obs_marca()
        End With

        For xx = 0 To DsRecebimento.sempedido_receber.Rows.Count - 1
            With DsRecebimento.sempedido_receber.Rows(xx)

                ' qtde is never DBNull here because consiste_campos has already replaced nulls
                ' with 0 before this method runs.
                If .Item("qtde") <> 0 Then
                    tbItens.Rows.Add()

                    tbItens.Rows(tbItens.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                    tbItens.Rows(tbItens.Rows.Count - 1).Item("cod_modelo") = .Item("cod_modelo")
                    tbItens.Rows(tbItens.Rows.Count - 1).Item("qtd") = .Item("qtde")

                    ' Colours are added only through rows with a non-zero quantity, so a colour
                    ' whose sizes were all left at 0 is not sent.
                    inserir_modelocor_se_nao_houver(.Item("cod_modelocor"), .Item("cor_aux"), .Item("precovenda"), .Item("precocusto"), .Item("descricao"))
                End If
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' Searches tbModeloCor for the code and appends a row only when it is absent, with the new
    ''' prices starting equal to the current ones; Integer literals 0 and 1 are converted to the
    ''' Boolean flag. It always returns True.
    ''' </summary>
    Function inserir_modelocor_se_nao_houver(wn_codmodelocor As Integer, wc_codaux As String, wn_precovenda As Single, wn_precocusto As Single, wc_descricao As String) As Boolean
        Dim xx As Integer
        Dim lExiste As Boolean = 0

        For xx = 0 To tbModeloCor.Rows.Count - 1
            With tbModeloCor.Rows(xx)
                If .Item("cod_modelocor") = wn_codmodelocor Then
                    lExiste = 1
                    Exit For
                End If
            End With
        Next

        If Not lExiste Then
            tbModeloCor.Rows.Add()

            tbModeloCor.Rows(tbModeloCor.Rows.Count - 1).Item("cod_modelocor") = wn_codmodelocor
            tbModeloCor.Rows(tbModeloCor.Rows.Count - 1).Item("cor_aux") = wc_codaux
            tbModeloCor.Rows(tbModeloCor.Rows.Count - 1).Item("precovenda") = wn_precovenda
            tbModeloCor.Rows(tbModeloCor.Rows.Count - 1).Item("novoprecovenda") = wn_precovenda
            tbModeloCor.Rows(tbModeloCor.Rows.Count - 1).Item("precocusto") = wn_precocusto
            tbModeloCor.Rows(tbModeloCor.Rows.Count - 1).Item("novoprecocusto") = wn_precocusto
            tbModeloCor.Rows(tbModeloCor.Rows.Count - 1).Item("descricao") = wc_descricao
        End If

        Return True
    End Function
    ''' <summary>
    ''' Adds up qtde over every grid row, including the zero rows; it depends on consiste_campos
    ''' having replaced DBNull with 0 first.
    ''' </summary>
    Function retorna_qtd_total() As Integer
        Dim wn_qtd As Integer = 0
        Dim xx As Integer

        For xx = 0 To DsRecebimento.sempedido_receber.Rows.Count - 1
            With DsRecebimento.sempedido_receber.Rows(xx)
                wn_qtd += .Item("qtde")
            End With
        Next

        Return wn_qtd
    End Function

    ''' <summary>
    ''' Returns the first row's brand, followed by " +N" when other distinct brands exist. Example:
    ''' the brands X, Y, X, Z give three distinct values and the text "X +2". It reads row 0
    ''' directly, which consiste_campos guarantees exists.
    ''' </summary>
    Function retorna_obs_marca() As String
        Dim wc_obs As String
        Dim xx As Integer
        Dim yy As Integer
        Dim lExiste As Boolean = False

        Dim wn_marcacod As Integer = 0
        Dim tbMarcas As New DataTable

        wc_obs = DsRecebimento.sempedido_receber.Rows(0).Item("descricao_marca")

        tbMarcas.Columns.Add("descricao_marca", GetType(String))

        For xx = 0 To DsRecebimento.sempedido_receber.Rows.Count - 1
            With DsRecebimento.sempedido_receber.Rows(xx)

                lExiste = False

                ' Checks the brand against the distinct brands collected so far with a linear
                ' search, so each brand is counted once.
                For yy = 0 To tbMarcas.Rows.Count - 1
                    If .Item("descricao_marca") = tbMarcas.Rows(yy).Item("descricao_marca") Then
                        lExiste = True
                        Exit For
                    End If
                Next

                If Not lExiste Then
                    tbMarcas.Rows.Add()
                    tbMarcas.Rows(tbMarcas.Rows.Count - 1).Item("descricao_marca") = .Item("descricao_marca")
                End If

            End With
        Next

        If tbMarcas.Rows.Count > 1 Then
            wc_obs = wc_obs & " +" & CStr(tbMarcas.Rows.Count - 1)
        End If

        Return wc_obs
    End Function

    ''' <summary>
    ''' Rejects an empty grid, rewrites every null quantity to 0 directly in the grid, then rejects
    ''' a total of 0. A single row with a non-zero quantity is enough to pass.
    ''' </summary>
    Function consiste_campos() As Boolean
        Dim xx As Integer
        Dim wn_qtd As Integer = 0

        Dim bConfirma As Boolean = True

        If DsRecebimento.sempedido_receber.Rows.Count = 0 Then
            Rotinas.mensagem("Atenção!", "Informe os produtos para recebimento.")
            bConfirma = False
            Return bConfirma
        End If

        For xx = 0 To DsRecebimento.sempedido_receber.Rows.Count - 1
            With DsRecebimento.sempedido_receber.Rows(xx)
                If IsDBNull(.Item("qtde")) Then
                    .Item("qtde") = 0
                End If

                wn_qtd += .Item("qtde")
            End With
        Next

        If wn_qtd = 0 Then
            Rotinas.mensagem("Atenção!", "Informe as quantidades recebidas.")
            bConfirma = False
        End If

        Return bConfirma
    End Function
    Private Sub navCopiar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCopiar.LinkClicked

        ' The copy dialog opens only when the grid has no rows; otherwise the user only gets a
        ' warning.
        If DsRecebimento.sempedido_receber.Rows.Count <> 0 Then
            Rotinas.mensagem("Atenção!", "Para copiar um recebimento, não deve haver produtos lançados.")
        Else
            frmRecebimentoSemPedidoUltimos.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Disposes the form without sending anything or setting stRecebimento.confirma.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
