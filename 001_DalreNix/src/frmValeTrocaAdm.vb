' Lists a client's exchange vouchers ("Vale Troca") and prints either a voucher or a receipt of
' its use. On load the store table is fetched and bound. A search by voucher number or by CPF
' fills tbVale, which feeds GridView2. Each remote call goes through WebServiceLocal when
' wc_tipoacesso is "D"; otherwise it uses a SOAP client pointed at wc_cnWeb, which is aborted
' afterwards. Printing first registers the action on the server ("I" or "C"), then clears the
' row's release flag locally and previews a one-row dsImpressao report, so tbLoja must already be
' loaded to resolve store names.
Imports DevExpress.XtraReports.UI

Namespace DalreNix
Public Class frmValeTrocaAdm

    ''' <summary>
    ''' Holds the result of the last search. The row index from wn_linhadev(GridView2) is used
    ''' directly as an index into this table, so the grid must stay bound to it.
    ''' </summary>
    Public tbVale As New DataTable
    ''' <summary>
    ''' Store list, used as the binding source for LojaBindingSource and by find_dataset to turn a
    ''' store code into its fantasia name on printouts.
    ''' </summary>
    Public tbLoja As New DataTable

    Private Sub frmValeTrocaAdm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' On failure carregar_dataset has already shown its error, so the form is only disposed
        ' here.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Value 1 means search by number; the two Enabled lines below match what
        ' RadioGroup5_SelectedIndexChanged sets for that value.
        RadioGroup5.EditValue = 1
        TextEdit1.Text = ""
        txtCPF.Text = ""
        TextEdit1.Enabled = True
        txtCPF.Enabled = False

    End Sub

    ''' <summary>
    ''' Returns False if the call throws or if the returned table has no columns. In either case it
    ''' shows the same error. On success it rebinds the stores and rebuilds sim_nao with 0/NÃO and
    ''' 1/SIM.
    ''' </summary>
    Function carregar_dataset() As Boolean

        Dim ok As Boolean

        tbVale.Rows.Clear()
        tbLoja.Rows.Clear()

        exibir_aguardando()

        ok = True

        If wc_tipoacesso = "D" Then
            Try
                tbLoja = WebServiceLocal.carregar_lojas_resumo_servidor(wn_wregcliente)
            Catch ex As Exception
                ok = False
            End Try
        Else
            ' Declared outside the Try as Nothing so the Finally can test it even if the
            ' constructor throws.
            Dim objnv As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                objnv = New webLordaNor.ServiceNVSoapClient
                objnv.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tbLoja = objnv.carregar_lojas_resumo_servidor(wn_wregcliente)
            Catch ex As Exception
                ok = False
            Finally
                ' Abort runs on both success and failure; a new proxy is built for every call.
                If objnv IsNot Nothing Then objnv.Abort()
            End Try
        End If

        fechar_aguardando()

        If ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' A table with no schema counts as a failed load, just like an exception.
        If tbLoja.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' Clearing first keeps the two added rows at indexes 0 and 1, which the Rows(0) and
        ' Rows(1) assignments rely on.
        DsPremio.sim_nao.Rows.Clear()
        DsPremio.sim_nao.Rows.Add()
        DsPremio.sim_nao.Rows(0).Item("codigo") = 0
        DsPremio.sim_nao.Rows(0).Item("descricao") = "NÃO"

        DsPremio.sim_nao.Rows.Add()
        DsPremio.sim_nao.Rows(1).Item("codigo") = 1
        DsPremio.sim_nao.Rows(1).Item("descricao") = "SIM"

        LojaBindingSource.DataSource = tbLoja

        Return True

    End Function

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress

        ' so_numeros_dev decides whether the key is suppressed; the Enter test below runs either
        ' way.
        e.Handled = so_numeros_dev(e, TextEdit1, False)

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            TextEdit1.Text = Trim(TextEdit1.Text)
            ' Enter on an empty field does nothing, instead of showing the warning
            ' filtrar_vale_troca would give.
            If TextEdit1.Text = "" Then
                Exit Sub
            End If
            filtrar_vale_troca()
        End If

    End Sub

    Private Sub txtCPF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCPF.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtCPF.Text = Trim(txtCPF.Text)
            If txtCPF.Text = "" Then
                Exit Sub
            End If
            filtrar_vale_troca()
        End If

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        filtrar_vale_troca()

    End Sub

    ''' <summary>
    ''' Validates only the input of the active mode, then replaces tbVale with the server result. It
    ''' returns False on validation or load failure; the callers shown ignore the value.
    ''' </summary>
    Function filtrar_vale_troca() As Boolean

        Select Case RadioGroup5.EditValue
            Case 1
                TextEdit1.Text = Trim(TextEdit1.Text)
                If TextEdit1.Text = "" Then
                    mensagem("Atenção!", "Informe o número do Vale Troca.")
                    TextEdit1.Focus()
                    Return False
                End If
            Case 2
                txtCPF.Text = Trim(txtCPF.Text)
                If Valida_CPF(txtCPF.Text) = False Then
                    mensagem("Atenção!", "CPF informado para consulta inválido.")
                    txtCPF.Focus()
                    Return False
                End If
        End Select

        'CARREGA OS VALES

        Dim ok As Boolean

        ' On a failed call tbVale keeps this now-empty table, so the grid shows no rows.
        tbVale.Rows.Clear()

        exibir_aguardando()

        ok = True

        Dim wn_numero As Integer = 0

        ' In CPF mode wn_numero stays 0 and the number field is not parsed.
        If RadioGroup5.EditValue = 1 Then
            wn_numero = CInt(TextEdit1.Text)
        End If

        If wc_tipoacesso = "D" Then
            Try
                tbVale = WebServiceLocal.carregar_vale_troca(wn_wregcliente, wn_numero, txtCPF.Text)
            Catch ex As Exception
                ok = False
            End Try
        Else
            Dim objnv As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                objnv = New webLordaNor.ServiceNVSoapClient
                objnv.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tbVale = objnv.carregar_vale_troca(wn_wregcliente, wn_numero, txtCPF.Text)
            Catch ex As Exception
                ok = False
            Finally
                If objnv IsNot Nothing Then objnv.Abort()
            End Try
        End If

        fechar_aguardando()

        If ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If tbVale.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' Rebinding is needed because tbVale now refers to the table returned by the call.
        ValetrocaBindingSource.DataSource = tbVale

        Return True

    End Function

    ''' <summary>
    ''' Guards run in order: a valid row, liberaimp nonzero, cod_status 1, then user confirmation.
    ''' Only after the server accepts "I" is the report built.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        If linha_valida(GridView2) = False Then
            Exit Sub
        End If

        If tbVale.Rows(wn_linhadev(GridView2))("liberaimp") = 0 Then
            mensagem("Atenção!", "Vale Troca não pode ser impresso.")
            Exit Sub
        End If

        If tbVale.Rows(wn_linhadev(GridView2))("cod_status") <> 1 Then
            mensagem("Atenção!", "Vale Troca UTILIZADO ou CANCELADO não pode ser impresso.")
            Exit Sub
        End If

        If confirma("Emitir", "Confima impressão do Vale Troca ?") = False Then
            Exit Sub
        End If

        Dim ok As Boolean
        Dim wn_codigo As Integer

        wn_codigo = tbVale.Rows(wn_linhadev(GridView2))("codigo")

        Dim ok_impr As Boolean

        ok = True

        ok_impr = True

        exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try
                ok_impr = WebServiceLocal.frmValeTroca_impressao(wn_wregcliente, wn_codigo, "I")
            Catch ex As Exception
                ok = False
            End Try
        Else
            Dim objnv As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                objnv = New webLordaNor.ServiceNVSoapClient
                objnv.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                ok_impr = objnv.frmValeTroca_impressao(wn_wregcliente, wn_codigo, "I")
            Catch ex As Exception
                ' In the SOAP path the exception text is shown, and then the generic message at
                ' the ok check. The direct path shows only the generic one.
                erro_comum(Err.Description)
                ok = False
            Finally
                If objnv IsNot Nothing Then objnv.Abort()
            End Try
        End If

        fechar_aguardando()

        If ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        ' ok_impr starts True, so this is reached only when the server explicitly returns False.
        If ok_impr = False Then
            mensagem("Atenção!", "Não foi possível imprimir o Vale Troca. Verifique sua conexão com a internet e tente novamente.")
            Exit Sub
        End If

        ' AcceptChanges leaves the row unmodified after the local change. Until the next search
        ' reloads tbVale, another click on this row stops at the liberaimp check with no server
        ' call.
        tbVale.Rows(wn_linhadev(GridView2))("liberaimp") = 0
        tbVale.Rows(wn_linhadev(GridView2)).AcceptChanges()

        'PARTE QUE GERA O RELATORIO DE IMPRESSAO DO VALE TROCA

        Dim dsRelatorio As dsImpressao = New dsImpressao
        Dim wc_cpf As String = ""

        dsRelatorio.Tables("valetroca").Rows.Add()

        With dsRelatorio.Tables("valetroca").Rows(0)
            .Item("numero") = tbVale.Rows(wn_linhadev(GridView2))("numero")
            ' "n2" formats using the current culture; for example, 1234.5 becomes "1.234,50" under
            ' pt-BR, giving "R$ 1.234,50".
            .Item("valor") = "R$ " & Format(tbVale.Rows(wn_linhadev(GridView2))("valor"), "n2")
            .Item("emissao") = Format(tbVale.Rows(wn_linhadev(GridView2))("dtemissao"), "d")
            .Item("validade") = Format(tbVale.Rows(wn_linhadev(GridView2))("dtvalidade"), "d")
            .Item("cliente") = tbVale.Rows(wn_linhadev(GridView2))("nomecliente")
            wc_cpf = tbVale.Rows(wn_linhadev(GridView2))("cpfcliente")
            ' Keeps characters 1–3 and 13–14 of the stored CPF. For example, "111.222.333-44"
            ' becomes "111.*****-44". With an 11-digit unformatted value, Mid from position 13
            ' returns "", leaving only the first three digits.
            wc_cpf = Mid(wc_cpf, 1, 3) + ".*****-" + Mid(wc_cpf, 13, 2)
            .Item("cpf") = wc_cpf
            .Item("loja") = find_dataset(tbLoja, "codigo", "fantasia", CInt(tbVale.Rows(wn_linhadev(GridView2))("cod_loja")))
            .Item("vendedor") = ""
        End With

        Dim rptVale As New rptValeTroca()
        ' Suppresses the margin warning that DevExpress can show before the preview.
        rptVale.ShowPrintMarginsWarning = False

        rptVale.DataSource = dsRelatorio

        rptVale.ShowPreview()

    End Sub

    ''' <summary>
    ''' Mirror of the voucher print, but it requires cod_status 2 and liberacomp nonzero, and it
    ''' registers "C" with the server.
    ''' </summary>
    Private Sub navComprovante_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navComprovante.LinkClicked

        If linha_valida(GridView2) = False Then
            Exit Sub
        End If

        If tbVale.Rows(wn_linhadev(GridView2))("cod_status") <> 2 Then
            mensagem("Atenção!", "Comprovante disponível apenas para Vale Troca com status UTILIZADO.")
            Exit Sub
        End If

        If tbVale.Rows(wn_linhadev(GridView2))("liberacomp") = 0 Then
            mensagem("Atenção!", "Comprovante do Vale Troca não pode ser impresso.")
            Exit Sub
        End If

        If confirma("Comprovante", "Confima impressão do Comprovante de uso do Vale Troca ?") = False Then
            Exit Sub
        End If

        Dim ok As Boolean
        Dim wn_codigo As Integer

        wn_codigo = tbVale.Rows(wn_linhadev(GridView2))("codigo")

        Dim ok_impr As Boolean

        ok = True

        ok_impr = True

        exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try
                ok_impr = WebServiceLocal.frmValeTroca_impressao(wn_wregcliente, wn_codigo, "C")
            Catch ex As Exception
                ok = False
            End Try
        Else
            Dim objnv As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                objnv = New webLordaNor.ServiceNVSoapClient
                objnv.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                ok_impr = objnv.frmValeTroca_impressao(wn_wregcliente, wn_codigo, "C")
            Catch ex As Exception
                erro_comum(Err.Description)
                ok = False
            Finally
                If objnv IsNot Nothing Then objnv.Abort()
            End Try
        End If

        fechar_aguardando()

        If ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        If ok_impr = False Then
            mensagem("Atenção!", "Não foi possível imprimir o Comprovante do Vale Troca. Verifique sua conexão com a internet e tente novamente.")
            Exit Sub
        End If

        tbVale.Rows(wn_linhadev(GridView2))("liberacomp") = 0
        tbVale.Rows(wn_linhadev(GridView2)).AcceptChanges()

        'PARTE QUE GERA O RELATORIO DE IMPRESSAO DO COMPROVANTE DE USO DO VALE TROCA

        Dim dsRelatorio As dsImpressao = New dsImpressao

        dsRelatorio.Tables("valetroca").Rows.Add()

        With dsRelatorio.Tables("valetroca").Rows(0)
            ' The voucher fields are blanked and the usage fields are filled. The cpf column gets
            ' the stored value unmasked.
            .Item("numero") = ""
            .Item("valorsaldo") = ""
            .Item("validade") = ""
            .Item("numerouso") = tbVale.Rows(wn_linhadev(GridView2))("numero")
            .Item("valoruso") = "R$ " & Format(tbVale.Rows(wn_linhadev(GridView2))("valorusado"), "n2")
            .Item("valor") = "R$ " & Format(tbVale.Rows(wn_linhadev(GridView2))("valor"), "n2")
            .Item("emissao") = Format(tbVale.Rows(wn_linhadev(GridView2))("dtemissao"), "d")
            .Item("validadeuso") = Format(tbVale.Rows(wn_linhadev(GridView2))("dtvalidade"), "d")
            .Item("cliente") = tbVale.Rows(wn_linhadev(GridView2))("nomecliente")
            .Item("cpf") = tbVale.Rows(wn_linhadev(GridView2))("cpfcliente")
            .Item("loja") = find_dataset(tbLoja, "codigo", "fantasia", CInt(tbVale.Rows(wn_linhadev(GridView2))("cod_loja")))
            ' cod_lojauso is resolved against the same tbLoja as the issuing store.
            .Item("lojauso") = find_dataset(tbLoja, "codigo", "fantasia", CInt(tbVale.Rows(wn_linhadev(GridView2))("cod_lojauso")))
            .Item("datauso") = Format(tbVale.Rows(wn_linhadev(GridView2))("dtutiliza"), "d")
        End With

        Dim rptVale As New rptValeTrocaUso()
        rptVale.ShowPrintMarginsWarning = False

        ' With the Detail band hidden, only the report's other bands are rendered.
        rptVale.Detail.Visible = False

        rptVale.DataSource = dsRelatorio

        rptVale.ShowPreview()

    End Sub


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Closes by disposing the form, the same way as a failed load.
        Me.Dispose()

    End Sub

    Private Sub RadioGroup5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup5.SelectedIndexChanged

        ' Only one input is enabled at a time. The disabled field keeps its text, and
        ' filtrar_vale_troca validates only the active one.
        If RadioGroup5.EditValue = 1 Then
            TextEdit1.Enabled = True
            TextEdit1.Focus()
            txtCPF.Enabled = False
        Else
            txtCPF.Enabled = True
            txtCPF.Focus()
            TextEdit1.Enabled = False
        End If

    End Sub

End Class
End Namespace
