' Builds the data behind store goal, commission and seller-ranking reports from the SQL Server
' database that string_conexao selects for the given registro. Each function creates its own
' SqlConnection and parameterized commands; those that run several commands open it through
' Rotinas.abrir_cnSQL and close it with Rotinas.fechar_cn whether or not an error occurs. Three
' functions read loja.exibircasaloja to choose between net sale value and commission base and to
' pick which seller cod_tipo to exclude. Two read loja.periodorelatorioloja to refuse periods that
' start too many months back. Errors are swallowed: the caller gets a table without columns or a
' data set without tables.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Pega as metas da loja de acordo com o mês e ano selecionado
    ''' </summary>
    Public Function dsCR_metas_loja(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codloja As Integer) As DataTable
        ' Returns the metas_loja rows for the store, month and year, with vendas_mes filled from
        ' one of two sales totals chosen by the store's exibircasaloja flag. On failure the
        ' returned table has no columns, so callers should check Columns.Count as well as
        ' Rows.Count.
        Dim cnSQL As New SqlConnection()
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim dta As DataTable = New DataTable("retorno")
        Dim wn_vendas As Decimal = 0
        Dim wda As SqlDataAdapter
        ' Defaults to "S"; it is overwritten by the scalar read once the connection is open.
        Dim wobs As String = "S"


        Dim wcmd_obs As New SqlCommand
        wcmd_obs.Connection = cnSQL
        wcmd_obs.CommandText = "select exibircasaloja from loja where codigo=@pcodigo"
        wcmd_obs.Parameters.Add("pcodigo", SqlDbType.Int)
        wcmd_obs.Parameters("pcodigo").Value = wn_codloja
        Dim wcmd_metas As New SqlCommand
        wcmd_metas.Connection = cnSQL
        ' The literal cast(0 as decimal) creates a vendas_mes column in the filled table so the
        ' computed sales total can be written into it after the fill; the rest of the row comes
        ' unchanged from metas_loja.
        wcmd_metas.CommandText = "select cast(0 as decimal) as vendas_mes,* from metas_loja where mes=@pmes and ano=@pano and cod_loja=@pcodloja"
        wcmd_metas.Parameters.Add("pmes", SqlDbType.Int)
        wcmd_metas.Parameters.Add("pano", SqlDbType.Int)
        wcmd_metas.Parameters.Add("pcodloja", SqlDbType.Int)
        wcmd_metas.Parameters("pmes").Value = wn_mes
        wcmd_metas.Parameters("pano").Value = wn_ano
        wcmd_metas.Parameters("pcodloja").Value = wn_codloja


        Dim cmd_vendas1 As New SqlCommand
        cmd_vendas1.Connection = cnSQL
        ' Used when exibircasaloja is "S": total net value (vlliquido) of every sale of the store
        ' in the calendar month, with isnull turning a month without sales into 0 instead of
        ' DBNull.
        cmd_vendas1.CommandText = "select isnull(sum(vlliquido),0) as total_venda from venda_cabec where month(dtvenda)=@pmes and year(dtvenda)=@pano and cod_loja=@pcodloja"
        cmd_vendas1.Parameters.Add("pmes", SqlDbType.Int)
        cmd_vendas1.Parameters.Add("pano", SqlDbType.Int)
        cmd_vendas1.Parameters.Add("pcodloja", SqlDbType.Int)
        cmd_vendas1.Parameters("pmes").Value = wn_mes
        cmd_vendas1.Parameters("pano").Value = wn_ano
        cmd_vendas1.Parameters("pcodloja").Value = wn_codloja


        Dim cmd_vendas As New SqlCommand
        cmd_vendas.Connection = cnSQL
        ' Used for any other exibircasaloja value: sums bccomissao instead and leaves out sales
        ' whose seller has cod_tipo 3.
        cmd_vendas.CommandText = "select isnull(sum(venda_cabec.bccomissao),0) as total_venda from venda_cabec where month(dtvenda)=@pmes and year(dtvenda)=@pano and cod_loja=@pcodloja and cod_vendedor not in (select codigo from vendedor where cod_tipo=3)"
        cmd_vendas.Parameters.Add("pmes", SqlDbType.Int)
        cmd_vendas.Parameters.Add("pano", SqlDbType.Int)
        cmd_vendas.Parameters.Add("pcodloja", SqlDbType.Int)
        cmd_vendas.Parameters("pmes").Value = wn_mes
        cmd_vendas.Parameters("pano").Value = wn_ano
        cmd_vendas.Parameters("pcodloja").Value = wn_codloja
        Try


            Rotinas.abrir_cnSQL(cnSQL)
            ' Compared as a string, so only the exact value "S" selects the vlliquido total; any
            ' other value selects the bccomissao total.
            wobs = wcmd_obs.ExecuteScalar()
            If wobs = "S" Then
                wn_vendas = cmd_vendas1.ExecuteScalar
            Else
                wn_vendas = cmd_vendas.ExecuteScalar
            End If

            wda = New SqlDataAdapter(wcmd_metas)
            wda.Fill(dta)

            ' The connection can be closed before the table is edited because the remaining steps
            ' work only on the in-memory DataTable.
            Rotinas.fechar_cn(cnSQL)
            If dta.Rows.Count <> 0 Then
                ' Only the first row receives the total; with no goal row for the period the sales
                ' total is dropped and an empty table is returned. AcceptChanges leaves the row
                ' Unchanged so the written value does not look like a pending edit.
                dta.Rows(0)("vendas_mes") = wn_vendas
                dta.Rows(0).AcceptChanges()
            End If

        Catch ex As Exception
            Rotinas.fechar_cn(cnSQL)
            ' Clearing the columns removes the schema too, so an error reaches the caller as an
            ' empty table with no columns rather than as an exception.
            dta.Columns.Clear()

        End Try

        Return dta

    End Function
    ''' <summary>
    ''' Builds a DataSet for the commission and bonus report over wd_inicio to wd_final: consulta
    ''' holds one row per seller with quantities, values and commission base, vendedores lists
    ''' sellers, loja_configcomissao holds the store's commission settings, and periodoliberado
    ''' holds a single Boolean telling whether the period could be reported. When the period is
    ''' refused only periodoliberado is set and the other tables are not filled.
    ''' </summary>
    Public Function dsComissoesPremios(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer) As DataSet
        Dim cnSQL As New SqlConnection()
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        Rotinas.criar_tabela("consulta", ds, True)

        Rotinas.criar_tabela("vendedores", ds, True)
        Rotinas.criar_tabela("loja_configcomissao", ds, True)
        Rotinas.criar_tabela("periodoliberado", ds, True)

        ' periodoliberado starts as True and is switched to False only by the period check below.
        ds.Tables("periodoliberado").Columns.Add("liberado", GetType(Boolean))
        ds.Tables("periodoliberado").Rows.Add()
        ds.Tables("periodoliberado").Rows(0).Item("liberado") = True
        Dim wn_periodo1 As Integer = 0
        Dim wn_periodo2 As Integer = 0
        Dim dta_sem_troca As New DataTable("sem_troca")
        Dim dta_valores_base As New DataTable("valores_base")
        Dim wn_pos_vds_sem_tr As Integer
        Dim wn_pos_vds As Integer
        Dim wda As SqlDataAdapter
        Dim wobs As String = "S"


        Dim wcmd_obs As New SqlCommand
        wcmd_obs.Connection = cnSQL
        wcmd_obs.CommandText = "select exibircasaloja from loja where codigo=@pcodigo"
        wcmd_obs.Parameters.Add("pcodigo", SqlDbType.Int)
        wcmd_obs.Parameters("pcodigo").Value = wn_codloja
        Dim wcmd_periodo_rel As New SqlCommand
        wcmd_periodo_rel.Connection = cnSQL
        wcmd_periodo_rel.CommandText = "select periodorelatorioloja from loja where codigo=@pcodigo"
        wcmd_periodo_rel.Parameters.Add("pcodigo", SqlDbType.Int)
        wcmd_periodo_rel.Parameters("pcodigo").Value = wn_codloja

        Dim cmd_todasvendas As New SqlCommand
        cmd_todasvendas.Connection = cnSQL
        ' Aggregates sale items per seller for the store and date range: total quantity, number of
        ' distinct sales and total item value. The remaining columns are zero placeholders created
        ' by CAST so the per-seller merges below have columns to write into; complemento_salarial,
        ' complemento_comissao and valor_comissao stay 0 in this function. The
        ' venda_cabec.cod_tipo range and the excluded vendedor.cod_tipo are parameters so the same
        ' command can be filled twice.
        cmd_todasvendas.CommandText = "select sum(venda_item.qtde) as qtde_total, count(distinct venda_item.cod_venda) as qtde_vendas, sum(venda_item.qtde * venda_item.precoliquido) as valor_total, venda_cabec.cod_vendedor, CAST(0 AS int) AS qtde_totalsemtroca,CAST(0 AS int) AS qtde_vendassemtroca,CAST(0 AS decimal) AS valor_basecalculo,CAST(0 AS decimal) AS complemento_salarial,CAST(0 AS decimal) AS complemento_comissao,CAST(0 AS decimal) AS valor_comissao from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo where  venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@pcod_loja and venda_cabec.cod_tipo>=@piniciotipo and venda_cabec.cod_tipo<=@pfinaltipo and vendedor.cod_tipo<>@ptipocasa group by venda_cabec.cod_vendedor"
        cmd_todasvendas.Parameters.Add("pinicio", SqlDbType.Date)
        cmd_todasvendas.Parameters.Add("pfinal", SqlDbType.Date)
        cmd_todasvendas.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_todasvendas.Parameters.Add("piniciotipo", SqlDbType.Int)
        cmd_todasvendas.Parameters.Add("pfinaltipo", SqlDbType.Int)
        cmd_todasvendas.Parameters.Add("ptipocasa", SqlDbType.Int)
        cmd_todasvendas.Parameters("pinicio").Value = wd_inicio
        cmd_todasvendas.Parameters("pfinal").Value = wd_final
        cmd_todasvendas.Parameters("pcod_loja").Value = wn_codloja
        ' First fill covers venda_cabec.cod_tipo 0 through 10; ptipocasa is set later, once the
        ' store flag has been read.
        cmd_todasvendas.Parameters("piniciotipo").Value = 0
        cmd_todasvendas.Parameters("pfinaltipo").Value = 10
        Dim cmd_base_calc As New SqlCommand
        cmd_base_calc.Connection = cnSQL
        ' Per-seller sum of bccomissao for the store and period; it does not join vendedor, so it
        ' can return sellers absent from consulta, and those rows are discarded by the merge.
        cmd_base_calc.CommandText = "select sum(bccomissao) as base_calculo,cod_vendedor from venda_cabec where dtvenda>=@pinicio and dtvenda<=@pfinal and cod_loja=@pcod_loja group by cod_vendedor"
        cmd_base_calc.Parameters.Add("pinicio", SqlDbType.Date)
        cmd_base_calc.Parameters.Add("pfinal", SqlDbType.Date)
        cmd_base_calc.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_base_calc.Parameters("pinicio").Value = wd_inicio
        cmd_base_calc.Parameters("pfinal").Value = wd_final
        cmd_base_calc.Parameters("pcod_loja").Value = wn_codloja

        Dim cmd_vendedores As New SqlCommand
        cmd_vendedores.Connection = cnSQL
        ' No filter: every seller of every store is loaded into vendedores.
        cmd_vendedores.CommandText = "select codigo,descricao from vendedor"
        Dim cmd_configloja As New SqlCommand
        cmd_configloja.Connection = cnSQL
        cmd_configloja.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_configloja.Parameters("pcod_loja").Value = wn_codloja

        Try
            Rotinas.abrir_cnSQL(cnSQL)
            wn_periodo2 = wcmd_periodo_rel.ExecuteScalar
            ' DateDiff counts month boundaries from today to the start date, so a past start gives
            ' a negative number. Example: today in June and a start in March gives -3; with
            ' periodorelatorioloja 2, -3 < -2 and the period is refused, while a start in April
            ' (-2) is allowed.
            wn_periodo1 = Microsoft.VisualBasic.DateDiff(DateInterval.Month, Today, wd_inicio)
            If wn_periodo1 < (wn_periodo2 * -1) Then
                ds.Tables("periodoliberado").Rows(0).Item("liberado") = False
            Else
                wobs = wcmd_obs.ExecuteScalar()
                If wobs = "S" Then
                    ' With exibircasaloja "S" the vendedor filter drops only sellers whose
                    ' cod_tipo is 0; otherwise it drops those whose cod_tipo is 3.
                    cmd_todasvendas.Parameters("ptipocasa").Value = 0
                Else
                    cmd_todasvendas.Parameters("ptipocasa").Value = 3
                End If
                wda = New SqlDataAdapter(cmd_todasvendas)
                wda.Fill(ds.Tables("consulta"))
                ' Second fill reuses the command with ptipocasa unchanged but restricts
                ' venda_cabec.cod_tipo to exactly 1; its quantity columns become
                ' qtde_totalsemtroca and qtde_vendassemtroca in consulta.
                cmd_todasvendas.Parameters("piniciotipo").Value = 1
                cmd_todasvendas.Parameters("pfinaltipo").Value = 1
                wda = New SqlDataAdapter(cmd_todasvendas)
                wda.Fill(dta_sem_troca)
                wda = New SqlDataAdapter(cmd_base_calc)
                wda.Fill(dta_valores_base)

                wda = New SqlDataAdapter(cmd_vendedores)
                wda.Fill(ds.Tables("vendedores"))

                cmd_configloja.CommandText = "select * from loja_configcomissao where cod_loja=@pcod_loja"
                wda = New SqlDataAdapter(cmd_configloja)
                wda.Fill(ds.Tables("loja_configcomissao"))
                If ds.Tables("loja_configcomissao").Rows.Count <> 0 Then
                    If wobs = "S" Then
                        ' calc_base is overwritten only in memory from the store flag (1 for "S",
                        ' 2 otherwise); nothing here writes it back to the database, and only the
                        ' first configuration row is touched.
                        ds.Tables("loja_configcomissao").Rows(0).Item("calc_base") = 1
                    Else
                        ds.Tables("loja_configcomissao").Rows(0).Item("calc_base") = 2
                    End If
                End If
                ' Nested loops join dta_sem_troca into consulta by cod_vendedor; each match copies
                ' the two quantities, and a seller with no type-1 sales keeps the 0 placeholders.
                ' The cost grows with the product of the two row counts.
                For wn_pos_vds_sem_tr = 0 To dta_sem_troca.Rows.Count - 1
                    Dim wdr As DataRow = dta_sem_troca.Rows(wn_pos_vds_sem_tr)
                    For wn_pos_vds = 0 To ds.Tables("consulta").Rows.Count - 1
                        ' Both sides are Object, so the = comparison is resolved at run time on
                        ' the boxed seller codes.
                        If wdr("cod_vendedor") = ds.Tables("consulta").Rows(wn_pos_vds)("cod_vendedor") Then
                            ds.Tables("consulta").Rows(wn_pos_vds)("qtde_totalsemtroca") = wdr("qtde_total")
                            ds.Tables("consulta").Rows(wn_pos_vds)("qtde_vendassemtroca") = wdr("qtde_vendas")
                        End If
                    Next
                Next
                ' Same join for the commission base: a seller in consulta without a base row keeps
                ' valor_basecalculo at 0.
                For wn_pos_vds_sem_tr = 0 To dta_valores_base.Rows.Count - 1
                    Dim wdr As DataRow = dta_valores_base.Rows(wn_pos_vds_sem_tr)
                    For wn_pos_vds = 0 To ds.Tables("consulta").Rows.Count - 1
                        If wdr("cod_vendedor") = ds.Tables("consulta").Rows(wn_pos_vds)("cod_vendedor") Then
                            ds.Tables("consulta").Rows(wn_pos_vds)("valor_basecalculo") = wdr("base_calculo")
                        End If
                    Next
                Next
                ' Marks the merged values as Unchanged so the report does not see them as pending
                ' edits.
                ds.Tables("consulta").AcceptChanges()
            End If
            Rotinas.fechar_cn(cnSQL)

        Catch ex As Exception
            Rotinas.fechar_cn(cnSQL)


            ' Removes every table, periodoliberado included, so on error the caller receives a
            ' DataSet with no tables and must check before indexing tables by name.
            ds.Tables.Clear()

        End Try

        Return ds

    End Function
    ''' <summary>
    ''' Ranks the store's sellers by sales total over the period, largest first. When
    ''' periodorelatorioloja refuses the period it returns one marker row with descricao "PERIODO"
    ''' and zeros instead of data; on error it returns a table with no columns.
    ''' </summary>
    Public Function dsCR_vendas_vendedor_maiorvenda(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer) As DataTable
        Dim cnSQL As New SqlConnection()
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim dta_retorno As DataTable = New DataTable("retorno")
        Dim wda As SqlDataAdapter
        Dim wobs As String = "S"


        Dim wcmd_obs As New SqlCommand
        wcmd_obs.Connection = cnSQL
        wcmd_obs.CommandText = "select exibircasaloja from loja where codigo=@pcodigo"
        wcmd_obs.Parameters.Add("pcodigo", SqlDbType.Int)
        wcmd_obs.Parameters("pcodigo").Value = wn_codloja

        Dim wcmd_consulta As New SqlCommand
        wcmd_consulta.Connection = cnSQL


        ' The command text is chosen only after the store flag is read; here just the parameters
        ' are prepared.
        wcmd_consulta.Parameters.Add("pinicio", SqlDbType.Date)

        wcmd_consulta.Parameters.Add("pfinal", SqlDbType.Date)
        wcmd_consulta.Parameters.Add("pcodloja", SqlDbType.Int)
        wcmd_consulta.Parameters.Add("ptipocasa", SqlDbType.Int)

        wcmd_consulta.Parameters("pinicio").Value = wd_inicio
        wcmd_consulta.Parameters("pfinal").Value = wd_final
        wcmd_consulta.Parameters("pcodloja").Value = wn_codloja
        Dim wn_periodo1 As Integer = 0
        Dim wn_periodo2 As Integer = 0
        Dim wcmd_periodo_rel As New SqlCommand
        wcmd_periodo_rel.Connection = cnSQL
        wcmd_periodo_rel.CommandText = "select periodorelatorioloja from loja where codigo=@pcodigo"
        wcmd_periodo_rel.Parameters.Add("pcodigo", SqlDbType.Int)
        wcmd_periodo_rel.Parameters("pcodigo").Value = wn_codloja
        Try

            Rotinas.abrir_cnSQL(cnSQL)
            wn_periodo2 = wcmd_periodo_rel.ExecuteScalar
            wn_periodo1 = Microsoft.VisualBasic.DateDiff(DateInterval.Month, Today, wd_inicio)
            If wn_periodo1 < (wn_periodo2 * -1) Then
                ' The marker table is built by hand with the same column names the query returns,
                ' so callers can read it the same way as real results.
                dta_retorno.Columns.Add("total_venda", GetType(Single))
                dta_retorno.Columns.Add("descricao", GetType(String))
                dta_retorno.Columns.Add("codigo", GetType(Integer))
                dta_retorno.Columns.Add("cod_loja", GetType(Integer))
                dta_retorno.Rows.Add()
                With dta_retorno.Rows(0)
                    .Item("total_venda") = 0
                    .Item("descricao") = "PERIODO"
                    .Item("codigo") = 0
                    .Item("cod_loja") = 0
                End With
            Else

                wobs = wcmd_obs.ExecuteScalar()
                If wobs = "S" Then
                    wcmd_consulta.Parameters("ptipocasa").Value = 0
                    ' Flag "S": ranks by summed vlliquido and excludes sellers with cod_tipo 0;
                    ' grouping by description, code and store gives one row per seller.
                    wcmd_consulta.CommandText = "select sum(venda_cabec.vlliquido) as total_venda,vendedor.descricao,vendedor.codigo,vendedor.cod_loja from venda_cabec inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@pcodloja and vendedor.cod_tipo<>@ptipocasa group by vendedor.descricao, vendedor.codigo, vendedor.cod_loja order by  sum(venda_cabec.vlliquido) desc"
                Else
                    wcmd_consulta.Parameters("ptipocasa").Value = 3
                    ' Any other flag value ranks by summed bccomissao and excludes sellers with
                    ' cod_tipo 3.
                    wcmd_consulta.CommandText = "select sum(venda_cabec.bccomissao) as total_venda,vendedor.descricao,vendedor.codigo, vendedor.cod_loja from venda_cabec inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@pcodloja and vendedor.cod_tipo<>@ptipocasa group by vendedor.descricao, vendedor.codigo, vendedor.cod_loja order by  sum(venda_cabec.bccomissao) desc"
                End If

                wda = New SqlDataAdapter(wcmd_consulta)
                wda.Fill(dta_retorno)
            End If

            Rotinas.fechar_cn(cnSQL)


        Catch ex As Exception
            Rotinas.fechar_cn(cnSQL)
            dta_retorno.Columns.Clear()

        End Try

        Return dta_retorno

    End Function
    ''' <summary>
    ''' Returns the raw metas_loja rows for one store, month and year. The connection is never
    ''' opened explicitly: SqlDataAdapter.Fill opens a closed connection and closes it again itself.
    ''' A failure yields a table with no columns.
    ''' </summary>
    Public Function dsVenda_metas_loja_mes_ano(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As DataTable
        Dim cnSQL As New SqlConnection()
        cnSQL.ConnectionString = string_conexao(wn_registro)


        Dim dta_meta_mes As DataTable = New DataTable("retorno")
        Dim wda As SqlDataAdapter

        Dim cmd_consulta As New SqlCommand
        cmd_consulta.Connection = cnSQL
        cmd_consulta.CommandText = "select * from metas_loja where mes=@pmes and ano=@pano and cod_loja=@pcodloja"
        cmd_consulta.Parameters.Add("pmes", SqlDbType.Int)
        cmd_consulta.Parameters.Add("pano", SqlDbType.Int)
        cmd_consulta.Parameters.Add("pcodloja", SqlDbType.Int)
        cmd_consulta.Parameters("pmes").Value = wn_mes
        cmd_consulta.Parameters("pano").Value = wn_ano
        cmd_consulta.Parameters("pcodloja").Value = wn_codloja
        Try
            wda = New SqlDataAdapter(cmd_consulta)

            wda.Fill(dta_meta_mes)


        Catch ex As Exception

            dta_meta_mes.Columns.Clear()

        End Try

        Return dta_meta_mes
    End Function
    Public Function dsVenda_metas_vendedor_loja_mes_ano(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As DataTable
        Dim cnSQL As New SqlConnection()
        cnSQL.ConnectionString = string_conexao(wn_registro)
        Dim dta_metas_vendedor As New DataTable("retorno")
        Dim wda As SqlDataAdapter

        Dim cmd_consulta As New SqlCommand
        cmd_consulta.Connection = cnSQL
        ' A store code of 0 drops the cod_loja filter and returns the sellers' goals of every
        ' store for that month and year.
        If wn_loja = 0 Then
            cmd_consulta.CommandText = "select * from metas_loja_vendedor where mes=@pmes and ano=@pano"
            cmd_consulta.Parameters.Add("pmes", SqlDbType.Int)
            cmd_consulta.Parameters.Add("pano", SqlDbType.Int)
            cmd_consulta.Parameters("pmes").Value = wn_mes
            cmd_consulta.Parameters("pano").Value = wn_ano
        Else
            cmd_consulta.CommandText = "select * from metas_loja_vendedor where cod_loja=@pcod_loja and mes=@pmes and ano=@pano"
            cmd_consulta.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmd_consulta.Parameters.Add("pmes", SqlDbType.Int)
            cmd_consulta.Parameters.Add("pano", SqlDbType.Int)
            cmd_consulta.Parameters("pcod_loja").Value = wn_loja
            cmd_consulta.Parameters("pmes").Value = wn_mes
            cmd_consulta.Parameters("pano").Value = wn_ano
        End If

        Try
            wda = New SqlDataAdapter(cmd_consulta)

            wda.Fill(dta_metas_vendedor)


        Catch ex As Exception

            ' On error the table loses its columns, the same empty-result convention as the other
            ' functions.
            dta_metas_vendedor.Columns.Clear()

        End Try

        Return dta_metas_vendedor
    End Function
    ''' <summary>
    ''' Lists up to 50 model-color combinations with the highest sales in the store and period, with
    ''' optional brand and tiposn filters, then fills total_estoque for each row with a separate
    ''' stock query.
    ''' </summary>
    Public Function dsCR_melhores_modelos_DetalharCor(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_tipoordem As Integer, ByVal wl_restricao As Boolean) As DataTable
        Dim cnSQL As New SqlConnection()
        cnSQL.ConnectionString = string_conexao(wn_registro)
        Dim dta_consulta As New DataTable("retorno")
        Dim wn_pos_produto As Integer
        Dim wstr_ordem As String
        ' wn_tipoordem 1 ranks by quantity and breaks ties by value; any other value ranks by
        ' value first. Because TOP 50 is applied after ORDER BY, this choice also decides which
        ' rows are returned.
        If wn_tipoordem = 1 Then
            wstr_ordem = "sum(venda_item.qtde) desc,sum(venda_item.precoliquido * venda_item.qtde) desc"
        Else
            wstr_ordem = "sum(venda_item.precoliquido * venda_item.qtde) desc,sum(venda_item.qtde) desc"

        End If
        Dim wda As SqlDataAdapter

        Dim wcmd_consulta As New SqlCommand
        wcmd_consulta.Connection = cnSQL
        Dim wstr_where As String = ""
        ' Only fixed SQL fragments are concatenated into the text; the brand code itself travels
        ' as @pcod_marca, which is added only when this fragment is present.
        If wn_cod_marca <> 0 Then

            wstr_where = " and modelo.cod_marca=@pcod_marca "

        End If
        ' wl_restricao True keeps only sales whose venda_cabec.tiposn is 0.
        If wl_restricao Then

            If wstr_where = "" Then

                wstr_where = " and venda_cabec.tiposn=0 "
            Else
                wstr_where &= " and venda_cabec.tiposn=0 "
            End If

        End If
        ' The inner joins to marca, genero, categoria and grupo drop any sale item whose model
        ' lacks one of those links. total_estoque and dias_acabar are CAST placeholders so the
        ' loop below can write into them.
        wcmd_consulta.CommandText = "select top 50 sum(venda_item.qtde) as total_qtde, sum(venda_item.precoliquido * venda_item.qtde) as total_venda, sum(venda_item.precocusto * venda_item.qtde) as total_custo, marca.descricao as marca_descricao, modelo.descricao as modelo_descricao, genero.descricao as genero_descricao, categoria.descricao as categoria_descricao, grupo.descricao as grupo_descricao, modelo_cor.cor_aux, modelo_cor.precovenda, modelo_cor.precocusto, modelo_cor.dtrecebeult, modelo_cor.codigo as codigo_modelocor, modelo.codigo as codigo_modelo,cast(0 as int) as total_estoque,cast(0 as int) as dias_acabar from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo   inner join marca on modelo.cod_marca=marca.codigo inner join genero on modelo.cod_genero=genero.codigo inner join categoria on modelo.cod_categoria=categoria.codigo inner join grupo on modelo.cod_grupo=grupo.codigo where dtvenda>=@pinicio and dtvenda<=@pfinal and venda_cabec.cod_loja=@ploja " & wstr_where & "group by marca.descricao, modelo.descricao, genero.descricao, categoria.descricao, grupo.descricao, modelo_cor.cor_aux, modelo_cor.precovenda, modelo_cor.precocusto, modelo_cor.dtrecebeult, modelo_cor.codigo, modelo.codigo order by " & wstr_ordem

        wcmd_consulta.Parameters.Add("pinicio", SqlDbType.Date)

        wcmd_consulta.Parameters.Add("pfinal", SqlDbType.Date)
        wcmd_consulta.Parameters.Add("ploja", SqlDbType.Int)
        If wn_cod_marca <> 0 Then
            wcmd_consulta.Parameters.Add("pcod_marca", SqlDbType.Int)
        End If
        wcmd_consulta.Parameters("pinicio").Value = wd_inicio
        wcmd_consulta.Parameters("pfinal").Value = wd_final
        wcmd_consulta.Parameters("ploja").Value = wn_loja
        If wn_cod_marca <> 0 Then
            wcmd_consulta.Parameters("pcod_marca").Value = wn_cod_marca
        End If

        Dim wcmd_consultaestoque As New SqlCommand
        wcmd_consultaestoque.Connection = cnSQL
        ' Sums the stock of every product of one model color in the store; isnull yields 0 when
        ' there is no estoque row. Only pcod_modelocor changes from row to row.
        wcmd_consultaestoque.CommandText = "select isnull(sum(estoque.qtde),0) as total_estoque from estoque inner join produto on estoque.cod_produto=produto.codigo where produto.cod_modelocor = @pcod_modelocor and cod_loja=@ploja"
        wcmd_consultaestoque.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        wcmd_consultaestoque.Parameters.Add("ploja", SqlDbType.Int)

        wcmd_consultaestoque.Parameters("ploja").Value = wn_loja
        Try
            ' Opened in its own block so a connection failure returns the table untouched, still
            ' without columns, before any query runs.
            Rotinas.abrir_cnSQL(cnSQL)

        Catch ex As Exception
            Rotinas.fechar_cn(cnSQL)
            Return dta_consulta
        End Try
        Try


            wda = New SqlDataAdapter(wcmd_consulta)

            wda.Fill(dta_consulta)
            ' One scalar query per result row, so at most 50 round trips, all on the connection
            ' opened above.
            For wn_pos_produto = 0 To dta_consulta.Rows.Count - 1
                With dta_consulta.Rows(wn_pos_produto)
                    wcmd_consultaestoque.Parameters("pcod_modelocor").Value = .Item("codigo_modelocor")
                    .Item("total_estoque") = wcmd_consultaestoque.ExecuteScalar()


                End With

            Next
            ' Marks the written stock values as Unchanged.
            dta_consulta.AcceptChanges()

        Catch ex As Exception
            ' A failure in the fill or in any stock lookup drops the columns, discarding rows
            ' already read.
            dta_consulta.Columns.Clear()

        Finally
            ' Closes the connection whether the fill and lookups succeeded or failed.
            Rotinas.fechar_cn(cnSQL)
        End Try

        Return dta_consulta
    End Function

End Module
End Namespace
