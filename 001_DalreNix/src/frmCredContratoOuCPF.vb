' Takes a contract number or CPF typed by the user, validates it, and looks up the client through
' either a local service or a SOAP web service. On success it stores the client code in stCliente
' and disposes the form. The Enter key and the confirm button both run buscar_cliente, and
' SimpleButton6 disposes the form without a lookup. The lookup depends on shared state:
' wc_tipoacesso, wc_cnWeb, wn_wregcliente and stCrediario.consultaacordo.
Namespace DalreNix
Public Class frmCredContratoOuCPF
    Private Sub frmCredContratoOuCPF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtNumero.Text = ""
    End Sub

    Private Sub txtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumero.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If buscar_cliente() Then
                Me.Dispose()
            End If
        Else
            ' Any key other than Enter is filtered here: digits, backspace (8), '.' (46) and '-'
            ' pass, so a masked CPF such as 123.456.789-09 can be typed, and every other key is
            ' swallowed.
            If Not (Char.IsNumber(e.KeyChar)) And Not (Convert.ToInt32(e.KeyChar) = 8) And Not (Convert.ToInt32(e.KeyChar) = 46) And Not (e.KeyChar = "-") Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        End If
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If buscar_cliente() Then
            Me.Dispose()
        End If
    End Sub
    'buscar cliente
    Public Function buscar_cliente() As Boolean
        Dim wc_cpf As String = ""
        Dim wc_contrato As String = ""
        txtNumero.Text = Trim(txtNumero.Text)
        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o Número do Contrato ou CPF do Cliente.")
            txtNumero.Focus()
            buscar_cliente = False
            Exit Function
        End If
        ' Input of 11 or more characters is treated as a CPF and shorter input as a contract
        ' number; for example "123.456.789-09" (14 characters) takes the CPF branch, while "12345"
        ' is a contract.
        If Len(txtNumero.Text) >= 11 Then
            wc_cpf = conteudo_linha_caracteres_validos_string(txtNumero.Text, "0123456789")
            wc_cpf = Trim(wc_cpf)
            ' Exactly 11 digits must remain after stripping, so 12 digits are rejected, and so is
            ' "1234567890a", which keeps only 10.
            If Len(wc_cpf) <> 11 Then
                mensagem("Atenção!", "Número não corresponde a um número de contrato válido ou CPF.")
                txtNumero.Focus()
                buscar_cliente = False
                Exit Function
            End If
            ' Rebuilds the mask, so 12345678909 becomes 123.456.789-09; it is written back to the
            ' text box, and Valida_CPF receives the masked form.
            wc_cpf = Mid(wc_cpf, 1, 3) + "." + Mid(wc_cpf, 4, 3) + "." + Mid(wc_cpf, 7, 3) + "-" + Mid(wc_cpf, 10, 2)
            txtNumero.Text = wc_cpf
            If wc_cpf = "000.000.000-00" Then
                mensagem("Atenção!", "CPF inválido.")
                txtNumero.Focus()
                buscar_cliente = False
                Exit Function
            Else
                If Not (Valida_CPF(wc_cpf)) Then
                    mensagem("Atenção!", "Número de CPF inválido.")
                    txtNumero.Focus()
                    buscar_cliente = False
                    Exit Function
                End If
            End If
        Else
            ' A contract number may not contain the CPF punctuation, so a short entry such as
            ' "123.4" is rejected instead of searched.
            If verificar_texto_existe_string(txtNumero.Text, ".") = True Then
                mensagem("Atenção!", "Número não corresponde a um número de contrato válido.")
                txtNumero.Focus()
                buscar_cliente = False
                Exit Function
            End If
            If verificar_texto_existe_string(txtNumero.Text, "-") = True Then
                mensagem("Atenção!", "Número não corresponde a um número de contrato válido.")
                txtNumero.Focus()
                buscar_cliente = False
                Exit Function
            End If
            wc_contrato = txtNumero.Text
        End If

        ' wp_confirma records an exception from either service path, and the waiting indicator is
        ' closed before any error is shown.
        Dim wp_confirma As Boolean = True
        Dim dtCliente As New DataTable

        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                dtCliente = WebServiceLocal.frmCredBuscarCodigoCliente(wn_wregcliente, wc_contrato, wc_cpf, stCrediario.consultaacordo)
            Catch ex As Exception
                wp_confirma = False
            End Try
        Else
            Try
                Dim webLordaNor As New webLordaNor.ServiceNVSoapClient
                Try
                    ' The endpoint is taken from wc_cnWeb on every call. On failure the client is
                    ' aborted instead of closed, and the exception is rethrown so the outer catch
                    ' marks the failure.
                    webLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dtCliente = webLordaNor.frmCredBuscarCodigoCliente(wn_wregcliente, wc_contrato, wc_cpf, stCrediario.consultaacordo)
                    webLordaNor.Close()
                Catch
                    webLordaNor.Abort()
                    Throw
                End Try
            Catch ex As Exception
                wp_confirma = False
            End Try
        End If
        fechar_aguardando()
        If Not (wp_confirma) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            buscar_cliente = False
            Exit Function
        End If
        ' A table with no columns counts as a database failure, which is distinct from zero rows,
        ' meaning not found.
        If dtCliente.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            buscar_cliente = False
            Exit Function
        End If
        If dtCliente.Rows.Count = 0 Then
            ' Only one of wc_contrato and wc_cpf is filled, so an empty contract means this was a
            ' CPF search; the contract message changes with consultaacordo.
            If wc_contrato <> "" Then
                If stCrediario.consultaacordo Then
                    mensagem("Atenção!", "Número de Contrato não encontrado ou Contrato não está Pendente.")
                Else
                    mensagem("Atenção!", "Número de Contrato não encontrado ou Contrato Quitado.")
                End If
            Else
                mensagem("Atenção!", "CPF não encontrado.")
            End If
            buscar_cliente = False
            Exit Function
        End If
        ' A CPF search may return several rows, and the first is used. For a contract, more than
        ' one row is ambiguous, so the user is asked for the CPF.
        If wc_contrato = "" Then
        Else
            If dtCliente.Rows.Count > 1 Then
                mensagem("Atenção!", "Contrato com número duplicado. Informe o CPF do cliente.")
                buscar_cliente = False
                Exit Function
            End If
        End If
        stCliente.confirma = True
        ' codigocliente is converted with CInt, and stCliente.confirma is set to True only on this
        ' path.
        stCliente.codigo = CInt(dtCliente.Rows(0)("codigocliente"))
        buscar_cliente = True
    End Function
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
