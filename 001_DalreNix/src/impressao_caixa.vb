' Builds three DevExpress reports from SQL Server data read over the shared connection
' VariaveisPublicas.cnLoja: a cash-register closing report for one register code, the same report
' summed over every register of one station opened on one date, and a receipt for a single
' operation. Each builder follows the same path. Lookup rows (parameters, store, user, status) go
' into a plain DataSet, and the report's summary tables go into a new dsImpressao. A header row
' and cash rows are then composed in code, the dataset is bound to the report, and sections are
' shown or hidden from flags in the parametros row. Finally the report is previewed or printed.
' The wl_todasvendas flag chooses between query texts that differ only by an extra
' venda_cabec.tiposn=0 condition.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

Namespace DalreNix
''' <summary>
''' Module members are shared, so callers use these functions without creating an instance;
''' retorna_vf is the only helper, and it is reused by both closing-report builders.
''' </summary>
Module impressao_caixa

    ''' <summary>
    ''' Closing report for one register identified by wn_codigocaixa. wl_preview chooses between an
    ''' on-screen preview and direct printing. When wl_todasvendas is True, every query drops its
    ''' tiposn=0 condition, so the totals also take in rows that the default mode leaves out.
    ''' </summary>
    Public Function impressao_relatorio_caixa(ByVal wn_codigocaixa As Integer, ByVal wl_preview As Boolean, ByVal wl_todasvendas As Boolean) As Boolean
        ' Summary queries fill this dataset by table name (caixa_venda, caixa_grupos and so on),
        ' and the report is bound to it. Those names must match its tables exactly: Tables(name)
        ' returns Nothing for an unknown name, and Fill then fails.
        Dim wds_impressao As New dsImpressao
        Dim wda As SqlDataAdapter
        Dim i As Integer
        ' Scratch dataset for lookup rows that feed the header and the cash section but are never
        ' bound to the report directly.
        Dim wds As New DataSet

        ' The Fill calls further down look up these same names in wds. Renaming one here without
        ' renaming its Fill target leaves Fill with no table.
        Call criar_tabela("parametros", wds, True)
        Call criar_tabela("venda_caixa", wds, True)
        Call criar_tabela("loja", wds, True)
        Call criar_tabela("usuario", wds, True)
        Call criar_tabela("venda_caixastatus", wds, True)
        Call criar_tabela("dinheiro", wds, True)
        Call criar_tabela("outras_dinheiro", wds, True)

        Dim wcm_parametro As New SqlCommand
        ' Every command shares cnLoja. SqlDataAdapter.Fill opens a closed connection and closes it
        ' again afterwards, so this function needs no Open/Close of its own.
        wcm_parametro.Connection = VariaveisPublicas.cnLoja
        wcm_parametro.CommandText = "select * from parametros"

        Dim wcm_caixa As New SqlCommand
        wcm_caixa.Connection = VariaveisPublicas.cnLoja
        ' Looked up by primary code, so at most one row is expected. The user and status lookups
        ' below, and most header fields, read Rows(0) of this result.
        wcm_caixa.CommandText = "select * from venda_caixa where codigo=@pcodigo"
        wcm_caixa.Parameters.Add("pcodigo", SqlDbType.Int)
        wcm_caixa.Parameters("pcodigo").Value = wn_codigocaixa

        Dim wcm_loja As New SqlCommand
        wcm_loja.Connection = VariaveisPublicas.cnLoja
        ' There is no WHERE clause, and the header takes whichever row comes first from this
        ' query.
        wcm_loja.CommandText = "select siglaloja from loja"

        Dim wcm_usuario As New SqlCommand
        wcm_usuario.Connection = VariaveisPublicas.cnLoja
        ' The parameter value is left unset here. It is assigned only after venda_caixa has been
        ' filled, because the user code comes from that row.
        wcm_usuario.CommandText = "select descricao from usuario where codigo=@pcodigo"
        wcm_usuario.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wcm_caixastatus As New SqlCommand
        wcm_caixastatus.Connection = VariaveisPublicas.cnLoja
        ' The value is assigned later from venda_caixa.cod_status, for the same reason as the user
        ' lookup.
        wcm_caixastatus.CommandText = "select descricao from venda_caixastatus where codigo=@pcodigo"
        wcm_caixastatus.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wcm_caixa_vendas As New SqlCommand
        wcm_caixa_vendas.Connection = VariaveisPublicas.cnLoja

        ' Each summary query below exists in two near-identical texts chosen by this flag. When a
        ' filter or column is changed, both branches must be changed, or the two modes will
        ' disagree.
        If wl_todasvendas = True Then
            ' One row per venda_tipo with cod_vendatipo up to 3 and cod_status 2. valor sums
            ' vlliquido, and qtd counts venda_cabec rows. For example, three such sales of one
            ' type at 10, 20 and 30 give valor 60 and qtd 3. Grouping also by venda_tipo.codigo
            ' keeps two types that share a description as separate rows, ordered by code.
            wcm_caixa_vendas.CommandText = "select sum(vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                            "venda_tipo.descricao from venda_cabec inner join venda_tipo " +
                                            "on venda_cabec.cod_vendatipo=venda_tipo.codigo where " +
                                            "venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                            "venda_cabec.cod_vendatipo<=3 and venda_cabec.cod_status=2 group by " +
                                            "venda_tipo.descricao,venda_tipo.codigo order by venda_tipo.codigo"
        Else
            wcm_caixa_vendas.CommandText = "select sum(vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                            "venda_tipo.descricao from venda_cabec inner join venda_tipo " +
                                            "on venda_cabec.cod_vendatipo=venda_tipo.codigo where " +
                                            "venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                            "venda_cabec.cod_vendatipo<=3 and " +
                                            "venda_cabec.cod_status=2 and venda_cabec.tiposn=0 group by " +
                                            "venda_tipo.descricao,venda_tipo.codigo order by venda_tipo.codigo"
        End If
        ' Every summary command binds the same register code under the name pcod_caixaloja, which
        ' matches @pcod_caixaloja in its text.
        wcm_caixa_vendas.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        wcm_caixa_vendas.Parameters("pcod_caixaloja").Value = wn_codigocaixa

        Dim wcm_caixa_outrasoperacoes As New SqlCommand
        wcm_caixa_outrasoperacoes.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Takes the venda_cabec rows with cod_vendatipo above 3, which are exactly the
            ' non-null codes that the sales query leaves out. It groups them by venda_movimento
            ' instead of venda_tipo and orders them first by the movement's cod_tipo, then by its
            ' code.
            wcm_caixa_outrasoperacoes.CommandText = "select sum(vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                        "venda_movimento.descricao from venda_cabec inner join venda_movimento " +
                                        "on venda_cabec.cod_vendamovimento=venda_movimento.codigo where " +
                                        "venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                        "venda_cabec.cod_vendatipo>3  and " +
                                        "venda_cabec.cod_status=2 group by " +
                                        "venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by " +
                                        "venda_movimento.cod_tipo,venda_movimento.codigo"
        Else
            wcm_caixa_outrasoperacoes.CommandText = "select sum(vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                        "venda_movimento.descricao from venda_cabec inner join venda_movimento " +
                                        "on venda_cabec.cod_vendamovimento=venda_movimento.codigo where " +
                                        "venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                        "venda_cabec.cod_vendatipo>3  and " +
                                        "venda_cabec.cod_status=2 and venda_cabec.tiposn=0 group by " +
                                        "venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by " +
                                        "venda_movimento.cod_tipo,venda_movimento.codigo"
        End If
        wcm_caixa_outrasoperacoes.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        wcm_caixa_outrasoperacoes.Parameters("pcod_caixaloja").Value = wn_codigocaixa

        Dim wcm_caixa_grupos As New SqlCommand
        wcm_caixa_grupos.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Totals come from venda_financeiro, one row per payment entry, not from vlliquido. A
            ' sale paid with two entries in the same payment group adds both values and counts 2.
            ' For example, entries of 60 and 40 give valor 100 and qtd 2. There is no
            ' cod_vendatipo filter here, so operations of every type are included.
            wcm_caixa_grupos.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) " +
                                            "as qtd,venda_pagtogrupo.descricao from ((venda_cabec inner join venda_financeiro " +
                                            "on venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto on " +
                                            "venda_financeiro.cod_vendapagto=venda_pagto.codigo) inner join " +
                                            "venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo where " +
                                            "venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                            "venda_cabec.cod_status=2 group by " +
                                            "venda_pagtogrupo.descricao,venda_pagtogrupo.codigo order by venda_pagtogrupo.codigo"
        Else
            wcm_caixa_grupos.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) " +
                                            "as qtd,venda_pagtogrupo.descricao from ((venda_cabec inner join venda_financeiro " +
                                            "on venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto on " +
                                            "venda_financeiro.cod_vendapagto=venda_pagto.codigo) inner join " +
                                            "venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo where " +
                                            "venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                            "venda_cabec.cod_status=2 and venda_cabec.tiposn=0 group by " +
                                            "venda_pagtogrupo.descricao,venda_pagtogrupo.codigo order by venda_pagtogrupo.codigo"
        End If
        wcm_caixa_grupos.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        wcm_caixa_grupos.Parameters("pcod_caixaloja").Value = wn_codigocaixa

        Dim wcm_caixa_formas As New SqlCommand
        wcm_caixa_formas.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Same payment entries as the group query, but split per payment method (venda_pagto).
            ' Rows are ordered by group and then by method code, so methods of one group print
            ' together.
            wcm_caixa_formas.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) as qtd," +
                                            "venda_pagto.descricao from (venda_cabec inner join venda_financeiro on " +
                                            "venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto " +
                                            "on venda_financeiro.cod_vendapagto=venda_pagto.codigo " +
                                            "where venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                            "venda_cabec.cod_status=2 group by " +
                                            "venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo order by " +
                                            "venda_pagto.cod_grupo,venda_pagto.codigo"
        Else
            wcm_caixa_formas.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) as qtd," +
                                            "venda_pagto.descricao from (venda_cabec inner join venda_financeiro on " +
                                            "venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto " +
                                            "on venda_financeiro.cod_vendapagto=venda_pagto.codigo " +
                                            "where venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                            "venda_cabec.cod_status=2 and venda_cabec.tiposn=0 group by venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo order by " +
                                            "venda_pagto.cod_grupo,venda_pagto.codigo"
        End If
        wcm_caixa_formas.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        wcm_caixa_formas.Parameters("pcod_caixaloja").Value = wn_codigocaixa

        Dim wcm_caixa_cartoes As New SqlCommand
        wcm_caixa_cartoes.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' There is no aggregation here: one row per payment entry whose method belongs to
            ' group 3 or 4. Each row carries the sale's cliente value. Rows are ordered by group,
            ' then method description, then value from largest to smallest.
            wcm_caixa_cartoes.CommandText = "select venda_financeiro.valor,venda_pagto.descricao,venda_cabec.cliente from " +
                                            "(venda_cabec inner join venda_financeiro on " +
                                            "venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto " +
                                            "on venda_financeiro.cod_vendapagto=venda_pagto.codigo where " +
                                            "venda_cabec.cod_caixaloja=@pcod_caixaloja and (venda_pagto.cod_grupo=3 or " +
                                            "venda_pagto.cod_grupo=4) and venda_cabec.cod_status=2 order by " +
                                            "venda_pagto.cod_grupo,venda_pagto.descricao,venda_financeiro.valor desc"
        Else
            wcm_caixa_cartoes.CommandText = "select venda_financeiro.valor,venda_pagto.descricao,venda_cabec.cliente from " +
                                            "(venda_cabec inner join venda_financeiro on " +
                                            "venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto " +
                                            "on venda_financeiro.cod_vendapagto=venda_pagto.codigo where " +
                                            "venda_cabec.cod_caixaloja=@pcod_caixaloja and (venda_pagto.cod_grupo=3 or " +
                                            "venda_pagto.cod_grupo=4) and venda_cabec.cod_status=2 and venda_cabec.tiposn=0 order by " +
                                            "venda_pagto.cod_grupo,venda_pagto.descricao,venda_financeiro.valor desc"
        End If
        wcm_caixa_cartoes.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        wcm_caixa_cartoes.Parameters("pcod_caixaloja").Value = wn_codigocaixa

        Dim wcm_caixa_vendedores As New SqlCommand
        wcm_caixa_vendedores.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Grouped by vendedor.descricao only, so two sellers with the same description merge
            ' into one row. For example, two records both described as the same name, with sales
            ' of 100 and 50, print as one line with valor 150 and qtd 2. Only cod_vendatipo up to
            ' 3 is counted.
            wcm_caixa_vendedores.CommandText = "select sum(venda_cabec.vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                                "vendedor.descricao from venda_cabec inner join vendedor on venda_cabec.cod_vendedor=" +
                                                "vendedor.codigo where venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                                "venda_cabec.cod_vendatipo<=3 and venda_cabec.cod_status=2 group by vendedor.descricao " +
                                                "order by vendedor.descricao"
        Else
            wcm_caixa_vendedores.CommandText = "select sum(venda_cabec.vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                                "vendedor.descricao from venda_cabec inner join vendedor on venda_cabec.cod_vendedor=" +
                                                "vendedor.codigo where venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                                "venda_cabec.cod_vendatipo<=3 and " +
                                                "venda_cabec.cod_status=2 and venda_cabec.tiposn=0 group by vendedor.descricao " +
                                                "order by vendedor.descricao"
        End If
        wcm_caixa_vendedores.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        wcm_caixa_vendedores.Parameters("pcod_caixaloja").Value = wn_codigocaixa

        Dim wcm_dinheiro As New SqlCommand
        wcm_dinheiro.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Restricted to cod_vendapagto=1 and grouped by that method's fields, so it returns at
            ' most one row; that is why only Rows(0) is read later. qtd counts joined rows, so a
            ' sale with two entries of this method adds 2.
            wcm_dinheiro.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_cabec.codigo) as qtd," +
                                        "venda_pagto.descricao from (venda_cabec inner join venda_financeiro on " +
                                        "venda_cabec.codigo=venda_financeiro.cod_venda) inner join " +
                                        "venda_pagto on venda_financeiro.cod_vendapagto=venda_pagto.codigo " +
                                        "where venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                        "venda_cabec.cod_status=2 and venda_financeiro.cod_vendapagto=1 and venda_cabec.cod_vendatipo<=3 group by " +
                                        "venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo order by " +
                                        "venda_pagto.cod_grupo,venda_pagto.codigo"
        Else
            wcm_dinheiro.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_cabec.codigo) as qtd," +
                                        "venda_pagto.descricao from (venda_cabec inner join venda_financeiro on " +
                                        "venda_cabec.codigo=venda_financeiro.cod_venda) inner join " +
                                        "venda_pagto on venda_financeiro.cod_vendapagto=venda_pagto.codigo " +
                                        "where venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                        "venda_cabec.cod_status=2 and venda_financeiro.cod_vendapagto=1 and venda_cabec.cod_vendatipo<=3 and venda_cabec.tiposn=0 group by " +
                                        "venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo order by " +
                                        "venda_pagto.cod_grupo,venda_pagto.codigo"
        End If
        wcm_dinheiro.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        wcm_dinheiro.Parameters("pcod_caixaloja").Value = wn_codigocaixa

        Dim wcm_outras_dinheiro As New SqlCommand
        wcm_outras_dinheiro.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Payment entries with cod_vendapagto=1, grouped per venda_movimento of their sale.
            ' This query has no cod_vendatipo condition. Each result row becomes an extra line
            ' under the first cash row.
            wcm_outras_dinheiro.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_cabec.codigo) as qtd," +
                                        "venda_movimento.descricao from (venda_cabec inner join venda_movimento on " +
                                        "venda_cabec.cod_vendamovimento=venda_movimento.codigo) inner join " +
                                        "venda_financeiro on venda_financeiro.cod_venda=venda_cabec.codigo " +
                                        "where venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                        "venda_cabec.cod_status=2 and venda_financeiro.cod_vendapagto=1 group by " +
                                        "venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by " +
                                        "venda_movimento.cod_tipo,venda_movimento.codigo"
        Else
            wcm_outras_dinheiro.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_cabec.codigo) as qtd," +
                                        "venda_movimento.descricao from (venda_cabec inner join venda_movimento on " +
                                        "venda_cabec.cod_vendamovimento=venda_movimento.codigo) inner join " +
                                        "venda_financeiro on venda_financeiro.cod_venda=venda_cabec.codigo " +
                                        "where venda_cabec.cod_caixaloja=@pcod_caixaloja and " +
                                        "venda_cabec.cod_status=2 and venda_financeiro.cod_vendapagto=1 and venda_cabec.tiposn=0 group by " +
                                        "venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by " +
                                        "venda_movimento.cod_tipo,venda_movimento.codigo"
        End If
        wcm_outras_dinheiro.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        wcm_outras_dinheiro.Parameters("pcod_caixaloja").Value = wn_codigocaixa

        'Enviando DATATABLE

        wda = New SqlDataAdapter(wcm_parametro)
        ' The parametros row read from this table supplies the header message and every section
        ' visibility flag. An empty table makes the later Rows(0) reads throw.
        wda.Fill(wds.Tables("parametros"))

        wda = New SqlDataAdapter(wcm_caixa)
        ' If wn_codigocaixa matches no register, this table stays empty. The Rows(0) read two
        ' steps below then throws IndexOutOfRangeException before any report is built.
        wda.Fill(wds.Tables("venda_caixa"))

        wda = New SqlDataAdapter(wcm_loja)
        wda.Fill(wds.Tables("loja"))

        ' This must come after the venda_caixa fill: the parameter takes the register's
        ' cod_usuario, and the adapter is created only after the value is set.
        wcm_usuario.Parameters("pcodigo").Value = wds.Tables("venda_caixa").Rows(0)("cod_usuario")
        wda = New SqlDataAdapter(wcm_usuario)
        wda.Fill(wds.Tables("usuario"))

        ' The status lookup is chained on the same register row, using its cod_status.
        wcm_caixastatus.Parameters("pcodigo").Value = wds.Tables("venda_caixa").Rows(0)("cod_status")
        wda = New SqlDataAdapter(wcm_caixastatus)
        wda.Fill(wds.Tables("venda_caixastatus"))

        wda = New SqlDataAdapter(wcm_caixa_vendas)
        ' Summary results go straight into dsImpressao, so each query's column aliases (valor,
        ' qtd, descricao and so on) are what the report binds to.
        wda.Fill(wds_impressao.Tables("caixa_venda"))

        wda = New SqlDataAdapter(wcm_caixa_outrasoperacoes)
        wda.Fill(wds_impressao.Tables("caixa_outrasoperacoes"))

        wda = New SqlDataAdapter(wcm_caixa_grupos)
        wda.Fill(wds_impressao.Tables("caixa_grupos"))

        wda = New SqlDataAdapter(wcm_caixa_formas)
        wda.Fill(wds_impressao.Tables("caixa_formas"))

        wda = New SqlDataAdapter(wcm_caixa_cartoes)
        wda.Fill(wds_impressao.Tables("caixa_cartoes"))

        wda = New SqlDataAdapter(wcm_caixa_vendedores)
        wda.Fill(wds_impressao.Tables("caixa_vendedores"))

        wda = New SqlDataAdapter(wcm_dinheiro)
        ' The two cash queries go into the scratch dataset instead. Their rows are copied into
        ' caixa_dinheiro below, so that both appear in one report table.
        wda.Fill(wds.Tables("dinheiro"))

        wda = New SqlDataAdapter(wcm_outras_dinheiro)
        wda.Fill(wds.Tables("outras_dinheiro"))

        'Adicionando Cabeçalho

        wds_impressao.Tables("caixa_cabec").Rows.Add()
        ' Rows(0) is the row added on the previous line, which relies on caixa_cabec starting
        ' empty in the new dsImpressao.
        With wds_impressao.Tables("caixa_cabec").Rows(0)
            ' Every header value is copied from Rows(0) of a lookup table, so each of those
            ' lookups must have returned at least one row.
            .Item("sigla") = wds.Tables("loja").Rows(0)("siglaloja")
            .Item("estacao") = wds.Tables("venda_caixa").Rows(0)("estacao")
            .Item("dtabre") = wds.Tables("venda_caixa").Rows(0)("dtabre")
            .Item("hrabre") = wds.Tables("venda_caixa").Rows(0)("hrabre")
            .Item("dtfecha") = wds.Tables("venda_caixa").Rows(0)("dtfecha")
            .Item("hrfecha") = wds.Tables("venda_caixa").Rows(0)("hrfecha")
            .Item("status") = wds.Tables("venda_caixastatus").Rows(0)("descricao")
            .Item("usuario") = wds.Tables("usuario").Rows(0)("descricao")
            ' The print timestamp is today's date from format_data, a separator, then the time
            ' string from hora_minuto. It records when the report was produced, not when the
            ' register was closed.
            .Item("datahora") = format_data(Today) + " - " + hora_minuto()
            ' Trimmed so that padding stored in the parameter text does not reach the printed
            ' message.
            .Item("mensagemrelatoriocaixa") = Trim(wds.Tables("parametros").Rows(0)("mensagemrelatoriocaixa"))
        End With

        ' The first caixa_dinheiro row is always created, so the cash section has a
        ' "VENDAS/TROCAS" line even when nothing was taken with that method.
        wds_impressao.Tables("caixa_dinheiro").Rows.Add()
        ' Because the cash query uses GROUP BY, no matching entries means zero result rows rather
        ' than one row with a null sum. This branch writes explicit zeros for that case.
        If wds.Tables("dinheiro").Rows.Count = 0 Then
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("descricao") = "VENDAS/TROCAS"
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("qtd") = 0
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("valor") = 0
        Else
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("descricao") = "VENDAS/TROCAS"
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("qtd") = wds.Tables("dinheiro").Rows(0)("qtd")
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("valor") = wds.Tables("dinheiro").Rows(0)("valor")

        End If
        ' One row is appended per row from outras_dinheiro, after the fixed first line. For
        ' example, one cash-sales row plus two movement rows gives caixa_dinheiro three rows in
        ' that order. With no movement rows the loop body does not run.
        For i = 0 To wds.Tables("outras_dinheiro").Rows.Count - 1

            wds_impressao.Tables("caixa_dinheiro").Rows.Add()
            ' Rows.Count - 1 is the row just added by the line above, so each pass fills its own
            ' new row.
            With wds_impressao.Tables("caixa_dinheiro").Rows(wds_impressao.Tables("caixa_dinheiro").Rows.Count - 1)
                .Item("descricao") = wds.Tables("outras_dinheiro").Rows(i)("descricao")
                .Item("qtd") = wds.Tables("outras_dinheiro").Rows(i)("qtd")
                .Item("valor") = wds.Tables("outras_dinheiro").Rows(i)("valor")
            End With
        Next i

        ' A fresh report instance per call, so label and band changes made here do not carry over
        ' to the next report.
        Dim wrl_relatorio As New rptFechamentoCaixa

        ' Binding happens after every table is filled and composed, so the report sees the
        ' finished header and cash rows.
        wrl_relatorio.DataSource = wds_impressao

        ' Turns off the DevExpress warning dialog about controls lying outside the printable
        ' margins, so printing is not interrupted by it.
        wrl_relatorio.ShowPrintMarginsWarning = False

        ' Each band is visible only when its parametros column converts to exactly "S" through
        ' retorna_vf. Any other value hides the band, though its table has already been filled.
        With wds.Tables("parametros").Rows(0)
            wrl_relatorio.GrupoVendas.Visible = retorna_vf(.Item("caixa_vendas"))
            wrl_relatorio.GrupoOperacoes.Visible = retorna_vf(.Item("caixa_operacoes"))
            wrl_relatorio.GrupoGrupos.Visible = retorna_vf(.Item("caixa_grupos"))
            wrl_relatorio.GrupoFormas.Visible = retorna_vf(.Item("caixa_formas"))
            wrl_relatorio.GrupoDinheiro.Visible = retorna_vf(.Item("caixa_dinheiro"))
            wrl_relatorio.GrupoCartoes.Visible = retorna_vf(.Item("caixa_cartoes"))
            wrl_relatorio.GrupoVendedores.Visible = retorna_vf(.Item("caixa_vendedores"))
            wrl_relatorio.GrupoDiferenca.Visible = retorna_vf(.Item("diferenca_caixa"))
            wrl_relatorio.GrupoAssinatura.Visible = retorna_vf(.Item("assina_caixa"))
        End With

        ' Preview opens the DevExpress preview window; otherwise the report goes to the printer
        ' through Print.
        If wl_preview = True Then
            wrl_relatorio.ShowPreview()
        Else
            wrl_relatorio.Print()
        End If
        ' No path returns False. Failures surface only as exceptions from the database or the
        ' report.
        Return True
    End Function
    ''' <summary>
    ''' Same closing report, but covering every register whose venda_caixa row has estacao equal to
    ''' wc_estacao and dtabre equal to wd_datacaixa. The register-specific header fields are
    ''' replaced with the station, the date and the current user.
    ''' </summary>
    Public Function impressao_relatorio_caixa_estacao(ByVal wc_estacao As String, ByVal wd_datacaixa As Date, ByVal wl_preview As Boolean, ByVal wl_todasvendas As Boolean) As Boolean
        Dim wds_impressao As New dsImpressao
        Dim wda As SqlDataAdapter
        Dim i As Integer
        Dim wds As New DataSet

        ' The same table set as the single-register report, though only parametros, loja, usuario,
        ' dinheiro and outras_dinheiro are filled below.
        Call criar_tabela("parametros", wds, True)
        Call criar_tabela("venda_caixa", wds, True)
        Call criar_tabela("loja", wds, True)
        Call criar_tabela("usuario", wds, True)
        Call criar_tabela("venda_caixastatus", wds, True)
        Call criar_tabela("dinheiro", wds, True)
        Call criar_tabela("outras_dinheiro", wds, True)

        Dim wcm_parametro As New SqlCommand
        wcm_parametro.Connection = VariaveisPublicas.cnLoja
        wcm_parametro.CommandText = "select * from parametros"

        Dim wcm_loja As New SqlCommand
        wcm_loja.Connection = VariaveisPublicas.cnLoja
        wcm_loja.CommandText = "select siglaloja from loja"

        Dim wcm_usuario As New SqlCommand
        wcm_usuario.Connection = VariaveisPublicas.cnLoja
        wcm_usuario.CommandText = "select descricao from usuario where codigo=@pcodigo"
        wcm_usuario.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wcm_caixa_vendas As New SqlCommand
        wcm_caixa_vendas.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' The extra join to venda_caixa replaces the single register code with a
            ' station-and-date match. Sales from all matching registers fall into the same type
            ' groups and are summed together.
            wcm_caixa_vendas.CommandText = "select sum(vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                            "venda_tipo.descricao from (venda_cabec inner join venda_tipo " +
                                            "on venda_cabec.cod_vendatipo=venda_tipo.codigo) inner join " +
                                            "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                            "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                            "venda_cabec.cod_vendatipo<=3 and " +
                                            "venda_cabec.cod_status=2 group by " +
                                            "venda_tipo.descricao,venda_tipo.codigo order by venda_tipo.codigo"
        Else
            wcm_caixa_vendas.CommandText = "select sum(vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                            "venda_tipo.descricao from (venda_cabec inner join venda_tipo " +
                                            "on venda_cabec.cod_vendatipo=venda_tipo.codigo) inner join " +
                                            "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                            "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                            "venda_cabec.cod_vendatipo<=3 and " +
                                            "venda_cabec.cod_status=2 and venda_cabec.tiposn=0 group by " +
                                            "venda_tipo.descricao,venda_tipo.codigo order by venda_tipo.codigo"
        End If
        ' The station is bound as VarChar and the date as Date; the names match @pestacao and
        ' @pdtabre in every command of this function.
        wcm_caixa_vendas.Parameters.Add("pestacao", SqlDbType.VarChar)
        wcm_caixa_vendas.Parameters.Add("pdtabre", SqlDbType.Date)
        wcm_caixa_vendas.Parameters("pestacao").Value = wc_estacao
        wcm_caixa_vendas.Parameters("pdtabre").Value = wd_datacaixa

        Dim wcm_caixa_outrasoperacoes As New SqlCommand
        wcm_caixa_outrasoperacoes.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Same cod_vendatipo above 3 rule as the single-register version, now across every
            ' register of the station and date.
            wcm_caixa_outrasoperacoes.CommandText = "select sum(vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                        "venda_movimento.descricao from (venda_cabec inner join venda_movimento " +
                                        "on venda_cabec.cod_vendamovimento=venda_movimento.codigo) inner join " +
                                        "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                        "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                        "venda_cabec.cod_vendatipo>3  and " +
                                        "venda_cabec.cod_status=2 group by " +
                                        "venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by " +
                                        "venda_movimento.cod_tipo,venda_movimento.codigo"
        Else
            wcm_caixa_outrasoperacoes.CommandText = "select sum(vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                        "venda_movimento.descricao from (venda_cabec inner join venda_movimento " +
                                        "on venda_cabec.cod_vendamovimento=venda_movimento.codigo) inner join " +
                                        "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                        "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                        "venda_cabec.cod_vendatipo>3  and " +
                                        "venda_cabec.cod_status=2 and venda_cabec.tiposn=0 group by " +
                                        "venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by " +
                                        "venda_movimento.cod_tipo,venda_movimento.codigo"
        End If
        wcm_caixa_outrasoperacoes.Parameters.Add("pestacao", SqlDbType.VarChar)
        wcm_caixa_outrasoperacoes.Parameters.Add("pdtabre", SqlDbType.Date)
        wcm_caixa_outrasoperacoes.Parameters("pestacao").Value = wc_estacao
        wcm_caixa_outrasoperacoes.Parameters("pdtabre").Value = wd_datacaixa

        Dim wcm_caixa_grupos As New SqlCommand
        wcm_caixa_grupos.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Payment-group totals follow the same per-entry rule as the single-register query.
            ' The fourth join only limits the entries to the matching registers.
            wcm_caixa_grupos.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) " +
                                            "as qtd,venda_pagtogrupo.descricao from (((venda_cabec inner join venda_financeiro " +
                                            "on venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto on " +
                                            "venda_financeiro.cod_vendapagto=venda_pagto.codigo) inner join " +
                                            "venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo) inner join " +
                                            "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                            "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                            "venda_cabec.cod_status=2 group by " +
                                            "venda_pagtogrupo.descricao,venda_pagtogrupo.codigo order by venda_pagtogrupo.codigo"
        Else
            wcm_caixa_grupos.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) " +
                                            "as qtd,venda_pagtogrupo.descricao from (((venda_cabec inner join venda_financeiro " +
                                            "on venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto on " +
                                            "venda_financeiro.cod_vendapagto=venda_pagto.codigo) inner join " +
                                            "venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo) inner join " +
                                            "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                            "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                            "venda_cabec.cod_status=2 and venda_cabec.tiposn=0 group by " +
                                            "venda_pagtogrupo.descricao,venda_pagtogrupo.codigo order by venda_pagtogrupo.codigo"
        End If
        wcm_caixa_grupos.Parameters.Add("pestacao", SqlDbType.VarChar)
        wcm_caixa_grupos.Parameters.Add("pdtabre", SqlDbType.Date)
        wcm_caixa_grupos.Parameters("pestacao").Value = wc_estacao
        wcm_caixa_grupos.Parameters("pdtabre").Value = wd_datacaixa

        Dim wcm_caixa_formas As New SqlCommand
        wcm_caixa_formas.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Per-method totals across all matching registers, ordered by group and method code as
            ' in the single-register report.
            wcm_caixa_formas.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) as qtd," +
                                            "venda_pagto.descricao from ((venda_cabec inner join venda_financeiro on " +
                                            "venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto " +
                                            "on venda_financeiro.cod_vendapagto=venda_pagto.codigo) inner join " +
                                            "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                            "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                            "venda_cabec.cod_status=2 group by " +
                                            "venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo " +
                                            "order by venda_pagto.cod_grupo,venda_pagto.codigo"
        Else
            wcm_caixa_formas.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) as qtd," +
                                            "venda_pagto.descricao from ((venda_cabec inner join venda_financeiro on " +
                                            "venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto " +
                                            "on venda_financeiro.cod_vendapagto=venda_pagto.codigo) inner join " +
                                            "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                            "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                            "venda_cabec.cod_status=2 and venda_cabec.tiposn=0 group by " +
                                            "venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo " +
                                            "order by venda_pagto.cod_grupo,venda_pagto.codigo"
        End If
        wcm_caixa_formas.Parameters.Add("pestacao", SqlDbType.VarChar)
        wcm_caixa_formas.Parameters.Add("pdtabre", SqlDbType.Date)
        wcm_caixa_formas.Parameters("pestacao").Value = wc_estacao
        wcm_caixa_formas.Parameters("pdtabre").Value = wd_datacaixa

        Dim wcm_caixa_cartoes As New SqlCommand
        wcm_caixa_cartoes.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Lists individual group 3 and 4 payment entries from all matching registers, with no
            ' aggregation. A station with two registers that day lists every entry from both.
            wcm_caixa_cartoes.CommandText = "select venda_financeiro.valor,venda_pagto.descricao,venda_cabec.cliente from " +
                                            "((venda_cabec inner join venda_financeiro on " +
                                            "venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto " +
                                            "on venda_financeiro.cod_vendapagto=venda_pagto.codigo) inner join " +
                                            "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                            "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and (venda_pagto.cod_grupo=3 or " +
                                            "venda_pagto.cod_grupo=4) and venda_cabec.cod_status=2 order by " +
                                            "venda_pagto.cod_grupo,venda_pagto.descricao,venda_financeiro.valor desc"
        Else
            wcm_caixa_cartoes.CommandText = "select venda_financeiro.valor,venda_pagto.descricao,venda_cabec.cliente from " +
                                            "((venda_cabec inner join venda_financeiro on " +
                                            "venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto " +
                                            "on venda_financeiro.cod_vendapagto=venda_pagto.codigo) inner join " +
                                            "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                            "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and (venda_pagto.cod_grupo=3 or " +
                                            "venda_pagto.cod_grupo=4) and venda_cabec.cod_status=2 and venda_cabec.tiposn=0 order by " +
                                            "venda_pagto.cod_grupo,venda_pagto.descricao,venda_financeiro.valor desc"
        End If
        wcm_caixa_cartoes.Parameters.Add("pestacao", SqlDbType.VarChar)
        wcm_caixa_cartoes.Parameters.Add("pdtabre", SqlDbType.Date)
        wcm_caixa_cartoes.Parameters("pestacao").Value = wc_estacao
        wcm_caixa_cartoes.Parameters("pdtabre").Value = wd_datacaixa

        Dim wcm_caixa_vendedores As New SqlCommand
        wcm_caixa_vendedores.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Seller totals are still grouped by description only, so the same seller's sales from
            ' different registers merge into one line.
            wcm_caixa_vendedores.CommandText = "select sum(venda_cabec.vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                                "vendedor.descricao from (venda_cabec inner join vendedor on venda_cabec.cod_vendedor=" +
                                                "vendedor.codigo) inner join venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                                "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                                "venda_cabec.cod_vendatipo<=3 and " +
                                                "venda_cabec.cod_status=2 group by vendedor.descricao " +
                                                "order by vendedor.descricao"
        Else
            wcm_caixa_vendedores.CommandText = "select sum(venda_cabec.vlliquido) as valor,count(venda_cabec.codigo) as qtd," +
                                                "vendedor.descricao from (venda_cabec inner join vendedor on venda_cabec.cod_vendedor=" +
                                                "vendedor.codigo) inner join venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                                "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                                "venda_cabec.cod_vendatipo<=3 and " +
                                                "venda_cabec.cod_status=2 and venda_cabec.tiposn=0 group by vendedor.descricao " +
                                                "order by vendedor.descricao"
        End If
        wcm_caixa_vendedores.Parameters.Add("pestacao", SqlDbType.VarChar)
        wcm_caixa_vendedores.Parameters.Add("pdtabre", SqlDbType.Date)
        wcm_caixa_vendedores.Parameters("pestacao").Value = wc_estacao
        wcm_caixa_vendedores.Parameters("pdtabre").Value = wd_datacaixa

        Dim wcm_dinheiro As New SqlCommand
        wcm_dinheiro.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Unlike the single-register version, qtd counts venda_financeiro.codigo. With at most
            ' one grouped row for method 1, only Rows(0) is used later.
            wcm_dinheiro.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) as qtd," +
                                        "venda_pagto.descricao from ((venda_cabec inner join venda_financeiro on " +
                                        "venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto " +
                                        "on venda_financeiro.cod_vendapagto=venda_pagto.codigo) inner join " +
                                        "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                        "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                        "venda_cabec.cod_status=2 and venda_financeiro.cod_vendapagto=1 and venda_cabec.cod_vendatipo<=3 group by " +
                                        "venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo " +
                                        "order by venda_pagto.cod_grupo,venda_pagto.codigo"
        Else
            wcm_dinheiro.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) as qtd," +
                                        "venda_pagto.descricao from ((venda_cabec inner join venda_financeiro on " +
                                        "venda_cabec.codigo=venda_financeiro.cod_venda) inner join venda_pagto " +
                                        "on venda_financeiro.cod_vendapagto=venda_pagto.codigo) inner join " +
                                        "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                        "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre and " +
                                        "venda_cabec.cod_status=2 and venda_financeiro.cod_vendapagto=1 and venda_cabec.cod_vendatipo<=3 and venda_cabec.tiposn=0 group by " +
                                        "venda_pagto.descricao,venda_pagto.cod_grupo,venda_pagto.codigo " +
                                        "order by venda_pagto.cod_grupo,venda_pagto.codigo"
        End If
        wcm_dinheiro.Parameters.Add("pestacao", SqlDbType.VarChar)
        wcm_dinheiro.Parameters.Add("pdtabre", SqlDbType.Date)
        wcm_dinheiro.Parameters("pestacao").Value = wc_estacao
        wcm_dinheiro.Parameters("pdtabre").Value = wd_datacaixa

        Dim wcm_outras_dinheiro As New SqlCommand
        wcm_outras_dinheiro.Connection = VariaveisPublicas.cnLoja

        If wl_todasvendas = True Then
            ' Per-movement totals of method-1 entries across all matching registers, with no
            ' cod_vendatipo condition. These become the extra cash lines.
            wcm_outras_dinheiro.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) as qtd," +
                                        "venda_movimento.descricao from ((venda_cabec inner join venda_movimento on " +
                                        "venda_cabec.cod_vendamovimento=venda_movimento.codigo) inner join " +
                                        "venda_financeiro on venda_financeiro.cod_venda=venda_cabec.codigo) inner join " +
                                        "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                        "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre  and " +
                                        "venda_cabec.cod_status=2 and venda_financeiro.cod_vendapagto=1 group by " +
                                        "venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by " +
                                        "venda_movimento.cod_tipo,venda_movimento.codigo"
        Else
            wcm_outras_dinheiro.CommandText = "select sum(venda_financeiro.valor) as valor,count(venda_financeiro.codigo) as qtd," +
                                        "venda_movimento.descricao from ((venda_cabec inner join venda_movimento on " +
                                        "venda_cabec.cod_vendamovimento=venda_movimento.codigo) inner join " +
                                        "venda_financeiro on venda_financeiro.cod_venda=venda_cabec.codigo) inner join " +
                                        "venda_caixa on venda_cabec.cod_caixaloja=venda_caixa.codigo where " +
                                        "venda_caixa.estacao=@pestacao and venda_caixa.dtabre=@pdtabre  and " +
                                        "venda_cabec.cod_status=2 and venda_financeiro.cod_vendapagto=1 and venda_cabec.tiposn=0 group by " +
                                        "venda_movimento.descricao,venda_movimento.codigo,venda_movimento.cod_tipo order by " +
                                        "venda_movimento.cod_tipo,venda_movimento.codigo"
        End If
        wcm_outras_dinheiro.Parameters.Add("pestacao", SqlDbType.VarChar)
        wcm_outras_dinheiro.Parameters.Add("pdtabre", SqlDbType.Date)
        wcm_outras_dinheiro.Parameters("pestacao").Value = wc_estacao
        wcm_outras_dinheiro.Parameters("pdtabre").Value = wd_datacaixa

        'Enviando DATATABLE

        wda = New SqlDataAdapter(wcm_parametro)
        wda.Fill(wds.Tables("parametros"))

        wda = New SqlDataAdapter(wcm_loja)
        wda.Fill(wds.Tables("loja"))

        ' No single register row is loaded in this mode, so the user lookup takes stUsuario.codigo
        ' instead of a register's cod_usuario. It must be set before the adapter fills usuario.
        wcm_usuario.Parameters("pcodigo").Value = stUsuario.codigo
        wda = New SqlDataAdapter(wcm_usuario)
        wda.Fill(wds.Tables("usuario"))

        wda = New SqlDataAdapter(wcm_caixa_vendas)
        wda.Fill(wds_impressao.Tables("caixa_venda"))

        wda = New SqlDataAdapter(wcm_caixa_outrasoperacoes)
        wda.Fill(wds_impressao.Tables("caixa_outrasoperacoes"))

        wda = New SqlDataAdapter(wcm_caixa_grupos)
        wda.Fill(wds_impressao.Tables("caixa_grupos"))

        wda = New SqlDataAdapter(wcm_caixa_formas)
        wda.Fill(wds_impressao.Tables("caixa_formas"))

        wda = New SqlDataAdapter(wcm_caixa_cartoes)
        wda.Fill(wds_impressao.Tables("caixa_cartoes"))

        wda = New SqlDataAdapter(wcm_caixa_vendedores)
        wda.Fill(wds_impressao.Tables("caixa_vendedores"))

        wda = New SqlDataAdapter(wcm_dinheiro)
        wda.Fill(wds.Tables("dinheiro"))

        wda = New SqlDataAdapter(wcm_outras_dinheiro)
        wda.Fill(wds.Tables("outras_dinheiro"))

        'Adicionando Cabeçalho

        wds_impressao.Tables("caixa_cabec").Rows.Add()
        ' The header carries values suited to a multi-register summary instead of one register's
        ' open and close data.
        With wds_impressao.Tables("caixa_cabec").Rows(0)
            .Item("sigla") = wds.Tables("loja").Rows(0)("siglaloja")
            .Item("estacao") = wc_estacao
            .Item("dtabre") = wd_datacaixa
            ' Open and close times, the close date and the usuario field are left blank or DBNull,
            ' since the rows summed here can come from several registers.
            .Item("hrabre") = ""
            .Item("dtfecha") = DBNull.Value
            .Item("hrfecha") = ""
            ' The status slot receives the user's description. The title labels below are
            ' relabeled to match this layout.
            .Item("status") = wds.Tables("usuario").Rows(0)("descricao")
            .Item("usuario") = ""
            ' mensagemrelatoriocaixa is not set in this variant, unlike the single-register
            ' header.
            .Item("datahora") = format_data(Today) + " - " + hora_minuto()
        End With

        ' Same cash-section composition as the single-register report: a fixed first line, zeros
        ' when the cash query returned no rows, then one line per movement row.
        wds_impressao.Tables("caixa_dinheiro").Rows.Add()
        If wds.Tables("dinheiro").Rows.Count = 0 Then
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("descricao") = "VENDAS/TROCAS"
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("qtd") = 0
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("valor") = 0
        Else
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("descricao") = "VENDAS/TROCAS"
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("qtd") = wds.Tables("dinheiro").Rows(0)("qtd")
            wds_impressao.Tables("caixa_dinheiro").Rows(0)("valor") = wds.Tables("dinheiro").Rows(0)("valor")

        End If
        For i = 0 To wds.Tables("outras_dinheiro").Rows.Count - 1
            wds_impressao.Tables("caixa_dinheiro").Rows.Add()
            With wds_impressao.Tables("caixa_dinheiro").Rows(wds_impressao.Tables("caixa_dinheiro").Rows.Count - 1)
                .Item("descricao") = wds.Tables("outras_dinheiro").Rows(i)("descricao")
                .Item("qtd") = wds.Tables("outras_dinheiro").Rows(i)("qtd")
                .Item("valor") = wds.Tables("outras_dinheiro").Rows(i)("valor")
            End With
        Next i

        Dim wrl_relatorio As New rptFechamentoCaixa

        wrl_relatorio.DataSource = wds_impressao
        ' Relabels the header captions to fit what this variant puts into the header fields. The
        ' single-register report keeps the designer's captions.
        wrl_relatorio.lblTitulo1.Text = "USUÁRIO"
        wrl_relatorio.lblTitulo2.Text = ""
        wrl_relatorio.lblTitulo3.Text = "DATA DO CAIXA"

        wrl_relatorio.ShowPrintMarginsWarning = False

        ' Section visibility uses the same parametros flags as the single-register report, so both
        ' variants show the same bands.
        With wds.Tables("parametros").Rows(0)
            wrl_relatorio.GrupoVendas.Visible = retorna_vf(.Item("caixa_vendas"))
            wrl_relatorio.GrupoOperacoes.Visible = retorna_vf(.Item("caixa_operacoes"))
            wrl_relatorio.GrupoGrupos.Visible = retorna_vf(.Item("caixa_grupos"))
            wrl_relatorio.GrupoFormas.Visible = retorna_vf(.Item("caixa_formas"))
            wrl_relatorio.GrupoDinheiro.Visible = retorna_vf(.Item("caixa_dinheiro"))
            wrl_relatorio.GrupoCartoes.Visible = retorna_vf(.Item("caixa_cartoes"))
            wrl_relatorio.GrupoVendedores.Visible = retorna_vf(.Item("caixa_vendedores"))
            wrl_relatorio.GrupoDiferenca.Visible = retorna_vf(.Item("diferenca_caixa"))
            wrl_relatorio.GrupoAssinatura.Visible = retorna_vf(.Item("assina_caixa"))
        End With

        If wl_preview = True Then
            wrl_relatorio.ShowPreview()
        Else
            wrl_relatorio.Print()
        End If

        ' As in the single-register report, the function only returns True; errors propagate as
        ' exceptions.
        Return True
    End Function
    ''' <summary>
    ''' Converts a stored flag to Boolean: only the exact string "S" gives True, and anything else,
    ''' such as "N" or "s", gives False. Callers pass Object column values, which are converted to
    ''' String on the way in.
    ''' </summary>
    Function retorna_vf(ByVal wc_simnao As String) As Boolean

        If wc_simnao = "S" Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Receipt for one venda_cabec operation. It loads the operation, its register, type, movement,
    ''' user and status in dependency order, fills the shared caixa_cabec header, and sets the
    ''' report's labels directly from the operation row.
    ''' </summary>
    Public Function impressao_comprovante_opercao(ByVal wn_codigooperacao As Integer, ByVal wl_visualizar As Boolean) As Boolean

        Dim wds_impressao As New dsImpressao
        Dim wda As SqlDataAdapter
        Dim wds As New DataSet

        ' dinheiro and outras_dinheiro are created here, but this function runs no query into
        ' them.
        Call criar_tabela("venda_cabec", wds, True)
        Call criar_tabela("venda_caixa", wds, True)
        Call criar_tabela("venda_tipo", wds, True)
        Call criar_tabela("venda_movimento", wds, True)
        Call criar_tabela("loja", wds, True)
        Call criar_tabela("usuario", wds, True)
        Call criar_tabela("venda_caixastatus", wds, True)
        Call criar_tabela("dinheiro", wds, True)
        Call criar_tabela("outras_dinheiro", wds, True)

        Dim wcm_cabec As New SqlCommand
        wcm_cabec.Connection = VariaveisPublicas.cnLoja
        ' Filtered by code, so the TOP clause only caps the result; every later read uses Rows(0).
        ' An unknown operation code leaves the table empty, and the next Rows(0) read throws.
        wcm_cabec.CommandText = "select top 10 * from venda_cabec where codigo=@pcodigo"
        wcm_cabec.Parameters.Add("pcodigo", SqlDbType.Int)
        wcm_cabec.Parameters("pcodigo").Value = wn_codigooperacao

        Dim wcm_caixa As New SqlCommand
        wcm_caixa.Connection = VariaveisPublicas.cnLoja
        wcm_caixa.CommandText = "select * from venda_caixa where codigo=@pcodigo"
        wcm_caixa.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wcm_tipo As New SqlCommand
        wcm_tipo.Connection = VariaveisPublicas.cnLoja
        wcm_tipo.CommandText = "select * from venda_tipo where codigo=@pcodigo"
        wcm_tipo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wcm_movimento As New SqlCommand
        wcm_movimento.Connection = VariaveisPublicas.cnLoja
        wcm_movimento.CommandText = "select * from venda_movimento where codigo=@pcodigo"
        wcm_movimento.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wcm_loja As New SqlCommand
        wcm_loja.Connection = VariaveisPublicas.cnLoja
        wcm_loja.CommandText = "select siglaloja from loja"

        Dim wcm_usuario As New SqlCommand
        wcm_usuario.Connection = VariaveisPublicas.cnLoja
        wcm_usuario.CommandText = "select descricao from usuario where codigo=@pcodigo"
        wcm_usuario.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wcm_caixastatus As New SqlCommand
        wcm_caixastatus.Connection = VariaveisPublicas.cnLoja
        wcm_caixastatus.CommandText = "select descricao from venda_caixastatus where codigo=@pcodigo"
        wcm_caixastatus.Parameters.Add("pcodigo", SqlDbType.Int)

        'Enviando DataTables

        wda = New SqlDataAdapter(wcm_cabec)
        wda.Fill(wds.Tables("venda_cabec"))

        ' Chained lookup: the register code comes from the operation row, so this assignment has
        ' to follow the venda_cabec fill.
        wcm_caixa.Parameters("pcodigo").Value = wds.Tables("venda_cabec").Rows(0)("cod_caixaloja")
        wda = New SqlDataAdapter(wcm_caixa)
        wda.Fill(wds.Tables("venda_caixa"))

        ' The type lookup uses the operation's cod_vendatipo; its descricao becomes lblGrupo.
        wcm_tipo.Parameters("pcodigo").Value = wds.Tables("venda_cabec").Rows(0)("cod_vendatipo")
        wda = New SqlDataAdapter(wcm_tipo)
        wda.Fill(wds.Tables("venda_tipo"))

        ' The movement lookup uses cod_vendamovimento. If it matches no row, the later lblSubGrupo
        ' assignment throws on Rows(0).
        wcm_movimento.Parameters("pcodigo").Value = wds.Tables("venda_cabec").Rows(0)("cod_vendamovimento")
        wda = New SqlDataAdapter(wcm_movimento)
        wda.Fill(wds.Tables("venda_movimento"))

        wda = New SqlDataAdapter(wcm_loja)
        wda.Fill(wds.Tables("loja"))

        ' User and status come from the register row, so they can only be looked up after
        ' venda_caixa is filled.
        wcm_usuario.Parameters("pcodigo").Value = wds.Tables("venda_caixa").Rows(0)("cod_usuario")
        wda = New SqlDataAdapter(wcm_usuario)
        wda.Fill(wds.Tables("usuario"))

        wcm_caixastatus.Parameters("pcodigo").Value = wds.Tables("venda_caixa").Rows(0)("cod_status")
        wda = New SqlDataAdapter(wcm_caixastatus)
        wda.Fill(wds.Tables("venda_caixastatus"))

        'Enviando Cabeçalho

        wds_impressao.Tables("caixa_cabec").Rows.Add()
        ' Built the same way as the single-register closing header, but without the parameter
        ' message, since no parametros table is filled here.
        With wds_impressao.Tables("caixa_cabec").Rows(0)
            .Item("sigla") = wds.Tables("loja").Rows(0)("siglaloja")
            .Item("estacao") = wds.Tables("venda_caixa").Rows(0)("estacao")
            .Item("dtabre") = wds.Tables("venda_caixa").Rows(0)("dtabre")
            .Item("hrabre") = wds.Tables("venda_caixa").Rows(0)("hrabre")
            .Item("dtfecha") = wds.Tables("venda_caixa").Rows(0)("dtfecha")
            .Item("hrfecha") = wds.Tables("venda_caixa").Rows(0)("hrfecha")
            .Item("status") = wds.Tables("venda_caixastatus").Rows(0)("descricao")
            .Item("usuario") = wds.Tables("usuario").Rows(0)("descricao")
            .Item("datahora") = format_data(Today) + " - " + hora_minuto()
        End With

        ' The receipt report is bound to dsImpressao only for the header. Its labels are assigned
        ' directly below rather than through data binding.
        Dim wrl_relatorio As New rptComprovanteOperacao

        wrl_relatorio.DataSource = wds_impressao

        wrl_relatorio.ShowPrintMarginsWarning = False

        ' The label texts are the type and movement descriptions of the operation, taken from the
        ' two chained lookups.
        wrl_relatorio.lblGrupo.Text = wds.Tables("venda_tipo").Rows(0)("descricao")
        wrl_relatorio.lblSubGrupo.Text = wds.Tables("venda_movimento").Rows(0)("descricao")
        ' The amount is always shown without its sign. For example, a vlliquido of -45.9 is
        ' multiplied by -1 and formatted "n2" as 45.90, with the current culture's separators,
        ' while 45.9 is formatted as is.
        If wds.Tables("venda_cabec").Rows(0)("vlliquido") < 0 Then
            wrl_relatorio.lblValor.Text = Format(wds.Tables("venda_cabec").Rows(0)("vlliquido") * -1, "n2")
        Else
            wrl_relatorio.lblValor.Text = Format(wds.Tables("venda_cabec").Rows(0)("vlliquido"), "n2")
        End If
        ' obs is assigned directly from the operation row.
        wrl_relatorio.lblObs.Text = wds.Tables("venda_cabec").Rows(0)("obs")

        ' The preview window or direct printing is chosen by wl_visualizar, in the same way as
        ' wl_preview in the closing reports.
        If wl_visualizar = True Then
            wrl_relatorio.ShowPreview()
        Else
            wrl_relatorio.Print()
        End If

        ' Returns True once the report has been shown or sent to print; any failure reaches the
        ' caller as an exception instead.
        Return True
    End Function

End Module
End Namespace
