' Lets the operator find a customer's recent sale coupons by CPF or CNPJ and choose one. The
' optPessoa choice decides which box is shown, validated and searched. Enter in either box and
' cmdAvancar all run valida_enter_botao and then buscar_compras_cpfcnpj. The search describes a
' SELECT in six DataTables, runs it through a local or remote service, and loads the result into
' tbCompras, which feeds the grid. cmdConfirma copies the chosen row's keys into stRepositorio and
' stCupomSatTroca, sets confirmabusca and disposes the form, so the caller reads the outcome from
' those shared structures.
Imports DevExpress.XtraEditors

Namespace DalreNix
Public Class frmBuscarCuponsCPF
    ''' <summary>
    ''' Holds the last search result and feeds the grid; each search replaces this object, so the
    ''' binding is set again after a successful search.
    ''' </summary>
    Dim tbCompras As New DataTable
    Private Sub frmBuscarCuponsCPF_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Starts in CPF mode; here the boxes are prefilled from stCliente, while switching modes
        ' clears the box being shown.
        optPessoa.EditValue = 1

        txtCPF.Text = stCliente.cpf
        txtCNPJ.Text = stCliente.cnpj

        txtCPF.Visible = True
        txtCNPJ.Visible = False

        ' Width 171 fits the CPF box; CNPJ mode widens the frame to 212.
        fraDocs.Width = 171

        'VARIÁVEIS ZERADAS
        tbCompras.Rows.Clear()
        ' Binds the grid to the still empty table, so no rows show until a search succeeds.
        BuscacomprasBindingSource.DataSource = tbCompras

    End Sub

    Private Sub optPessoa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optPessoa.SelectedIndexChanged
        ' EditValue 1 is the CPF choice and any other value takes the CNPJ branch, here, in
        ' validation and in the search alike, so the three must stay in step.
        If optPessoa.EditValue = 1 Then 'CPF

            txtCPF.Text = ""

            txtCPF.Visible = True
            txtCNPJ.Visible = False

            txtCPF.Focus()

            fraDocs.Width = 171

        Else 'CNPJ
            txtCNPJ.Text = ""

            txtCPF.Visible = False
            txtCNPJ.Visible = True

            txtCNPJ.Focus()

            fraDocs.Width = 212

        End If

    End Sub

    Private Sub cmdAvancar_Click(sender As Object, e As EventArgs) Handles cmdAvancar.Click

        If valida_enter_botao() = False Then 'houve erro na validação de campos
            Exit Sub
        End If

        ' The Boolean result is ignored; the search has already shown any failure to the user.
        buscar_compras_cpfcnpj()

    End Sub

    Private Sub txtCPF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCPF.KeyPress

        ' Enter runs the same validate-then-search path as cmdAvancar, so a change to that path
        ' belongs in all three handlers.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then 'se apertar enter...

            If valida_enter_botao() = False Then 'houve erro na validação de campos
                Exit Sub
            End If

            buscar_compras_cpfcnpj()

        End If
    End Sub

    Private Sub txtCNPJ_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCNPJ.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Then 'se apertar enter...

            If valida_enter_botao() = False Then 'houve erro na validação de campos
                Exit Sub
            End If

            buscar_compras_cpfcnpj()

        End If

    End Sub

    Function valida_enter_botao() As Boolean

        If optPessoa.EditValue = 1 Then 'cpf
            ' Writes the trimmed text back into the box because the search reads the box directly;
            ' a CPF of only spaces therefore counts as empty.
            txtCPF.Text = Trim(txtCPF.Text)

            If txtCPF.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe o CPF do cliente.")
                txtCPF.Focus()
                Return False
            End If

            ' Runs only after the empty test, so an empty box gets the request message rather than
            ' the invalid one.
            If Rotinas.Valida_CPF(txtCPF.Text) = False Then
                Rotinas.mensagem("Atenção!", "CPF inválido.")
                txtCPF.Focus()
                Return False
            End If

        Else
            txtCNPJ.Text = Trim(txtCNPJ.Text)

            If txtCNPJ.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe o CNPJ do cliente.")
                txtCNPJ.Focus()
                Return False
            End If

            If Rotinas.Valida_CNPJ(txtCNPJ.Text) = False Then
                Rotinas.mensagem("Atenção!", "CNPJ inválido.")
                txtCNPJ.Focus()
                Return False
            End If

        End If

        Return True

    End Function

    Function buscar_compras_cpfcnpj() As Boolean

        Dim wc_cpfcnpj As String = ""

        ' Lower bound for the sale date: with the >= filter below, a sale from 30 days ago still
        ' appears, one from 31 days ago does not.
        Dim wd_datade As Date = Today.AddDays(-30)

        If optPessoa.EditValue = 1 Then 'CPF
            wc_cpfcnpj = txtCPF.Text
        Else
            wc_cpfcnpj = txtCNPJ.Text
        End If


        Dim wobj_tabelas As New DataTable("tabelas")
        Dim wobj_campos As New DataTable("campos")
        Dim wobj_join As New DataTable("join")
        Dim wobj_where As New DataTable("where")
        Dim wobj_order As New DataTable("order")
        Dim wobj_group As New DataTable("group")

        ' Prepares the six description tables; every insert call below depends on it running
        ' first.
        tabelas_SELECT_criar(wobj_tabelas, wobj_campos, wobj_join, wobj_where, wobj_order, wobj_group)

        'tabelas
        tabelas_SELECT_inserirtabela(wobj_tabelas, "repositoriosat", "repositoriosat", 0)

        'campos
        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "repositoriosat.sat_chaveacesso")
        ' Each field is registered under the base table repositoriosat even when it comes from a
        ' joined table, since the full column name is in the text.
        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "venda_cabec.codigo as codigovenda")
        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "repositoriosat.codigo as codigorepositorio")

        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "produto.codbarras")

        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "categoria.descricao as descricao_categoria")

        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "venda_item.qtde")
        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "venda_item.precoliquido")

        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "venda_cabec.pedido")
        tabelas_SELECT_inserircampos(wobj_campos, "repositoriosat", "venda_cabec.dtvenda")


        'join
        tabelas_SELECT_inserirjoin(wobj_join, "repositoriosat", "inner join  venda_cabec on repositoriosat.cod_venda=venda_cabec.codigo")
        ' Inner joins keep only sales whose items and full product chain exist; a sale with
        ' several items yields one row per item, all with the same access key.
        tabelas_SELECT_inserirjoin(wobj_join, "repositoriosat", "inner join  venda_item on venda_item.cod_venda=venda_cabec.codigo")

        tabelas_SELECT_inserirjoin(wobj_join, "repositoriosat", "inner join  produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(wobj_join, "repositoriosat", "inner join  modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(wobj_join, "repositoriosat", "inner join  modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(wobj_join, "repositoriosat", "inner join  marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(wobj_join, "repositoriosat", "inner join  tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(wobj_join, "repositoriosat", "inner join  categoria on modelo.cod_categoria=categoria.codigo")

        'WHERE
        tabelas_SELECT_inserirwhere(wobj_where, "repositoriosat", "venda_cabec.cpfcnpj", "String", 0, Today, wc_cpfcnpj, 0, False, "=")
        ' With the document filter above, these conditions bind the date bound and the store code;
        ' each value goes in the argument slot matching its type name.
        tabelas_SELECT_inserirwhere(wobj_where, "repositoriosat", "venda_cabec.dtvenda", "Date", 0, wd_datade, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(wobj_where, "repositoriosat", "venda_cabec.tiposn", "Bit", 0, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(wobj_where, "repositoriosat", "venda_cabec.cod_loja", "Int", stLoja.codigo, Today, "", 0, False, "=")

        'order
        tabelas_SELECT_inserirorder(wobj_order, "repositoriosat", "venda_cabec.dtvenda")

        ' Empties the table still bound to the grid, so a failed or empty search leaves the grid
        ' blank instead of showing the previous customer's coupons.
        tbCompras.Rows.Clear()

        Try

            Rotinas.exibir_aguardando()

            ' The query goes either to WebServiceLocal or to a SOAP client whose endpoint comes
            ' from wc_cnWeb; both take the same arguments and return a DataTable.
            If wc_tipoacesso = "D" Then
                tbCompras = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wobj_tabelas, wobj_campos, wobj_where, wobj_join, wobj_order, wobj_group)
            Else
                Dim wwebservice As New DalreNix.webLordaNor.ServiceNVSoapClient
                wwebservice.Endpoint.Address = New ServiceModel.EndpointAddress(wc_cnWeb)

                tbCompras = wwebservice.select_tabelas_padrao_unica(wn_wregcliente, wobj_tabelas, wobj_campos, wobj_where, wobj_join, wobj_order, wobj_group)

            End If

            ' Closed here before the result checks and again in the Catch, so the waiting display
            ' ends on every path.
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbCompras) = True Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' No rows means no coupon matched; tbCompras then stays empty and cmdConfirma does
            ' nothing.
            If tbCompras.Rows.Count = 0 Then
                Rotinas.mensagem("Atenção!", "Não foram encontrados cupons para utilizar em troca.")
                Return False
            End If

            BuscacomprasBindingSource.DataSource = tbCompras

            GridView1.ExpandAllGroups()

            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Guards verificar_cupom_unico, which reads row 0 and needs at least one row.
        If tbCompras.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim wn_linha As Integer
        If verificar_cupom_unico() = True Then 'todos os cupons encontrados são do mesmo cupom

            ' Every row belongs to one coupon, so row 0 carries the same keys and no grid
            ' selection is needed.
            wn_linha = 0

        Else

            If Rotinas.linha_valida(GridView1) = False Then
                Exit Sub
            End If

            ' The grid row index is used directly as an index into tbCompras.
            wn_linha = Rotinas.wn_linhadev(GridView1)

        End If

        With tbCompras.Rows(wn_linha)

            stRepositorio.informarchaveacessonfe = .Item("sat_chaveacesso")

            stCupomSatTroca.codigorepositorio = .Item("codigorepositorio")
            stCupomSatTroca.codigovenda = .Item("codigovenda")
            stCupomSatTroca.chaveacesso = .Item("sat_chaveacesso")

        End With

        ' Read by the caller after the form closes; cmdCancela does not set it.
        stCupomSatTroca.confirmabusca = True

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub



    ''' <summary>
    ''' Returns True when every row has row 0's access key; keys A, A, A give True, while A, A, B
    ''' stop at index 2 and give False.
    ''' </summary>
    Function verificar_cupom_unico() As Boolean

        Dim wn_I As Integer
        Dim wb_cupomunico As Boolean = True

        Dim wsatchave As String = tbCompras.Rows(0).Item("sat_chaveacesso")

        For wn_I = 0 To tbCompras.Rows.Count - 1
            With tbCompras.Rows(wn_I)
                If .Item("sat_chaveacesso") <> wsatchave Then
                    wb_cupomunico = False
                    Exit For
                End If
            End With

        Next

        Return wb_cupomunico

    End Function

End Class
End Namespace
