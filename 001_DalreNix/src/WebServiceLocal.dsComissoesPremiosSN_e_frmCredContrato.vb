' Builds sales, commission and ranking report data for one store and date range, and loads or
' updates credit contracts and customers, each function opening its own SqlConnection from
' string_conexao(wn_registro). The two report functions first read the store's
' periodorelatorioloja and compare it with how many months back the start date lies; if the range
' is too old they return a marker instead of querying. dsComissoesPremiosSN_Grupo runs several
' aggregate queries, then merges them into the "consulta" table by matching cod_vendedor. On
' failure each function returns an emptied or message-carrying result rather than throwing.
Imports RestSharp
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports DevExpress.Utils.DirectXPaint
Imports DevExpress.Utils.Svg.CommonSvgImages
Namespace DalreNix
Partial Module WebServiceLocal


    ''' <summary>
    ''' Returns a DataSet with the per-seller "consulta" totals plus "vendedores",
    ''' "loja_configcomissao", "vendagrupo", "vendagrupovendedor" and a one-row "periodoliberado"
    ''' flag. The commands are built first and all run on one open connection inside the Try. Any
    ''' exception clears every table, so callers must check for missing tables, not just empty ones.
    ''' </summary>
    Public Function dsComissoesPremiosSN_Grupo(wn_registro As Integer, wd_inicio As Date, wd_final As Date, wn_codloja As Integer, wl_restricao As Boolean, wn_codgrupo As Integer) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)


        Dim reg As New DataSet
        ' The tables are created by Rotinas.criar_tabela up front so that da.Fill can target them
        ' by name and so that they exist, empty, when the period check jumps past all the queries.
        Rotinas.criar_tabela("consulta", reg, True)
        Rotinas.criar_tabela("vendedores", reg, True)
        Rotinas.criar_tabela("loja_configcomissao", reg, True)
        Rotinas.criar_tabela("vendagrupo", reg, True)
        Rotinas.criar_tabela("vendagrupovendedor", reg, True)
        Rotinas.criar_tabela("periodoliberado", reg, True)
        ' Starts as True; only the period check below sets it to False, so a caller can tell
        ' "range not allowed" apart from "no sales".
        reg.Tables("periodoliberado").Columns.Add("liberado", GetType(Boolean))
        reg.Tables("periodoliberado").Rows.Add()
        reg.Tables("periodoliberado").Rows(0).Item("liberado") = True

        Dim wn_mesescorrido As Integer = 0
        Dim wn_periodo As Integer = 0

        Dim wdt_semtroca As New DataTable("sem_troca")
        Dim wdt_base As New DataTable("valores_base")

        Dim wc_tiposn As String = ""
        ' When wl_restricao is set, this fragment is appended to the vendas, base, grupo,
        ' vendagrupo and vendagrupovendedor queries, keeping only sales with tiposn=0.
        If wl_restricao = True Then
            wc_tiposn = " and venda_cabec.tiposn=0 "
        End If

        Dim wc_grupo As String = ""
        ' Only the main vendas query receives this model-group filter; the other aggregate queries
        ' still cover every group of the store.
        If wn_codgrupo <> 0 Then
            wc_grupo = " and modelo.cod_grupo=@pcod_grupo "

        End If

        Dim wdt_grupo As New DataTable("grupo")


        Dim x As Integer
        Dim c As Integer

        Dim da As SqlClient.SqlDataAdapter
        Dim wc_casaloja As String = "S"

        Dim cmdCasaLoja As New SqlClient.SqlCommand
        cmdCasaLoja.Connection = cn
        cmdCasaLoja.CommandText = "select exibircasaloja from loja where codigo=@pcodigo"
        cmdCasaLoja.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdCasaLoja.Parameters("pcodigo").Value = wn_codloja


        Dim cmdPeriodo As New SqlClient.SqlCommand
        cmdPeriodo.Connection = cn
        cmdPeriodo.CommandText = "select periodorelatorioloja from loja where codigo=@pcodigo"
        cmdPeriodo.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdPeriodo.Parameters("pcodigo").Value = wn_codloja

        Dim cmdvendas As New SqlClient.SqlCommand
        cmdvendas.Connection = cn
        ' One row per seller with quantity, distinct sale count and net value from the items. The
        ' CAST(0 ...) columns are placeholders that give "consulta" its later-filled columns (sem
        ' troca counts, base, pgrupo1..6) with a numeric default of zero for sellers that get no
        ' match below.
        cmdvendas.CommandText = "select sum(venda_item.qtde) as qtde_total, count(distinct venda_item.cod_venda) as qtde_vendas, sum(venda_item.qtde * venda_item.precoliquido) as valor_total, venda_cabec.cod_vendedor, CAST(0 AS int) AS qtde_totalsemtroca,CAST(0 AS int) AS qtde_vendassemtroca,CAST(0 AS decimal) AS valor_basecalculo,CAST(0 AS decimal) AS complemento_salarial,CAST(0 AS decimal) AS complemento_comissao,CAST(0 AS decimal) AS pgrupo1,CAST(0 AS decimal) AS pgrupo2,CAST(0 AS decimal) AS pgrupo3,CAST(0 AS decimal) AS pgrupo4,CAST(0 AS decimal) AS pgrupo5,CAST(0 AS decimal) AS pgrupo6,CAST(0 AS decimal) AS valor_comissao from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo where  venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@pcod_loja and venda_cabec.cod_tipo>=@piniciotipo and venda_cabec.cod_tipo<=@pfinaltipo and vendedor.cod_tipo<>@ptipocasa " & wc_tiposn & wc_grupo & "group by venda_cabec.cod_vendedor"
        cmdvendas.Parameters.Add("pinicio", SqlDbType.Date)
        cmdvendas.Parameters.Add("pfinal", SqlDbType.Date)
        cmdvendas.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdvendas.Parameters.Add("piniciotipo", SqlDbType.Int)
        cmdvendas.Parameters.Add("pfinaltipo", SqlDbType.Int)
        cmdvendas.Parameters.Add("ptipocasa", SqlDbType.Int)
        cmdvendas.Parameters("pinicio").Value = wd_inicio
        cmdvendas.Parameters("pfinal").Value = wd_final
        cmdvendas.Parameters("pcod_loja").Value = wn_codloja
        ' Sale types 0 through 10 are counted for the main totals; the same command is later rerun
        ' with the range narrowed to type 1 only.
        cmdvendas.Parameters("piniciotipo").Value = 0
        cmdvendas.Parameters("pfinaltipo").Value = 10

        ' The parameter must be added only together with wc_grupo, since the SQL references
        ' @pcod_grupo only in that case.
        If wn_codgrupo <> 0 Then
            cmdvendas.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cmdvendas.Parameters("pcod_grupo").Value = wn_codgrupo
        End If


        Dim cmdbasecalculo As New SqlClient.SqlCommand
        cmdbasecalculo.Connection = cn
        ' Sums bccomissao from the sale headers per seller; it has no seller-type filter, so
        ' sellers missing from "consulta" find no row to update and are dropped in the merge.
        cmdbasecalculo.CommandText = "select sum(bccomissao) as base_calculo,cod_vendedor from venda_cabec where dtvenda>=@pinicio and dtvenda<=@pfinal and cod_loja=@pcod_loja " & wc_tiposn & " group by cod_vendedor"
        cmdbasecalculo.Parameters.Add("pinicio", SqlDbType.Date)
        cmdbasecalculo.Parameters.Add("pfinal", SqlDbType.Date)
        cmdbasecalculo.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdbasecalculo.Parameters("pinicio").Value = wd_inicio
        cmdbasecalculo.Parameters("pfinal").Value = wd_final
        cmdbasecalculo.Parameters("pcod_loja").Value = wn_codloja

        Dim cmdvendedor As New SqlClient.SqlCommand
        cmdvendedor.Connection = cn
        cmdvendedor.CommandText = "select codigo,descricao from vendedor"

        Dim cmdconfig As New SqlClient.SqlCommand
        cmdconfig.Connection = cn
        cmdconfig.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdconfig.Parameters("pcod_loja").Value = wn_codloja

        Dim cmdgrupo As New SqlClient.SqlCommand
        cmdgrupo.Connection = cn
        ' Sums the financial entries per seller and payment group (venda_pagto.cod_grupo), keeping
        ' only entries whose cod_movimento is null; ordered by seller, though the merge loop does
        ' not depend on that order.
        cmdgrupo.CommandText = "select sum(valor) as soma_grupo,  venda_cabec.cod_vendedor,venda_pagto.cod_grupo  " & _
                               "  from   venda_financeiro  " & _
                               "inner join venda_cabec on venda_financeiro.cod_origem=venda_cabec.codigo and venda_financeiro.cod_movimento is null  " & _
                               "inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo   " & _
                               "where    venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and   venda_cabec.cod_loja=@pcod_loja " & wc_tiposn & "group by   venda_cabec.cod_vendedor,cod_grupo order by venda_cabec.cod_vendedor"
        cmdgrupo.Parameters.Add("pinicio", SqlDbType.Date)
        cmdgrupo.Parameters.Add("pfinal", SqlDbType.Date)
        cmdgrupo.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdgrupo.Parameters("pinicio").Value = wd_inicio
        cmdgrupo.Parameters("pfinal").Value = wd_final
        cmdgrupo.Parameters("pcod_loja").Value = wn_codloja


        Dim cmdvendagrupo As New SqlClient.SqlCommand
        cmdvendagrupo.Connection = cn
        ' Net item value per product group for the whole store, with a zero pgrupo column included
        ' in the result set.
        cmdvendagrupo.CommandText = "select sum(venda_item.qtde * venda_item.precoliquido) as valor_total, grupo.descricao,  " & _
                                    " CAST(0 AS decimal) AS pgrupo " & _
                               " from venda_item  " & _
                               " inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo  " & _
                               " inner join produto on venda_item.cod_produto=produto.codigo  " & _
                               " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo  " & _
                               " inner join modelo on modelo_cor.cod_modelo=modelo.codigo  " & _
                               " inner join grupo on modelo.cod_grupo=grupo.codigo  " & _
                               " where    venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and   venda_cabec.cod_loja=@pcod_loja " & wc_tiposn & "group by grupo.descricao"
        cmdvendagrupo.Parameters.Add("pinicio", SqlDbType.Date)
        cmdvendagrupo.Parameters.Add("pfinal", SqlDbType.Date)
        cmdvendagrupo.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdvendagrupo.Parameters("pinicio").Value = wd_inicio
        cmdvendagrupo.Parameters("pfinal").Value = wd_final
        cmdvendagrupo.Parameters("pcod_loja").Value = wn_codloja

        Dim cmdvendagrupovendedor As New SqlClient.SqlCommand
        cmdvendagrupovendedor.Connection = cn
        ' Same per-group totals as above, split further by seller name; grouping is on the
        ' descriptions, so two sellers or groups sharing a description would be summed together.
        cmdvendagrupovendedor.CommandText = "select sum(venda_item.qtde * venda_item.precoliquido) as valor_total, grupo.descricao,vendedor.descricao as descricao_vendedor," & _
                                    " CAST(0 AS decimal) AS pgrupo " & _
                               " from venda_item  " & _
                               " inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" & _
                               " inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo" & _
                               " inner join produto on venda_item.cod_produto=produto.codigo  " & _
                               " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo  " & _
                               " inner join modelo on modelo_cor.cod_modelo=modelo.codigo  " & _
                               " inner join grupo on modelo.cod_grupo=grupo.codigo  " & _
                               " where    venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and   venda_cabec.cod_loja=@pcod_loja " & wc_tiposn & "group by grupo.descricao,vendedor.descricao"
        cmdvendagrupovendedor.Parameters.Add("pinicio", SqlDbType.Date)
        cmdvendagrupovendedor.Parameters.Add("pfinal", SqlDbType.Date)
        cmdvendagrupovendedor.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdvendagrupovendedor.Parameters("pinicio").Value = wd_inicio
        cmdvendagrupovendedor.Parameters("pfinal").Value = wd_final
        cmdvendagrupovendedor.Parameters("pcod_loja").Value = wn_codloja

        Try
            Rotinas.abrir_cnSQL(cn)
            ' The period allowed for reports is read before anything else; the connection must
            ' already be open here because ExecuteScalar does not open it.
            wn_periodo = cmdPeriodo.ExecuteScalar

            ' DateDiff counts from today to the start date, so a start three months back gives -3;
            ' with periodorelatorioloja = 2, -3 < -2 and the report is blocked, while a start in
            ' the current month gives 0 and always passes for a non-negative period.
            wn_mesescorrido = DateDiff(DateInterval.Month, DateAndTime.Today, CDate(wd_inicio))
            If wn_mesescorrido < (wn_periodo * -1) Then
                reg.Tables("periodoliberado").Rows(0).Item("liberado") = False
                ' Jumps straight to closing the connection, leaving all data tables empty and only
                ' the flag set to False.
                GoTo L1
            End If


            ' The store's exibircasaloja value decides which seller type is excluded: "S" excludes
            ' vendedor.cod_tipo 0, anything else excludes cod_tipo 3.
            wc_casaloja = cmdCasaLoja.ExecuteScalar
            If wc_casaloja = "S" Then
                cmdvendas.Parameters("ptipocasa").Value = 0
            Else
                cmdvendas.Parameters("ptipocasa").Value = 3
            End If

            da = New SqlClient.SqlDataAdapter(cmdvendas)
            da.Fill(reg.Tables("consulta"))


            'sem troca
            cmdvendas.Parameters("piniciotipo").Value = 1
            ' The same command is reused, so ptipocasa and the optional group filter still apply;
            ' only sales of type 1 are summed, into the separate wdt_semtroca table.
            cmdvendas.Parameters("pfinaltipo").Value = 1
            da = New SqlClient.SqlDataAdapter(cmdvendas)
            da.Fill(wdt_semtroca)

            da = New SqlClient.SqlDataAdapter(cmdbasecalculo)
            da.Fill(wdt_base)

            da = New SqlClient.SqlDataAdapter(cmdvendedor)
            da.Fill(reg.Tables("vendedores"))
            ' Every commission-config row of the store is loaded, but only the first row is
            ' adjusted below.
            cmdconfig.CommandText = "select * from loja_configcomissao where cod_loja=@pcod_loja"
            da = New SqlClient.SqlDataAdapter(cmdconfig)
            da.Fill(reg.Tables("loja_configcomissao"))

            da = New SqlClient.SqlDataAdapter(cmdgrupo)
            da.Fill(wdt_grupo)


            da = New SqlClient.SqlDataAdapter(cmdvendagrupo)
            da.Fill(reg.Tables("vendagrupo"))

            da = New SqlClient.SqlDataAdapter(cmdvendagrupovendedor)
            da.Fill(reg.Tables("vendagrupovendedor"))


            'conserta a config
            If reg.Tables("loja_configcomissao").Rows.Count <> 0 Then
                ' calc_base is overwritten in memory only, 1 when exibircasaloja is "S" and 2
                ' otherwise; nothing is written back to loja_configcomissao.
                If wc_casaloja = "S" Then
                    reg.Tables("loja_configcomissao").Rows(0).Item("calc_base") = 1
                Else
                    reg.Tables("loja_configcomissao").Rows(0).Item("calc_base") = 2
                End If
            End If


            'trata sem troca
            Dim wr_linha_semtroca As DataRow
            ' Copies each seller's type-1 quantity and sale count onto the matching "consulta"
            ' row; sellers with no type-1 sales keep the zero placeholders.
            For x = 0 To wdt_semtroca.Rows.Count - 1
                wr_linha_semtroca = wdt_semtroca.Rows(x)

                For c = 0 To reg.Tables("consulta").Rows.Count - 1
                    ' The two Items are compared as Object values through late binding, and a null
                    ' cod_vendedor on either side would make this comparison fail and fall into
                    ' the Catch.
                    If wr_linha_semtroca.Item("cod_vendedor") = reg.Tables("consulta").Rows(c).Item("cod_vendedor") Then
                        reg.Tables("consulta").Rows(c).Item("qtde_totalsemtroca") = wr_linha_semtroca.Item("qtde_total")
                        reg.Tables("consulta").Rows(c).Item("qtde_vendassemtroca") = wr_linha_semtroca.Item("qtde_vendas")

                    End If
                Next
                wr_linha_semtroca = Nothing

            Next


            'trata base de calculo
            Dim wr_linha_base As DataRow
            ' Copies each seller's summed bccomissao into valor_basecalculo by the same nested
            ' matching by seller code.
            For x = 0 To wdt_base.Rows.Count - 1
                wr_linha_base = wdt_base.Rows(x)

                For c = 0 To reg.Tables("consulta").Rows.Count - 1
                    If wr_linha_base.Item("cod_vendedor") = reg.Tables("consulta").Rows(c).Item("cod_vendedor") Then
                        reg.Tables("consulta").Rows(c).Item("valor_basecalculo") = wr_linha_base.Item("base_calculo")


                    End If
                Next
                wr_linha_base = Nothing

            Next

            ' The percentage is held as Single and rounded to two places before being stored into
            ' the decimal pgrupo columns.
            Dim wn_gruponovalor As Single = 0
            'grupo
            Dim wr_grupo As DataRow
            For x = 0 To wdt_grupo.Rows.Count - 1
                wr_grupo = wdt_grupo.Rows(x)

                For c = 0 To reg.Tables("consulta").Rows.Count - 1
                    If wr_grupo.Item("cod_vendedor") = reg.Tables("consulta").Rows(c).Item("cod_vendedor") Then
                        wn_gruponovalor = 0
                        ' Share of the seller's item total paid through this payment group:
                        ' soma_grupo 250 against valor_total 1000 gives 250*100/1000 = 25.00; a
                        ' zero total leaves the share at 0 instead of dividing by zero.
                        If reg.Tables("consulta").Rows(c).Item("valor_total") <> 0 Then
                            wn_gruponovalor = (wr_grupo.Item("soma_grupo") * 100) / reg.Tables("consulta").Rows(c).Item("valor_total")
                            wn_gruponovalor = Math.Round(wn_gruponovalor, 2)
                        End If

                        ' Only payment groups 1 to 6 have a column; rows for any other cod_grupo
                        ' are computed but not stored.
                        Select Case wr_grupo.Item("cod_grupo")
                            Case Is = 1
                                reg.Tables("consulta").Rows(c).Item("pgrupo1") = wn_gruponovalor
                            Case Is = 2
                                reg.Tables("consulta").Rows(c).Item("pgrupo2") = wn_gruponovalor
                            Case Is = 3
                                reg.Tables("consulta").Rows(c).Item("pgrupo3") = wn_gruponovalor
                            Case Is = 4
                                reg.Tables("consulta").Rows(c).Item("pgrupo4") = wn_gruponovalor
                            Case Is = 5
                                reg.Tables("consulta").Rows(c).Item("pgrupo5") = wn_gruponovalor
                            Case Is = 6
                                reg.Tables("consulta").Rows(c).Item("pgrupo6") = wn_gruponovalor
                        End Select

                    End If
                Next
                wr_grupo = Nothing

            Next

            ' Marks every merged value as unchanged, so the rows reach the caller in the Unchanged
            ' state.
            reg.Tables("consulta").AcceptChanges()
