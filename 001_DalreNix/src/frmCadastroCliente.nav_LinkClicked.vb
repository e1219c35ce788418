' Handlers for a customer registration form. Saving copies the on-screen fields into a one-row
' "cliente" table and sends it either to WebServiceLocal or to a SOAP client, depending on
' wc_tipoacesso, then reads a result row back. The presence of a row in dsClientes' "clientes"
' table decides whether a save is a new record or an update, and the exit prompt checks the same
' table. Other handlers fill the address from a CEP lookup, derive day/month from the birth date,
' and pass values to other dialogs through the shared st* structures before showing them.
Imports DalreNix.webLordaNor
Imports System.ServiceModel
Namespace DalreNix
Partial Public Class frmCadastroCliente
    Inherits DevExpress.XtraEditors.XtraForm

#Region "VARIAVEIS"
#End Region

#Region "GRAVAR - CONSISTENCIA - INICIALIZAR"

    Private Sub navAtualizar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        ' Nothing is built or sent if the field validation fails.
        If consistencia_campos() = False Then
            Exit Sub
        End If
        Dim xTabelaEnviar As New DataTable("cliente")
        xTabelaEnviar.Columns.Add("codigo", GetType(Integer))
        xTabelaEnviar.Columns.Add("nome", GetType(String))
        xTabelaEnviar.Columns.Add("codpessoa", GetType(Integer))
        xTabelaEnviar.Columns.Add("cpf", GetType(String))
        xTabelaEnviar.Columns.Add("cnpj", GetType(String))
        xTabelaEnviar.Columns.Add("codsexo", GetType(Integer))
        xTabelaEnviar.Columns.Add("codecivil", GetType(Integer))
        xTabelaEnviar.Columns.Add("codgrupo1", GetType(Integer))
        xTabelaEnviar.Columns.Add("codgrupo2", GetType(Integer))
        xTabelaEnviar.Columns.Add("nascimento", GetType(Date))
        xTabelaEnviar.Columns.Add("diames", GetType(String))
        xTabelaEnviar.Columns.Add("cep", GetType(String))
        xTabelaEnviar.Columns.Add("tipologradouro", GetType(String))
        xTabelaEnviar.Columns.Add("logradouro", GetType(String))
        xTabelaEnviar.Columns.Add("numero", GetType(String))
        xTabelaEnviar.Columns.Add("complemento", GetType(String))
        xTabelaEnviar.Columns.Add("bairro", GetType(String))
        xTabelaEnviar.Columns.Add("cidade", GetType(String))
        xTabelaEnviar.Columns.Add("estado", GetType(String))
        xTabelaEnviar.Columns.Add("fonecelular", GetType(String))
        xTabelaEnviar.Columns.Add("foneres", GetType(String))
        xTabelaEnviar.Columns.Add("fonecom", GetType(String))
        xTabelaEnviar.Columns.Add("email", GetType(String))
        xTabelaEnviar.Columns.Add("obs", GetType(String))
        xTabelaEnviar.Rows.Add()
        With xTabelaEnviar.Rows(0)
            ' An empty "clientes" table means the customer was never saved, so codigo 0 is sent.
            ' Otherwise the stored code is sent so the server updates that record.
            If Me.dsClientes.Tables("clientes").Rows.Count = 0 Then
                .Item("codigo") = 0
            Else
                .Item("codigo") = Me.dsClientes.Tables("clientes").Rows(0).Item("codigo")
            End If
            .Item("nome") = Me.txtNome.Text
            .Item("codpessoa") = Me.optPessoa.EditValue
            ' Only one of the two documents is sent. Person type 1 sends the CPF with an empty
            ' CNPJ, and any other value sends the CNPJ with an empty CPF.
            If Me.optPessoa.EditValue = 1 Then
                .Item("cpf") = Me.txtCPF.Text
                .Item("cnpj") = ""
            Else
                .Item("cpf") = ""
                .Item("cnpj") = Me.txtCNPJ.Text
            End If
            .Item("codsexo") = Me.cmbSexo.EditValue
            .Item("codecivil") = Me.cmbEcivil.EditValue
            .Item("codgrupo1") = Me.cmbGrupo1.EditValue
            .Item("codgrupo2") = Me.cmbGrupo2.EditValue
            ' An empty date editor is stored as DBNull so the date column holds no value instead
            ' of a default date.
            If Me.dtNascimento.EditValue = Nothing Then
                .Item("nascimento") = System.DBNull.Value
            Else
                .Item("nascimento") = Me.dtNascimento.EditValue
            End If
            .Item("diames") = txtDiaMes.Text
            .Item("cep") = Me.txtCEP.Text
            .Item("tipologradouro") = Me.cmbTipoLogradouro.Text
            .Item("logradouro") = Me.txtLogradouro.Text
            .Item("numero") = Me.txtNumero.Text
            .Item("complemento") = Me.txtComplemento.Text
            .Item("bairro") = Me.txtBairro.Text
            .Item("cidade") = Me.txtCidade.Text
            .Item("estado") = Me.cmbEstado.EditValue
            .Item("fonecelular") = Me.txtFoneCel.Text
            .Item("foneres") = Me.txtFoneRes.Text
            .Item("fonecom") = Me.txtFoneCom.Text
            .Item("email") = Me.txtEmail.Text
            .Item("obs") = Me.txtObs.Text
        End With
        Dim vRet As Boolean = True
        Dim xTabelaRet As New DataTable
        ' With "D" the local service object is called directly. Otherwise a SOAP client is pointed
        ' at the address in wc_cnWeb. In both paths any exception only clears vRet.
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                xTabelaRet = WebServiceLocal.frmClientes_SalvarCadastro(wn_wregcliente, stLoja.codigo, stUsuario.codigo, xTabelaEnviar)
            Catch ex As Exception
                vRet = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Dim wsvc As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                Rotinas.exibir_aguardando()
                wsvc = New webLordaNor.ServiceNVSoapClient
                wsvc.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                xTabelaRet = wsvc.frmClientes_SalvarCadastro(wn_wregcliente, stLoja.codigo, stUsuario.codigo, xTabelaEnviar)
            Catch ex As Exception
                vRet = False
            Finally
                Rotinas.fechar_aguardando()
                ' The client is aborted in Finally, so it is torn down whether the call succeeded
                ' or threw.
                If wsvc IsNot Nothing Then wsvc.Abort()
            End Try
        End If
        If Not vRet Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first returned row reports success in "vf". When it is False, its "mensagem" text is
        ' shown as the error.
        If xTabelaRet.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(xTabelaRet.Rows(0).Item("mensagem"))
        Else
            ' After a first save, the returned code is kept and a row carrying it is added to the
            ' local table. The next save on this form then sends that code, and the button reads
            ' "Atualizar Cadastro".
            If Me.dsClientes.Tables("clientes").Rows.Count = 0 Then
                wn_codigocliente = xTabelaRet.Rows(0).Item("codigo")
                Me.lblDataCadastro.Text = Format(Today, "d")
                Me.navSelecionar.Enabled = True
                Me.navAtualizar.Enabled = True
                Rotinas.mensagem("Cadastro", "Cadastro efetuado com sucesso.")
                Me.dsClientes.Tables("clientes").Rows.Add()
                Me.dsClientes.Tables("clientes").Rows(0)("codigo") = Me.wn_codigocliente
                Me.navAtualizar.Caption = "Atualizar Cadastro"
                If Me.selecionar_Cliente Then
                    Me.Dispose()
                End If
            Else
                ' When the customer was opened from a bag flow, the update closes this form. If
                ' the caller is frmSacolaEnvio, its labels are refreshed first. The phone label
                ' falls back from mobile to residential to commercial, using the first one that is
                ' not empty.
                If stCliente.clientesacola Then
                    If stCliente.nomeform = "frmSacolaEnvio" Then
                        frmSacolaEnvio.lblNome.Text = Me.txtNome.Text
                        frmSacolaEnvio.lblEndereco.Text = Me.cmbTipoLogradouro.Text & " " & Me.txtLogradouro.Text & " " & Me.txtNumero.Text
                        If Me.txtComplemento.Text <> "" Then
                            frmSacolaEnvio.lblEndereco.Text = frmSacolaEnvio.lblEndereco.Text & " - " & Me.txtComplemento.Text
                        End If
                        frmSacolaEnvio.lblBairro.Text = Me.txtBairro.Text
                        frmSacolaEnvio.lblCidade.Text = Me.txtCidade.Text & " - " & Me.cmbEstado.Text
                        frmSacolaEnvio.lblCEP.Text = "CEP: " & Me.txtCEP.Text
                        If txtFoneCel.Text <> "" Then
                            frmSacolaEnvio.lblCelular.Text = "CELULAR: " & Me.txtFoneCel.Text
                        Else
                            If txtFoneRes.Text <> "" Then
                                frmSacolaEnvio.lblCelular.Text = "TELEFONE: " & Me.txtFoneRes.Text
                            Else
                                frmSacolaEnvio.lblCelular.Text = "TELEFONE: " & Me.txtFoneCom.Text
                            End If
                        End If
                        stCliente.confirma = True
                    End If
                    Me.Dispose()
                Else
                    Rotinas.mensagem("Atualização", "Cadastro atualizado com sucesso.")
                End If

            End If
            ' Set after any successful save so navSair closes without asking.
            wl_saidaliberada = True
        End If

    End Sub
    ''' <summary>
    ''' Clears the combo and fills it with eight fixed street-type abbreviations. It always returns
    ''' True.
    ''' </summary>
    Public Function carrega_combo_tipo_logradouro(cbmtl As DevExpress.XtraEditors.ComboBoxEdit) As Boolean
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

    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' The form closes without a prompt when it has already saved or was opened with
        ' exibirseleciona set.
        If wl_saidaliberada = True Or stCliente.exibirseleciona Then
            Me.Dispose()
            Exit Sub
        End If
        If Me.dsClientes.Tables.Count = 0 Then
            Me.Dispose()
            Exit Sub
        End If
        ' Only an unsaved new customer triggers the confirmation. A customer that already has a
        ' row closes directly.
        If Me.dsClientes.Tables("clientes").Rows.Count = 0 Then
            If Rotinas.confirma("Sair", "Pode sair sem Salvar?") Then
                Me.Dispose()
            End If
            Exit Sub
        End If
        Me.Dispose()
    End Sub


