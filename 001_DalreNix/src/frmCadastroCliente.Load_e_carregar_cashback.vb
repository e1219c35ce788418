' Runs the customer registration form, which looks up a customer by CPF or CNPJ, or opens an
' existing one by code, and then shows that customer's cashback and coupons. On load it resets the
' screen to its search state and reads the parameter tables into tbCBParametros. It then loads
' every table the form needs in one request into dsClientes. Each server call uses WebServiceLocal
' when wc_tipoacesso is "D", and otherwise a SOAP client pointed at wc_cnWeb. carregar_parametros
' must run before carregar_tabelas_cliente, because exibir_cashbackcupom reads the first row of
' tbCBParametros. Once a load succeeds, the document fields are locked until oculta_todos_frames
' unlocks them.
Namespace DalreNix
Partial Public Class frmCadastroCliente
     Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the CP_NOCLOSE_BUTTON bit to the class style with Or, so the styles the base
            ' form already set are kept.
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property

    Private Sub frmCadastroCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The cashback buttons start hidden, and only exibir_cashbackcupom shows them once a
        ' customer with balances is loaded.
        cmdCashback.Visible = False
        cmdCupomDesconto.Visible = False
        cmdCupomReais.Visible = False

        wn_codigocliente = 0
        wl_saidaliberada = False

        oculta_todos_frames()
        ' Fills the person type and both documents from the shared stCliente record, so a caller
        ' can open the form already pointed at a customer.
        optPessoa.EditValue = stCliente.codpessoa
        txtCPF.Text = stCliente.cpf
        txtCNPJ.Text = stCliente.cnpj

        txtCPF.Visible = True
        txtCNPJ.Visible = False
        ' 171 is the width used with the CPF box and 212 with the CNPJ box, here and in the
        ' handlers below.
        fraDocs.Width = 171

        carrega_combo_tipo_logradouro(cmbTipoLogradouro)

        'se estiver tudo correto, carrega as tabelas
        If carregar_parametros() Then
            ' A nonzero stCliente.codigo opens an existing customer by its code. Zero means a
            ' lookup by document, which runs only if a CPF was passed in.
            If stCliente.codigo <> 0 Then
                If Not carregar_tabelas_cliente() Then
                    ' When loading fails, the form disposes itself and stops, so the caller does
                    ' not get a half-filled screen.
                    Me.Dispose()
                    Exit Sub
                Else
                    ' A code that matches no row is an error here, while a document lookup with no
                    ' row simply goes on to an empty registration.
                    If dsClientes.Tables("clientes").Rows.Count = 0 Then
                        mensagem("Atenção!", "Erro ao carregar cadastro de cliente.")
                        Me.Dispose()
                        Exit Sub
                    End If
                    With dsClientes.Tables("clientes").Rows(0)
                        optPessoa.EditValue = .Item("codpessoa")

                        ' A codpessoa of 1 is the CPF case, the same test that valida_enter_botao
                        ' and optPessoa use. Any other value is treated as CNPJ.
                        If .Item("codpessoa") = 1 Then
                            txtCPF.Text = .Item("cpf")
                            txtCNPJ.Text = ""
                            txtCPF.Visible = True
                            txtCNPJ.Visible = False
                            fraDocs.Width = 171
                        Else
                            txtCPF.Text = ""
                            txtCNPJ.Text = .Item("cnpj")
                            txtCPF.Visible = False
                            txtCNPJ.Visible = True
                            fraDocs.Width = 212
                        End If

                    End With
                End If

            Else
                ' An empty CPF falls into the empty Case and leaves the form waiting for input.
                ' Any other value is validated and searched at once, as if Enter had been pressed.
                Select Case stCliente.cpf
                    Case ""
                    Case Else
                        'se houver alguma coisa no CPF do global
                        If Not valida_enter_botao() Then
                            Exit Sub
                        End If

                        carregar_tabelas_cliente()

                End Select
            End If
        Else
            Me.Dispose()
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Clears only the box for the newly chosen type and moves focus to it, so a document typed for
    ''' the other type is not reused.
    ''' </summary>
    Private Sub optPessoa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optPessoa.SelectedIndexChanged

        If optPessoa.EditValue = 1 Then
            txtCPF.Text = ""
            txtCPF.Visible = True
            txtCNPJ.Visible = False
            txtCPF.Focus()
            fraDocs.Width = 171
        Else
            txtCNPJ.Text = ""
            txtCPF.Visible = False
            txtCNPJ.Visible = True
            txtCNPJ.Focus()
            fraDocs.Width = 212
        End If

    End Sub

    ''' <summary>
    ''' Puts the form back into its search state, hiding every data frame and unlocking the type and
    ''' document inputs that carregar_tabelas_cliente locks. It always returns True.
    ''' </summary>
    Public Function oculta_todos_frames() As Boolean

        optPessoa.Enabled = True
        navBuscaNome.Visible = True
        txtCPF.ReadOnly = False
        txtCNPJ.Enabled = True
        txtCNPJ.ReadOnly = False
        cmdAvancar.Enabled = True
        fraDataCadastro.Visible = False
        lblDataCadastro.Text = ""

        fraNome.Visible = False
        fraCampos1.Visible = False
        fraSexo.Visible = False
        fraEcivil.Visible = False
        fraNascimento.Visible = False
        fraDiaMes.Visible = False
        fraCampos2.Visible = False
        fraGrupo1.Visible = False
        fraGrupo2.Visible = False
        fraCampos3.Visible = False
        fraCelular.Visible = False
        fraFoneRes.Visible = False
        fraFoneCom.Visible = False
        fraEmail.Visible = False
        fraEndereco.Visible = False
        fraObservacoes.Visible = False
        navSelecionar.Visible = False
        navAtualizar.Visible = False
        navUltimasCompras.Visible = False

        Return True

    End Function

    ''' <summary>
    ''' This handler, and the two Enter handlers below, all run the same validate-then-load
    ''' sequence.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles cmdAvancar.Click

        'se estiver tudo correto, carrega as tabelas
        If Not valida_enter_botao() Then
            Exit Sub
        End If

        carregar_tabelas_cliente()

    End Sub

    Private Sub txtCPF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCPF.KeyPress

        ' Reacts only to Enter. Other keys reach the box unchanged.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            'se estiver tudo correto, carrega as tabelas
            If Not valida_enter_botao() Then
                Exit Sub
            End If

            carregar_tabelas_cliente()

        End If

    End Sub

    Private Sub txtCNPJ_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCNPJ.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            'se estiver tudo correto, carrega as tabelas
            If Not valida_enter_botao() Then
                Exit Sub
            End If

            carregar_tabelas_cliente()

        End If


    End Sub

    ''' <summary>
    ''' Checks only the box that matches the chosen person type. The box is trimmed in place first,
    ''' so spaces alone count as empty. Each failure shows a message, returns focus to the box and
    ''' returns False.
    ''' </summary>
    Public Function valida_enter_botao() As Boolean

        If optPessoa.EditValue = 1 Then
            txtCPF.Text = Trim(txtCPF.Text)
            'primeiro CPF
            If txtCPF.Text = "" Then
                mensagem("Atenção!", "Informe o CPF do cliente.")
                txtCPF.Focus()
                Return False
            End If

            If Valida_CPF(txtCPF.Text) = False Then
                mensagem("Atenção!", "CPF inválido.")
                txtCPF.Focus()
                Return False
            End If

        Else

            txtCNPJ.Text = Trim(txtCNPJ.Text)
            If txtCNPJ.Text = "" Then
                mensagem("Atenção!", "Informe o CNPJ do cliente.")
                txtCNPJ.Focus()
                Return False
            End If

            If Valida_CNPJ(txtCNPJ.Text) = False Then
                mensagem("Atenção!", "CNPJ inválido.")
                txtCNPJ.Focus()
                Return False
            End If

        End If


        Return True

    End Function

    ''' <summary>
    ''' Builds a list of table requests and sends it in one server call, so dsClientes is replaced
    ''' as a whole. After checks for failure and the LGPD flag, it shows cashback, filters the store
    ''' configuration, binds the combos and locks the document inputs.
    ''' </summary>
    Public Function carregar_tabelas_cliente() As Boolean
        'variaveis
        Dim tbpedido As New dsApoio.TabelasSelectDataTable

        'inserir tabelas para carregar
        inserir_pedido_select(tbpedido, "clientes_grupo1", "clientes_grupo1", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbpedido, "clientes_grupo2", "clientes_grupo2", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbpedido, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "a_ecivil", "a_ecivil", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "a_estado", "a_estado", "sigla", "", 0, "", 0, "sigla", "", "")
        inserir_pedido_select(tbpedido, "clientes_configura", "clientes_configura", "*", "", 0, "", 0, "codigo", "", "")
        ' The clientes table is filtered by code for an existing customer, or else by the CPF or
        ' CNPJ column using the text already trimmed by valida_enter_botao.
        If stCliente.codigo <> 0 Then
            inserir_pedido_select(tbpedido, "clientes", "clientes", "*", "codigo", stCliente.codigo, "", 0, "codigo", "", "")
        Else
            If optPessoa.EditValue = 1 Then
                inserir_pedido_select(tbpedido, "clientes", "clientes", "*", "", 0, "", 0, "codigo", "cpf", txtCPF.Text)
            Else
                inserir_pedido_select(tbpedido, "clientes", "clientes", "*", "", 0, "", 0, "codigo", "cnpj", txtCNPJ.Text)
            End If
        End If
        inserir_pedido_select(tbpedido, "cb_tipomensagem", "cb_tipomensagem", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "cb_parametros", "cb_parametros", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "parametros", "parametros", "BuscaClienteNome,sms_api", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "loja", "loja", "cod_wa", "codigo", stLoja.codigo, "", 0, "codigo", "", "")
        inserir_pedido_select(tbpedido, "cb_wa", "cb_wa", "*", "", 0, "", 0, "codigo", "", "")

        ' Clearing the tables first means that a failed call leaves zero tables, which is what the
        ' check after the call looks for.
        dsClientes.Tables.Clear()

        exibir_aguardando()

        'Chamada WEB Carrega PEDIDO
        If wc_tipoacesso = "D" Then
            Try
                'chama webservice local
                Me.dsClientes = WebServiceLocal.web_carrega_lista_tabelas_web(wn_wregcliente, tbpedido)
            Catch ex As Exception
                dsClientes.Tables.Clear()
            End Try
        Else
            Try
                'de mais, chama webservice
                Using ws As New webLordaNor.ServiceNVSoapClient
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    Me.dsClientes = ws.web_carrega_lista_tabelas_web(wn_wregcliente, tbpedido)
                End Using

            Catch ex As Exception
                dsClientes.Tables.Clear()
            End Try

        End If

        ' Zero tables means that either the call threw an exception or the server returned
        ' nothing.
        If dsClientes.Tables.Count = 0 Then
            fechar_aguardando()
            erro_comum("Não foi possível carregar tabelas do Servidor (Cliente).")
            Return False
        End If

        ' No row means a new customer and goes on to an empty form. A found row with exclusaoLGPD
        ' set to True is refused before any of its data is shown.
        If dsClientes.Tables("clientes").Rows.Count <> 0 Then
            If dsClientes.Tables("clientes").Rows(0).Item("exclusaoLGPD") = True Then
                fechar_aguardando()
                erro_comum("Cliente solicitou exclusão de acordo com a LGPD.")
                Return False
            End If
        End If

        'cashback
        exibir_cashbackcupom()

        'deixar apenas configuração da loja
        deixar_apenas_configuracao_wa_loja()

        fechar_aguardando()

        ' Binding happens only after cb_wa has been filtered and the load has succeeded, so the
        ' combos never point at tables from a failed call.
        AsexoBindingSource.DataSource = dsClientes.Tables("a_sexo")
        AecivilBindingSource.DataSource = dsClientes.Tables("a_ecivil")
        Clientesgrupo1BindingSource.DataSource = dsClientes.Tables("clientes_grupo1")
        Clientesgrupo2BindingSource.DataSource = dsClientes.Tables("clientes_grupo2")
        AestadoBindingSource.DataSource = dsClientes.Tables("a_estado")

        preparar_campos_cadastro()
        inicializar_campos()

        ' Locks the person type and document inputs while a customer is loaded.
        ' oculta_todos_frames undoes this.
        optPessoa.Enabled = False
        navBuscaNome.Visible = False
        txtCPF.ReadOnly = True
        txtCNPJ.Enabled = False
        txtCNPJ.ReadOnly = True
        cmdAvancar.Enabled = False

        txtNome.SelectionStart = 0
        txtNome.SelectionLength = 0

        Return True

    End Function

    ''' <summary>
    ''' Keeps only the cb_wa row whose codigo equals the store's cod_wa. For example, if cod_wa is 3
    ''' and the codes are 1, 2 and 3, only 3 is left. A null cod_wa, or any exception such as a
    ''' missing loja row, empties cb_wa.
    ''' </summary>
    Public Function deixar_apenas_configuracao_wa_loja() As Boolean

        Try
            'se a loja n tem nada selecionado
            If IsDBNull(dsClientes.Tables("loja").Rows(0).Item("cod_wa")) Then
                dsClientes.Tables("cb_wa").Rows.Clear()
            Else
                ' The loop runs backwards so that rows removed at once by Delete do not shift the
                ' indexes still to be visited.
                For i As Integer = dsClientes.Tables("cb_wa").Rows.Count - 1 To 0 Step -1
                    With dsClientes.Tables("cb_wa").Rows(i)
                        If .Item("codigo") <> dsClientes.Tables("loja").Rows(0).Item("cod_wa") Then .Delete()
                    End With
                Next
            End If

        Catch ex As Exception
            dsClientes.Tables("cb_wa").Rows.Clear()
        End Try


        ' AcceptChanges removes the rows marked by Delete for good, so the table's row count
        ' afterwards counts only the row that was kept.
        dsClientes.Tables("cb_wa").AcceptChanges()
        Return True

    End Function

    ''' <summary>
    ''' Reads BuscaClienteNome from parametros and diasvencidoreativa from cb_parametros. It returns
    ''' False if either table comes back empty, and Load then disposes the form.
    ''' </summary>
    Public Function carregar_parametros() As Boolean

        Dim tbparametro As New DataTable
        ' carregar parametros
        tbCBParametros.Rows.Clear()

        exibir_aguardando()
        'Chamada WEB Carrega PEDIDO
        If wc_tipoacesso = "D" Then
            Try
                'pegando tabelas do banco de dados
                tbparametro = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "BuscaClienteNome", "codigo", "")
                tbCBParametros = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "cb_parametros", "diasvencidoreativa", "codigo", "")

            Catch ex As Exception
                dsClientes.Tables.Clear()
            End Try
        Else
            Try
                'de mais, chama webservice
                Using ws As New webLordaNor.ServiceNVSoapClient
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    'pegando tabelas do banco de dados
                    tbparametro = ws.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "BuscaClienteNome", "codigo", "")
                    tbCBParametros = ws.web_carrega_cadastro_padrao_campos(wn_wregcliente, "cb_parametros", "diasvencidoreativa", "codigo", "")
                End Using

            Catch ex As Exception
                dsClientes.Tables.Clear()
            End Try

        End If

        fechar_aguardando()

        If tb_Vazia(tbparametro) Or tb_Vazia(tbCBParametros) Then
            erro_comum("Não foi possível carregar tabelas do Servidor (Parametros).")
            Return False
        End If

        ' Only the value "N" hides the search by name. Any other value shows it.
        If tbparametro.Rows(0).Item("BuscaClienteNome") = "N" Then
            navBuscaNome.Visible = False
        Else
            navBuscaNome.Visible = True
        End If

        Return True

    End Function


    ''' <summary>
    ''' Adds up vlemissao for each cod_tipo: 1 is cashback, 2 is discount coupon and 3 is coupon in
    ''' reais. Other types are ignored. For example, type-1 rows of 10.00 and 5.50 with a type-3 row
    ''' of 20 give a 15.50 cashback button and a coupon button. Each button appears only when its
    ''' total is nonzero.
    ''' </summary>
    Public Function exibir_cashbackcupom() As Boolean

        Dim wn_cashback As Single = 0
        Dim wn_cupomdesconto As Single = 0
        Dim wn_cupomreais As Single = 0
        Dim wn_valorminimo As Single = 0

        cmdCashback.Visible = False
        cmdCupomDesconto.Visible = False
        cmdCupomReais.Visible = False
        navCashVencidos.Visible = False


        ' Shows the expired cashback option whenever the reactivation days parameter is nonzero.
        If tbCBParametros.Rows(0).Item("diasvencidoreativa") <> 0 Then
            navCashVencidos.Visible = True
        End If

        'chama função para buscar se o cliente tem cashback
        If dsClientes.Tables("clientes").Rows.Count <> 0 Then

            If carregar_cashback(dsClientes.Tables("clientes").Rows(0).Item("codigo")) Then

                If tbCashback.Rows.Count <> 0 Then

                    'somando
                    For i As Integer = 0 To tbCashback.Rows.Count - 1
                        With tbCashback.Rows(i)
                            Select Case .Item("cod_tipo")
                                Case 1
                                    wn_cashback = wn_cashback + .Item("vlemissao")
                                Case 2
                                    wn_cupomdesconto = wn_cupomdesconto + .Item("vlemissao")
                                Case 3
                                    wn_cupomreais = wn_cupomreais + .Item("vlemissao")
                            End Select
                        End With
                    Next

                    If wn_cashback <> 0 Then

                        ' The minimum purchase percentage is read from the first cashback row
                        ' only. At 100 only the balance is shown. At 50, for example, 15.50 of
                        ' cashback gives a minimum purchase of 31.
                        If tbCashback.Rows(0).Item("percentualmincabec") = 100 Then
                            cmdCashback.Text = "Cashback" & Chr(13) & Chr(10) & "R$ " & Format(wn_cashback, "n2")
                        Else
                            wn_valorminimo = retorna_valor_minimo_compra_cashback(tbCashback.Rows(0).Item("percentualmincabec"), wn_cashback)
                            cmdCashback.Text = "Cashback de" & Chr(13) & Chr(10) & " R$ " & Format(wn_cashback, "n2") & Chr(13) & Chr(10) & "Compra Mínima" & Chr(13) & Chr(10) & "R$ " & Format(wn_valorminimo, "n2")
                        End If
                        cmdCashback.Visible = True
                    End If

                    If wn_cupomdesconto <> 0 Then
                        cmdCupomDesconto.Text = "Cupom de Desconto"
                        cmdCupomDesconto.Visible = True
                    End If

                    If wn_cupomreais <> 0 Then
                        cmdCupomReais.Text = "Cupom R$"
                        cmdCupomReais.Visible = True
                    End If

                End If
            End If
        End If

        Return True

    End Function

    Public Function retorna_valor_minimo_compra_cashback(wn_percentualmin As Single, wn_valorcashback As Single) As Single

        ' Works in Single, so the amounts carry single precision.
        Dim wn_calculo As Single

        ' Rounds the minimum up to the next whole amount with Math.Ceiling. For example, 12.30
        ' cashback at 25% gives 49.2, then 50. An exact 50.0 or 75.0 stays as it is. A percentage
        ' of 0 gives infinity in Single arithmetic instead of raising an exception.
        wn_calculo = (wn_valorcashback * 100) / wn_percentualmin

        ' Rounding to two places before Ceiling stops a tiny Single error, such as 50.000004, from
        ' being pushed up to 51.
        wn_calculo = Math.Round(wn_calculo, 2)
        wn_calculo = Math.Ceiling(wn_calculo)

        Return wn_calculo

    End Function


    ''' <summary>
    ''' Stores the type code in the shared wn_tipocashcupom before opening the dialog. The codes 1,
    ''' 2 and 3 match the cod_tipo values added up in exibir_cashbackcupom.
    ''' </summary>
    Private Sub cmdCashback_Click(sender As Object, e As EventArgs) Handles cmdCashback.Click
        wn_tipocashcupom = 1
        frmCB_Exibir.ShowDialog()
    End Sub

    Private Sub cmdCupomDesconto_Click(sender As Object, e As EventArgs) Handles cmdCupomDesconto.Click
        wn_tipocashcupom = 2
        frmCB_Exibir.ShowDialog()
    End Sub

    Private Sub cmdCupomReais_Click(sender As Object, e As EventArgs) Handles cmdCupomReais.Click
        wn_tipocashcupom = 3
        frmCB_Exibir.ShowDialog()
    End Sub

    ''' <summary>
    ''' Replaces tbCashback with the server's list for the given customer, and returns whether
    ''' tb_Vazia reports it as empty.
    ''' </summary>
    Public Function carregar_cashback(wn_codcliente As Integer) As Boolean

        ' When the call fails, tbCashback keeps its old object, with its rows cleared here and its
        ' columns cleared in the catch blocks below.
        tbCashback.Rows.Clear()

        'chama rota da API para buscar os cashbacks

        'chamar webservice local
        If wc_tipoacesso = "D" Then
            Try
                tbCashback = WebServiceLocal.buscar_cashback_cliente(wn_wregcliente, wn_codcliente)
            Catch ex As Exception
                tbCashback.Columns.Clear()
            End Try
        Else
            Try
                'chamar webservice
                Using ws As New webLordaNor.ServiceNVSoapClient

                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbCashback = ws.buscar_cashback_cliente(wn_wregcliente, wn_codcliente)
                End Using
            Catch ex As Exception
                tbCashback.Columns.Clear()
            End Try
        End If


        If tb_Vazia(tbCashback) Then
            Return False
        Else
            Return True
        End If

    End Function

End Class
End Namespace
