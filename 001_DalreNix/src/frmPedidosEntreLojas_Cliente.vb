' Collects a customer's CPF and address and sends the items of frmPedidoCliente's current sales
' order to the server as one order. Control starts in Load, which takes the CPF from the shared
' stCliente structure. If stCliente.codigo is already set, it fetches that customer at once;
' otherwise the user types a CPF and presses Enter or cmdAvancar. Both paths run
' valida_enter_botao and then carregar_tabelas_cliente, which fills dsClientes and the address
' fields. The confirm checkbox gates cmdConfirma, which validates the fields, builds a
' parent/child pair of DataTables and saves through gravar_pedido_lordanor. A successful save
' writes results back into stMarketplace and stCliente and closes the form.
Imports Microsoft.VisualBasic.ApplicationServices
Imports DevExpress.XtraVerticalGrid.ViewInfo
Imports DevExpress.XtraEditors.Controls

Namespace DalreNix
Public Class frmPedidosEntreLojas_Cliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' OR-ing this class style into ClassStyle disables the window's system close button, so the
    ''' user can only leave through the form's own buttons.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Replaced as a whole by each server fetch. After a successful load it holds the tables
    ''' a_estado, clientes_configura and clientes, and it is read later when fields are filled and
    ''' the order is saved.
    ''' </summary>
    Public dsClientes As New DataSet

    Private Sub frmPedidosEntreLojas_Cliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The confirm button stays disabled until chkConfirma is ticked; see
        ' chkConfirma_CheckedChanged.
        cmdConfirma.Enabled = False
        chkConfirma.Checked = False
        fraTopo.Enabled = True
        fraDados.Visible = False
        txtCPF.Text = stCliente.cpf
        txtCPF.Visible = True
        ' The street-type list is filled before any customer data is loaded, so a stored
        ' tipologradouro can be shown in the combo.
        carrega_combo_tipo_logradouro(cmbTipoLogradouro)

        ' A known customer code skips CPF entry and loads the record at once. If the load fails,
        ' the form disposes itself and the caller gets no result.
        If stCliente.codigo <> 0 Then
            If Not carregar_tabelas_cliente() Then
                Me.Dispose()
                Exit Sub
            End If

            ' When looking up by code, an empty result is an error, unlike a CPF search where no
            ' rows means a new customer.
            If dsClientes.Tables("clientes").Rows.Count = 0 Then
                mensagem("Atenção!", "Erro ao carregar cadastro de cliente.")
                Me.Dispose()
                Exit Sub
            End If

            With dsClientes.Tables("clientes").Rows(0)
                ' Replaces the CPF from stCliente with the one stored on the record.
                txtCPF.Text = .Item("cpf")
                txtCPF.Visible = True
            End With
        End If

    End Sub


    ''' <summary>
    ''' Fetches states, customer configuration and one customer in a single request, then shows the
    ''' data frame. Returns False, with the message already shown, when the server returns no tables
    ''' or the customer is flagged for LGPD deletion.
    ''' </summary>
    Public Function carregar_tabelas_cliente() As Boolean

        Dim tbsel As New dsApoio.TabelasSelectDataTable

        Call inserir_pedido_select(tbsel, "a_estado", "a_estado", "sigla", "", 0, "", 0, "sigla", "", "")
        Call inserir_pedido_select(tbsel, "clientes_configura", "clientes_configura", "*", "", 0, "", 0, "codigo", "", "")

        ' The customer is selected by code when stCliente.codigo is set, otherwise by the CPF
        ' typed in txtCPF.
        If stCliente.codigo <> 0 Then
            Call inserir_pedido_select(tbsel, "clientes", "clientes", "*", "codigo", stCliente.codigo, "", 0, "codigo", "", "")
        Else
            Call inserir_pedido_select(tbsel, "clientes", "clientes", "*", "", 0, "", 0, "codigo", "cpf", txtCPF.Text)
        End If

        ' Clearing first means that if the call throws before dsClientes is reassigned,
        ' Tables.Count is 0 and the check below reports the failure.
        dsClientes.Tables.Clear()

        exibir_aguardando()

        ' Access type "D" calls the method directly; any other value goes through the SOAP client
        ' aimed at the wc_cnWeb endpoint.
        If wc_tipoacesso = "D" Then

            Try
                dsClientes = web_carrega_lista_tabelas_web(wn_wregcliente, tbsel)
            Catch b As Exception
                dsClientes.Tables.Clear()
            End Try

        Else

            Dim objSer As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                objSer = New webLordaNor.ServiceNVSoapClient
                objSer.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                dsClientes = objSer.web_carrega_lista_tabelas_web(wn_wregcliente, tbsel)
            Catch b As Exception
                dsClientes.Tables.Clear()
            Finally
                ' Abort tears down the client channel on both success and failure, after the
                ' result has already been copied into dsClientes.
                If objSer IsNot Nothing Then objSer.Abort()
            End Try

        End If

        If dsClientes.Tables.Count = 0 Then
            fechar_aguardando()
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If

        If dsClientes.Tables("clientes").Rows.Count <> 0 Then
            ' A customer record flagged exclusaoLGPD blocks the whole flow, and the form is not
            ' filled.
            If dsClientes.Tables("clientes").Rows(0)("exclusaoLGPD") = True Then
                fechar_aguardando()
                erro_comum("Cliente solicitou exclusão de acordo com a LGPD.")
                Return False
            End If
        End If

        fechar_aguardando()

        AestadoBindingSource.DataSource = dsClientes.Tables("a_estado")
        fraDados.Visible = True
        Call inicializar_campos()
        ' The CPF area is locked once data is loaded, so the CPF sent with the order is the one
        ' that was searched.
        fraTopo.Enabled = False
        txtNome.SelectionStart = 0
        txtNome.SelectionLength = 0
        txtNome.Focus()

        Return True

    End Function

    ''' <summary>
    ''' Loads a fixed list of street-type abbreviations, clearing any earlier items so repeated
    ''' calls do not duplicate them; it always returns True.
    ''' </summary>
    Public Function carrega_combo_tipo_logradouro(ByVal cbmtl As DevExpress.XtraEditors.ComboBoxEdit) As Boolean

        Dim coitens As ComboBoxItemCollection

        coitens = cbmtl.Properties.Items
        coitens.Clear()
        coitens.Add("RUA")
        coitens.Add("AV")
        coitens.Add("EST")
        coitens.Add("TV")
        coitens.Add("AL")
        coitens.Add("PÇA")
        coitens.Add("PQ")
        coitens.Add("QUADRA")

        Return True

    End Function


    ''' <summary>
    ''' Blanks the CPF box and puts the cursor back in it for a new entry.
    ''' </summary>
    Private Sub optPessoa_SelectedIndexChanged(sender As Object, e As EventArgs)
        txtCPF.Text = ""
        txtCPF.Visible = True
        txtCPF.Focus()
    End Sub

    Private Sub txtCPF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCPF.KeyPress

        ' Pressing Enter in the CPF box does the same as cmdAvancar: validate, then fetch.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then

            If Not valida_enter_botao() Then
                Exit Sub
            End If

            If Not carregar_tabelas_cliente() Then Exit Sub

        End If

    End Sub

    Public Function valida_enter_botao() As Boolean

        ' The trimmed CPF is written back to the box, so the order later carries the trimmed
        ' value.
        txtCPF.Text = Trim(txtCPF.Text)

        If txtCPF.Text = "" Then
            mensagem("Atenção!", "Informe o CPF do cliente.")
            txtCPF.Focus()
            Return False
        End If

        If Not Valida_CPF(txtCPF.Text) Then
            mensagem("Atenção!", "CPF inválido.")
            txtCPF.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Fills the data fields from the first customer row, or blanks them for a new customer with
    ''' the state set to SP; it always returns True.
    ''' </summary>
    Public Function inicializar_campos() As Boolean

        fraDados.Visible = True

        ' No matching row means the CPF is new, so the user types the data from scratch.
        If dsClientes.Tables("clientes").Rows.Count = 0 Then
            txtNome.Text = ""
            txtFoneCel.Text = ""
            txtCEP.Text = ""
            cmbTipoLogradouro.Text = ""
            txtLogradouro.Text = ""
            txtNumero.Text = ""
            txtComplemento.Text = ""
            txtBairro.Text = ""
            txtCidade.Text = ""
            cmbEstado.EditValue = "SP"
            Return True
        End If
        With dsClientes.Tables("clientes").Rows(0)
            txtNome.Text = .Item("nome")
            txtFoneCel.Text = .Item("fonecelular")
            txtCEP.Text = .Item("cep")
            cmbTipoLogradouro.Text = .Item("tipologradouro")
            txtLogradouro.Text = .Item("logradouro")
            txtNumero.Text = .Item("numero")
            txtComplemento.Text = .Item("complemento")
            txtBairro.Text = .Item("bairro")
            txtCidade.Text = .Item("cidade")
            cmbEstado.EditValue = .Item("estado")
        End With
        Return True

    End Function

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        ' Requires at least 8 characters after trimming before asking for the address lookup.
        If Len(Trim(txtCEP.Text)) < 8 Then
            mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            txtCEP.Focus()
            Exit Sub
        End If

        DsClientes1.completa_cep.Rows.Clear()

        ' popular_tabela_cep fills completa_cep for this CEP; an empty table afterwards means the
        ' lookup found nothing.
        Call popular_tabela_cep(txtCEP.Text, 1, DsClientes1.completa_cep)

        If DsClientes1.completa_cep.Count = 0 Then
            mensagem("Atenção", "CEP não encontrado.")
            txtCEP.Focus()
            Exit Sub
        End If

        With DsClientes1.completa_cep.Rows(0)
            ' Values are cut to 10, 60, 40 and 40 characters and uppercased; a 70-character street
            ' name keeps only its first 60.
            cmbTipoLogradouro.Text = UCase(Mid(.Item("tipologradouro"), 1, 10))
            txtLogradouro.Text = UCase(Mid(.Item("logradouro"), 1, 60))
            txtBairro.Text = UCase(Mid(.Item("bairro"), 1, 40))
            txtCidade.Text = UCase(Mid(.Item("cidade"), 1, 40))
            cmbEstado.EditValue = .Item("estado")
        End With
        ' The lookup gives no house number, so the cursor moves to that field next.
        txtNumero.Focus()

    End Sub

    Private Sub cmdAvancar_Click(sender As Object, e As EventArgs) Handles cmdAvancar.Click

        If Not valida_enter_botao() Then
            Exit Sub
        End If

        If Not carregar_tabelas_cliente() Then Exit Sub

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        ' Closes only after the user confirms; stMarketplace.confirma is not set, so the caller
        ' sees no order.
        If confirma("Sair", "Deseja sair sem continuar com o envio ?") Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Runs in order: validate fields, ask for confirmation, build the tables, save. Any failing
    ''' step leaves the form open for correction.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not consistencia_campos() Then
            Exit Sub
        End If

        If Not confirma("Salvar", "Confirma envio dos produtos para o cliente ?") Then
            Exit Sub
        End If

        'montando as tabelas pai e filho
        Dim tbPai As New DataTable("pai")

        ' These columns are the header layout the save call receives. The billing (f) and delivery
        ' (e) groups both get the same address below.
        tbPai.Columns.Add("idplugg", GetType(String))
        tbPai.Columns.Add("original_id", GetType(String))
        tbPai.Columns.Add("dtcompra", GetType(Date))
        tbPai.Columns.Add("conta_canal", GetType(String))
        tbPai.Columns.Add("cod_status", GetType(Int32))
        tbPai.Columns.Add("vlsubtotal", GetType(Single))
        tbPai.Columns.Add("vlfrete", GetType(Single))
        tbPai.Columns.Add("vldesconto", GetType(Single))
        tbPai.Columns.Add("vloutras", GetType(Single))
        tbPai.Columns.Add("vltotal", GetType(Single))
        tbPai.Columns.Add("fcpf", GetType(String))
        tbPai.Columns.Add("fnome", GetType(String))
        tbPai.Columns.Add("ftipologradouro", GetType(String))
        tbPai.Columns.Add("flogradouro", GetType(String))
        tbPai.Columns.Add("fendereco", GetType(String))
        tbPai.Columns.Add("fnumero", GetType(String))
        tbPai.Columns.Add("fcomplemento", GetType(String))
        tbPai.Columns.Add("fbairro", GetType(String))
        tbPai.Columns.Add("fcidade", GetType(String))
        tbPai.Columns.Add("festado", GetType(String))
        tbPai.Columns.Add("fcep", GetType(String))
        tbPai.Columns.Add("fddd", GetType(String))
        tbPai.Columns.Add("ffone", GetType(String))
        tbPai.Columns.Add("enome", GetType(String))
        tbPai.Columns.Add("eendereco", GetType(String))
        tbPai.Columns.Add("enumero", GetType(String))
        tbPai.Columns.Add("ecomplemento", GetType(String))
        tbPai.Columns.Add("ebairro", GetType(String))
        tbPai.Columns.Add("ecidade", GetType(String))
        tbPai.Columns.Add("eestado", GetType(String))
        tbPai.Columns.Add("ecep", GetType(String))
        tbPai.Columns.Add("eddd", GetType(String))
        tbPai.Columns.Add("efone", GetType(String))
        tbPai.Columns.Add("cnpj", GetType(String))
        tbPai.Columns.Add("ie", GetType(String))
        tbPai.Columns.Add("descrtipoentrega", GetType(String))

        Dim tbFilho As New DataTable("filho")

        ' One child row per order line: product code, quantity and unit price.
        tbFilho.Columns.Add("codigo", GetType(Int32))
        tbFilho.Columns.Add("qtd", GetType(Int32))
        tbFilho.Columns.Add("preco", GetType(Single))

        If Not carregar_tabela_paifilho(tbPai, tbFilho) Then Exit Sub

        ' Stays 0 when the CPF matched no stored customer.
        Dim wn_codigocliente As Integer = 0
        If dsClientes.Tables("clientes").Rows.Count <> 0 Then
            wn_codigocliente = dsClientes.Tables("clientes").Rows(0)("codigo")
        End If

        If gravar_pedido_lordanor(tbPai, tbFilho, wn_codigocliente) Then
            'sucesso
            stMarketplace.confirma = True
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Trims each field in place, then checks the required ones in screen order. It stops at the
    ''' first empty field, shows a message and puts the cursor there.
    ''' </summary>
    Public Function consistencia_campos() As Boolean

        ' Complement and street type may be empty. The CEP is only checked for presence here; its
        ' length is checked only in the CEP lookup.
        txtNome.Text = Trim(txtNome.Text)
        txtFoneCel.Text = Trim(txtFoneCel.Text)
        txtCEP.Text = Trim(txtCEP.Text)
        cmbTipoLogradouro.Text = Trim(cmbTipoLogradouro.Text)
        txtLogradouro.Text = Trim(txtLogradouro.Text)
        txtNumero.Text = Trim(txtNumero.Text)
        txtComplemento.Text = Trim(txtComplemento.Text)
        txtBairro.Text = Trim(txtBairro.Text)
        txtCidade.Text = Trim(txtCidade.Text)

        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do cliente.")
            txtNome.Focus()
            Return False
        End If

        If txtFoneCel.Text = "" Then
            mensagem("Atenção!", "Informe o telefone celular do cliente.")
            txtFoneCel.Focus()
            Return False
        End If

        If txtCEP.Text = "" Then
            mensagem("Atenção!", "Informe o CEP do endereço.")
            txtCEP.Focus()
            Return False
        End If

        If txtLogradouro.Text = "" Then
            mensagem("Atenção!", "Informe o logradouro do endereço.")
            txtLogradouro.Focus()
            Return False
        End If

        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o número do endereço.")
            txtNumero.Focus()
            Return False
        End If

        If txtBairro.Text = "" Then
            mensagem("Atenção!", "Informe o bairro do endereço.")
            txtBairro.Focus()
            Return False
        End If

        If txtCidade.Text = "" Then
            mensagem("Atenção!", "Informe a cidade do endereço.")
            txtCidade.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Builds the single header row and the item rows from frmPedidoCliente.DsVenda.pedidovenda,
    ''' computing the money totals. Returns False after showing the exception text if anything
    ''' throws.
    ''' </summary>
    Public Function carregar_tabela_paifilho(ByRef tbPai As DataTable, ByVal tbFilho As DataTable) As Boolean

        Try

            Dim inx As Integer
            Dim dr As DataRow

            tbPai.Rows.Clear()
            tbFilho.Rows.Clear()

            Dim sg_subtotal As Single = 0
            Dim sg_desc As Single = 0
            Dim sg_frete As Single = 0
            Dim sg_total As Single = 0

            For inx = 0 To frmPedidoCliente.DsVenda.pedidovenda.Rows.Count - 1
                dr = frmPedidoCliente.DsVenda.pedidovenda.Rows(inx)
                ' The subtotal uses list price (preco) and the running total uses sale price
                ' (precovenda). For qtd 2, preco 10 and precovenda 9, the subtotal is 20 and the
                ' total is 18.
                sg_subtotal += (dr("qtd") * dr("preco"))
                sg_total += (dr("qtd") * dr("precovenda"))
            Next
            ' The discount is taken before freight is added, so freight never counts as discount.
            ' Continuing the example: discount 2, and with freight 5 the total becomes 23.
            sg_desc = sg_subtotal - sg_total
            sg_total += frmPedidoCliente.wn_valorFretePedidoInterno
            ' Rounding to two places happens only after summing, on Single values.
            sg_subtotal = Math.Round(sg_subtotal, 2)
            sg_desc = Math.Round(sg_desc, 2)
            sg_frete = Math.Round(frmPedidoCliente.wn_valorFretePedidoInterno, 2)
            sg_total = Math.Round(sg_total, 2)

            ' The header is always exactly one row, dated today, with channel and status fields
            ' left empty or 0.
            tbPai.Rows.Add()
            tbPai.Rows(0)("idplugg") = ""
            tbPai.Rows(0)("original_id") = ""
            tbPai.Rows(0)("dtcompra") = Today
            tbPai.Rows(0)("conta_canal") = ""
            tbPai.Rows(0)("cod_status") = 0
            tbPai.Rows(0)("vlsubtotal") = sg_subtotal
            tbPai.Rows(0)("vlfrete") = sg_frete
            tbPai.Rows(0)("vldesconto") = sg_desc
            tbPai.Rows(0)("vloutras") = 0
            tbPai.Rows(0)("vltotal") = sg_total
            tbPai.Rows(0)("fcpf") = txtCPF.Text
            tbPai.Rows(0)("fnome") = txtNome.Text
            tbPai.Rows(0)("ftipologradouro") = Trim(cmbTipoLogradouro.Text)
            tbPai.Rows(0)("flogradouro") = Trim(txtLogradouro.Text)
            ' Joins street type and name, so "RUA" and "FLORES" give "RUA FLORES". The outer Trim
            ' drops the leading space when the street type is empty.
            tbPai.Rows(0)("fendereco") = Trim(Trim(cmbTipoLogradouro.Text) & " " & Trim(txtLogradouro.Text))
            tbPai.Rows(0)("fnumero") = Trim(txtNumero.Text)
            tbPai.Rows(0)("fcomplemento") = Trim(txtComplemento.Text)
            tbPai.Rows(0)("fbairro") = Trim(txtBairro.Text)
            tbPai.Rows(0)("fcidade") = Trim(txtCidade.Text)
            tbPai.Rows(0)("festado") = cmbEstado.Text
            tbPai.Rows(0)("fcep") = txtCEP.Text
            tbPai.Rows(0)("fddd") = ""
            tbPai.Rows(0)("ffone") = txtFoneCel.Text

            ' The delivery address copies the billing address field by field.
            tbPai.Rows(0)("enome") = txtNome.Text
            tbPai.Rows(0)("eendereco") = Trim(Trim(cmbTipoLogradouro.Text) & " " & Trim(txtLogradouro.Text))
            tbPai.Rows(0)("enumero") = Trim(txtNumero.Text)
            tbPai.Rows(0)("ecomplemento") = Trim(txtComplemento.Text)
            tbPai.Rows(0)("ebairro") = Trim(txtBairro.Text)
            tbPai.Rows(0)("ecidade") = Trim(txtCidade.Text)
            tbPai.Rows(0)("eestado") = cmbEstado.Text
            tbPai.Rows(0)("ecep") = txtCEP.Text
            tbPai.Rows(0)("eddd") = ""
            tbPai.Rows(0)("efone") = txtFoneCel.Text
            tbPai.Rows(0)("cnpj") = ""
            tbPai.Rows(0)("ie") = ""
            tbPai.Rows(0)("descrtipoentrega") = ""

            For inx = 0 To frmPedidoCliente.DsVenda.pedidovenda.Rows.Count - 1
                dr = frmPedidoCliente.DsVenda.pedidovenda.Rows(inx)
                tbFilho.Rows.Add()
                tbFilho.Rows(tbFilho.Rows.Count - 1)("codigo") = dr("cod_produto")
                tbFilho.Rows(tbFilho.Rows.Count - 1)("qtd") = dr("qtd")
                ' The item price is the sale price, matching how vltotal was computed above.
                tbFilho.Rows(tbFilho.Rows.Count - 1)("preco") = dr("precovenda")
            Next

            Return True

        Catch ex As Exception

            ' Any error while filling the tables is reported, and the False result stops
            ' cmdConfirma_Click before saving.
            erro_comum(Err.Description)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Sends the header and items to frmMP_GravarPedido, either directly or through SOAP, chosen
    ''' the same way as in carregar_tabelas_cliente. On success it records the new order code and
    ''' updates stCliente.
    ''' </summary>
    Public Function gravar_pedido_lordanor(tbpai As DataTable, tbfilho As DataTable, wn_codigocliente As Integer) As Boolean

        ' Becomes False only when the call itself throws, which is kept apart from a refusal
        ' returned by the server.
        Dim vfsrv As Boolean = True
        Dim tbretorno As New DataTable

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()
                tbretorno = frmMP_GravarPedido(wn_wregcliente, stLoja.codigo, stUsuario.codigo, wn_codigocliente, tbpai, tbfilho)

            Catch ex As Exception

                vfsrv = False

            Finally

                ' The waiting indicator is closed in Finally, so it goes away even when the call
                ' fails.
                fechar_aguardando()

            End Try

        Else

            Dim objSer As webLordaNor.ServiceNVSoapClient = Nothing
            Try

                exibir_aguardando()

                objSer = New webLordaNor.ServiceNVSoapClient
                objSer.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tbretorno = objSer.frmMP_GravarPedido(wn_wregcliente, stLoja.codigo, stUsuario.codigo, wn_codigocliente, tbpai, tbfilho)

            Catch ex As Exception

                vfsrv = False

            Finally

                If objSer IsNot Nothing Then objSer.Abort()
                fechar_aguardando()

            End Try

        End If

        If Not vfsrv Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The first returned row carries vf as the success flag and mensagem as the reason shown
        ' on refusal.
        If tbretorno.Rows(0)("vf") = False Then
            erro_comum(tbretorno.Rows(0)("mensagem"))
            Return False
        End If
        stMarketplace.codigopedido = tbretorno.Rows(0)("codigo")
        ' stCliente is refreshed with the server's customer code and the entered name and CPF,
        ' with codpessoa set to 1 and cnpj cleared.
        stCliente.codigo = tbretorno.Rows(0)("codigocliente")
        stCliente.codpessoa = 1
        stCliente.nome = Trim(txtNome.Text)
        stCliente.cpf = txtCPF.Text
        stCliente.cnpj = ""
        Return True

    End Function

    Private Sub frmPedidosEntreLojas_Cliente_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Focus is set here as well as in the handlers, because a control can only take focus once
        ' the form is visible.
        txtCPF.Focus()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Closes at once without asking, unlike SimpleButton6.
        Me.Dispose()
    End Sub

    Private Sub chkConfirma_CheckedChanged(sender As Object, e As EventArgs) Handles chkConfirma.CheckedChanged
        ' Ties the confirm button to the checkbox, so sending needs an explicit tick first.
        cmdConfirma.Enabled = chkConfirma.Checked
    End Sub

End Class
End Namespace
