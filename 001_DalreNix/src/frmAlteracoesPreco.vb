' Shows model/color price changes from the store database and lets the user confirm them, print
' the grid, load remote stock totals and print labels. On load, the lookup tables are filled, then
' tbAlteracoes is filled in one of two modes. Mode "P" shows pending rows that are not yet
' verified. Any other mode shows rows whose price changed within a date range. tbAlteracoes is the
' shared state: every action reads its etiqueta flag and codigo columns. The form closes itself
' with Dispose. A successful confirmation reports back to the caller through
' stAlteraPreco.confirma.
Namespace DalreNix
Public Class frmAlteracoesPreco
    ''' <summary>
    ''' The Win32 class style that disables the window's close box, so the user leaves only through
    ''' navSair, through a successful confirmation, or by the form disposing itself during load.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' The base parameters are kept and the flag is ORed in, so every other window style
            ' stays as the base form set it.
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' tbGrupo and tbLoja are loaded only to check that the local lookup tables are not empty.
    ''' </summary>
    Dim tbGrupo As New DataTable
    Dim tbLoja As New DataTable
    ''' <summary>
    ''' One row per model/color returned by carregar_tabelas_alteracoes; the grid binds to this same
    ''' instance, so reloads refill it rather than replace it.
    ''' </summary>
    Dim tbAlteracoes As New DataTable


    Private Sub frmAlteracoesPreco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both dates start at today, so a first date-range query returns only changes made today.
        dtInicio.DateTime = Today
        dtFinal.DateTime = Today
        If carregar_tabelas_locais() Then
            ' In "P" mode the filter panel stays hidden. In any other mode the panel is shown and
            ' navConfirmar is hidden, so confirmation is offered only for pending rows.
            If stAlteraPreco.operacao = "P" Then
                If carregar_tabelas_alteracoes("P") = False Then
                    ' An empty result also returns False, so the form disposes itself when there
                    ' is nothing to show.
                    Me.Dispose()
                End If
            Else
                If carregar_tabelas_alteracoes("T") = False Then
                    Me.Dispose()
                Else
                    PanelControl1.Visible = True
                    navConfirmar.Visible = False
                End If
            End If
            ' Every row starts marked for labels.
            marcar_todas()

        Else
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when both lookup tables load with rows. An exception or an empty table
    ''' shows an error and returns False, closing the wait indicator on either path.
    ''' </summary>
    Function carregar_tabelas_locais() As Boolean
        tbGrupo.Rows.Clear()
        tbLoja.Rows.Clear()
        tbAlteracoes.Rows.Clear()

        Try
            exibir_aguardando()
            tbGrupo = carrega_cadastro_padrao("grupo", "descricao", "")
            tbLoja = carrega_cadastro_padrao("loja", "chave", "")
            fechar_aguardando()

            If tb_Vazia(tbGrupo) Or tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Builds the change query and fills tbAlteracoes. etiqueta comes back as bit 1, so the grid
    ''' checkbox starts ticked. estoquetotal comes back as 0 and is filled later by
    ''' navCarregarEstoque. The inner joins drop any model/color lacking a matching brand, genre or
    ''' category. An operation other than "P" or "T" adds no where clause.
    ''' </summary>
    Function carregar_tabelas_alteracoes(ByVal wc_operacao As String) As Boolean
        tbAlteracoes.Rows.Clear()

        Dim wsql As String
        Dim cmd As New SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataAdapter
        cmd.Connection = cnLoja

        wsql = ""
        wsql &= "select "
        wsql &= "cast(1 as bit) as etiqueta,"
        wsql &= "cast(0 as int) as estoquetotal,"
        wsql &= "marca.descricao as marca_descricao,"
        wsql &= "modelo.descricao as modelo_descricao,"
        wsql &= "modelo.grade_vitrine,"
        wsql &= "modelo_cor.cor_aux,"
        wsql &= "modelo_cor.precoanterior,"
        wsql &= "modelo_cor.precovenda,"
        wsql &= "modelo_cor.precoparcelado,"
        wsql &= "modelo_cor.ultima_atualizacao,"
        wsql &= "modelo_cor.conferido,"
        wsql &= "modelo_cor.codigo,"
        wsql &= "genero.descricao as descricao_genero,"
        wsql &= "categoria.descricao as descricao_categoria "
        wsql &= "from "
        wsql &= "modelo_cor "
        wsql &= "inner join modelo on modelo_cor.cod_modelo=modelo.codigo "
        wsql &= "inner join marca on modelo.cod_marca=marca.codigo "
        wsql &= "inner join genero on modelo.cod_genero=genero.codigo "
        wsql &= "inner join categoria on modelo.cod_categoria=categoria.codigo "

        Select Case wc_operacao
            Case "P"
                wsql &= "where "
                ' Pending rows are those with conferido 'N', the same rows that navConfirmar later
                ' flips to 'S'.
                wsql &= "modelo_cor.conferido='N' "
                wsql &= "order by "
                wsql &= "modelo_cor.ultima_atualizacao"
            Case "T"
                Dim wdata1, wdata2 As Date
                wsql &= "where "
                ' Keeps only rows whose price actually changed; both date bounds are inclusive.
                wsql &= "precoanterior<>precovenda and "
                wsql &= "modelo_cor.ultima_atualizacao >= @pdata1 and "
                wsql &= "modelo_cor.ultima_atualizacao <= @pdata2 "
                wsql &= "order by "
                wsql &= "modelo_cor.ultima_atualizacao"
                cmd.Parameters.Add("pdata1", SqlDbType.Date)
                cmd.Parameters.Add("pdata2", SqlDbType.DateTime)
                wdata1 = dtInicio.DateTime
                ' Extends the end to the last second of the chosen day. For example, dtFinal at
                ' midnight on day 10 becomes day 11 at 00:00:00 and then day 10 at 23:59:59, so
                ' updates made during day 10 are included.
                wdata2 = dtFinal.DateTime.AddDays(1)
                wdata2 = wdata2.AddSeconds(-1)
                cmd.Parameters("pdata1").Value = wdata1
                cmd.Parameters("pdata2").Value = wdata2
        End Select

        cmd.CommandText = wsql

        Try
            exibir_aguardando()
            da = New SqlClient.SqlDataAdapter(cmd)
            ' Fill adds into the existing table, whose rows were cleared above; columns created by
            ' the first fill are reused.
            da.Fill(tbAlteracoes)
            fechar_aguardando()

            ' An empty result is reported as a failure. Because the rows were already cleared, a
            ' failed reload leaves the grid showing an empty table.
            If tb_Vazia(tbAlteracoes) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            AlteracaoprecoBindingSource.DataSource = tbAlteracoes
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sets etiqueta on every row so all items are selected for label printing; the result is
    ''' always True.
    ''' </summary>
    Function marcar_todas() As Boolean
        Dim wx As Integer

        For wx = 0 To tbAlteracoes.Rows.Count - 1
            With tbAlteracoes.Rows(wx)
                .Item("etiqueta") = True
            End With
        Next

        Return True

    End Function

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        ' Re-runs the date-range query with the current dates. The return value is ignored, so an
        ' empty range only shows the error and the form stays open.
        carregar_tabelas_alteracoes("T")
        marcar_todas()
    End Sub

    Private Sub navConfirmar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfirmar.LinkClicked

        ' Nothing to confirm when the grid is empty.
        If tbAlteracoes.Rows.Count = 0 Then Exit Sub

        ' The virtual keyboard dialog must set stUsuario.confirma to continue. It is configured
        ' with cod_tipo_maximo 50 and cancel allowed, and is followed by a yes/no prompt.
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 50
        stUsuario.permitecancelar = True
        frmTecladoVirtual.ShowDialog()
        If stUsuario.confirma = False Then Exit Sub

        If Not confirma("Alterações de Preço", "Confirma que foram verificadas as alterações de preço ?") Then Exit Sub


        '***Faz o update das tabelas
        Dim cmd As New SqlClient.SqlCommand
        Dim trans As SqlClient.SqlTransaction
        Dim wsql As String

        cmd.Connection = cnLoja


        ' Marks every pending row in modelo_cor as verified, including any that became pending
        ' after the grid was loaded, not only the rows displayed.
        wsql = "update modelo_cor set conferido='S' where conferido='N'"

        cmd.CommandText = wsql

        Try
            ' Opening the connection and starting the transaction sit in their own Try, so a
            ' failure here exits before trans is ever used.
            abrir_cnSQL(cnLoja)
            trans = cnLoja.BeginTransaction
            cmd.Transaction = trans
        Catch
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        Try
            ' On success the caller is told through stAlteraPreco.confirma and the form closes. On
            ' failure the update is rolled back, the connection closed, and the form stays open.
            cmd.ExecuteNonQuery()
            trans.Commit()
            fechar_cn(cnLoja)
            stAlteraPreco.confirma = True
            Me.Dispose()
        Catch ex As Exception
            trans.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title names the mode; in date-range mode it includes the chosen start and end
        ' dates.
        If stAlteraPreco.operacao = "P" Then
            botao_imprimir(GridControl1, GridView1, "Alterações de Preço para Conferência", False)
        Else
            botao_imprimir(GridControl1, GridView1, "Alterações de Preço de: " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
        End If

    End Sub

    Private Sub navEtiquetas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEtiquetas.LinkClicked

        ' Label printing needs at least one row with etiqueta ticked; the first ticked row found
        ' ends the search.
        If tbAlteracoes.Rows.Count = 0 Then Exit Sub

        Dim wencontrou As Boolean = False
        Dim wx As Integer

        For wx = 0 To tbAlteracoes.Rows.Count - 1
            With tbAlteracoes.Rows(wx)
                If .Item("etiqueta") = True Then
                    wencontrou = True
                    Exit For
                End If
            End With
        Next

        If Not wencontrou Then
            mensagem("Atenção!", "Você deve selecionar o Modelo/Cor para impressão de etiquetas.")
            Exit Sub
        End If

        ' A DataTable needs a TableName to be serialized for the web service call. It carries one
        ' cod_modelocor per ticked row.
        Dim tbItens As New DataTable("modelo_cor")
        Dim tbEstoque As New DataTable
        ' wfilial records whether the service call succeeded; wfilial0 also requires the returned
        ' table to have columns.
        Dim wfilial0 As Boolean = True
        Dim wfilial As Boolean = True

        tbItens.Columns.Add("cod_modelocor", GetType(Integer))

        For wx = 0 To tbAlteracoes.Rows.Count - 1
            With tbAlteracoes.Rows(wx)
                If .Item("etiqueta") = True Then
                    tbItens.Rows.Add()
                    tbItens.Rows(tbItens.Rows.Count - 1)("cod_modelocor") = .Item("codigo")
                End If
            End With
        Next

        tbEstoque = New DataTable
        exibir_aguardando()
        ' Access type "D" calls WebServiceLocal. Otherwise a SOAP client is pointed at wc_cnWeb.
        ' Any exception from either path is treated as the back office being unreachable.
        If wc_tipoacesso = "D" Then
            Try
                tbEstoque = WebServiceLocal.carregar_estoque_modelocor(VariaveisPublicas.wn_wregcliente, stLoja.codigo, tbItens)
            Catch
                wfilial = False
            End Try
        Else
            Dim wsvc As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                wsvc = New webLordaNor.ServiceNVSoapClient
                wsvc.Endpoint.Address = New ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                tbEstoque = wsvc.carregar_estoque_modelocor(VariaveisPublicas.wn_wregcliente, stLoja.codigo, tbItens)
                ' Close on success and Abort on failure, because closing a faulted WCF channel
                ' throws.
                wsvc.Close()
            Catch
                If wsvc IsNot Nothing Then wsvc.Abort()
                wfilial = False
            End Try
        End If
        fechar_aguardando()

        If Not wfilial Then
            wfilial0 = False
        Else
            ' A table with no columns is treated as no answer from the back office.
            If tbEstoque.Columns.Count = 0 Then
                wfilial0 = False
            End If
        End If

        If Not wfilial0 Then
            erro_comum("Não foi possível acessar o banco de dados da Retaguarda.")
            Exit Sub
        End If

        ' Stock rows are passed on with "qtde" as the quantity column and "cod_produto" as the
        ' product column for printing.
        concetrador_rotinas_etiqueta(tbEstoque, "qtde", "cod_produto", "P", False, "", "")

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub navOutrasEtiquetas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navOutrasEtiquetas.LinkClicked

        ' Same selection check as navEtiquetas, but these labels are built from the grid data
        ' alone, with no stock lookup.
        If tbAlteracoes.Rows.Count = 0 Then Exit Sub

        Dim wencontrou As Boolean = False
        Dim wx As Integer

        For wx = 0 To tbAlteracoes.Rows.Count - 1
            With tbAlteracoes.Rows(wx)
                If .Item("etiqueta") = True Then
                    wencontrou = True
                    Exit For
                End If
            End With
        Next

        If Not wencontrou Then
            mensagem("Atenção!", "Você deve selecionar o Modelo/Cor para impressão de etiquetas.")
            Exit Sub
        End If

        imprimir_etiquetas_outras()

    End Sub

    ''' <summary>
    ''' Returns False if the label-type dialog is cancelled or an error occurs. It adds one
    ''' etiquetas_outras row per distinct trimmed brand plus model among ticked rows, so several
    ''' colors of one model print once, using the first color met. Prices are formatted "n2", giving
    ''' two decimals with the current culture's group separators.
    ''' </summary>
    Function imprimir_etiquetas_outras() As Boolean

        Dim wx, wy As Integer
        Dim tbImpressao As New dsImpressao

        stEtiqueta.confirma_selecao = False
        stEtiqueta.padrao_outras = "O"
        frmSelecionarTipoEtiqueta.ShowDialog()

        If Not stEtiqueta.confirma_selecao Then Return False

        Try


            For wx = 0 To tbAlteracoes.Rows.Count - 1
                With tbAlteracoes.Rows(wx)
                    If .Item("etiqueta") = True Then
                        ' The brand is trimmed both here and when stored below, so the duplicate
                        ' check compares the same form of the value.
                        If verificar_ja_incluido(tbImpressao.Tables("etiquetas_outras"), Trim(.Item("marca_descricao")), .Item("modelo_descricao")) Then
                        Else
                            tbImpressao.Tables("etiquetas_outras").Rows.Add()
                            wy = tbImpressao.Tables("etiquetas_outras").Rows.Count - 1
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("cor") = .Item("cor_aux")
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("modelo") = .Item("modelo_descricao")
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("modelocurto") = bloco_da_linha(.Item("modelo_descricao"), 1)
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("marca") = Trim(.Item("marca_descricao"))
                            ' preco_de is the previous price, while preco_por and precoatual both
                            ' hold the current sale price.
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("preco_de") = Format(.Item("precoanterior"), "n2")
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("preco_por") = Format(.Item("precovenda"), "n2")
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("precoatual") = Format(.Item("precovenda"), "n2")
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("precoparcelado") = Format(.Item("precoparcelado"), "n2")
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("grade_vitrine") = Trim(.Item("grade_vitrine"))
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("prefixo_parcelamento") = stLoja.prefixoparcelamento
                            tbImpressao.Tables("etiquetas_outras").Rows(wy)("parcela_zalbemex") = retorna_parcelamento_zalbemex(.Item("precovenda"))
                        End If

                    End If


                End With
            Next
            imprime_etiqueta_produto(tbImpressao)
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Linear scan returning True on the first row whose marca and modelo both equal the given
    ''' values; an empty destination returns False.
    ''' </summary>
    Public Function verificar_ja_incluido(ByVal tbDestino As DataTable, ByVal wc_marca As String, ByVal wc_modelo As String) As Boolean
        Dim wr As Integer = 0
        Dim wencontrou As Boolean = False

        For wr = 0 To tbDestino.Rows.Count - 1
            With tbDestino.Rows(wr)
                If (.Item("marca") = wc_marca And .Item("modelo") = wc_modelo) Then
                    wencontrou = True
                    Exit For
                End If
            End With
        Next

        Return wencontrou
    End Function

    ''' <summary>
    ''' Sends every grid row's codigo, ticked or not, to the back office and copies each returned
    ''' estoquetotal onto the matching grid row. Codes absent from the reply show 0.
    ''' </summary>
    Private Sub navCarregarEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCarregarEstoque.LinkClicked
        If tbAlteracoes.Rows.Count = 0 Then Exit Sub
        Dim wx, wy As Integer

        Dim tbEstoque As New DataTable
        Dim wfilial As Boolean = True
        Dim wremoto As Boolean = True
        Dim tbItens As New DataTable("modelo_cor")

        tbItens.Columns.Add("codigo", GetType(Integer))

        For wx = 0 To tbAlteracoes.Rows.Count - 1
            With tbAlteracoes.Rows(wx)
                tbItens.Rows.Add()
                ' Indexing tbItens by wx works because exactly one row is added per grid row, in
                ' the same order.
                tbItens.Rows(wx)("codigo") = .Item("codigo")
            End With
        Next
        ' Rows are accepted before sending, so they are serialized as unchanged rather than added.
        tbItens.AcceptChanges()

        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbEstoque = WebServiceLocal.carregar_estoque_modelocor_agrupado(VariaveisPublicas.wn_wregcliente, stLoja.codigo, tbItens)
            Catch
                wremoto = False
            End Try
        Else
            Dim wsvc As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                wsvc = New webLordaNor.ServiceNVSoapClient
                wsvc.Endpoint.Address = New ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                tbEstoque = wsvc.carregar_estoque_modelocor_agrupado(VariaveisPublicas.wn_wregcliente, stLoja.codigo, tbItens)
                wsvc.Close()
            Catch
                If wsvc IsNot Nothing Then wsvc.Abort()
                wremoto = False
            End Try
        End If
        fechar_aguardando()

        If Not wremoto Then
            wfilial = False
        Else
            If tbEstoque.Columns.Count = 0 Then
                wfilial = False
            End If
        End If

        If Not wfilial Then
            erro_comum("Não foi possível acessar o banco de dados da Retaguarda.")
            Exit Sub
        End If

        ' Totals are reset first so a code missing from this reply does not keep a value from an
        ' earlier load.
        For wx = 0 To tbAlteracoes.Rows.Count - 1
            With tbAlteracoes.Rows(wx)
                .Item("estoquetotal") = 0
            End With
        Next

        For wy = 0 To tbEstoque.Rows.Count - 1
            For wx = 0 To tbAlteracoes.Rows.Count - 1
                With tbAlteracoes.Rows(wx)
                    ' Stops at the first grid row with the same codigo.
                    If tbEstoque.Rows(wy).Item("codigo") = .Item("codigo") Then
                        .Item("estoquetotal") = tbEstoque.Rows(wy).Item("estoquetotal")
                        Exit For
                    End If
                End With
            Next
        Next

        ' Accepting changes keeps the copied totals from showing as pending edits in the bound
        ' table.
        tbAlteracoes.AcceptChanges()

    End Sub
End Class
End Namespace
