' Collects a customer's CPF or CNPJ and address, builds an NF-e draft in dsNota and sends it with
' the customer data to the server, in one of two modes chosen by stNFE.tiponfe. Mode 1 turns the
' exchange items of the sale-closing form into an entry note, and mode 2 builds a note from a
' stored sale. Load fetches dsNota and checks that the needed CFOP codes exist; a valid document
' then loads the customer into dsClientes and the address fields. Confirming validates, cuts
' nfe_cfop down to one code, fills header, item and reference rows, computes taxes and totals,
' calls frmNFE_Cliente, then flags the local order or sale through cnLoja. Each server call goes
' to WebServiceLocal or to a SOAP client at wc_cnWeb, chosen by wc_tipoacesso, and results return
' to the caller through stNFE and stCliente.
Imports System.ServiceModel
Imports System.Data.SqlClient
Namespace DalreNix
Public Class frmEmitirNFE
#Region "VariaveisClasse"
    ''' <summary>
    ''' Holds the tables returned for the customer search: a_estado, clientes_configura and
    ''' clientes. The whole DataSet is replaced by the server reply on each load, so references to
    ''' its old tables go stale.
    ''' </summary>
    Public dsClientes As New DataSet
    ''' <summary>
    ''' Customer code handed back in stCliente.codigo on confirm. It starts from stCliente.codigo,
    ''' is overwritten from the loaded clientes row, and for a new customer is taken from the server
    ''' reply in gravar_cliente_nota.
    ''' </summary>
    Private wn_codigocliente As Integer
    ''' <summary>
    ''' Server data for the note, filled by verificar_cfop_cadastrada. Later steps read loja,
    ''' nfe_cfop and nfe_estados, fill nfe_cabec, nfe_itens and nfe_ref, and send the whole set to
    ''' frmNFE_Cliente.
    ''' </summary>
    Private dsNota As New DataSet
    ''' <summary>
    ''' Sale header and sale items used only in mode 2. carregar_venda_itens refills both on every
    ''' attempt.
    ''' </summary>
    Private tbVendaCabec As New DataTable
    Private tbVendaItem As New DataTable
    ''' <summary>
    ''' Full nfe_cfop list as loaded from the server, kept by apagar_cfop_naousada.
    ''' </summary>
    Private tbCfopCompleta As DataTable
#End Region

