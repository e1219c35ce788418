Imports DevExpress.XtraBars.Docking2010

Namespace DalreNix
''' <summary>
''' The cancellation code flow runs in a fixed order. Load hides cmdConfirma. SimpleButton3 fetches
''' the expected code for stVale.codigohistorico and compares it with the typed one. Only a match
''' reveals cmdConfirma, so the cancel call only receives a code that has been checked. On success,
''' stVale.confirma is set before the form is disposed, which lets the caller read the outcome.
''' </summary>
Public Class frmDespesaFuncionarioCancelar
    Private Sub frmDespesaFuncionarioCancelar_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtNumero.Focus()
    End Sub

    Private Sub frmDespesaFuncionarioCancelar_Load(sender As Object, e As EventArgs) Handles Me.Load
        LabelControl1.Text = stVale.descricaoaux
        ' The confirm button stays hidden until SimpleButton3 has matched the typed code against
        ' the one returned for this record.
        cmdConfirma.Visible = False
        txtNumero.Text = ""
    End Sub
    Private Sub txtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumero.KeyPress
        ' Setting Handled to True discards the keystroke, so so_numeros_dev's result decides which
        ' characters reach the box.
        e.Handled = so_numeros_dev(e, txtNumero, False)
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        txtNumero.Text = Trim(txtNumero.Text)
        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o código de cancelamento.")
            txtNumero.Focus()
            Exit Sub
        End If
        If Not IsNumeric(txtNumero.Text) Then
            mensagem("Atenção!", "Código de cancelamento inválido.")
            txtNumero.Focus()
            Exit Sub
        End If
        ' IsNumeric also accepts values with separators, such as "12,5" or "1.0", so these are
        ' rejected here to leave only whole digit strings for the comparison below.
        If InStr(1, txtNumero.Text, ",", vbTextCompare) <> 0 Or InStr(1, txtNumero.Text, ".", vbTextCompare) <> 0 Then
            mensagem("Atenção!", "Código de cancelamento inválido.")
            txtNumero.Focus()
            Exit Sub
        End If
        Dim executou As Boolean = True
        Dim stCodigo As String = ""
        exibir_aguardando()
        ' When wc_tipoacesso is "D", the local routine is called directly. Any other value goes
        ' through the SOAP client, with its endpoint set to wc_cnWeb for that call. The other two
        ' handlers follow the same split.
        If wc_tipoacesso = "D" Then
            Try
                stCodigo = pegar_codigo_cancelamento(wn_wregcliente, stVale.codigohistorico)
            Catch ex As Exception
                ' Any exception only clears executou; the error detail is dropped and the user
                ' sees a generic message after the wait screen closes.
                executou = False
            End Try
        Else
            Try
                Using wcn As New webLordaNor.ServiceNVSoapClient
                    wcn.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    stCodigo = wcn.pegar_codigo_cancelamento(wn_wregcliente, stVale.codigohistorico)
                End Using
            Catch ex As Exception
                executou = False
            End Try
        End If
        fechar_aguardando()
        If executou = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        ' This is a plain string comparison on the trimmed text, so leading zeros matter: typing
        ' "07" when the code is "7" passes the numeric checks but fails here.
        If txtNumero.Text <> stCodigo Then
            mensagem("Atenção!", "Código de cancelamento informado não está correto.")
            Exit Sub
        Else
            ' Disabling the frame freezes txtNumero, because cmdConfirma sends txtNumero.Text and
            ' must send the value that was just verified.
            fraNumero.Enabled = False
            cmdConfirma.Visible = True
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not confirma("Cancelar", "Confirma cancelamento da operação ?") Then Exit Sub
        Dim executou As Boolean = True
        Dim dtRetorno As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Finally closes the wait screen whether or not the call throws.
                dtRetorno = frmFuncionaroPD_cancelar(wn_wregcliente, txtNumero.Text, stVale.codigohistorico)
            Catch ex As Exception
                executou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Using wcn As New webLordaNor.ServiceNVSoapClient
                    wcn.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dtRetorno = wcn.frmFuncionaroPD_cancelar(wn_wregcliente, txtNumero.Text, stVale.codigohistorico)
                End Using
            Catch ex As Exception
                executou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If executou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The returned table must have at least one row with columns vf and mensagem. When vf is
        ' False the operation was refused, and mensagem is shown as the reason.
        If dtRetorno.Rows(0).Item("vf") = False Then
            erro_comum(dtRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' Setting the flag only on this success path lets the caller tell a completed cancellation
        ' from a closed form.
        stVale.confirma = True
        Me.Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closing here leaves stVale.confirma untouched, so the caller sees whatever value it held
        ' before.
        Me.Dispose()
    End Sub

    Private Sub GroupControl1_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        ' This path skips the cancellation code entirely and sends only the record key. It is
        ' gated solely by comparing the current user's description with one fixed string.
        If stUsuario.descricao <> "VELMEREX" Then
            mensagem("Atenção!", "Opção disponível apenas para o usuário VELMEREX.")
            Exit Sub
        End If
        If Not confirma("Cancelar", "Deseja cancelar o Vale Mercadoria ?") Then Exit Sub
        Dim executou As Boolean = True
        Dim dtRetorno As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = frmFuncionaroPD_cancelarVelmerex(wn_wregcliente, stVale.codigohistorico)
            Catch ex As Exception
                executou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Using wcn As New webLordaNor.ServiceNVSoapClient
                    wcn.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dtRetorno = wcn.frmFuncionaroPD_cancelarVelmerex(wn_wregcliente, stVale.codigohistorico)
                End Using
            Catch ex As Exception
                executou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If executou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If dtRetorno.Rows(0).Item("vf") = False Then
            erro_comum(dtRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        stVale.confirma = True
        Me.Dispose()
    End Sub
End Class
End Namespace
