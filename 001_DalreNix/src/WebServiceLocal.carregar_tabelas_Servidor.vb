' Server-side synchronisation routines for one store, identified by wn_codigoloja, on the database
' chosen by string_conexao(wn_registro). carregar_tabelas_Servidor reads many tables into a
' dsComunicacao dataset inside a single transaction, running a marking statement after each table.
' On a full load it also stamps the store's communication date and runs a delete statement for
' every synchronised table. deletar_tabelas_servidor runs that same delete sequence on its own and
' sets comunica to 0 instead of 1, while deletar_nfce_atualiza clears the store's nfce_atualiza
' rows. Each routine opens the connection with abrir_cnSQL and begins a transaction in a first
' Try, which only closes the connection on failure. Its work runs in a second Try that commits, or
' rolls back on failure, and closes the connection with fechar_cn.
Imports System.Data.SqlClient
Imports RestSharp
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.ServiceModel

Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' Returns the filled dataset on success, and the same dataset with all its tables removed on
    ''' any failure, so callers must check for missing tables rather than catch an exception.
    ''' wl_cargatoral is passed to every montar_* builder that takes it, to pick the full or
    ''' incremental query. It also decides whether delete lists are fetched, how the atualizar_nfce
    ''' flag is set and whether the final date-stamp and delete sequence runs. wc_versaoloja is
    ''' written to the store's loja row.
    ''' </summary>
    Public Function carregar_tabelas_Servidor(ByVal wn_registro As Integer, wn_codigoloja As Integer, wl_cargatoral As Boolean, wc_versaoloja As String) As DataSet
        Dim cn_Servidor As New SqlConnection
        ' A second connection with the same connection string is used only for the error log, so
        ' the log insert can run after the main connection has been rolled back and closed, and it
        ' is not undone by that rollback.
        Dim cnlog_Servidor As New SqlConnection

        cn_Servidor.ConnectionString = string_conexao(wn_registro)
        cnlog_Servidor.ConnectionString = cn_Servidor.ConnectionString
        ' Typed dataset whose tables are filled one by one below; every table and column used here
        ' must exist in dsComunicacao.
        Dim ds_retorno As New dsComunicacao
        ' This one command is reused as the select for every synchronised table, with its
        ' CommandText replaced before each fill; the @ploja parameter stays attached, so any SQL
        ' the builders return can refer to the store code.
        Dim cm_pr_combocabec As New SqlCommand
        cm_pr_combocabec.Connection = cn_Servidor
        cm_pr_combocabec.Parameters.Add("ploja", SqlDbType.Int)
        cm_pr_combocabec.Parameters("ploja").Value = wn_codigoloja

        ' Runs the statement from montar_cm_basicas_marcar after each table is read; it shares the
        ' transaction, so the marks persist only if the whole load commits.
        Dim cmcom1 As New SqlCommand
        cmcom1.Connection = cn_Servidor
        cmcom1.Parameters.Add("ploja", SqlDbType.Int)
        cmcom1.Parameters("ploja").Value = wn_codigoloja

        Dim cmlicenca As New SqlCommand
        cmlicenca.Connection = cn_Servidor
        ' The store's licence and series rows, returned as-is in the licenca table and not marked
        ' afterwards.
        cmlicenca.CommandText = "select licenca,serie from licenca where cod_loja=@ploja"
        cmlicenca.Parameters.Add("ploja", SqlDbType.Int)
        cmlicenca.Parameters("ploja").Value = wn_codigoloja

        Dim cmtransferencia_pendente As New SqlCommand
        cmtransferencia_pendente.Connection = cn_Servidor
        ' Counts this store's outgoing transfers with cod_status 2; the result is a single row
        ' with one column, total, filled into transferencia_pendente.
        cmtransferencia_pendente.CommandText = "select count(codigo) as total from transferencia where cod_lojasaida=@pcod_lojasaida and cod_status=2"
        cmtransferencia_pendente.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        cmtransferencia_pendente.Parameters("pcod_lojasaida").Value = wn_codigoloja

        Dim cmnfe_pendente As New SqlCommand
        cmnfe_pendente.Connection = cn_Servidor
        ' Counts NF-e headers issued by this store with geradaemloja=1 and cod_status 2, returned
        ' in the same single-row shape as the transfer count.
        cmnfe_pendente.CommandText = "select count(codigo) as total from nfe_cabec where cod_emissor=@pcod_emissor and geradaemloja=1 and cod_status=2"
        cmnfe_pendente.Parameters.Add("pcod_emissor", SqlDbType.Int)
        cmnfe_pendente.Parameters("pcod_emissor").Value = wn_codigoloja

        Dim cmselectdelmodelo As New SqlCommand
        cmselectdelmodelo.Connection = cn_Servidor
        ' Lists model codes queued with operacao 'D' for this store; it and the two similar lists
        ' below are filled only on incremental loads, next to the matching data table.
        cmselectdelmodelo.CommandText = "select cod_modelo from modelo_atualiza where loja=@ploja and operacao='D'"
        cmselectdelmodelo.Parameters.Add("ploja", SqlDbType.Int)
        cmselectdelmodelo.Parameters("ploja").Value = wn_codigoloja

        Dim cmselectdelmodelocor As New SqlCommand
        cmselectdelmodelocor.Connection = cn_Servidor
        cmselectdelmodelocor.CommandText = "select cod_modelo_cor from modelo_cor_atualiza where loja=@ploja and operacao='D'"
        cmselectdelmodelocor.Parameters.Add("ploja", SqlDbType.Int)
        cmselectdelmodelocor.Parameters("ploja").Value = wn_codigoloja

        Dim cmselectdelproduto As New SqlCommand
        cmselectdelproduto.Connection = cn_Servidor
        cmselectdelproduto.CommandText = "select cod_produto from produto_atualiza where loja=@ploja and operacao='D'"
        cmselectdelproduto.Parameters.Add("ploja", SqlDbType.Int)
        cmselectdelproduto.Parameters("ploja").Value = wn_codigoloja

        Dim cmversaoloja As New SqlCommand
        cmversaoloja.Connection = cn_Servidor
        ' No filter is applied, so every row of parametros is returned in versao_loja.
        cmversaoloja.CommandText = "select versaoloja,link_atualizacao,stringcodigostef from parametros"

        Dim cmupdateloja As New SqlCommand
        cmupdateloja.Connection = cn_Servidor
        ' Saves the version reported by the caller on this store's loja row; it runs inside the
        ' transaction, so a later failure also undoes it.
        cmupdateloja.CommandText = "update loja set versaoloja=@pversaoloja where codigo=@pcodigo"
        cmupdateloja.Parameters.Add("pversaoloja", SqlDbType.VarChar)
        cmupdateloja.Parameters.Add("pcodigo", SqlDbType.Int)
        cmupdateloja.Parameters("pversaoloja").Value = wc_versaoloja
        cmupdateloja.Parameters("pcodigo").Value = wn_codigoloja

        Dim cmloglocal As New SqlCommand
        cmloglocal.Connection = cnlog_Servidor
        ' Writes the error description to log_velmerex; it is the only command bound to
        ' cnlog_Servidor and is never enlisted in the transaction.
        cmloglocal.CommandText = "insert into log_velmerex (descricao) values (@pdescricao)"
        cmloglocal.Parameters.Add("pdescricao", SqlDbType.VarChar)

        Dim cmfotos As New SqlCommand
        cmfotos.Connection = cn_Servidor
        ' A full load returns every photo row. An incremental load joins modelo_cor_fotos_atualiza
        ' so only rows listed for this store are returned. The @ploja parameter is added only in
        ' that branch because only that text uses it.
        If wl_cargatoral Then
            cmfotos.CommandText = "select cod_modelocor,linkimg01 from modelo_cor_fotos"
        Else
            cmfotos.CommandText = "select cod_modelocor,linkimg01 from modelo_cor_fotos inner join modelo_cor_fotos_atualiza on modelo_cor_fotos.cod_modelocor=modelo_cor_fotos_atualiza.cod_modelo_cor where loja=@ploja"
            cmfotos.Parameters.Add("ploja", SqlDbType.Int)
            cmfotos.Parameters("ploja").Value = wn_codigoloja
        End If

        ' Photo entries queued with operacao 'D' for this store, filled into delmodelocorfotos on
        ' incremental loads only.
        Dim cmselectdelmodelocorfotos As New SqlCommand
        cmselectdelmodelocorfotos.Connection = cn_Servidor
        cmselectdelmodelocorfotos.CommandText = "select cod_modelo_cor from modelo_cor_fotos_atualiza where loja=@ploja and operacao='D'"
        cmselectdelmodelocorfotos.Parameters.Add("ploja", SqlDbType.Int)
        cmselectdelmodelocorfotos.Parameters("ploja").Value = wn_codigoloja

        ' Reused for each delete statement; only its CommandText changes between executions, while
        ' @ploja keeps the store code.
        Dim cmdeleta As New SqlCommand
        cmdeleta.Connection = cn_Servidor
        cmdeleta.Parameters.Add("ploja", SqlDbType.Int)
        cmdeleta.Parameters("ploja").Value = wn_codigoloja

        ' Reads the database server's clock so dtcomunica records server time, not the time on the
        ' machine running this code.
        Dim cmDtservidor As New SqlCommand
        cmDtservidor.Connection = cn_Servidor
        cmDtservidor.CommandText = "select getdate()"

        Dim cmupdateComunica As New SqlCommand
        cmupdateComunica.Connection = cn_Servidor
        ' Used only on full loads: sets comunica to 1 and the communication date for this store.
        cmupdateComunica.CommandText = "update loja set dtcomunica=@pdtcomunica,comunica=1 where codigo=@pcodigo"
        ' SmallDateTime stores minute precision, so the server time written to dtcomunica loses
        ' its seconds.
        cmupdateComunica.Parameters.Add("pdtcomunica", SqlDbType.SmallDateTime)
        cmupdateComunica.Parameters.Add("pcodigo", SqlDbType.Int)
        cmupdateComunica.Parameters("pcodigo").Value = wn_codigoloja

        Dim cmloja_atualiza As New SqlCommand
        cmloja_atualiza.Connection = cn_Servidor
        ' Queues an 'U' entry for this store in loja_atualiza, with both loja and cod_loja set to
        ' the same store code; it runs only on full loads.
        cmloja_atualiza.CommandText = "insert into loja_atualiza (loja,cod_loja,operacao) values (@ploja,@pcod_loja,'U')"
        cmloja_atualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmloja_atualiza.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmloja_atualiza.Parameters("ploja").Value = wn_codigoloja
        cmloja_atualiza.Parameters("pcod_loja").Value = wn_codigoloja

        Dim cm_nfce_pendente As New SqlCommand
        cm_nfce_pendente.Connection = cn_Servidor
        ' Counts this store's pending nfce_atualiza rows; it is executed only on incremental
        ' loads, to set the atualizar_nfce flag.
        cm_nfce_pendente.CommandText = "select count(chave_atualiza) from nfce_atualiza where cod_loja=@pcod_loja"
        cm_nfce_pendente.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_nfce_pendente.Parameters("pcod_loja").Value = wn_codigoloja
        Dim nnfce_pendente As Integer = 0

        Dim da_Servidor As SqlDataAdapter

        Dim tr_Servidor As SqlTransaction
        Dim dtancora As DateTime = Now
        ' Every command on cn_Servidor must have its Transaction set once BeginTransaction runs,
        ' because SqlClient refuses to execute a command on a connection with a pending local
        ' transaction otherwise; a command added later needs the same assignment.
        Try
            abrir_cnSQL(cn_Servidor)

            tr_Servidor = cn_Servidor.BeginTransaction

            cm_pr_combocabec.Transaction = tr_Servidor
            cmcom1.Transaction = tr_Servidor
            cmlicenca.Transaction = tr_Servidor
            cmtransferencia_pendente.Transaction = tr_Servidor
            cmnfe_pendente.Transaction = tr_Servidor
            cmselectdelmodelo.Transaction = tr_Servidor
            cmselectdelmodelocor.Transaction = tr_Servidor
            cmselectdelproduto.Transaction = tr_Servidor
            cmversaoloja.Transaction = tr_Servidor
            cmupdateloja.Transaction = tr_Servidor
            cmfotos.Transaction = tr_Servidor
            cmselectdelmodelocorfotos.Transaction = tr_Servidor
            cmdeleta.Transaction = tr_Servidor
            cmDtservidor.Transaction = tr_Servidor
            cmupdateComunica.Transaction = tr_Servidor
            cmloja_atualiza.Transaction = tr_Servidor
            cm_nfce_pendente.Transaction = tr_Servidor
        Catch ex As Exception
            fechar_cn(cn_Servidor)
            ds_retorno.Tables.Clear()
            Return ds_retorno
        End Try

        ' Each table follows the same pattern: set the select text, fill through a new adapter on
        ' the shared command, then run the mark for that table name. The adapter uses the already
        ' open connection and the command's transaction.
        Try
            ' The montar_select_pr_* builders produce the query for each pr_* table, in full or
            ' incremental form according to wl_cargatoral.
            cm_pr_combocabec.CommandText = montar_select_pr_combocabec(wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.pr_combocabec)
            cmcom1.CommandText = montar_cm_basicas_marcar("pr_combocabec")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_select_pr_combolista(wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.pr_combolista)
            cmcom1.CommandText = montar_cm_basicas_marcar("pr_combolista")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_select_pr_combomodelos(wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.pr_combomodelos)
            cmcom1.CommandText = montar_cm_basicas_marcar("pr_combomodelos")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_select_pr_cabec(wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.pr_cabec)
            cmcom1.CommandText = montar_cm_basicas_marcar("pr_cabec")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_select_pr_itens(wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.pr_itens)
            cmcom1.CommandText = montar_cm_basicas_marcar("pr_itens")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_select_pr_modelos(wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.pr_modelos)
            cmcom1.CommandText = montar_cm_basicas_marcar("pr_modelos")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_select_pr_cabecbrinde(wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.pr_cabecbrinde)
            cmcom1.CommandText = montar_cm_basicas_marcar("pr_cabecbrinde")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_select_pr_modelosbrinde(wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.pr_modelosbrinde)
            cmcom1.CommandText = montar_cm_basicas_marcar("pr_modelosbrinde")
            cmcom1.ExecuteNonQuery()

            ' The script query takes no full/incremental flag, so it is built the same way for
            ' both kinds of load.
            cm_pr_combocabec.CommandText = montar_cm_script_select()
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.script)
            cmcom1.CommandText = montar_cm_basicas_marcar("script")
            cmcom1.ExecuteNonQuery()

            ' From here, each table has its own builder taking the table name and wl_cargatoral,
            ' but all are marked with the common montar_cm_basicas_marcar.
            cm_pr_combocabec.CommandText = montar_cm_marca_select("marca", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.marca)
            cmcom1.CommandText = montar_cm_basicas_marcar("marca")
            cmcom1.ExecuteNonQuery()

            ' montar_cm_basicas_select is shared by grupo, genero, subcategoria, colecao and cor,
            ' differing only in the table name passed.
            cm_pr_combocabec.CommandText = montar_cm_basicas_select("grupo", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.grupo)
            cmcom1.CommandText = montar_cm_basicas_marcar("grupo")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_basicas_select("genero", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.genero)
            cmcom1.CommandText = montar_cm_basicas_marcar("genero")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_basicas_select("subcategoria", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.subcategoria)
            cmcom1.CommandText = montar_cm_basicas_marcar("subcategoria")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_basicas_select("colecao", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.colecao)
            cmcom1.CommandText = montar_cm_basicas_marcar("colecao")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_basicas_select("cor", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.cor)
            cmcom1.CommandText = montar_cm_basicas_marcar("cor")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_categoria_select("categoria", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.categoria)
            cmcom1.CommandText = montar_cm_basicas_marcar("categoria")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_tamanho_select("tamanho", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.tamanho)
            cmcom1.CommandText = montar_cm_basicas_marcar("tamanho")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_unidade_select("unidade", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.unidade)
            cmcom1.CommandText = montar_cm_basicas_marcar("unidade")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_modelo_select("modelo", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.modelo)
            ' On incremental loads the delete list is filled before the mark runs, so both reads
            ' happen before the modelo mark statement executes.
            If Not wl_cargatoral Then
                da_Servidor = New SqlDataAdapter(cmselectdelmodelo)
                da_Servidor.Fill(ds_retorno.delmodelo)
            End If
            cmcom1.CommandText = montar_cm_basicas_marcar("modelo")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_modelo_cor_select("modelo_cor", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.modelo_cor)
            If Not wl_cargatoral Then
                da_Servidor = New SqlDataAdapter(cmselectdelmodelocor)
                da_Servidor.Fill(ds_retorno.delmodelocor)
            End If
            cmcom1.CommandText = montar_cm_basicas_marcar("modelo_cor")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_produto_select("produto", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.produto)
            If Not wl_cargatoral Then
                da_Servidor = New SqlDataAdapter(cmselectdelproduto)
                da_Servidor.Fill(ds_retorno.delproduto)
            End If
            cmcom1.CommandText = montar_cm_basicas_marcar("produto")
            cmcom1.ExecuteNonQuery()

            ' Returns the loja table; the version update on this store's row runs later, so the
            ' row read here still holds the previous versaoloja.
            cm_pr_combocabec.CommandText = montar_cm_loja_select("loja", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.loja)
            cmcom1.CommandText = montar_cm_basicas_marcar("loja")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_usuario_select("usuario", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.usuario)
            cmcom1.CommandText = montar_cm_basicas_marcar("usuario")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_vendedor_select("vendedor", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.vendedor)
            cmcom1.CommandText = montar_cm_basicas_marcar("vendedor")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_vendapagto_select("venda_pagto", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.venda_pagto)
            cmcom1.CommandText = montar_cm_basicas_marcar("venda_pagto")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_vendamovimento_select("venda_movimento", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.venda_movimento)
            cmcom1.CommandText = montar_cm_basicas_marcar("venda_movimento")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_acesso_opcoes_select("acesso_opcoes", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.acesso_opcoes)
            cmcom1.CommandText = montar_cm_basicas_marcar("acesso_opcoes")
            cmcom1.ExecuteNonQuery()

            cm_pr_combocabec.CommandText = montar_cm_acesso_botao_select("acesso_botao", wl_cargatoral)
            da_Servidor = New SqlDataAdapter(cm_pr_combocabec)
            da_Servidor.Fill(ds_retorno.acesso_botao)
            cmcom1.CommandText = montar_cm_basicas_marcar("acesso_botao")
            cmcom1.ExecuteNonQuery()

            ' Licence, pending counts and parameters are plain reads with no mark statement after
            ' them.
            da_Servidor = New SqlDataAdapter(cmlicenca)
            da_Servidor.Fill(ds_retorno.licenca)

            da_Servidor = New SqlDataAdapter(cmtransferencia_pendente)
            da_Servidor.Fill(ds_retorno.transferencia_pendente)

            da_Servidor = New SqlDataAdapter(cmnfe_pendente)
            da_Servidor.Fill(ds_retorno.nfe_pendente)

            da_Servidor = New SqlDataAdapter(cmversaoloja)
            da_Servidor.Fill(ds_retorno.versao_loja)

            ' Version update; if it throws, the catch below rolls back every mark already made in
            ' this transaction.
            cmupdateloja.ExecuteNonQuery()

            ' Photos are read last among the marked tables, using the command text chosen when
            ' cmfotos was set up above.
            da_Servidor = New SqlDataAdapter(cmfotos)
            da_Servidor.Fill(ds_retorno.modelo_cor_fotos)
            If Not wl_cargatoral Then
                da_Servidor = New SqlDataAdapter(cmselectdelmodelocorfotos)
                da_Servidor.Fill(ds_retorno.delmodelocorfotos)
            End If
            cmcom1.CommandText = montar_cm_basicas_marcar("modelo_cor_fotos")
            cmcom1.ExecuteNonQuery()

            ' atualizar_nfce always ends with exactly one row. Examples: a full load gives True;
            ' an incremental load with 3 pending nfce_atualiza rows gives True; one with 0 gives
            ' False.
            ds_retorno.atualizar_nfce.Rows.Clear()
            ds_retorno.atualizar_nfce.Rows.Add()
            If wl_cargatoral Then
                ds_retorno.atualizar_nfce.Rows(0)("atualizar") = True
            Else
                ds_retorno.atualizar_nfce.Rows(0)("atualizar") = False

                ' ExecuteScalar returns the single count value; CInt converts it for the
                ' comparison below.
                nnfce_pendente = CInt(cm_nfce_pendente.ExecuteScalar)

                If nnfce_pendente > 0 Then
                    ds_retorno.atualizar_nfce.Rows(0)("atualizar") = True
                End If
            End If

            ' Only on full loads: stamp server time with comunica=1, queue the loja_atualiza
            ' entry, then run the delete statement for every synchronised table, in the same order
            ' that deletar_tabelas_servidor uses.
            If wl_cargatoral Then
                dtancora = CDate(cmDtservidor.ExecuteScalar)
                cmupdateComunica.Parameters("pdtcomunica").Value = dtancora
                cmupdateComunica.ExecuteNonQuery()
                cmloja_atualiza.ExecuteNonQuery()

                ' The same table names as the reads above are passed to montar_cm_basicas_delete,
                ' with categoria placed before subCategoria here.
                cmdeleta.CommandText = montar_cm_basicas_delete("pr_combocabec")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("pr_combolista")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("pr_combomodelos")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("pr_cabec")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("pr_itens")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("pr_modelos")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("pr_cabecbrinde")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("pr_modelosbrinde")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("script")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("marca")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("grupo")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("genero")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("categoria")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("subCategoria")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("colecao")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("cor")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("tamanho")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("unidade")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("modelo")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("modelo_cor")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("produto")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("loja")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("usuario")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("vendedor")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("venda_pagto")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("venda_movimento")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("acesso_opcoes")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("acesso_botao")
                cmdeleta.ExecuteNonQuery()
                cmdeleta.CommandText = montar_cm_basicas_delete("modelo_cor_fotos")
                cmdeleta.ExecuteNonQuery()

            End If

            ' Commit happens only after every fill, mark, update and delete has succeeded, so the
            ' store sees all of these changes together or none of them.
            tr_Servidor.Commit()
            fechar_cn(cn_Servidor)
        Catch ex As Exception
            ' Rollback undoes all marks, the version update and, on full loads, the date stamp and
            ' deletes; the tables are then cleared so no partial data reaches the caller.
            tr_Servidor.Rollback()
            fechar_cn(cn_Servidor)
            ds_retorno.Tables.Clear()
            ' The log write is best-effort: it opens the separate connection, records
            ' Err.Description (set from the caught exception in VB), and any error while logging
            ' is swallowed.
            Try
                cnlog_Servidor.Open()
                cmloglocal.Parameters("pdescricao").Value = "CARREGANDO ARQUIVOS ERRO:  " & Err.Description
                cmloglocal.ExecuteNonQuery()
                cnlog_Servidor.Close()
            Catch ex1 As Exception
            End Try
        End Try
        ' Reached on both success and failure; the caller can only tell them apart by whether the
        ' dataset still has its tables.
        Return ds_retorno
    End Function

    ''' <summary>
    ''' Runs the same delete sequence as a full load, but sets comunica to 0. Returns True only when
    ''' the transaction commits, and False if opening fails or any statement fails, in which case
    ''' everything is rolled back.
    ''' </summary>
    Public Function deletar_tabelas_servidor(ByVal wn_registro As Integer, wn_codigoloja As Integer) As Boolean
        Dim cn_Servidor As New SqlConnection

        cn_Servidor.ConnectionString = string_conexao(wn_registro)


        Dim dtancora As DateTime = Now
        Dim cmdeleta As New SqlCommand
        cmdeleta.Connection = cn_Servidor
        cmdeleta.Parameters.Add("ploja", SqlDbType.Int)
        cmdeleta.Parameters("ploja").Value = wn_codigoloja

        Dim cmDtservidor As New SqlCommand
        cmDtservidor.Connection = cn_Servidor
        cmDtservidor.CommandText = "select getdate()"

        Dim cmupdateComunica As New SqlCommand
        cmupdateComunica.Connection = cn_Servidor
        ' Unlike the full-load path, this sets comunica to 0 while still stamping the server time.
        cmupdateComunica.CommandText = "update loja set dtcomunica=@pdtcomunica,comunica=0 where codigo=@pcodigo"
        cmupdateComunica.Parameters.Add("pdtcomunica", SqlDbType.SmallDateTime)
        cmupdateComunica.Parameters.Add("pcodigo", SqlDbType.Int)
        cmupdateComunica.Parameters("pcodigo").Value = wn_codigoloja

        Dim tr_Servidor As SqlTransaction

        ' Only the three commands below exist on this connection, so all of them are enlisted in
        ' the transaction.
        Try
            abrir_cnSQL(cn_Servidor)
            tr_Servidor = cn_Servidor.BeginTransaction
            cmdeleta.Transaction = tr_Servidor
            cmDtservidor.Transaction = tr_Servidor
            cmupdateComunica.Transaction = tr_Servidor
        Catch ex As Exception
            fechar_cn(cn_Servidor)
            Return False
        End Try

        Try

            ' Server time is read inside the transaction, so dtcomunica uses the database clock.
            dtancora = CDate(cmDtservidor.ExecuteScalar)
            cmupdateComunica.Parameters("pdtcomunica").Value = dtancora
            cmupdateComunica.ExecuteNonQuery()

            ' Table order and names match the full-load delete block in carregar_tabelas_Servidor;
            ' keep both lists in step when adding a table.
            cmdeleta.CommandText = montar_cm_basicas_delete("pr_combocabec")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("pr_combolista")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("pr_combomodelos")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("pr_cabec")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("pr_itens")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("pr_modelos")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("pr_cabecbrinde")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("pr_modelosbrinde")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("script")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("marca")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("grupo")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("genero")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("categoria")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("subCategoria")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("colecao")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("cor")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("tamanho")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("unidade")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("modelo")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("modelo_cor")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("produto")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("loja")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("usuario")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("vendedor")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("venda_pagto")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("venda_movimento")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("acesso_opcoes")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("acesso_botao")
            cmdeleta.ExecuteNonQuery()
            cmdeleta.CommandText = montar_cm_basicas_delete("modelo_cor_fotos")
            cmdeleta.ExecuteNonQuery()

            ' Returns True only after the commit; any exception rolls back the date stamp and all
            ' deletes and yields False.
            tr_Servidor.Commit()
            fechar_cn(cn_Servidor)
            Return True
        Catch ex As Exception
            tr_Servidor.Rollback()
            fechar_cn(cn_Servidor)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Deletes every nfce_atualiza row for the store in its own transaction. It returns True on
    ''' commit even when no rows match, and False on any failure.
    ''' </summary>
    Public Function deletar_nfce_atualiza(wn_registro As Integer, wn_codigoloja As Integer) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim cmdeleta As New SqlCommand
        cmdeleta.Connection = cn
        cmdeleta.CommandText = "delete from nfce_atualiza where cod_loja=@pcod_loja"
        cmdeleta.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdeleta.Parameters("pcod_loja").Value = wn_codigoloja
        Dim tr As Data.SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmdeleta.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try
        Try

            ' A single statement, so the transaction only decides whether that delete is committed
            ' or rolled back.
            cmdeleta.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            Return True
        Catch ex As Exception
            ' Rollback is reached only after the transaction began successfully, so tr is always
            ' set at this point.
            tr.Rollback()
            fechar_cn(cn)
            Return False
        End Try
    End Function

End Module
End Namespace
