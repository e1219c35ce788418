' Builds DataTables for SQL Server sales reports. Three functions rank up to 50 best-selling
' models or colour variants over a date range, then fill each row's stock total with a second
' query. A fourth returns a store's target row with a sales figure written into it. Every function
' gets its connection string from string_conexao(wn_registro), opens it with abrir_cnSQL, runs all
' its commands on that one connection and closes it with fechar_cn. Errors are not raised to the
' caller: a failed open in the ranking functions returns an empty table, and a later failure
' leaves a table whose columns have been cleared.
Imports System.Data.SqlClient
Imports DalreNix.Rotinas

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Ranks models sold at one store (wn_loja) between wd_inicio and wd_final inclusive, one row
    ''' per model with its colours merged. cor_aux is an empty string, and the colour-level prices
    ''' and last receipt date are reduced with max. total_estoque is then replaced per row by the
    ''' model's stock at the same store, and dias_acabar stays 0 in this method.
    ''' </summary>
    Public Function dsCR_melhores_modelos_AgruparCor(wn_registro As Integer, wn_cod_marca As Integer, wd_inicio As Date, wd_final As Date, wn_loja As Integer, wn_tipoordem As Integer, wl_restricao As Boolean) As DataTable
        Dim cn As New SqlConnection
        ' The connection is only configured here; it is opened by abrir_cnSQL below, after both
        ' commands are built.
        cn.ConnectionString = string_conexao(wn_registro)
        Dim rmelhor As New DataTable("retorno")

        Dim cmd_sql_range As String
        Dim comando As SqlDataAdapter

        ' When wn_tipoordem is 1, quantity is the first ranking key and revenue breaks ties; any
        ' other value reverses the keys. Example: model A sold 10 units for 500 and model B sold 8
        ' units for 900; order 1 puts A first and order 2 puts B first.
        If wn_tipoordem = 1 Then
            cmd_sql_range = "sum(venda_item.qtde) desc" & "," & "sum(venda_item.precoliquido * venda_item.qtde) desc"
        Else
            cmd_sql_range = "sum(venda_item.precoliquido * venda_item.qtde) desc" & "," & "sum(venda_item.qtde) desc"
        End If

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        Dim ls_filtros As String = ""
        ' The brand clause is added only for a non-zero wn_cod_marca, so 0 means all brands. The
        ' @pcod_marca parameter below is added under the same condition, which keeps the SQL text
        ' and the parameter list in step.
        If wn_cod_marca <> 0 Then ls_filtros = " and modelo.cod_marca=@pcod_marca "
        ' Both branches give the same result: the tiposn=0 clause follows the brand clause, or
        ' stands alone when there is no brand clause.
        If wl_restricao Then
            If ls_filtros = "" Then
                ls_filtros = " and venda_cabec.tiposn=0 "
            Else
                ls_filtros = ls_filtros & " and venda_cabec.tiposn=0 "
            End If
        End If
        ' Only fixed SQL fragments are concatenated here, and the dates, store and brand travel as
        ' parameters. TOP 50 is applied after the ORDER BY, so which rows survive the cut depends
        ' on wn_tipoordem. The cast(0 as int) columns reserve integer slots that the loop below
        ' writes into.
        cmd.CommandText = "select top 50 sum(venda_item.qtde) as total_qtde, sum(venda_item.precoliquido * venda_item.qtde) as total_venda, sum(venda_item.precocusto * venda_item.qtde) as total_custo, marca.descricao as marca_descricao, modelo.descricao as modelo_descricao, genero.descricao as genero_descricao, categoria.descricao as categoria_descricao, grupo.descricao as grupo_descricao, ''as cor_aux, max(modelo_cor.precovenda) as precovenda, max(modelo_cor.precocusto) as precocusto, max(modelo_cor.dtrecebeult) as dtrecebeult, modelo.codigo as codigo_modelo,cast(0 as int) as total_estoque,cast(0 as int) as dias_acabar from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo   inner join marca on modelo.cod_marca=marca.codigo inner join genero on modelo.cod_genero=genero.codigo inner join categoria on modelo.cod_categoria=categoria.codigo inner join grupo on modelo.cod_grupo=grupo.codigo where  dtvenda>=@pinicio and dtvenda<=@pfinal and venda_cabec.cod_loja=@ploja " & ls_filtros & "group by marca.descricao, modelo.descricao, genero.descricao, categoria.descricao, grupo.descricao, modelo.codigo order by " & cmd_sql_range
        cmd.Parameters.Add("pinicio", SqlDbType.Date)
        cmd.Parameters.Add("pfinal", SqlDbType.Date)
        cmd.Parameters.Add("ploja", SqlDbType.Int)
        If wn_cod_marca <> 0 Then cmd.Parameters.Add("pcod_marca", SqlDbType.Int)

        cmd.Parameters("pinicio").Value = wd_inicio
        cmd.Parameters("pfinal").Value = wd_final
        cmd.Parameters("ploja").Value = wn_loja
        If wn_cod_marca <> 0 Then cmd.Parameters("pcod_marca").Value = wn_cod_marca


        Dim cmd_estoque As New SqlCommand
        cmd_estoque.Connection = cn
        ' Sums every estoque row of the model at the same store. isnull makes a model with no
        ' stock rows return 0 instead of NULL. Only pcod_modelo changes per row, so the command is
        ' built once and reused.
        cmd_estoque.CommandText = "select isnull(sum(estoque.qtde),0) as total_estoque from estoque where estoque.cod_modelo = @pcod_modelo and cod_loja=@ploja"
        cmd_estoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmd_estoque.Parameters.Add("ploja", SqlDbType.Int)
        cmd_estoque.Parameters("ploja").Value = wn_loja

        Dim n_linhas As Integer
        Try
            ' If opening fails, the still-empty table, with no columns, is returned at once;
            ' fechar_cn is still called on the connection.
            abrir_cnSQL(cn)
        Catch ex As Exception
            fechar_cn(cn)
            dsCR_melhores_modelos_AgruparCor = rmelhor
            Exit Function
        End Try

        Try
            comando = New SqlDataAdapter(cmd)
            comando.Fill(rmelhor)
            ' Runs one stock query per ranked row, so at most 50 round trips, all over the open
            ' connection cn. The loop must finish before the Finally closes that connection.
            For n_linhas = 0 To rmelhor.Rows.Count - 1
                With rmelhor.Rows(n_linhas)
                    cmd_estoque.Parameters("pcod_modelo").Value = .Item("codigo_modelo")
                    .Item("total_estoque") = cmd_estoque.ExecuteScalar
                End With
            Next
            ' Commits the total_estoque edits so that every row reads as Unchanged rather than
            ' Modified.
            rmelhor.AcceptChanges()
        Catch ex As Exception
            ' A failure during the fill or the stock loop reaches the caller only as a table
            ' without columns.
            rmelhor.Columns.Clear()
        Finally
            fechar_cn(cn)
        End Try
        dsCR_melhores_modelos_AgruparCor = rmelhor
    End Function

    ''' <summary>
    ''' Ranks colour variants (modelo_cor rows) across all stores. Unlike AgruparCor, the sales
    ''' query has no cod_loja condition, and the grouping includes modelo_cor.codigo with its
    ''' cor_aux, prices and last receipt date, so each row is one variant. Stock, however, is still
    ''' counted only at wn_loja.
    ''' </summary>
    Public Function dsCR_melhores_modelos_DetalharCorRede(wn_registro As Integer, wn_cod_marca As Integer, wd_inicio As Date, wd_final As Date, wn_loja As Integer, wn_tipoordem As Integer, wl_restricao As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim rmelhor As New DataTable("retorno")

        Dim cmd_sql_range As String
        Dim comando As SqlDataAdapter

        If wn_tipoordem = 1 Then
            cmd_sql_range = "sum(venda_item.qtde) desc" & "," & "sum(venda_item.precoliquido * venda_item.qtde) desc"
        Else
            cmd_sql_range = "sum(venda_item.precoliquido * venda_item.qtde) desc" & "," & "sum(venda_item.qtde) desc"
        End If

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        Dim ls_filtros As String = ""
        If wn_cod_marca <> 0 Then ls_filtros = " and modelo.cod_marca=@pcod_marca "
        If wl_restricao Then
            If ls_filtros = "" Then
                ls_filtros = " and venda_cabec.tiposn=0 "
            Else
                ls_filtros = ls_filtros & " and venda_cabec.tiposn=0 "
            End If

        End If
        ' No @ploja appears in this text, so no ploja parameter is added to cmd, and sales from
        ' every store count toward the ranking.
        cmd.CommandText = "select top 50 sum(venda_item.qtde) as total_qtde, sum(venda_item.precoliquido * venda_item.qtde) as total_venda, sum(venda_item.precocusto * venda_item.qtde) as total_custo, marca.descricao as marca_descricao, modelo.descricao as modelo_descricao, genero.descricao as genero_descricao, categoria.descricao as categoria_descricao, grupo.descricao as grupo_descricao, modelo_cor.cor_aux, modelo_cor.precovenda, modelo_cor.precocusto, modelo_cor.dtrecebeult, modelo_cor.codigo as codigo_modelocor, modelo.codigo as codigo_modelo,cast(0 as int) as total_estoque,cast(0 as int) as dias_acabar from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo   inner join marca on modelo.cod_marca=marca.codigo inner join genero on modelo.cod_genero=genero.codigo inner join categoria on modelo.cod_categoria=categoria.codigo inner join grupo on modelo.cod_grupo=grupo.codigo where dtvenda>=@pinicio and dtvenda<=@pfinal " & ls_filtros & "group by marca.descricao, modelo.descricao, genero.descricao, categoria.descricao, grupo.descricao, modelo_cor.cor_aux, modelo_cor.precovenda, modelo_cor.precocusto, modelo_cor.dtrecebeult, modelo_cor.codigo, modelo.codigo order by " & cmd_sql_range
        cmd.Parameters.Add("pinicio", SqlDbType.Date)
        cmd.Parameters.Add("pfinal", SqlDbType.Date)
        If wn_cod_marca <> 0 Then cmd.Parameters.Add("pcod_marca", SqlDbType.Int)

        cmd.Parameters("pinicio").Value = wd_inicio
        cmd.Parameters("pfinal").Value = wd_final
        If wn_cod_marca <> 0 Then cmd.Parameters("pcod_marca").Value = wn_cod_marca

        Dim cmd_estoque As New SqlCommand
        cmd_estoque.Connection = cn
        ' Here estoque is reached through produto: the query sums the stock of every produto whose
        ' cod_modelocor matches the row's codigo_modelocor at store wn_loja.
        cmd_estoque.CommandText = "select isnull(sum(estoque.qtde),0) as total_estoque from estoque inner join produto on estoque.cod_produto=produto.codigo where produto.cod_modelocor = @pcod_modelocor and cod_loja=@ploja"
        cmd_estoque.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmd_estoque.Parameters.Add("ploja", SqlDbType.Int)
        cmd_estoque.Parameters("ploja").Value = wn_loja

        Dim n_linhas As Integer
        Try
            abrir_cnSQL(cn)
        Catch ex As Exception
            fechar_cn(cn)
            dsCR_melhores_modelos_DetalharCorRede = rmelhor
            Exit Function
        End Try

        Try
            comando = New SqlDataAdapter(cmd)
            comando.Fill(rmelhor)
            For n_linhas = 0 To rmelhor.Rows.Count - 1
                With rmelhor.Rows(n_linhas)
                    ' codigo_modelocor exists only in this function's select list; the two grouped
                    ' functions key their stock lookup on codigo_modelo instead.
                    cmd_estoque.Parameters("pcod_modelocor").Value = .Item("codigo_modelocor")
                    .Item("total_estoque") = cmd_estoque.ExecuteScalar
                End With
            Next
            rmelhor.AcceptChanges()
        Catch ex As Exception
            rmelhor.Columns.Clear()
        Finally
            fechar_cn(cn)
        End Try
        dsCR_melhores_modelos_DetalharCorRede = rmelhor
    End Function

    ''' <summary>
    ''' Uses the same per-model grouping and stock lookup as AgruparCor, but the sales query drops
    ''' the store condition. The ranking therefore covers every store, while total_estoque still
    ''' reflects only wn_loja.
    ''' </summary>
    Public Function dsCR_melhores_modelos_AgruparCorRede(wn_registro As Integer, wn_cod_marca As Integer, wd_inicio As Date, wd_final As Date, wn_loja As Integer, wn_tipoordem As Integer, wl_restricao As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim rmelhor As New DataTable("retorno")

        Dim cmd_sql_range As String
        Dim comando As SqlDataAdapter

        If wn_tipoordem = 1 Then
            cmd_sql_range = "sum(venda_item.qtde) desc" & "," & "sum(venda_item.precoliquido * venda_item.qtde) desc"
        Else
            cmd_sql_range = "sum(venda_item.precoliquido * venda_item.qtde) desc" & "," & "sum(venda_item.qtde) desc"
        End If

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        Dim ls_filtros As String = ""
        If wn_cod_marca <> 0 Then ls_filtros = " and modelo.cod_marca=@pcod_marca "
        If wl_restricao Then
            If ls_filtros = "" Then
                ls_filtros = " and venda_cabec.tiposn=0 "
            Else
                ls_filtros = ls_filtros & " and venda_cabec.tiposn=0 "
            End If
        End If
        ' The text matches AgruparCor's except that the where clause ends at the date range,
        ' before ls_filtros is appended.
        cmd.CommandText = "select top 50 sum(venda_item.qtde) as total_qtde, sum(venda_item.precoliquido * venda_item.qtde) as total_venda, sum(venda_item.precocusto * venda_item.qtde) as total_custo, marca.descricao as marca_descricao, modelo.descricao as modelo_descricao, genero.descricao as genero_descricao, categoria.descricao as categoria_descricao, grupo.descricao as grupo_descricao, ''as cor_aux, max(modelo_cor.precovenda) as precovenda, max(modelo_cor.precocusto) as precocusto, max(modelo_cor.dtrecebeult) as dtrecebeult, modelo.codigo as codigo_modelo,cast(0 as int) as total_estoque,cast(0 as int) as dias_acabar from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo   inner join marca on modelo.cod_marca=marca.codigo inner join genero on modelo.cod_genero=genero.codigo inner join categoria on modelo.cod_categoria=categoria.codigo inner join grupo on modelo.cod_grupo=grupo.codigo where  dtvenda>=@pinicio and dtvenda<=@pfinal " & ls_filtros & "group by marca.descricao, modelo.descricao, genero.descricao, categoria.descricao, grupo.descricao, modelo.codigo order by " & cmd_sql_range
        cmd.Parameters.Add("pinicio", SqlDbType.Date)
        cmd.Parameters.Add("pfinal", SqlDbType.Date)
        If wn_cod_marca <> 0 Then cmd.Parameters.Add("pcod_marca", SqlDbType.Int)

        cmd.Parameters("pinicio").Value = wd_inicio
        cmd.Parameters("pfinal").Value = wd_final
        If wn_cod_marca <> 0 Then cmd.Parameters("pcod_marca").Value = wn_cod_marca
        Dim cmd_estoque As New SqlCommand
        cmd_estoque.Connection = cn
        cmd_estoque.CommandText = "select isnull(sum(estoque.qtde),0) as total_estoque from estoque where estoque.cod_modelo = @pcod_modelo and cod_loja=@ploja"
        cmd_estoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmd_estoque.Parameters.Add("ploja", SqlDbType.Int)
        cmd_estoque.Parameters("ploja").Value = wn_loja

        Dim n_linhas As Integer
        Try
            abrir_cnSQL(cn)
        Catch ex As Exception
            fechar_cn(cn)
            dsCR_melhores_modelos_AgruparCorRede = rmelhor
            Exit Function
        End Try

        Try
            comando = New SqlDataAdapter(cmd)
            comando.Fill(rmelhor)
            For n_linhas = 0 To rmelhor.Rows.Count - 1
                With rmelhor.Rows(n_linhas)
                    cmd_estoque.Parameters("pcod_modelo").Value = .Item("codigo_modelo")
                    .Item("total_estoque") = cmd_estoque.ExecuteScalar
                End With
            Next
            rmelhor.AcceptChanges()
        Catch ex As Exception
            rmelhor.Columns.Clear()
        Finally
            fechar_cn(cn)
        End Try
        dsCR_melhores_modelos_AgruparCorRede = rmelhor
    End Function
    ''' <summary>
    ''' Returns the metas_loja rows for wn_mes, wn_ano and store wn_codloja, with a leading
    ''' vendas_mes column set on the first row to a sales figure. The loja column exibircasaloja
    ''' decides which sum is used. wn_QtdDiasRelatorio decides the period: 30 or more uses the
    ''' calendar month wn_mes/wn_ano, and anything fewer uses the last wn_QtdDiasRelatorio days up
    ''' to today.
    ''' </summary>
    Public Function dsCR_metas_lojaSN(
            wn_registro As Integer,
            wn_mes As Integer,
            wn_ano As Integer,
            wn_codloja As Integer,
            wl_restricao As Boolean,
                    wn_QtdDiasRelatorio As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim rmeta As New DataTable("retorno")
        Dim lr_resultado As Decimal = 0
        Dim comando As SqlDataAdapter
        ' Example: wn_QtdDiasRelatorio = 7 run on the 15th covers the 8th to the 15th inclusive,
        ' because both bounds are compared with >= and <= as Date values. These dates are used
        ' only when the count is under 30.
        Dim ld_inicio As Date = Today.AddDays(-1 * wn_QtdDiasRelatorio)
        Dim ld_fim As Date = Today

        ' The initial "S" is overwritten by the query result before it is tested.
        Dim ls_casaloja As String = "S"
        Dim cmdcasaloja As SqlCommand = New SqlCommand
        cmdcasaloja.Connection = cn
        cmdcasaloja.CommandText = "select exibircasaloja from loja where codigo=@pcodigo"
        cmdcasaloja.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdcasaloja.Parameters("pcodigo").Value = wn_codloja

        Dim cmdmeta As New SqlCommand
        cmdmeta.Connection = cn
        ' cast(0 as decimal) puts vendas_mes first, with a decimal type, so the computed sum can
        ' be stored in it; the * then adds every metas_loja column.
        cmdmeta.CommandText = "select cast(0 as decimal) as vendas_mes,* from metas_loja where mes=@pmes and ano=@pano and cod_loja=@pcodloja"
        cmdmeta.Parameters.Add("pmes", SqlDbType.Int)
        cmdmeta.Parameters.Add("pano", SqlDbType.Int)
        cmdmeta.Parameters.Add("pcodloja", SqlDbType.Int)
        cmdmeta.Parameters("pmes").Value = wn_mes
        cmdmeta.Parameters("pano").Value = wn_ano
        cmdmeta.Parameters("pcodloja").Value = wn_codloja

        ' Sums vlliquido over all sales of the store. The tiposn=0 clause is appended only when
        ' wl_restricao is set.
        Dim cmdsomavenda As New SqlCommand
        cmdsomavenda.Connection = cn
        ' Month mode filters with month() and year() on dtvenda. It therefore ignores ld_inicio
        ' and ld_fim and needs the pmes/pano parameters instead of the date pair.
        If wn_QtdDiasRelatorio >= 30 Then
            If wl_restricao Then
                cmdsomavenda.CommandText = "select isnull(sum(vlliquido),0) as total_venda from venda_cabec where month(dtvenda)=@pmes and year(dtvenda)=@pano and cod_loja=@pcodloja and venda_cabec.tiposn=0"
            Else
                cmdsomavenda.CommandText = "select isnull(sum(vlliquido),0) as total_venda from venda_cabec where month(dtvenda)=@pmes and year(dtvenda)=@pano and cod_loja=@pcodloja"
            End If
            cmdsomavenda.Parameters.Add("pmes", SqlDbType.Int)
            cmdsomavenda.Parameters.Add("pano", SqlDbType.Int)
            cmdsomavenda.Parameters.Add("pcodloja", SqlDbType.Int)
            cmdsomavenda.Parameters("pmes").Value = wn_mes
            cmdsomavenda.Parameters("pano").Value = wn_ano
            cmdsomavenda.Parameters("pcodloja").Value = wn_codloja
        Else
            If wl_restricao Then
                cmdsomavenda.CommandText = "select isnull(sum(vlliquido),0) as total_venda from venda_cabec where dtvenda>=@pinicio and dtvenda<=@pfinal and cod_loja=@pcodloja and venda_cabec.tiposn=0"
            Else
                cmdsomavenda.CommandText = "select isnull(sum(vlliquido),0) as total_venda from venda_cabec where dtvenda>=@pinicio and dtvenda<=@pfinal and cod_loja=@pcodloja"
            End If

            cmdsomavenda.Parameters.Add("pinicio", SqlDbType.Date)
            cmdsomavenda.Parameters.Add("pfinal", SqlDbType.Date)
            cmdsomavenda.Parameters.Add("pcodloja", SqlDbType.Int)
            cmdsomavenda.Parameters("pinicio").Value = ld_inicio
            cmdsomavenda.Parameters("pfinal").Value = ld_fim
            cmdsomavenda.Parameters("pcodloja").Value = wn_codloja
        End If
        ' This alternative figure sums bccomissao instead of vlliquido. It leaves out sales whose
        ' cod_vendedor belongs to a vendedor with cod_tipo=3, and handles the period and
        ' wl_restricao the same way as cmdsomavenda.
        Dim cmd As New SqlCommand
        cmd.Connection = cn
        If wn_QtdDiasRelatorio >= 30 Then
            If wl_restricao Then
                cmd.CommandText = "select isnull(sum(venda_cabec.bccomissao),0) as total_venda from venda_cabec where month(dtvenda)=@pmes and year(dtvenda)=@pano and cod_loja=@pcodloja and cod_vendedor not in (select codigo from vendedor where cod_tipo=3) and venda_cabec.tiposn=0"
            Else
                cmd.CommandText = "select isnull(sum(venda_cabec.bccomissao),0) as total_venda from venda_cabec where month(dtvenda)=@pmes and year(dtvenda)=@pano and cod_loja=@pcodloja and cod_vendedor not in (select codigo from vendedor where cod_tipo=3)"
            End If
            cmd.Parameters.Add("pmes", SqlDbType.Int)
            cmd.Parameters.Add("pano", SqlDbType.Int)
            cmd.Parameters.Add("pcodloja", SqlDbType.Int)
            cmd.Parameters("pmes").Value = wn_mes
            cmd.Parameters("pano").Value = wn_ano
            cmd.Parameters("pcodloja").Value = wn_codloja
        Else

            If wl_restricao Then
                cmd.CommandText = "select isnull(sum(venda_cabec.bccomissao),0) as total_venda from venda_cabec where dtvenda>=@pinicio and dtvenda<=@pfinal and cod_loja=@pcodloja and cod_vendedor not in (select codigo from vendedor where cod_tipo=3) and venda_cabec.tiposn=0"
            Else
                cmd.CommandText = "select isnull(sum(venda_cabec.bccomissao),0) as total_venda from venda_cabec where dtvenda>=@pinicio and dtvenda<=@pfinal and cod_loja=@pcodloja and cod_vendedor not in (select codigo from vendedor where cod_tipo=3)"
            End If

            cmd.Parameters.Add("pinicio", SqlDbType.Date)
            cmd.Parameters.Add("pfinal", SqlDbType.Date)
            cmd.Parameters.Add("pcodloja", SqlDbType.Int)
            cmd.Parameters("pinicio").Value = ld_inicio
            cmd.Parameters("pfinal").Value = ld_fim
            cmd.Parameters("pcodloja").Value = wn_codloja
        End If

        Try
            abrir_cnSQL(cn)
            ' Only one of the two prepared sum commands runs. A store code with no loja row makes
            ' ExecuteScalar return Nothing, which does not equal "S", so the bccomissao sum is
            ' used.
            ls_casaloja = cmdcasaloja.ExecuteScalar
            If ls_casaloja = "S" Then
                ' Both sums are wrapped in isnull(...,0), so lr_resultado gets 0 rather than
                ' DBNull when no sales match.
                lr_resultado = cmdsomavenda.ExecuteScalar
            Else
                lr_resultado = cmd.ExecuteScalar
            End If

            comando = New SqlDataAdapter(cmdmeta)
            comando.Fill(rmeta)
            ' The connection is closed before the table is edited, since the remaining work is in
            ' memory; the Catch closes it again on failure.
            fechar_cn(cn)
            ' If there is no target row for that month, year and store, the table is returned with
            ' its columns but no rows, and the computed sum is dropped. If several rows match,
            ' only the first gets vendas_mes and the others keep 0.
            If rmeta.Rows.Count <> 0 Then
                rmeta.Rows(0).Item("vendas_mes") = lr_resultado
                ' Only this row's change is committed, which leaves it Unchanged like the freshly
                ' filled rows.
                rmeta.Rows(0).AcceptChanges()
            End If
        Catch ex As Exception
            fechar_cn(cn)
            ' Any failure, including a failed open, leaves the caller a table with no columns.
            rmeta.Columns.Clear()
        End Try
        dsCR_metas_lojaSN = rmeta
    End Function
End Module
End Namespace