#End Region

#Region "BUSCAR CEP"

    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        ' The length is checked after Trim, so blank input or fewer than 8 characters stops here
        ' before any lookup.
        If Len(Trim(Me.txtCEP.Text)) < 8 Then
            Rotinas.mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            Me.txtCEP.Focus()
            Exit Sub
        End If
        ' The lookup table is cleared first so a failed search cannot leave the previous CEP's row
        ' in place.
        Me.DsClientes1.completa_cep.Rows.Clear()
        RotinasDados.popular_tabela_cep(Me.txtCEP.Text, 1, Me.DsClientes1.completa_cep)
        If Me.DsClientes1.completa_cep.Count = 0 Then
            Rotinas.mensagem("Atenção", "CEP não encontrado.")
            Me.txtCEP.Focus()
            Exit Sub
        End If
        ' Only the first match is used. Each text is cut to 10, 60, 40 and 40 characters and
        ' upper-cased. For example, a street name of 70 characters keeps its first 60.
        With Me.DsClientes1.completa_cep.Rows(0)
            Me.cmbTipoLogradouro.Text = UCase(Mid(.Item("tipologradouro"), 1, 10))
            Me.txtLogradouro.Text = UCase(Mid(.Item("logradouro"), 1, 60))
            Me.txtBairro.Text = UCase(Mid(.Item("bairro"), 1, 40))
            Me.txtCidade.Text = UCase(Mid(.Item("cidade"), 1, 40))
            Me.cmbEstado.EditValue = .Item("estado")
        End With
        ' Focus moves to the number field because the lookup does not fill it.
        Me.txtNumero.Focus()

    End Sub

