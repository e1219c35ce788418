' Looks up a gift voucher by number, shows its balance, store, expiry date and movement history,
' and lets the user print either the voucher itself or a receipt for its most recent use. A
' successful lookup fills the form-level dataset dsVale and disables the number frame. Both print
' links do nothing while that frame is enabled, then read row 0 of the "valepresente" table. Every
' server call goes either straight through WebServiceLocal or through a SOAP client, depending on
' wc_tipoacesso. Before printing, alterar_status_impressao records the print on the server, and
' afterwards the matching release flag is cleared in memory.
Imports System.ServiceModel
Imports DevExpress.XtraNavBar

Namespace DalreNix
Public Class frmVP_Saldo

    ''' <summary>
    ''' Holds the last lookup result: table "valepresente", whose single voucher is read at row 0,
    ''' and table "valepresentehistorico", which feeds the grid and the use receipt.
    ''' </summary>
    Dim dsVale As New DataSet

    Private Sub frmVP_Saldo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtNumero.Focus()
    End Sub

    Private Sub frmVP_Recarga_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iniciar_campos()
    End Sub

    ''' <summary>
    ''' Puts the form back in its entry state, with the result frames hidden and the number frame
    ''' enabled. It always returns True.
    ''' </summary>
    Function iniciar_campos() As Boolean

        txtNumero.Text = ""
        fraLabel.Visible = False
        fraHistorico.Visible = False

        fraNumero.Enabled = True

        Return True

    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        ' VARIAVEIS

        Dim wd_hoje As Date
        Dim wd_validade As Date

        ' Validação

        txtNumero.Text = Trim(txtNumero.Text)
        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o número do Vale Presente.")
            txtNumero.Focus()
            Exit Sub
        End If

        Dim wl_ok As Boolean
        Dim wc_numero As String

        ' Solicita dados do servidor

        wl_ok = True
        wc_numero = txtNumero.Text

        ' "D" selects the direct call. Any other value uses the web service at the address held in
        ' wc_cnWeb.
        If wc_tipoacesso = "D" Then

            ' Chamada por Conexão Direta
            Try
                dsVale = WebServiceLocal.consultar_vale_presente_historico_saldo(wn_wregcliente, wc_numero)
            Catch ex As Exception
                wl_ok = False
            End Try

        Else

            ' Chamada por WebService
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                dsVale = ws.consultar_vale_presente_historico_saldo(wn_wregcliente, wc_numero)
                ' Close runs only on success. On failure the channel is aborted instead, because
                ' closing a faulted WCF channel throws again.
                ws.Close()
            Catch ex As Exception
                If ws IsNot Nothing Then ws.Abort()
                wl_ok = False
            End Try

        End If

        ' Runs on both the success and failure paths, before any result is checked.
        fechar_aguardando()

        If wl_ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        ' A dataset with no tables is reported like a connection failure.
        If dsVale.Tables.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        ' Verifica se achou registro
        If dsVale.Tables("valepresente").Rows.Count = 0 Then
            ' An unknown number leaves the number frame enabled, so the user can try another
            ' number.
            mensagem("Atenção!", "Vale Presente não cadastrado.")
            Exit Sub
        End If

        ' Lista no grid
        ValepresentehistoricoBindingSource.DataSource = dsVale.Tables("valepresentehistorico")

        ' The disabled number frame is the signal the print handlers use to know that dsVale holds
        ' a loaded voucher.
        fraLabel.Visible = True
        fraHistorico.Visible = True

        fraNumero.Enabled = False

        ' Verifica informações

        With dsVale.Tables("valepresente").Rows(0)

            ' "n2" gives two decimals in the current culture, so 150.5 shows as 150.50 with local
            ' separators.
            lblSaldo.Text = Format(.Item("valorsaldo"), "n2")
            lblLoja.Text = CStr(.Item("fantasia"))
            lblValidade.Text = format_data(CDate(.Item("dtvalidade")))

            ' Both dates drop their time part, and "today" comes from the server's diahoje rather
            ' than the local clock. A voucher whose validity date is today is therefore still
            ' valid, and only a strictly earlier date counts as expired.
            wd_hoje = data_sem_hora(CDate(.Item("diahoje")))
            wd_validade = data_sem_hora(CDate(.Item("dtvalidade")))

        End With

        ' Verifica validade

        If wd_validade < wd_hoje Then
            ' Only a warning: the data stays on screen and the print links stay usable.
            mensagem("Atenção!", "Vale Presente vencido.")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Prints the voucher. This is allowed only after a lookup and when the server-side liberaimp
    ''' flag is set, and it asks for confirmation and records the print on the server first.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' VARIAVEIS

        If fraNumero.Enabled = True Then Exit Sub

        If dsVale.Tables("valepresente").Rows(0).Item("liberaimp") = False Then
            mensagem("Atenção!", "Não está liberada a impresão deste Vale Presente. Solicite liberação para Retaguarda.")
            Exit Sub
        End If

        ' Pergunta

        If confirma("Impressão", "Confirma impressão do Vale Presente ?") = False Then Exit Sub

        ' Atualiza status

        If alterar_status_impressao("I") = False Then Exit Sub

        ' IMPRIME COMPROVANTE

        ' Prepara dados

        Dim ObjDataSet As New dsImpressao

        ' Fills one "valetroca" row of dsImpressao. Fields that do not apply to a plain voucher
        ' are set to empty strings.
        ObjDataSet.Tables("valetroca").Rows.Add()
        With ObjDataSet.Tables("valetroca").Rows(0)
            .Item("numero") = txtNumero.Text
            .Item("valor") = "R$ " & lblSaldo.Text
            .Item("valorrecarga") = ""
            .Item("emissao") = Format(dsVale.Tables("valepresente").Rows(0).Item("dtemissao"), "d")
            .Item("validade") = lblValidade.Text
            .Item("cliente") = ""
            .Item("cpf") = ""
            .Item("loja") = lblLoja.Text
        End With

        ' Visualiza

        Dim Relatorio As New rptValePresente

        Relatorio.lblTitulo.Text = "VALE PRESENTE"
        Relatorio.lblRecarga.Text = ""

        Relatorio.DataSource = ObjDataSet
        Relatorio.ShowPrintMarginsWarning = False
        Relatorio.ShowPreview()

        ' Atualiza memória

        dsVale.Tables("valepresente").Rows(0).Item("liberaimp") = False
        ' Clears the flag only in the loaded data, so the same print cannot be repeated from it.
        ' AcceptChanges keeps the row from being marked as modified.
        dsVale.Tables("valepresente").AcceptChanges()

    End Sub

    Private Sub navComprovante_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navComprovante.LinkClicked

        ' VARIAVEIS

        If fraNumero.Enabled = True Then Exit Sub

        ' Posiciona no ultimo uso

        Dim wn_posicao As Integer

        wn_posicao = -1

        ' Scans backwards so the latest "UTILIZAÇÃO" row wins. With rows [CARGA, UTILIZAÇÃO,
        ' UTILIZAÇÃO], index 2 is picked. This relies on the history coming in chronological
        ' order.
        For ind As Integer = dsVale.Tables("valepresentehistorico").Rows.Count - 1 To 0 Step -1

            With dsVale.Tables("valepresentehistorico").Rows(ind)

                If .Item("operacao_descricao") = "UTILIZAÇÃO" Then
                    wn_posicao = ind
                    Exit For
                End If

            End With

        Next ind

        If wn_posicao = -1 Then
            mensagem("Atenção!", "Não existe operação de UTILIZAÇÃO para impressão.")
            Exit Sub
        End If

        ' The comprovante has its own release flag, liberacomp, which is separate from liberaimp.
        If dsVale.Tables("valepresente").Rows(0).Item("liberacomp") = False Then
            mensagem("Atenção!", "Não está liberada a impresão do Comprovante. Solicite liberação para Retaguarda.")
            Exit Sub
        End If

        ' Pergunta

        If confirma("Comprovante", "Confirma impressão do comprovante de UTILIZAÇÃO ?") = False Then Exit Sub

        ' Atualiza status

        If alterar_status_impressao("C") = False Then Exit Sub

        ' IMPRIME COMPROVANTE

        Dim ObjDataSet As New dsImpressao

        With dsVale.Tables("valepresentehistorico").Rows(wn_posicao)

            ObjDataSet.Tables("valetroca").Rows.Add()
            ObjDataSet.Tables("valetroca").Rows(0).Item("numerouso") = txtNumero.Text
            ' The history stores a use as a negative value, so it is negated for the receipt. For
            ' example, -25 prints as R$ 25.00 in the current culture's format.
            ObjDataSet.Tables("valetroca").Rows(0).Item("valoruso") = "R$ " & Format(.Item("valor") * -1, "n2")
            ObjDataSet.Tables("valetroca").Rows(0).Item("valor") = "R$ " & lblSaldo.Text
            ObjDataSet.Tables("valetroca").Rows(0).Item("emissao") = Format(dsVale.Tables("valepresente").Rows(0).Item("dtemissao"), "d")
            ObjDataSet.Tables("valetroca").Rows(0).Item("validadeuso") = lblValidade.Text
            ObjDataSet.Tables("valetroca").Rows(0).Item("loja") = lblLoja.Text
            ObjDataSet.Tables("valetroca").Rows(0).Item("lojauso") = .Item("fantasia")
            ObjDataSet.Tables("valetroca").Rows(0).Item("datauso") = Format(.Item("data"), "d")

        End With

        ' Visualiza

        Dim Relatorio As New rptPresenteUso

        Relatorio.ShowPrintMarginsWarning = False
        Relatorio.DataSource = ObjDataSet
        Relatorio.ShowPreview()

        ' Atualiza memória

        dsVale.Tables("valepresente").Rows(0).Item("liberacomp") = False
        dsVale.Tables("valepresente").AcceptChanges()

    End Sub

    ''' <summary>
    ''' Tells the server to register a print of type wc_tipo: callers pass "I" for the voucher and
    ''' "C" for the use receipt. It returns False, so the caller cancels the print, if the call
    ''' throws or the server answers False.
    ''' </summary>
    Function alterar_status_impressao(ByVal wc_tipo As String) As Boolean

        ' VARIAVEIS

        Dim wn_codigo As Integer

        Dim wl_return As Boolean
        Dim wl_ok As Boolean

        ' Uses the voucher's code from the loaded row, so a lookup must already have succeeded.
        wn_codigo = CInt(dsVale.Tables("valepresente").Rows(0).Item("codigo"))

        ' Solicita dados do servidor

        wl_return = True
        wl_ok = True

        If wc_tipoacesso = "D" Then

            ' Chamada por Conexão Direta
            Try
                wl_return = WebServiceLocal.frmValePresente_impressao(wn_wregcliente, wn_codigo, wc_tipo)
            Catch ex As Exception
                wl_ok = False
            End Try

        Else

            ' Chamada por WebService
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                wl_return = ws.frmValePresente_impressao(wn_wregcliente, wn_codigo, wc_tipo)
                ws.Close()
            Catch ex As Exception
                If ws IsNot Nothing Then ws.Abort()
                ' On the web-service path, the exception text is shown before the generic database
                ' message.
                erro_comum(Err.Description)
                wl_ok = False
            End Try

        End If

        fechar_aguardando()

        If wl_ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If wl_return = False Then
            mensagem("Atenção!", "Não foi possível imprimir o Vale Troca. Verifique sua conexão com a internet e tente novamente.")
            Return False
        End If

        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form by disposing it directly.
        Me.Dispose()
    End Sub

End Class
End Namespace
