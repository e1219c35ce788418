Namespace DalreNix
Public Class frmCodigosCancelamentoFuncionario
    ''' <summary>
    ''' Holds the day's employee expense rows returned by the service, with each valor sign flipped.
    ''' navCancelar reads the selected entry from it using the grid row index.
    ''' </summary>
    Public tbPD As New DataTable
    ''' <summary>
    ''' Replaced with a new table each time a grouped entry is cancelled. A table with no columns
    ''' means the parcel lookup failed.
    ''' </summary>
    Public tbParcelasVM As New DataTable
    Private Sub frmCodigosCancelamentoFuncionario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the query fails, the form disposes itself instead of opening with an empty grid.
        If Not filtra_consulta() Then
            Dispose()
        End If
    End Sub
    Public Function filtra_consulta() As Boolean
        tbPD.Rows.Clear()
        Try
            exibir_aguardando()
            ' An access type of "D" sends the call to WebServiceLocal. Any other value uses a SOAP
            ' client pointed at wc_cnWeb, which is closed after the call. The other service calls
            ' in this form branch the same way.
            If wc_tipoacesso = "D" Then
                tbPD = WebServiceLocal.frmDespesasFuncionarioDia(wn_wregcliente, stLoja.codigo)
            Else
                Dim wsrc As New webLordaNor.ServiceNVSoapClient
                wsrc.Endpoint.Address = New ServiceModel.EndpointAddress(wc_cnWeb)
                tbPD = wsrc.frmDespesasFuncionarioDia(wn_wregcliente, stLoja.codigo)
                wsrc.Close()
            End If
            fechar_aguardando()
            ' The service signals failure with a table that has no columns, not with an exception.
            If tbPD.Columns.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            Dim i As Integer
            For i = 0 To tbPD.Rows.Count - 1 Step 1
                With tbPD.Rows(i)
                    ' Negates each amount, so a stored -150 shows as 150. AcceptChanges then
                    ' commits these edits so the rows are not left marked as modified.
                    .Item("valor") = .Item("valor") * -1
                End With
            Next
            tbPD.AcceptChanges()
            FuncdespesasdiaBindingSource.DataSource = tbPD
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If Not linha_valida(GridView1) Then
            Return
        End If
        Dim wc_pdfuncionario As String
        Dim wn_cancdespesas As Integer
        Dim wn_grupovm As Integer = 0
        With tbPD.Rows(wn_linhadev(GridView1))
            ' For a grouped entry, the code is built from the group number. Otherwise it is built
            ' from chave. wn_grupovm stays 0 for entries with no group, and the later steps use
            ' that to tell the two cases apart.
            If Not IsDBNull(.Item("grupovm")) Then
                wn_grupovm = .Item("grupovm")
                wc_pdfuncionario = gerar_cancelamento_generico(wn_grupovm)
            Else
                wc_pdfuncionario = gerar_cancelamento_generico(.Item("chave"))
            End If
            wn_cancdespesas = .Item("chave")
        End With
        If wn_grupovm <> 0 Then
            tbParcelasVM.Columns.Clear()
            tbParcelasVM = retorna_parcelas_vm(wn_grupovm)
            ' The lookup has already shown its own error, so this returns without a message.
            If tbParcelasVM.Columns.Count = 0 Then
                Return
            End If
        End If
        ' The parcel dialog only opens when a group has more than one parcel. The dialog reports
        ' back through stFuncionario.confirma, which is reset first, so closing the dialog without
        ' confirming counts as a refusal.
        If wn_grupovm <> 0 AndAlso tbParcelasVM.Rows.Count > 1 Then
            stFuncionario.confirma = False
            frmMostrarParcelasVM.ShowDialog()
            If Not stFuncionario.confirma Then
                Return
            End If
        End If

        If Not confirma("Cancelamento", "Pode gerar código de cancelamento para o lançamento ?") Then
            Return
        End If
        ' Becomes False only when the service call throws. That case gets the generic connection
        ' message instead of the server's reply.
        Dim wb_retorno As Boolean = True
        Dim tbConsulta As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbConsulta = WebServiceLocal.frmPD_GerarCancelamento(wn_wregcliente, wn_cancdespesas, wc_pdfuncionario, wn_grupovm)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsrc As New webLordaNor.ServiceNVSoapClient
                wsrc.Endpoint.Address = New ServiceModel.EndpointAddress(wc_cnWeb)
                tbConsulta = wsrc.frmPD_GerarCancelamento(wn_wregcliente, wn_cancdespesas, wc_pdfuncionario, wn_grupovm)
                wsrc.Close()
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wb_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The reply's first row carries a vf success flag and a mensagem to show when vf is
            ' false.
            With tbConsulta.Rows(0)
                If .Item("vf") = False Then
                    erro_comum(.Item("mensagem"))
                    Return
                End If
            End With
            ' wc_auxvar passes the generated code to the dialog that displays it.
            wc_auxvar = wc_pdfuncionario
            frmMostrarCodigoCancelamento.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Returns the parcel rows for a group. On failure it shows the error and returns a table with
    ''' no columns, which is the signal navCancelar checks for.
    ''' </summary>
    Public Function retorna_parcelas_vm(ByVal wn_grupovm As Integer) As DataTable
        Dim tbParcelas As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbParcelas = web_carrega_cadastro_padrao_int(wn_wregcliente, "func_pdfuncionario", "vencimento", "grupovm", wn_grupovm)
            Else
                Dim coreCliente As New webLordaNor.ServiceNVSoapClient
                coreCliente.Endpoint.Address = New ServiceModel.EndpointAddress(wc_cnWeb)
                tbParcelas = coreCliente.web_carrega_cadastro_padrao_int(wn_wregcliente, "func_pdfuncionario", "vencimento", "grupovm", wn_grupovm)
                coreCliente.Close()
            End If
            fechar_aguardando()
            If tbParcelas.Columns.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            ' Clears the columns so the caller sees the same no-columns failure signal that a bad
            ' service reply produces.
            tbParcelas.Columns.Clear()
        End Try
        Return tbParcelas
    End Function

    ''' <summary>
    ''' Pads the number to 9 digits and appends three check digits, each computed over the string
    ''' built so far. Leading zeros are then dropped, so 42 becomes "42" followed by the three
    ''' digits.
    ''' </summary>
    Public Function gerar_cancelamento_generico(ByVal wn_codigo As Integer) As String
        Dim wc_codigo As String = strzeron(wn_codigo, 9)
        Dim wc_auxdv As String
        Dim wc_retorno As String = ""
        Dim i As Integer
        Dim wn_tam As Integer
        Dim fl_zera As Boolean = True

        wc_auxdv = gera_digito_modulo11(wc_codigo)
        wc_codigo = wc_codigo & wc_auxdv
        wc_auxdv = gera_digito_modulo11(wc_codigo)
        wc_codigo = wc_codigo & wc_auxdv
        wc_auxdv = gera_digito_modulo11(wc_codigo)
        wc_codigo = wc_codigo & wc_auxdv
        wn_tam = Len(wc_codigo)
        For i = 1 To wn_tam Step 1
            ' Only zeros before the first non-zero digit are skipped. Zeros after it are kept. A
            ' string of all zeros returns an empty result.
            If fl_zera Then
                If Mid(wc_codigo, i, 1) <> "0" Then
                    fl_zera = False
                    wc_retorno = wc_retorno & Mid(wc_codigo, i, 1)
                End If
            Else
                wc_retorno = wc_retorno & Mid(wc_codigo, i, 1)
            End If
        Next

        Return wc_retorno
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form by disposing it.
        Dispose()
    End Sub
End Class
End Namespace
