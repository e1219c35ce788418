' Stores and reads "banca" requests, promotion products, stores and product models in the database
' selected by string_conexao(wn_registro), and decides whether a sale date can still be altered.
' Each routine builds its own SqlConnection. The write routine and the two single-value checks
' open it through abrir_cnSQL, run every command inside one transaction and close it with
' fechar_cn. The DataTable/DataSet readers leave opening and closing to SqlDataAdapter.Fill. No
' routine throws to its caller: failures come back as 0, False, or a table or dataset whose
' columns or tables were cleared.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal


    ''' <summary>
    ''' Inserts one banca_cabec header and then one banca_item row per row of tbItem, all in a
    ''' single transaction, and returns the new header key. It returns 0 if the connection or
    ''' transaction cannot start or if any insert fails. tbItem must supply the columns cod_produto,
    ''' precobruto and precoliquido. An empty tbItem still commits a header with no items.
    ''' </summary>
    Public Function banca_grava_solicitacao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wc_descricao As String, ByVal wn_qtde As Integer, ByVal tbItem As DataTable) As Integer
        '
        ' abre a conexão

        Dim oCn As New SqlConnection
        oCn.ConnectionString = string_conexao(wn_registro)
        '
        Dim i As Integer
        Dim wd_data As Date = Today
        Dim wc_hora As String = ""
        '
        ' cria os comandos
        Dim oCmdHora As New SqlCommand
        oCmdHora.Connection = oCn
        ' The date and time stamped on the header come from the database server's clock, not from
        ' the calling machine, so Today above is only a placeholder.
        oCmdHora.CommandText = "select getdate()"
        '
        Dim oCmd As New SqlCommand
        oCmd.Connection = oCn
        oCmd.CommandText = "insert into banca_cabec (descricao,data,hora,cod_loja,cod_status,cod_usuariopedido,qtde)" _
                            & " values (@pdescricao,@pdata,@phora,@pcod_loja,@pcod_status,@pcod_usuariopedido,@pqtde);" _
                            & " select cast(scope_identity() as int)"
        oCmd.Parameters.Add("pdescricao", SqlDbType.VarChar)
        oCmd.Parameters.Add("pdata", SqlDbType.Date)
        oCmd.Parameters.Add("phora", SqlDbType.Time)
        oCmd.Parameters.Add("pcod_loja", SqlDbType.Int)
        oCmd.Parameters.Add("pcod_status", SqlDbType.Int)
        oCmd.Parameters.Add("pcod_usuariopedido", SqlDbType.Int)
        oCmd.Parameters.Add("pqtde", SqlDbType.Int)
        '
        Dim oCmdItem As New SqlCommand
        oCmdItem.Connection = oCn
        oCmdItem.CommandText = "insert into banca_item (cod_banca,cod_produto,precobruto,precoliquido)" _
                            & " values (@pcod_banca,@pcod_produto,@pprecobruto,@pprecoliquido)"
        oCmdItem.Parameters.Add("pcod_banca", SqlDbType.Int)
        oCmdItem.Parameters.Add("pcod_produto", SqlDbType.Int)
        oCmdItem.Parameters.Add("pprecobruto", SqlDbType.Decimal)
        oCmdItem.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        '
        ' inicia a transação
        Dim oTrans As SqlTransaction
        Dim n_chave_cabec As Integer = 0
        '
        Try
            abrir_cnSQL(oCn)
            ' The connection must already be open before BeginTransaction, and every command has
            ' to carry the transaction, because SqlClient refuses to run a command on a connection
            ' with a pending transaction unless the command is enlisted in it.
            oTrans = oCn.BeginTransaction
            oCmdHora.Transaction = oTrans
            oCmd.Transaction = oTrans
            oCmdItem.Transaction = oTrans
        Catch ex As Exception
            fechar_cn(oCn)
            ' Nothing has been written at this point, so returning 0 leaves the database
            ' unchanged.
            Return 0
        End Try
        '
        Try
            '
            ' executa o primeiro comando
            wd_data = oCmdHora.ExecuteScalar
            ' The hour, minute and second are each passed through strzeron with 2 and joined with
            ' colons into the string sent to the Time parameter.
            wc_hora = strzeron(Hour(wd_data), 2) + ":" + strzeron(Minute(wd_data), 2) + ":" + strzeron(Second(wd_data), 2)
            ' This must run after the time string is built, because wd_data is replaced here by
            ' data_sem_hora's result before only its date is stored.
            wd_data = data_sem_hora(wd_data)
            '
            oCmd.Parameters("pdescricao").Value = wc_descricao
            oCmd.Parameters("pdata").Value = wd_data
            oCmd.Parameters("phora").Value = wc_hora
            oCmd.Parameters("pcod_loja").Value = wn_codigoloja
            ' New requests are always recorded with status 2; banca_receber_aprovacao later reads
            ' this same column back by the header key.
            oCmd.Parameters("pcod_status").Value = 2
            oCmd.Parameters("pcod_usuariopedido").Value = wn_codigousuario
            oCmd.Parameters("pqtde").Value = wn_qtde
            ' The new header's key is read back from the insert itself through scope_identity,
            ' inside the same transaction, and every item row below is linked to that value.
            n_chave_cabec = oCmd.ExecuteScalar
            '
            For i = 0 To tbItem.Rows.Count - 1
                Dim dtItem As DataRow = tbItem.Rows(i)
                ' Every item row is linked to the same header key read back from the insert above.
                oCmdItem.Parameters("pcod_banca").Value = n_chave_cabec
                oCmdItem.Parameters("pcod_produto").Value = dtItem.Item("cod_produto")
                oCmdItem.Parameters("pprecobruto").Value = dtItem.Item("precobruto")
                oCmdItem.Parameters("pprecoliquido").Value = dtItem.Item("precoliquido")
                '
                oCmdItem.ExecuteNonQuery()
                '
                dtItem = Nothing
            Next

            ' The commit happens only after all items are inserted, so a failure on any row falls
            ' to the Catch before anything becomes permanent.
            oTrans.Commit()
            fechar_cn(oCn)
        Catch ex As Exception
            ' The rollback discards the header and any items already inserted, and the function
            ' then returns 0.
            oTrans.Rollback()
            fechar_cn(oCn)
            n_chave_cabec = 0
        End Try
        Return n_chave_cabec
        '

    End Function

    ''' <summary>
    ''' Returns cod_status of the banca_cabec row whose codigo equals wn_chaveretaguarda, which is
    ''' the key returned by banca_grava_solicitacao. A missing row, a failed connection and a read
    ''' error all return 0, so 0 means both "not found" and "error".
    ''' </summary>
    Public Function banca_receber_aprovacao(ByVal wn_registro As Integer, ByVal wn_chaveretaguarda As Integer) As Integer
        ' retorna o status do pedido com a chave da retaguarda
        '
        ' abre a conexão
        Dim oCn As New SqlConnection
        oCn.ConnectionString = string_conexao(wn_registro)
        '
        Dim wn_status As Integer = 0
        '
        ' cria os comandos
        Dim oCmd As New SqlCommand
        oCmd.Connection = oCn
        oCmd.CommandText = "select cod_status" _
                            & " from banca_cabec" _
                            & " where codigo=@pcodigo"
        oCmd.Parameters.Add("pcodigo", SqlDbType.Int)
        oCmd.Parameters("pcodigo").Value = wn_chaveretaguarda
        '
        Dim oTrans As SqlTransaction
        '
        Dim oReader As SqlDataReader
        Try
            abrir_cnSQL(oCn)
            oTrans = oCn.BeginTransaction
            oCmd.Transaction = oTrans
        Catch ex As Exception
            fechar_cn(oCn)
            Return 0
        End Try
        '
        Try
            oReader = oCmd.ExecuteReader
            If oReader.Read Then
                ' GetInt32 throws on a NULL cod_status; that case lands in the Catch and also
                ' yields 0.
                wn_status = oReader.GetInt32(0)
            End If
            ' The reader must be closed before Commit, because SqlClient will not use the
            ' connection for anything else while a reader is open on it.
            oReader.Close()
            oTrans.Commit()
            fechar_cn(oCn)
        Catch ex As Exception
            If oReader IsNot Nothing Then oReader.Close()
            oTrans.Rollback()
            fechar_cn(oCn)
            wn_status = 0
        End Try
        Return wn_status
        '
    End Function

    ''' <summary>
    ''' Lists distinct promotion price lines for one store. It covers promotions with status 2 whose
    ''' end date is today or later, that are assigned to the store in pr_lojas, and whose model has
    ''' positive stock in that same store. The leading ok column is a constant false bit.
    ''' </summary>
    Public Function buscar_produtos_promocao(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer) As DataTable
        ' Retorna no datatable as promoções com produtos ativas
        ' Abre a conexão
        Dim oCn As New SqlConnection
        oCn.ConnectionString = string_conexao(wn_registro)
        '
        Dim oData As New DataTable("retorno")
        '
        ' Cria os comandos
        Dim oCmd As New SqlCommand
        oCmd.Connection = oCn
        ' dtinicio is not filtered, so promotions that have not started yet are included. A
        ' promotion ending today still qualifies because dtfinal is compared with getdate() cast
        ' to a date. The GROUP BY collapses the duplicate rows that the estoque and pr_lojas joins
        ' produce, for example one row per matching stock record of the same model.
        oCmd.CommandText = "select cast(0 as bit) as ok,pr_cabec.dtinicio, pr_cabec.dtfinal, pr_modelos.precopadrao," _
                        & "  pr_modelos.precoliquido," _
                        & "  modelo.descricao," _
                        & "  marca.descricao as marca," _
                        & "  genero.descricao as genero," _
                        & "  categoria.descricao as categoria" _
                        & " from" _
                        & "  pr_modelos" _
                        & "  inner join pr_cabec on pr_modelos.cod_cabec=pr_cabec.codigo" _
                        & "  inner join modelo on pr_modelos.cod_modelo=modelo.codigo" _
                        & "  inner join marca on modelo.cod_marca=marca.codigo" _
                        & "  inner join genero on modelo.cod_genero=genero.codigo" _
                        & "  inner join categoria on modelo.cod_categoria=categoria.codigo" _
                        & "  inner join estoque on pr_modelos.cod_modelo=estoque.cod_modelo" _
                        & "  inner join pr_lojas on pr_lojas.cod_cabec=pr_cabec.codigo" _
                        & "  where" _
                        & " pr_cabec.cod_status=2" _
                        & " and pr_cabec.dtfinal >= cast(getdate() as date)" _
                        & " and pr_lojas.cod_loja=@pcod_loja" _
                        & " and estoque.cod_loja=@pcod_loja" _
                        & " and estoque.qtde >0" _
                        & " group by pr_cabec.dtinicio, pr_cabec.dtfinal, pr_modelos.precopadrao," _
                        & "  pr_modelos.precoliquido," _
                        & "  modelo.descricao, " _
                        & "  marca.descricao," _
                        & "  genero.descricao," _
                        & "  categoria.descricao" _
                        & " order by " _
                        & " pr_cabec.dtinicio,modelo.descricao"
        '
        oCmd.Parameters.Add("pcod_loja", SqlDbType.Int)
        ' One parameter drives both store filters, so the promotion must target the same store
        ' whose stock is checked.
        oCmd.Parameters("pcod_loja").Value = wn_cod_loja
        '
        ' Executa os comandos
        Dim oAdapter As SqlDataAdapter
        '
        Try
            oAdapter = New SqlDataAdapter(oCmd)
            oAdapter.Fill(oData)
            '
        Catch ex As Exception
            ' On failure the caller gets a table with no columns rather than an exception.
            oData.Columns.Clear()
        End Try
        Return oData
        '
    End Function

    ''' <summary>
    ''' Returns codigo and fantasia for every store ordered by fantasia, loaded into the "lojas"
    ''' table that criar_tabela prepares; on failure that table comes back without columns.
    ''' </summary>
    Public Function carregar_lojas_resumo_servidor(ByVal wn_registro As Integer) As DataTable
        '
        Dim oCn As New SqlConnection
        oCn.ConnectionString = string_conexao(wn_registro)

        Dim oData As New DataSet
        criar_tabela("lojas", oData, True)
        '
        Dim oCom As New SqlCommand
        oCom.Connection = oCn
        oCom.CommandText = "select codigo,fantasia" _
                            & " from loja" _
                            & " order by fantasia"

        Dim oAdapter As SqlDataAdapter
        '
        Try
            oAdapter = New SqlDataAdapter(oCom)
            oAdapter.Fill(oData.Tables("lojas"))
            '
        Catch ex As Exception
            oData.Tables("lojas").Columns.Clear()
        End Try
        Return oData.Tables("lojas")
        '
    End Function

    ''' <summary>
    ''' Searches models whose description contains wc_descricao anywhere, so "bota" matches "Bota
    ''' Couro". The inner joins drop any model that lacks a brand, group, gender or category row. %
    ''' or _ typed by the user still act as LIKE wildcards, because the text is only wrapped with %
    ''' on each side.
    ''' </summary>
    Public Function dsProduto_modelo_partedescricao(ByVal wn_registro As Integer, ByVal wc_descricao As String) As DataTable
        '
        Dim oCn As New SqlConnection
        oCn.ConnectionString = string_conexao(wn_registro)
        '
        Dim oData As New DataTable("retorno")
        '
        Dim oCmd As New SqlCommand
        oCmd.Connection = oCn
        oCmd.CommandText = "select modelo.codigo,modelo.descricao, marca.descricao as marca_descricao, grupo.descricao as grupo_descricao, " _
                            & " genero.descricao as genero_descricao, " _
                            & " categoria.descricao as categoria_descricao " _
                            & " from " _
                            & " modelo " _
                            & " inner join marca on modelo.cod_marca=marca.codigo " _
                            & " inner join grupo on modelo.cod_grupo=grupo.codigo " _
                            & " inner join genero on modelo.cod_genero=genero.codigo " _
                            & " inner join categoria on modelo.cod_categoria=categoria.codigo " _
                            & " where (modelo.descricao LIKE '%' + @pDescricao + '%')" _
                            & " order by " _
                            & " modelo.descricao"
        oCmd.Parameters.Add("pDescricao", SqlDbType.VarChar)
        oCmd.Parameters("pDescricao").Value = wc_descricao
        '
        Dim oAdapter As SqlDataAdapter
        '
        Try
            oAdapter = New SqlDataAdapter(oCmd)
            oAdapter.Fill(oData)
        Catch ex As Exception
            oData.Columns.Clear()
        End Try
        Return oData
        '
    End Function

    ''' <summary>
    ''' Loads one model into three tables: its modelo row, its modelo_cor rows, and the produto rows
    ''' whose cod_modelocor belongs to those colors. Each Fill opens and closes the connection on
    ''' its own, so the three reads are not in one transaction.
    ''' </summary>
    Public Function dsProduto_modelo_completo_correcao(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer) As DataSet
        ' Retorna o modelo do produto que foi selecionado antes de filtrar
        ' Abre a conexão
        Dim oCn As New SqlConnection
        oCn.ConnectionString = string_conexao(wn_registro)
        '
        Dim oData As New DataSet
        criar_tabela("modelo", oData, True)
        criar_tabela("modelo_cor", oData, True)
        criar_tabela("produto", oData, True)
        '
        ' Cria os comandos
        Dim oCmd As New SqlCommand
        oCmd.Connection = oCn
        oCmd.CommandText = "select * from modelo where codigo=@pcodigo"
        oCmd.Parameters.Add("pcodigo", SqlDbType.Int)
        oCmd.Parameters("pcodigo").Value = wn_codmodelo
        '
        Dim oCmdModeloCor As New SqlCommand
        oCmdModeloCor.Connection = oCn
        oCmdModeloCor.CommandText = "select * from modelo_cor where cod_modelo=@pcod_modelo"
        oCmdModeloCor.Parameters.Add("pcod_modelo", SqlDbType.Int)
        oCmdModeloCor.Parameters("pcod_modelo").Value = wn_codmodelo
        '
        Dim oCmdProduto As New SqlCommand
        oCmdProduto.Connection = oCn
        ' The subquery repeats the modelo_cor filter in SQL instead of reusing the rows loaded by
        ' the previous command.
        oCmdProduto.CommandText = "select * from produto where cod_modelocor in (select codigo from modelo_cor where cod_modelo=@pcod_modelo)"
        oCmdProduto.Parameters.Add("pcod_modelo", SqlDbType.Int)
        oCmdProduto.Parameters("pcod_modelo").Value = wn_codmodelo
        '
        ' Executa os comandos
        Dim oAdapter As SqlDataAdapter
        '
        Try
            oAdapter = New SqlDataAdapter(oCmd)
            oAdapter.Fill(oData.Tables("modelo"))
            oAdapter = New SqlDataAdapter(oCmdModeloCor)
            oAdapter.Fill(oData.Tables("modelo_cor"))
            oAdapter = New SqlDataAdapter(oCmdProduto)
            oAdapter.Fill(oData.Tables("produto"))
            '
        Catch ex As Exception
            ' Any failure removes every table, including ones already filled, so the caller gets
            ' an empty DataSet rather than a partial model.
            oData.Tables.Clear()
        End Try
        Return oData
        '

    End Function

    ''' <summary>
    ''' Returns True when wd_datavenda is still inside the store's alteration window, measured in
    ''' days against the server's current date. It returns False on any failure.
    ''' </summary>
    Public Function liberar_alteracao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date) As Boolean
        '
        Dim oCn As New SqlConnection
        oCn.ConnectionString = string_conexao(wn_registro)
        '
        Dim wd_data As Date = Today
        Dim wn_dias_alteracao As Integer = 0
        Dim wlb_liberacao As Boolean = False
        '
        '  cria os comandos
        Dim oCmdData As New SqlCommand
        oCmdData.Connection = oCn
        oCmdData.CommandText = "select getdate()"
        '
        Dim oCmdDias As New SqlCommand
        oCmdDias.Connection = oCn
        oCmdDias.CommandText = "select dias_alteracao from loja where codigo=@pcodigo"
        oCmdDias.Parameters.Add("pcodigo", SqlDbType.Int)
        oCmdDias.Parameters("pcodigo").Value = wn_codigoloja
        '
        Dim oTrans As SqlTransaction
        '
        Try
            abrir_cnSQL(oCn)
            oTrans = oCn.BeginTransaction
            oCmdData.Transaction = oTrans
            oCmdDias.Transaction = oTrans
        Catch ex As Exception
            fechar_cn(oCn)
            Return False
        End Try
        '
        Try
            ' The server clock is used so the window does not depend on the calling machine's
            ' date; data_sem_hora's result is what gets compared.
            wd_data = oCmdData.ExecuteScalar
            wd_data = data_sem_hora(wd_data)
            '
            wn_dias_alteracao = oCmdDias.ExecuteScalar
            '
            If DateDiff(DateInterval.Day, wd_datavenda, wd_data) > (wn_dias_alteracao - 1) Then
                ' Alteration is refused when the day difference exceeds dias_alteracao - 1. With
                ' dias_alteracao 3 and a sale on day D, days D, D+1 and D+2 are allowed, while D+3
                ' gives 3 > 2 and is refused. A value of 0 refuses even a same-day sale, since 0 >
                ' -1. A sale date in the future gives a negative difference and is allowed. A
                ' store with no row converts to 0 and is refused.
                wlb_liberacao = False
            Else
                wlb_liberacao = True
            End If
            oTrans.Commit()
            fechar_cn(oCn)
        Catch ex As Exception
            ' A NULL dias_alteracao or any database error ends here, so errors deny the
            ' alteration.
            oTrans.Rollback()
            fechar_cn(oCn)
            wlb_liberacao = False
        End Try
        Return wlb_liberacao
        '
    End Function


End Module
End Namespace
