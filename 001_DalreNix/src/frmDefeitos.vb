' Lists defect shipment authorisations for the current store in a DevExpress grid and routes each
' toolbar action to a modal dialog or a server call. The data comes either from WebServiceLocal
' when wc_tipoacesso is "D" or from a SOAP client pointed at wc_cnWeb. The form state is tb1 (grid
' rows), ds (lookup tables plus the "texto" table) and tbItensImpressao (items for printing).
' Actions pass the selected row to dialogs through the shared stDefeito, stCliente and stConfirma
' structures. A dialog's result is read back from their confirma or retorno fields after it
' closes.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.ServiceModel

Namespace DalreNix
Public Class frmDefeitos

    ''' <summary>
    ''' Grid data source, replaced on every successful filtro call; each action reads the selected
    ''' record from it by the index wn_linhadev returns.
    ''' </summary>
    Public tb1 As DataTable
    ''' <summary>
    ''' Lookup tables from filtro_basicas ("status", "analise", "pagamento", "contato") plus the
    ''' "texto" table used when printing an analysis.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Print items for the defect in stDefeito.codigo, refilled by carregar_itens_impressao just
    ''' before printing.
    ''' </summary>
    Private tbItensImpressao As New DataTable
    ''' <summary>
    ''' Win32 class style flag (CS_NOCLOSE) that disables the window's close button.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' ORing the flag into the base parameters keeps every other style the form already
            ' has.
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property

    Private Sub frmDefeitos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Lookup tables load before the grid, and the grid is only loaded if they succeed. Both
        ' calls pass False for the splash because the whole load is bracketed here.
        Dim wl_retorno As Boolean = True

        Call exibir_aguardando()

        wl_retorno = filtro_basicas(False)

        If wl_retorno Then
            wl_retorno = filtro(1, 0, False)
        End If

        Call fechar_aguardando()

        ' Any load failure disposes the form, after the error was already reported inside filtro
        ' or filtro_basicas.
        If Not wl_retorno Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Fetches defect records for the current store with the given filter and binds them to the
    ''' grid. The bar buttons pass wn_tipo 1, 2 or 3 with code 0; the code box passes 0 and the
    ''' typed number, e.g. 123 gives filtro(0, 123, True). Returns False after reporting an error.
    ''' </summary>
    Public Function filtro(ByVal wn_tipo As Integer, ByVal wn_codigo As Integer, ByVal wl_splash As Boolean) As Boolean

        If wl_splash Then
            Call exibir_aguardando()
        End If

        Dim wl_retorno As Boolean = True

        ' Both branches call the same server operation with the same arguments; only the transport
        ' differs.
        If wc_tipoacesso = "D" Then
            Try
                tb1 = WebServiceLocal.carregar_defeitos_servidor(wn_wregcliente, stLoja.codigo, wn_tipo, wn_codigo)
            Catch ex As Exception
                wl_retorno = False
            End Try
        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tb1 = ws.carregar_defeitos_servidor(wn_wregcliente, stLoja.codigo, wn_tipo, wn_codigo)
                ' On success the channel is closed normally; on any exception it is aborted
                ' instead, because Close on a faulted channel would throw again.
                ws.Close()
            Catch ex As Exception
                If ws IsNot Nothing Then ws.Abort()
                wl_retorno = False
            End Try
        End If

        If wl_splash Then
            Call fechar_aguardando()
        End If

        ' If the call threw, tb1 still holds the previous table, so the grid keeps showing the
        ' last successful result.
        If Not wl_retorno Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' A table with no columns is treated as a failed access, the same as an exception.
        If tb1.Columns.Count = 0 Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        GridControl1.DataSource = tb1

        Return True

    End Function

    ''' <summary>
    ''' Loads the lookup tables and attaches them to the grid's lookup editors, reporting an error
    ''' and returning False when the call fails or returns no tables.
    ''' </summary>
    Public Function filtro_basicas(ByVal wl_splash As Boolean) As Boolean

        If wl_splash Then
            Call exibir_aguardando()
        End If

        Dim wl_retorno As Boolean = True

        If wc_tipoacesso = "D" Then
            Try
                ds = WebServiceLocal.carregar_tabelas_basicas_defeitos_servidor(wn_wregcliente)
            Catch ex As Exception
                wl_retorno = False
            End Try
        Else

            Try
                ' The inner Try aborts the client in every case; an exception still reaches the
                ' outer Catch after the abort and becomes a False result.
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    ds = ws.carregar_tabelas_basicas_defeitos_servidor(wn_wregcliente)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_retorno = False
            End Try
        End If

        If wl_splash Then
            Call fechar_aguardando()
        End If

        If Not wl_retorno Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If ds.Tables.Count = 0 Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' Tables are taken by name, so the server's DataSet must use these table names for the
        ' lookups to show text.
        Me.RepositoryItemLookUpEdit7.DataSource = ds.Tables("status")
        Me.RepositoryItemLookUpEdit1.DataSource = ds.Tables("analise")
        Me.RepositoryItemLookUpEdit2.DataSource = ds.Tables("pagamento")
        Me.RepositoryItemLookUpEdit3.DataSource = ds.Tables("contato")

        Return True

    End Function

    ''' <summary>
    ''' Reloads the print items for stDefeito.codigo; callers must set that code first. The waiting
    ''' display is always shown here, since printing is the only caller.
    ''' </summary>
    Public Function carregar_itens_impressao() As Boolean

        Call exibir_aguardando()

        ' Clearing first means that after a failed call the field holds an empty table rather than
        ' items from an earlier defect.
        tbItensImpressao.Rows.Clear()

        Dim wl_retorno As Boolean = True

        If wc_tipoacesso = "D" Then
            Try
                tbItensImpressao = WebServiceLocal.carregar_itens_defeito_servidor(wn_wregcliente, stDefeito.codigo)
            Catch ex As Exception
                wl_retorno = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbItensImpressao = ws.carregar_itens_defeito_servidor(wn_wregcliente, stDefeito.codigo)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_retorno = False
            End Try
        End If

        Call fechar_aguardando()

        If Not wl_retorno Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' As in filtro, a schema-less result counts as failure so the report is never built from
        ' it.
        If tbItensImpressao.Columns.Count = 0 Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Searches by the number typed in the grid's button editor. Convert.ToString turns Nothing
    ''' into "", so both null and blank input are ignored.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_Click(sender As System.Object, e As System.EventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        Dim bt0 As BaseEdit

        bt0 = sender
        If String.IsNullOrEmpty(Convert.ToString(bt0.EditValue)) Then Exit Sub
        ' EditValue is converted implicitly to the Integer code parameter.
        Call filtro(0, bt0.EditValue, True)
    End Sub

    Private Sub RepositoryItemButtonEdit1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles RepositoryItemButtonEdit1.KeyPress
        ' The key is swallowed whenever so_numeros_dev_button returns True.
        e.Handled = so_numeros_dev_button(e)
    End Sub

    Private Sub RepositoryItemButtonEdit1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles RepositoryItemButtonEdit1.KeyDown
        ' Enter does the same search as the editor button; only sender is used, so the
        ' KeyEventArgs passed along does not matter.
        If e.KeyCode = Keys.Enter Then
            Call RepositoryItemButtonEdit1_Click(sender, e)
        End If
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        ' Filter 1 without the waiting display, the same call the form makes on load.
        Call filtro(1, 0, False)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        Call filtro(2, 0, True)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        Call filtro(3, 0, True)
    End Sub

    ''' <summary>
    ''' Opens frmDefeitoIncluir for a new record (operation "I", code 0). confirma is reset first so
    ''' a True left by an earlier dialog cannot trigger a reload.
    ''' </summary>
    Private Sub cmdReceber_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReceber.ItemClick

        stDefeito.confirma = False
        stDefeito.codigo = 0
        stDefeito.operacao = "I"
        stDefeito.nomecliente = ""
        frmDefeitoIncluir.ShowDialog()

        If stDefeito.confirma Then
            Call filtro(1, 0, True)
        End If

    End Sub

    ''' <summary>
    ''' Opens the selected record for editing (operation "A"). Every guard must pass: the origin
    ''' store is this store, cod_origem is 2 and cod_status is 5, which the messages call LOJA and
    ''' SEPARADO.
    ''' </summary>
    Private Sub cmdCalcular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCalcular.ItemClick

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        With tb1.Rows(wn_linhadev(GridView1))

            If .Item("cod_lojasaida") <> stLoja.codigo Then
                mensagem("Atenção!", "Você só pode editar Autorizações de Envios de Defeito onde a LOJA DE ORIGEM é está loja.")
                Exit Sub
            End If

            If .Item("cod_origem") <> 2 Then
                mensagem("Atenção!", "Você só pode editar Autorizações de Envios de Defeito onde a PROCEDÊNCIA é LOJA.")
                Exit Sub
            End If

            If .Item("cod_status") <> 5 Then
                mensagem("Atenção!", "Apenas Autorizações de Envios de Defeito com Status SEPARADO podem ser editados.")
                Exit Sub
            End If

            stDefeito.confirma = False
            stDefeito.codigo = .Item("codigo")
            stDefeito.operacao = "A"

            ' The customer name is passed only when the record belongs to a customer; otherwise it
            ' is cleared so an earlier value does not carry over.
            If .Item("analisecliente") = True Then
                stDefeito.nomecliente = .Item("nomecliente")
            Else
                stDefeito.nomecliente = ""
            End If

        End With

        frmDefeitoIncluir.ShowDialog()

        ' After a confirmed edit the list is reloaded with filter 1, whatever filter was showing
        ' before.
        If stDefeito.confirma Then
            Call filtro(1, 0, True)
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected record under the same three guards as editing and after a user
    ''' confirmation.
    ''' </summary>
    Private Sub cmdTroco_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTroco.ItemClick

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        With tb1.Rows(wn_linhadev(GridView1))

            If .Item("cod_lojasaida") <> stLoja.codigo Then
                mensagem("Atenção!", "Você só pode excluir  Autorizações de Envios de Defeito onde a LOJA DE ORIGEM é está loja.")
                Exit Sub
            End If

            If .Item("cod_origem") <> 2 Then
                mensagem("Atenção!", "Você só pode excluir  Autorizações de Envios de Defeito onde a PROCEDÊNCIA é LOJA.")
                Exit Sub
            End If

            If .Item("cod_status") <> 5 Then
                mensagem("Atenção!", "Apenas  Autorizações de Envios de Defeito com Status SEPARADO podem ser excluídos.")
                Exit Sub
            End If

            If Not confirma("Excluir", "Pode excluir Autorizações de Envios de Defeito nº " & .Item("codigo") & " ?") Then
                Exit Sub
            End If

            Call exibir_aguardando()

            Dim wl_retorno As Boolean = True

            If wc_tipoacesso = "D" Then
                Try
                    ' The server's Boolean result is the outcome; an exception also counts as
                    ' failure.
                    wl_retorno = WebServiceLocal.excluir_defeito_servidor(wn_wregcliente, CInt(.Item("codigo")))
                Catch ex As Exception
                    wl_retorno = False
                End Try
            Else

                Try
                    Dim ws As New webLordaNor.ServiceNVSoapClient
                    Try
                        ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                        wl_retorno = ws.excluir_defeito_servidor(wn_wregcliente, CInt(.Item("codigo")))
                    Finally
                        ws.Abort()
                    End Try
                Catch ex As Exception
                    wl_retorno = False
                End Try

            End If

            Call fechar_aguardando()

            ' The local row is kept unless the server reported a successful deletion.
            If Not wl_retorno Then
                mensagem("Atenção ", "Não foi possível excluir a autorização de envio de defeito. Verifique sua conexão com a internet e tente novamente.")
                Exit Sub
            End If

            ' Delete then AcceptChanges removes the row from tb1 at once, so the grid updates
            ' without another server call and no pending deletion is left.
            .Delete()
            tb1.AcceptChanges()

        End With

    End Sub

    ''' <summary>
    ''' Sends a status-5 record to frmDefeitoSeparar with operation "S" and its origin.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        With tb1.Rows(wn_linhadev(GridView1))

            If .Item("cod_status") <> 5 Then
                mensagem("Atenção!", "Apenas  Autorizações de Envios de Defeito com Status SEPARADO podem ser enviadas.")
                Exit Sub
            End If

        End With

        With tb1.Rows(wn_linhadev(GridView1))

            stDefeito.confirma = False
            stDefeito.codigo = .Item("codigo")
            stDefeito.procedencia = .Item("cod_origem")
            stDefeito.operacao = "S"

        End With

        frmDefeitoSeparar.ShowDialog()

        If stDefeito.confirma Then
            ' On confirmation the row is set to status 3 locally rather than reloaded, and
            ' AcceptChanges leaves it unmodified in tb1.
            tb1.Rows(wn_linhadev(GridView1)).Item("cod_status") = 3 'Aguardando Contato
            tb1.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Opens frmDefeitoIncluir in print mode ("P") for records of this store. Only status 1 is
    ''' refused, so every other status can be printed.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        With tb1.Rows(wn_linhadev(GridView1))

            If .Item("cod_lojasaida") <> stLoja.codigo Then
                mensagem("Atenção!", "Você só pode imprimir Autorizações de Envios de Defeito onde a LOJA DE ORIGEM é está loja.")
                Exit Sub
            End If

            If .Item("cod_status") = 1 Then
                mensagem("Atenção!", "Autorizações de Envios de Defeito com status PENDENTE não podem ser impressas. Aguarde o status AUTORIZADO para solicitar a impressão.")
                Exit Sub
            End If

            stDefeito.confirma = False
            stDefeito.codigo = .Item("codigo")
            stDefeito.operacao = "P"

            If .Item("analisecliente") = True Then
                stDefeito.nomecliente = .Item("nomecliente")
            Else
                stDefeito.nomecliente = ""
            End If

            ' The reason is passed for printing. The list is not reloaded afterwards because no
            ' confirmation is checked.
            stDefeito.motivo = .Item("motivo")

        End With

        frmDefeitoIncluir.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same flow and guard as the send action above, but also passes the reason and opens
    ''' frmDefeitoCliente.
    ''' </summary>
    Private Sub cmdIniciarVenda_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIniciarVenda.ItemClick

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        With tb1.Rows(wn_linhadev(GridView1))

            If .Item("cod_status") <> 5 Then
                mensagem("Atenção!", "Apenas Autorizações de Envios de Defeito com Status SEPARADO podem ser enviadas para análise.")
                Exit Sub
            End If

        End With

        With tb1.Rows(wn_linhadev(GridView1))

            stDefeito.confirma = False
            stDefeito.codigo = .Item("codigo")
            stDefeito.procedencia = .Item("cod_origem")
            stDefeito.operacao = "S"
            stDefeito.motivo = .Item("motivo")

        End With

        'Chamar tela modelo Cliente Devolver
        frmDefeitoCliente.ShowDialog()

        If stDefeito.confirma Then
            tb1.Rows(wn_linhadev(GridView1)).Item("cod_status") = 3 'Aguardando Contato
            tb1.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Opens the customer's registration for records flagged analisecliente, using codcliente from
    ''' the row.
    ''' </summary>
    Private Sub cmdEditarPedido_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarPedido.ItemClick

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        With tb1.Rows(wn_linhadev(GridView1))

            If .Item("analisecliente") = False Then
                mensagem("Atenção!", "Este envio não pertence a um cliente.")
                Exit Sub
            End If

            stCliente.codigo = .Item("codcliente")

        End With

        ' The stCliente flags are all set False before the dialog opens, and its result is never
        ' read here.
        stCliente.confirma = False
        stCliente.exibirseleciona = False
        stCliente.clientesacola = False
        frmCadastroCliente.ShowDialog()

    End Sub

    ''' <summary>
    ''' Passes the selected record's code to frmDefeitoStatus, only for records that belong to a
    ''' customer.
    ''' </summary>
    Private Sub cmdVendaSemPedido_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVendaSemPedido.ItemClick

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        With tb1.Rows(wn_linhadev(GridView1))

            If .Item("analisecliente") = False Then
                mensagem("Atenção!", "Este envio não pertence a um cliente.")
                Exit Sub
            End If

            stDefeito.codigo = .Item("codigo")

        End With

        frmDefeitoStatus.ShowDialog()

    End Sub

    ''' <summary>
    ''' Prints the customer analysis receipt for the selected record after asking whether to print
    ''' directly or preview.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' The receipt text is the first row of the "texto" lookup table loaded at startup. It is
        ' read before the customer check below.
        Dim texto As String = ds.Tables("texto").Rows(0).Item("texto")

        With tb1.Rows(wn_linhadev(GridView1))

            If .Item("analisecliente") = False Then
                mensagem("Atenção!", "Este envio não pertence a um cliente.")
                Exit Sub
            End If

            stDefeito.codigo = .Item("codigo")

            ' Date, name and credit are copied out of the row before the dialogs run, and these
            ' copies feed the report.
            Dim dtemissao As Date = .Item("dtemissao")
            Dim nomecliente As String = .Item("nomecliente")
            Dim creditovalor As Single = .Item("valorcredito")

            stConfirma.titulo = "Impressão Análise de Defeito"
            stConfirma.corpo = "Análise de Defeito efetuado com sucesso." & vbNewLine & "Deseja imprimir comprovante do cliente ?"
            stConfirma.botao1 = "Impressão Direta"
            stConfirma.botao2 = "Exibir na Tela"
            stConfirma.botao3 = "Cancelar e Sair"
            stConfirma.enablebot1 = True

            frmConfirmaOpcoes.ShowDialog()

            Dim wl_preview As Boolean = False

            ' Choice 1 prints directly, 2 previews, 3 leaves. Any other value falls through with
            ' wl_preview False, as for choice 1.
            Select Case stConfirma.retorno
                Case 1
                    wl_preview = False

                Case 2
                    wl_preview = True

                Case 3
                    Exit Sub

            End Select

            'CARREGAR DETALHES DO DEFEITO
            If Not carregar_itens_impressao() Then
                ' Item loading reports its own error, so this only stops.
                Exit Sub
            End If

            ' This local ds hides the form's field inside the block, so the report data never
            ' replaces the lookup tables.
            Dim ds As New DataSet

            ds = popular_analise_defeito(stDefeito.codigo, dtemissao, nomecliente, creditovalor, texto, tbItensImpressao)

            ' An empty DataSet from popular_analise_defeito cancels printing without a message.
            If ds.Tables.Count = 0 Then
                Exit Sub
            End If

            ' The printed authorisation is derived from the record code by cripto_numero.
            Dim autorizacao As String = cripto_numero(stDefeito.codigo)

            Call imprimir_analise_defeito(wl_preview, autorizacao, ds)

        End With

    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        With tb1.Rows(wn_linhadev(GridView1))
            ' Shows the selected record's reason text in a message box.
            mensagem("Motivo", .Item("motivo"))
        End With
    End Sub

    Private Sub cmdSair_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick
        ' Dispose is the way out, since the close button is disabled by CreateParams.
        Me.Dispose()
    End Sub
End Class
End Namespace
