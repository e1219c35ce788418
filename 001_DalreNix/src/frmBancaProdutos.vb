' Lets the user view or edit the product list of one promotion ("banca") chosen in frmBancas. On
' load it reads the selected header's code, fills local tables from SQL Server and copies the
' stored items into DsVenda.banca_exibir, which backs the grid. New items come from a typed or
' scanned code or from the model and colour/size dialogs, and both routes go through
' consulta_modelo_produto, which checks the product against the promotion price in CalcEdit2
' before adding rows. Saving rewrites the unsold items in one transaction and updates the header
' quantity in frmBancas. tbModeloCor collects each distinct modelo_cor, and label printing sends
' it to a local or web-service routine to get last-receipt dates.
Imports System.Data.SqlClient
Imports DalreNix.webLordaNor
Imports System.ServiceModel
Namespace DalreNix
Public Class frmBancaProdutos
    ''' <summary>
    ''' Code of the promotion being shown, read once in Load from the row selected in
    ''' frmBancas.GridView1. The save routine uses it for both the header update and the item rows.
    ''' </summary>
    Private wn_codbanca As Integer
    ''' <summary>
    ''' Last-receipt dates returned by carregar_dtrecebeult, searched by buscar_dtrecebeult through
    ''' their codigo and dtrecebeult columns.
    ''' </summary>
    Private tbdtrecebeult As New DataTable
    ''' <summary>
    ''' Raw result of the item query in carregar_banca, one row per stored banca_item in item-code
    ''' order; carrega_itens copies it into the grid dataset.
    ''' </summary>
    Private tbBancaCarregar As New DataTable
    ''' <summary>
    ''' Distinct modelo_cor codes of every item loaded or added, kept by incluir_modelo_cor and
    ''' passed as the argument of the last-receipt lookup.
    ''' </summary>
    Private tbModeloCor As New DataTable("modelo_cor")
    Private tbLoja As New DataTable
    Private tbGrupo As New DataTable

    ''' <summary>
    ''' Value of the Win32 CS_NOCLOSE class style, which disables the window's close box.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' OR-ing the style in keeps the base class's other styles, so the user leaves the form
            ' through its own links rather than the title bar.
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    ''' <summary>
    ''' Order matters: controls are set first, then the promotion code is taken from frmBancas, then
    ''' data is loaded. Items are copied only when the query returned rows.
    ''' </summary>
    Private Sub frmBancaProdutos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ajusta telas conforme operação
        exibir_controles()

        wn_codbanca = frmBancas.tbBancaCabec.Rows(wn_linhadev(frmBancas.GridView1))("codigo")

        'carrega Banca nas tabelas locais
        If Not carregar_banca(wn_codbanca) Then
            ' A failed load disposes the form before the user can work in it.
            Me.Dispose()
            Exit Sub
        End If
        'carrega os itens da promocao
        If tbBancaCarregar.Rows.Count <> 0 Then
            If Not carrega_itens() Then
                Me.Dispose()
                Exit Sub
            End If
        End If
        ' Expands any groups the grid forms so every item is visible at once.
        GridView1.ExpandAllGroups()
    End Sub
    ''' <summary>
    ''' Sets visibility by wc_operacao. "A" shows the editing frame and save link and hides both
    ''' print links. "V" hides editing and shows printing only when the selected header's status is
    ''' 3. A status outside 1 to 4 leaves the print links as they were. It then resets the entry
    ''' fields and always returns True.
    ''' </summary>
    Function exibir_controles() As Boolean
        Select Case wc_operacao
            Case "A"
                'inclusão
                fraEditar.Visible = True
                navSalvarPromocao.Visible = True
                navImprimirRelatorio.Visible = False
                navImprimirEtiquetas.Visible = False
            Case "V"
                'visualização
                With frmBancas.tbBancaCabec.Rows(wn_linhadev(frmBancas.GridView1))
                    'é visualização 
                    Select Case .Item("status")
                        Case 1, 2, 4 'Criada, Antiga
                            navImprimirRelatorio.Visible = False
                            navImprimirEtiquetas.Visible = False
                        Case 3 'Pronta sem Impressão
                            navImprimirRelatorio.Visible = True
                            navImprimirEtiquetas.Visible = True
                    End Select
                End With
                fraEditar.Visible = False
                navSalvarPromocao.Visible = False
        End Select
        ' The promotion price starts at zero, which the include routines refuse until the user
        ' sets it, and the quantity starts at one.
        CalcEdit2.Value = 0
        txtProduto.Text = ""
        spQtd.Value = 1
        chkCompletar.Checked = marca_box_produto()
        Return True
    End Function

    ''' <summary>
    ''' Clears the grid dataset, the item table and tbModeloCor, and adds tbModeloCor's single
    ''' column. It then fills the item, store and group tables with three commands on cnLoja.
    ''' Returns False and shows the error when a fill throws or when tb_Vazia flags any of the three
    ''' tables. The waiting indicator is closed on both paths.
    ''' </summary>
    Function carregar_banca(ByVal wn_codbanca As Integer) As Boolean
        DsVenda.banca_exibir.Rows.Clear()
        tbBancaCarregar.Rows.Clear()
        tbModeloCor.Rows.Clear()
        tbModeloCor.Columns.Add("cod_modelocor", GetType(Integer))

        Dim rscarrega As New SqlClient.SqlCommand
        rscarrega.Connection = cnLoja
        Dim wc_sql As String = ""
        wc_sql += "select "
        wc_sql += "banca_item.precobruto,"
        wc_sql += "banca_item.desconto,"
        wc_sql += "banca_item.precoliquido,"
        wc_sql += "banca_item.utilizado,"
        wc_sql += "produto.codbarras,"
        wc_sql += "produto.codproprio,"
        wc_sql += "produto.codigo as cod_produto,"
        wc_sql += "produto.cod_modelocor,"
        wc_sql += "marca.descricao as descricao_marca,"
        wc_sql += "marca.cnpj as cnpj_marca,"
        wc_sql += "modelo.descricao as descricao_modelo,"
        wc_sql += "modelo.cod_grupo,"
        wc_sql += "modelo_cor.cor_aux,"
        wc_sql += "tamanho.descricao as descricao_tamanho,"
        wc_sql += "modelo_cor.precovenda,"
        wc_sql += "modelo_cor.precoparcelado,"
        wc_sql += "modelo.grade_vitrine,"
        wc_sql += "categoria.descricao as descricao_categoria "
        wc_sql += "from "
        wc_sql += "banca_item "
        wc_sql += "inner join produto on banca_item.cod_produto=produto.codigo "
        wc_sql += "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo "
        wc_sql += "inner join modelo on modelo_cor.cod_modelo=modelo.codigo "
        wc_sql += "inner join marca on modelo.cod_marca=marca.codigo "
        wc_sql += "inner join tamanho on produto.cod_tamanho=tamanho.codigo "
        wc_sql += "inner join categoria on modelo.cod_categoria=categoria.codigo "
        wc_sql += "where "
        ' The promotion code is bound as a parameter. Ordering by banca_item.codigo fixes the seq
        ' numbers that carrega_itens assigns later.
        wc_sql += "banca_item.cod_banca=@pcod_banca "
        wc_sql += "order by "
        wc_sql += "banca_item.codigo"
        rscarrega.CommandText = wc_sql
        rscarrega.Parameters.Add("pcod_banca", SqlDbType.Int)
        rscarrega.Parameters("pcod_banca").Value = wn_codbanca

        Dim rsLoja As New SqlClient.SqlCommand
        rsLoja.Connection = cnLoja
        rsLoja.CommandText = "select * from loja"

        Dim rsGrupo As New SqlClient.SqlCommand
        rsGrupo.Connection = cnLoja
        rsGrupo.CommandText = "select * from grupo  order by descricao"

        Try
            exibir_aguardando()
            ' SqlDataAdapter.Fill opens a closed connection itself and closes it again, so no
            ' explicit open is needed here.
            Dim da As New SqlDataAdapter(rscarrega)
            da.Fill(tbBancaCarregar)
            da = New SqlDataAdapter(rsLoja)
            da.Fill(tbLoja)
            da = New SqlDataAdapter(rsGrupo)
            da.Fill(tbGrupo)
            fechar_aguardando()
            If tb_Vazia(tbBancaCarregar) Or tb_Vazia(tbLoja) Or tb_Vazia(tbGrupo) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Copies each loaded row into DsVenda.banca_exibir under the grid's column names and registers
    ''' its modelo_cor. seq is the 1-based position in load order, so the third stored item gets seq
    ''' 3. Any exception shows the error and returns False; rows already copied stay in the dataset,
    ''' and Load then disposes the form.
    ''' </summary>
    Function carrega_itens()
        Try
            Dim j As Integer
            Dim drLinha As DataRow
            For j = 0 To tbBancaCarregar.Rows.Count - 1
                drLinha = tbBancaCarregar.Rows(j)
                DsVenda.banca_exibir.Rows.Add()
                With DsVenda.banca_exibir.Rows(DsVenda.banca_exibir.Rows.Count - 1)
                    .Item("cod_produto") = tbBancaCarregar.Rows(j)("cod_produto")
                    .Item("codigo") = tbBancaCarregar.Rows(j)("codbarras")
                    .Item("marca") = tbBancaCarregar.Rows(j)("descricao_marca")
                    .Item("cnpj") = tbBancaCarregar.Rows(j)("cnpj_marca")
                    .Item("modelo") = tbBancaCarregar.Rows(j)("descricao_modelo")
                    .Item("cor") = tbBancaCarregar.Rows(j)("cor_aux")
                    .Item("tamanho") = tbBancaCarregar.Rows(j)("descricao_tamanho")
                    .Item("precobruto") = tbBancaCarregar.Rows(j)("precobruto")
                    .Item("precoliquido") = tbBancaCarregar.Rows(j)("precoliquido")
                    .Item("desconto") = tbBancaCarregar.Rows(j)("desconto")
                    .Item("utilizado") = tbBancaCarregar.Rows(j)("utilizado")
                    .Item("seq") = j + 1
                    .Item("cod_grupo") = tbBancaCarregar.Rows(j)("cod_grupo")
                    .Item("codbarras") = tbBancaCarregar.Rows(j)("codbarras")
                    .Item("cod_modelocor") = tbBancaCarregar.Rows(j)("cod_modelocor")
                    ' grade_vitrine is trimmed, and precoparcelado is stored as text with two
                    ' decimals, so 129.5 becomes "129.50" in the current culture's format.
                    .Item("grade_vitrine") = Trim(tbBancaCarregar.Rows(j)("grade_vitrine"))
                    .Item("precoparcelado") = Format(tbBancaCarregar.Rows(j)("precoparcelado"), "n2")
                    .Item("descricao_categoria") = tbBancaCarregar.Rows(j)("descricao_categoria")
                    'modelocor 
                    incluir_modelo_cor(.Item("cod_modelocor"))
                End With
            Next
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Adds the code to tbModeloCor only if a linear scan finds it absent, so each modelo_cor
    ''' appears once however many sizes or copies are in the grid. AcceptChanges marks the new row
    ''' as unchanged. Always returns True.
    ''' </summary>
    Function incluir_modelo_cor(ByVal wn_codmodelocor As Integer) As Boolean
        Dim j As Integer
        Dim drLinha As DataRow
        Dim wl_achou As Boolean = False
        For j = 0 To tbModeloCor.Rows.Count - 1
            drLinha = tbModeloCor.Rows(j)
            If drLinha("cod_modelocor") = wn_codmodelocor Then
                wl_achou = True
                Exit For
            End If
        Next
        If Not wl_achou Then
            tbModeloCor.Rows.Add()
            tbModeloCor.Rows(tbModeloCor.Rows.Count - 1)("cod_modelocor") = wn_codmodelocor
            tbModeloCor.AcceptChanges()
        End If
        Return True
    End Function
    ''' <summary>
    ''' Unless wl_codigoaceitaletra is set, so_numeros_dev filters the key and its result decides
    ''' e.Handled. Enter with a non-blank trimmed code adds the product just as the include button
    ''' does.
    ''' </summary>
    Private Sub txtProduto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProduto.KeyPress
        If Not wl_codigoaceitaletra Then e.Handled = so_numeros_dev(e, txtProduto, False)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtProduto.Text = Trim(txtProduto.Text)
            If txtProduto.Text <> "" Then
                incluir_produto_grid()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds a product chosen through dialogs instead of a typed code. frmModelos signals a choice
    ''' through stModelo.confirma, then frmSelecionarCorTamanho signals through wl_confirma and
    ''' leaves the product code in stPedidoCliente.codigoproduto. Both flags are reset before their
    ''' dialog opens, so an earlier choice cannot carry over. The lookup gets that numeric code
    ''' together with an empty text code.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        If CalcEdit2.Value <= 0 Then
            mensagem("Atenção!", "Informe o valor do Produto.")
            CalcEdit2.Focus()
            Exit Sub
        End If
        stModelo.confirma = False
        stModelo.somentelistagem = False
        frmModelos.ShowDialog()
        If stModelo.confirma Then
            wl_confirma = False
            wc_nomeform = Me.Name
            frmSelecionarCorTamanho.ShowDialog()
            If wl_confirma Then
                Select Case consulta_modelo_produto("", stPedidoCliente.codigoproduto, spQtd.Value)
                    Case Is = -3
                        mensagem("Atenção!", "Produto está com valor menor que o desta promoção. Não pode ser incluido.")
                    Case Is = -4
                        mensagem("Atenção!", "Este produto já faz parte de outra promoção e está com valor diferente. Não pode ser incluido.")
                    Case Is = -2
                        mensagem("Atenção!", "Erro ao acessar arquivo.")
                        Exit Sub
                    Case Is = -1
                        mensagem("Atenção!", "Produto não cadastrado.")
                        Exit Sub
                    Case Is = 0
                        mensagem("Atenção!", "Produto sem preço não pode ser vendido.")
                        Exit Sub
                    ' Any other result, that is 1, means rows were added; the entry fields are
                    ' reset for the next product.
                    Case Else
                        txtProduto.Text = ""
                        spQtd.Value = 1
                        chkCompletar.Checked = marca_box_produto()
                        txtProduto.Focus()
                End Select
            End If
        End If
    End Sub

    Private Sub cmdIncluirProduto_Click(sender As System.Object, e As System.EventArgs) Handles cmdIncluirProduto.Click
        incluir_produto_grid()
    End Sub

    ''' <summary>
    ''' Checks the promotion price and normalizes the typed code with completar_codigo, according to
    ''' stLoja.usar_codigo_proprio and the completion box. It then adds spQtd copies through
    ''' consulta_modelo_produto. Each refusal shows its message and returns False; every refusal
    ''' except the file-access error also clears the code so the next scan starts fresh. On success
    ''' the fields reset and the grid moves to its first row.
    ''' </summary>
    Function incluir_produto_grid() As Boolean
        If CalcEdit2.Value <= 0 Then
            mensagem("Atenção!", "Informe o valor do Produto.")
            CalcEdit2.Focus()
            Return False
        End If
        txtProduto.Text = completar_codigo(stLoja.usar_codigo_proprio, chkCompletar.Checked, txtProduto.Text)
        ' An empty result from completar_codigo stops here without a message.
        If txtProduto.Text = "" Then
            txtProduto.Focus()
            Return False
        End If
        Dim wn_retorno As Integer
        wn_retorno = consulta_modelo_produto(txtProduto.Text, 0, spQtd.Value)

        Select Case wn_retorno
            Case Is = -3
                mensagem("Atenção!", "Produto está com valor menor que o desta promoção. Não pode ser incluido.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
            Case Is = -4
                mensagem("Atenção!", "Este produto já faz parte de outra promoção e está com valor diferente. Não pode ser incluido.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
            Case Is = -2
                mensagem("Atenção!", "Erro ao acessar arquivo.")
                Return False
            Case Is = -1
                mensagem("Atenção!", "Produto não cadastrado.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
            Case Is = 0
                mensagem("Atenção!", "Produto sem preço não pode ser vendido.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
        End Select
        txtProduto.Text = ""
        spQtd.Value = 1
        chkCompletar.Checked = marca_box_produto()
        txtProduto.Focus()
        GridView1.MoveFirst()
        Return True
    End Function

    ''' <summary>
    ''' Looks up one product, by text code or numeric code, and adds wn_qtde identical rows priced
    ''' at CalcEdit2. Result codes, checked in this order: -2 lookup or query failure, -1 not found,
    ''' 0 sale price zero, -3 sale price below the promotion price, -4 already in another promotion
    ''' at a different price, 1 added. Only the first returned row is used. Example: precovenda 100
    ''' with a promotion price of 79.90 gives precobruto 100, desconto 20.10 and precoliquido 79.90;
    ''' precovenda 70 would give -3.
    ''' </summary>
    Function consulta_modelo_produto(ByVal wc_codigoproduto As String, ByVal wn_codigo As Integer, ByVal wn_qtde As Integer) As Integer
        Dim tbConsultaProduto As New DataTable
        Try
            tbConsultaProduto = busca_produto(wn_codigo, wc_codigoproduto)
            If tb_Vazia(tbConsultaProduto) Then
                consulta_modelo_produto = -2
                Exit Function
            End If
            If tbConsultaProduto.Rows.Count = 0 Then
                consulta_modelo_produto = -1
                Exit Function
            End If
            If tbConsultaProduto.Rows(0)("precovenda") = 0 Then
                consulta_modelo_produto = 0
                Exit Function
            End If
            If tbConsultaProduto.Rows(0)("precovenda") < CalcEdit2.Value Then
                consulta_modelo_produto = -3
                Exit Function
            End If
            ' Any exception from this check, including a failed query, is caught below and becomes
            ' -2.
            If produto_esta_em_outra_banca(tbConsultaProduto.Rows(0)("cod_produto")) = True Then
                consulta_modelo_produto = -4
                Exit Function
            End If
            Dim j As Integer
            ' With quantity 3, three rows are added with consecutive seq values, because max(seq)
            ' is recomputed after the previous row was filled.
            For j = 1 To wn_qtde
                DsVenda.banca_exibir.Rows.Add()
                With DsVenda.banca_exibir.Rows(DsVenda.banca_exibir.Rows.Count - 1)
                    .Item("cod_produto") = tbConsultaProduto.Rows(0)("cod_produto")
                    .Item("codigo") = tbConsultaProduto.Rows(0)("codbarras")
                    .Item("marca") = tbConsultaProduto.Rows(0)("descricao_marca")
                    .Item("modelo") = tbConsultaProduto.Rows(0)("descricao_modelo")
                    .Item("cor") = tbConsultaProduto.Rows(0)("cor_aux")
                    .Item("tamanho") = tbConsultaProduto.Rows(0)("descricao_tamanho")
                    .Item("precobruto") = tbConsultaProduto.Rows(0)("precovenda")
                    .Item("desconto") = Math.Round(tbConsultaProduto.Rows(0)("precovenda") - CalcEdit2.Value, 2)
                    .Item("precoliquido") = CalcEdit2.Value
                    ' New rows start unsold, so they can be deleted and are rewritten on save.
                    .Item("utilizado") = "N"
                    ' The seq number continues from the highest seq already in the grid. The first item
                    ' added after 5 loaded items gets seq 6.
                    .Item("seq") = Val(DsVenda.banca_exibir.Compute("max(seq)", "").ToString) + 1
                    .Item("codbarras") = tbConsultaProduto.Rows(0)("codbarras")
                    .Item("cod_modelocor") = tbConsultaProduto.Rows(0)("cod_modelocor")
                    .Item("descricao_categoria") = tbConsultaProduto.Rows(0)("descricao_categoria")
                    'modelo cor 
                    incluir_modelo_cor(.Item("cod_modelocor"))
                End With
            Next
            Return 1
        Catch ex As Exception
            Return -2
        End Try
    End Function

    ''' <summary>
    ''' Returns True when a promotion with status 3 holds an unsold item of this product whose net
    ''' price, rounded to two decimals, differs from CalcEdit2. Only the highest such price is
    ''' compared. With stored prices 59.90 and 49.90, a new price of 49.90 still gives True, while
    ''' 59.90 gives False. No match returns the initial False.
    ''' </summary>
    Function produto_esta_em_outra_banca(ByVal wn_codproduto As Integer) As Boolean
        produto_esta_em_outra_banca = False
        Dim rs As New SqlClient.SqlCommand
        rs.Connection = cnLoja
        rs.CommandText = "select top 1 banca_item.precoliquido from banca_item inner join banca_cabec on banca_item.cod_banca=banca_cabec.codigo where banca_cabec.status=3 and banca_item.utilizado='N' and banca_item.cod_produto=@pcod_produto order by banca_item.precoliquido desc"
        rs.Parameters.Add("pcod_produto", SqlDbType.Int)
        rs.Parameters("pcod_produto").Value = wn_codproduto

        ' -1 means no matching row. A query failure is passed on to the caller.
        Dim wn_vlr As Single = -1
        Dim dr As SqlClient.SqlDataReader
        Try
            ' The connection is opened and closed around the reader here and again on failure, and
            ' the exception is then rethrown to the caller.
            abrir_cnSQL(cnLoja)
            dr = rs.ExecuteReader
            If dr.Read Then
                wn_vlr = dr.GetValue(0)
            End If
            dr.Close()
            fechar_cn(cnLoja)
        Catch ex As Exception
            fechar_cn(cnLoja)
            Throw
        End Try
        If wn_vlr = -1 Then Exit Function
        If Math.Round(wn_vlr, 2) <> Math.Round((CalcEdit2.Value), 2) Then
            Return True
        End If
    End Function

    ''' <summary>
    ''' Deletes the selected grid row only after checking that the row is valid, unsold and
    ''' confirmed. AcceptChanges removes the deleted row from the table entirely, so the later save
    ''' neither counts nor inserts it.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        If Not linha_valida(GridView1) Then Exit Sub
        With DsVenda.banca_exibir.Rows(wn_linhadev(GridView1))
            If .Item("utilizado") = "S" Then
                mensagem("Atenção!", "Este produto já foi vendido. Não pode ser excluído.")
                Exit Sub
            End If
            If Not confirma("Excluir Item", "Deseja excluir item " & .Item("modelo") & "?") Then Exit Sub
        End With
        DsVenda.banca_exibir.Rows(wn_linhadev(GridView1)).Delete()
        DsVenda.banca_exibir.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Saves in one transaction. It sets the header's qtde to the grid row count, deletes every
    ''' unsold item of this promotion, then inserts one item per grid row still marked "N". Sold
    ''' items stay in the database because the delete skips them, and they are not reinserted, but
    ''' they are still counted in qtde. The delete must run before the inserts, or stored unsold
    ''' items would be duplicated. On success the selected header's qtde in frmBancas is updated and
    ''' the form closes; on failure the transaction is rolled back and the form stays open.
    ''' </summary>
    Private Sub navSalvarPromocao_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvarPromocao.LinkClicked
        If Not confirma("Salvar", "Confirma a relação de produtos ?") Then Exit Sub
        Dim rsupdate As New SqlClient.SqlCommand
        rsupdate.Connection = cnLoja
        rsupdate.CommandText = "update banca_cabec set qtde=@pqtde where codigo=@pcodigo"
        rsupdate.Parameters.Add("pqtde", SqlDbType.Int)
        rsupdate.Parameters.Add("pcodigo", SqlDbType.Int)
        rsupdate.Parameters("pqtde").Value = DsVenda.banca_exibir.Rows.Count
        rsupdate.Parameters("pcodigo").Value = wn_codbanca

        Dim rs As New SqlClient.SqlCommand
        rs.Connection = cnLoja
        rs.CommandText = "insert into banca_item (cod_banca,cod_produto,precobruto,desconto,precoliquido,utilizado) values (@pcod_banca,@pcod_produto,@pprecobruto,@pdesconto,@pprecoliquido,'N')"
        rs.Parameters.Add("pcod_banca", SqlDbType.Int)
        rs.Parameters.Add("pcod_produto", SqlDbType.Int)
        rs.Parameters.Add("pprecobruto", SqlDbType.Decimal)
        rs.Parameters.Add("pdesconto", SqlDbType.Decimal)
        rs.Parameters.Add("pprecoliquido", SqlDbType.Decimal)

        Dim rsExcluir As New SqlClient.SqlCommand
        rsExcluir.Connection = cnLoja
        rsExcluir.CommandText = "delete from banca_item where cod_banca=@pcod_banca and utilizado='N'"
        rsExcluir.Parameters.Add("pcod_banca", SqlDbType.Int)
        rsExcluir.Parameters("pcod_banca").Value = wn_codbanca

        Dim cntrans As SqlTransaction
        Dim j As Integer
        ' Opening the connection and starting the transaction are tried on their own, so a failure
        ' at this point has no transaction to roll back.
        Try
            abrir_cnSQL(cnLoja)
            cntrans = cnLoja.BeginTransaction
            rsupdate.Transaction = cntrans
            rs.Transaction = cntrans
            rsExcluir.Transaction = cntrans
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try
        Try
            rsupdate.ExecuteNonQuery()
            rsExcluir.ExecuteNonQuery()
            For j = 0 To DsVenda.banca_exibir.Rows.Count - 1
                With DsVenda.banca_exibir.Rows(j)
                    'grava o que não foi retirado
                    If .Item("utilizado") = "N" Then 'não excluido
                        rs.Parameters("pcod_banca").Value = wn_codbanca
                        rs.Parameters("pcod_produto").Value = .Item("cod_produto")
                        rs.Parameters("pprecobruto").Value = .Item("precobruto")
                        rs.Parameters("pdesconto").Value = .Item("desconto")
                        rs.Parameters("pprecoliquido").Value = .Item("precoliquido")
                        rs.ExecuteNonQuery()
                    End If
                End With
            Next
            cntrans.Commit()
            fechar_cn(cnLoja)

            frmBancas.tbBancaCabec.Rows(wn_linhadev(frmBancas.GridView1))("qtde") = DsVenda.banca_exibir.Rows.Count
            frmBancas.tbBancaCabec.AcceptChanges()
            Me.Dispose()
        Catch ex As Exception
            cntrans.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Prints the grid through botao_imprimir, titled with the selected header's description.
    ''' </summary>
    Private Sub navImprimirRelatorio_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirRelatorio.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Promoção de Venda: " & frmBancas.tbBancaCabec.Rows(wn_linhadev(frmBancas.GridView1))("descricao"), False)
    End Sub

    ''' <summary>
    ''' Builds one label row per grid item, each with quantity 1, its gross and net prices and the
    ''' last-receipt date of its modelo_cor, and passes the table to concetrador_rotinas_etiqueta.
    ''' When the dates cannot be loaded, the user is warned and each row carries DBNull for the
    ''' date. Rows are written by index j, which lines up because tb starts empty and gains one row
    ''' per step.
    ''' </summary>
    Private Sub navImprimirEtiquetas_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirEtiquetas.LinkClicked
        If DsVenda.banca_exibir.Rows.Count = 0 Then
            mensagem("Atenção!", "Informe os produtos para impressão.")
            Exit Sub
        End If
        'carrega dados dodos do ultimo recebimento
        Dim j As Integer
        If Not carregar_dtrecebeult() Then
            mensagem("Atenção!", "Não foi possivel acessar o Servidor. A data da impressão utilizada será HOJE e não a DATA DO ÚLTIMO RECEBIMENTO.")
        End If

        Dim tb As New DataTable
        tb.Columns.Add("cod_produto", GetType(Integer))
        tb.Columns.Add("qtde", GetType(Integer))
        tb.Columns.Add("dtrecebeult", GetType(Date))
        tb.Columns.Add("precobruto", GetType(Single))
        tb.Columns.Add("precoliquido", GetType(Single))

        For j = 0 To DsVenda.banca_exibir.Rows.Count - 1
            With DsVenda.banca_exibir.Rows(j)
                tb.Rows.Add()
                tb.Rows(j)("cod_produto") = .Item("cod_produto")
                tb.Rows(j)("qtde") = 1
                tb.Rows(j)("dtrecebeult") = buscar_dtrecebeult(.Item("cod_modelocor"))
                tb.Rows(j)("precobruto") = .Item("precobruto")
                tb.Rows(j)("precoliquido") = .Item("precoliquido")
            End With
        Next
        tb.AcceptChanges()

        concetrador_rotinas_etiqueta(tb, "qtde", "cod_produto", "P", True, "precobruto", "precoliquido")
    End Sub
    ''' <summary>
    ''' Fetches last-receipt dates for the codes in tbModeloCor. When wc_tipoacesso is "D" it calls
    ''' carregar_data_ultimo_recebimento directly; otherwise it uses the web service at wc_cnWeb.
    ''' Returns False when the call throws or the returned table has no columns. The table is
    ''' cleared first so that, after a failed call, lookups find nothing instead of dates from an
    ''' earlier run.
    ''' </summary>
    Function carregar_dtrecebeult() As Boolean
        'carrega dados dodos do ultimo recebimento
        tbdtrecebeult.Rows.Clear()
        tbdtrecebeult.Columns.Clear()
        Dim wl_permitido As Boolean = True
        Dim wl_conectado As Boolean = True
        exibir_aguardando()

        If wc_tipoacesso = "D" Then 'remoto
            Try
                tbdtrecebeult = carregar_data_ultimo_recebimento(wn_wregcliente, tbModeloCor)
            Catch ex As Exception
                wl_conectado = False
            End Try
        Else 'web
            Dim wslordanor As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                'prepara coneção com Web Service
                wslordanor = New webLordaNor.ServiceNVSoapClient
                wslordanor.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbdtrecebeult = wslordanor.carregar_data_ultimo_recebimento(wn_wregcliente, tbModeloCor)
                wslordanor.Close()
            Catch ex As Exception
                ' Abort, not Close, releases a WCF client that may be faulted, since Close would
                ' throw in that state.
                If wslordanor IsNot Nothing Then wslordanor.Abort()
                wl_conectado = False
            End Try
        End If
        fechar_aguardando()
        If Not wl_conectado Then
            wl_permitido = False
        Else
            If tbdtrecebeult.Columns.Count = 0 Then
                wl_permitido = False
            End If
        End If
        If Not wl_permitido Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns the first non-null dtrecebeult among rows whose codigo equals the given modelo_cor
    ''' code; rows with a null date are skipped and the scan goes on. With no match, or with the
    ''' table left empty after a failed load, it returns DBNull.
    ''' </summary>
    Function buscar_dtrecebeult(ByVal wn_codmodelocor As Integer)
        Dim j As Integer
        Dim drLinha As DataRow
        Dim dt_ult As Object = DBNull.Value
        For j = 0 To tbdtrecebeult.Rows.Count - 1
            drLinha = tbdtrecebeult.Rows(j)
            If drLinha("codigo") = wn_codmodelocor Then
                If Not IsDBNull(drLinha("dtrecebeult")) Then
                    dt_ult = drLinha("dtrecebeult")
                    Exit For
                End If
            End If
        Next
        Return dt_ult
    End Function
    ''' <summary>
    ''' In view mode the form closes without asking; in any other mode the user must confirm
    ''' discarding the entries.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If wc_operacao = "V" Then
            Me.Dispose()
            Exit Sub
        End If
        If confirma("Cancelar", "Deseja cancelar a entrada de produtos ?") Then
            Me.Dispose()
        End If
    End Sub
End Class
End Namespace
