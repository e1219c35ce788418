' Fetches a set of tables from a server, lists each table's name and row count, then applies them
' as a full load to local tables. The fetch goes through WebServiceLocal when wc_tipoacesso is
' "D", and otherwise through a SOAP client aimed at wc_cnWeb. dsTabelas carries the fetched data
' from the load step to the processing step, so processing applies whatever the last load left
' there. The form disposes itself after processing.
Namespace DalreNix
Public Class frmCargaTotalNova
    ''' <summary>
    ''' Holds the tables from the last load; it is cleared or replaced on every load attempt.
    ''' </summary>
    Private dsTabelas As New DataSet
    Private Sub frmCargaTotalNova_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DsCarga.tabelas_carga.Rows.Clear()
    End Sub

    Private Sub navCarregar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCarregar.LinkClicked
        If Not Rotinas.confirma("Carregar", "Deseja carregar tabela ?") Then Exit Sub
        If Not carregar_tabelas_cliente() Then Exit Sub
        preencher_lista_tabelas()
    End Sub

    Function carregar_tabelas_cliente() As Boolean
        dsTabelas.Tables.Clear()
        Call Rotinas.exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                dsTabelas = WebServiceLocal.carregar_tabelas_Servidor(wn_wregcliente, stLoja.codigo, True, wc_versao)
            Catch ex As Exception
                ' Leaving no tables makes the count check below report the failure.
                dsTabelas.Tables.Clear()
            End Try
        Else
            Try
                Dim svc As New webLordaNor.ServiceNVSoapClient
                Try
                    svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dsTabelas = svc.carregar_tabelas_Servidor(wn_wregcliente, stLoja.codigo, True, wc_versao)
                Finally
                    ' Runs whether or not the call succeeded, so the channel is always torn down.
                    svc.Abort()
                End Try
            Catch ex As Exception
                dsTabelas.Tables.Clear()
            End Try
        End If
        Call Rotinas.fechar_aguardando()
        ' Zero tables counts as failure, even when the server replied without error.
        If dsTabelas.Tables.Count = 0 Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If
        Return True

    End Function

    Function preencher_lista_tabelas() As Boolean
        Dim lintContador As Integer
        DsCarga.tabelas_carga.Rows.Clear()
        For lintContador = 0 To dsTabelas.Tables.Count - 1
            DsCarga.tabelas_carga.Rows.Add()
            ' Fills the row that was just added, which is always the last one.
            With DsCarga.tabelas_carga.Rows(DsCarga.tabelas_carga.Rows.Count - 1)
                .Item("nome") = dsTabelas.Tables(lintContador).TableName
                .Item("qtd") = dsTabelas.Tables(lintContador).Rows.Count
            End With
        Next
        Return True
    End Function

    Private Sub navProcessar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navProcessar.LinkClicked
        If Not Rotinas.confirma("Carga", "Deseja efetuar a carga total ?") Then Exit Sub
        Dim lblnOK As Boolean = True

        stLoja.exibirmensagemerrocomunicacao = True
        Call Rotinas.exibir_aguardando()
        lblnOK = RotinasComunicacao.atualizar_tabelas_locais(True, dsTabelas)
        ' The NFC-e update runs only if the local update succeeded, so one failure skips it.
        If lblnOK Then lblnOK = AtualizarVersaoNFCe.atualizacao_tabelas_nfce(True)
        Call Rotinas.fechar_aguardando()
        If lblnOK Then
            Call Rotinas.mensagem("Carga", "Carga total efetuada com sucesso!")
        Else
            erro_comum("Não foi possível fazer carga total. Verifique o LOG de comunicação.")
        End If
        ' The form closes on both success and failure.
        Me.Dispose()
    End Sub


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