#Region "ConfiguraulrioTela"
    ''' <summary>
    ''' The Win32 class style that disables the window's Close command. The form can then be left
    ''' only through its own exit buttons, which set stNFE.confirma as needed.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Starts from the base parameters so all other styles are kept, and only ORs in the
            ' no-close bit.
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
#End Region

    Private Sub frmEmitirNFE_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtCPF.Focus()
    End Sub

    ''' <summary>
    ''' Titles the form by mode, checks the CFOP data and lays out the document field for
    ''' stCliente.codpessoa. When stCliente.codigo is already set, it loads that customer at once
    ''' instead of waiting for a typed document. Any failure disposes the form during Load, and the
    ''' caller then sees stNFE.confirma unchanged.
    ''' </summary>
    Private Sub frmEmitirNFE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim wl_resposta As Boolean = True
        ' Values other than 1 and 2 keep the designer caption.
        Select Case stNFE.tiponfe
            Case 1 'Registrar cupom trocado como nota de entrada
                Me.Text = "Dados do Cliente para Troca"
            Case 2 'Gerar nota propria
                Me.Text = "Emissão de NF-e"
        End Select

        ' Must run before anything that reads dsNota, because it is what loads dsNota from the
        ' server.
        If verificar_cfop_cadastrada() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' Confirm stays disabled until chkConfirma is ticked, and chkConfirma_CheckedChanged keeps
        ' the two in step.
        cmdConfirma.Enabled = False
        chkConfirma.Checked = False
        fraTopo.Enabled = True
        fraDados.Visible = False
        lblIBGE.Text = ""

        ' A codpessoa of 1 means CPF, and any other value is handled as CNPJ. The frame width of
        ' 171 or 212 fits the visible field.
        optPessoa.EditValue = stCliente.codpessoa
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
        chkConfirma.Text = stNFE.textocheck
        carrega_combo_tipo_logradouro(cmbTipoLogradouro)

        wn_codigocliente = stCliente.codigo
        ' Zero means no preselected customer: the user types the document and presses Enter or
        ' Avançar, which runs the same load.
        If stCliente.codigo <> 0 Then
            If carregar_tabelas_cliente() = False Then
                Me.Dispose()
                Exit Sub
            Else
                ' With a code filter, an empty clientes table means the code was not found. That
                ' is fatal here, whereas for a typed document it means a new customer.
                If dsClientes.Tables("clientes").Rows.Count = 0 Then
                    mensagem("Atenção!", "Erro ao carregar cadastro de cliente.")
                    Me.Dispose()
                    Exit Sub
                Else
                    ' carregar_tabelas_cliente has already filled name and address through
                    ' inicializar_campos. Only the document box, which the search did not use, is
                    ' copied from the record.
                    With dsClientes.Tables("clientes").Rows(0)
                        If optPessoa.EditValue = 1 Then
                            txtCPF.Text = .Item("cpf")
                            txtCPF.Visible = True
                        Else
                            txtCNPJ.Text = .Item("cnpj")
                            txtCNPJ.Visible = True
                        End If
                    End With
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switching the person type clears the newly shown document box, so a CPF never carries over
    ''' into the CNPJ field.
    ''' </summary>
    Private Sub optPessoa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPessoa.SelectedIndexChanged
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
    ''' Replaces dsNota with the server's emission data, then requires the CFOP codes the chosen
    ''' mode will use. Returns False after a message when the load returns no tables, a code is
    ''' missing, or anything throws. On an exception before assignment, dsNota is left with no
    ''' tables because of the Clear.
    ''' </summary>
    Function verificar_cfop_cadastrada() As Boolean
        dsNota.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsNota = WebServiceLocal.frmCarregarEmissaoNFE(wn_wregcliente, stLoja.codigo)
            Else
                ' The client's configured endpoint is replaced by wc_cnWeb. Abort in Finally tears
                ' the channel down on both success and failure.
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    dsNota = ws.frmCarregarEmissaoNFE(wn_wregcliente, stLoja.codigo)
                Finally
                    ws.Abort()
                End Try
            End If
            fechar_aguardando()
            ' An empty DataSet is the server's failure signal, since the call itself returned
            ' normally.
            If dsNota.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Select Case stNFE.tiponfe
                Case 1 'LOJA-> Reg Normal / PADRÃO-> Reg normal
                    ' Mode 1 needs both codes up front because cmdConfirma_Click picks 1202 or
                    ' 2202 only later, from the chosen state.
                    If verificar_cfop_existe(1202) = False Then
                        mensagem("Atenção!", "Para realizar essa operação a CFOP 1202 deve ser cadastrada no sistema da Retaguarda.")
                        Return False
                    End If
                    If verificar_cfop_existe(2202) = False Then
                        mensagem("Atenção!", "Para realizar essa operação a CFOP 2202 deve ser cadastrada no sistema da Retaguarda.")
                        Return False
                    End If
                Case 2 ' PADRÃO-> Reg.Normal
                    If verificar_cfop_existe(5929) = False Then
                        mensagem("Atenção!", "Para realizar essa operação a CFOP 5929 deve ser cadastrada no sistema da Retaguarda.")
                        Return False
                    End If
            End Select

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Linear scan of nfe_cfop comparing each codigo to the number. For example, rows 1202 and 5929
    ''' with wn_cfop 5929 return True at the second row, while an empty table gives False.
    ''' </summary>
    Function verificar_cfop_existe(wn_cfop As Integer) As Boolean
        verificar_cfop_existe = False

        Dim x As Integer
        For x = 0 To dsNota.Tables("nfe_cfop").Rows.Count - 1
            With dsNota.Tables("nfe_cfop").Rows(x)
                If .Item("codigo") = wn_cfop Then
                    Return True
                End If
            End With
        Next
    End Function

    ''' <summary>
    ''' Sends three select requests in one call, for states, client settings and clients. Clients
    ''' are filtered by stCliente.codigo when it is set, otherwise by the typed CPF or CNPJ.
    ''' Transport errors are swallowed and surface through the Tables.Count check. On success it
    ''' binds the state list, shows and fills the data panel, and locks the top frame.
    ''' </summary>
    Function carregar_tabelas_cliente() As Boolean
        Dim ta As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(ta, "a_estado", "a_estado", "sigla", "", 0, "", 0, "sigla", "", "")
        inserir_pedido_select(ta, "clientes_configura", "clientes_configura", "*", "", 0, "", 0, "codigo", "", "")

        If stCliente.codigo <> 0 Then 'Opcao F5 to F2
            inserir_pedido_select(ta, "clientes", "clientes", "*", "codigo", stCliente.codigo, "", 0, "codigo", "", "")
        Else
            ' The typed document is used as it stands, so callers run valida_enter_botao first;
            ' that trims it and checks its digits.
            If optPessoa.EditValue = 1 Then 'CPF
                inserir_pedido_select(ta, "clientes", "clientes", "*", "", 0, "", 0, "codigo", "cpf", txtCPF.Text)
            Else 'CNPJ
                inserir_pedido_select(ta, "clientes", "clientes", "*", "", 0, "", 0, "codigo", "cnpj", txtCNPJ.Text)
            End If
        End If

        ' Cleared so that a failed call leaves a DataSet with zero tables, which the check below
        ' reports.
        dsClientes.Tables.Clear()

        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                dsClientes = WebServiceLocal.web_carrega_lista_tabelas_web(wn_wregcliente, ta)
            Catch ex As Exception
                ' The exception is dropped, and the single "could not load" message below covers
                ' it.
                dsClientes.Tables.Clear()
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    dsClientes = ws.web_carrega_lista_tabelas_web(wn_wregcliente, ta)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                dsClientes.Tables.Clear()
            End Try
        End If

        If dsClientes.Tables.Count = 0 Then
            fechar_aguardando()
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If

        ' Zero rows means a new customer; that is allowed, and inicializar_campos then blanks the
        ' fields.
        If dsClientes.Tables("clientes").Rows.Count <> 0 Then 'Opcao F5 to F2
            ' A customer flagged for LGPD deletion stops the flow. On the Enter/Avançar path the
            ' form stays open with the top frame still enabled, so another document can be tried.
            If dsClientes.Tables("clientes").Rows(0).Item("exclusaoLGPD") = True Then
                fechar_aguardando()
                erro_comum("Cliente solicitou exclusão de acordo com a LGPD.")
                Return False
            End If
        End If

        fechar_aguardando()
        AestadoBindingSource.DataSource = dsClientes.Tables("a_estado")
        fraDados.Visible = True
        inicializar_campos()
        ' After this the person type and document can no longer be edited, so the document sent
        ' later matches the customer that was loaded.
        fraTopo.Enabled = False


        txtNome.SelectionStart = 0
        txtNome.SelectionLength = 0
        txtNome.Focus()

        Return True
    End Function

    ''' <summary>
    ''' Fills a fixed list of street-type abbreviations. cmdCEP_Click and inicializar_campos still
    ''' write free text into the combo, so values outside this list can appear.
    ''' </summary>
    Function carrega_combo_tipo_logradouro(ByVal cbmtl As DevExpress.XtraEditors.ComboBoxEdit) As Boolean
        With cbmtl.Properties.Items
            .Clear()
            .Add("RUA")
            .Add("AV")
            .Add("EST")
            .Add("TV")
            .Add("AL")
            .Add("PÇA")
            .Add("PQ")
            .Add("QUADRA")
        End With
        Return True
    End Function

    ''' <summary>
    ''' Enter runs the same validate-then-load as cmdAvancar. The load result is ignored because
    ''' every failure path has already shown its own message.
    ''' </summary>
    Private Sub txtCPF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCPF.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If valida_enter_botao() Then
                carregar_tabelas_cliente()
            End If
        End If
    End Sub

    Private Sub txtCNPJ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCNPJ.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If valida_enter_botao() Then
                carregar_tabelas_cliente()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Trims the visible box in place, so the value later searched for and sent has no outer
    ''' spaces. It then rejects an empty value and one that fails Valida_CPF or Valida_CNPJ,
    ''' focusing the box and returning False.
    ''' </summary>
    Function valida_enter_botao() As Boolean
        If optPessoa.EditValue = 1 Then 'CPF
            txtCPF.Text = Trim(txtCPF.Text)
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
        Else 'CNPJ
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
    ''' Relabels the name field and shows the IE field only for CNPJ. It then either blanks every
    ''' field, with the state defaulting to SP, or copies the clientes row. The IE is blank even for
    ''' a known customer, so consistencia_campos makes the user type it for every CNPJ.
    ''' </summary>
    Function inicializar_campos() As Boolean
        fraDados.Visible = True
        If optPessoa.EditValue = 1 Then 'CPF
            fraNome.Text = "Nome"
            fraIE.Visible = False
        Else
            fraNome.Text = "Razão Social"
            fraIE.Visible = True
        End If

        If dsClientes.Tables("clientes").Rows.Count = 0 Then
            txtNome.Text = ""
            txtIE.Text = ""
            txtCEP.Text = ""
            cmbTipoLogradouro.Text = ""
            txtLogradouro.Text = ""
            txtNumero.Text = ""
            txtComplemento.Text = ""
            txtBairro.Text = ""
            txtCidade.Text = ""
            cmbEstado.EditValue = "SP"
        Else
            With dsClientes.Tables("clientes").Rows(0)
                ' Taken from the record so that confirm reports the existing customer's code.
                wn_codigocliente = .Item("codigo")
                txtNome.Text = .Item("nome")
                txtIE.Text = ""
                txtCEP.Text = .Item("cep")
                cmbTipoLogradouro.Text = .Item("tipologradouro")
                txtLogradouro.Text = .Item("logradouro")
                txtNumero.Text = .Item("numero")
                txtComplemento.Text = .Item("complemento")
                txtBairro.Text = .Item("bairro")
                txtCidade.Text = .Item("cidade")
                cmbEstado.EditValue = .Item("estado")

                ' The IBGE code is fetched only when the record has a CEP and none is shown yet. A
                ' record without CEP leaves it empty, and confirm then stays blocked until
                ' cmdCEP_Click finds it.
                If Trim(.Item("cep")) <> "" Then 'Carregar IBGE
                    If lblIBGE.Text = "" Then
                        carregar_IBGE()
                    End If
                End If
            End With
        End If
        Return True
    End Function

    ''' <summary>
    ''' Looks up the CEP through popular_tabela_cep into DsClientes1.completa_cep and shows the
    ''' first row's ibge code. A short CEP, no match or any exception all leave lblIBGE empty, and
    ''' that is what consistencia_campos checks.
    ''' </summary>
    Function carregar_IBGE() As Boolean
        lblIBGE.Text = ""
        Try
            ' Length counts every character after Trim, so "12345-678" (9) passes and "1234567"
            ' (7) returns False.
            If Len(Trim(txtCEP.Text)) < 8 Then Return False

            DsClientes1.completa_cep.Rows.Clear()
            popular_tabela_cep(txtCEP.Text, 1, DsClientes1.completa_cep)
            If DsClientes1.completa_cep.Count = 0 Then
                Return False
            End If

            With DsClientes1.completa_cep.Rows(0)
                lblIBGE.Text = .Item("ibge")
            End With
        Catch ex As Exception

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Explicit CEP lookup that overwrites street type, street, district, city, state and IBGE code
    ''' from the first match. The number is not touched, so focus moves there.
    ''' </summary>
    Private Sub cmdCEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCEP.Click
        If Len(Trim(txtCEP.Text)) < 8 Then
            mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            txtCEP.Focus()
            Exit Sub
        End If

        DsClientes1.completa_cep.Rows.Clear()
        popular_tabela_cep(txtCEP.Text, 1, DsClientes1.completa_cep)
        If DsClientes1.completa_cep.Count = 0 Then
            mensagem("Atenção", "CEP não encontrado.")
            txtCEP.Focus()
        Else
            With DsClientes1.completa_cep.Rows(0)
                ' Each value is cut to its leading characters and upper-cased: 10 for the street
                ' type, 60 for the street, 40 for district and city; shorter values pass
                ' unchanged.
                cmbTipoLogradouro.Text = UCase(Mid(.Item("tipologradouro"), 1, 10))
                txtLogradouro.Text = UCase(Mid(.Item("logradouro"), 1, 60))
                txtBairro.Text = UCase(Mid(.Item("bairro"), 1, 40))
                txtCidade.Text = UCase(Mid(.Item("cidade"), 1, 40))
                cmbEstado.EditValue = .Item("estado")
                lblIBGE.Text = .Item("ibge")
            End With
            txtNumero.Focus()
        End If
    End Sub

