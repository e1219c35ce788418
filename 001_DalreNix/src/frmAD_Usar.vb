' Looks up a credit record from a number the user types, shows its details and, once confirmed,
' marks the credit as used and limits the purchase amount held in stFormasDiversas. Load resets
' the screen, and the lookup button validates the input and fills tbDefeito and wn_codigodefeito.
' The confirm button relies on both of those, so it is shown only after a successful lookup that
' finds status 2. Both server calls go either through WebServiceLocal or through a SOAP client,
' depending on wc_tipoacesso.
Imports System.ServiceModel
Namespace DalreNix
Public Class frmAD_Usar
    ''' <summary>
    ''' Filled by the lookup; its first row is read again on confirm, so confirm assumes a lookup
    ''' has already succeeded.
    ''' </summary>
    Dim tbDefeito As New DataTable
    Dim tbStatusContato As New DataTable
    Dim wn_codigodefeito As Integer
    Private Sub frmAD_Usar_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtNumero.Focus()
    End Sub

    Private Sub frmVT_usar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iniciar_campos()
    End Sub
    ''' <summary>
    ''' Returns the form to entry state: only the number panel is usable, and the details and
    ''' confirm button are hidden; always returns True.
    ''' </summary>
    Public Function iniciar_campos() As Boolean
        txtNumero.Text = ""
        fraFormas.Visible = False
        cmdConfirma.Visible = False
        fraLabel.Visible = False
        fraCliente.Visible = False
        fraNumero.Enabled = True
        Return True
    End Function
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Checks run in order and stop at the first failure: empty, non-numeric, containing a
        ' comma or period, or longer than 9 characters. Nine digits stay below Integer's
        ' 2,147,483,647 limit, so the CInt below cannot overflow.
        txtNumero.Text = Trim(txtNumero.Text)
        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o número da Análise de Defeito.")
            txtNumero.Focus()
            Exit Sub
        End If
        If IsNumeric(txtNumero.Text) = False Then
            mensagem("Atenção!", "Número da Análise de Defeito inválido.")
            txtNumero.Focus()
            Exit Sub
        End If
        If InStr(1, txtNumero.Text, ",", CompareMethod.Text) <> 0 Or InStr(1, txtNumero.Text, ".", CompareMethod.Text) <> 0 Then
            mensagem("Atenção!", "Número da Análise de Defeito inválido.")
            txtNumero.Focus()
            Exit Sub
        End If
        If Len(txtNumero.Text) > 9 Then
            mensagem("Atenção!", "Número da Análise de Defeito inválido.")
            txtNumero.Focus()
            Exit Sub
        End If
        ' The entered value goes through retorna_decripto_numero, and a result of -1 is rejected
        ' as invalid.
        wn_codigodefeito = retorna_decripto_numero(CInt(Val(txtNumero.Text)))
        If wn_codigodefeito = -1 Then
            mensagem("Atenção!", "Número da Análise de Defeito inválido.")
            txtNumero.Focus()
            Exit Sub
        End If
        ' Either access path swallows its exception and only clears this flag, so a failure is
        ' reported once below.
        Dim vl_acessoweb As Boolean = True
        If wc_tipoacesso = "D" Then
            Try
                tbDefeito = WebServiceLocal.buscar_buscar_credito_analise(wn_wregcliente, wn_codigodefeito)
            Catch ex As Exception
                vl_acessoweb = False
            End Try
        Else
            Try
                Dim webLordaNor As New webLordaNor.ServiceNVSoapClient
                ' On any error the client is aborted rather than closed, and the exception is
                ' rethrown so the outer Catch clears the flag.
                Try
                    webLordaNor.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbDefeito = webLordaNor.buscar_buscar_credito_analise(wn_wregcliente, wn_codigodefeito)
                    webLordaNor.Close()
                Catch
                    webLordaNor.Abort()
                    Throw
                End Try
            Catch ex As Exception
                vl_acessoweb = False
            End Try
        End If
        fechar_aguardando()

        If vl_acessoweb = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If


        ' A table with no columns counts as an access failure, while a table with columns but no
        ' rows means the code is unknown.
        If tbDefeito.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        If tbDefeito.Rows.Count = 0 Then
            mensagem("Atenção!", "Código de Análise não cadastrado.")
            Exit Sub
        End If

        ' Details appear and the number is locked before the status check, so an unusable record
        ' is still displayed.
        fraFormas.Visible = True
        fraLabel.Visible = True
        fraCliente.Visible = True
        fraNumero.Enabled = False
        With tbDefeito.Rows(0)
            lblValor.Text = Format(.Item("valorcredito"), "n2")
            lblLoja.Text = .Item("fantasia")
            lblCliente.Text = .Item("nome")
            ' A codpessoa of 1 shows the cpf column; any other value shows cnpj.
            If .Item("codpessoa") = 1 Then
                fraCPF.Text = "CPF"
                lblCPF.Text = .Item("cpf")
            Else
                fraCPF.Text = "CNPJ"
                lblCPF.Text = .Item("cnpj")
            End If
            lblStatus.Text = .Item("descricao_status")
        End With
        ' Any status other than 2 leaves the confirm button hidden.
        If tbDefeito.Rows(0).Item("cod_statuspagamento") <> 2 Then
            mensagem("Atenção!", "Crédito da Análise de Defeito deve estar com status APROVADO para ser utilizado.")
            Exit Sub
        End If
        ' This only warns the user; the amount is actually capped in cmdConfirma_Click.
        If stFormasDiversas.valor < tbDefeito.Rows(0).Item("valorcredito") Then
            mensagem("Atenção!", "Crédito maior que o valor da compra. NÃO será devolvido valor da diferença.")
        End If
        cmdConfirma.Visible = True

    End Sub

    Private Sub txtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumero.KeyPress
        e.Handled = so_numeros_dev(e, txtNumero, False)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The prompt comes first, then the server update, then the cap and the confirma flag, so a
    ''' failed update leaves stFormasDiversas untouched.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If confirma("Usar", "Confirma utilização do Crédito ?") = False Then
            Exit Sub
        End If
        If efetivar_uso_VT() = False Then
            Exit Sub
        End If
        ' Example: a purchase of 150.00 with a credit of 100.00 sets valor to 100.00, while a
        ' purchase of 80.00 stays at 80.00.
        If stFormasDiversas.valor > tbDefeito.Rows(0).Item("valorcredito") Then
            stFormasDiversas.valor = tbDefeito.Rows(0).Item("valorcredito")
        End If
        stFormasDiversas.confirma = True
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Sends wn_codigodefeito with the fixed value 5 and stLoja.codigo, and returns True only when
    ''' column vf of the first returned row is True.
    ''' </summary>
    Public Function efetivar_uso_VT() As Boolean
        Dim vl_retorno As Boolean = True
        Dim tbStatusPagamento As New DataTable
        exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try
                tbStatusPagamento = WebServiceLocal.frmDefeitosLoja_StatusPagamento(wn_wregcliente, wn_codigodefeito, 5, stLoja.codigo)
            Catch ex As Exception
                vl_retorno = False
            End Try
        Else
            Try

                Dim webLordaNor As New webLordaNor.ServiceNVSoapClient
                Try
                    webLordaNor.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbStatusPagamento = webLordaNor.frmDefeitosLoja_StatusPagamento(wn_wregcliente, wn_codigodefeito, 5, stLoja.codigo)
                    webLordaNor.Close()
                Catch
                    webLordaNor.Abort()
                    Throw
                End Try
            Catch ex As Exception
                ' Only the SOAP path shows the exception text; both paths then show the generic
                ' message below.
                erro_comum(Err.Description)
                vl_retorno = False
            End Try
        End If
        fechar_aguardando()
        If vl_retorno = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tbStatusPagamento.Rows(0).Item("vf") = False Then
            mensagem("Atenção!", "Não foi possível utilizar o Crédito. Verifique sua conexão com a internet e tente novamente.")
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
