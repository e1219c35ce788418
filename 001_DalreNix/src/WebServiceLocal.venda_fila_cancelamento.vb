' Cancels either a sale or a cash-register operation in the back-office SQL Server database and
' reports the outcome in a one-row DataTable. Every SQL command is built first and then bound to
' one transaction on the main connection. As a result, stock returns, archive copies, deletions,
' fiscal-repository entries and the audit log either all commit or all roll back together. The
' caller's wn_codvendamovimento chooses the branch: zero cancels a sale kept in venda_cabec, and
' any other value removes a caixa_operacoes record with its linked rows. A second connection,
' built from the same connection string, is used only to record errors after a rollback.
Imports DalreNix.fiscal
Imports DalreNix.Rotinas
Imports Newtonsoft.Json

Namespace DalreNix

Partial Module WebServiceLocal


    ''' <summary>
    ''' Returns the one-row "retorno" table. sucesso is True when the cancellation commits, and also
    ''' when the record no longer exists. On failure, mensagem holds the error text. chave is set to
    ''' 0 on every path in this function.
    ''' </summary>
    Public Function venda_fila_cancelamento(wn_registro As Integer, wn_codigoloja As Integer, wn_codigousuario As Integer, wn_chaveretaguarda As Integer, wn_codvendatipo As Integer, wn_codvendamovimento As Integer, wn_valoroperacao As Single, wc_chaveacesso As String, wc_chaveacessocancela As String, wd_datavenda As Date, wc_xmlsat As String, wd_dtcancela As Date, wc_hrcancela As String, wc_motivocancela As String, wn_LojaMovEstoque As Integer, wn_codigosacola As Integer, wc_cnpjemissor As String, wn_nfcenumero As Integer, wn_nfceserie As Integer) As DataTable

        ' cn carries the whole transaction. cn_aux gets the same connection string but is opened
        ' only in the final error handler, so the error row it inserts is not undone by the
        ' rollback on cn.
        Dim cn, cn_aux As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' Stock is returned to wn_LojaMovEstoque. Zero means no separate stock store was named, so
        ' the quantity goes back into the selling store wn_codigoloja.
        If wn_LojaMovEstoque = 0 Then wn_LojaMovEstoque = wn_codigoloja

        cn_aux.ConnectionString = cn.ConnectionString

        Dim vt As DataTable
        ' The result table always has exactly one row. Its defaults (sucesso False, empty message)
        ' are what the caller receives unless a later step changes them.
        vt = New DataTable("retorno")
        vt.Columns.Add("chave", GetType(Integer))
        vt.Columns.Add("sucesso", GetType(Boolean))
        vt.Columns.Add("mensagem", GetType(String))

        vt.Rows.Add()

        vt.Rows(0).Item("chave") = 0
        vt.Rows(0).Item("sucesso") = False
        vt.Rows(0).Item("mensagem") = ""

        Dim vt_item As DataTable
        ' Filled with one row per sold item (product, model, quantity). Each row drives one pass
        ' of the stock-return loop.
        vt_item = New DataTable("itens")

        Dim wn_codigo, wn_cod_movimento As Integer
        wn_cod_movimento = 0

        Dim c_select_venda_cabec As New SqlClient.SqlCommand
        c_select_venda_cabec.Connection = cn
        ' Existence check for the sale path. It counts by primary key, so the result is 0 or 1,
        ' and 0 ends the call early as a success.
        c_select_venda_cabec.CommandText = "select count(codigo) from venda_cabec where codigo=@pcodigo"
        c_select_venda_cabec.Parameters.Add("pcodigo", SqlDbType.Int)
        c_select_venda_cabec.Parameters("pcodigo").Value = wn_chaveretaguarda

        Dim c_select_caixa_operacoes As New SqlClient.SqlCommand
        c_select_caixa_operacoes.Connection = cn
        ' Same check for the cash-operation path, using the same key value but against
        ' caixa_operacoes.
        c_select_caixa_operacoes.CommandText = "select count(codigo) from caixa_operacoes where codigo=@pcodigo"
        c_select_caixa_operacoes.Parameters.Add("pcodigo", SqlDbType.Int)
        c_select_caixa_operacoes.Parameters("pcodigo").Value = wn_chaveretaguarda

        ' SELEÇÃO DE REGISTROS ''''''''''''''''''''''''''''''''''''''''''''''' INICIO

        Dim t_venda_cabec As New DataTable("venda_cabec")
        ' These three tables hold the full live rows so they can be copied into the -ex archive
        ' tables before the deletes run.
        Dim t_venda_item As New DataTable("venda_item")
        Dim t_venda_financeiro As New DataTable("venda_financeiro")

        Dim c_select_data_agora As New SqlClient.SqlCommand
        c_select_data_agora.Connection = cn
        ' The server clock, not this machine's, supplies the log date and hour.
        c_select_data_agora.CommandText = "select getdate()"

        Dim c_select_venda_tipo As New SqlClient.SqlCommand
        c_select_venda_tipo.Connection = cn
        ' Its descricao becomes the start of the log text. It is read after the deletions, none of
        ' which touch venda_tipo.
        c_select_venda_tipo.CommandText = "select descricao from venda_tipo where codigo=@pcodigo"
        c_select_venda_tipo.Parameters.Add("pcodigo", SqlDbType.Int)
        c_select_venda_tipo.Parameters("pcodigo").Value = wn_codvendatipo

        Dim da As SqlClient.SqlDataAdapter

        Dim c_select_venda_itemx As New SqlClient.SqlCommand
        c_select_venda_itemx.Connection = cn
        ' Joins through produto to modelo_cor because the estoque and estoquecc rows written in
        ' the loop also store the model code.
        c_select_venda_itemx.CommandText = "select venda_item.cod_produto," &
                                            "modelo_cor.cod_modelo," &
                                            "venda_item.qtde " &
                                            "from venda_item " &
                                            "inner join produto on venda_item.cod_produto=produto.codigo " &
                                            "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
                                            "where cod_venda=@pcod_venda"
        c_select_venda_itemx.Parameters.Add("pcod_venda", SqlDbType.Int)
        c_select_venda_itemx.Parameters("pcod_venda").Value = wn_chaveretaguarda

        ' SELEÇÃO DE REGISTROS ''''''''''''''''''''''''''''''''''''''''''''''' FINAL

        ' DELEÇÃO DE REGISTROS ''''''''''''''''''''''''''''''''''''''''''''''' INICIO

        Dim c_delete_venda_cabec As New SqlClient.SqlCommand
        c_delete_venda_cabec.Connection = cn
        ' In the sale branch this delete runs after every table that refers to the sale by
        ' cod_venda or cod_origem has been cleared.
        c_delete_venda_cabec.CommandText = "delete from venda_cabec where codigo=@pcodigo"
        c_delete_venda_cabec.Parameters.Add("pcodigo", SqlDbType.Int)
        c_delete_venda_cabec.Parameters("pcodigo").Value = wn_chaveretaguarda

        Dim c_delete_venda_item As New SqlClient.SqlCommand
        c_delete_venda_item.Connection = cn
        c_delete_venda_item.CommandText = "delete from venda_item where cod_venda=@pcod_venda"
        c_delete_venda_item.Parameters.Add("pcod_venda", SqlDbType.Int)
        c_delete_venda_item.Parameters("pcod_venda").Value = wn_chaveretaguarda

        Dim wc_adic As String
        ' wc_adic splits the venda_financeiro rows of one origin by cod_tipo: types 1 to 3 share
        ' the range <=3, and higher types use >3. Example: wn_codvendatipo 2 appends " and
        ' cod_tipo<=3", so rows with the same cod_origem and cod_tipo 4 or more are left alone.
        ' The text comes only from these two fixed literals, which is why it is concatenated
        ' instead of passed as a parameter.
        If wn_codvendatipo <= 3 Then
            wc_adic = " and cod_tipo<=3"
        Else
            wc_adic = " and cod_tipo>3"
        End If
        Dim c_delete_venda_financeiro As New SqlClient.SqlCommand
        c_delete_venda_financeiro.Connection = cn
        c_delete_venda_financeiro.CommandText = "delete from venda_financeiro where cod_origem=@pcod_origem" & wc_adic
        c_delete_venda_financeiro.Parameters.Add("pcod_origem", SqlDbType.Int)
        c_delete_venda_financeiro.Parameters("pcod_origem").Value = wn_chaveretaguarda

        Dim c_delete_venda_parcelas As New SqlClient.SqlCommand
        c_delete_venda_parcelas.Connection = cn
        ' venda_parcelas is reached in two ways. The sale path uses cod_venda and runs only for
        ' types 3 or less. The cash-operation path uses cod_operacao and runs only for types 4 or
        ' more.
        c_delete_venda_parcelas.CommandText = "delete from venda_parcelas where cod_venda=@pcod_venda"
        c_delete_venda_parcelas.Parameters.Add("pcod_venda", SqlDbType.Int)
        c_delete_venda_parcelas.Parameters("pcod_venda").Value = wn_chaveretaguarda

        Dim c_delete_venda_parcelasD As New SqlClient.SqlCommand
        c_delete_venda_parcelasD.Connection = cn
        c_delete_venda_parcelasD.CommandText = "delete from venda_parcelas where cod_operacao=@pcod_operacao"
        c_delete_venda_parcelasD.Parameters.Add("pcod_operacao", SqlDbType.Int)
        c_delete_venda_parcelasD.Parameters("pcod_operacao").Value = wn_chaveretaguarda

        ' DELEÇÃO DE REGISTROS ''''''''''''''''''''''''''''''''''''''''''''''' FINAL

        ' ATUALIZAÇÃO DE REGISTROS ''''''''''''''''''''''''''''''''''''''''''''''' INICIO

        Dim c_select_estoque As New SqlClient.SqlCommand
        c_select_estoque.Connection = cn
        ' Looked up once per item inside the loop. If the target store has no estoque row for the
        ' product, one is created with the returned quantity as its starting balance.
        c_select_estoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        c_select_estoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        c_select_estoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim dr_estoque As SqlClient.SqlDataReader

        Dim c_insert_estoque As New SqlClient.SqlCommand
        c_insert_estoque.Connection = cn
        c_insert_estoque.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) " &
                                                    "values (@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"
        c_insert_estoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        c_insert_estoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        c_insert_estoque.Parameters.Add("pqtde", SqlDbType.Int)
        c_insert_estoque.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim c_update_estoque As New SqlClient.SqlCommand
        c_update_estoque.Connection = cn
        ' Adds instead of overwriting, so the cancelled quantity is stacked on the store's current
        ' balance. Example: a balance of 7 and an item qtde of 2 give 9.
        c_update_estoque.CommandText = "update estoque set qtde=qtde+@pqtde where codigo=@pcodigo"
        c_update_estoque.Parameters.Add("pqtde", SqlDbType.Int)
        c_update_estoque.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim c_insert_estoquecc As New SqlClient.SqlCommand
        c_insert_estoquecc.Connection = cn
        ' One ledger row is written per returned item. The loop fills in cod_tipo 10 and uses the
        ' caller's sale date as dtmovimento.
        c_insert_estoquecc.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde) " &
                                                        "values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde)"
        c_insert_estoquecc.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        c_insert_estoquecc.Parameters.Add("pcod_loja", SqlDbType.Int)
        c_insert_estoquecc.Parameters.Add("pcod_produto", SqlDbType.Int)
        c_insert_estoquecc.Parameters.Add("pcod_modelo", SqlDbType.Int)
        c_insert_estoquecc.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c_insert_estoquecc.Parameters.Add("pqtde", SqlDbType.Int)

        ' ATUALIZAÇÃO DE REGISTROS ''''''''''''''''''''''''''''''''''''''''''''''' FINAL

        Dim c_delete_caixa_operacoes As New SqlClient.SqlCommand
        c_delete_caixa_operacoes.Connection = cn
        ' Used only in the cash-operation branch, after that operation's dependent rows are gone.
        c_delete_caixa_operacoes.CommandText = "delete from caixa_operacoes where codigo=@pcodigo"
        c_delete_caixa_operacoes.Parameters.Add("pcodigo", SqlDbType.Int)
        c_delete_caixa_operacoes.Parameters("pcodigo").Value = wn_chaveretaguarda

        ' LOGS ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' INICIO

        Dim c_insert_logs As New SqlClient.SqlCommand
        c_insert_logs.Connection = cn
        ' Audit-log insert. It is executed only when logs_tipo marks the chosen log type as
        ' active.
        c_insert_logs.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave,obs) " &
                                            "values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave,@pobs)"
        c_insert_logs.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c_insert_logs.Parameters.Add("pcod_origem", SqlDbType.Int)
        c_insert_logs.Parameters.Add("pcod_loja", SqlDbType.Int)
        c_insert_logs.Parameters.Add("pcod_usuario", SqlDbType.Int)
        c_insert_logs.Parameters.Add("pdata", SqlDbType.Date)
        c_insert_logs.Parameters.Add("phora", SqlDbType.VarChar)
        c_insert_logs.Parameters.Add("pndocumento", SqlDbType.VarChar)
        c_insert_logs.Parameters.Add("pchave", SqlDbType.Int)
        c_insert_logs.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim c_select_logs_tipo As New SqlClient.SqlCommand
        c_select_logs_tipo.Connection = cn
        c_select_logs_tipo.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        c_select_logs_tipo.Parameters.Add("pcodigo", SqlDbType.Int)

        ' LOGS '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' FINAL

        Dim c_insert_log_velmerex As New SqlClient.SqlCommand
        ' Bound to cn_aux and never given the transaction, so it still works after x_trans has
        ' been rolled back and cn closed.
        c_insert_log_velmerex.Connection = cn_aux
        c_insert_log_velmerex.CommandText = "insert into log_velmerex (descricao) values (@pdescricao)"
        c_insert_log_velmerex.Parameters.Add("pdescricao", SqlDbType.VarChar)

        ' REPOSITORIO SAT '''''''''''''''''''''''''''''''''''''''''''''''''''' INICIO

        Dim c_insert_repositoriosat As New SqlClient.SqlCommand
        c_insert_repositoriosat.Connection = cn
        ' Adds a new fiscal-repository row describing the cancellation coupon. It is used only
        ' when a cancellation key was supplied.
        c_insert_repositoriosat.CommandText = "insert into repositoriosat (cod_loja,cod_venda,dtemissao,valortotal,tipo,sat_chaveacesso,sat_chaveacessocancela,valorcupomsat,cnpjemissor,nfcenumero,nfceserie) " &
                                                "values (@pcod_loja,@pcod_venda,@pdtemissao,@pvalortotal,@ptipo,@psat_chaveacesso,@psat_chaveacessocancela,@pvalorcupomsat,@pcnpjemissor," &
                                                "@pnfcenumero,@pnfceserie)"
        c_insert_repositoriosat.Parameters.Add("pcod_loja", SqlDbType.Int)
        c_insert_repositoriosat.Parameters.Add("pcod_venda", SqlDbType.Int)
        c_insert_repositoriosat.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        c_insert_repositoriosat.Parameters.Add("pvalortotal", SqlDbType.Decimal)
        c_insert_repositoriosat.Parameters.Add("ptipo", SqlDbType.VarChar)
        c_insert_repositoriosat.Parameters.Add("psat_chaveacesso", SqlDbType.VarChar)
        c_insert_repositoriosat.Parameters.Add("psat_chaveacessocancela", SqlDbType.VarChar)
        c_insert_repositoriosat.Parameters.Add("pvalorcupomsat", SqlDbType.Decimal)
        c_insert_repositoriosat.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        c_insert_repositoriosat.Parameters.Add("pnfcenumero", SqlDbType.Int)
        c_insert_repositoriosat.Parameters.Add("pnfceserie", SqlDbType.Int)

        Dim c_select_repositoriosat As New SqlClient.SqlCommand
        c_select_repositoriosat.Connection = cn
        ' Takes the highest codigo for the sale. It runs straight after the insert, inside the
        ' same transaction, to pick the row just added as the parent of the XML row. This depends
        ' on codigo growing with each insert.
        c_select_repositoriosat.CommandText = "select top 1 codigo from repositoriosat where cod_venda=@pcod_venda order by codigo desc"
        c_select_repositoriosat.Parameters.Add("pcod_venda", SqlDbType.Int)

        Dim c_insert_repositoriosatxml As New SqlClient.SqlCommand
        c_insert_repositoriosatxml.Connection = cn
        c_insert_repositoriosatxml.CommandText = "insert into repositoriosatxml (cod_cabec,xmlsat) " &
                                                "values (@pcod_cabec,@pxmlsat)"
        c_insert_repositoriosatxml.Parameters.Add("pcod_cabec", SqlDbType.Int)
        c_insert_repositoriosatxml.Parameters.Add("pxmlsat", SqlDbType.VarChar)

        Dim c_update_repositoriosat As New SqlClient.SqlCommand
        c_update_repositoriosat.Connection = cn
        ' Writes the cancellation key onto every repository row already stored for the sale. It
        ' runs before the new "C" row is inserted, so that row keeps the swapped keys given to it.
        ' When no cancellation key was supplied, the value written is the trimmed empty key.
        c_update_repositoriosat.CommandText = "update repositoriosat set sat_chaveacessocancela=@psat_chaveacessocancela where cod_venda=@pcod_venda"
        c_update_repositoriosat.Parameters.Add("psat_chaveacessocancela", SqlDbType.VarChar)
        c_update_repositoriosat.Parameters.Add("pcod_venda", SqlDbType.Int)
        c_update_repositoriosat.Parameters("psat_chaveacessocancela").Value = wc_chaveacessocancela
        c_update_repositoriosat.Parameters("pcod_venda").Value = wn_chaveretaguarda

        ' REPOSITORIO SAT '''''''''''''''''''''''''''''''''''''''''''''''''''' FINAL

        ' EXPORT ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' INICIO

        Dim c_select_venda_cabecex As New SqlClient.SqlCommand
        c_select_venda_cabecex.Connection = cn
        ' The three -ex selects read the sale exactly as stored, before any delete, so the archive
        ' receives complete rows.
        c_select_venda_cabecex.CommandText = "select * from venda_cabec where codigo=@pcodigo"
        c_select_venda_cabecex.Parameters.Add("pcodigo", SqlDbType.Int)
        c_select_venda_cabecex.Parameters("pcodigo").Value = wn_chaveretaguarda

        Dim c_select_venda_itemex As New SqlClient.SqlCommand
        c_select_venda_itemex.Connection = cn
        c_select_venda_itemex.CommandText = "select * from venda_item where cod_venda=@pcod_venda"
        c_select_venda_itemex.Parameters.Add("pcod_venda", SqlDbType.Int)
        c_select_venda_itemex.Parameters("pcod_venda").Value = wn_chaveretaguarda

        Dim c_select_venda_financeiroex As New SqlClient.SqlCommand
        c_select_venda_financeiroex.Connection = cn
        c_select_venda_financeiroex.CommandText = "select * from venda_financeiro where cod_origem=@pcod_origem" & wc_adic
        c_select_venda_financeiroex.Parameters.Add("pcod_origem", SqlDbType.Int)
        c_select_venda_financeiroex.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c_select_venda_financeiroex.Parameters("pcod_origem").Value = wn_chaveretaguarda
        c_select_venda_financeiroex.Parameters("pcod_tipo").Value = wn_codvendatipo

        Dim c_insert_venda_cabecex As New SqlClient.SqlCommand
        c_insert_venda_cabecex.Connection = cn
        ' Archive header. Most columns are copied from the live row, but cod_loja comes from
        ' wn_codigoloja, and the three cancel fields come from the caller's date, hour text and
        ' reason.
        c_insert_venda_cabecex.CommandText = "insert into venda_cabecex " &
                                                "(codigo,cod_tipo,cod_loja,cod_usuario,cod_vendedor,cod_caixa,pedido,estacao,dtvenda,hrvenda," &
                                                "vldesconto,vlliquido,tiposn,comissao,bccomissao,cpfcnpj,dtcancela,hrcancela,motivocancela,valemercadoria,cod_funcionario) " &
                                                "values (@pcodigo,@pcod_tipo,@pcod_loja,@pcod_usuario,@pcod_vendedor,@pcod_caixa,@ppedido,@pestacao,@pdtvenda,@phrvenda," &
                                                "@pvldesconto,@pvlliquido,@ptiposn,@pcomissao,@pbccomissao,@pcpfcnpj,@pdtcancela,@phrcancela,@pmotivocancela,@pvalemercadoria,@pcod_funcionario)"
        c_insert_venda_cabecex.Parameters.Add("pcodigo", SqlDbType.Int)
        c_insert_venda_cabecex.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c_insert_venda_cabecex.Parameters.Add("pcod_loja", SqlDbType.Int)
        c_insert_venda_cabecex.Parameters.Add("pcod_usuario", SqlDbType.Int)
        c_insert_venda_cabecex.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        c_insert_venda_cabecex.Parameters.Add("pcod_caixa", SqlDbType.Int)
        c_insert_venda_cabecex.Parameters.Add("ppedido", SqlDbType.Int)
        c_insert_venda_cabecex.Parameters.Add("pestacao", SqlDbType.VarChar)
        c_insert_venda_cabecex.Parameters.Add("pdtvenda", SqlDbType.Date)
        c_insert_venda_cabecex.Parameters.Add("phrvenda", SqlDbType.Time)
        c_insert_venda_cabecex.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        c_insert_venda_cabecex.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        c_insert_venda_cabecex.Parameters.Add("ptiposn", SqlDbType.Bit)
        c_insert_venda_cabecex.Parameters.Add("pcomissao", SqlDbType.Decimal)
        c_insert_venda_cabecex.Parameters.Add("pbccomissao", SqlDbType.Decimal)
        c_insert_venda_cabecex.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        c_insert_venda_cabecex.Parameters.Add("pdtcancela", SqlDbType.Date)
        c_insert_venda_cabecex.Parameters.Add("phrcancela", SqlDbType.Time)
        c_insert_venda_cabecex.Parameters.Add("pmotivocancela", SqlDbType.VarChar)
        c_insert_venda_cabecex.Parameters.Add("pvalemercadoria", SqlDbType.Bit)
        c_insert_venda_cabecex.Parameters.Add("pcod_funcionario", SqlDbType.Int)

        Dim c_insert_venda_itemex As New SqlClient.SqlCommand
        c_insert_venda_itemex.Connection = cn
        ' Archive copy of each item, keeping the original codigo so the archive and the live rows
        ' share keys.
        c_insert_venda_itemex.CommandText = "insert into venda_itemex " &
                                                "(codigo,cod_venda,cod_produto,cod_operacao,qtde,precopadrao,desconto_v,precoliquido,precocusto) " &
                                                "values (@pcodigo,@pcod_venda,@pcod_produto,@pcod_operacao,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido,@pprecocusto)"
        c_insert_venda_itemex.Parameters.Add("pcodigo", SqlDbType.Int)
        c_insert_venda_itemex.Parameters.Add("pcod_venda", SqlDbType.Int)
        c_insert_venda_itemex.Parameters.Add("pcod_produto", SqlDbType.Int)
        c_insert_venda_itemex.Parameters.Add("pcod_operacao", SqlDbType.Int)
        c_insert_venda_itemex.Parameters.Add("pqtde", SqlDbType.Int)
        c_insert_venda_itemex.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        c_insert_venda_itemex.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        c_insert_venda_itemex.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        c_insert_venda_itemex.Parameters.Add("pprecocusto", SqlDbType.Decimal)

        Dim c_insert_venda_financeiroex As New SqlClient.SqlCommand
        c_insert_venda_financeiroex.Connection = cn
        ' Archive copy of the payment rows, again keeping their original codigo values.
        c_insert_venda_financeiroex.CommandText = "insert into venda_financeiroex " &
                                                "(codigo,cod_origem,cod_pagto,valor,parcelas,cod_tipo,cod_movimento,data,cod_loja,NSU,TEF,codbandeira) " &
                                                "values (@pcodigo,@pcod_origem,@pcod_pagto,@pvalor,@pparcelas,@pcod_tipo,@pcod_movimento,@pdata,@pcod_loja,@pNSU,@pTEF,@pcodbandeira)"
        c_insert_venda_financeiroex.Parameters.Add("pcodigo", SqlDbType.Int)
        c_insert_venda_financeiroex.Parameters.Add("pcod_origem", SqlDbType.Int)
        c_insert_venda_financeiroex.Parameters.Add("pcod_pagto", SqlDbType.Int)
        c_insert_venda_financeiroex.Parameters.Add("pvalor", SqlDbType.Decimal)
        c_insert_venda_financeiroex.Parameters.Add("pparcelas", SqlDbType.Int)
        c_insert_venda_financeiroex.Parameters.Add("pcod_tipo", SqlDbType.Int)
        c_insert_venda_financeiroex.Parameters.Add("pcod_movimento", SqlDbType.Int)
        c_insert_venda_financeiroex.Parameters.Add("pdata", SqlDbType.Date)
        c_insert_venda_financeiroex.Parameters.Add("pcod_loja", SqlDbType.Int)
        c_insert_venda_financeiroex.Parameters.Add("pNSU", SqlDbType.VarChar)
        c_insert_venda_financeiroex.Parameters.Add("pTEF", SqlDbType.Bit)
        c_insert_venda_financeiroex.Parameters.Add("pcodbandeira", SqlDbType.VarChar)
        ' EXPORT '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' FINAL

        ' CANCELA SACOLA '''''''''''''''''''''''''''''''''''''''''''''''''''' INICIO
        Dim c_update_sacola_cabec As New SqlClient.SqlCommand
        c_update_sacola_cabec.Connection = cn
        ' Puts the linked bag back to status 2 and clears its order and sale links, so it no
        ' longer points at the deleted sale. It is skipped when wn_codigosacola is 0.
        c_update_sacola_cabec.CommandText = "update sacola_cabec set cod_status=2,pedidoefetivou=null,cod_venda=null where codigo=@pcodigo"
        c_update_sacola_cabec.Parameters.Add("pcodigo", SqlDbType.Int)
        c_update_sacola_cabec.Parameters("pcodigo").Value = wn_codigosacola
        ' CANCELA SACOLA ''''''''''''''''''''''''''''''''''''''''''''''''''''' FINAL

        ' BACK DATA '''''''''''''''''''''''''''''''''''''''''''''''''''''''''' INICIO
        Dim c_update_cp_extrato As New SqlClient.SqlCommand
        c_update_cp_extrato.Connection = cn
        ' Detaches statement lines from the titles about to be deleted. It must run before the
        ' title and note deletes, because its subqueries find those titles through the cp_nota
        ' rows linked to the operation.
        c_update_cp_extrato.CommandText = "update cp_extrato set cod_titulo=null where cod_titulo in " &
                                                "(select codigo from cp_titulo where cod_nota in " &
                                                "(select codigo from cp_nota where cod_caixaoperacoes=@pcod_caixaoperacoes))"
        c_update_cp_extrato.Parameters.Add("pcod_caixaoperacoes", SqlDbType.Int)
        c_update_cp_extrato.Parameters("pcod_caixaoperacoes").Value = wn_chaveretaguarda
        ' ------
        Dim c_delete_cp_nota As New SqlClient.SqlCommand
        c_delete_cp_nota.Connection = cn
        c_delete_cp_nota.CommandText = "delete from cp_nota where cod_caixaoperacoes=@pcod_caixaoperacoes"
        c_delete_cp_nota.Parameters.Add("pcod_caixaoperacoes", SqlDbType.Int)
        c_delete_cp_nota.Parameters("pcod_caixaoperacoes").Value = wn_chaveretaguarda
        ' ------
        Dim c_delete_cp_titulo As New SqlClient.SqlCommand
        c_delete_cp_titulo.Connection = cn
        ' Titles are found through their notes, so this delete has to run before the cp_nota
        ' delete. In the reverse order the subquery would match nothing and the titles would
        ' remain.
        c_delete_cp_titulo.CommandText = "delete from cp_titulo where cod_nota in " &
                                                "(select codigo from cp_nota where cod_caixaoperacoes=@pcod_caixaoperacoes)"
        c_delete_cp_titulo.Parameters.Add("pcod_caixaoperacoes", SqlDbType.Int)
        c_delete_cp_titulo.Parameters("pcod_caixaoperacoes").Value = wn_chaveretaguarda
        ' BACK DATA '''''''''''''''''''''''''''''''''''''''''''''''''''''''''' FINAL

        ' BACK WHATSAPP ''''''''''''''''''''''''''''''''''''''''''''''''''''' INICIO
        Dim c_update_mp_pedido As New SqlClient.SqlCommand
        c_update_mp_pedido.Connection = cn
        ' Unlinks orders from the sale instead of deleting them. It is the first write in the sale
        ' branch.
        c_update_mp_pedido.CommandText = "update mp_pedido set cod_venda=null where cod_venda=@pcodigo"
        c_update_mp_pedido.Parameters.Add("pcodigo", SqlDbType.Int)
        c_update_mp_pedido.Parameters("pcodigo").Value = wn_chaveretaguarda
        ' BACK WHATSAPP '''''''''''''''''''''''''''''''''''''''''''''''''''' FINAL

        Dim x_trans As SqlClient.SqlTransaction
        Dim wd_hoje As Date = Today
        Dim wc_hr As String = ""

        Dim wn_registro_tipo As Integer
        Dim wc_tp_venda As String = ""

        ' Trimming makes a key made only of spaces count as absent in the empty-string tests
        ' below.
        wc_chaveacesso = Trim(wc_chaveacesso)
        wc_chaveacessocancela = Trim(wc_chaveacessocancela)

        Dim wn_codigorepositoriosat As Integer = 0
        Try
            ' Opening the connection, starting the transaction and binding the commands are in
            ' their own Try, so a failure here returns before any data is touched, with sucesso
            ' still False and the exception text as the message. Every command on cn must carry
            ' x_trans, because SqlClient rejects a command without it while the connection has a
            ' pending local transaction.
            abrir_cnSQL(cn)

            x_trans = cn.BeginTransaction

            c_select_venda_cabec.Transaction = x_trans
            c_select_caixa_operacoes.Transaction = x_trans
            c_select_data_agora.Transaction = x_trans
            c_select_venda_tipo.Transaction = x_trans
            c_select_venda_itemx.Transaction = x_trans
            c_delete_venda_cabec.Transaction = x_trans
            c_delete_venda_item.Transaction = x_trans
            c_delete_venda_financeiro.Transaction = x_trans
            c_delete_venda_parcelas.Transaction = x_trans
            c_delete_venda_parcelasD.Transaction = x_trans
            c_select_estoque.Transaction = x_trans
            c_insert_estoque.Transaction = x_trans
            c_update_estoque.Transaction = x_trans
            c_insert_estoquecc.Transaction = x_trans
            c_delete_caixa_operacoes.Transaction = x_trans
            c_insert_logs.Transaction = x_trans
            c_select_logs_tipo.Transaction = x_trans
            c_insert_repositoriosat.Transaction = x_trans
            c_select_repositoriosat.Transaction = x_trans
            c_insert_repositoriosatxml.Transaction = x_trans
            c_update_repositoriosat.Transaction = x_trans
            c_select_venda_cabecex.Transaction = x_trans
            c_select_venda_itemex.Transaction = x_trans
            c_select_venda_financeiroex.Transaction = x_trans
            c_insert_venda_cabecex.Transaction = x_trans
            c_insert_venda_itemex.Transaction = x_trans
            c_insert_venda_financeiroex.Transaction = x_trans
            c_update_sacola_cabec.Transaction = x_trans
            c_update_cp_extrato.Transaction = x_trans
            c_delete_cp_nota.Transaction = x_trans
            c_delete_cp_titulo.Transaction = x_trans
            c_update_mp_pedido.Transaction = x_trans

        Catch ex As Exception
            fechar_cn(cn)
            vt.Rows(0).Item("mensagem") = ex.Message
            Return vt
        End Try

        Try
            wn_codigo = 0
            ' Zero selects the sale path. Any other value means the key names a caixa_operacoes
            ' record.
            If wn_codvendamovimento = 0 Then
                wn_codigo = c_select_venda_cabec.ExecuteScalar
            Else
                wn_codigo = c_select_caixa_operacoes.ExecuteScalar
            End If
            ' Nothing to cancel. The empty transaction is committed and the call reports success,
            ' so repeating a cancellation that already went through does not fail.
            If wn_codigo = 0 Then
                x_trans.Commit()
                fechar_cn(cn)
                vt.Rows(0).Item("chave") = 0
                vt.Rows(0).Item("sucesso") = True
                Return vt
            End If

            ' wd_hoje first holds the server's full timestamp, so the hour and minute can be taken
            ' from it. After that it is passed through data_sem_hora and used as the log date.
            ' Example: a server time of 14:07 gives wc_hr built from 14 and 7, each passed through
            ' strzeron with width 2 and joined by a colon.
            wd_hoje = c_select_data_agora.ExecuteScalar
            wc_hr = strzeron(Hour(wd_hoje), 2) + ":" + strzeron(Minute(wd_hoje), 2)
            wd_hoje = data_sem_hora(wd_hoje)

            If wn_codvendamovimento = 0 Then
                ' Sale branch. Stock is returned first, then the sale is archived, then the live
                ' rows are removed, all inside x_trans.
                da = New SqlClient.SqlDataAdapter(c_select_venda_itemx)
                da.Fill(vt_item)
                Dim x As DataRow
                Dim wn_cod_estoque As Integer
                ' A sale with no items skips this loop and returns nothing to stock.
                For ii As Integer = 0 To vt_item.Rows.Count - 1
                    x = vt_item.Rows(ii)
                    wn_cod_estoque = 0
                    c_select_estoque.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                    c_select_estoque.Parameters("pcod_produto").Value = x.Item("cod_produto")
                    ' If no row matches, wn_cod_estoque stays 0 and the product gets a new estoque
                    ' row. If several rows match, only the first one read is updated.
                    dr_estoque = c_select_estoque.ExecuteReader()
                    If dr_estoque.Read = True Then
                        wn_cod_estoque = dr_estoque.GetInt32(0)
                    End If
                    ' The reader must be closed before the next command runs on cn, since the
                    ' connection holds only one open reader unless multiple active result sets are
                    ' enabled.
                    dr_estoque.Close()
                    If wn_cod_estoque = 0 Then
                        c_insert_estoque.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                        c_insert_estoque.Parameters("pcod_produto").Value = x.Item("cod_produto")
                        c_insert_estoque.Parameters("pqtde").Value = x.Item("qtde")
                        c_insert_estoque.Parameters("pcod_modelo").Value = x.Item("cod_modelo")
                        c_insert_estoque.ExecuteNonQuery()
                    Else
                        c_update_estoque.Parameters("pqtde").Value = x.Item("qtde")
                        c_update_estoque.Parameters("pcodigo").Value = wn_cod_estoque
                        c_update_estoque.ExecuteNonQuery()
                    End If
                    ' The movement is dated with the caller's sale date, not with the server date
                    ' read above.
                    c_insert_estoquecc.Parameters("pdtmovimento").Value = wd_datavenda
                    c_insert_estoquecc.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                    c_insert_estoquecc.Parameters("pcod_produto").Value = x.Item("cod_produto")
                    c_insert_estoquecc.Parameters("pcod_modelo").Value = x.Item("cod_modelo")
                    ' Fixed movement type 10 is written on every ledger row created by this
                    ' return.
                    c_insert_estoquecc.Parameters("pcod_tipo").Value = 10
                    c_insert_estoquecc.Parameters("pqtde").Value = x.Item("qtde")
                    c_insert_estoquecc.ExecuteNonQuery()
                    x = Nothing
                Next

                da = New SqlClient.SqlDataAdapter(c_select_venda_cabecex)
                da.Fill(t_venda_cabec)
                da = New SqlClient.SqlDataAdapter(c_select_venda_itemex)
                da.Fill(t_venda_item)
                ' The financial archive copies the same rows the delete further down removes,
                ' using the range filter built in wc_adic.
                da = New SqlClient.SqlDataAdapter(c_select_venda_financeiroex)
                da.Fill(t_venda_financeiro)

                ' Rows(0) exists because the count check above found the header within the same
                ' transaction.
                Dim r_itemcabec As DataRow = t_venda_cabec.Rows(0)

                c_insert_venda_cabecex.Parameters("pcodigo").Value = r_itemcabec.Item("codigo")
                c_insert_venda_cabecex.Parameters("pcod_tipo").Value = r_itemcabec.Item("cod_tipo")
                c_insert_venda_cabecex.Parameters("pcod_loja").Value = wn_codigoloja
                c_insert_venda_cabecex.Parameters("pcod_usuario").Value = r_itemcabec.Item("cod_usuario")
                c_insert_venda_cabecex.Parameters("pcod_vendedor").Value = r_itemcabec.Item("cod_vendedor")
                c_insert_venda_cabecex.Parameters("pcod_caixa").Value = r_itemcabec.Item("cod_caixa")
                c_insert_venda_cabecex.Parameters("ppedido").Value = r_itemcabec.Item("pedido")
                c_insert_venda_cabecex.Parameters("pestacao").Value = r_itemcabec.Item("estacao")
                c_insert_venda_cabecex.Parameters("pdtvenda").Value = r_itemcabec.Item("dtvenda")
                c_insert_venda_cabecex.Parameters("phrvenda").Value = r_itemcabec.Item("hrvenda")
                c_insert_venda_cabecex.Parameters("pvldesconto").Value = r_itemcabec.Item("vldesconto")
                c_insert_venda_cabecex.Parameters("pvlliquido").Value = r_itemcabec.Item("vlliquido")
                c_insert_venda_cabecex.Parameters("ptiposn").Value = r_itemcabec.Item("tiposn")
                c_insert_venda_cabecex.Parameters("pcomissao").Value = r_itemcabec.Item("comissao")
                c_insert_venda_cabecex.Parameters("pbccomissao").Value = r_itemcabec.Item("bccomissao")
                c_insert_venda_cabecex.Parameters("pcpfcnpj").Value = r_itemcabec.Item("cpfcnpj")
                c_insert_venda_cabecex.Parameters("pdtcancela").Value = wd_dtcancela
                c_insert_venda_cabecex.Parameters("phrcancela").Value = wc_hrcancela
                c_insert_venda_cabecex.Parameters("pmotivocancela").Value = wc_motivocancela
                c_insert_venda_cabecex.Parameters("pvalemercadoria").Value = r_itemcabec.Item("valemercadoria")
                c_insert_venda_cabecex.Parameters("pcod_funcionario").Value = r_itemcabec.Item("cod_funcionario")
                c_insert_venda_cabecex.ExecuteNonQuery()

                r_itemcabec = Nothing

                Dim r_vendaitem As DataRow

                For ii As Integer = 0 To t_venda_item.Rows.Count - 1
                    r_vendaitem = t_venda_item.Rows(ii)

                    c_insert_venda_itemex.Parameters("pcodigo").Value = r_vendaitem.Item("codigo")
                    c_insert_venda_itemex.Parameters("pcod_venda").Value = r_vendaitem.Item("cod_venda")
                    c_insert_venda_itemex.Parameters("pcod_produto").Value = r_vendaitem.Item("cod_produto")
                    c_insert_venda_itemex.Parameters("pcod_operacao").Value = r_vendaitem.Item("cod_operacao")
                    c_insert_venda_itemex.Parameters("pqtde").Value = r_vendaitem.Item("qtde")
                    c_insert_venda_itemex.Parameters("pprecopadrao").Value = r_vendaitem.Item("precopadrao")
                    c_insert_venda_itemex.Parameters("pdesconto_v").Value = r_vendaitem.Item("desconto_v")
                    c_insert_venda_itemex.Parameters("pprecoliquido").Value = r_vendaitem.Item("precoliquido")
                    c_insert_venda_itemex.Parameters("pprecocusto").Value = r_vendaitem.Item("precocusto")
                    c_insert_venda_itemex.ExecuteNonQuery()

                    r_vendaitem = Nothing
                Next

                Dim r_itemfinanceiro As DataRow

                For ii As Integer = 0 To t_venda_financeiro.Rows.Count - 1
                    r_itemfinanceiro = t_venda_financeiro.Rows(ii)

                    c_insert_venda_financeiroex.Parameters("pcodigo").Value = r_itemfinanceiro.Item("codigo")
                    c_insert_venda_financeiroex.Parameters("pcod_origem").Value = r_itemfinanceiro.Item("cod_origem")
                    c_insert_venda_financeiroex.Parameters("pcod_pagto").Value = r_itemfinanceiro.Item("cod_pagto")
                    c_insert_venda_financeiroex.Parameters("pvalor").Value = r_itemfinanceiro.Item("valor")
                    c_insert_venda_financeiroex.Parameters("pparcelas").Value = r_itemfinanceiro.Item("parcelas")
                    c_insert_venda_financeiroex.Parameters("pcod_tipo").Value = r_itemfinanceiro.Item("cod_tipo")
                    c_insert_venda_financeiroex.Parameters("pcod_movimento").Value = r_itemfinanceiro.Item("cod_movimento")
                    c_insert_venda_financeiroex.Parameters("pdata").Value = r_itemfinanceiro.Item("data")
                    c_insert_venda_financeiroex.Parameters("pcod_loja").Value = r_itemfinanceiro.Item("cod_loja")
                    c_insert_venda_financeiroex.Parameters("pNSU").Value = r_itemfinanceiro.Item("NSU")
                    c_insert_venda_financeiroex.Parameters("pTEF").Value = r_itemfinanceiro.Item("TEF")
                    c_insert_venda_financeiroex.Parameters("pcodbandeira").Value = r_itemfinanceiro.Item("codbandeira")
                    c_insert_venda_financeiroex.ExecuteNonQuery()

                    r_itemfinanceiro = Nothing
                Next

                ' Delete order: order links, items, installments (sale types up to 3 only),
                ' payments, bag reset, header, then the repository update. Dependents go before
                ' the header, so no remaining row refers to a deleted sale.
                c_update_mp_pedido.ExecuteNonQuery()
                c_delete_venda_item.ExecuteNonQuery()
                If wn_codvendatipo <= 3 Then
                    c_delete_venda_parcelas.ExecuteNonQuery()
                End If
                c_delete_venda_financeiro.ExecuteNonQuery()
                If wn_codigosacola <> 0 Then c_update_sacola_cabec.ExecuteNonQuery()
                c_delete_venda_cabec.ExecuteNonQuery()
                c_update_repositoriosat.ExecuteNonQuery()

                ' gera mensagem ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' INICIO
                If wc_chaveacessocancela <> "" Then
                    ' A "C" row is added only when a cancellation key exists. Its keys are swapped
                    ' relative to the sale: sat_chaveacesso gets the cancellation key and
                    ' sat_chaveacessocancela gets the original key. valorcupomsat comes from
                    ' retorna_valor_cupom_sat applied to the supplied XML, while valortotal takes
                    ' wn_valoroperacao.
                    c_insert_repositoriosat.Parameters("pcod_loja").Value = wn_codigoloja
                    c_insert_repositoriosat.Parameters("pcod_venda").Value = wn_chaveretaguarda
                    c_insert_repositoriosat.Parameters("pdtemissao").Value = wd_datavenda
                    c_insert_repositoriosat.Parameters("pvalortotal").Value = wn_valoroperacao
                    c_insert_repositoriosat.Parameters("ptipo").Value = "C"
                    c_insert_repositoriosat.Parameters("psat_chaveacesso").Value = wc_chaveacessocancela
                    c_insert_repositoriosat.Parameters("psat_chaveacessocancela").Value = wc_chaveacesso
                    c_insert_repositoriosat.Parameters("pvalorcupomsat").Value = retorna_valor_cupom_sat(wc_xmlsat)
                    c_insert_repositoriosat.Parameters("pcnpjemissor").Value = wc_cnpjemissor
                    c_insert_repositoriosat.Parameters("pnfcenumero").Value = wn_nfcenumero
                    c_insert_repositoriosat.Parameters("pnfceserie").Value = wn_nfceserie
                    c_insert_repositoriosat.ExecuteNonQuery()

                    c_select_repositoriosat.Parameters("pcod_venda").Value = wn_chaveretaguarda
                    ' The codigo returned here links the XML row to the repository row just
                    ' inserted.
                    wn_codigorepositoriosat = c_select_repositoriosat.ExecuteScalar
                    c_insert_repositoriosatxml.Parameters("pcod_cabec").Value = wn_codigorepositoriosat
                    c_insert_repositoriosatxml.Parameters("pxmlsat").Value = wc_xmlsat
                    c_insert_repositoriosatxml.ExecuteNonQuery()
                End If
                ' gera mensagem '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' FINAL

                wn_registro_tipo = 51
            Else
                ' Cash-operation branch. Installments are removed by operation number for types 4
                ' and above.
                If wn_codvendatipo >= 4 Then
                    c_delete_venda_parcelasD.ExecuteNonQuery()
                End If
                If wn_codvendatipo = 6 Then
                    ' Type 6 also removes payable notes and titles. The statement-line unlink goes
                    ' first, then titles, then notes, for the reasons given where those commands
                    ' are built.
                    c_update_cp_extrato.ExecuteNonQuery()
                    c_delete_cp_titulo.ExecuteNonQuery()
                    c_delete_cp_nota.ExecuteNonQuery()
                End If
                ' Payments, limited again by the wc_adic range, and the operation record itself
                ' are deleted last.
                c_delete_venda_financeiro.ExecuteNonQuery()
                c_delete_caixa_operacoes.ExecuteNonQuery()
                wn_registro_tipo = 52
            End If

            ' The log text starts with the type description, then the amount with two decimals in
            ' the current culture's number format. Example: 1234.5 appears as 1,234.50 under an
            ' English culture.
            wc_tp_venda = c_select_venda_tipo.ExecuteScalar
            wc_tp_venda = wc_tp_venda + " (R$ " + Format(wn_valoroperacao, "n2") + ")"
            ' Coupon keys are appended only when an original key exists. Without a cancellation
            ' key, the text records that the original coupon was not cancelled.
            If wc_chaveacesso <> "" Then
                If wc_chaveacessocancela <> "" Then
                    wc_tp_venda = wc_tp_venda + " - Cupom Original: " + wc_chaveacesso +
                                " - Cupom Cancelamento: " + wc_chaveacessocancela
                Else
                    wc_tp_venda = wc_tp_venda + " - Cupom Original: " + wc_chaveacesso +
                                " - Cupom Cancelamento: CUPOM ORIGINAL NÃO FOI CANCELADO"
                End If
            End If
            ' gera log
            c_select_logs_tipo.Parameters("pcodigo").Value = wn_registro_tipo
            ' The ativo flag in logs_tipo decides whether log type 51 (sale) or 52 (operation) is
            ' written at all.
            If c_select_logs_tipo.ExecuteScalar = True Then
                c_insert_logs.Parameters("pcod_tipo").Value = wn_registro_tipo
                ' Origin 5 and zero for document and key are fixed for this routine. Date and hour
                ' come from the server clock read earlier.
                c_insert_logs.Parameters("pcod_origem").Value = 5
                c_insert_logs.Parameters("pcod_loja").Value = wn_codigoloja
                c_insert_logs.Parameters("pcod_usuario").Value = wn_codigousuario
                c_insert_logs.Parameters("pdata").Value = wd_hoje
                c_insert_logs.Parameters("phora").Value = wc_hr
                c_insert_logs.Parameters("pndocumento").Value = 0
                c_insert_logs.Parameters("pchave").Value = 0
                c_insert_logs.Parameters("pobs").Value = wc_tp_venda
                c_insert_logs.ExecuteNonQuery()
            End If

            ' The commit comes only after the log insert, so a failing log write rolls back the
            ' whole cancellation.
            x_trans.Commit()

            fechar_cn(cn)

            vt.Rows(0).Item("chave") = 0
            vt.Rows(0).Item("sucesso") = True

        Catch ex As Exception
            ' Any failure after the transaction starts undoes every change. The message comes from
            ' Err.Description, which holds the text of the exception just caught.
            x_trans.Rollback()
            fechar_cn(cn)
            vt.Rows(0).Item("chave") = 0
            vt.Rows(0).Item("sucesso") = False
            vt.Rows(0).Item("mensagem") = Err.Description

            ' grava log no velmerex

            Try
                ' Best-effort error record on the separate connection. Any error here is
                ' swallowed, so the caller still gets the original failure message.
                cn_aux.Open()
                c_insert_log_velmerex.Parameters("pdescricao").Value = "venda_fila_cancelamento - " & Err.Description
                c_insert_log_velmerex.ExecuteNonQuery()
                cn_aux.Close()
            Catch ex_1 As Exception
            Finally
                cn_aux.Close()
            End Try
        End Try
        ' Reached after both a commit and a caught failure. The early exits for open errors and
        ' missing records return before this point.
        Return vt
    End Function
End Module
End Namespace