#Region "Botões"
    ''' <summary>
    ''' Same path as pressing Enter in the document box.
    ''' </summary>
    Private Sub cmdAvancar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvancar.Click
        If valida_enter_botao() Then
            carregar_tabelas_cliente()
        End If
    End Sub

    ''' <summary>
    ''' Asks with a mode-specific text. Yes marks stNFE.confirma False so the caller knows nothing
    ''' was registered, then disposes the form.
    ''' </summary>
    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        Dim wc_msg As String = ""
        Select Case stNFE.tiponfe
            Case 1 'Registrar cupom trocado como nota de entrada
                wc_msg = "Deseja sair sem registrar as entradas ?"
            Case 2 'Gerar nota propria
                wc_msg = "Deseja sair sem emitir a NF-e ?"
        End Select

        If confirma("Sair", wc_msg) Then
            stNFE.confirma = False
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Runs the confirm chain in a fixed order: validate, ask, reduce nfe_cfop to one code, build
    ''' and send the note, flag the local record, then publish the result. Any step returning False
    ''' exits with the form still open for another attempt.
    ''' </summary>
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If consistencia_campos() = False Then
            Exit Sub
        End If
        Select Case stNFE.tiponfe
            Case 1 'Registrar cupom trocado como nota de entrada
                If confirma("Registrar", "Confirma o registro das entradas de troca ?") = False Then
                    Exit Sub
                End If
            Case 2 'Gerar nota propria
                If confirma("Emitir", "Confirma emissão da NF-e ?") = False Then
                    Exit Sub
                End If
        End Select

        'Selecionar Codigo CFOP selecionar, apagar qualquer outra
        Select Case stNFE.tiponfe
            Case 1 'Registrar cupom trocado como nota de entrada
                ' The kept CFOP depends on the chosen state: SP keeps 1202 and any other state
                ' keeps 2202. verificar_cfop_cadastrada ensured both exist.
                If cmbEstado.EditValue = "SP" Then
                    apagar_cfop_naousada(1202)
                Else
                    apagar_cfop_naousada(2202)
                End If
            Case 2 'Gerar nota propria
                apagar_cfop_naousada(5929)
        End Select


        'gravar CPF/CNPJ com nome/razao e endereco do cliente
        If gravar_cliente_nota() = False Then
            ' gravar_cliente_nota has cleared the note tables on its own failures, so the next
            ' click rebuilds them from scratch.
            Exit Sub
        End If

        Select Case stNFE.tiponfe
            Case 1 'Registrar cupom trocado como nota de entrada
                ' Needs stNFE.codigonfegerada, which gravar_cliente_nota has just set from the
                ' server reply, so the two calls cannot be swapped.
                If atualizar_pedido_nfe_emitida(stNFE.origem, stNFE.codigonfegerada) = False Then
                    Exit Sub
                End If
            Case 2 'Gerar nota propria
                If atualizar_venda_nfe_emitida(stNFE.origem) = False Then
                    Exit Sub
                End If
        End Select

        ' Publishes the confirmed person type, document, name and code to the caller through
        ' stCliente.
        stCliente.codpessoa = optPessoa.EditValue
        If optPessoa.EditValue = 1 Then
            stCliente.cpf = txtCPF.Text
            stCliente.cnpj = ""
        Else
            stCliente.cpf = ""
            stCliente.cnpj = txtCNPJ.Text
        End If
        stCliente.nome = txtNome.Text
        stCliente.codigo = wn_codigocliente
        stCliente.confirma = True
        stNFE.confirma = True
        ' The note is only recorded on the server as pending; the message tells the user where to
        ' complete the emission.
        mensagem("Atenção!", "Entre no sistema da Retaguarda e faça emissão da NF-e - Aba 'Notas Fiscais', opção 'NF-e  Pendente'.")
        Me.Dispose()
    End Sub
#End Region

