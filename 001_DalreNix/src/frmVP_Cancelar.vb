Namespace DalreNix
Public Class frmVP_Cancelar
    ''' <summary>
    ''' Holds the history record loaded by the code check. cmdConfirma_Click reads cod_vale and
    ''' valor from its first row, so confirmation depends on a successful lookup having run first.
    ''' </summary>
    Dim tbVale As New DataTable

    Private Sub frmVP_Cancelar_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtNumero.Focus()
    End Sub

    Private Sub frmVP_Cancelar_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The vale frame and the confirm button stay hidden until the typed cancellation code has
        ' been matched against the record.
        fraVale.Visible = False
        cmdConfirma.Visible = False
        txtNumero.Text = ""
    End Sub

    Private Sub txtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumero.KeyPress
        ' The key is discarded whenever so_numeros_dev returns True.
        e.Handled = so_numeros_dev(e, txtNumero, False)
    End Sub

    ''' <summary>
    ''' Validates the typed code, then loads the history record for stVale.codigohistorico. It reads
    ''' directly when wc_tipoacesso is "D" and through the web service otherwise, and reveals the
    ''' confirm step only when the code equals the record's codcancela.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Dim wn_cod_cancela As Integer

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

        ' IsNumeric accepts decimal separators, so commas and periods are rejected separately. For
        ' example, "12,5" passes the check above but stops here.
        If InStr(1, txtNumero.Text, ",", vbTextCompare) <> 0 Or
            InStr(1, txtNumero.Text, ".", vbTextCompare) <> 0 Then
            mensagem("Atenção!", "Código de cancelamento inválido.")
            txtNumero.Focus()
            Exit Sub
        End If

        Dim wbol_comando As Boolean = True

        Try
            ' Text beyond the Integer range, such as "99999999999", raises OverflowException here
            ' and is reported as an invalid code.
            wn_cod_cancela = txtNumero.Text
        Catch ex As OverflowException
            mensagem("Atenção!", "Código de cancelamento inválido.")
            txtNumero.Focus()
            Exit Sub
        End Try

        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbVale = consultar_um_vale_presente_historico(wn_wregcliente, stVale.codigohistorico)
            Catch ex As Exception
                wbol_comando = False
            End Try
        Else
            ' The client is aborted in Finally on both success and failure, and the result has
            ' already been copied to tbVale.
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tbVale = ws.consultar_um_vale_presente_historico(wn_wregcliente, stVale.codigohistorico)
            Catch ex As Exception
                wbol_comando = False
            Finally
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If
        fechar_aguardando()

        If Not wbol_comando Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        ' A table with no columns is treated as an access failure, unlike a table with columns but
        ' no rows, which means the operation was not found.
        If tbVale.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        If tbVale.Rows.Count = 0 Then
            mensagem("Atenção!", "Não foi possível encontrar operação na Retaguarda.")
            Exit Sub
        End If

        ' codcancela is first checked for empty text and then compared numerically with the typed
        ' code.
        If tbVale.Rows(0)("codcancela") = "" Then
            mensagem("Atenção!", "Não foi possível encontrar operação na Retaguarda.")
            Exit Sub
        End If

        If wn_cod_cancela <> tbVale.Rows(0)("codcancela") Then
            mensagem("Atenção!", "Código de cancelamento informado não está correto.")
            Exit Sub
        End If

        ' Locking the number frame keeps the matched code from being edited before confirmation.
        fraNumero.Enabled = False
        fraVale.Visible = True
        lblNumero.Text = tbVale.Rows(0)("numero")

        cmdConfirma.Visible = True

    End Sub

    ''' <summary>
    ''' Cancels the vale in tbVale's first row, sending the client, vale code, store, user and
    ''' value. Success is read from the vf and mensagem columns of the returned table.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not confirma("Cancelar", "Confirma cancelamento da operação?") Then
            Exit Sub
        End If

        Dim wbol_comando As Boolean = True

        Dim tb As New DataTable
        Dim wn_cod_vale As Integer
        Dim wsn_valor As Single

        wn_cod_vale = tbVale.Rows(0)("cod_vale")
        wsn_valor = tbVale.Rows(0)("valor")

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = frmValePresente_cancelar(wn_wregcliente, wn_cod_vale, stLoja.codigo, stUsuario.codigo, wsn_valor)
            Catch ex As Exception
                wbol_comando = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                exibir_aguardando()
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tb = ws.frmValePresente_cancelar(wn_wregcliente, wn_cod_vale, stLoja.codigo, stUsuario.codigo, wsn_valor)
            Catch ex As Exception
                wbol_comando = False
            Finally
                If ws IsNot Nothing Then ws.Abort()
                fechar_aguardando()
            End Try
        End If

        If Not wbol_comando Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' When vf is False, the returned mensagem is shown and the form stays open.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))

            Exit Sub
        End If

        ' stVale.confirma is set before the form is disposed, so code reading stVale afterward can
        ' tell that the cancellation went through.
        stVale.confirma = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes the form without touching stVale.confirma.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
