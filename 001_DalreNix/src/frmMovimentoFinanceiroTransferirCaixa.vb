' Moves the financial movements marked in frmMovimentoFinanceiro to a cash session that the user
' picks from a grid of venda_caixa rows. On load it reads the TransfCaixaMesmoDia parameter from
' the server, loads the caixa status and user lookup tables, and lists the sessions opened in the
' allowed date window. On confirmation it first sends the transfer to the back office, either
' through a direct call or through the SOAP service, depending on wc_tipoacesso. Only if that
' succeeds does it rewrite the matching local venda_cabec rows inside one transaction.
Imports System.Data.SqlClient
Namespace DalreNix
Public Class frmMovimentoFinanceiroTransferirCaixa
    Dim wn_chaveretaguardanovo As Integer
    Dim wn_caixanovo As Integer
    Private tbCaixaStatus As New DataTable
    Private tbUsuario As New DataTable
    Private tbVendaCaixa As New DataTable
    Dim wc_TransfCaixaMesmoDia As String
    Private Const CP_NOCLOSE_BUTTON As Integer = 512
    ''' <summary>
    ''' Adds CP_NOCLOSE_BUTTON to the window class style, which disables the title-bar close button.
    ''' The form then closes only through SimpleButton6 or the end of a confirmation.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' The setup steps run in order, and the first one that returns False disposes the form. The
    ''' caixa filter needs wc_TransfCaixaMesmoDia, so carregar_parametro_online must run before it.
    ''' </summary>
    Private Sub frmMovimentoFinanceiroTransferirCaixa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RadioGroup1.EditValue = 1
        If carregar_parametro_online() = False Then Me.Dispose() : Exit Sub
        If carregar_tabelas_locais() = False Then Me.Dispose() : Exit Sub
        ' With "S" only today's sessions are offered and the wider search is hidden. Any other
        ' value lists the last seven days plus today, eight dates in all, because both bounds are
        ' inclusive.
        If wc_TransfCaixaMesmoDia = "S" Then
            If filtrar_caixas(Today, Today) = False Then Me.Dispose() : Exit Sub
            cmdMaisCaixas.Visible = False
        Else
            If filtrar_caixas(Today.AddDays(-7), Today) = False Then Me.Dispose() : Exit Sub
            cmdMaisCaixas.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Returns False, after showing the error, when the server returns no tables or any step
    ''' throws. This includes a "parametros" table with no rows.
    ''' </summary>
    Public Function carregar_parametro_online() As Boolean
        Dim tblocal As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tblocal, "parametros", "parametros", "TransfCaixaMesmoDia", "", 0, "", 0, "codigo", "", "")
        Dim ds As New DataSet
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = web_carrega_lista_tabelas_web(wn_wregcliente, tblocal)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    ds = ws.web_carrega_lista_tabelas_web(wn_wregcliente, tblocal)
                Finally
                    ' Abort runs in Finally so the SOAP channel is released whether or not the
                    ' call throws.
                    ws.Abort()
                End Try
            End If
            fechar_aguardando()
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            wc_TransfCaixaMesmoDia = ds.Tables("parametros").Rows(0)("TransfCaixaMesmoDia")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Each lookup table is replaced by a new instance and then bound to its BindingSource. If
    ''' either one comes back empty, the form cannot go on.
    ''' </summary>
    Public Function carregar_tabelas_locais() As Boolean
        tbCaixaStatus.Rows.Clear()
        tbUsuario.Rows.Clear()
        'TESTA CADASTROS BASICOS NECESSARIOS
        Try
            exibir_aguardando()
            tbCaixaStatus = carrega_cadastro_padrao("venda_caixastatus", "codigo", "")
            tbUsuario = carrega_cadastro_padrao("usuario ", "descricao", "")
            fechar_aguardando()
            If (tb_Vazia(tbCaixaStatus) = True) Or (tb_Vazia(tbUsuario) = True) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If
            VendacaixastatusBindingSource.DataSource = tbCaixaStatus
            UsuarioBindingSource.DataSource = tbUsuario
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Both parameters are typed Date, so the time part is dropped and sessions opened on the start
    ''' or end date are both included. Rows are ordered by opening date and then by opening time.
    ''' </summary>
    Public Function filtrar_caixas(wd_inicio As Date, wd_final As Date) As Boolean
        tbVendaCaixa.Rows.Clear()
        Dim cmd As New SqlCommand
        cmd.Connection = cnLoja
        cmd.CommandText = "select * from venda_caixa where dtabre>=@pinicio and dtabre<=@pfinal order by dtabre,hrabre"
        cmd.Parameters.Add("pinicio", SqlDbType.Date)
        cmd.Parameters.Add("pfinal", SqlDbType.Date)
        cmd.Parameters("pinicio").Value = wd_inicio
        cmd.Parameters("pfinal").Value = wd_final
        Try
            exibir_aguardando()
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(tbVendaCaixa)
        Catch ex As Exception
            ' A failed query leaves the table without columns, so the emptiness check below
            ' reports the failure as a load error.
            tbVendaCaixa.Columns.Clear()
        End Try
        fechar_aguardando()
        If tb_Vazia(tbVendaCaixa) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Return False
        End If
        VendacaixaBindingSource.DataSource = tbVendaCaixa
        Return True
    End Function
    ''' <summary>
    ''' Widens the list to the last sixty days. The return value is ignored, so on failure only the
    ''' error message is shown.
    ''' </summary>
    Private Sub cmdMaisCaixas_Click(sender As Object, e As EventArgs) Handles cmdMaisCaixas.Click
        filtrar_caixas(Today.AddDays(-60), Today)
    End Sub
    ''' <summary>
    ''' Reads the chosen session's back-office key, station and code from the grid row. The selected
    ''' grid index is used directly as a row index into tbVendaCaixa.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If linha_valida(GridView1) = False Then Exit Sub
        Dim row As DataRow = tbVendaCaixa.Rows(wn_linhadev(GridView1))
        If IsDBNull(row("chaveretaguarda")) Then
            wn_chaveretaguardanovo = 0
        Else
            wn_chaveretaguardanovo = row("chaveretaguarda")
        End If
        Dim wc_estacao As String = row("estacao")
        wn_caixanovo = row("codigo")
        row = Nothing
        ' A NULL key is treated as 0. Either way the session has not reached the back office yet,
        ' so there is no target to transfer to.
        If wn_chaveretaguardanovo = 0 Then
            mensagem("Atenção!", "O caixa escolhido não foi transmitido para retaguarda ainda. Aguarde a transmissão e tente novamente.")
            Exit Sub
        End If
        ' The batch sent to the server has one row per marked movement. For example, three marked
        ' movements produce three rows and the prompt shows "Total de 3".
        Dim tbLanc As New DataTable("transferir_caixa")
        tbLanc.Columns.Add("chaveretaguarda", GetType(Integer))
        tbLanc.Columns.Add("cod_vendatipo", GetType(Integer))
        tbLanc.Columns.Add("codigovenda", GetType(Integer))
        tbLanc.Columns.Add("dataoperacao", GetType(Date))
        Dim n = 0
        For n = 0 To frmMovimentoFinanceiro.tbMovimento.Rows.Count - 1
            Dim lrow As DataRow = frmMovimentoFinanceiro.tbMovimento.Rows(n)
            If lrow("marcar") = True Then
                tbLanc.Rows.Add()
                tbLanc.Rows(tbLanc.Rows.Count - 1)("chaveretaguarda") = lrow("chaveretaguarda")
                tbLanc.Rows(tbLanc.Rows.Count - 1)("cod_vendatipo") = lrow("cod_vendatipo")
                tbLanc.Rows(tbLanc.Rows.Count - 1)("codigovenda") = lrow("codigo")
                ' Option 1 moves each movement to the destination session's opening date, and
                ' option 2 keeps the movement's own date. Any other value leaves dataoperacao
                ' empty.
                Select Case RadioGroup1.EditValue
                    Case 1
                        tbLanc.Rows(tbLanc.Rows.Count - 1)("dataoperacao") = tbVendaCaixa.Rows(wn_linhadev(GridView1))("dtabre")
                    Case 2
                        tbLanc.Rows(tbLanc.Rows.Count - 1)("dataoperacao") = lrow("data")
                End Select
            End If
            lrow = Nothing
        Next
        If confirma("Transferência", "Confirma transferência ? Total de " & tbLanc.Rows.Count & " lançamento(s).") = False Then Exit Sub
        Dim wl_ret As Boolean
        exibir_aguardando()
        ' Any exception from either access path becomes False, so the user sees the generic
        ' connection message below.
        If wc_tipoacesso = "D" Then
            Try
                wl_ret = transferir_caixa_multiplos(wn_wregcliente, stLoja.codigo, stUsuario.codigoultimaautorizacao, wn_chaveretaguardanovo, wc_estacao, tbLanc)
            Catch ex As Exception
                wl_ret = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    wl_ret = ws.transferir_caixa_multiplos(wn_wregcliente, stLoja.codigo, stUsuario.codigoultimaautorizacao, wn_chaveretaguardanovo, wc_estacao, tbLanc)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ret = False
            End Try
        End If
        fechar_aguardando()
        ' The caixa and station parameters are the same for every row. Only the date and the sale
        ' code change inside the loop.
        If wl_ret = True Then
            'Alterar todos os lançamentos marcados para o novo caixa aberto
            Dim cmdSql As New SqlCommand
            cmdSql.Connection = cnLoja
            cmdSql.CommandText = "update venda_cabec set cod_caixaloja=@pcod_caixaloja,cod_estacao=@pcod_estacao,data=@pdata where codigo=@pcodigo"
            cmdSql.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
            cmdSql.Parameters.Add("pcod_estacao", SqlDbType.VarChar)
            cmdSql.Parameters.Add("pdata", SqlDbType.Date)
            cmdSql.Parameters.Add("pcodigo", SqlDbType.Int)
            cmdSql.Parameters("pcod_caixaloja").Value = wn_caixanovo
            cmdSql.Parameters("pcod_estacao").Value = wc_estacao
            ' All local updates share one transaction, so either every marked sale moves to the
            ' new caixa or none does.
            Dim tr As SqlTransaction
            Try
                abrir_cnSQL(cnLoja)
                tr = cnLoja.BeginTransaction
                cmdSql.Transaction = tr
            Catch ex As Exception
                fechar_cn(cnLoja)
                erro_comum(Err.Description)
                Exit Sub
            End Try
            Try
                For n = 0 To tbLanc.Rows.Count - 1
                    Dim lrow As DataRow = tbLanc.Rows(n)
                    cmdSql.Parameters("pdata").Value = lrow("dataoperacao")
                    cmdSql.Parameters("pcodigo").Value = lrow("codigovenda")
                    cmdSql.ExecuteNonQuery()
                    lrow = Nothing
                Next
                tr.Commit()
                fechar_cn(cnLoja)
            Catch ex As Exception
                ' The back office has already accepted the transfer at this point, so after the
                ' rollback the two sides disagree. The message tells the user this, and the form
                ' closes.
                tr.Rollback()
                fechar_cn(cnLoja)
                erro_comum("Atenção! O caixa foi transferido na retaguarda, porém não foi transferido na loja. Entre em contato com o suporte do sistema.")
                Me.Dispose()
                Exit Sub
            End Try

            ' wl_confirma is set to True only after both the remote transfer and the local commit
            ' succeed.
            wl_confirma = True
            mensagem("Atenção!", "Transferência realizada com sucesso.")
            Me.Dispose()
            Exit Sub
        End If
        ' Reached only when the remote transfer returned False or threw. The local data is left
        ' unchanged and the form stays open.
        erro_comum("Não foi possível fazer a transferência. Verifique sua conexão com a Internet e/ou tente mais tarde.")
    End Sub

    ''' <summary>
    ''' Closes without transferring anything and leaves wl_confirma unchanged.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
        Exit Sub
    End Sub

End Class
End Namespace
