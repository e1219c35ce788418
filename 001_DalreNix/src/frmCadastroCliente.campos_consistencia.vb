' Drives the customer registration form from the first row of clientes_configura.
' preparar_campos_cadastro shows each frame whose setting is not "N". inicializar_campos fills the
' controls, blank for a new customer or from the first row of clientes. consistencia_campos trims
' and validates the edits, using valida_celular and consiste_dia_mes, and treats "O" settings as
' required. wn_codigocliente and wc_fonecel are set while loading and validating, and
' selecionar_Cliente checks both before it copies the customer into stCliente and the form closes.
Imports DevExpress.XtraNavBar


Namespace DalreNix
Partial Public Class frmCadastroCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reveals frames according to the first clientes_configura row, which must exist. Each field
    ''' frame whose setting differs from "N" becomes visible together with its container row
    ''' (fraCampos1, fraCampos2 or fraCampos3). A container stays hidden only when all of its fields
    ''' are "N". Frames are only switched on here, so calling this again never hides anything. The
    ''' method always returns True.
    ''' </summary>
    Public Function preparar_campos_cadastro() As Boolean

        ' campo NOME tem codigo N e ja fica visivel
        fraNome.Visible = True
        ' carrega configuração de exibição de campos
        With dsClientes.Tables("clientes_configura").Rows(0)
            If (.Item("codsexo") <> "N") Then
                ' SEXO
                fraSexo.Visible = True
                fraCampos1.Visible = True
            End If
            If (.Item("codecivil") <> "N") Then
                ' ESTADO CIVIL
                fraEcivil.Visible = True
                fraCampos1.Visible = True
            End If
            If (.Item("nascimento") <> "N") Then
                ' DATA DE NASCIMENTO
                fraNascimento.Visible = True
                fraCampos1.Visible = True
            End If
            If (.Item("diames") <> "N") Then
                ' DIA/MES DE ANIVERSARIO
                fraDiaMes.Visible = True
                fraCampos1.Visible = True
            End If
            If (.Item("codgrupo1") <> "N") Then
                ' GRUPO 1
                fraGrupo1.Visible = True
                fraCampos2.Visible = True
            End If
            If (.Item("codgrupo2") <> "N") Then
                ' GRUPO 2
                fraGrupo2.Visible = True
                fraCampos2.Visible = True
            End If
            If (.Item("fonecelular") <> "N") Then
                ' TELEFONE CELULAR
                fraCelular.Visible = True
                fraCampos3.Visible = True
            End If
            If (.Item("foneres") <> "N") Then
                ' TELEFONE RESIDENCIAL
                fraFoneRes.Visible = True
                fraCampos3.Visible = True
            End If
            If (.Item("fonecom") <> "N") Then
                ' TELEFONE COMERCIAL
                fraFoneCom.Visible = True
                fraCampos3.Visible = True
            End If
            If (.Item("email") <> "N") Then
                ' E-MAIL
                fraEmail.Visible = True
            End If
            If (.Item("endereco") <> "N") Then
                fraEndereco.Visible = True
            End If
            If (.Item("obs") <> "N") Then
                ' OBSERVAÇÕES
                fraObservacoes.Visible = True
            End If
            ' textos de campos grupo1 e grupo2
            fraGrupo1.Text = CStr(.Item("descricaogrupo1"))
            ' consistencia_campos reuses these captions in its missing-group messages, so the
            ' configured description also names the field there.
            fraGrupo2.Text = CStr(.Item("descricaogrupo2"))
        End With

        ' se é para cadastro no ato de fazer acola, torna campos visiveis
        If stCliente.clientesacola = True Then
            ' When stCliente.clientesacola is set, the address and all three phones are shown
            ' whatever their settings. consistencia_campos then demands at least one phone and a
            ' full address.
            fraEndereco.Visible = True
            fraCelular.Visible = True
            fraFoneRes.Visible = True
            fraFoneCom.Visible = True
            fraCampos3.Visible = True
        End If

        Return True

    End Function

    ''' <summary>
    ''' Sets up the nav links and fills every input, branching on whether dsClientes holds a
    ''' customer row. With no row, the controls are blanked for a new record. Otherwise the first
    ''' row is copied in and its code is kept in wn_codigocliente for selecionar_Cliente. Both
    ''' branches store the starting cell phone in wc_fonecel, the baseline that selecionar_Cliente
    ''' compares against.
    ''' </summary>
    Public Function inicializar_campos() As Boolean

        fraDataCadastro.Visible = True

        If stCliente.exibirseleciona = True Then
            navSelecionar.Visible = True
        Else
            navSelecionar.Visible = False
        End If

        navAtualizar.Visible = True

        If stCliente.clientesacola = True Then
            navUltimasCompras.Visible = False
        Else
            navUltimasCompras.Visible = True
        End If

        ' conforme existe dados de cliente, coloca em stCliente
        If dsClientes.Tables("clientes").Rows.Count = 0 Then
            '' NOVO CLIENTE
            ' ENCONTRADO ZERO CLIENTES, e cadastro vai ficar vazio
            navExclusaoLGPD.Visible = False
            lblDataCadastro.Text = "NOVO CADASTRO"
            ' Disabled because there is no stored record to pick. This branch does not assign
            ' wn_codigocliente.
            navSelecionar.Enabled = False
            navAtualizar.Caption = "Incluir Cliente"
            txtNome.Text = ""
            ' A setting of "S" starts the combo at 0, which consistencia_campos rejects, so the
            ' user has to choose. Any other setting preselects the first row of the lookup table,
            ' which must then have at least one row. The same rule applies to the three combos
            ' below.
            If dsClientes.Tables("clientes_configura").Rows(0).Item("codsexo") = "S" Then
                cmbSexo.EditValue = 0
            Else
                cmbSexo.EditValue = dsClientes.Tables("a_sexo").Rows(0).Item("codigo")
            End If
            If dsClientes.Tables("clientes_configura").Rows(0).Item("codecivil") = "S" Then
                cmbEcivil.EditValue = 0
            Else
                cmbEcivil.EditValue = dsClientes.Tables("a_ecivil").Rows(0).Item("codigo")
            End If
            If dsClientes.Tables("clientes_configura").Rows(0).Item("codgrupo1") = "S" Then
                cmbGrupo1.EditValue = 0
            Else
                cmbGrupo1.EditValue = dsClientes.Tables("clientes_grupo1").Rows(0).Item("codigo")
            End If
            If dsClientes.Tables("clientes_configura").Rows(0).Item("codgrupo2") = "S" Then
                cmbGrupo2.EditValue = 0
            Else
                cmbGrupo2.EditValue = dsClientes.Tables("clientes_grupo2").Rows(0).Item("codigo")
            End If
            dtNascimento.EditValue = Nothing
            txtDiaMes.Text = ""
            txtFoneCel.Text = ""
            txtFoneRes.Text = ""
            txtFoneCom.Text = ""
            txtEmail.Text = ""
            txtCEP.Text = ""
            cmbTipoLogradouro.Text = ""
            txtLogradouro.Text = ""
            txtNumero.Text = ""
            txtComplemento.Text = ""
            txtBairro.Text = ""
            txtCidade.Text = ""
            cmbEstado.EditValue = "SP"
            txtObs.Text = ""
            ' guarda fone celular inicial para futuras comparacoes
            wc_fonecel = txtFoneCel.Text
        Else
            '' CLIENTE LOCALIZADO
            navExclusaoLGPD.Visible = True
            If stCliente.clientesacola = True Then
                navAtualizar.Caption = "Confirmar Cadastro"
                ' In clientesacola mode the select link is hidden outright; in the normal mode it
                ' is only enabled.
                navSelecionar.Visible = False
            Else
                navAtualizar.Caption = "Atualizar Cadastro"
                navSelecionar.Enabled = True
            End If
            With dsClientes.Tables("clientes").Rows(0)
                wn_codigocliente = CInt(.Item("codigo"))
                ' Format with "d" renders the short date pattern of the current culture.
                lblDataCadastro.Text = Format(.Item("datacadastro"), "d")
                txtNome.Text = CStr(.Item("nome"))
                cmbSexo.EditValue = .Item("codsexo")
                cmbEcivil.EditValue = .Item("codecivil")
                ' A null birth date leaves the date editor as it was. Unlike nascimento, the text
                ' columns below go through CStr with no null check.
                If Not IsDBNull(.Item("nascimento")) Then
                    dtNascimento.DateTime = .Item("nascimento")
                End If
                txtDiaMes.Text = CStr(.Item("diames"))
                cmbGrupo1.EditValue = .Item("codgrupo1")
                cmbGrupo2.EditValue = .Item("codgrupo2")
                txtFoneCel.Text = CStr(.Item("fonecelular"))
                txtFoneRes.Text = CStr(.Item("foneres"))
                txtFoneCom.Text = CStr(.Item("fonecom"))
                txtEmail.Text = CStr(.Item("email"))
                txtCEP.Text = CStr(.Item("cep"))
                cmbTipoLogradouro.Text = CStr(.Item("tipologradouro"))
                txtLogradouro.Text = CStr(.Item("logradouro"))
                txtNumero.Text = CStr(.Item("numero"))
                txtComplemento.Text = CStr(.Item("complemento"))
                txtBairro.Text = CStr(.Item("bairro"))
                txtCidade.Text = CStr(.Item("cidade"))
                cmbEstado.EditValue = .Item("estado")
                txtObs.Text = CStr(.Item("obs"))
                ' guarda fone celular inicial para futuras comparacoes
                wc_fonecel = CStr(.Item("fonecelular"))
            End With
        End If

        Return True

    End Function

    ''' <summary>
    ''' Normalises and validates the inputs in a fixed order and stops at the first problem. On a
    ''' problem it shows a message, focuses the offending control and returns False. The trimmed
    ''' text is written back into the controls, so whitespace-only entries count as empty and the
    ''' stored values have no surrounding spaces.
    ''' </summary>
    Public Function consistencia_campos() As Boolean

        txtNome.Text = Trim(txtNome.Text)
        txtDiaMes.Text = Trim(txtDiaMes.Text)
        txtFoneCel.Text = Trim(txtFoneCel.Text)
        txtFoneRes.Text = Trim(txtFoneRes.Text)
        txtFoneCom.Text = Trim(txtFoneCom.Text)
        txtEmail.Text = Trim(txtEmail.Text)
        txtCEP.Text = Trim(txtCEP.Text)
        cmbTipoLogradouro.Text = Trim(cmbTipoLogradouro.Text)
        txtLogradouro.Text = Trim(txtLogradouro.Text)
        txtNumero.Text = Trim(txtNumero.Text)
        txtComplemento.Text = Trim(txtComplemento.Text)
        txtBairro.Text = Trim(txtBairro.Text)
        txtCidade.Text = Trim(txtCidade.Text)
        txtObs.Text = Trim(txtObs.Text)

        If txtNome.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o nome do cliente.")
            txtNome.Focus()
            Return False
        End If
        ' The four combos are required in every mode, regardless of configuration. 0 is the
        ' placeholder that inicializar_campos sets for new records when the setting is "S".
        If cmbSexo.EditValue = 0 Then
            Rotinas.mensagem("Atenção!", "Informe o sexo do cliente.")
            cmbSexo.Focus()
            Return False
        End If
        If cmbEcivil.EditValue = 0 Then
            Rotinas.mensagem("Atenção!", "Informe o estado civil do cliente.")
            cmbEcivil.Focus()
            Return False
        End If
        If cmbGrupo1.EditValue = 0 Then
            Rotinas.mensagem("Atenção!", "Informe o " + fraGrupo1.Text + " do cliente.")
            cmbGrupo1.Focus()
            Return False
        End If
        If cmbGrupo2.EditValue = 0 Then
            Rotinas.mensagem("Atenção!", "Informe o " + fraGrupo2.Text + " do cliente.")
            cmbGrupo2.Focus()
            Return False
        End If
        ' When set, wb_toda makes the whole address block (CEP, street, number, district, city)
        ' mandatory further down. wn_idade holds the computed age.
        Dim wb_toda As Boolean = False
        Dim wn_idade As Integer = 0
        With dsClientes.Tables("clientes_configura").Rows(0)
            If .Item("nascimento") = "O" Then
                If dtNascimento.EditValue = Nothing Then
                    Rotinas.mensagem("Atenção!", "Informe a data de nascimento do cliente.")
                    dtNascimento.Focus()
                    Return False
                End If
            End If
            If Not (dtNascimento.EditValue = Nothing) Then
                ' DateDiff by year counts calendar-year boundaries crossed, not completed
                ' birthdays. Someone born in December and checked in January fourteen years later
                ' gets 14 while still 13. Any filled date whose value falls outside 14..100 is
                ' rejected, even when the field is optional.
                wn_idade = DateDiff(DateInterval.Year, dtNascimento.DateTime, Today)
                If wn_idade < 14 Or wn_idade > 100 Then
                    Rotinas.mensagem("Atenção!", "Data de nascimento do cliente inválida.")
                    dtNascimento.Focus()
                    Return False
                End If
            End If
            ' The birthday text is checked for format only when the field is required ("O"). An
            ' optional entry is kept as typed.
            If .Item("diames") = "O" Then
                If txtDiaMes.Text = "" Then
                    Rotinas.mensagem("Atenção!", "Informe o dia/mês de aniversário do cliente.")
                    txtDiaMes.Focus()
                    Return False
                Else
                    If txtDiaMes.Text <> "" Then
                        If Not consiste_dia_mes() Then
                            Rotinas.mensagem("Atenção!", "Dia/mês de aniversário do cliente inválido.")
                            txtDiaMes.Focus()
                            Return False
                        End If
                    End If
                End If
            End If
            ' In clientesacola mode the per-phone settings are ignored and any one of the three
            ' phones is enough. Setting wb_toda then makes the address mandatory.
            If stCliente.clientesacola = True Then
                If txtFoneCel.Text = "" And txtFoneRes.Text = "" And txtFoneCom.Text = "" Then
                    Rotinas.mensagem("Atenção!", "Informe pelo menos um telefone para o cliente.")
                    txtFoneCel.Focus()
                    Return False
                Else
                    wb_toda = True
                End If
            Else
                If .Item("fonecelular") = "O" Then
                    If txtFoneCel.Text = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o telefone celular do cliente.")
                        txtFoneCel.Focus()
                        Return False
                    End If
                End If
                If .Item("foneres") = "O" Then
                    If txtFoneRes.Text = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o telefone residencial do cliente.")
                        txtFoneRes.Focus()
                        Return False
                    End If
                End If
                If .Item("fonecom") = "O" Then
                    If txtFoneCom.Text = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o telefone comercial do cliente.")
                        txtFoneCom.Focus()
                        Return False
                    End If
                End If
            End If
            ' valida telefone celular
            If Not valida_celular(txtFoneCel.Text) Then
                ' valida_celular has already shown its own confirmation prompt, so no message is
                ' repeated here. An empty phone passes that check and never reaches this line.
                txtFoneCel.Focus()
                Return False
            End If
            If .Item("email") = "O" Then
                If txtEmail.Text = "" Then
                    Rotinas.mensagem("Atenção!", "Informe o e-mail do cliente.")
                    txtEmail.Focus()
                    Return False
                End If
            End If
            ' "O" always requires the full address. "S" requires it only once a CEP has been
            ' typed, so starting an address forces completing it, while an empty CEP lets the
            ' block be skipped silently. A wb_toda already set in clientesacola mode is never
            ' cleared here.
            If .Item("endereco") = "O" Then
                wb_toda = True
            Else
                If .Item("endereco") = "S" Then
                    ' valida se necessaria se um dos campos esta preenchido e silencioso continua
                    If txtCEP.Text <> "" Then
                        wb_toda = True
                    End If
                End If
            End If
        End With
        If wb_toda Then
            If txtCEP.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe o CEP do endereço.")
                txtCEP.Focus()
                Return False
            End If
            If txtLogradouro.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe o logradouro do endereço.")
                txtLogradouro.Focus()
                Return False
            End If
            If txtNumero.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe o número do endereço.")
                txtNumero.Focus()
                Return False
            End If
            If txtBairro.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe o bairro do endereço.")
                txtBairro.Focus()
                Return False
            End If
            If txtCidade.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe a cidade do endereço.")
                txtCidade.Focus()
                Return False
            End If
        End If
        If dsClientes.Tables("clientes_configura").Rows(0).Item("obs") = "O" Then
            If txtObs.Text = "" Then
                Rotinas.mensagem("Atenção!", "Informe a observação para o cliente.")
                txtObs.Focus()
                Return False
            End If
        End If

        ' Resets the baseline so that a following selecionar_Cliente does not report the
        ' just-validated phone as altered.
        wc_fonecel = txtFoneCel.Text

        Return True

    End Function

    ''' <summary>
    ''' Asks the user to confirm cell numbers that look implausible. It returns False only when the
    ''' user declines; empty or plausible numbers return True. Despite its name, wb_valido is the
    ''' flag that marks the number as suspicious, and wb_toda carries the result.
    ''' </summary>
    Public Function valida_celular(wc_celular As String) As Boolean

        Dim wb_valido As Boolean = False
        Dim wb_toda As Boolean = True

        wc_celular = Trim(wc_celular)

        If wc_celular = "" Then
            Return True
        End If

        ' existem celulares off (verifica se é menor que 909999999 - número mais baixo de celular de SP na anatel agora)
        wc_celular = Rotinas.conteudo_linha_caracteres_validos_string(wc_celular, "0123456789")
        ' Keeps only digits, then takes the nine characters from position 3, skipping the first
        ' two digits. For "(11) 98765-4321" the digits are 11987654321 and the slice is 987654321.
        wc_celular = Microsoft.VisualBasic.Mid(wc_celular, 3, 9)
        ' This is a string comparison, character by character. 987654321 is not below 909999999
        ' because 8 > 0 at the second place, while 812345678 is below. A short slice such as "9"
        ' also counts as lower.
        If wc_celular < "909999999" Then
            wb_valido = True
        End If
        ' verifica sequencias de cinco digitos repetidos
        If Rotinas.verificar_texto_existe_string(wc_celular, "00000") Then
            wb_valido = True
        End If
        If Rotinas.verificar_texto_existe_string(wc_celular, "11111") Then
            wb_valido = True
        End If
        If Rotinas.verificar_texto_existe_string(wc_celular, "22222") Then
            wb_valido = True
        End If
        If Rotinas.verificar_texto_existe_string(wc_celular, "33333") Then
            wb_valido = True
        End If
        If Rotinas.verificar_texto_existe_string(wc_celular, "44444") Then
            wb_valido = True
        End If
        If Rotinas.verificar_texto_existe_string(wc_celular, "55555") Then
            wb_valido = True
        End If
        If Rotinas.verificar_texto_existe_string(wc_celular, "66666") Then
            wb_valido = True
        End If
        If Rotinas.verificar_texto_existe_string(wc_celular, "77777") Then
            wb_valido = True
        End If
        If Rotinas.verificar_texto_existe_string(wc_celular, "88888") Then
            wb_valido = True
        End If
        If Rotinas.verificar_texto_existe_string(wc_celular, "99999") Then
            wb_valido = True
        End If
        If wb_valido Then
            ' Declining keeps focus on the phone and returns False. Confirming accepts the number
            ' as typed.
            If Not Rotinas.confirma("Atenção!", "Telefone celular do cliente parece estar incorreto. Confirma esse telefone ?") Then
                txtFoneCel.Focus()
                wb_toda = False
            End If
        End If

        Return wb_toda

    End Function

    ''' <summary>
    ''' Besides the dd/mm layout, the separator at position 3 is never checked, so "15-08" passes
    ''' like "15/08". February allows 29 regardless of year.
    ''' </summary>
    Public Function consiste_dia_mes() As Boolean

        ' Expects the "dd/mm" layout, with the day at positions 1-2 and the month at 4-5.
        ' Non-numeric text there is rejected. For example, "31/04" gives day 31 and month 4, which
        ' is rejected.
        Dim wn_dia As Integer
        Dim wn_mes As Integer
        ' OrElse skips the month parse once the day fails. A text shorter than five characters
        ' gives a partial month slice: "12/3" yields month 3 and is accepted.
        If Not Integer.TryParse(Microsoft.VisualBasic.Mid(txtDiaMes.Text, 1, 2), wn_dia) OrElse Not Integer.TryParse(Microsoft.VisualBasic.Mid(txtDiaMes.Text, 4, 2), wn_mes) Then
            Return False
        End If

        If wn_dia < 1 Or wn_dia > 31 Then
            Return False
        End If
        If wn_mes < 1 Or wn_mes > 12 Then
            Return False
        Else
            Select Case wn_mes
                Case 2  ' Fevereiro - nao testa ano bissexto
                    If wn_dia > 29 Then
                        Return False
                    End If
                Case 4, 6, 9, 11   ' meses de 30 dias
                    If wn_dia > 30 Then
                        Return False
                    End If
            End Select
        End If

        Return True

    End Function

    ''' <summary>
    ''' On a successful selection the form disposes itself. On failure it stays open, with the
    ''' reason already shown.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        If selecionar_Cliente() Then
            MyBase.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Publishes the loaded customer into stCliente for the caller. It refuses when
    ''' wn_codigocliente is 0, meaning no stored record. It also refuses when the cell phone differs
    ''' from wc_fonecel, the value last loaded or validated, so an unsaved phone edit is not handed
    ''' on. optPessoa value 1 keeps the CPF and clears the CNPJ; any other value does the reverse.
    ''' Exceptions are reported through Rotinas.erro_comum and yield False.
    ''' </summary>
    Public Function selecionar_Cliente() As Boolean

        Try
            If wn_codigocliente = 0 Then
                Rotinas.mensagem("Atenção!", "Não foi selecionado um cliente.")
                Return False
            End If
            ' verificar se telefone foi alterado
            If wc_fonecel <> txtFoneCel.Text Then
                Rotinas.mensagem("Atenção!", "Telefone celular foi alterado. Salve o cadastro antes de selecionar.")
                Return False
            End If
            stCliente.codpessoa = CInt(optPessoa.EditValue)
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

            Return True

        Catch ex As Exception
            Rotinas.erro_comum(Err.Description)
            Return False
        End Try

    End Function

End Class
End Namespace
