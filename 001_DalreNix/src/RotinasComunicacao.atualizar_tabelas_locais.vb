Imports System.Data.SqlClient

Namespace DalreNix
Partial Module RotinasComunicacao

    ''' <summary>
    ''' Applies one batch of server data, held in the DataSet ds, to the local database on
    ''' cnTransmissao inside one SqlTransaction. The steps run in this order: optionally wipe the
    ''' tables, run raw script rows, replace promotion tables by header code, insert or update each
    ''' catalogue table by its "operacao" flag, process the delete lists, refresh parametros, check
    ''' estacao licences, and replace access rules and photo links. It returns False if opening the
    ''' connection or any step outside a per-row Try fails. Per-row insert, update and delete
    ''' failures are only logged and set wl_erronaatualizacaolocal.
    ''' </summary>
    Function atualizar_tabelas_locais(wl_cargatoral As Boolean, ds As DataSet) As Boolean
        ' Loop counters shared by every For block below. j is used only in the inner licence scan,
        ' so an outer loop on i can never overwrite it.
        Dim i As Integer
        Dim j As Integer
        ' Set to True when an estacao row's nlicenca appears in ds.Tables("licenca"). It is reset
        ' to False before each local row, so one match does not carry over to the next station.
        Dim wl_licencaigual As Boolean = False
        Dim ct As Integer = 0

        ' Holds the local estacao rows read back during the licence check. It is separate from ds
        ' so that the server batch is never mixed with local data.
        Dim dslic As New DataSet
        ' Prepares the "licencas" table in dslic that dac_licencas.Fill later loads. The Fill call
        ' indexes dslic.Tables("licencas") by name, so this call must run first.
        Call Rotinas.criar_tabela("licencas", dslic, True)

        ' Replaced by a new adapter built on comando_seleciona_estacao before it is used. It is
        ' only used when wl_cargatoral is False.
        Dim dac_licencas As New SqlClient.SqlDataAdapter

        ' Empties loja only on a full load (wl_cargatoral True), just before the loja rows from ds
        ' are inserted. It has no where clause, and CommandTimeout is not set, so the SqlCommand
        ' default of 30 seconds applies.
        Dim cmd_delloja As New SqlClient.SqlCommand
        cmd_delloja.Connection = cnTransmissao
        cmd_delloja.CommandText = "delete from loja"

        ' Empties usuario only on a full load. It runs after the script rows and before the
        ' usuario loop, so every user row then comes solely from ds.Tables("usuario").
        Dim cmd_delusuarios As New SqlClient.SqlCommand
        cmd_delusuarios.Connection = cnTransmissao
        cmd_delusuarios.CommandText = "delete from usuario"

        ' Re-inserts combo header rows after comando_est_combocabec has removed any local row with
        ' the same codigo. The codigo value is copied from the server, not generated locally.
        Dim comando_pr_combocabec As New SqlClient.SqlCommand
        comando_pr_combocabec.Connection = cnTransmissao
        comando_pr_combocabec.CommandText = "insert into pr_combocabec (codigo,descricao,cod_tipo,qtd,valortotal) values (@pcodigo,@pdescricao,@pcod_tipo,@pqtd,@pvalortotal)"
        With comando_pr_combocabec
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters.Add("pdescricao", SqlDbType.VarChar)
            .Parameters.Add("pcod_tipo", SqlDbType.Int)
            .Parameters.Add("pqtd", SqlDbType.Int)
            .Parameters.Add("pvalortotal", SqlDbType.Decimal)
        End With

        ' Inserts combo list rows linked to a header through cod_cabec. Each row of
        ' ds.Tables("pr_combolista") is inserted, whether or not its header appears in
        ' ds.Tables("pr_combocabec").
        Dim comando_pr_combolista As New SqlClient.SqlCommand
        comando_pr_combolista.Connection = cnTransmissao
        comando_pr_combolista.CommandText = "insert into pr_combolista (codigo,cod_cabec,descricao,valorlista) values (@pcodigo,@pcod_cabec,@pdescricao,@pvalorlista)"
        With comando_pr_combolista
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters.Add("pcod_cabec", SqlDbType.Int)
            .Parameters.Add("pdescricao", SqlDbType.VarChar)
            .Parameters.Add("pvalorlista", SqlDbType.Decimal)
        End With

        ' Inserts combo model rows linked through both cod_cabec and cod_lista. As with the list
        ' rows, old rows are removed only for header codes present in ds.Tables("pr_combocabec").
        Dim comando_pr_combomodelos As New SqlClient.SqlCommand
        comando_pr_combomodelos.Connection = cnTransmissao
        comando_pr_combomodelos.CommandText = "insert into pr_combomodelos (codigo,cod_cabec,cod_lista,cod_modelo) values (@pcodigo,@pcod_cabec,@pcod_lista,@pcod_modelo)"
        With comando_pr_combomodelos
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters.Add("pcod_cabec", SqlDbType.Int)
            .Parameters.Add("pcod_lista", SqlDbType.Int)
            .Parameters.Add("pcod_modelo", SqlDbType.Int)
        End With

        ' Inserts promotion headers. The three date parameters are SmallDateTime, which stores
        ' minute precision over the range 1900-01-01 to 2079-06-06. A value of 10:15:40 is
        ' therefore stored rounded to 10:16, and a date outside that range makes ExecuteNonQuery
        ' throw.
        Dim comando_pc_cabec As New SqlClient.SqlCommand
        comando_pc_cabec.Connection = cnTransmissao
        comando_pc_cabec.CommandText = "insert into pr_cabec (codigo,descricao,dtcriacao,cod_usuario,dtinicio,dtfinal,cod_status,cod_tipo) values (@pcodigo,@pdescricao,@pdtcriacao,@pcod_usuario,@pdtinicio,@pdtfinal,@pcod_status,@pcod_tipo)"
        With comando_pc_cabec
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters.Add("pdescricao", SqlDbType.VarChar)
            .Parameters.Add("pdtcriacao", SqlDbType.SmallDateTime)
            .Parameters.Add("pcod_usuario", SqlDbType.Int)
            .Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            .Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            .Parameters.Add("pcod_status", SqlDbType.Int)
            .Parameters.Add("pcod_tipo", SqlDbType.Int)
        End With

        ' Inserts promotion item rows for a header given by cod_cabec. The old rows for that
        ' header were removed earlier by comando_est_itens, so reinserting the same codigo does
        ' not collide with a stale row.
        Dim comando_pc_itens As New SqlClient.SqlCommand
        comando_pc_itens.Connection = cnTransmissao
        comando_pc_itens.CommandText = "insert into pr_itens (codigo,cod_cabec,cod_marca,cod_categoria,desconto,ordem) values (@pcodigo,@pcod_cabec,@pcod_marca,@pcod_categoria,@pdesconto,@pordem)"
        With comando_pc_itens
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters.Add("pcod_cabec", SqlDbType.Int)
            .Parameters.Add("pcod_marca", SqlDbType.Int)
            .Parameters.Add("pcod_categoria", SqlDbType.Int)
            .Parameters.Add("pdesconto", SqlDbType.Decimal)
            .Parameters.Add("pordem", SqlDbType.Int)
        End With

        ' Inserts per-model promotion prices (precopadrao, desconto_v, precoliquido) under a
        ' pr_cabec header. All three prices are copied as sent and nothing is recomputed locally.
        Dim comando_pc_modelos As New SqlClient.SqlCommand
        comando_pc_modelos.Connection = cnTransmissao
        comando_pc_modelos.CommandText = "insert into pr_modelos (codigo,cod_cabec,cod_modelo,precopadrao,desconto_v,precoliquido) values (@pcodigo,@pcod_cabec,@pcod_modelo,@pprecopadrao,@pdesconto_v,@pprecoliquido)"
        With comando_pc_modelos
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters.Add("pcod_cabec", SqlDbType.Int)
            .Parameters.Add("pcod_modelo", SqlDbType.Int)
            .Parameters.Add("pprecopadrao", SqlDbType.Decimal)
            .Parameters.Add("pdesconto_v", SqlDbType.Decimal)
            .Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        End With

        ' Inserts gift-promotion headers. They use the same SmallDateTime rounding and range rules
        ' as pr_cabec, plus a vlminimo decimal and marca and categoria codes.
        Dim comando_pc_cabecbrinde As New SqlClient.SqlCommand
        comando_pc_cabecbrinde.Connection = cnTransmissao
        comando_pc_cabecbrinde.CommandText = "insert into pr_cabecbrinde (codigo,descricao,dtcriacao,cod_usuario,dtinicio,dtfinal,cod_status,vlminimo,cod_marca,cod_categoria) values (@pcodigo,@pdescricao,@pdtcriacao,@pcod_usuario,@pdtinicio,@pdtfinal,@pcod_status,@pvlminimo,@pcod_marca,@pcod_categoria)"
        With comando_pc_cabecbrinde
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters.Add("pdescricao", SqlDbType.VarChar)
            .Parameters.Add("pdtcriacao", SqlDbType.SmallDateTime)
            .Parameters.Add("pcod_usuario", SqlDbType.Int)
            .Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            .Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            .Parameters.Add("pcod_status", SqlDbType.Int)
            .Parameters.Add("pvlminimo", SqlDbType.Decimal)
            .Parameters.Add("pcod_marca", SqlDbType.Int)
            .Parameters.Add("pcod_categoria", SqlDbType.Int)
        End With

        ' Inserts gift-promotion model prices under a pr_cabecbrinde header, with the same columns
        ' as pr_modelos.
        Dim comando_pc_modelosbrinde As New SqlClient.SqlCommand
        comando_pc_modelosbrinde.Connection = cnTransmissao
        comando_pc_modelosbrinde.CommandText = "insert into pr_modelosbrinde (codigo,cod_cabec,cod_modelo,precopadrao,desconto_v,precoliquido) values (@pcodigo,@pcod_cabec,@pcod_modelo,@pprecopadrao,@pdesconto_v,@pprecoliquido)"
        With comando_pc_modelosbrinde
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters.Add("pcod_cabec", SqlDbType.Int)
            .Parameters.Add("pcod_modelo", SqlDbType.Int)
            .Parameters.Add("pprecopadrao", SqlDbType.Decimal)
            .Parameters.Add("pdesconto_v", SqlDbType.Decimal)
            .Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        End With

        ' Reused for every row of ds.Tables("script"). CommandText is replaced with that row's SQL
        ' before each ExecuteNonQuery, so the empty text set here is never executed.
        Dim comando_geral As New SqlClient.SqlCommand
        comando_geral.Connection = cnTransmissao
        ' Allows 600 seconds per statement, because a script row may be a long-running bulk
        ' statement.
        comando_geral.CommandTimeout = 600
        comando_geral.CommandText = ""

        ' Inserts marca rows with the server's codigo, so local codes stay equal to the server's.
        ' Any exception from this insert is caught per row in the marca loop.
        Dim comando_marca As New SqlClient.SqlCommand
        comando_marca.Connection = cnTransmissao
        comando_marca.CommandTimeout = 600
        comando_marca.CommandText = "insert into marca (descricao,cnpj,codigo) values (@pdescricao,@pcnpj,@pcodigo)"
        comando_marca.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_marca.Parameters.Add("pcnpj", SqlDbType.VarChar)
        comando_marca.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Updates marca by codigo. If no local row has that codigo, zero rows change and no error
        ' is raised, and there is no insert fallback for a "U" row that is missing locally.
        Dim comando_marca_update As New SqlClient.SqlCommand
        comando_marca_update.Connection = cnTransmissao
        comando_marca_update.CommandTimeout = 600
        comando_marca_update.CommandText = "update marca set descricao=@pdescricao,cnpj=@pcnpj where codigo=@pcodigo"
        comando_marca_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_marca_update.Parameters.Add("pcnpj", SqlDbType.VarChar)
        comando_marca_update.Parameters.Add("pcodigo", SqlDbType.Int)


        ' Same insert-with-server-codigo pattern as marca, for grupo with only a descricao column.
        Dim comando_grupo As New SqlClient.SqlCommand
        comando_grupo.Connection = cnTransmissao
        comando_grupo.CommandTimeout = 600
        comando_grupo.CommandText = "insert into grupo (descricao,codigo) values (@pdescricao,@pcodigo)"
        comando_grupo.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_grupo.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Updates grupo descricao by codigo. A missing codigo silently changes nothing.
        Dim comando_grupo_update As New SqlClient.SqlCommand
        comando_grupo_update.Connection = cnTransmissao
        comando_grupo_update.CommandTimeout = 600
        comando_grupo_update.CommandText = "update grupo set descricao=@pdescricao where codigo=@pcodigo"
        comando_grupo_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_grupo_update.Parameters.Add("pcodigo", SqlDbType.Int)

        ' genero follows the same pattern as grupo: insert with the server codigo, and update
        ' descricao by codigo.
        Dim comando_genero As New SqlClient.SqlCommand
        comando_genero.Connection = cnTransmissao
        comando_genero.CommandTimeout = 600
        comando_genero.CommandText = "insert into genero (descricao,codigo) values (@pdescricao,@pcodigo)"
        comando_genero.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_genero.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comando_genero_update As New SqlClient.SqlCommand
        comando_genero_update.Connection = cnTransmissao
        comando_genero_update.CommandTimeout = 600
        comando_genero_update.CommandText = "update genero set descricao=@pdescricao where codigo=@pcodigo"
        comando_genero_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_genero_update.Parameters.Add("pcodigo", SqlDbType.Int)

        ' categoria also carries ncmpadrao as text, and both the insert and the update copy it
        ' unchanged from ds.
        Dim comando_categoria As New SqlClient.SqlCommand
        comando_categoria.Connection = cnTransmissao
        comando_categoria.CommandTimeout = 600
        comando_categoria.CommandText = "insert into categoria (descricao,ncmpadrao,codigo) values (@pdescricao,@pncmpadrao,@pcodigo)"
        comando_categoria.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_categoria.Parameters.Add("pncmpadrao", SqlDbType.VarChar)
        comando_categoria.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comando_categoria_update As New SqlClient.SqlCommand
        comando_categoria_update.Connection = cnTransmissao
        comando_categoria_update.CommandTimeout = 600
        comando_categoria_update.CommandText = "update categoria set descricao=@pdescricao,ncmpadrao=@pncmpadrao where codigo=@pcodigo"
        comando_categoria_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_categoria_update.Parameters.Add("pncmpadrao", SqlDbType.VarChar)
        comando_categoria_update.Parameters.Add("pcodigo", SqlDbType.Int)

        ' subcategoria, colecao and cor below follow the same two-command descricao-plus-codigo
        ' pattern as grupo.
        Dim comando_subcategoria As New SqlClient.SqlCommand
        comando_subcategoria.Connection = cnTransmissao
        comando_subcategoria.CommandTimeout = 600
        comando_subcategoria.CommandText = "insert into subcategoria (descricao,codigo) values (@pdescricao,@pcodigo)"
        comando_subcategoria.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_subcategoria.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comando_subcategoria_update As New SqlClient.SqlCommand
        comando_subcategoria_update.Connection = cnTransmissao
        comando_subcategoria_update.CommandTimeout = 600
        comando_subcategoria_update.CommandText = "update subcategoria set descricao=@pdescricao where codigo=@pcodigo"
        comando_subcategoria_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_subcategoria_update.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comando_colecao As New SqlClient.SqlCommand
        comando_colecao.Connection = cnTransmissao
        comando_colecao.CommandTimeout = 600
        comando_colecao.CommandText = "insert into colecao (descricao,codigo) values (@pdescricao,@pcodigo)"
        comando_colecao.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_colecao.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comando_colecao_update As New SqlClient.SqlCommand
        comando_colecao_update.Connection = cnTransmissao
        comando_colecao_update.CommandTimeout = 600
        comando_colecao_update.CommandText = "update colecao set descricao=@pdescricao where codigo=@pcodigo"
        comando_colecao_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_colecao_update.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comando_cor As New SqlClient.SqlCommand
        comando_cor.Connection = cnTransmissao
        comando_cor.CommandTimeout = 600
        comando_cor.CommandText = "insert into cor (descricao,codigo) values (@pdescricao,@pcodigo)"
        comando_cor.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_cor.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comando_cor_update As New SqlClient.SqlCommand
        comando_cor_update.Connection = cnTransmissao
        comando_cor_update.CommandTimeout = 600
        comando_cor_update.CommandText = "update cor set descricao=@pdescricao where codigo=@pcodigo"
        comando_cor_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_cor_update.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Inserts unidade. fracionado is sent as Bit, so the value read from ds must convert to a
        ' boolean or 0/1, otherwise ExecuteNonQuery throws and only this row is logged as failed.
        Dim comando_unidade As New SqlClient.SqlCommand
        comando_unidade.Connection = cnTransmissao
        comando_unidade.CommandTimeout = 600
        comando_unidade.CommandText = "insert into unidade (descricao,codigo,fracionado) values (@pdescricao,@pcodigo,@pfracionado)"
        comando_unidade.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_unidade.Parameters.Add("pcodigo", SqlDbType.Int)
        comando_unidade.Parameters.Add("pfracionado", SqlDbType.Bit)

        ' SqlClient binds parameters by name, so pcodigo can be added before pfracionado even
        ' though it comes last in the SQL text.
        Dim comando_unidade_update As New SqlClient.SqlCommand
        comando_unidade_update.Connection = cnTransmissao
        comando_unidade_update.CommandTimeout = 600
        comando_unidade_update.CommandText = "update unidade set descricao=@pdescricao,fracionado=@pfracionado where codigo=@pcodigo"
        comando_unidade_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_unidade_update.Parameters.Add("pcodigo", SqlDbType.Int)
        comando_unidade_update.Parameters.Add("pfracionado", SqlDbType.Bit)

        ' Inserts tamanho with an ordem integer copied from the server, used alongside descricao.
        Dim comando_tamanho As New SqlClient.SqlCommand
        comando_tamanho.Connection = cnTransmissao
        comando_tamanho.CommandTimeout = 600
        comando_tamanho.CommandText = "insert into tamanho (descricao,ordem,codigo) values (@pdescricao,@pordem,@pcodigo)"
        comando_tamanho.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_tamanho.Parameters.Add("pordem", SqlDbType.Int)
        comando_tamanho.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim comando_tamanho_update As New SqlClient.SqlCommand
        comando_tamanho_update.Connection = cnTransmissao
        comando_tamanho_update.CommandTimeout = 600
        comando_tamanho_update.CommandText = "update tamanho set descricao=@pdescricao,ordem=@pordem where codigo=@pcodigo"
        comando_tamanho_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_tamanho_update.Parameters.Add("pordem", SqlDbType.Int)
        comando_tamanho_update.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Inserts usuario rows. On a full load cmd_delusuarios has already emptied the table.
        ' cod_loja is replaced by 0 when the server value is DBNull, as done in the usuario loop.
        Dim comando_usuario As New SqlClient.SqlCommand
        comando_usuario.Connection = cnTransmissao
        comando_usuario.CommandTimeout = 600
        comando_usuario.CommandText = "insert into usuario (cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,codigo) values (@pcod_tipo,@pdescricao,@psenha,@pcod_loja,@pativo,@pativoloja,@pcodigo)"
        comando_usuario.Parameters.Add("pcod_tipo", SqlDbType.Int)
        comando_usuario.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_usuario.Parameters.Add("psenha", SqlDbType.VarChar)
        comando_usuario.Parameters.Add("pcod_loja", SqlDbType.Int)
        comando_usuario.Parameters.Add("pativo", SqlDbType.Int)
        comando_usuario.Parameters.Add("pativoloja", SqlDbType.Int)
        comando_usuario.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Updates usuario by codigo, with the same DBNull-to-0 rule for cod_loja applied before
        ' execution.
        Dim comando_usuario_update As New SqlClient.SqlCommand
        comando_usuario_update.Connection = cnTransmissao
        comando_unidade_update.CommandTimeout = 600
        comando_usuario_update.CommandText = "update usuario set cod_tipo=@pcod_tipo,descricao=@pdescricao,senha=@psenha,cod_loja=@pcod_loja,ativo=@pativo,ativoloja=@pativoloja where codigo=@pcodigo"
        comando_usuario_update.Parameters.Add("pcod_tipo", SqlDbType.Int)
        comando_usuario_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_usuario_update.Parameters.Add("psenha", SqlDbType.VarChar)
        comando_usuario_update.Parameters.Add("pcod_loja", SqlDbType.Int)
        comando_usuario_update.Parameters.Add("pativo", SqlDbType.Int)
        comando_usuario_update.Parameters.Add("pativoloja", SqlDbType.Int)
        comando_usuario_update.Parameters.Add("pcodigo", SqlDbType.Int)


        ' The modelo, modelo_cor and produto commands use 1200 seconds instead of 600, allowing
        ' more time for these statements.
        Dim comando_modelo As New SqlClient.SqlCommand
        comando_modelo.Connection = cnTransmissao
        comando_modelo.CommandTimeout = 1200
        ' Inserts modelo with all foreign codes (marca, grupo, genero, categoria, subcategoria,
        ' colecao, unidade) copied from the server. The lookup loops run before the modelo loop,
        ' so those codes are inserted earlier in the same transaction.
        comando_modelo.CommandText = "insert into modelo (ativo,descricao,cod_marca,cod_grupo,cod_genero,cod_categoria,cod_subcategoria,cod_colecao,cod_unidade,tributos_aproximados,ncm,cod_regimeentrada,grade_vitrine,codigo,ifederal,iestadual) values (@pativo,@pdescricao,@pcod_marca,@pcod_grupo,@pcod_genero,@pcod_categoria,@pcod_subcategoria,@pcod_colecao,@pcod_unidade,@ptributos_aproximados,@pncm,@pcod_regimeentrada,@pgrade_vitrine,@pcodigo,@pifederal,@piestadual)"
        comando_modelo.Parameters.Add("pativo", SqlDbType.Bit)
        comando_modelo.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_modelo.Parameters.Add("pcod_marca", SqlDbType.Int)
        comando_modelo.Parameters.Add("pcod_grupo", SqlDbType.Int)
        comando_modelo.Parameters.Add("pcod_genero", SqlDbType.Int)
        comando_modelo.Parameters.Add("pcod_categoria", SqlDbType.Int)
        comando_modelo.Parameters.Add("pcod_subcategoria", SqlDbType.Int)
        comando_modelo.Parameters.Add("pcod_colecao", SqlDbType.Int)
        comando_modelo.Parameters.Add("pcod_unidade", SqlDbType.Int)
        comando_modelo.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
        comando_modelo.Parameters.Add("pncm", SqlDbType.VarChar)
        comando_modelo.Parameters.Add("pcod_regimeentrada", SqlDbType.Int)
        comando_modelo.Parameters.Add("pgrade_vitrine", SqlDbType.VarChar)
        comando_modelo.Parameters.Add("pcodigo", SqlDbType.Int)
        comando_modelo.Parameters.Add("pifederal", SqlDbType.Decimal)
        comando_modelo.Parameters.Add("piestadual", SqlDbType.Decimal)

        ' Updates every modelo column except codigo, matching on codigo. A code that does not
        ' exist locally changes no row.
        Dim comando_modelo_update As New SqlClient.SqlCommand
        comando_modelo_update.Connection = cnTransmissao
        comando_modelo_update.CommandTimeout = 1200
        comando_modelo_update.CommandText = "update modelo set ativo=@pativo,descricao=@pdescricao,cod_marca=@pcod_marca,cod_grupo=@pcod_grupo,cod_genero=@pcod_genero,cod_categoria=@pcod_categoria,cod_subcategoria=@pcod_subcategoria,cod_colecao=@pcod_colecao,cod_unidade=@pcod_unidade,tributos_aproximados=@ptributos_aproximados,ncm=@pncm,cod_regimeentrada=@pcod_regimeentrada,grade_vitrine=@pgrade_vitrine,ifederal=@pifederal,iestadual=@piestadual where codigo=@pcodigo"
        comando_modelo_update.Parameters.Add("pativo", SqlDbType.Bit)
        comando_modelo_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_modelo_update.Parameters.Add("pcod_marca", SqlDbType.Int)
        comando_modelo_update.Parameters.Add("pcod_grupo", SqlDbType.Int)
        comando_modelo_update.Parameters.Add("pcod_genero", SqlDbType.Int)
        comando_modelo_update.Parameters.Add("pcod_categoria", SqlDbType.Int)
        comando_modelo_update.Parameters.Add("pcod_subcategoria", SqlDbType.Int)
        comando_modelo_update.Parameters.Add("pcod_colecao", SqlDbType.Int)
        comando_modelo_update.Parameters.Add("pcod_unidade", SqlDbType.Int)
        comando_modelo_update.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
        comando_modelo_update.Parameters.Add("pncm", SqlDbType.VarChar)
        comando_modelo_update.Parameters.Add("pcod_regimeentrada", SqlDbType.Int)
        comando_modelo_update.Parameters.Add("pgrade_vitrine", SqlDbType.VarChar)
        comando_modelo_update.Parameters.Add("pcodigo", SqlDbType.Int)
        comando_modelo_update.Parameters.Add("pifederal", SqlDbType.Decimal)
        comando_modelo_update.Parameters.Add("piestadual", SqlDbType.Decimal)

        ' Inserts modelo_cor. The values list passes @pprecovenda for both precovenda and
        ' precoanterior, so a new row starts with its previous price equal to its current price.
        Dim comando_modelo_cor As New SqlClient.SqlCommand
        comando_modelo_cor.Connection = cnTransmissao
        comando_modelo_cor.CommandTimeout = 1200
        comando_modelo_cor.CommandText = "insert into modelo_cor (cod_modelo,cod_cor,cor_aux,precovenda,precovendainicial,precoanterior,ultima_atualizacao,conferido,precoparcelado,precoatacado,codigo) values (@pcod_modelo,@pcod_cor,@pcor_aux,@pprecovenda,@pprecovendainicial,@pprecovenda,@pultima_atualizacao,@pconferido,@pprecoparcelado,@pprecoatacado,@pcodigo)"
        comando_modelo_cor.Parameters.Add("pcod_modelo", SqlDbType.Int)
        comando_modelo_cor.Parameters.Add("pcod_cor", SqlDbType.Int)
        comando_modelo_cor.Parameters.Add("pcor_aux", SqlDbType.VarChar)
        comando_modelo_cor.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        comando_modelo_cor.Parameters.Add("pprecovendainicial", SqlDbType.Decimal)
        ' The Date type keeps only the calendar day, so the Now() value assigned in the loop is
        ' stored without its time part.
        comando_modelo_cor.Parameters.Add("pultima_atualizacao", SqlDbType.Date)
        comando_modelo_cor.Parameters.Add("pconferido", SqlDbType.VarChar)
        comando_modelo_cor.Parameters.Add("pprecoparcelado", SqlDbType.Decimal)
        comando_modelo_cor.Parameters.Add("pprecoatacado", SqlDbType.Decimal)
        comando_modelo_cor.Parameters.Add("pcodigo", SqlDbType.Int)

        ' This is the first of the two price updates for a "U" row. It changes data only when the
        ' stored price already equals the incoming price or is zero, and it leaves precoanterior,
        ' ultima_atualizacao and conferido as they were.
        Dim comando_modelo_cor_update As New SqlClient.SqlCommand
        comando_modelo_cor_update.Connection = cnTransmissao
        comando_modelo_cor_update.CommandTimeout = 1200
        ' Example: stored 0 and incoming 120 matches through precovenda=0 and sets the price to
        ' 120 without touching history. Stored 100 and incoming 100 matches and rewrites the other
        ' columns. A NULL stored precovenda matches neither condition under SQL comparison rules.
        comando_modelo_cor_update.CommandText = "update modelo_cor set cod_modelo=@pcod_modelo,cod_cor=@pcod_cor,cor_aux=@pcor_aux,precovenda=@pprecovenda,precovendainicial=@pprecovendainicial,precoparcelado=@pprecoparcelado,precoanterior=precoanterior,ultima_atualizacao=ultima_atualizacao,conferido=conferido,precoatacado=@pprecoatacado where codigo=@pcodigo and (precovenda=@pprecocomparar or precovenda=0)"
        comando_modelo_cor_update.Parameters.Add("pcod_modelo", SqlDbType.Int)
        comando_modelo_cor_update.Parameters.Add("pcod_cor", SqlDbType.Int)
        comando_modelo_cor_update.Parameters.Add("pcor_aux", SqlDbType.VarChar)
        comando_modelo_cor_update.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        comando_modelo_cor_update.Parameters.Add("pprecovendainicial", SqlDbType.Decimal)
        comando_modelo_cor_update.Parameters.Add("pprecoparcelado", SqlDbType.Decimal)
        comando_modelo_cor_update.Parameters.Add("pprecoatacado", SqlDbType.Decimal)
        comando_modelo_cor_update.Parameters.Add("pcodigo", SqlDbType.Int)
        comando_modelo_cor_update.Parameters.Add("pprecocomparar", SqlDbType.Decimal)

        ' This is the second price update. It handles the case the first one skips: a real price
        ' change from a nonzero stored value.
        Dim comando_modelo_cor_update2 As New SqlClient.SqlCommand
        comando_modelo_cor_update2.Connection = cnTransmissao
        comando_modelo_cor_update2.CommandTimeout = 1200
        ' In SQL every SET uses pre-update values, so precoanterior receives the old precovenda.
        ' Example: stored 100 and incoming 120 gives precovenda 120, precoanterior 100,
        ' ultima_atualizacao today and conferido 'N'. A row already handled by the first update
        ' now holds the incoming price, so this where clause excludes it.
        comando_modelo_cor_update2.CommandText = "update modelo_cor set cod_modelo=@pcod_modelo,cod_cor=@pcod_cor,cor_aux=@pcor_aux,precovenda=@pprecovenda,precovendainicial=@pprecovendainicial,precoanterior=precovenda,ultima_atualizacao=@pultima_atualizacao,precoparcelado=@pprecoparcelado,precoatacado=@pprecoatacado,conferido='N' where codigo=@pcodigo and precovenda<>@pprecocomparar and precovenda<>0"
        comando_modelo_cor_update2.Parameters.Add("pcod_modelo", SqlDbType.Int)
        comando_modelo_cor_update2.Parameters.Add("pcod_cor", SqlDbType.Int)
        comando_modelo_cor_update2.Parameters.Add("pcor_aux", SqlDbType.VarChar)
        comando_modelo_cor_update2.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        comando_modelo_cor_update2.Parameters.Add("pprecovendainicial", SqlDbType.Decimal)
        comando_modelo_cor_update2.Parameters.Add("pultima_atualizacao", SqlDbType.Date)
        comando_modelo_cor_update2.Parameters.Add("pprecoparcelado", SqlDbType.Decimal)
        comando_modelo_cor_update2.Parameters.Add("pprecoatacado", SqlDbType.Decimal)
        comando_modelo_cor_update2.Parameters.Add("pcodigo", SqlDbType.Int)
        comando_modelo_cor_update2.Parameters.Add("pprecocomparar", SqlDbType.Decimal)

        ' Inserts produto rows linked to modelo_cor through cod_modelocor and to tamanho through
        ' cod_tamanho. The three barcode-style columns are copied as text.
        Dim comando_produto As New SqlClient.SqlCommand
        comando_produto.Connection = cnTransmissao
        comando_produto.CommandTimeout = 1200
        comando_produto.CommandText = "insert into produto (cod_modelocor,cod_tamanho,codbarras,codproprio,codEAN,codigo) values (@pcod_modelocor,@pcod_tamanho,@pcodbarras,@pcodproprio,@pcodEAN,@pcodigo)"
        comando_produto.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        comando_produto.Parameters.Add("pcod_tamanho", SqlDbType.Int)
        comando_produto.Parameters.Add("pcodbarras", SqlDbType.VarChar)
        comando_produto.Parameters.Add("pcodproprio", SqlDbType.VarChar)
        comando_produto.Parameters.Add("pcodEAN", SqlDbType.VarChar)
        comando_produto.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Updates produto by codigo. All four data columns are overwritten from ds, including
        ' codbarras and codEAN.
        Dim comando_produto_update As New SqlClient.SqlCommand
        comando_produto_update.Connection = cnTransmissao
        comando_produto_update.CommandTimeout = 1200
        comando_produto_update.CommandText = "update produto set cod_modelocor=@pcod_modelocor,cod_tamanho=@pcod_tamanho,codbarras=@pcodbarras,codproprio=@pcodproprio,codEAN=@pcodEAN where codigo=@pcodigo"
        comando_produto_update.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        comando_produto_update.Parameters.Add("pcod_tamanho", SqlDbType.Int)
        comando_produto_update.Parameters.Add("pcodbarras", SqlDbType.VarChar)
        comando_produto_update.Parameters.Add("pcodproprio", SqlDbType.VarChar)
        comando_produto_update.Parameters.Add("pcodEAN", SqlDbType.VarChar)
        comando_produto_update.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Inserts the store's settings row. On a full load cmd_delloja empties loja first.
        Dim comando_loja As New SqlClient.SqlCommand
        comando_loja.Connection = cnTransmissao
        comando_loja.CommandTimeout = 600
        comando_loja.CommandText = "insert into loja (fantasia,razao,siglaloja,nomeetiqueta,desconto,titulo_pedido,subtitulo_pedido,vias_pedido,banca_autorizacao,bloqueiavenda,descontovm,prefixo_parcelamento,descontosupervisor,logo,tamanhomotivo,ClienteTroca,DescontoValeAutomatico,OrdemImpressaoCupom,AlteraPrecoTroca,ObsPedidoVenda,ObsSacolaCliente,UsarCodigoEAN,tamanhomotivovendaex,DescontoValeAutomaticoPromo,deposito,impressaogerencial,QtdDiasRelatorio,AlteracaoPrecoFechaCaixa,atacado_usar,atacado_vlminimo,atacado_qtdminimo,atacado_desconto,diretorio_raiz,letra_raiz,exibirfotopdv,qtddiasmovimentocaixa,atacado_combo,atacado_multiplos,NFCeDetalhada) values (@pfantasia,@prazao,@psiglaloja,@pnomeetiqueta,@pdesconto,@ptitulo_pedido,@psubtitulo_pedido,@pvias_pedido,@pbanca_autorizacao,@pbloqueiavenda,@pdescontovm,@pprefixo_parcelamento,@pdescontosupervisor,@plogo,@ptamanhomotivo,@pClienteTroca,@pDescontoValeAutomatico,@pOrdemImpressaoCupom,@pAlteraPrecoTroca,@pObsPedidoVenda,@pObsSacolaCliente,@pUsarCodigoEAN,@ptamanhomotivovendaex,@pDescontoValeAutomaticoPromo,@pdeposito,@pimpressaogerencial,@pQtdDiasRelatorio,@pAlteracaoPrecoFechaCaixa,@patacado_usar,@patacado_vlminimo,@patacado_qtdminimo,@patacado_desconto,@pdiretorio_raiz,@pletra_raiz,@pexibirfotopdv,@pqtddiasmovimentocaixa,@patacado_combo,@patacado_multiplos,@pNFCeDetalhada)"
        comando_loja.Parameters.Add("pfantasia", SqlDbType.VarChar)
        comando_loja.Parameters.Add("prazao", SqlDbType.VarChar)
        comando_loja.Parameters.Add("psiglaloja", SqlDbType.VarChar)
        comando_loja.Parameters.Add("pnomeetiqueta", SqlDbType.VarChar)
        ' pdesconto is VarChar, not Decimal, because the loja loop stores the text returned by
        ' criptografa rather than the number.
        comando_loja.Parameters.Add("pdesconto", SqlDbType.VarChar)
        comando_loja.Parameters.Add("ptitulo_pedido", SqlDbType.VarChar)
        comando_loja.Parameters.Add("psubtitulo_pedido", SqlDbType.VarChar)
        comando_loja.Parameters.Add("pvias_pedido", SqlDbType.Int)
        comando_loja.Parameters.Add("pbanca_autorizacao", SqlDbType.VarChar)
        comando_loja.Parameters.Add("pbloqueiavenda", SqlDbType.VarChar)
        comando_loja.Parameters.Add("pdescontovm", SqlDbType.Decimal)
        comando_loja.Parameters.Add("pprefixo_parcelamento", SqlDbType.VarChar)
        comando_loja.Parameters.Add("pdescontosupervisor", SqlDbType.Decimal)
        ' The logo bytes are sent with the Image type, so the ds column must hold a byte array or
        ' DBNull.
        comando_loja.Parameters.Add("plogo", SqlDbType.Image)
        comando_loja.Parameters.Add("ptamanhomotivo", SqlDbType.Int)

        comando_loja.Parameters.Add("pClienteTroca", SqlDbType.Int)
        comando_loja.Parameters.Add("pDescontoValeAutomatico", SqlDbType.Decimal)
        comando_loja.Parameters.Add("pOrdemImpressaoCupom", SqlDbType.Int)
        comando_loja.Parameters.Add("pAlteraPrecoTroca", SqlDbType.Int)
        comando_loja.Parameters.Add("pObsPedidoVenda", SqlDbType.VarChar)
        comando_loja.Parameters.Add("pObsSacolaCliente", SqlDbType.VarChar)
        comando_loja.Parameters.Add("pUsarCodigoEAN", SqlDbType.Int)
        comando_loja.Parameters.Add("ptamanhomotivovendaex", SqlDbType.Int)
        comando_loja.Parameters.Add("pDescontoValeAutomaticoPromo", SqlDbType.Int)
        comando_loja.Parameters.Add("pdeposito", SqlDbType.Bit)
        comando_loja.Parameters.Add("pimpressaogerencial", SqlDbType.Bit)
        comando_loja.Parameters.Add("pQtdDiasRelatorio", SqlDbType.Int)
        comando_loja.Parameters.Add("pAlteracaoPrecoFechaCaixa", SqlDbType.Int)

        comando_loja.Parameters.Add("patacado_usar", SqlDbType.Bit)
        comando_loja.Parameters.Add("patacado_vlminimo", SqlDbType.Decimal)
        comando_loja.Parameters.Add("patacado_qtdminimo", SqlDbType.Int)
        comando_loja.Parameters.Add("patacado_desconto", SqlDbType.Bit)
        comando_loja.Parameters.Add("pdiretorio_raiz", SqlDbType.Int)
        comando_loja.Parameters.Add("pletra_raiz", SqlDbType.VarChar)
        comando_loja.Parameters.Add("pexibirfotopdv", SqlDbType.Bit)
        comando_loja.Parameters.Add("pqtddiasmovimentocaixa", SqlDbType.Int)
        comando_loja.Parameters.Add("patacado_combo", SqlDbType.Bit)
        comando_loja.Parameters.Add("patacado_multiplos", SqlDbType.Bit)

        comando_loja.Parameters.Add("pNFCeDetalhada", SqlDbType.Bit)

        ' Unlike the other update commands, this one has no where clause, so a "U" row writes the
        ' same values into every row of loja.
        Dim comando_loja_update As New SqlClient.SqlCommand
        comando_loja_update.Connection = cnTransmissao
        comando_loja_update.CommandTimeout = 600
        ' Parameter names match the insert exactly, so the loja loop fills both commands in the
        ' same way, column for column.
        comando_loja_update.CommandText = "update loja set fantasia=@pfantasia,razao=@prazao,siglaloja=@psiglaloja,nomeetiqueta=@pnomeetiqueta,desconto=@pdesconto,titulo_pedido=@ptitulo_pedido,subtitulo_pedido=@psubtitulo_pedido,vias_pedido=@pvias_pedido,banca_autorizacao=@pbanca_autorizacao,bloqueiavenda=@pbloqueiavenda,descontovm=@pdescontovm,prefixo_parcelamento=@pprefixo_parcelamento,descontosupervisor=@pdescontosupervisor,logo=@plogo,tamanhomotivo=@ptamanhomotivo,ClienteTroca=@pClienteTroca,DescontoValeAutomatico=@pDescontoValeAutomatico,OrdemImpressaoCupom=@pOrdemImpressaoCupom,AlteraPrecoTroca=@pAlteraPrecoTroca,ObsPedidoVenda=@pObsPedidoVenda,ObsSacolaCliente=@pObsSacolaCliente,UsarCodigoEAN=@pUsarCodigoEAN,tamanhomotivovendaex=@ptamanhomotivovendaex,DescontoValeAutomaticoPromo=@pDescontoValeAutomaticoPromo,deposito=@pdeposito,impressaogerencial=@pimpressaogerencial,QtdDiasRelatorio=@pQtdDiasRelatorio,AlteracaoPrecoFechaCaixa=@pAlteracaoPrecoFechaCaixa,atacado_usar=@patacado_usar,atacado_vlminimo=@patacado_vlminimo,atacado_qtdminimo=@patacado_qtdminimo,atacado_desconto=@patacado_desconto,diretorio_raiz=@pdiretorio_raiz,letra_raiz=@pletra_raiz,exibirfotopdv=@pexibirfotopdv,qtddiasmovimentocaixa=@pqtddiasmovimentocaixa,atacado_combo=@patacado_combo,atacado_multiplos=@patacado_multiplos,NFCeDetalhada=@pNFCeDetalhada"
        comando_loja_update.Parameters.Add("pfantasia", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("prazao", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("psiglaloja", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("pnomeetiqueta", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("pdesconto", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("ptitulo_pedido", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("psubtitulo_pedido", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("pvias_pedido", SqlDbType.Int)
        comando_loja_update.Parameters.Add("pbanca_autorizacao", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("pbloqueiavenda", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("pdescontovm", SqlDbType.Decimal)
        comando_loja_update.Parameters.Add("pprefixo_parcelamento", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("pdescontosupervisor", SqlDbType.Decimal)
        comando_loja_update.Parameters.Add("plogo", SqlDbType.Image)
        comando_loja_update.Parameters.Add("ptamanhomotivo", SqlDbType.Int)

        comando_loja_update.Parameters.Add("pClienteTroca", SqlDbType.Int)
        comando_loja_update.Parameters.Add("pDescontoValeAutomatico", SqlDbType.Decimal)
        comando_loja_update.Parameters.Add("pOrdemImpressaoCupom", SqlDbType.Int)
        comando_loja_update.Parameters.Add("pAlteraPrecoTroca", SqlDbType.Int)
        comando_loja_update.Parameters.Add("pObsPedidoVenda", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("pObsSacolaCliente", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("pUsarCodigoEAN", SqlDbType.Int)
        comando_loja_update.Parameters.Add("ptamanhomotivovendaex", SqlDbType.Int)
        comando_loja_update.Parameters.Add("pDescontoValeAutomaticoPromo", SqlDbType.Int)
        comando_loja_update.Parameters.Add("pdeposito", SqlDbType.Bit)
        comando_loja_update.Parameters.Add("pimpressaogerencial", SqlDbType.Bit)
        comando_loja_update.Parameters.Add("pQtdDiasRelatorio", SqlDbType.Int)
        comando_loja_update.Parameters.Add("pAlteracaoPrecoFechaCaixa", SqlDbType.Int)

        comando_loja_update.Parameters.Add("patacado_usar", SqlDbType.Bit)
        comando_loja_update.Parameters.Add("patacado_vlminimo", SqlDbType.Decimal)
        comando_loja_update.Parameters.Add("patacado_qtdminimo", SqlDbType.Int)
        comando_loja_update.Parameters.Add("patacado_desconto", SqlDbType.Bit)
        comando_loja_update.Parameters.Add("pdiretorio_raiz", SqlDbType.Int)
        comando_loja_update.Parameters.Add("pletra_raiz", SqlDbType.VarChar)
        comando_loja_update.Parameters.Add("pexibirfotopdv", SqlDbType.Bit)
        comando_loja_update.Parameters.Add("pqtddiasmovimentocaixa", SqlDbType.Int)
        comando_loja_update.Parameters.Add("patacado_combo", SqlDbType.Bit)
        comando_loja_update.Parameters.Add("patacado_multiplos", SqlDbType.Bit)

        comando_loja_update.Parameters.Add("pNFCeDetalhada", SqlDbType.Bit)

        ' Inserts vendedor with the server codigo, cod_loja and ativo as an integer. No DBNull
        ' substitution is done for cod_loja here, unlike usuario.
        Dim comando_vendedor As New SqlClient.SqlCommand
        comando_vendedor.Connection = cnTransmissao
        comando_vendedor.CommandTimeout = 600
        comando_vendedor.CommandText = "insert into vendedor (descricao,cod_loja,ativo,codigo) values (@pdescricao,@pcod_loja,@pativo,@pcodigo)"
        comando_vendedor.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_vendedor.Parameters.Add("pcod_loja", SqlDbType.Int)
        comando_vendedor.Parameters.Add("pativo", SqlDbType.Int)
        comando_vendedor.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Updates vendedor by codigo. A missing code silently changes nothing.
        Dim comando_vendedor_update As New SqlClient.SqlCommand
        comando_vendedor_update.Connection = cnTransmissao
        comando_vendedor_update.CommandTimeout = 600
        comando_vendedor_update.CommandText = "update vendedor set descricao=@pdescricao,cod_loja=@pcod_loja,ativo=@pativo where codigo=@pcodigo"
        comando_vendedor_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_vendedor_update.Parameters.Add("pcod_loja", SqlDbType.Int)
        comando_vendedor_update.Parameters.Add("pativo", SqlDbType.Int)
        comando_vendedor_update.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Inserts venda_pagto. descontoacumulado and solicitaNSU are Bit, ativo is Int and
        ' pagacomissao is text, so each ds column must convert to its declared type or only that
        ' row fails.
        Dim comando_pagto As New SqlClient.SqlCommand
        comando_pagto.Connection = cnTransmissao
        comando_pagto.CommandTimeout = 600
        comando_pagto.CommandText = "insert into venda_pagto (descricao,descricao_cupom,cod_grupo,ativo,pagacomissao,IDpagto,descontoforma,descontoacumulado,cod_tef,solicitaNSU,cod_adm,cod_sistematef,codigo) values (@pdescricao,@pdescricao_cupom,@pcod_grupo,@pativo,@ppagacomissao,@pIDpagto,@pdescontoforma,@pdescontoacumulado,@pcod_tef,@psolicitaNSU,@pcod_adm,@pcod_sistematef,@pcodigo)"
        comando_pagto.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_pagto.Parameters.Add("pdescricao_cupom", SqlDbType.VarChar)
        comando_pagto.Parameters.Add("pcod_grupo", SqlDbType.Int)
        comando_pagto.Parameters.Add("pativo", SqlDbType.Int)
        comando_pagto.Parameters.Add("ppagacomissao", SqlDbType.VarChar)
        comando_pagto.Parameters.Add("pIDpagto", SqlDbType.VarChar)
        comando_pagto.Parameters.Add("pdescontoforma", SqlDbType.Decimal)
        comando_pagto.Parameters.Add("pdescontoacumulado", SqlDbType.Bit)
        comando_pagto.Parameters.Add("pcod_tef", SqlDbType.VarChar)
        comando_pagto.Parameters.Add("psolicitaNSU", SqlDbType.Bit)
        comando_pagto.Parameters.Add("pcod_adm", SqlDbType.Int)
        comando_pagto.Parameters.Add("pcod_sistematef", SqlDbType.Int)
        comando_pagto.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Updates venda_pagto by codigo with the same parameter set as the insert.
        Dim comando_pagto_update As New SqlClient.SqlCommand
        comando_pagto_update.Connection = cnTransmissao
        comando_pagto_update.CommandTimeout = 600
        comando_pagto_update.CommandText = "update venda_pagto set descricao=@pdescricao,descricao_cupom=@pdescricao_cupom,cod_grupo=@pcod_grupo,ativo=@pativo,pagacomissao=@ppagacomissao,IDpagto=@pIDpagto,descontoforma=@pdescontoforma,descontoacumulado=@pdescontoacumulado,cod_tef=@pcod_tef,solicitaNSU=@psolicitaNSU,cod_adm=@pcod_adm,cod_sistematef=@pcod_sistematef where codigo=@pcodigo"
        comando_pagto_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_pagto_update.Parameters.Add("pdescricao_cupom", SqlDbType.VarChar)
        comando_pagto_update.Parameters.Add("pcod_grupo", SqlDbType.Int)
        comando_pagto_update.Parameters.Add("pativo", SqlDbType.Int)
        comando_pagto_update.Parameters.Add("ppagacomissao", SqlDbType.VarChar)
        comando_pagto_update.Parameters.Add("pIDpagto", SqlDbType.VarChar)
        comando_pagto_update.Parameters.Add("pdescontoforma", SqlDbType.Decimal)
        comando_pagto_update.Parameters.Add("pdescontoacumulado", SqlDbType.Bit)
        comando_pagto_update.Parameters.Add("pcod_tef", SqlDbType.VarChar)
        comando_pagto_update.Parameters.Add("psolicitaNSU", SqlDbType.Bit)
        comando_pagto_update.Parameters.Add("pcod_adm", SqlDbType.Int)
        comando_pagto_update.Parameters.Add("pcod_sistematef", SqlDbType.Int)
        comando_pagto_update.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Inserts venda_movimento rows. IDmovimento is stored as text.
        Dim comando_movimento As New SqlClient.SqlCommand
        comando_movimento.Connection = cnTransmissao
        comando_movimento.CommandTimeout = 600
        comando_movimento.CommandText = "insert into venda_movimento (descricao,cod_tipo,ativo,IDmovimento,codigo) values (@pdescricao,@pcod_tipo,@pativo,@pIDmovimento,@pcodigo)"
        comando_movimento.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_movimento.Parameters.Add("pcod_tipo", SqlDbType.Int)
        comando_movimento.Parameters.Add("pativo", SqlDbType.Int)
        comando_movimento.Parameters.Add("pIDmovimento", SqlDbType.VarChar)
        comando_movimento.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Updates venda_movimento by codigo. A missing code changes nothing.
        Dim comando_movimento_update As New SqlClient.SqlCommand
        comando_movimento_update.Connection = cnTransmissao
        comando_movimento_update.CommandTimeout = 600
        comando_movimento_update.CommandText = "update venda_movimento set descricao=@pdescricao,cod_tipo=@pcod_tipo,ativo=@pativo,IDmovimento=@pIDmovimento where codigo=@pcodigo"
        comando_movimento_update.Parameters.Add("pdescricao", SqlDbType.VarChar)
        comando_movimento_update.Parameters.Add("pcod_tipo", SqlDbType.Int)
        comando_movimento_update.Parameters.Add("pativo", SqlDbType.Int)
        comando_movimento_update.Parameters.Add("pIDmovimento", SqlDbType.VarChar)
        comando_movimento_update.Parameters.Add("pcodigo", SqlDbType.Int)


        ' Deletes a modelo by codigo. The value comes from the cod_modelo column of
        ' ds.Tables("delmodelo"), not from a codigo column.
        Dim comando_del_modelo As New SqlClient.SqlCommand
        comando_del_modelo.Connection = cnTransmissao
        comando_del_modelo.CommandTimeout = 600
        comando_del_modelo.CommandText = "delete from modelo where codigo=@pcodigo"
        comando_del_modelo.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Deletes a modelo_cor by codigo, using the cod_modelo_cor column of
        ' ds.Tables("delmodelocor").
        Dim comando_del_modelocor As New SqlClient.SqlCommand
        comando_del_modelocor.Connection = cnTransmissao
        comando_del_modelocor.CommandTimeout = 600
        comando_del_modelocor.CommandText = "delete from modelo_cor where codigo=@pcodigo"
        comando_del_modelocor.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Deletes a produto by codigo, using the cod_produto column of ds.Tables("delproduto").
        Dim comando_del_produto As New SqlClient.SqlCommand
        comando_del_produto.Connection = cnTransmissao
        comando_del_produto.CommandTimeout = 600
        comando_del_produto.CommandText = "delete from produto where codigo=@pcodigo"
        comando_del_produto.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Writes the pending-transfer flag, the pending-NFe flag and the server version fields
        ' into parametros in a single statement.
        Dim comando_param As New SqlClient.SqlCommand
        comando_param.Connection = cnTransmissao
        comando_param.CommandTimeout = 600
        ' There is no where clause, so every row of parametros receives these values.
        comando_param.CommandText = "update parametros set existe_transferencia=@psimnao,existe_nfependente=@pexiste_nfependente,versao_servidor=@pversao_servidor,link_atualizacao=@plink_atualizacao,stringcodigostef=@pstringcodigostef"
        comando_param.Parameters.Add("psimnao", SqlDbType.VarChar)
        comando_param.Parameters.Add("pexiste_nfependente", SqlDbType.VarChar)
        comando_param.Parameters.Add("pversao_servidor", SqlDbType.VarChar)
        comando_param.Parameters.Add("plink_atualizacao", SqlDbType.VarChar)
        comando_param.Parameters.Add("pstringcodigostef", SqlDbType.VarChar)

        ' Reads all local estacao rows so that each nlicenca can be checked against the server's
        ' licence list.
        Dim comando_seleciona_estacao As New SqlClient.SqlCommand
        comando_seleciona_estacao.Connection = cnTransmissao
        comando_seleciona_estacao.CommandTimeout = 600
        comando_seleciona_estacao.CommandText = "select chave,nlicenca from estacao"

        ' Deletes one estacao row by its chave. It is used both when the licence is absent from
        ' the server list and when its serie check fails.
        Dim comando_del_estacao As New SqlClient.SqlCommand
        comando_del_estacao.Connection = cnTransmissao
        comando_del_estacao.CommandTimeout = 600
        comando_del_estacao.CommandText = "delete from estacao where chave=@pchave"
        comando_del_estacao.Parameters.Add("pchave", SqlDbType.Int)

        ' Clears acesso_opcoes. It is executed only when the server sends at least one
        ' acesso_opcoes row, so an empty server table leaves local access rules untouched.
        Dim comando_del_opcoes As New SqlClient.SqlCommand
        comando_del_opcoes.Connection = cnTransmissao
        comando_del_opcoes.CommandText = "delete from acesso_opcoes"

        ' Clears acesso_botao, again only when the server sends at least one acesso_botao row.
        Dim comando_del_botao As New SqlClient.SqlCommand
        comando_del_botao.Connection = cnTransmissao
        comando_del_botao.CommandText = "delete from acesso_botao"

        ' Inserts one access rule per server row (guia, opcao, tipomaquina, tipoacesso) after the
        ' table has been emptied.
        Dim comando_acesso_opcoes As New SqlClient.SqlCommand
        comando_acesso_opcoes.Connection = cnTransmissao
        comando_acesso_opcoes.CommandText = "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (@pguia,@popcao,@ptipomaquina,@ptipoacesso)"
        comando_acesso_opcoes.Parameters.Add("pguia", SqlDbType.Int)
        comando_acesso_opcoes.Parameters.Add("popcao", SqlDbType.Int)
        comando_acesso_opcoes.Parameters.Add("ptipomaquina", SqlDbType.Int)
        comando_acesso_opcoes.Parameters.Add("ptipoacesso", SqlDbType.Int)

        ' Inserts one button access rule per server row (guia, opcao, botao, tipoacesso).
        Dim comando_acesso_botao As New SqlClient.SqlCommand
        comando_acesso_botao.Connection = cnTransmissao
        comando_acesso_botao.CommandText = "insert into acesso_botao (guia,opcao,botao,tipoacesso) values (@pguia,@popcao,@pbotao,@ptipoacesso)"
        comando_acesso_botao.Parameters.Add("pguia", SqlDbType.Int)
        comando_acesso_botao.Parameters.Add("popcao", SqlDbType.Int)
        comando_acesso_botao.Parameters.Add("pbotao", SqlDbType.Int)
        comando_acesso_botao.Parameters.Add("ptipoacesso", SqlDbType.Int)

        ' Removes all photo links of one modelo_cor before the single link for it is inserted.
        Dim comando_del_modelo_cor_fotos As New SqlClient.SqlCommand
        comando_del_modelo_cor_fotos.Connection = cnTransmissao
        comando_del_modelo_cor_fotos.CommandText = "delete from modelo_cor_fotos where cod_modelocor=@pcod_modelocor"
        comando_del_modelo_cor_fotos.Parameters.Add("pcod_modelocor", SqlDbType.Int)

        ' Stores one linkimg01 per cod_modelocor. The preceding delete keeps exactly one link per
        ' model-colour in each pass.
        Dim comando_modelo_cor_fotos As New SqlClient.SqlCommand
        comando_modelo_cor_fotos.Connection = cnTransmissao
        comando_modelo_cor_fotos.CommandText = "insert into modelo_cor_fotos (cod_modelocor,linkimg01) values (@pcod_modelocor,@plinkimg01)"
        comando_modelo_cor_fotos.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        comando_modelo_cor_fotos.Parameters.Add("plinkimg01", SqlDbType.VarChar)


        ' Runs the fixed full-load delete statements one after another, switching CommandText
        ' before each call.
        Dim comando_parte2 As New SqlClient.SqlCommand
        comando_parte2.Connection = cnTransmissao
        comando_parte2.CommandTimeout = 1200

        'Pr_combocabec
        Dim comando_est_combocabec As New SqlClient.SqlCommand
        ' Deletes one combo header by codigo. The per-header deletes below let a partial batch
        ' replace whole promotions without touching others.
        comando_est_combocabec.Connection = cnTransmissao
        comando_est_combocabec.CommandText = "delete from pr_combocabec where codigo = @pcodigo"
        comando_est_combocabec.Parameters.Add("pcodigo", SqlDbType.Int)

        'Pr_combolista
        Dim comando_est_combolista As New SqlClient.SqlCommand
        ' Deletes all list rows of one combo header.
        comando_est_combolista.Connection = cnTransmissao
        comando_est_combolista.CommandText = "delete from pr_combolista where cod_cabec = @pcod_cabec"
        comando_est_combolista.Parameters.Add("pcod_cabec", SqlDbType.Int)

        'Pr_combomodelos
        Dim comando_est_combomodelos As New SqlClient.SqlCommand
        ' Deletes all model rows of one combo header. It runs before the list and header deletes
        ' for that code.
        comando_est_combomodelos.Connection = cnTransmissao
        comando_est_combomodelos.CommandText = "delete from pr_combomodelos where cod_cabec = @pcod_cabec"
        comando_est_combomodelos.Parameters.Add("pcod_cabec", SqlDbType.Int)

        'Pr_cabec
        Dim comando_est_cabec As New SqlClient.SqlCommand
        ' Deletes one pr_cabec header by codigo, after its items and models have been removed.
        comando_est_cabec.Connection = cnTransmissao
        comando_est_cabec.CommandText = "delete from pr_cabec where codigo = @pcodigo"
        comando_est_cabec.Parameters.Add("pcodigo", SqlDbType.Int)

        'Pr_itens
        Dim comando_est_itens As New SqlClient.SqlCommand
        ' Deletes all pr_itens rows of one promotion header.
        comando_est_itens.Connection = cnTransmissao
        comando_est_itens.CommandText = "delete from pr_itens where cod_cabec = @pcod_cabec"
        comando_est_itens.Parameters.Add("pcod_cabec", SqlDbType.Int)

        'Pr_modelos
        Dim comando_est_modelos As New SqlClient.SqlCommand
        ' Deletes all pr_modelos rows of one promotion header.
        comando_est_modelos.Connection = cnTransmissao
        comando_est_modelos.CommandText = "delete from pr_modelos where cod_cabec = @pcod_cabec"
        comando_est_modelos.Parameters.Add("pcod_cabec", SqlDbType.Int)

        'Pr_cabecbrinde
        Dim comando_est_cabecbrinde As New SqlClient.SqlCommand
        ' Deletes one gift header by codigo, after its models.
        comando_est_cabecbrinde.Connection = cnTransmissao
        comando_est_cabecbrinde.CommandText = "delete from pr_cabecbrinde where codigo = @pcodigo"
        comando_est_cabecbrinde.Parameters.Add("pcodigo", SqlDbType.Int)

        'Pr_modelosbrinde
        Dim comando_est_modelosbrinde As New SqlClient.SqlCommand
        ' Deletes all pr_modelosbrinde rows of one gift header.
        comando_est_modelosbrinde.Connection = cnTransmissao
        comando_est_modelosbrinde.CommandText = "delete from pr_modelosbrinde where cod_cabec = @pcod_cabec"
        comando_est_modelosbrinde.Parameters.Add("pcod_cabec", SqlDbType.Int)

        ' It is assigned only after the connection opens. Part 2 is entered only when part 1
        ' succeeded, so the Commit and Rollback calls always have a transaction.
        Dim trans As SqlClient.SqlTransaction
        Try
            ' Opens cnTransmissao through abrir_cnSQL. A failure here is caught below and the
            ' function returns False before any data changes.
            abrir_cnSQL(cnTransmissao)
            ' One local transaction covers the entire update, so an uncaught error in part 2
            ' undoes every change made by this call.
            trans = cnTransmissao.BeginTransaction

            ' SqlClient refuses to execute a command on a connection with a pending local
            ' transaction unless its Transaction property is set. Every command created above is
            ' therefore bound here, including the estacao select used by the data adapter.
            cmd_delloja.Transaction = trans
            cmd_delusuarios.Transaction = trans
            comando_pr_combocabec.Transaction = trans
            comando_pr_combolista.Transaction = trans
            comando_pr_combomodelos.Transaction = trans
            comando_pc_cabec.Transaction = trans
            comando_pc_itens.Transaction = trans
            comando_pc_modelos.Transaction = trans
            comando_pc_cabecbrinde.Transaction = trans
            comando_pc_modelosbrinde.Transaction = trans
            comando_geral.Transaction = trans
            comando_marca.Transaction = trans
            comando_marca_update.Transaction = trans
            comando_grupo.Transaction = trans
            comando_grupo_update.Transaction = trans
            comando_genero.Transaction = trans
            comando_genero_update.Transaction = trans
            comando_categoria.Transaction = trans
            comando_categoria_update.Transaction = trans
            comando_subcategoria.Transaction = trans
            comando_subcategoria_update.Transaction = trans
            comando_colecao.Transaction = trans
            comando_colecao_update.Transaction = trans
            comando_cor.Transaction = trans
            comando_cor_update.Transaction = trans
            comando_unidade.Transaction = trans
            comando_unidade_update.Transaction = trans
            comando_tamanho.Transaction = trans
            comando_tamanho_update.Transaction = trans
            comando_modelo.Transaction = trans
            comando_modelo_update.Transaction = trans
            comando_modelo_cor.Transaction = trans
            comando_modelo_cor_update.Transaction = trans
            comando_modelo_cor_update2.Transaction = trans
            comando_produto.Transaction = trans
            comando_produto_update.Transaction = trans
            comando_loja.Transaction = trans
            comando_loja_update.Transaction = trans
            comando_usuario.Transaction = trans
            comando_usuario_update.Transaction = trans
            comando_vendedor.Transaction = trans
            comando_vendedor_update.Transaction = trans
            comando_pagto.Transaction = trans
            comando_pagto_update.Transaction = trans
            comando_movimento.Transaction = trans
            comando_movimento_update.Transaction = trans
            comando_del_modelo.Transaction = trans
            comando_del_modelocor.Transaction = trans
            comando_del_produto.Transaction = trans
            comando_param.Transaction = trans
            comando_seleciona_estacao.Transaction = trans
            comando_del_estacao.Transaction = trans
            comando_del_opcoes.Transaction = trans
            comando_del_botao.Transaction = trans
            comando_acesso_opcoes.Transaction = trans
            comando_acesso_botao.Transaction = trans
            comando_del_modelo_cor_fotos.Transaction = trans
            comando_modelo_cor_fotos.Transaction = trans

            ' The fixed-delete command and the per-header promotion deletes also take part in the
            ' same transaction.
            comando_parte2.Transaction = trans
            comando_est_combocabec.Transaction = trans
            comando_est_combolista.Transaction = trans
            comando_est_combomodelos.Transaction = trans
            comando_est_cabec.Transaction = trans
            comando_est_itens.Transaction = trans
            comando_est_modelos.Transaction = trans
            comando_est_cabecbrinde.Transaction = trans
            comando_est_modelosbrinde.Transaction = trans
        Catch ex As Exception
            ' Part 1 failed before any statement ran, so the connection is closed, the error is
            ' logged and reported with the "PARTE 1" prefix, and False is returned.
            fechar_cn(cnTransmissao)
            gravar_log(Err.Description)
            Call erro_comunica_velmerex("Function atualizar_tabelas_locais PARTE 1 - " & Err.Description)
            Return False
        End Try
        ' Any exception that escapes this block, from the bulk deletes, scripts, promotion tables,
        ' parametros, licences or access-table clears, rolls back the whole transaction. The
        ' per-row Try blocks inside do not.
        Try
            ' On a full load these tables are emptied first, so afterwards they contain only what
            ' the batch inserts.
            If wl_cargatoral Then
                ' Rows keyed by cod_cabec are deleted before their header tables: combo models and
                ' lists before combo headers, items and models before pr_cabec, and gift models
                ' before gift headers.
                comando_parte2.CommandText = "delete from pr_combomodelos"
                comando_parte2.ExecuteNonQuery()
                comando_parte2.CommandText = "delete from pr_combolista"
                comando_parte2.ExecuteNonQuery()
                comando_parte2.CommandText = "delete from pr_combocabec"
                comando_parte2.ExecuteNonQuery()
                comando_parte2.CommandText = "delete from pr_itens"
                comando_parte2.ExecuteNonQuery()
                comando_parte2.CommandText = "delete from pr_modelos"
                comando_parte2.ExecuteNonQuery()
                comando_parte2.CommandText = "delete from pr_cabec"
                comando_parte2.ExecuteNonQuery()
                comando_parte2.CommandText = "delete from pr_modelosbrinde"
                comando_parte2.ExecuteNonQuery()
                comando_parte2.CommandText = "delete from pr_cabecbrinde"
                comando_parte2.ExecuteNonQuery()

                ' Photo links are removed on a full load and then rebuilt only from
                ' ds.Tables("modelo_cor_fotos").
                comando_parte2.CommandText = "delete from modelo_cor_fotos"
                comando_parte2.ExecuteNonQuery()

                ' The lookup tables marca, grupo, genero, categoria, subcategoria, colecao, cor,
                ' tamanho and unidade are emptied. Their "I" rows later reinsert them with the
                ' server codes.
                comando_parte2.CommandText = "delete from marca"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from grupo"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from genero"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from categoria"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from subcategoria"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from colecao"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from cor"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from tamanho"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from unidade"
                comando_parte2.ExecuteNonQuery()

                ' modelo, modelo_cor and produto are emptied too. That is why the modelo_cor "U"
                ' pass is skipped on a full load: an emptied table has nothing to update.
                comando_parte2.CommandText = "delete from modelo"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from modelo_cor"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from produto"
                comando_parte2.ExecuteNonQuery()

                ' vendedor, venda_pagto and venda_movimento complete the full wipe. loja and
                ' usuario are cleared later, after the scripts run.
                comando_parte2.CommandText = "delete from vendedor"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from venda_pagto"
                comando_parte2.ExecuteNonQuery()

                comando_parte2.CommandText = "delete from venda_movimento"
                comando_parte2.ExecuteNonQuery()
            End If

            ' Each row of ds.Tables("script") carries raw SQL in its "script" column, which runs
            ' in table order with a 600-second timeout. A failing script is not caught per row, so
            ' it rolls back everything.
            For i = 0 To ds.Tables("script").Rows.Count - 1
                Dim dr_script = ds.Tables("script").Rows(i)
                ' The column value is assigned straight to CommandText. A DBNull value here would
                ' throw and reach the outer Catch.
                comando_geral.CommandText = dr_script("script")
                comando_geral.ExecuteNonQuery()
            Next
            ' loja and usuario are emptied after the scripts, so a script can still read their old
            ' contents during a full load.
            If wl_cargatoral Then
                cmd_delloja.ExecuteNonQuery()
                cmd_delusuarios.ExecuteNonQuery()
            End If
            ' For each incoming combo header, any local version is removed before the insert loops
            ' run. A resent promotion therefore replaces the old one instead of duplicating it.
            For i = 0 To ds.Tables("pr_combocabec").Rows.Count - 1
                Dim dr_pr_combocabec = ds.Tables("pr_combocabec").Rows(i)
                ' The removal order for one header is models, then lists, then the header itself.
                comando_est_combomodelos.Parameters("pcod_cabec").Value = dr_pr_combocabec("codigo")
                comando_est_combomodelos.ExecuteNonQuery()
                comando_est_combolista.Parameters("pcod_cabec").Value = dr_pr_combocabec("codigo")
                comando_est_combolista.ExecuteNonQuery()
                comando_est_combocabec.Parameters("pcodigo").Value = dr_pr_combocabec("codigo")
                comando_est_combocabec.ExecuteNonQuery()
            Next
            ' The same replace-by-header rule applies to pr_cabec: its items and models are
            ' deleted first, then the header.
            For i = 0 To ds.Tables("pr_cabec").Rows.Count - 1
                Dim dr_pr_cabec = ds.Tables("pr_cabec").Rows(i)
                comando_est_itens.Parameters("pcod_cabec").Value = dr_pr_cabec("codigo")
                comando_est_itens.ExecuteNonQuery()
                comando_est_modelos.Parameters("pcod_cabec").Value = dr_pr_cabec("codigo")
                comando_est_modelos.ExecuteNonQuery()
                comando_est_cabec.Parameters("pcodigo").Value = dr_pr_cabec("codigo")
                comando_est_cabec.ExecuteNonQuery()
            Next

            ' Gift promotions are replaced the same way: models by cod_cabec, then the header by
            ' codigo.
            For i = 0 To ds.Tables("pr_cabecbrinde").Rows.Count - 1
                Dim dr_pr_cabecbrinde = ds.Tables("pr_cabecbrinde").Rows(i)
                comando_est_modelosbrinde.Parameters("pcod_cabec").Value = dr_pr_cabecbrinde("codigo")
                comando_est_modelosbrinde.ExecuteNonQuery()
                comando_est_cabecbrinde.Parameters("pcodigo").Value = dr_pr_cabecbrinde("codigo")
                comando_est_cabecbrinde.ExecuteNonQuery()
            Next
            ' Inserts every combo header from ds. Unlike the catalogue tables, these rows carry no
            ' "operacao" flag and are always inserted.
            For i = 0 To ds.Tables("pr_combocabec").Rows.Count - 1
                Dim drc = ds.Tables("pr_combocabec").Rows(i)
                comando_pr_combocabec.Parameters("pcodigo").Value = drc("codigo")
                comando_pr_combocabec.Parameters("pdescricao").Value = drc("descricao")
                comando_pr_combocabec.Parameters("pcod_tipo").Value = drc("cod_tipo")
                comando_pr_combocabec.Parameters("pqtd").Value = drc("qtd")
                comando_pr_combocabec.Parameters("pvalortotal").Value = drc("valortotal")
                comando_pr_combocabec.ExecuteNonQuery()
            Next

            ' Inserts every combo list row in ds. A duplicate key or other error is not caught per
            ' row here, so it rolls back the whole update.
            For i = 0 To ds.Tables("pr_combolista").Rows.Count - 1
                Dim drc = ds.Tables("pr_combolista").Rows(i)
                comando_pr_combolista.Parameters("pcodigo").Value = drc("codigo")
                comando_pr_combolista.Parameters("pcod_cabec").Value = drc("cod_cabec")
                comando_pr_combolista.Parameters("pdescricao").Value = drc("descricao")
                comando_pr_combolista.Parameters("pvalorlista").Value = drc("valorlista")
                comando_pr_combolista.ExecuteNonQuery()
            Next

            ' Inserts every combo model row. A failure rolls back the whole update, as with the
            ' lists.
            For i = 0 To ds.Tables("pr_combomodelos").Rows.Count - 1
                Dim drc = ds.Tables("pr_combomodelos").Rows(i)
                comando_pr_combomodelos.Parameters("pcodigo").Value = drc("codigo")
                comando_pr_combomodelos.Parameters("pcod_cabec").Value = drc("cod_cabec")
                comando_pr_combomodelos.Parameters("pcod_lista").Value = drc("cod_lista")
                comando_pr_combomodelos.Parameters("pcod_modelo").Value = drc("cod_modelo")
                comando_pr_combomodelos.ExecuteNonQuery()
            Next

            ' Inserts every promotion header from ds.Tables("pr_cabec"). A date outside the
            ' SmallDateTime range aborts and rolls back the whole call.
            For i = 0 To ds.Tables("pr_cabec").Rows.Count - 1
                Dim drc = ds.Tables("pr_cabec").Rows(i)
                comando_pc_cabec.Parameters("pcodigo").Value = drc("codigo")
                comando_pc_cabec.Parameters("pdescricao").Value = drc("descricao")
                comando_pc_cabec.Parameters("pdtcriacao").Value = drc("dtcriacao")
                comando_pc_cabec.Parameters("pcod_usuario").Value = drc("cod_usuario")
                comando_pc_cabec.Parameters("pdtinicio").Value = drc("dtinicio")
                comando_pc_cabec.Parameters("pdtfinal").Value = drc("dtfinal")
                comando_pc_cabec.Parameters("pcod_status").Value = drc("cod_status")
                comando_pc_cabec.Parameters("pcod_tipo").Value = drc("cod_tipo")
                comando_pc_cabec.ExecuteNonQuery()
            Next

            ' Inserts all promotion items. These inserts have no per-row Try, so errors propagate
            ' to the outer Catch.
            For i = 0 To ds.Tables("pr_itens").Rows.Count - 1
                Dim drc = ds.Tables("pr_itens").Rows(i)
                comando_pc_itens.Parameters("pcodigo").Value = drc("codigo")
                comando_pc_itens.Parameters("pcod_cabec").Value = drc("cod_cabec")
                comando_pc_itens.Parameters("pcod_marca").Value = drc("cod_marca")
                comando_pc_itens.Parameters("pcod_categoria").Value = drc("cod_categoria")
                comando_pc_itens.Parameters("pdesconto").Value = drc("desconto")
                comando_pc_itens.Parameters("pordem").Value = drc("ordem")
                comando_pc_itens.ExecuteNonQuery()
            Next
            ' Inserts all per-model promotion prices without a per-row Try.
            For i = 0 To ds.Tables("pr_modelos").Rows.Count - 1
                Dim drc = ds.Tables("pr_modelos").Rows(i)
                comando_pc_modelos.Parameters("pcodigo").Value = drc("codigo")
                comando_pc_modelos.Parameters("pcod_cabec").Value = drc("cod_cabec")
                comando_pc_modelos.Parameters("pcod_modelo").Value = drc("cod_modelo")
                comando_pc_modelos.Parameters("pprecopadrao").Value = drc("precopadrao")
                comando_pc_modelos.Parameters("pdesconto_v").Value = drc("desconto_v")
                comando_pc_modelos.Parameters("pprecoliquido").Value = drc("precoliquido")
                comando_pc_modelos.ExecuteNonQuery()
            Next
            ' Inserts all gift headers. The same SmallDateTime rules and abort-on-error behaviour
            ' apply as for pr_cabec.
            For i = 0 To ds.Tables("pr_cabecbrinde").Rows.Count - 1
                Dim drc = ds.Tables("pr_cabecbrinde").Rows(i)
                comando_pc_cabecbrinde.Parameters("pcodigo").Value = drc("codigo")
                comando_pc_cabecbrinde.Parameters("pdescricao").Value = drc("descricao")
                comando_pc_cabecbrinde.Parameters("pdtcriacao").Value = drc("dtcriacao")
                comando_pc_cabecbrinde.Parameters("pcod_usuario").Value = drc("cod_usuario")
                comando_pc_cabecbrinde.Parameters("pdtinicio").Value = drc("dtinicio")
                comando_pc_cabecbrinde.Parameters("pdtfinal").Value = drc("dtfinal")
                comando_pc_cabecbrinde.Parameters("pcod_status").Value = drc("cod_status")
                comando_pc_cabecbrinde.Parameters("pvlminimo").Value = drc("vlminimo")
                comando_pc_cabecbrinde.Parameters("pcod_marca").Value = drc("cod_marca")
                comando_pc_cabecbrinde.Parameters("pcod_categoria").Value = drc("cod_categoria")
                comando_pc_cabecbrinde.ExecuteNonQuery()
            Next
            ' Inserts all gift model prices.
            For i = 0 To ds.Tables("pr_modelosbrinde").Rows.Count - 1
                Dim drc = ds.Tables("pr_modelosbrinde").Rows(i)
                comando_pc_modelosbrinde.Parameters("pcodigo").Value = drc("codigo")
                comando_pc_modelosbrinde.Parameters("pcod_cabec").Value = drc("cod_cabec")
                comando_pc_modelosbrinde.Parameters("pcod_modelo").Value = drc("cod_modelo")
                comando_pc_modelosbrinde.Parameters("pprecopadrao").Value = drc("precopadrao")
                comando_pc_modelosbrinde.Parameters("pdesconto_v").Value = drc("desconto_v")
                comando_pc_modelosbrinde.Parameters("pprecoliquido").Value = drc("precoliquido")
                comando_pc_modelosbrinde.ExecuteNonQuery()
            Next
            ' Catalogue tables from here on carry an "operacao" column. "I" inserts, "U" updates
            ' by codigo, and any other value, including DBNull, matches neither Case and is
            ' ignored.
            For i = 0 To ds.Tables("marca").Rows.Count - 1
                Dim dr_tr = ds.Tables("marca").Rows(i)
                ' Select Case compares the column object against the string literals, so only an
                ' exact "I" or "U" selects a branch.
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_marca.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_marca.Parameters("pcnpj").Value = dr_tr("cnpj")
                        comando_marca.Parameters("pcodigo").Value = dr_tr("codigo")
                        ' A failed row sets wl_erronaatualizacaolocal and is logged, and the loop
                        ' continues. The transaction still commits the other rows, and the
                        ' function can still return True.
                        Try
                            comando_marca.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    ' An update whose codigo is absent locally succeeds with zero rows changed. It
                    ' sets no flag, because no exception occurs.
                    Case "U"
                        comando_marca_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_marca_update.Parameters("pcnpj").Value = dr_tr("cnpj")
                        comando_marca_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_marca_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' grupo follows the marca rules: per-row Try, and "I" or "U" only.
            For i = 0 To ds.Tables("grupo").Rows.Count - 1
                Dim dr_tr = ds.Tables("grupo").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_grupo.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_grupo.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_grupo.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_grupo_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_grupo_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_grupo_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' genero is handled the same way. Like the other lookups, it runs before modelo, which
            ' refers to it through cod_genero.
            For i = 0 To ds.Tables("genero").Rows.Count - 1
                Dim dr_tr = ds.Tables("genero").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_genero.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_genero.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_genero.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_genero_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_genero_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_genero_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' categoria also copies ncmpadrao in both branches.
            For i = 0 To ds.Tables("categoria").Rows.Count - 1
                Dim dr_tr = ds.Tables("categoria").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_categoria.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_categoria.Parameters("pncmpadrao").Value = dr_tr("ncmpadrao")
                        comando_categoria.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_categoria.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_categoria_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_categoria_update.Parameters("pncmpadrao").Value = dr_tr("ncmpadrao")
                        comando_categoria_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_categoria_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' subcategoria is handled like grupo.
            For i = 0 To ds.Tables("subcategoria").Rows.Count - 1
                Dim dr_tr = ds.Tables("subcategoria").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_subcategoria.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_subcategoria.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_subcategoria.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_subcategoria_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_subcategoria_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_subcategoria_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' colecao is handled like grupo.
            For i = 0 To ds.Tables("colecao").Rows.Count - 1
                Dim dr_tr = ds.Tables("colecao").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_colecao.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_colecao.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_colecao.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_colecao_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_colecao_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_colecao_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' cor is handled like grupo. It runs before modelo_cor, which refers to it through
            ' cod_cor.
            For i = 0 To ds.Tables("cor").Rows.Count - 1
                Dim dr_tr = ds.Tables("cor").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_cor.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_cor.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_cor.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_cor_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_cor_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_cor_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' unidade copies fracionado into a Bit parameter. A value that cannot convert fails
            ' only this row.
            For i = 0 To ds.Tables("unidade").Rows.Count - 1
                Dim dr_tr = ds.Tables("unidade").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_unidade.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_unidade.Parameters("pfracionado").Value = dr_tr("fracionado")
                        comando_unidade.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_unidade.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_unidade_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_unidade_update.Parameters("pfracionado").Value = dr_tr("fracionado")
                        comando_unidade_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_unidade_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' tamanho copies ordem as an integer. It is loaded before produto, which refers to it
            ' through cod_tamanho.
            For i = 0 To ds.Tables("tamanho").Rows.Count - 1
                Dim dr_tr = ds.Tables("tamanho").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_tamanho.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_tamanho.Parameters("pordem").Value = dr_tr("ordem")
                        comando_tamanho.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_tamanho.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_tamanho_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_tamanho_update.Parameters("pordem").Value = dr_tr("ordem")
                        comando_tamanho_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_tamanho_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' usuario rows are inserted or updated like the other tables, with one extra rule for
            ' cod_loja.
            For i = 0 To ds.Tables("usuario").Rows.Count - 1
                Dim dr_tr = ds.Tables("usuario").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_usuario.Parameters("pcod_tipo").Value = dr_tr("cod_tipo")
                        comando_usuario.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_usuario.Parameters("psenha").Value = dr_tr("senha")
                        ' A DBNull cod_loja is stored as 0. For example, a user sent without a
                        ' store gets cod_loja 0 locally instead of NULL.
                        If IsDBNull(dr_tr("cod_loja")) Then
                            comando_usuario.Parameters("pcod_loja").Value = 0
                        Else
                            comando_usuario.Parameters("pcod_loja").Value = dr_tr("cod_loja")
                        End If
                        comando_usuario.Parameters("pativo").Value = dr_tr("ativo")
                        comando_usuario.Parameters("pativoloja").Value = dr_tr("ativoloja")
                        comando_usuario.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_usuario.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_usuario_update.Parameters("pcod_tipo").Value = dr_tr("cod_tipo")
                        comando_usuario_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_usuario_update.Parameters("psenha").Value = dr_tr("senha")
                        ' The same DBNull-to-0 substitution applies on update, so an existing user
                        ' whose store was cleared on the server gets cod_loja 0.
                        If IsDBNull(dr_tr("cod_loja")) Then
                            comando_usuario_update.Parameters("pcod_loja").Value = 0
                        Else
                            comando_usuario_update.Parameters("pcod_loja").Value = dr_tr("cod_loja")
                        End If
                        comando_usuario_update.Parameters("pativo").Value = dr_tr("ativo")
                        comando_usuario_update.Parameters("pativoloja").Value = dr_tr("ativoloja")
                        comando_usuario_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_usuario_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' modelo runs after all its lookup tables, so codes for marca, grupo and the others
            ' inserted in this batch are already present.
            For i = 0 To ds.Tables("modelo").Rows.Count - 1
                Dim dr_tr = ds.Tables("modelo").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_modelo.Parameters("pativo").Value = dr_tr("ativo")
                        comando_modelo.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_modelo.Parameters("pcod_marca").Value = dr_tr("cod_marca")
                        comando_modelo.Parameters("pcod_grupo").Value = dr_tr("cod_grupo")
                        comando_modelo.Parameters("pcod_genero").Value = dr_tr("cod_genero")
                        comando_modelo.Parameters("pcod_categoria").Value = dr_tr("cod_categoria")
                        comando_modelo.Parameters("pcod_subcategoria").Value = dr_tr("cod_subcategoria")
                        comando_modelo.Parameters("pcod_colecao").Value = dr_tr("cod_colecao")
                        comando_modelo.Parameters("pcod_unidade").Value = dr_tr("cod_unidade")
                        comando_modelo.Parameters("ptributos_aproximados").Value = dr_tr("tributos_aproximados")
                        comando_modelo.Parameters("pncm").Value = dr_tr("ncm")
                        comando_modelo.Parameters("pcod_regimeentrada").Value = dr_tr("cod_regimeentrada")
                        comando_modelo.Parameters("pgrade_vitrine").Value = dr_tr("grade_vitrine")
                        comando_modelo.Parameters("pcodigo").Value = dr_tr("codigo")
                        comando_modelo.Parameters("pifederal").Value = dr_tr("ifederal")
                        comando_modelo.Parameters("piestadual").Value = dr_tr("iestadual")
                        ' A failing modelo row is logged and skipped. Its modelo_cor and produto
                        ' rows are still attempted later and may fail on their own.
                        Try
                            comando_modelo.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_modelo_update.Parameters("pativo").Value = dr_tr("ativo")
                        comando_modelo_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_modelo_update.Parameters("pcod_marca").Value = dr_tr("cod_marca")
                        comando_modelo_update.Parameters("pcod_grupo").Value = dr_tr("cod_grupo")
                        comando_modelo_update.Parameters("pcod_genero").Value = dr_tr("cod_genero")
                        comando_modelo_update.Parameters("pcod_categoria").Value = dr_tr("cod_categoria")
                        comando_modelo_update.Parameters("pcod_subcategoria").Value = dr_tr("cod_subcategoria")
                        comando_modelo_update.Parameters("pcod_colecao").Value = dr_tr("cod_colecao")
                        comando_modelo_update.Parameters("pcod_unidade").Value = dr_tr("cod_unidade")
                        comando_modelo_update.Parameters("ptributos_aproximados").Value = dr_tr("tributos_aproximados")
                        comando_modelo_update.Parameters("pncm").Value = dr_tr("ncm")
                        comando_modelo_update.Parameters("pcod_regimeentrada").Value = dr_tr("cod_regimeentrada")
                        comando_modelo_update.Parameters("pgrade_vitrine").Value = dr_tr("grade_vitrine")
                        comando_modelo_update.Parameters("pifederal").Value = dr_tr("ifederal")
                        comando_modelo_update.Parameters("piestadual").Value = dr_tr("iestadual")
                        comando_modelo_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_modelo_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next
            ' The first pass over modelo_cor handles only "I" rows. This pass runs on both full
            ' and partial loads.
            For i = 0 To ds.Tables("modelo_cor").Rows.Count - 1
                Dim dr_tr = ds.Tables("modelo_cor").Rows(i)
                ' Rows with any other operacao value are left for the update pass below, or
                ' ignored on a full load.
                If dr_tr("operacao") = "I" Then
                    comando_modelo_cor.Parameters("pcod_modelo").Value = dr_tr("cod_modelo")
                    comando_modelo_cor.Parameters("pcod_cor").Value = dr_tr("cod_cor")
                    comando_modelo_cor.Parameters("pcor_aux").Value = dr_tr("cor_aux")
                    comando_modelo_cor.Parameters("pprecovenda").Value = dr_tr("precovenda")
                    comando_modelo_cor.Parameters("pprecovendainicial").Value = dr_tr("precovendainicial")
                    comando_modelo_cor.Parameters("pprecoparcelado").Value = dr_tr("precoparcelado")
                    comando_modelo_cor.Parameters("pprecoatacado").Value = dr_tr("precoatacado")

                    ' Sets the date of the last change to today. The Date parameter type drops the
                    ' time of day.
                    comando_modelo_cor.Parameters("pultima_atualizacao").Value = Now()
                    ' A newly inserted row is marked conferido 'S'. Only a later real price change
                    ' via the second update resets it to 'N'.
                    comando_modelo_cor.Parameters("pconferido").Value = "S"
                    comando_modelo_cor.Parameters("pcodigo").Value = dr_tr("codigo")
                    Try
                        comando_modelo_cor.ExecuteNonQuery()
                    Catch ex As Exception
                        wl_erronaatualizacaolocal = True
                        gravar_log(Err.Description)
                    End Try
                End If
            Next
            ' The "U" pass runs only on partial loads, because a full load has just emptied
            ' modelo_cor.
            If wl_cargatoral = False Then
                For i = 0 To ds.Tables("modelo_cor").Rows.Count - 1
                    Dim dr_tr = ds.Tables("modelo_cor").Rows(i)
                    If dr_tr("operacao") = "U" Then
                        comando_modelo_cor_update.Parameters("pcod_modelo").Value = dr_tr("cod_modelo")
                        comando_modelo_cor_update.Parameters("pcod_cor").Value = dr_tr("cod_cor")
                        comando_modelo_cor_update.Parameters("pcor_aux").Value = dr_tr("cor_aux")
                        comando_modelo_cor_update.Parameters("pprecovenda").Value = dr_tr("precovenda")
                        comando_modelo_cor_update.Parameters("pprecovendainicial").Value = dr_tr("precovendainicial")
                        comando_modelo_cor_update.Parameters("pprecoparcelado").Value = dr_tr("precoparcelado")
                        comando_modelo_cor_update.Parameters("pprecoatacado").Value = dr_tr("precoatacado")

                        comando_modelo_cor_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        ' pprecocomparar gets the incoming precovenda. The where clause therefore
                        ' tests whether the stored price already equals the new one, or is zero.
                        comando_modelo_cor_update.Parameters("pprecocomparar").Value = dr_tr("precovenda")
                        Try
                            ' This first update runs before the second. After it, a matched row
                            ' holds the incoming price and fails the second command's
                            ' precovenda<>@pprecocomparar test, so each row is changed by at most
                            ' one of the two.
                            comando_modelo_cor_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                        ' The second update is filled with the same values. It only affects rows
                        ' whose stored price is nonzero and different from the incoming one,
                        ' moving that old price into precoanterior.
                        comando_modelo_cor_update2.Parameters("pcod_modelo").Value = dr_tr("cod_modelo")
                        comando_modelo_cor_update2.Parameters("pcod_cor").Value = dr_tr("cod_cor")
                        comando_modelo_cor_update2.Parameters("pcor_aux").Value = dr_tr("cor_aux")
                        comando_modelo_cor_update2.Parameters("pprecovenda").Value = dr_tr("precovenda")
                        comando_modelo_cor_update2.Parameters("pprecovendainicial").Value = dr_tr("precovendainicial")
                        comando_modelo_cor_update2.Parameters("pprecoparcelado").Value = dr_tr("precoparcelado")
                        comando_modelo_cor_update2.Parameters("pprecoatacado").Value = dr_tr("precoatacado")

                        ' ultima_atualizacao is stamped only when a real price change is recorded.
                        ' The first update leaves the existing date in place.
                        comando_modelo_cor_update2.Parameters("pultima_atualizacao").Value = Now()
                        comando_modelo_cor_update2.Parameters("pcodigo").Value = dr_tr("codigo")
                        comando_modelo_cor_update2.Parameters("pprecocomparar").Value = dr_tr("precovenda")
                        Try
                            comando_modelo_cor_update2.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    End If
                Next
            End If

            ' produto runs after modelo_cor, so new cod_modelocor values from this batch are
            ' already inserted when a product row refers to them.
            For i = 0 To ds.Tables("produto").Rows.Count - 1
                Dim dr_tr = ds.Tables("produto").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_produto.Parameters("pcod_modelocor").Value = dr_tr("cod_modelocor")
                        comando_produto.Parameters("pcod_tamanho").Value = dr_tr("cod_tamanho")
                        comando_produto.Parameters("pcodbarras").Value = dr_tr("codbarras")
                        comando_produto.Parameters("pcodproprio").Value = dr_tr("codproprio")
                        comando_produto.Parameters("pcodEAN").Value = dr_tr("codEAN")
                        comando_produto.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_produto.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_produto_update.Parameters("pcod_modelocor").Value = dr_tr("cod_modelocor")
                        comando_produto_update.Parameters("pcod_tamanho").Value = dr_tr("cod_tamanho")
                        comando_produto_update.Parameters("pcodbarras").Value = dr_tr("codbarras")
                        comando_produto_update.Parameters("pcodproprio").Value = dr_tr("codproprio")
                        comando_produto_update.Parameters("pcodEAN").Value = dr_tr("codEAN")
                        comando_produto_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_produto_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' loja rows are inserted or updated with two columns transformed before storage:
            ' desconto and banca_autorizacao.
            For i = 0 To ds.Tables("loja").Rows.Count - 1
                Dim dr_tr = ds.Tables("loja").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_loja.Parameters("pfantasia").Value = dr_tr("fantasia")
                        comando_loja.Parameters("prazao").Value = dr_tr("razao")
                        comando_loja.Parameters("psiglaloja").Value = dr_tr("siglaloja")
                        comando_loja.Parameters("pnomeetiqueta").Value = dr_tr("nomeetiqueta")
                        ' The discount is formatted with Format "n2" and then passed through
                        ' criptografa with strzeron(stLoja.codigo, 4). For example, 12.5 formats
                        ' to "12.50" before the call, and the separators follow the current
                        ' culture.
                        comando_loja.Parameters("pdesconto").Value = criptografa(Format(dr_tr("desconto"), "n2"), strzeron(stLoja.codigo, 4))
                        comando_loja.Parameters("ptitulo_pedido").Value = dr_tr("titulo_pedido")
                        comando_loja.Parameters("psubtitulo_pedido").Value = dr_tr("subtitulo_pedido")
                        comando_loja.Parameters("pvias_pedido").Value = dr_tr("vias_pedido")
                        ' banca_autorizacao is passed through criptografa with the same second
                        ' argument. Its raw value from ds is never written to loja.
                        comando_loja.Parameters("pbanca_autorizacao").Value = criptografa(dr_tr("banca_autorizacao"), strzeron(stLoja.codigo, 4))
                        comando_loja.Parameters("pbloqueiavenda").Value = dr_tr("bloqueiavenda")
                        comando_loja.Parameters("pdescontovm").Value = dr_tr("descontovm")
                        comando_loja.Parameters("pprefixo_parcelamento").Value = dr_tr("prefixo_parcelamento")
                        comando_loja.Parameters("pdescontosupervisor").Value = dr_tr("descontosupervisor")
                        ' The logo bytes are copied unchanged into the Image parameter. A DBNull
                        ' value stores NULL.
                        comando_loja.Parameters("plogo").Value = dr_tr("logo")
                        comando_loja.Parameters("ptamanhomotivo").Value = dr_tr("tamanhomotivo")

                        comando_loja.Parameters("pClienteTroca").Value = dr_tr("ClienteTroca")
                        comando_loja.Parameters("pDescontoValeAutomatico").Value = dr_tr("DescontoValeAutomatico")
                        comando_loja.Parameters("pOrdemImpressaoCupom").Value = dr_tr("OrdemImpressaoCupom")
                        comando_loja.Parameters("pAlteraPrecoTroca").Value = dr_tr("AlteraPrecoTroca")
                        comando_loja.Parameters("pObsPedidoVenda").Value = dr_tr("ObsPedidoVenda")
                        comando_loja.Parameters("pObsSacolaCliente").Value = dr_tr("ObsSacolaCliente")
                        comando_loja.Parameters("pUsarCodigoEAN").Value = dr_tr("UsarCodigoEAN")
                        comando_loja.Parameters("ptamanhomotivovendaex").Value = dr_tr("tamanhomotivovendaex")
                        comando_loja.Parameters("pDescontoValeAutomaticoPromo").Value = dr_tr("DescontoValeAutomaticoPromo")

                        comando_loja.Parameters("pdeposito").Value = dr_tr("deposito")
                        comando_loja.Parameters("pimpressaogerencial").Value = dr_tr("impressaogerencial")
                        comando_loja.Parameters("pQtdDiasRelatorio").Value = dr_tr("QtdDiasRelatorio")
                        comando_loja.Parameters("pAlteracaoPrecoFechaCaixa").Value = dr_tr("AlteracaoPrecoFechaCaixa")
                        comando_loja.Parameters("patacado_usar").Value = dr_tr("atacado_usar")
                        comando_loja.Parameters("patacado_vlminimo").Value = dr_tr("atacado_vlminimo")
                        comando_loja.Parameters("patacado_qtdminimo").Value = dr_tr("atacado_qtdminimo")
                        comando_loja.Parameters("patacado_desconto").Value = dr_tr("atacado_desconto")
                        comando_loja.Parameters("pdiretorio_raiz").Value = dr_tr("diretorio_raiz")
                        comando_loja.Parameters("pletra_raiz").Value = dr_tr("letra_raiz")
                        comando_loja.Parameters("pexibirfotopdv").Value = dr_tr("exibirfotopdv")
                        comando_loja.Parameters("pqtddiasmovimentocaixa").Value = dr_tr("qtddiasmovimentocaixa")
                        comando_loja.Parameters("patacado_combo").Value = dr_tr("atacado_combo")
                        comando_loja.Parameters("patacado_multiplos").Value = dr_tr("atacado_multiplos")

                        comando_loja.Parameters("pNFCeDetalhada").Value = dr_tr("NFCeDetalhada")


                        Try
                            comando_loja.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    ' The update applies the same transformations. Because comando_loja_update has
                    ' no where clause, every loja row receives these values.
                    Case "U"
                        comando_loja_update.Parameters("pfantasia").Value = dr_tr("fantasia")
                        comando_loja_update.Parameters("prazao").Value = dr_tr("razao")
                        comando_loja_update.Parameters("psiglaloja").Value = dr_tr("siglaloja")
                        comando_loja_update.Parameters("pnomeetiqueta").Value = dr_tr("nomeetiqueta")
                        ' The desconto formatting and criptografa call are identical to the insert
                        ' branch, so both paths store the same form of the value.
                        comando_loja_update.Parameters("pdesconto").Value = criptografa(Format(dr_tr("desconto"), "n2"), strzeron(stLoja.codigo, 4))
                        comando_loja_update.Parameters("ptitulo_pedido").Value = dr_tr("titulo_pedido")
                        comando_loja_update.Parameters("psubtitulo_pedido").Value = dr_tr("subtitulo_pedido")
                        comando_loja_update.Parameters("pvias_pedido").Value = dr_tr("vias_pedido")
                        comando_loja_update.Parameters("pbanca_autorizacao").Value = criptografa(dr_tr("banca_autorizacao"), strzeron(stLoja.codigo, 4))
                        comando_loja_update.Parameters("pbloqueiavenda").Value = dr_tr("bloqueiavenda")
                        comando_loja_update.Parameters("pdescontovm").Value = dr_tr("descontovm")
                        comando_loja_update.Parameters("pprefixo_parcelamento").Value = dr_tr("prefixo_parcelamento")
                        comando_loja_update.Parameters("pdescontosupervisor").Value = dr_tr("descontosupervisor")
                        comando_loja_update.Parameters("plogo").Value = dr_tr("logo")
                        comando_loja_update.Parameters("ptamanhomotivo").Value = dr_tr("tamanhomotivo")

                        comando_loja_update.Parameters("pClienteTroca").Value = dr_tr("ClienteTroca")
                        comando_loja_update.Parameters("pDescontoValeAutomatico").Value = dr_tr("DescontoValeAutomatico")
                        comando_loja_update.Parameters("pOrdemImpressaoCupom").Value = dr_tr("OrdemImpressaoCupom")
                        comando_loja_update.Parameters("pAlteraPrecoTroca").Value = dr_tr("AlteraPrecoTroca")
                        comando_loja_update.Parameters("pObsPedidoVenda").Value = dr_tr("ObsPedidoVenda")
                        comando_loja_update.Parameters("pObsSacolaCliente").Value = dr_tr("ObsSacolaCliente")
                        comando_loja_update.Parameters("pUsarCodigoEAN").Value = dr_tr("UsarCodigoEAN")
                        comando_loja_update.Parameters("ptamanhomotivovendaex").Value = dr_tr("tamanhomotivovendaex")
                        comando_loja_update.Parameters("pDescontoValeAutomaticoPromo").Value = dr_tr("DescontoValeAutomaticoPromo")

                        comando_loja_update.Parameters("pdeposito").Value = dr_tr("deposito")
                        comando_loja_update.Parameters("pimpressaogerencial").Value = dr_tr("impressaogerencial")
                        comando_loja_update.Parameters("pQtdDiasRelatorio").Value = dr_tr("QtdDiasRelatorio")
                        comando_loja_update.Parameters("pAlteracaoPrecoFechaCaixa").Value = dr_tr("AlteracaoPrecoFechaCaixa")
                        comando_loja_update.Parameters("patacado_usar").Value = dr_tr("atacado_usar")
                        comando_loja_update.Parameters("patacado_vlminimo").Value = dr_tr("atacado_vlminimo")
                        comando_loja_update.Parameters("patacado_qtdminimo").Value = dr_tr("atacado_qtdminimo")
                        comando_loja_update.Parameters("patacado_desconto").Value = dr_tr("atacado_desconto")
                        comando_loja_update.Parameters("pdiretorio_raiz").Value = dr_tr("diretorio_raiz")
                        comando_loja_update.Parameters("pletra_raiz").Value = dr_tr("letra_raiz")
                        comando_loja_update.Parameters("pexibirfotopdv").Value = dr_tr("exibirfotopdv")
                        comando_loja_update.Parameters("pqtddiasmovimentocaixa").Value = dr_tr("qtddiasmovimentocaixa")
                        comando_loja_update.Parameters("patacado_combo").Value = dr_tr("atacado_combo")
                        comando_loja_update.Parameters("patacado_multiplos").Value = dr_tr("atacado_multiplos")

                        comando_loja_update.Parameters("pNFCeDetalhada").Value = dr_tr("NFCeDetalhada")

                        Try
                            comando_loja_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' vendedor rows copy cod_loja directly. A DBNull value is passed through as NULL,
            ' unlike usuario.
            For i = 0 To ds.Tables("vendedor").Rows.Count - 1
                Dim dr_tr = ds.Tables("vendedor").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_vendedor.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_vendedor.Parameters("pcod_loja").Value = dr_tr("cod_loja")
                        comando_vendedor.Parameters("pativo").Value = dr_tr("ativo")
                        comando_vendedor.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_vendedor.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_vendedor_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_vendedor_update.Parameters("pcod_loja").Value = dr_tr("cod_loja")
                        comando_vendedor_update.Parameters("pativo").Value = dr_tr("ativo")
                        comando_vendedor_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_vendedor_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' venda_pagto rows are inserted or updated by codigo, and each one fails independently
            ' through its own Try.
            For i = 0 To ds.Tables("venda_pagto").Rows.Count - 1
                Dim dr_tr = ds.Tables("venda_pagto").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_pagto.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_pagto.Parameters("pdescricao_cupom").Value = dr_tr("descricao_cupom")
                        comando_pagto.Parameters("pcod_grupo").Value = dr_tr("cod_grupo")
                        comando_pagto.Parameters("pativo").Value = dr_tr("ativo")
                        comando_pagto.Parameters("ppagacomissao").Value = dr_tr("pagacomissao")
                        comando_pagto.Parameters("pIDpagto").Value = dr_tr("IDpagto")
                        comando_pagto.Parameters("pdescontoforma").Value = dr_tr("descontoforma")
                        comando_pagto.Parameters("pdescontoacumulado").Value = dr_tr("descontoacumulado")
                        comando_pagto.Parameters("pcod_tef").Value = dr_tr("cod_tef")
                        comando_pagto.Parameters("psolicitaNSU").Value = dr_tr("solicitaNSU")
                        comando_pagto.Parameters("pcod_adm").Value = dr_tr("cod_adm")
                        comando_pagto.Parameters("pcod_sistematef").Value = dr_tr("cod_sistematef")
                        comando_pagto.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_pagto.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_pagto_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_pagto_update.Parameters("pdescricao_cupom").Value = dr_tr("descricao_cupom")
                        comando_pagto_update.Parameters("pcod_grupo").Value = dr_tr("cod_grupo")
                        comando_pagto_update.Parameters("pativo").Value = dr_tr("ativo")
                        comando_pagto_update.Parameters("ppagacomissao").Value = dr_tr("pagacomissao")
                        comando_pagto_update.Parameters("pIDpagto").Value = dr_tr("IDpagto")
                        comando_pagto_update.Parameters("pdescontoforma").Value = dr_tr("descontoforma")
                        comando_pagto_update.Parameters("pdescontoacumulado").Value = dr_tr("descontoacumulado")
                        comando_pagto_update.Parameters("pcod_tef").Value = dr_tr("cod_tef")
                        comando_pagto_update.Parameters("psolicitaNSU").Value = dr_tr("solicitaNSU")
                        comando_pagto_update.Parameters("pcod_adm").Value = dr_tr("cod_adm")
                        comando_pagto_update.Parameters("pcod_sistematef").Value = dr_tr("cod_sistematef")
                        comando_pagto_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_pagto_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' venda_movimento rows are inserted or updated by codigo in the same way.
            For i = 0 To ds.Tables("venda_movimento").Rows.Count - 1
                Dim dr_tr = ds.Tables("venda_movimento").Rows(i)
                Select Case dr_tr("operacao")
                    Case "I"
                        comando_movimento.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_movimento.Parameters("pcod_tipo").Value = dr_tr("cod_tipo")
                        comando_movimento.Parameters("pativo").Value = dr_tr("ativo")
                        comando_movimento.Parameters("pIDmovimento").Value = dr_tr("IDmovimento")
                        comando_movimento.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_movimento.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                    Case "U"
                        comando_movimento_update.Parameters("pdescricao").Value = dr_tr("descricao")
                        comando_movimento_update.Parameters("pcod_tipo").Value = dr_tr("cod_tipo")
                        comando_movimento_update.Parameters("pativo").Value = dr_tr("ativo")
                        comando_movimento_update.Parameters("pIDmovimento").Value = dr_tr("IDmovimento")
                        comando_movimento_update.Parameters("pcodigo").Value = dr_tr("codigo")
                        Try
                            comando_movimento_update.ExecuteNonQuery()
                        Catch ex As Exception
                            wl_erronaatualizacaolocal = True
                            gravar_log(Err.Description)
                        End Try
                End Select
            Next

            ' Deletions run after all inserts and updates. A code that is both sent as "I" or "U"
            ' and listed here ends the call deleted.
            For i = 0 To ds.Tables("delmodelo").Rows.Count - 1
                Dim dr_tm = ds.Tables("delmodelo").Rows(i)
                ' The delete list identifies the model by its cod_modelo column, which is bound to
                ' the codigo parameter.
                comando_del_modelo.Parameters("pcodigo").Value = dr_tm("cod_modelo")
                Try
                    comando_del_modelo.ExecuteNonQuery()
                Catch ex As Exception
                    wl_erronaatualizacaolocal = True
                    gravar_log(Err.Description)
                End Try
            Next
            ' Deletes modelo_cor rows whose codigo equals cod_modelo_cor. These run after the
            ' modelo deletes of this batch.
            For i = 0 To ds.Tables("delmodelocor").Rows.Count - 1
                Dim dr_tm = ds.Tables("delmodelocor").Rows(i)
                comando_del_modelocor.Parameters("pcodigo").Value = dr_tm("cod_modelo_cor")
                Try
                    comando_del_modelocor.ExecuteNonQuery()
                Catch ex As Exception
                    wl_erronaatualizacaolocal = True
                    gravar_log(Err.Description)
                End Try
            Next

            ' Deletes produto rows last, by codigo taken from cod_produto. Each failure is logged
            ' per row.
            For i = 0 To ds.Tables("delproduto").Rows.Count - 1
                Dim dr_tp = ds.Tables("delproduto").Rows(i)
                comando_del_produto.Parameters("pcodigo").Value = dr_tp("cod_produto")
                Try
                    comando_del_produto.ExecuteNonQuery()
                Catch ex As Exception
                    wl_erronaatualizacaolocal = True
                    gravar_log(Err.Description)
                End Try
            Next
            ' Needs at least one row in ds.Tables("transferencia_pendente"). A "total" of 0 stores
            ' "N", and any other value stores "S". An empty table throws here and rolls back the
            ' whole update.
            If ds.Tables("transferencia_pendente").Rows(0)("total") = 0 Then
                comando_param.Parameters("psimnao").Value = "N"
            Else
                comando_param.Parameters("psimnao").Value = "S"
            End If
            ' Same rule for the pending-NFe flag: a total of 0 gives "N", and anything else gives
            ' "S".
            If ds.Tables("nfe_pendente").Rows(0)("total") = 0 Then
                comando_param.Parameters("pexiste_nfependente").Value = "N"
            Else
                comando_param.Parameters("pexiste_nfependente").Value = "S"
            End If
            ' The version, link and stringcodigostef values are read from the first row of
            ' ds.Tables("versao_loja"). That table must have at least one row, or the update rolls
            ' back.
            comando_param.Parameters("pversao_servidor").Value = ds.Tables("versao_loja").Rows(0)("versaoloja")
            comando_param.Parameters("plink_atualizacao").Value = ds.Tables("versao_loja").Rows(0)("link_atualizacao")
            comando_param.Parameters("pstringcodigostef").Value = ds.Tables("versao_loja").Rows(0)("stringcodigostef")
            ' This statement has no per-row Try, so a failure here rolls back everything done in
            ' part 2.
            comando_param.ExecuteNonQuery()

            ' Licence checking is skipped on a full load and runs only on partial loads.
            If wl_cargatoral = False Then
                ' The adapter wraps the transaction-bound select, so Fill reads estacao within the
                ' same transaction as the other changes.
                dac_licencas = New SqlClient.SqlDataAdapter(comando_seleciona_estacao)
                ' The connection is already open, so Fill leaves it open afterwards, as the rest
                ' of the transaction requires.
                dac_licencas.Fill(dslic.Tables("licencas"))
                For i = 0 To dslic.Tables("licencas").Rows.Count - 1
                    Dim drlic = dslic.Tables("licencas").Rows(i)
                    ' Reset for each local station before scanning the server's licence list.
                    wl_licencaigual = False
                    For j = 0 To ds.Tables("licenca").Rows.Count - 1
                        ' Looks for a server row whose "licenca" equals this station's nlicenca.
                        ' Only the first match is checked, because of the Exit For below.
                        If drlic("nlicenca") = ds.Tables("licenca").Rows(j)("licenca") Then
                            wl_licencaigual = True
                            ' A matching licence is kept only if criptografa applied to it with
                            ' the fixed second argument equals the "serie" sent by the server.
                            ' Otherwise that estacao row is deleted.
                            If criptografa(ds.Tables("licenca").Rows(j)("licenca"), "6971") <> ds.Tables("licenca").Rows(j)("serie") Then
                                comando_del_estacao.Parameters("pchave").Value = drlic("chave")
                                comando_del_estacao.ExecuteNonQuery()
                            End If
                            ' Stops scanning once a match is found, so duplicate licence entries
                            ' in ds after the first are never consulted.
                            Exit For
                        End If
                    Next
                    ' A station whose licence does not appear in the server list is deleted. For
                    ' example, with local licences A and B and a server list holding only A, B's
                    ' estacao row is removed.
                    If wl_licencaigual = False Then
                        comando_del_estacao.Parameters("pchave").Value = drlic("chave")
                        comando_del_estacao.ExecuteNonQuery()
                    End If
                Next
            End If

            'acesso_opcoes
            If ds.Tables("acesso_opcoes").Rows.Count Then
                ' Rows.Count is used as a condition, so any nonzero count counts as True. Only
                ' then is the table cleared and rebuilt, which keeps the existing rules when the
                ' server sends none.
                comando_del_opcoes.ExecuteNonQuery()
                For i = 0 To ds.Tables("acesso_opcoes").Rows.Count - 1
                    Dim dr_ac = ds.Tables("acesso_opcoes").Rows(i)
                    comando_acesso_opcoes.Parameters("pguia").Value = dr_ac("guia")
                    comando_acesso_opcoes.Parameters("popcao").Value = dr_ac("opcao")
                    comando_acesso_opcoes.Parameters("ptipomaquina").Value = dr_ac("tipomaquina")
                    comando_acesso_opcoes.Parameters("ptipoacesso").Value = dr_ac("tipoacesso")
                    ' A bad access row is logged and skipped. The clear above has already removed
                    ' the old rules, so that row is simply missing afterwards.
                    Try
                        comando_acesso_opcoes.ExecuteNonQuery()
                    Catch ex As Exception
                        wl_erronaatualizacaolocal = True
                        gravar_log(Err.Description)
                    End Try
                Next
            End If

            'acesso_botao
            If ds.Tables("acesso_botao").Rows.Count Then
                ' acesso_botao follows the same rule: clear and rebuild only when at least one row
                ' arrives.
                comando_del_botao.ExecuteNonQuery()
                For i = 0 To ds.Tables("acesso_botao").Rows.Count - 1
                    Dim dr_ab = ds.Tables("acesso_botao").Rows(i)
                    comando_acesso_botao.Parameters("pguia").Value = dr_ab("guia")
                    comando_acesso_botao.Parameters("popcao").Value = dr_ab("opcao")
                    comando_acesso_botao.Parameters("pbotao").Value = dr_ab("botao")
                    comando_acesso_botao.Parameters("ptipoacesso").Value = dr_ab("tipoacesso")
                    Try
                        comando_acesso_botao.ExecuteNonQuery()
                    Catch ex As Exception
                        wl_erronaatualizacaolocal = True
                        gravar_log(Err.Description)
                    End Try
                Next
            End If

            ' Each photo row replaces all links for its cod_modelocor. If two rows share a
            ' cod_modelocor, the second delete removes the first insert, so only the last link
            ' remains.
            For i = 0 To ds.Tables("modelo_cor_fotos").Rows.Count - 1
                Dim dr_mcor_fotos = ds.Tables("modelo_cor_fotos").Rows(i)
                ' The delete runs in its own Try, so a failed delete still lets the insert be
                ' attempted.
                comando_del_modelo_cor_fotos.Parameters("pcod_modelocor").Value = dr_mcor_fotos("cod_modelocor")
                Try
                    comando_del_modelo_cor_fotos.ExecuteNonQuery()
                Catch ex As Exception
                    wl_erronaatualizacaolocal = True
                    gravar_log(Err.Description)
                End Try

                ' Inserts the single linkimg01 for this model-colour.
                comando_modelo_cor_fotos.Parameters("pcod_modelocor").Value = dr_mcor_fotos("cod_modelocor")
                comando_modelo_cor_fotos.Parameters("plinkimg01").Value = dr_mcor_fotos("linkimg01")
                Try
                    comando_modelo_cor_fotos.ExecuteNonQuery()
                Catch ex As Exception
                    wl_erronaatualizacaolocal = True
                    gravar_log(Err.Description)
                End Try
            Next
            ' The commit keeps every successful statement, including the batch where individual
            ' rows failed and only set wl_erronaatualizacaolocal.
            trans.Commit()
            ' The connection is closed only after a successful commit. The failure path closes it
            ' after the rollback.
            fechar_cn(cnTransmissao)
        Catch ex As Exception
            ' Undoes every change made in part 2, including the bulk deletes of a full load, so
            ' the local tables return to their state before the call.
            trans.Rollback()
            fechar_cn(cnTransmissao)
            gravar_log(Err.Description)
            ' The error is reported with the "PARTE 2" prefix, which separates it from connection
            ' and transaction setup failures.
            Call erro_comunica_velmerex("Function atualizar_tabelas_locais PARTE 2 - " & Err.Description)
            Return False
        End Try
        ' Reached only when both parts finished. Per-row failures may still have occurred, and the
        ' caller can detect them through wl_erronaatualizacaolocal.
        Return True
    End Function

End Module
End Namespace