#Region "Emitir"
    ''' <summary>
    ''' Leaves nfe_cfop with just the rows whose codigo equals wn_cfop.
    ''' preencher_dados_basicos_auto, calcular_impostos_auto and devolve_aliquota_icms all read the
    ''' CFOP from Rows(0). For example, rows 1202, 2202 and 5929 with wn_cfop 2202 leave a single
    ''' row 2202 at index 0.
    ''' </summary>
    Function apagar_cfop_naousada(wn_cfop As Integer) As Boolean
        Dim x As Integer
        ' The full list is kept on the first call and put back on each later call, so a new
        ' attempt can choose any loaded CFOP.
        If tbCfopCompleta Is Nothing Then
            tbCfopCompleta = dsNota.Tables("nfe_cfop").Copy()
        Else
            ' Rows are emptied and refilled from the saved copy, so a second confirm with a
            ' different state starts from the full list.
            dsNota.Tables("nfe_cfop").Rows.Clear()
            dsNota.Tables("nfe_cfop").Merge(tbCfopCompleta)
        End If
        ' Walks backwards so that deleting a row never shifts the index of a row still to be
        ' visited.
        For x = dsNota.Tables("nfe_cfop").Rows.Count - 1 To 0 Step -1
            With dsNota.Tables("nfe_cfop").Rows(x)
                If .Item("codigo") <> wn_cfop Then
                    .Delete()
                End If
            End With
        Next
        ' Commits the deletions so the removed rows really leave the collection. Rows(0) is then
        ' the kept CFOP instead of a deleted row whose fields cannot be read.
        dsNota.Tables("nfe_cfop").AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Trims every editable field in place and then checks the required ones in screen order. The
    ''' first empty one shows a message, gets focus and returns False. Street type and complement
    ''' are optional, IE is required only for CNPJ, and the IBGE code must have been found.
    ''' </summary>
    Function consistencia_campos() As Boolean
        txtNome.Text = Trim(txtNome.Text)
        txtIE.Text = Trim(txtIE.Text)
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

        If optPessoa.EditValue = 2 Then 'CNPJ
            If txtIE.Text = "" Then
                mensagem("Atenção!", "Informe a Inscrição Estadual." & vbCrLf & "Para Isentos escreva ISENTO." & vbCrLf & "Para Não Contribuinte escreva NC.")
                txtIE.Focus()
                Return False
            End If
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
        If lblIBGE.Text = "" Then
            mensagem("Atenção!", "Código da Cidade IBGE não encontrado. Verifique se o CEP está correto.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds a one-row cliente table from the form, fills and prices the note in dsNota, and sends
    ''' both to frmNFE_Cliente. The reply's first row carries vf, mensagem, codigonota and codigo.
    ''' On success stNFE.codigonfegerada is set, and for a new customer so is wn_codigocliente.
    ''' </summary>
    Function gravar_cliente_nota() As Boolean
        Dim wl_resposta As Boolean = True
        Dim td As New DataTable("cliente")
        Try
            With td
                .Columns.Add("codigo", GetType(Integer))
                .Columns.Add("nome", GetType(String))
                .Columns.Add("codpessoa", GetType(Integer))
                .Columns.Add("cpf", GetType(String))
                .Columns.Add("cnpj", GetType(String))
                .Columns.Add("cep", GetType(String))
                .Columns.Add("tipologradouro", GetType(String))
                .Columns.Add("logradouro", GetType(String))
                .Columns.Add("numero", GetType(String))
                .Columns.Add("complemento", GetType(String))
                .Columns.Add("bairro", GetType(String))
                .Columns.Add("cidade", GetType(String))
                .Columns.Add("estado", GetType(String))

                .Rows.Add()
                With .Rows(0)
                    If dsClientes.Tables("clientes").Rows.Count = 0 Then
                        ' Code 0 tells the server the customer is new; the code it creates is read
                        ' back from the reply below.
                        .Item("codigo") = 0
                    Else
                        .Item("codigo") = dsClientes.Tables("clientes").Rows(0).Item("codigo")
                    End If
                    .Item("nome") = txtNome.Text
                    .Item("codpessoa") = optPessoa.EditValue
                    If optPessoa.EditValue = 1 Then 'CPF
                        .Item("cpf") = txtCPF.Text
                        .Item("cnpj") = ""
                    Else
                        .Item("cpf") = ""
                        .Item("cnpj") = txtCNPJ.Text
                    End If
                    .Item("cep") = txtCEP.Text
                    .Item("tipologradouro") = cmbTipoLogradouro.Text
                    .Item("logradouro") = txtLogradouro.Text
                    .Item("numero") = txtNumero.Text
                    .Item("complemento") = txtComplemento.Text
                    .Item("bairro") = txtBairro.Text
                    .Item("cidade") = txtCidade.Text
                    .Item("estado") = cmbEstado.EditValue
                End With
            End With
        Catch ex As Exception
            ' Err.Description carries the same text as ex.Message here.
            erro_comum(Err.Description)
            wl_resposta = False
        End Try

        ' Filling runs before pricing because calcular_impostos_auto reads the item rows and the
        ' header row that preencher_dados_basicos_auto creates.
        If wl_resposta Then
            If preencher_dados_basicos_auto(dsNota) = False Then
                erro_comum("Não foi possível preencher os dados básicos da NFe.")
                wl_resposta = False
            End If
        End If
        If wl_resposta Then
            If calcular_impostos_auto(dsNota) = False Then
                erro_comum("Erro no cálculo de impostos da NFe.")
                wl_resposta = False
            End If
        End If

        ' The header, item and reference tables are emptied so that a retry starts from empty tables.
        ' preencher_dados_basicos_auto calls Rows.Add and then writes to Rows(0), so a leftover
        ' header row would be filled instead of the new one.
        If wl_resposta = False Then
            dsNota.Tables("nfe_cabec").Rows.Clear()
            dsNota.Tables("nfe_itens").Rows.Clear()
            dsNota.Tables("nfe_ref").Rows.Clear()
            Return False
        End If

        ' Separates a transport failure, with no reply, from a server rejection, which is read
        ' from td_retorno.
        Dim wl_conectou As Boolean = True
        Dim td_retorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    ' The Finally closes the wait indicator whether the call succeeds or throws.
                    td_retorno = WebServiceLocal.frmNFE_Cliente(wn_wregcliente, stLoja.codigo, stUsuario.codigo, td, dsNota)
                Catch ex As Exception
                    wl_conectou = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim ws As New webLordaNor.ServiceNVSoapClient
                    Try
                        ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                        td_retorno = ws.frmNFE_Cliente(wn_wregcliente, stLoja.codigo, stUsuario.codigo, td, dsNota)
                    Finally
                        ws.Abort()
                    End Try
                Catch ex As Exception
                    wl_conectou = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_conectou = False Then
            dsNota.Tables("nfe_cabec").Rows.Clear()
            dsNota.Tables("nfe_itens").Rows.Clear()
            dsNota.Tables("nfe_ref").Rows.Clear()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' vf False means the server refused; its mensagem is shown and the note tables are emptied
        ' for a clean retry.
        If td_retorno.Rows(0).Item("vf") = False Then
            dsNota.Tables("nfe_cabec").Rows.Clear()
            dsNota.Tables("nfe_itens").Rows.Clear()
            dsNota.Tables("nfe_ref").Rows.Clear()
            erro_comum(td_retorno.Rows(0).Item("mensagem"))
            Return False
        Else
            ' Stored for atualizar_pedido_nfe_emitida, which cmdConfirma_Click calls next in mode
            ' 1.
            stNFE.codigonfegerada = td_retorno.Rows(0).Item("codigonota")
            If dsClientes.Tables("clientes").Rows.Count = 0 Then
                wn_codigocliente = td_retorno.Rows(0).Item("codigo")
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' The parameter shadows the field, but the caller passes the field itself, so both name the
    ''' same DataSet. Adds one header row from loja, the single remaining CFOP row and the form
    ''' fields, with fixed values for volumes, weights and freight. It then adds the item rows for
    ''' the mode and one reference row. Any exception returns False without a message, and the
    ''' caller shows a generic one.
    ''' </summary>
    Function preencher_dados_basicos_auto(ByVal dsNota As DataSet) As Boolean
        Try
            dsNota.Tables("nfe_cabec").Rows.Add()
            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("cod_emissor") = stLoja.codigo
                .Item("serie") = dsNota.Tables("loja").Rows(0).Item("serie")
                .Item("nota") = 0 'Lancado manualmente após emissao
                .Item("dtemissao") = Today
                .Item("cod_transportadora") = DBNull.Value
                .Item("cod_cfop") = dsNota.Tables("nfe_cfop").Rows(0).Item("codigo")
                .Item("cod_frete") = 9 'Sem Frete
                .Item("cod_status") = 2 'Aguarda
                .Item("transp_indefinido") = True
                .Item("natop") = dsNota.Tables("nfe_cfop").Rows(0).Item("natureza")

                ' Text fields go through wcp before entering the note, while CEP, documents and
                ' IBGE code are copied as typed.
                .Item("d_razaonfe") = wcp(txtNome.Text)
                If optPessoa.EditValue = 1 Then 'CPF
                    .Item("d_codpessoa") = 1
                    .Item("d_cpf") = txtCPF.Text
                    .Item("d_cnpj") = ""
                    .Item("d_ie") = ""
                Else
                    .Item("d_codpessoa") = 2
                    .Item("d_cpf") = ""
                    .Item("d_cnpj") = txtCNPJ.Text
                    .Item("d_ie") = txtIE.Text
                End If

                .Item("d_rg") = ""
                .Item("d_cep") = txtCEP.Text
                .Item("d_tipologradouro") = cmbTipoLogradouro.Text
                .Item("d_logradouro") = wcp(txtLogradouro.Text)
                .Item("d_numero") = wcp(txtNumero.Text)
                .Item("d_complemento") = wcp(txtComplemento.Text)
                .Item("d_bairro") = wcp(txtBairro.Text)
                .Item("d_cidade") = wcp(txtCidade.Text)
                .Item("d_estado") = cmbEstado.EditValue
                .Item("d_email") = ""
                .Item("d_cidadeibge") = lblIBGE.Text

                .Item("qtdvolumes") = 1
                .Item("tot_frete") = 0 'Não tem frete
                .Item("voutras") = 0
                .Item("especie") = "CAIXAS"
                .Item("pesol") = 1
                .Item("pesob") = 1

                ' Only mode 1 asks the server for the original coupon's details. Mode 2 gets its
                ' infCpl from atualizar_totais_notacuponada_criar_itens_troca.
                If stNFE.tiponfe = 1 Then
                    .Item("infCpl") = preencher_infCpl(stNFE.chaveacessotroca)
                End If
                ' Marks the header row unchanged; its values stay as written.
                .AcceptChanges()
            End With

            'Totais da nota / itens da nota troca
            Select Case stNFE.tiponfe
                Case 1 ' LOJA / PADRÃO
                    ' The tot_desconto, tot_produtos and tot_nota set by these item builders are
                    ' later overwritten by calcular_impostos_auto, while their infCpl is kept.
                    If atualizar_totais_nota_criar_itens_troca(stNFE.chaveacessotroca) = False Then
                        Return False
                    End If
                Case 2 ' PADRÃO / LOJA
                    If atualizar_totais_notacuponada_criar_itens_troca() = False Then
                        Return False
                    End If
            End Select

            ' The reference row needs the item step first in mode 2, because tbVendaCabec is
            ' loaded there.
            dsNota.Tables("nfe_ref").Rows.Add()
            With dsNota.Tables("nfe_ref").Rows(0)
                Select Case stNFE.tiponfe
                    Case 1 ' LOJA / PADRÃO
                        .Item("referencia") = stNFE.chaveacessotroca
                    Case 2 ' PADRÃO / LOJA
                        .Item("referencia") = tbVendaCabec.Rows(0).Item("sat_chaveacesso")
                End Select
            End With

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Asks the server for the coupon with this access key and builds a return note text from its
    ''' number, series, issue date and value, followed by the key. It returns an empty string when
    ''' no row comes back or any step throws. The date uses the short format and the value two
    ''' decimals with group separators, both following the current culture.
    ''' </summary>
    Function preencher_infCpl(ByVal wc_chaveacesso As String) As String
        preencher_infCpl = ""
        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")
        tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)

        tabelas_SELECT_inserirtabela(tb_tabelas, "repositoriosat", "repositoriosat", 0)
        tabelas_SELECT_inserircampos(tb_campos, "repositoriosat", "dtemissao")
        tabelas_SELECT_inserircampos(tb_campos, "repositoriosat", "valorcupomsat")
        tabelas_SELECT_inserircampos(tb_campos, "repositoriosat", "nfcenumero")
        tabelas_SELECT_inserircampos(tb_campos, "repositoriosat", "nfceserie")

        ' Filters repositoriosat on sat_chaveacesso equal to the given key.
        tabelas_SELECT_inserirwhere(tb_where, "repositoriosat", "sat_chaveacesso", "String", 0, Today, wc_chaveacesso, 0, False, "=")

        Dim t As New DataTable

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then ' DLL/ Webservice direto
                t = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    t = ws.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
                Finally
                    ws.Abort()
                End Try
            End If

            ' Both the tb_Vazia check and a non-zero row count are required before row 0 is read.
            If tb_Vazia(t) = False Then
                If t.Rows.Count <> 0 Then
                    With t.Rows(0)
                        preencher_infCpl = "Devolucao referente a NFC-e numero:" & .Item("nfcenumero") & ", Serie: " & .Item("nfceserie") & " do dia " & Format(.Item("dtemissao"), "d") & " - Valor da NFC-e: " & Format(.Item("valorcupomsat"), "n2")
                        preencher_infCpl = preencher_infCpl & " - Chave de Acesso: " & wc_chaveacesso
                    End With
                End If
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            preencher_infCpl = ""
        End Try
    End Function

    ''' <summary>
    ''' Prices every item with the single remaining CFOP row and the loja's cod_regime: 3 reads the
    ''' N_ columns, 1 the S_ columns and 2 the Sub_ columns. The ICMS rate comes from
    ''' devolve_aliquota_icms, and each tax value is base times rate over 100. For example, a base
    ''' of 100.00 at 18 gives 18.00. It then sums the items into the header totals. Errors show a
    ''' message and return False.
    ''' </summary>
    Function calcular_impostos_auto(ByVal dsNota As DataSet) As Boolean
        Dim x As Integer
        Dim valor_aliquota As Single = 0
        Dim valor_taxa As Single = 0
        Dim wn_icms_aliquota As Single = 0
        Try
            For x = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                With dsNota.Tables("nfe_itens").Rows(x)
                    ' The ICMS base is the net price and net total, so totalproduto and
                    ' baseicmstotal hold the same value afterwards.
                    .Item("baseicmsunitario") = .Item("precoliquido")
                    .Item("baseicmstotal") = .Item("totalproduto")

                    'Verificar Aliquota de ICMS
                    wn_icms_aliquota = devolve_aliquota_icms(dsNota, cmbEstado.EditValue)

                    Select Case dsNota.Tables("loja").Rows(0).Item("cod_regime")
                        Case 3 'Regime Normal
                            .Item("P_icms_aliquota") = wn_icms_aliquota
                            .Item("P_icms_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("N_icms_cst")
                            valor_aliquota = wn_icms_aliquota
                            valor_taxa = (.Item("baseicmstotal") * valor_aliquota) / 100 'Calcular Valor Normal
                            valor_taxa = truncar(valor_taxa)
                            .Item("P_icms_valor") = valor_taxa

                            .Item("P_ipi_aliquota") = dsNota.Tables("nfe_cfop").Rows(0).Item("N_ipi_aliquota")
                            ' Both item builders set reducaobase to 0, so the plain IPI CST is
                            ' chosen for these notes.
                            If .Item("reducaobase") <> 0 Then
                                .Item("P_ipi_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("N_ipi_cstreducao")
                            Else
                                .Item("P_ipi_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("N_ipi_cst")
                            End If
                            valor_aliquota = dsNota.Tables("nfe_cfop").Rows(0).Item("N_ipi_aliquota")
                            valor_taxa = (.Item("totalproduto") * valor_aliquota) / 100 'Calcular Valor Normal
                            valor_taxa = truncar(valor_taxa)
                            .Item("P_ipi_valor") = valor_taxa

                            .Item("P_pis_aliquota") = dsNota.Tables("nfe_cfop").Rows(0).Item("N_pis_aliquota")
                            valor_aliquota = dsNota.Tables("nfe_cfop").Rows(0).Item("N_pis_aliquota")
                            .Item("P_pis_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("N_pis_cst")
                            valor_taxa = (.Item("baseicmstotal") * valor_aliquota) / 100 'Calcular Valor Normal
                            valor_taxa = truncar(valor_taxa)
                            .Item("P_pis_valor") = valor_taxa

                            .Item("P_cofins_aliquota") = dsNota.Tables("nfe_cfop").Rows(0).Item("N_cofins_aliquota")
                            valor_aliquota = dsNota.Tables("nfe_cfop").Rows(0).Item("N_cofins_aliquota")
                            .Item("P_cofins_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("N_cofins_cst")
                            valor_taxa = (.Item("baseicmstotal") * valor_aliquota) / 100 'Calcular Valor Normal
                            .Item("P_cofins_valor") = valor_taxa

                        Case 1 'Regime Simples
                            .Item("P_icms_aliquota") = wn_icms_aliquota
                            .Item("P_icms_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("S_icms_cst")
                            'Calcular Valor Normal
                            valor_aliquota = wn_icms_aliquota
                            valor_taxa = (.Item("totalproduto") * valor_aliquota) / 100
                            valor_taxa = truncar(valor_taxa)
                            .Item("P_icms_valor") = valor_taxa

                            .Item("P_ipi_aliquota") = dsNota.Tables("nfe_cfop").Rows(0).Item("S_ipi_aliquota")
                            .Item("P_ipi_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("S_ipi_cst")
                            'Calcular Valor Normal
                            valor_aliquota = dsNota.Tables("nfe_cfop").Rows(0).Item("S_ipi_aliquota")
                            valor_taxa = (.Item("baseicmstotal") * valor_aliquota) / 100
                            valor_taxa = truncar(valor_taxa)
                            .Item("P_ipi_valor") = valor_taxa

                            .Item("P_pis_aliquota") = dsNota.Tables("nfe_cfop").Rows(0).Item("S_pis_aliquota")
                            'Calcular Valor Normal
                            valor_aliquota = dsNota.Tables("nfe_cfop").Rows(0).Item("S_pis_aliquota")
                            .Item("P_pis_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("S_pis_cst")
                            valor_taxa = (.Item("baseicmstotal") * valor_aliquota) / 100
                            valor_taxa = truncar(valor_taxa)
                            .Item("P_pis_valor") = valor_taxa

                            .Item("P_cofins_aliquota") = dsNota.Tables("nfe_cfop").Rows(0).Item("S_cofins_aliquota")
                            'Calcular Valor Normal
                            valor_aliquota = dsNota.Tables("nfe_cfop").Rows(0).Item("S_cofins_aliquota")
                            .Item("P_cofins_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("S_cofins_cst")
                            valor_taxa = (.Item("baseicmstotal") * valor_aliquota) / 100
                            .Item("P_cofins_valor") = valor_taxa

                        Case 2 'Regime Substituicao Tributaria
                            .Item("P_icms_aliquota") = wn_icms_aliquota
                            .Item("P_icms_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_icms_cst")
                            'Calcular Valor Normal
                            valor_aliquota = wn_icms_aliquota
                            valor_taxa = (.Item("baseicmstotal") * valor_aliquota) / 100 'Calcular Valor Normal
                            valor_taxa = truncar(valor_taxa)
                            .Item("P_icms_valor") = valor_taxa

                            .Item("P_ipi_aliquota") = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_ipi_aliquota")
                            If .Item("reducaobase") <> 0 Then
                                .Item("P_ipi_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_ipi_cstreducao")
                            Else
                                .Item("P_ipi_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_ipi_cst")
                            End If
                            'Calcular Valor Normal
                            valor_aliquota = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_ipi_aliquota")
                            valor_taxa = (.Item("totalproduto") * valor_aliquota) / 100
                            valor_taxa = truncar(valor_taxa)
                            .Item("P_ipi_valor") = valor_taxa

                            .Item("P_pis_aliquota") = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_pis_aliquota")
                            'Calcular Valor Normal
                            valor_aliquota = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_pis_aliquota")
                            .Item("P_pis_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_pis_cst")
                            valor_taxa = (.Item("baseicmstotal") * valor_aliquota) / 100
                            valor_taxa = truncar(valor_taxa)
                            .Item("P_pis_valor") = valor_taxa

                            .Item("P_cofins_aliquota") = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_cofins_aliquota")
                            valor_aliquota = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_cofins_aliquota")
                            .Item("P_cofins_cst") = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_cofins_cst")
                            valor_taxa = (.Item("baseicmstotal") * valor_aliquota) / 100 'Calcular Valor Normal
                            .Item("P_cofins_valor") = valor_taxa

                    End Select

                End With
            Next
            ' Commits the item changes before the totals pass reads them back.
            dsNota.Tables("nfe_itens").AcceptChanges()

            Dim valor_desconto As Single = 0
            Dim valor_tp As Single = 0
            Dim valor_tpbruto As Single = 0
            Dim valor_bc As Single = 0
            Dim valor_icms As Single = 0
            Dim valor_ipi As Single = 0
            Dim valor_pis As Single = 0
            Dim valor_cofins As Single = 0
            Dim wn_vtotal As Single = 0
            Dim wn_voutras As Single = 0
            Dim wn_vl_ibpt As Single = 0

            ' Tax values are rounded to two decimals per item before summing. Discount is desconto
            ' times qtd, and tot_produtos sums the gross totals while tot_bc sums the bases. All
            ' sums are kept as Single.
            For x = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                With dsNota.Tables("nfe_itens").Rows(x)
                    valor_desconto += .Item("desconto") * .Item("qtd")
                    valor_tp += .Item("totalproduto")
                    valor_tpbruto += .Item("totalprodutobruto")
                    valor_bc += .Item("baseicmstotal")
                    valor_icms += Math.Round(.Item("P_icms_valor"), 2)
                    valor_ipi += Math.Round(.Item("P_ipi_valor"), 2)
                    valor_pis += Math.Round(.Item("P_pis_valor"), 2)
                    valor_cofins += Math.Round(.Item("P_cofins_valor"), 2)
                    wn_voutras += Math.Round(.Item("voutras"), 2)
                    wn_vl_ibpt += Math.Round(.Item("vl_ibpt"), 2)
                End With
            Next
            ' Note total equals net products plus header freight plus IPI plus other charges. For
            ' example, items of 50.00 and 30.00 with no IPI and tot_frete 0 give 80.00.
            wn_vtotal = valor_tp + dsNota.Tables("nfe_cabec").Rows(0).Item("tot_frete") + valor_ipi + wn_voutras

            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("tot_desconto") = valor_desconto
                .Item("tot_produtos") = valor_tpbruto
                .Item("tot_bc") = valor_bc
                .Item("tot_icms") = Math.Round(valor_icms, 2)
                .Item("tot_ipi") = Math.Round(valor_ipi, 2)
                .Item("tot_pis") = Math.Round(valor_pis, 2)
                .Item("tot_cofins") = Math.Round(valor_cofins, 2)
                .Item("tot_nota") = wn_vtotal
                .Item("voutras") = wn_voutras
                .Item("tot_ibpt") = wn_vl_ibpt
            End With
            dsNota.Tables("nfe_cabec").AcceptChanges()

            Return True

        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the ICMS rate for the current regime. When the CFOP's table flag for that regime is
    ''' 1, it looks up the state's row in nfe_estados by sigla, reading icmsdevolucao for a CFOP
    ''' marked devolucao and icms otherwise. Without the flag it uses the CFOP's own fixed rate
    ''' column. Unknown regimes and any exception give 0.
    ''' </summary>
    Function devolve_aliquota_icms(ByVal dsNota As DataSet, ByVal wc_estado As String) As Single
        devolve_aliquota_icms = 0
        Try
            Select Case dsNota.Tables("loja").Rows(0).Item("cod_regime")
                Case 3
                    If dsNota.Tables("nfe_cfop").Rows(0).Item("optICMSTabelaNormal") = 1 Then
                        If dsNota.Tables("nfe_cfop").Rows(0).Item("devolucao") = True Then
                            devolve_aliquota_icms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icmsdevolucao", wc_estado)
                        Else
                            devolve_aliquota_icms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                        End If
                    Else
                        devolve_aliquota_icms = dsNota.Tables("nfe_cfop").Rows(0).Item("N_icms_aliquota")
                    End If
                Case 1
                    If dsNota.Tables("nfe_cfop").Rows(0).Item("optICMSTabelaSimples") = 1 Then
                        If dsNota.Tables("nfe_cfop").Rows(0).Item("devolucao") = True Then
                            devolve_aliquota_icms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icmsdevolucao", wc_estado)
                        Else
                            devolve_aliquota_icms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                        End If
                    Else
                        devolve_aliquota_icms = dsNota.Tables("nfe_cfop").Rows(0).Item("S_icms_aliquota")
                    End If
                Case 2
                    If dsNota.Tables("nfe_cfop").Rows(0).Item("optICMSTabelaSub") = 1 Then
                        If dsNota.Tables("nfe_cfop").Rows(0).Item("devolucao") = True Then
                            devolve_aliquota_icms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icmsdevolucao", wc_estado)
                        Else
                            devolve_aliquota_icms = find_dataset_string_dec(dsNota.Tables("nfe_estados"), "sigla", "icms", wc_estado)
                        End If
                    Else
                        devolve_aliquota_icms = dsNota.Tables("nfe_cfop").Rows(0).Item("Sub_icms_aliquota")
                    End If
            End Select
        Catch ex As Exception
            devolve_aliquota_icms = 0
        End Try
    End Function

    ''' <summary>
    ''' Computes price times quantity times percent over 100, rounded to two decimals. For example,
    ''' 19.90, 2 and 13.45 give 39.80 × 0.1345 = 5.3531, which rounds to 5.35. A negative quantity
    ''' gives a negative value.
    ''' </summary>
    Function retorna_valor_ibpt(ByVal wn_preco As Single, ByVal wn_qtd As Integer, ByVal wn_percentual As Single) As Single
        retorna_valor_ibpt = 0
        Dim v As Single = 0
        Dim p As Single = 0

        v = wn_preco * wn_qtd
        p = wn_percentual / 100
        v = v * p
        v = Math.Round(v, 2)
        Return v
    End Function
#End Region

#Region "Outros"
    ''' <summary>
    ''' Leaves without touching stNFE.confirma, so the caller sees whatever value it had before the
    ''' form opened.
    ''' </summary>
    Private Sub cmdSairInicial_Click(sender As Object, e As EventArgs) Handles cmdSairInicial.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The tick box is the only thing that enables Confirm.
    ''' </summary>
    Private Sub chkConfirma_CheckedChanged(sender As Object, e As EventArgs) Handles chkConfirma.CheckedChanged
        cmdConfirma.Enabled = chkConfirma.Checked
    End Sub

    ''' <summary>
    ''' Builds note items from frmFecharVenda.tbPedidoItem rows with operacao "E". The net price is
    ''' used as both gross and net with no discount, and the tax rate for vl_ibpt is ifederal plus
    ''' iestadual with nulls as 0. Header totals are the negated sum of precototal. The generic CF-e
    ''' reference goes into infCpl only when preencher_infCpl left it null or blank.
    ''' </summary>
    Function atualizar_totais_nota_criar_itens_troca(ByVal wc_chaveacesso As String) As Boolean
        Try
            Dim tb_criar As New DataTable("venda")

            Dim x As Integer

            Dim wn_v_total As Single = 0
            Dim wn_qtd As Integer = 0
            Dim wn_vbruto As Single = 0
            Dim wn_aliq As Single = 0

            For x = 0 To frmFecharVenda.tbPedidoItem.Rows.Count - 1
                If frmFecharVenda.tbPedidoItem.Rows(x).Item("operacao") = "E" Then
                    ' The quantity is negated and held as Integer, so a row stored with qtde -2
                    ' becomes 2 on the note.
                    wn_qtd = frmFecharVenda.tbPedidoItem.Rows(x).Item("qtde") * (-1)
                    wn_vbruto = frmFecharVenda.tbPedidoItem.Rows(x).Item("precoliquido") 'Valor sem desconto. Neste caso so existe o precoliquido, nao tem o precobruto
                    With frmFecharVenda.tbPedidoItem.Rows(x)
                        wn_aliq = IIf(IsDBNull(.Item("ifederal")), 0, .Item("ifederal")) + IIf(IsDBNull(.Item("iestadual")), 0, .Item("iestadual"))
                    End With
                    wn_v_total += frmFecharVenda.tbPedidoItem.Rows(x).Item("precototal")

                    dsNota.Tables("nfe_itens").Rows.Add()
                    'Atualizar infos do produto conferindo com a base de dados
                    With dsNota.Tables("nfe_itens").Rows(dsNota.Tables("nfe_itens").Rows.Count - 1)
                        .Item("codigoproduto") = frmFecharVenda.tbPedidoItem.Rows(x).Item("codbarras")
                        .Item("descricaoproduto") = retorna_descricao_item_troca(x)
                        .Item("ncm") = frmFecharVenda.tbPedidoItem.Rows(x).Item("ncm")
                        .Item("unidadeproduto") = wcp(frmFecharVenda.tbPedidoItem.Rows(x).Item("descricao_unidade"))
                        .Item("qtd") = wn_qtd
                        .Item("precobruto") = wn_vbruto
                        .Item("desconto") = 0
                        .Item("precoliquido") = Math.Round(wn_vbruto, 2)
                        ' Total is price times quantity rounded to cents; for example, 29.90 × 2 =
                        ' 59.80.
                        .Item("totalproduto") = Math.Round(wn_vbruto * wn_qtd, 2)
                        .Item("totalprodutobruto") = Math.Round(wn_vbruto * wn_qtd, 2)
                        .Item("voutras") = 0
                        .Item("reducaobase") = 0
                        .Item("origemproduto") = 0
                        .Item("vl_ibpt") = retorna_valor_ibpt(wn_vbruto, wn_qtd, wn_aliq)
                    End With
                End If
            Next
            ' The sum of precototal is negated, so -59.80 becomes 59.80.
            wn_v_total = -1 * wn_v_total

            'Totais da nota
            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("tot_desconto") = 0
                .Item("tot_produtos") = wn_v_total
                .Item("tot_nota") = wn_v_total
                If IsDBNull(.Item("infCpl")) = True Then
                    .Item("infCpl") = "Referente ao CF-e Numero: " & wc_chaveacesso
                Else
                    If Trim(.Item("infCpl")) = "" Then
                        .Item("infCpl") = "Referente ao CF-e Numero: " & wc_chaveacesso
                    End If
                End If
            End With

            Return True

        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Marks the order as having its entry note and stores the server's note code, using a
    ''' parameterized update on the shared cnLoja connection. The connection is opened just for this
    ''' call and closed in Finally. The affected-row count is not checked, so an unknown order code
    ''' still returns True.
    ''' </summary>
    Function atualizar_pedido_nfe_emitida(ByVal wn_codigopedido As Integer, ByVal wn_codigonota As Integer) As Boolean
        atualizar_pedido_nfe_emitida = True
        Dim cn_aux As New SqlCommand

        cn_aux.Connection = cnLoja
        cn_aux.CommandText = "update pedido_cabec set nfe_entradaemitida=1,nfe_codigonota=@pcodigonota where codigo=@pcodigo"
        cn_aux.Parameters.Add("pcodigonota", SqlDbType.Int)
        cn_aux.Parameters.Add("pcodigo", SqlDbType.Int)
        cn_aux.Parameters("pcodigonota").Value = wn_codigonota
        cn_aux.Parameters("pcodigo").Value = wn_codigopedido

        Try
            abrir_cnSQL(cnLoja)
            cn_aux.ExecuteNonQuery()
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        Finally
            fechar_cn(cnLoja)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Joins the trimmed brand, model, colour and size with no separator, so "ABC" and "TENIS" give
    ''' "ABCTENIS". The result is passed through wcp and cut to the first 120 characters.
    ''' </summary>
    Function retorna_descricao_item_troca(ByVal wn_linha As Integer) As String
        retorna_descricao_item_troca = ""
        With frmFecharVenda.tbPedidoItem.Rows(wn_linha)
            retorna_descricao_item_troca += Trim(.Item("descricao_marca"))
            retorna_descricao_item_troca += Trim(.Item("descricao_modelo"))
            retorna_descricao_item_troca += Trim(.Item("cor_aux"))
            retorna_descricao_item_troca += Trim(.Item("descricao_tamanho"))
            retorna_descricao_item_troca = Trim(retorna_descricao_item_troca)
            retorna_descricao_item_troca = wcp(retorna_descricao_item_troca)
            retorna_descricao_item_troca = Mid(retorna_descricao_item_troca, 1, 120)
        End With
    End Function

    ''' <summary>
    ''' Loads the sale and builds one note item per sale item. The gross price is precopadrao, the
    ''' discount desconto_v and the net price precoliquido. totalproduto is net times quantity, and
    ''' totalprodutobruto is gross times quantity. For example, quantity 3, gross 10.00 and net 9.00
    ''' give 27.00 and 30.00. vl_ibpt is computed on the net price.
    ''' </summary>
    Function atualizar_totais_notacuponada_criar_itens_troca() As Boolean
        If carregar_venda_itens() = False Then
            Return False
        End If

        Try
            Dim x As Integer

            Dim wn_v_total As Single = 0
            Dim wn_qtd As Integer = 0
            Dim wn_vbruto As Single = 0
            Dim wn_vdesconto As Single = 0
            Dim wn_vliquido As Single = 0
            Dim wn_aliq As Single = 0

            For x = 0 To tbVendaItem.Rows.Count - 1
                wn_qtd = tbVendaItem.Rows(x).Item("qtde")
                wn_vbruto = tbVendaItem.Rows(x).Item("precopadrao")
                wn_vdesconto = tbVendaItem.Rows(x).Item("desconto_v")
                wn_vliquido = tbVendaItem.Rows(x).Item("precoliquido")
                ' Both rates are already null-safe because the query wraps them in isnull(...,0).
                wn_aliq = tbVendaItem.Rows(x).Item("ifederal") + tbVendaItem.Rows(x).Item("iestadual")
                wn_v_total += tbVendaItem.Rows(x).Item("precototal")

                dsNota.Tables("nfe_itens").Rows.Add()
                'Atualizar infos do produto conferindo com a base de dados
                With dsNota.Tables("nfe_itens").Rows(dsNota.Tables("nfe_itens").Rows.Count - 1)
                    .Item("codigoproduto") = tbVendaItem.Rows(x).Item("codbarras")
                    .Item("descricaoproduto") = retorna_descricao_item_venda(x)
                    .Item("ncm") = tbVendaItem.Rows(x).Item("ncm")
                    .Item("unidadeproduto") = wcp(tbVendaItem.Rows(x).Item("descricao_unidade"))
                    .Item("qtd") = wn_qtd
                    .Item("precobruto") = Math.Round(wn_vbruto, 2)
                    .Item("desconto") = Math.Round(wn_vdesconto, 2)
                    .Item("precoliquido") = Math.Round(wn_vliquido, 2)
                    .Item("totalproduto") = Math.Round(wn_vliquido * wn_qtd, 2)
                    .Item("totalprodutobruto") = Math.Round(wn_vbruto * wn_qtd, 2)
                    .Item("voutras") = 0
                    .Item("reducaobase") = 0
                    .Item("origemproduto") = 0
                    .Item("vl_ibpt") = retorna_valor_ibpt(wn_vliquido, wn_qtd, wn_aliq)
                End With
            Next
            ' The negated total set below is later replaced by calcular_impostos_auto, while
            ' tot_desconto from the sale is kept.
            wn_v_total = -1 * wn_v_total

            'Totais da nota
            With dsNota.Tables("nfe_cabec").Rows(0)
                .Item("tot_desconto") = tbVendaCabec.Rows(0).Item("vldesconto")
                .Item("tot_produtos") = wn_v_total
                .Item("tot_nota") = wn_v_total
                ' Always overwrites infCpl with the sale's access key text, since mode 2 never
                ' fills it earlier.
                .Item("infCpl") = "Referente ao CF-e Numero: " & tbVendaCabec.Rows(0).Item("sat_chaveacesso")
            End With

            Return True

        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Marks the stored sale as having its note. The connection handling and the unchecked row
    ''' count are the same as in atualizar_pedido_nfe_emitida.
    ''' </summary>
    Function atualizar_venda_nfe_emitida(ByVal wn_codigovenda As Integer) As Boolean
        atualizar_venda_nfe_emitida = True
        Dim cn_aux As New SqlCommand

        cn_aux.Connection = cnLoja
        cn_aux.CommandText = "update venda_cabec set nfe_cuponadaemitida=1 where codigo=@pcodigo"
        cn_aux.Parameters.Add("pcodigo", SqlDbType.Int)
        cn_aux.Parameters("pcodigo").Value = wn_codigovenda

        Try
            abrir_cnSQL(cnLoja)
            cn_aux.ExecuteNonQuery()
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        Finally
            fechar_cn(cnLoja)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Reads the sale header and its 'S' items for stNFE.origem with parameterized queries. The
    ''' items are joined to product, colour, model, brand, size, unit and category, so an item
    ''' missing any of these links is left out. Fill opens and closes cnLoja itself when it is
    ''' closed. Returns False with a message when either result is empty or a query throws.
    ''' </summary>
    Function carregar_venda_itens() As Boolean
        Dim cn_aux As New SqlCommand
        cn_aux.Connection = cnLoja
        cn_aux.CommandText = "select * from venda_cabec where codigo=@pcodigo"
        cn_aux.Parameters.Add("pcodigo", SqlDbType.Int)
        cn_aux.Parameters("pcodigo").Value = stNFE.origem

        Dim c_item As New SqlCommand
        c_item.Connection = cnLoja
        c_item.CommandText = "select venda_item.*," & _
                        "produto.codbarras," & _
                        "modelo_cor.cor_aux," & _
                        "modelo_cor.codigo as codigo_modelocor," & _
                        "modelo_cor.precoanterior,modelo_cor.precovenda,modelo_cor.precovendainicial,modelo_cor.precoatacado," & _
                        "modelo.descricao as descricao_modelo,modelo.codigo as cod_modelo,modelo.tributos_aproximados,modelo.cod_regimeentrada,modelo.ncm," & _
                        "modelo.cod_categoria,modelo.cod_marca,modelo.cod_grupo," & _
                        "isnull(ifederal,0) as ifederal,isnull(iestadual,0) as iestadual," & _
                        "marca.descricao as descricao_marca,tamanho.descricao as descricao_tamanho,unidade.descricao as descricao_unidade,categoria.descricao as descricao_categoria " & _
                        "from venda_item inner join produto on venda_item.cod_produto=produto.codigo" & _
                        " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo" & _
                        " inner join marca on modelo.cod_marca=marca.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join unidade on modelo.cod_unidade=unidade.codigo inner join categoria on modelo.cod_categoria=categoria.codigo" & _
                        " where cod_venda=@pcod_venda and operacao='S' order by venda_item.codigo"
        c_item.Parameters.Add("pcod_venda", SqlDbType.Int)
        c_item.Parameters("pcod_venda").Value = stNFE.origem

        ' Rows are cleared so a repeated confirm does not pile up items. The columns created by
        ' the first Fill are reused.
        tbVendaCabec.Rows.Clear()
        tbVendaItem.Rows.Clear()
        Try
            Dim da As SqlDataAdapter = New SqlDataAdapter(cn_aux)
            da.Fill(tbVendaCabec)
            da = New SqlDataAdapter(c_item)
            da.Fill(tbVendaItem)

            If tbVendaCabec.Rows.Count = 0 Or tbVendaItem.Rows.Count = 0 Then
                erro_comum("Erro ao carregar a venda.")
                Return False
            End If

            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same description rule as retorna_descricao_item_troca, applied to a row of tbVendaItem.
    ''' </summary>
    Function retorna_descricao_item_venda(ByVal wn_linha As Integer) As String
        retorna_descricao_item_venda = ""
        With tbVendaItem.Rows(wn_linha)
            retorna_descricao_item_venda += Trim(.Item("descricao_marca"))
            retorna_descricao_item_venda += Trim(.Item("descricao_modelo"))
            retorna_descricao_item_venda += Trim(.Item("cor_aux"))
            retorna_descricao_item_venda += Trim(.Item("descricao_tamanho"))
            retorna_descricao_item_venda = Trim(retorna_descricao_item_venda)
            retorna_descricao_item_venda = wcp(retorna_descricao_item_venda)
            retorna_descricao_item_venda = Mid(retorna_descricao_item_venda, 1, 120)
        End With
    End Function
#End Region

End Class
End Namespace