#End Region

#Region "DataNascimento"
    Private Sub dtNascimento_LostFocus(sender As Object, e As System.EventArgs) Handles dtNascimento.LostFocus
        ' The day/month text is rebuilt only when the editor holds a value that IsDate accepts.
        ' Otherwise txtDiaMes keeps its previous text.
        If Me.dtNascimento.EditValue <> Nothing Then
            If IsDate(Me.dtNascimento.EditValue) Then
                ' The day and month are each passed to Rotinas.strzeron with width 2 and joined
                ' with a slash, giving a day/month text in that order.
                Me.txtDiaMes.Text = Rotinas.strzeron(Me.dtNascimento.DateTime.Day, 2) & "/" & Rotinas.strzeron(Me.dtNascimento.DateTime.Month, 2)
            End If
        End If

    End Sub
#End Region

    Private Sub navBuscaNome_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBuscaNome.LinkClicked
        ' confirma is reset before the dialog so that a value left over from an earlier search
        ' cannot be taken as a new choice.
        stBuscaCliente.confirma = False
        frmBuscaClienteNome.ShowDialog()
        If Not stBuscaCliente.confirma Then Exit Sub
        ' A codpessoa of 1 loads the CPF. Any other value is treated as type 2 and loads the CNPJ.
        ' The customer data is then reloaded with the person type and document already set.
        If stBuscaCliente.codpessoa = 1 Then
            Me.optPessoa.EditValue = 1
            Me.txtCPF.Text = stBuscaCliente.cpf
            Me.txtCNPJ.Text = ""
        Else
            Me.optPessoa.EditValue = 2
            Me.txtCPF.Text = ""
            Me.txtCNPJ.Text = stBuscaCliente.cnpj
        End If
        Me.carregar_tabelas_cliente()
    End Sub

    Private Sub navUltimasCompras_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navUltimasCompras.LinkClicked
        ' Purchase history needs a saved customer, because the code is taken from the first row of
        ' "clientes".
        If Me.dsClientes.Tables("clientes").Rows.Count = 0 Then
            Rotinas.mensagem("Atencção!", "Cliente ainda não cadastrado.")
            Exit Sub
        End If
        stBuscaCliente.codcliente = Me.dsClientes.Tables("clientes").Rows(0).Item("codigo")
        ' Disposing the default form instance before ShowDialog makes Visual Basic create a new
        ' one, so the dialog opens fresh for the code just set.
        frmBuscaComprasCliente.Dispose()
        frmBuscaComprasCliente.ShowDialog()
    End Sub

    Private Sub navCashVencidos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCashVencidos.LinkClicked
        ' wn_tipocashcupom is set to 1 before the dialog opens so that frmCB_Exibir can read it.
        wn_tipocashcupom = 1
        frmCB_Exibir.ShowDialog()
    End Sub

    Private Sub navExclusaoLGPD_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExclusaoLGPD.LinkClicked
        ' Comparing with Nothing also matches a code of 0, so an unset or zero code stops here.
        If wn_codigocliente = Nothing Then
            Rotinas.mensagem("Atenção!", "Não foi selecionado um cliente.")
            Exit Sub
        End If
        ' The dialog's result is read from stUsuario.confirma, which is cleared first. The code
        ' continues only if the dialog sets it.
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 50
        stUsuario.permitecancelar = True
        frmTecladoVirtual.ShowDialog()
        If Not stUsuario.confirma Then Exit Sub
        stCliente.codigo = wn_codigocliente
        ' The form closes only when the exclusion dialog sets confirmaLGPD. Cancelling leaves the
        ' form open.
        stCliente.confirmaLGPD = False
        frmClientesExclusaoLGPD.ShowDialog()
        If stCliente.confirmaLGPD Then Me.Dispose()
    End Sub
End Class
End Namespace
