' Ribbon handlers on a support form open the NFC-e dialogs, refresh the emitter configuration and
' switch NFC-e emission between online and offline. The configuration refresh runs a fixed chain
' of helpers and stops at the first one that fails. Test emission, test cancellation and number
' voiding are refused while verificar_se_offline reports offline. The online/offline switch writes
' the loja table over cnTransmissao inside one transaction and then refreshes the queue bar.
Namespace DalreNix
Public Class frmSuporteOpcoes
    Private Sub ribEmissor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribEmissor.ItemClick
        frmNFCeEmissor.ShowDialog()
    End Sub
    Private Sub ribForcarAtualizacao_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribForcarAtualizacao.ItemClick
        ' bVersao2 picks which configuration set puxar_configuracoes_nfce pulls for the store.
        Dim bVersao2 As Boolean : bVersao2 = False

        If Not Rotinas.confirma("Emissor", "Deseja atualizar as configurações do Emissor ?") Then Exit Sub

        ' Each helper in this chain gets True and returns False on failure; the handler just
        ' exits, and nothing already written by an earlier step is undone here.
        If gravar_idNFCeDetalhada_nfce_local(True) = False Then
            Exit Sub
        End If

        Dim wn_retorno_idNFCeDetalhada = verificar_emissor_detalhado(True)
        ' -1 aborts with a message, 1 selects the first version and 2 the second; any other value
        ' falls through with bVersao2 still False.
        Select Case wn_retorno_idNFCeDetalhada
            Case -1
                Rotinas.mensagem("Atenção!", "Não foi possível identificar emissor detalhado.")
                Exit Sub
            Case 1
                bVersao2 = False
            Case 2
                bVersao2 = True
        End Select

        Dim tbConfiguracoes As New DataTable
        tbConfiguracoes = puxar_configuracoes_nfce(bVersao2, stLoja.codigo, True)
        ' An empty table ends the refresh without a message, so the user sees no success notice.
        If Rotinas.tb_Vazia(tbConfiguracoes) Then Exit Sub

        If gravar_configuracoes_nfce_local(tbConfiguracoes, True) = False Then
            Exit Sub
        End If

        If atualizar_ini_e_variaveis(True, True) = False Then
            Exit Sub
        End If

        Rotinas.mensagem("Atenção!", "Atualização efetuada com sucesso.")
    End Sub
    Private Sub ribINI_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribINI.ItemClick
        frmNFCeACBrINI.ShowDialog()
    End Sub

    Private Sub ribEmitirTeste_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribEmitirTeste.ItemClick
        ' Emission, cancellation and voiding need the online service, so each is refused while
        ' offline mode is active.
        If verificar_se_offline() Then
            Rotinas.mensagem("Atenção!", "Sistema de emissão de NFC-e está offline no momento.")
            Exit Sub
        End If

        frmNFCeEmitirTeste.ShowDialog()

    End Sub
    Private Sub ribCancelarTeste_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribCancelarTeste.ItemClick
        If verificar_se_offline() Then
            Rotinas.mensagem("Atenção!", "Sistema de emissão de NFC-e está offline no momento.")
            Exit Sub
        End If

        frmNFCeCancelar.ShowDialog()

    End Sub

    Private Sub ribNumeroNFCe_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribNumeroNFCe.ItemClick
        frmNFCeNumeracao.ShowDialog()
    End Sub

    Private Sub ribInutilizarNumero_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribInutilizarNumero.ItemClick
        If verificar_se_offline() Then
            Rotinas.mensagem("Atenção!", "Sistema de emissão de NFC-e está offline no momento.")
            Exit Sub
        End If

        frmNFCeInutilizar.ShowDialog()
    End Sub
    Private Sub cmdOnLine_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOnLine.ItemClick
        ' The off buttons pass 1, 4 or 24 hours; on ignores the hour count.
        NFCe_ViradaOnOff_Velmerex("on")
    End Sub

    Private Sub cmdOff1hora_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOff1hora.ItemClick
        NFCe_ViradaOnOff_Velmerex("off", 1)
    End Sub

    Private Sub cmdOff4horas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOff4horas.ItemClick
        NFCe_ViradaOnOff_Velmerex("off", 4)
    End Sub

    Private Sub cmdOff24horas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOff24horas.ItemClick
        NFCe_ViradaOnOff_Velmerex("off", 24)
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then runs exactly one of two prepared updates in a transaction;
    ''' returns True only after a commit.
    ''' </summary>
    Function NFCe_ViradaOnOff_Velmerex(wc_chave As String, Optional wn_horas As Integer = 0) As Boolean
        Dim wc_msgs As String, wcmd_1 As SqlClient.SqlCommand, wcmd_2 As SqlClient.SqlCommand

        wc_msgs = ""
        If wc_chave = "on" Then
            wc_msgs = "Deseja alterar emissão de NFC-e para OnLine ?"
        Else
            ' Only 1, 4 and 24 have messages; any other count leaves wc_msgs empty and the
            ' confirmation is still shown.
            Select Case wn_horas
                Case 1
                    wc_msgs = "Deseja alterar emissão de NFC-e para OffLine (1 hora) ?"
                Case 4
                    wc_msgs = "Deseja alterar emissão de NFC-e para OffLine (4 horas) ?"
                Case 24
                    wc_msgs = "Deseja alterar emissão de NFC-e para OffLine (24 horas) ?"
            End Select
        End If

        If Rotinas.confirma("Atenção", wc_msgs) = False Then
            Return False
        End If

        wcmd_1 = New SqlClient.SqlCommand
        wcmd_1.Connection = cnTransmissao
        ' With no WHERE clause, both updates change every row of loja.
        wcmd_1.CommandText = "update loja set NFCeOffLine=0,NFCeOffLineInicio=null"

        wcmd_2 = New SqlClient.SqlCommand
        wcmd_2.Connection = cnTransmissao
        wcmd_2.CommandText = "update loja set NFCeOffLine=1,NFCeOffLineInicio=@pNFCeOffLineInicio"
        wcmd_2.Parameters.Add("pNFCeOffLineInicio", SqlDbType.SmallDateTime)
        ' The stored start is now plus wn_horas: at 10:00 with 4 hours it stores 14:00;
        ' SmallDateTime keeps minute precision.
        wcmd_2.Parameters("pNFCeOffLineInicio").Value = Now.AddHours(wn_horas)

        Dim vSQLTrans As SqlClient.SqlTransaction
        ' Opening and beginning the transaction sit in their own Try, so a failure there closes
        ' the connection and returns without calling Rollback on a transaction that never started.
        Try
            Rotinas.abrir_cnSQL(cnTransmissao)
            vSQLTrans = cnTransmissao.BeginTransaction
            wcmd_1.Transaction = vSQLTrans
            wcmd_2.Transaction = vSQLTrans
        Catch ex As Exception
            Rotinas.fechar_cn(cnTransmissao)
            Rotinas.mensagem("Atenção!", "Não foi possível alterar emissão de NFC-e." & vbCrLf & ex.Message)
            Return False
        End Try
        Try

            ' A key other than "on" or "off" runs neither command but still commits and returns
            ' True.
            Select Case wc_chave
                Case "on"
                    wcmd_1.ExecuteNonQuery()
                Case "off"
                    wcmd_2.ExecuteNonQuery()
            End Select

            vSQLTrans.Commit()
            Rotinas.fechar_cn(cnTransmissao)
        Catch ex As Exception
            vSQLTrans.Rollback()
            Rotinas.fechar_cn(cnTransmissao)
            Rotinas.mensagem("Atenção!", "Não foi possível alterar emissão de NFC-e." & vbCrLf & ex.Message)
            Return False
        End Try

        ' The queue bar is refreshed only after a successful commit.
        Call RotinasDados.acerta_barra_fila()
        Return True
    End Function

    Private Sub cmdSair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick
        ' Disposing the form closes it; any later use of this instance needs a new one.
        Call Me.Dispose()
    End Sub

End Class
End Namespace