L1:
            Rotinas.fechar_cn(cn)
        Catch ex As Exception
            ' The connection is closed and all tables are removed, so the caller receives a
            ' DataSet with no tables at all, not even "periodoliberado".
            Rotinas.fechar_cn(cn)
            reg.Tables.Clear()
        End Try


        Return reg
    End Function


    ''' <summary>
    ''' Returns one row per seller with the summed sale value, ordered from highest to lowest, or a
    ''' single "PERIODO" marker row when the start date lies beyond the store's allowed period.
    ''' </summary>
    Public Function dsCR_vendas_vendedor_maiorvendaSN(wn_registro As Integer, wd_inicio As Date, wd_final As Date, wn_codloja As Integer, wl_restricao As Boolean) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)


        Dim reg As New DataTable("retorno")

        Dim da As SqlClient.SqlDataAdapter

        Dim wc_casaloja As String = "S"

        Dim cmdCasaLoja As New SqlClient.SqlCommand
        cmdCasaLoja.Connection = cn
        cmdCasaLoja.CommandText = "select exibircasaloja from loja where codigo=@pcodigo"
        cmdCasaLoja.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdCasaLoja.Parameters("pcodigo").Value = wn_codloja

        Dim cmd As New SqlClient.SqlCommand
        'trocado para liquido
        cmd.Connection = cn
        cmd.Parameters.Add("pinicio", SqlDbType.Date)
        cmd.Parameters.Add("pfinal", SqlDbType.Date)
        cmd.Parameters.Add("pcodloja", SqlDbType.Int)
        cmd.Parameters.Add("ptipocasa", SqlDbType.Int)
        cmd.Parameters("pinicio").Value = wd_inicio
        cmd.Parameters("pfinal").Value = wd_final
        cmd.Parameters("pcodloja").Value = wn_codloja

        Dim wn_mesescorrido As Integer = 0
        Dim wn_periodo As Integer = 0

        Dim cmdPeriodo As New SqlClient.SqlCommand
        cmdPeriodo.Connection = cn
        cmdPeriodo.CommandText = "select periodorelatorioloja from loja where codigo=@pcodigo"
        cmdPeriodo.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdPeriodo.Parameters("pcodigo").Value = wn_codloja


        Dim wc_tiposn As String = ""
        If wl_restricao = True Then
            wc_tiposn = " and venda_cabec.tiposn=0 "
        End If


        Try
            Rotinas.abrir_cnSQL(cn)
            wn_periodo = cmdPeriodo.ExecuteScalar

            ' Same month check as the commission report: the start date's month distance from
            ' today, negative for past months, is compared with the negated periodorelatorioloja.
            wn_mesescorrido = DateDiff(DateInterval.Month, DateAndTime.Today, CDate(wd_inicio))
            If wn_mesescorrido < (wn_periodo * -1) Then
                ' The marker row has total_venda 0, descricao "PERIODO" and codigo 0, with columns
                ' built by hand because no query runs in this branch.
                reg.Columns.Add("total_venda", GetType(Single))
                reg.Columns.Add("descricao", GetType(String))
                reg.Columns.Add("codigo", GetType(Integer))
                reg.Columns.Add("cod_loja", GetType(Integer))
                reg.Rows.Add()
                Dim wr_linha As DataRow = reg.Rows(0)
                wr_linha.Item("total_venda") = 0
                wr_linha.Item("descricao") = "PERIODO"
                wr_linha.Item("codigo") = 0
                wr_linha.Item("cod_loja") = 0
                wr_linha = Nothing

            Else



                wc_casaloja = cmdCasaLoja.ExecuteScalar
                ' When exibircasaloja is "S" the ranking sums vlliquido and excludes seller type
                ' 0; otherwise it sums bccomissao and excludes seller type 3.
                If wc_casaloja = "S" Then
                    cmd.Parameters("ptipocasa").Value = 0
                    cmd.CommandText = "select sum(venda_cabec.vlliquido) as total_venda,vendedor.descricao,vendedor.codigo,vendedor.cod_loja from venda_cabec inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@pcodloja and vendedor.cod_tipo<>@ptipocasa " & wc_tiposn & "group by vendedor.descricao, vendedor.codigo, vendedor.cod_loja order by  sum(venda_cabec.vlliquido) desc"
                Else
                    cmd.Parameters("ptipocasa").Value = 3
                    cmd.CommandText = "select sum(venda_cabec.bccomissao) as total_venda,vendedor.descricao,vendedor.codigo, vendedor.cod_loja from venda_cabec inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and venda_cabec.cod_loja=@pcodloja and vendedor.cod_tipo<>@ptipocasa " & wc_tiposn & "group by vendedor.descricao, vendedor.codigo, vendedor.cod_loja order by  sum(venda_cabec.bccomissao) desc"
                End If

                da = New SqlClient.SqlDataAdapter(cmd)
                da.Fill(reg)

            End If

            Rotinas.fechar_cn(cn)
        Catch ex As Exception
            ' The columns are cleared so the caller can detect failure by a table without columns.
            Rotinas.fechar_cn(cn)
            reg.Columns.Clear()
        End Try


        Return reg
    End Function

    ''' <summary>
    ''' Loads every contract with the given number, newest emission first, plus the customer of the
    ''' first of those rows; Fill opens and closes the connection itself because it is passed
    ''' closed.
    ''' </summary>
    Public Function frmCredCarregaContratoCrediario(wn_registro As Integer, wc_ncontrato As String) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim reg As New DataSet

        Rotinas.criar_tabela("cred_contrato", reg, True)
        Rotinas.criar_tabela("clientes", reg, True)
        Dim da As SqlClient.SqlDataAdapter


        Dim cmdContrato As New SqlClient.SqlCommand
        cmdContrato.Connection = cn
        cmdContrato.CommandText = "select * from cred_contrato where ncontrato=@pncontrato order by dtemissao desc"
        cmdContrato.Parameters.Add("pncontrato", SqlDbType.VarChar)
        cmdContrato.Parameters("pncontrato").Value = wc_ncontrato


        Dim cmdCliente As New SqlClient.SqlCommand
        cmdCliente.Connection = cn
        cmdCliente.CommandText = "select nome,codpessoa,cpf,cnpj from clientes where codigo=@pcodigo"
        cmdCliente.Parameters.Add("pcodigo", SqlDbType.Int)


        Try

            da = New SqlClient.SqlDataAdapter(cmdContrato)
            da.Fill(reg.Tables("cred_contrato"))

            If reg.Tables("cred_contrato").Rows.Count <> 0 Then
                ' Only the codcli of the newest contract is used, so older rows with the same
                ' number but another customer bring no customer row.
                cmdCliente.Parameters("pcodigo").Value = reg.Tables("cred_contrato").Rows(0).Item("codcli")
                da = New SqlClient.SqlDataAdapter(cmdCliente)
                da.Fill(reg.Tables("clientes"))

            End If

        Catch ex As Exception
            ' All tables are removed on failure, leaving an empty DataSet.
            reg.Tables.Clear()
        End Try


        Return reg
    End Function


    ''' <summary>
    ''' Returns the contracts with codstatus 1 and tipoacordo 0 of every customer whose cpf matches,
    ''' joined with the plan description and ordered by contract number.
    ''' </summary>
    Public Function frmCredCarregaContratoCPF(wn_registro As Integer, wc_cpf As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim reg As New DataSet

        Rotinas.criar_tabela("defeito", reg, True)

        Dim da As SqlClient.SqlDataAdapter


        Dim cmdContrato As New SqlClient.SqlCommand
        cmdContrato.Connection = cn
        ' The subquery matches all customers holding that cpf, so duplicate customer records with
        ' the same cpf all contribute contracts.
        cmdContrato.CommandText = "select cred_contrato.*,cred_planos.descricao as plano_descricao from cred_contrato inner join cred_planos on cred_contrato.codplano=cred_planos.codigo where cred_contrato.codstatus=1 and tipoacordo=0 and codcli in (select codigo from clientes where cpf=@pcpf) order by ncontrato"
        cmdContrato.Parameters.Add("pcpf", SqlDbType.VarChar)
        cmdContrato.Parameters("pcpf").Value = wc_cpf

        Try
            da = New SqlClient.SqlDataAdapter(cmdContrato)
            da.Fill(reg.Tables("defeito"))
        Catch ex As Exception
            ' On failure the table keeps its name but loses its columns; it is still returned, and
            ' it stays part of the local DataSet.
            reg.Tables("defeito").Columns.Clear()
        End Try

        Return reg.Tables("defeito")
    End Function

    ''' <summary>
    ''' Sets codstatus of one contract inside a transaction and reports the result as a one-row
    ''' table with mensagem and vf.
    ''' </summary>
    Public Function frmCredStatusContrato(wn_registro As Integer, wn_codigo As Integer, wn_status As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim reg As New DataTable("retorno")
        ' The row starts as failure with an empty message, and each path below overwrites both
        ' fields before returning.
        reg.Columns.Add("mensagem", GetType(String))
        reg.Columns.Add("vf", GetType(Boolean))
        reg.Rows.Add()
        reg.Rows(0).Item("mensagem") = ""
        reg.Rows(0).Item("vf") = False


        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update cred_contrato set codstatus=@pcodstatus where codigo=@pcodigo"
        cmd.Parameters.Add("pcodstatus", SqlDbType.Int)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters("pcodstatus").Value = wn_status
        cmd.Parameters("pcodigo").Value = wn_codigo

        Dim transacao As SqlClient.SqlTransaction


        ' Opening and starting the transaction are kept in their own Try so that a connection
        ' failure returns early with a fixed message before any update is attempted.
        Try
            Rotinas.abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmd.Transaction = transacao


        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            reg.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            reg.Rows(0).Item("vf") = False

            Return reg
        End Try
        Try
            ' vf becomes True even when no contract has that codigo, since the affected row count
            ' is not checked.
            cmd.ExecuteNonQuery()
            transacao.Commit()
            Rotinas.fechar_cn(cn)
            reg.Rows(0).Item("mensagem") = ""
            reg.Rows(0).Item("vf") = True

        Catch ex As Exception
            ' If the rollback itself throws, the original error message is replaced by a generic
            ' communication message.
            Try
                transacao.Rollback()
                Rotinas.fechar_cn(cn)
                reg.Rows(0).Item("mensagem") = ex.Message
                reg.Rows(0).Item("vf") = False
            Catch errr As Exception
                Rotinas.fechar_cn(cn)
                reg.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique " & _
                                    "sua conexão e tente novamente."
                reg.Rows(0).Item("vf") = False
            End Try

        End Try

        Return reg
    End Function

    ''' <summary>
    ''' Searches customers by a filter type and returns the rows as one table; any failure yields a
    ''' table with no columns.
    ''' </summary>
    Public Function frmClientesCadastro_Filtrar(wn_registro As Integer, wn_tipofiltro As Integer, wc_stringfiltro As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim reg As New DataTable("retorno")

        Dim da As SqlClient.SqlDataAdapter

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn

        ' Types 1 to 3 return at most 200 rows ordered by name, type 4 the 20 highest codes, and
        ' type 5 the customers of a contract number; any other value leaves CommandText empty, so
        ' Fill throws and the empty-table path is taken.
        Select Case wn_tipofiltro
            Case Is = 1
                'pesquisa por cpf
                cmd.CommandText = "select top 200 * from clientes where cpf=@pvarstring order by nome"
            Case Is = 2
                'pesquisa por cnpj
                cmd.CommandText = "select top 200 * from clientes where cnpj=@pvarstring order by nome"
            Case Is = 3
                'pesquisa por nome
                cmd.CommandText = "select top 200 * from clientes where nome LIKE '%' + @pvarstring + '%' order by nome"

            Case Is = 4
                'ultimos cadastrados
                cmd.CommandText = "select top 20 * from clientes order by codigo desc"

            Case Is = 5
                'carrega cliente de contrato
                cmd.CommandText = "select * from clientes where codigo in (select codcli from cred_contrato where ncontrato=@pvarstring)"

        End Select

        ' The parameter is added for every filter type, including type 4 whose query does not
        ' reference it.
        cmd.Parameters.Add("pvarstring", SqlDbType.VarChar)
        cmd.Parameters("pvarstring").Value = wc_stringfiltro

        Try

            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(reg)

        Catch ex As Exception
            reg.Columns.Clear()
        End Try

        Return reg
    End Function

End Module
End Namespace
