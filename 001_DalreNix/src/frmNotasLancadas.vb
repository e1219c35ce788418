' Lists the notes entered in a date range for the current store and lets the user view their
' installments, print the grid or delete a note. Data comes from a web service, either through
' WebServiceLocal when VariaveisPublicas.wc_tipoacesso is "D" or through a SOAP client pointed at
' VariaveisPublicas.wc_cnWeb. The search result is kept in dsNotas, the grid binds to its "notas"
' table, and the other handlers read that table by the grid's current row index. Deleting runs in
' a fixed order: age limit, paid-titles check, confirmation, remote delete, then removal of the
' local row.
Namespace DalreNix
Public Class frmNotasLancadas
    ''' <summary>
    ''' Replaced on each search. Handlers index its "notas" rows with
    ''' Rotinas.wn_linhadev(GridView1), so the grid must stay bound to this same table, and the
    ''' "dias" table must come back in the same result.
    ''' </summary>
    Dim dsNotas As New DataSet
    Private Sub frmNotasLancadas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty value closes the form before it is shown. "N" or "S" shows the delete link, and
        ' any other value hides it.
        Dim wc_excluirnota As String = RotinasDados.retorna_tipo_recebimentocompleto()
        If wc_excluirnota = "" Then
            Me.Dispose()
            Exit Sub
        End If

        ' The range defaults to the current month, from its first day to its last day.
        dtLanca1.DateTime = Rotinas.primeiro_dia(Today)
        dtLanca2.DateTime = Rotinas.ultimo_dia(Today)
        DsPagar.consulta_cnota.Rows.Clear()

        If wc_excluirnota = "N" Or wc_excluirnota = "S" Then
            navExcluir.Visible = True
        Else
            navExcluir.Visible = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        Dim wd_lanca1 As Date = dtLanca1.DateTime
        Dim wd_lanca2 As Date = dtLanca2.DateTime

        Try
            Rotinas.exibir_aguardando()
            Dim ok As Boolean = True
            ' Both paths return the same DataSet. A failure only clears ok, so the wait indicator
            ' is closed before any message appears.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Try
                    dsNotas = WebServiceLocal.frmNotasLancadas_filtro(VariaveisPublicas.wn_wregcliente _
                                                          , wd_lanca1 _
                                                          , wd_lanca2 _
                                                          , VariaveisPublicas.stLoja.codigo)
                Catch ex As Exception
                    ok = False
                End Try
            Else
                Try
                    ' The endpoint address is set on each call, and Using disposes the client once
                    ' the call returns.
                    Using wsLocalInter = New DalreNix.webLordaNor.ServiceNVSoapClient
                    wsLocalInter.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                    dsNotas = wsLocalInter.frmNotasLancadas_filtro(VariaveisPublicas.wn_wregcliente _
                                                          , wd_lanca1 _
                                                          , wd_lanca2 _
                                                          , VariaveisPublicas.stLoja.codigo)
                    End Using
                Catch ex As Exception
                    ok = False
                End Try
            End If
            Rotinas.fechar_aguardando()
            If Not ok Then
                Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
                Exit Sub
            End If
            ' A returned DataSet with no tables is reported the same way as a failed call.
            If dsNotas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
                Exit Sub
            End If
            ConsultacnotaBindingSource.DataSource = dsNotas.Tables("notas")
            GridView1.Focus()
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navParcelas_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navParcelas.LinkClicked
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub
        ' Copies the selected note into the shared stPagar structure, and frmTitulos opens after
        ' the copy.
        With dsNotas.Tables("notas").Rows(Rotinas.wn_linhadev(GridView1))
            stPagar.fornecedor_fantasia = .Item("fornecedor_descricao")
            ' A DBNull note number and an empty one both become Nothing.
            If IsDBNull(.Item("nota")) Then
                stPagar.numeronf = Nothing
            Else
                If .Item("nota") = "" Then
                    stPagar.numeronf = Nothing
                Else
                    stPagar.numeronf = .Item("nota")
                End If
            End If

            stPagar.valornf = .Item("vlliquido")
            stPagar.codnota = .Item("codigo")
        End With

        ' Opened modally, so this handler waits until the installments window is closed.
        frmTitulos.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title carries the searched range, with each date in short date format "d".
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Lançamento de Notas - " + Format(dtLanca1.DateTime, "d") & " até " & Format(dtLanca2.DateTime, "d"), False)
    End Sub

    Private Sub navExcluir_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        Dim wn_qtdedias As Integer
        Dim wd_hoje As Date
        Dim wd_lanca As Date

        If Not Rotinas.linha_valida(GridView1) Then Exit Sub
        ' The day count uses the server's "hoje" from the "dias" table, not the local clock. For
        ' example, a note entered on the 1st with "hoje" on the 10th gives 9 days. With
        ' dias_excluirnota set to 7 the delete is blocked, and with it set to 9 the delete is
        ' allowed, because the test uses a strict greater-than.
        wd_hoje = dsNotas.Tables("dias").Rows(0).Item("hoje")
        wd_lanca = dsNotas.Tables("notas").Rows(Rotinas.wn_linhadev(GridView1)).Item("dtlanca")
        wn_qtdedias = DateDiff(DateInterval.Day, wd_lanca, wd_hoje)

        If wn_qtdedias > dsNotas.Tables("dias").Rows(0).Item("dias_excluirnota") Then
            Rotinas.mensagem("Atenção!", "Não é permitido excluir esta nota de acordo com as permissões configuradas na RETAGUARDA.")
            Exit Sub
        End If

        ' The code stored here is the one passed to the paid-titles check and to the remote
        ' delete.
        stPagar.codnota = dsNotas.Tables("notas").Rows(Rotinas.wn_linhadev(GridView1)).Item("codigo")
        If Not verifica_titulos_pagos(stPagar.codnota) Then
            Exit Sub
        End If
        If Not Rotinas.confirma("Excluir", "Pode excluir o lançamento do fornecedor " & dsNotas.Tables("notas").Rows(Rotinas.wn_linhadev(GridView1)).Item("fornecedor_descricao") & " ?") Then
            Exit Sub
        End If
        ' The local row is removed only after the server reports the delete succeeded.
        If Not exclui_lancamento(stPagar.codnota) Then
            Exit Sub
        End If
        ' AcceptChanges after Delete drops the row from the table, so no pending deletion stays in
        ' dsNotas.
        dsNotas.Tables("notas").Rows(Rotinas.wn_linhadev(GridView1)).Delete()
        dsNotas.Tables("notas").AcceptChanges()
    End Sub
    Function verifica_titulos_pagos(wn_codigonota As Integer) As Boolean
        Dim ok As Boolean = True
        ' -1 marks "no answer". It stays -1 if the call throws, and the service can also return
        ' it. 0 means no paid titles, and any other count blocks the delete.
        Dim titulosPago As Integer = -1
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                titulosPago = WebServiceLocal.dsPagar_verifica_titulos_pagos(VariaveisPublicas.wn_wregcliente, wn_codigonota)
            Catch ex As Exception
                ok = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Using wsLocalInter = New DalreNix.webLordaNor.ServiceNVSoapClient
                wsLocalInter.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                titulosPago = wsLocalInter.dsPagar_verifica_titulos_pagos(VariaveisPublicas.wn_wregcliente, wn_codigonota)
                End Using
            Catch ex As Exception
                ok = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If Not ok Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If titulosPago = -1 Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If Not titulosPago = 0 Then
            Rotinas.mensagem("Atenção!", "Este lançamento possui titulos pagos. Não pode ser excluído.")
            Return False
        End If
        Return True
    End Function

    Function exclui_lancamento(wn_codigonota As Integer) As Boolean
        Dim ok As Boolean = True
        ' Starts as not deleted. A thrown call and a false return both show the same connection
        ' message and return False.
        Dim excluido As Boolean = False
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                excluido = WebServiceLocal.frmNotas_Excluir(VariaveisPublicas.wn_wregcliente, wn_codigonota)
            Catch ex As Exception
                ok = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Using wsLocalInter = New DalreNix.webLordaNor.ServiceNVSoapClient
                wsLocalInter.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                excluido = wsLocalInter.frmNotas_Excluir(VariaveisPublicas.wn_wregcliente, wn_codigonota)
                End Using
            Catch ex As Exception
                ok = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If Not ok Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If Not excluido Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form and discards dsNotas along with it.
        Me.Dispose()
    End Sub

End Class
End Namespace
