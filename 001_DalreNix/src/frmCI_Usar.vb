' Lets the user pick a credit contract by number, check it against the current sale and commit it
' as the sale's payment. validar_contrato loads the contract and client into the shared
' dsCrediario, either through WebServiceLocal or a SOAP client, depending on wc_tipoacesso. If
' every check passes, it locks the number field and reveals the confirm button. cmdConfirma_Click
' then calls efetivar_uso_CI to change the contract status remotely. Afterwards it writes the
' instalment count and confirmation into stFormasDiversas and, when needed, fills the client on
' frmFecharVenda. Because confirmation reads Rows(0) of dsCrediario, it is reachable only after a
' successful validation.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Namespace DalreNix
Public Class frmCI_Usar
    ''' <summary>
    ''' Filled by validar_contrato and read later by cmdConfirma_Click and efetivar_uso_CI, so it
    ''' must hold a validated contract before confirmation.
    ''' </summary>
    Dim dsCrediario As New DataSet

    Private Sub frmCI_Usar_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus is set on Shown rather than Load because the control is not yet visible during
        ' Load.
        txtNumero.Focus()
    End Sub

    Private Sub frmCI_Usar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iniciar_campos()
    End Sub

    ''' <summary>
    ''' Resets the form to its entry state. The confirm button and result frames stay hidden until a
    ''' contract validates.
    ''' </summary>
    Function iniciar_campos() As Boolean

        txtNumero.Text = ""

        cmdConfirma.Visible = False
        fraLabel.Visible = False
        fraCliente.Visible = False

        fraNumero.Enabled = True

        Return True

    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        validar_contrato()
    End Sub

    Function validar_contrato() As Boolean

        Dim ok As Boolean

        ' Trimming first means input that is only spaces counts as empty.
        txtNumero.Text = Trim(txtNumero.Text)

        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o Número do Contrato.")
            txtNumero.Focus()
            Return False
        End If

        ok = True
        ' "D" uses the in-process WebServiceLocal; any other value goes through the SOAP client at
        ' wc_cnWeb. Both paths fill the same DataSet.
        If wc_tipoacesso = "D" Then
            Try
                dsCrediario = WebServiceLocal.frmCredCarregaContratoCrediario(wn_wregcliente, txtNumero.Text)
            Catch ex As Exception
                ok = False
            End Try
        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                dsCrediario = ws.frmCredCarregaContratoCrediario(wn_wregcliente, txtNumero.Text)

            Catch ex As Exception
                ok = False
            Finally
                ' Abort is called whether the call succeeded or threw, so the client channel is
                ' never left open.
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If

        fechar_aguardando()

        If ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' An empty DataSet is treated as an access failure, not as a missing contract.
        If dsCrediario.Tables.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If dsCrediario.Tables("cred_contrato").Rows.Count = 0 Then
            mensagem("Atenção!", "Contrato não encontrado.")
            Return False
        End If

        ' Only status 1 is accepted. Any other value rejects the contract.
        If dsCrediario.Tables("cred_contrato").Rows(0).Item("codstatus") <> 1 Then
            mensagem("Atenção!", "Contrato não está com Status para fechamento de venda.")
            Return False
        End If

        If dsCrediario.Tables("cred_contrato").Rows(0).Item("tipoacordo") = 1 Then
            mensagem("Atenção!", "Contrato de Acordo não pode ser usado para fechamento de venda.")
            Return False
        End If

        ' The contract balance must equal the sale amount exactly. For example, vlsaldo 150
        ' against valor 120 is rejected, and the message shows 150,00 or 150.00 depending on the
        ' culture.
        If dsCrediario.Tables("cred_contrato").Rows(0).Item("vlsaldo") <> stFormasDiversas.valor Then
            mensagem("Atenção!", "Este Contrato tem um saldo a receber de " + Format(dsCrediario.Tables("cred_contrato").Rows(0).Item("vlsaldo"), "n2") + ".")
            Return False
        End If

        fraLabel.Visible = True
        fraCliente.Visible = True

        ' Locking the number prevents editing it after validation, so the confirmed contract
        ' matches dsCrediario.
        fraNumero.Enabled = False

        With dsCrediario.Tables("cred_contrato").Rows(0)
            lblCompra.Text = Format(.Item("vlcompra"), "n2")
            lblEntrada.Text = Format(.Item("vlentrada"), "n2")
            lblFinanciado.Text = Format(.Item("vlsaldo"), "n2")
            lblParcelas.Text = Format(.Item("qtdparcelas"), "n0")
        End With

        lblCliente.Text = dsCrediario.Tables("clientes").Rows(0).Item("nome")

        cmdConfirma.Visible = True

        Return True

    End Function

    Private Sub txtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumero.KeyPress

        ' Enter runs validation. Any other key is discarded when so_numeros_dev returns True.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            validar_contrato()
        Else
            e.Handled = so_numeros_dev(e, txtNumero, False)
        End If

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes without setting stFormasDiversas.confirma, so the caller sees no confirmation.
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If confirma("Crediário", "Confirma efetivação do Crediário ?") = False Then
            Exit Sub
        End If

        ' The remote status change must succeed before any sale state is touched.
        If efetivar_uso_CI() = False Then
            Exit Sub
        End If

        stFormasDiversas.qtdparcelas = dsCrediario.Tables("cred_contrato").Rows(0).Item("qtdparcelas")
        stFormasDiversas.confirma = True

        ' em casos de arrancadas, o cliente na tela de fechar venda não é escolhido, primeiro  a opção de CI é clicada, 
        ' nesse caso ele preenche o cliente dessa conta (se não existir)

        If frmFecharVenda.wn_codigoclienteescolhido = 0 Then
            With dsCrediario.Tables("clientes").Rows(0)
                frmFecharVenda.wn_codpessoaescolhido = .Item("codpessoa")
                frmFecharVenda.wc_nomeescolhido = .Item("nome")
                frmFecharVenda.wc_cpfescolhido = .Item("cpf")
                frmFecharVenda.wc_cnpjescolhido = .Item("cnpj")
                frmFecharVenda.wn_codigoclienteescolhido = dsCrediario.Tables("cred_contrato").Rows(0).Item("codcli")
            End With

            frmFecharVenda.lblNomeCliente.Text = Trim(frmFecharVenda.wc_nomeescolhido)

            ' Person type 1 shows the CPF; any other value shows the CNPJ.
            If frmFecharVenda.wn_codpessoaescolhido = 1 Then
                frmFecharVenda.lblCPF.Text = frmFecharVenda.wc_cpfescolhido
            Else
                frmFecharVenda.lblCPF.Text = frmFecharVenda.wc_cnpjescolhido
            End If

            frmFecharVenda.fraCliente.CustomHeaderButtons.Item(1).Properties.Visible = True

            frmFecharVenda.fraCliente.Refresh()

        End If

        Me.Dispose()

    End Sub

    Function efetivar_uso_CI() As Boolean

        Dim ok As Boolean
        Dim dtStatus As New DataTable
        Dim codigo As Integer

        ok = True
        codigo = dsCrediario.Tables("cred_contrato").Rows(0).Item("codigo")

        exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try
                ' The contract code comes from the validated row, along with the fixed value 2 and
                ' the store code.
                dtStatus = WebServiceLocal.frmCredStatusContrato_novo(wn_wregcliente, codigo, 2, stLoja.codigo)
            Catch ex As Exception
                ok = False
            End Try
        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                dtStatus = ws.frmCredStatusContrato_novo(wn_wregcliente, codigo, 2, stLoja.codigo)
            Catch ex As Exception
                ' In the SOAP path the exception text is shown, and the generic access error below
                ' follows it.
                erro_comum(Err.Description)
                ok = False
            Finally
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If

        fechar_aguardando()

        If ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' The service reports its own success in column vf. When vf is False, its mensagem text is
        ' shown and the use is refused.
        If dtStatus.Rows(0).Item("vf") = False Then
            erro_comum(dtStatus.Rows(0).Item("mensagem"))
            Return False
        End If

        Return True

    End Function

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        ' Cleared first, so an empty value after the dialog means nothing was chosen. A chosen
        ' contract goes through the same validation as typed input.
        stFormasDiversas.ncontrato = ""
        frmContratosClienteCPF.ShowDialog()
        If stFormasDiversas.ncontrato = "" Then
            Exit Sub
        End If
        txtNumero.Text = stFormasDiversas.ncontrato
        validar_contrato()

    End Sub

End Class
End Namespace
