' Records goods received against a purchase order (pedcompra) in one SQL Server transaction. It
' inserts a pedcompra_recebecabec header and then, for each color model row, refreshes dates, cost
' and prices and the price history. For each product row it adds the received quantity to
' pedcompra_item and estoque and writes detail and movement rows. It then recomputes the order
' totals and status, optionally writes a log row, and applies NCM tax data and brand CNPJ values.
' Every command is built on one connection and enlisted in one transaction, so everything commits
' together or is rolled back. Changes other lojas must pick up are queued per active loja in the
' *_atualiza tables, with that loja's comunica counter raised.
Imports DalreNix
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Returns True only after the transaction commits, and False if opening the connection,
    ''' starting the transaction or any later statement fails. tbModelos needs codigo, precocusto,
    ''' qtdmodelocor, precovenda and precoparcelado. tbProdutos needs codigo (the pedcompra_item
    ''' key), cod_produto, cod_modelo, qtdepedida, recebido, precocusto_pedido and
    ''' precovenda_pedido. tbNCM needs codigo, ncm, itotal, ifederal and iestadual. tbMarcas needs
    ''' codigo and cnpj. Stock goes to wn_codigolojaentradaestoque, while the header and the log use
    ''' wn_codigoloja.
    ''' </summary>
    Public Function recebimento_pedido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedido As Integer, ByVal wn_codigousuario As Integer, ByVal wc_ndocumento As String, ByVal wn_numeronf As Integer, ByVal wn_valornf As Single, ByVal wd_emissaonf As Date, ByVal tbModelos As DataTable, ByVal tbProdutos As DataTable, ByVal tbNCM As DataTable, ByVal wl_logqtdok As Boolean, ByVal wl_outradata As Boolean, ByVal wd_outradata As Date, ByVal tbMarcas As DataTable, ByVal wc_chaveacesso As String, ByVal wn_chavefornecedor As Integer, ByVal wc_serienf As String, ByVal wn_codigolojaentradaestoque As Integer, ByVal wn_vicmsnota As Single, ByVal wn_vicmspedido As Single) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = WebServiceLocal.string_conexao(wn_registro)
        ' Starts True but is overwritten in both branches of the main Try, so the result reflects
        ' only the commit or the failure.
        Dim lRetorno As Boolean = True
        ' i and l are reused as loop counters by every outer and inner loop below, which is
        ' possible because the loops never nest on the same variable.
        Dim i, l As Integer
        '------------------------------------
        Dim dtHora As Date = Today
        Dim nCodEstoque As Integer = 0
        ' True means no estoque row exists yet for the product in the stock loja, so one must be
        ' inserted. It is reset for every product row.
        Dim nAtualizaEstoqueLojaPedido As Boolean = True
        ' wn_total, wn_recebido and wn_saldo receive the order-wide sums of the pedcompra_item
        ' columns after all product rows have been applied.
        Dim wn_total As Integer = 0
        Dim wn_recebido As Integer = 0
        Dim wn_saldo As Integer = 0
        Dim wd_date As Date = Today
        ' Defaults to 2 and is lowered to 1 only when some item of the order still has qtde
        ' different from recebido. An order with no items therefore also ends with status 2.
        Dim wn_status As Integer = 2
        Dim cHora As String
        Dim wn_tipolog, nCodRecebeCabec As Integer
        '------------------------------------
        Dim cmd_datahora As New SqlCommand
        cmd_datahora.Connection = cn
        ' Reads the database server's clock, so the log date and hour come from the server rather
        ' than the calling machine.
        cmd_datahora.CommandText = "select getdate()"
        '------------------------------------
        Dim cmd_consulta_modelocor As New SqlCommand
        cmd_consulta_modelocor.Connection = cn
        ' Reads the stored first date and current precovenda before the update below, so the old
        ' price can be compared with the incoming one.
        cmd_consulta_modelocor.CommandText = "select dtrecebepri,precovenda from modelo_cor where codigo=@pcodigo"
        cmd_consulta_modelocor.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim dr_modelocor As SqlDataReader
        '---------------------------------------------
        Dim cmd_update_modelocor As New SqlCommand
        cmd_update_modelocor.Connection = cn
        cmd_update_modelocor.CommandText = "update modelo_cor set dtrecebepri=@pdtrecebepri,dtrecebeult=@pdtrecebeult,precovenda=@pprecovenda,precovendainicial=@pprecovendainicial,precocusto=@pprecocusto,precoparcelado=@pprecoparcelado where codigo=@pcodigo"
        cmd_update_modelocor.Parameters.Add("pdtrecebepri", SqlDbType.Date)
        cmd_update_modelocor.Parameters.Add("pdtrecebeult", SqlDbType.Date)
        cmd_update_modelocor.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        cmd_update_modelocor.Parameters.Add("pprecovendainicial", SqlDbType.Decimal)
        cmd_update_modelocor.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmd_update_modelocor.Parameters.Add("pprecoparcelado", SqlDbType.Decimal)
        cmd_update_modelocor.Parameters.Add("pcodigo", SqlDbType.Int)
        '------------------------------------
        Dim cmd_update_pedcomprapedidoitens As New SqlCommand
        cmd_update_pedcomprapedidoitens.Connection = cn
        ' In a SQL UPDATE the right-hand side sees the old recebido, so saldo becomes the new qtde
        ' minus the total received. Example: qtde 10, already recebido 3, receiving 4 gives
        ' recebido 7 and saldo 10-3-4 = 3.
        cmd_update_pedcomprapedidoitens.CommandText = "update pedcompra_item set qtde=@pqtde,recebido=recebido+@precebido,saldo=@pqtde-recebido-@precebido where codigo=@pcodigo"
        cmd_update_pedcomprapedidoitens.Parameters.Add("pqtde", SqlDbType.Int)
        cmd_update_pedcomprapedidoitens.Parameters.Add("precebido", SqlDbType.Int)
        cmd_update_pedcomprapedidoitens.Parameters.Add("pcodigo", SqlDbType.Int)
        '------------------------------------
        Dim cmd_insert_recebecabec As New SqlCommand
        cmd_insert_recebecabec.Connection = cn
        ' A supplier key of 0 is stored as NULL here (see the IIf below). The single-precision
        ' invoice and ICMS values are sent through Decimal parameters.
        cmd_insert_recebecabec.CommandText = "insert into pedcompra_recebecabec (cod_pedcompra,cod_loja,data,usuario,numeronf,valornf,emissaonf,chavecnpjfornecedor,chaveacessonfe,serienf,cod_lojaestoque,vicmsnota,vicmspedido) values (@pcod_pedcompra,@pcod_loja,@pdata,@pusuario,@pnumeronf,@pvalornf,@pemissaonf,@pchavecnpjfornecedor,@pchaveacessonfe,@pserienf,@pcod_lojaestoque,@pvicmsnota,@pvicmspedido)"
        cmd_insert_recebecabec.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cmd_insert_recebecabec.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_insert_recebecabec.Parameters.Add("pdata", SqlDbType.Date)
        cmd_insert_recebecabec.Parameters.Add("pusuario", SqlDbType.Int)
        cmd_insert_recebecabec.Parameters.Add("pnumeronf", SqlDbType.Int)
        cmd_insert_recebecabec.Parameters.Add("pvalornf", SqlDbType.Decimal)
        cmd_insert_recebecabec.Parameters.Add("pemissaonf", SqlDbType.Date)
        cmd_insert_recebecabec.Parameters.Add("pchavecnpjfornecedor", SqlDbType.Int)
        cmd_insert_recebecabec.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)
        cmd_insert_recebecabec.Parameters.Add("pserienf", SqlDbType.VarChar)
        cmd_insert_recebecabec.Parameters.Add("pcod_lojaestoque", SqlDbType.Int)
        cmd_insert_recebecabec.Parameters.Add("pvicmsnota", SqlDbType.Decimal)
        cmd_insert_recebecabec.Parameters.Add("pvicmspedido", SqlDbType.Decimal)
        '---------------------------------
        Dim cmd_select_recebecabec As New SqlCommand
        cmd_select_recebecabec.Connection = cn
        ' Takes the highest codigo for this order and loja. Because it runs inside the same
        ' transaction right after the insert, it returns the header just written for this call.
        cmd_select_recebecabec.CommandText = "select top 1 codigo from pedcompra_recebecabec where cod_pedcompra=@pcod_pedcompra and cod_loja=@pcod_loja order by codigo desc"
        cmd_select_recebecabec.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cmd_select_recebecabec.Parameters.Add("pcod_loja", SqlDbType.Int)
        '-----------------------------------
        Dim cmd_insert_recebeitens As New SqlCommand
        cmd_insert_recebeitens.Connection = cn
        ' One detail row per product row links to the header and keeps the order's cost and sale
        ' prices, not the recalculated model cost.
        cmd_insert_recebeitens.CommandText = "insert into pedcompra_recebeitens (cod_recebecabec,cod_produto,recebido,precocusto,precovenda) values (@pcod_recebecabec,@pcod_produto,@precebido,@pprecocusto,@pprecovenda)"
        cmd_insert_recebeitens.Parameters.Add("pcod_recebecabec", SqlDbType.Int)
        cmd_insert_recebeitens.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmd_insert_recebeitens.Parameters.Add("precebido", SqlDbType.Int)
        cmd_insert_recebeitens.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmd_insert_recebeitens.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        '---------------------------------------
        Dim cmd_select_pedcompra_item As New SqlCommand
        cmd_select_pedcompra_item.Connection = cn
        ' isnull turns an order with no items into zeros instead of NULL, which GetInt32 could not
        ' read.
        cmd_select_pedcompra_item.CommandText = "select isnull(sum(qtde),0) as qtdetotal,isnull(sum(recebido),0) as recebidototal,isnull(sum(saldo),0) as saldototal from pedcompra_item where cod_pedcompra=@pcod_pedcompra"
        cmd_select_pedcompra_item.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        ' The order key is fixed for the whole call, so the two order-level queries get their
        ' value once here, while the other commands are re-parameterized per row.
        cmd_select_pedcompra_item.Parameters("pcod_pedcompra").Value = wn_codigopedido
        Dim dr_select_pedcompra_item As SqlDataReader
        '----------------------------------------
        Dim cmd_saldonaozero As New SqlCommand
        cmd_saldonaozero.Connection = cn
        ' Any row returned means at least one item is not exactly fully received, which selects
        ' status 1.
        cmd_saldonaozero.CommandText = "select top 1 codigo from pedcompra_item where qtde<>recebido and cod_pedcompra=@pcod_pedcompra"
        cmd_saldonaozero.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cmd_saldonaozero.Parameters("pcod_pedcompra").Value = wn_codigopedido
        Dim dr_saldonaozero As SqlDataReader
        '-----------------------------------
        Dim cmd_update_pedcompra As New SqlCommand
        cmd_update_pedcompra.Connection = cn
        cmd_update_pedcompra.CommandText = "update pedcompra set qtde=@pqtde,recebido=@precebido,saldo=@psaldo,cod_status=@pcod_status where codigo=@pcodigo"
        cmd_update_pedcompra.Parameters.Add("pqtde", SqlDbType.Int)
        cmd_update_pedcompra.Parameters.Add("precebido", SqlDbType.Int)
        cmd_update_pedcompra.Parameters.Add("psaldo", SqlDbType.Int)
        cmd_update_pedcompra.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd_update_pedcompra.Parameters.Add("pcodigo", SqlDbType.Int)
        '------------------------------------
        Dim cmd_select_estoque As New SqlCommand
        cmd_select_estoque.Connection = cn
        ' Finds the estoque row for one product in one loja; the result decides between the insert
        ' and the additive update below.
        cmd_select_estoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmd_select_estoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_select_estoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim dr_select_estoque As SqlDataReader
        '----------------------------------
        Dim cmd_insert_estoque As New SqlCommand
        cmd_insert_estoque.Connection = cn
        cmd_insert_estoque.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values (@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"
        cmd_insert_estoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_insert_estoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmd_insert_estoque.Parameters.Add("pqtde", SqlDbType.Int)
        cmd_insert_estoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
        '---------------------------------
        Dim cmd_update_estoque As New SqlCommand
        cmd_update_estoque.Connection = cn
        ' Adds to the existing quantity instead of overwriting it, so earlier stock in the same
        ' loja is kept.
        cmd_update_estoque.CommandText = "update estoque set qtde=qtde+@precebido where codigo=@pcodigo"
        cmd_update_estoque.Parameters.Add("precebido", SqlDbType.Int)
        cmd_update_estoque.Parameters.Add("pcodigo", SqlDbType.Int)
        '-----------------------------------
        Dim cmd_insert_estoquecc As New SqlCommand
        cmd_insert_estoquecc.Connection = cn
        ' Writes one stock movement per received product with cod_tipo 4 and the order key as
        ' cod_relacao.
        cmd_insert_estoquecc.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmd_insert_estoquecc.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmd_insert_estoquecc.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_insert_estoquecc.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmd_insert_estoquecc.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmd_insert_estoquecc.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd_insert_estoquecc.Parameters.Add("pqtde", SqlDbType.Int)
        cmd_insert_estoquecc.Parameters.Add("pcod_relacao", SqlDbType.Int)
        '------------------------------------
        Dim cmd_insert_log As New SqlCommand
        cmd_insert_log.Connection = cn
        ' Written only when the chosen log type is marked ativo in logs_tipo; chave holds the
        ' order key.
        cmd_insert_log.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cmd_insert_log.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd_insert_log.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmd_insert_log.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_insert_log.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd_insert_log.Parameters.Add("pdata", SqlDbType.Date)
        cmd_insert_log.Parameters.Add("phora", SqlDbType.VarChar)
        cmd_insert_log.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cmd_insert_log.Parameters.Add("pchave", SqlDbType.Int)
        '------------------------------------
        Dim cmd_select_log_tipo As New SqlCommand
        cmd_select_log_tipo.Connection = cn
        cmd_select_log_tipo.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cmd_select_log_tipo.Parameters.Add("pcodigo", SqlDbType.Int)
        '------------------------------------
        Dim cmd_update_modelo As New SqlCommand
        cmd_update_modelo.Connection = cn
        cmd_update_modelo.CommandText = "update modelo set ncm=@pncm,tributos_aproximados=@ptributos_aproximados,ifederal=@pifederal,iestadual=@piestadual where codigo=@pcodigo"
        cmd_update_modelo.Parameters.Add("pncm", SqlDbType.VarChar)
        cmd_update_modelo.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
        cmd_update_modelo.Parameters.Add("pifederal", SqlDbType.Decimal)
        cmd_update_modelo.Parameters.Add("piestadual", SqlDbType.Decimal)
        cmd_update_modelo.Parameters.Add("pcodigo", SqlDbType.Int)
        '------------------------------------
        Dim cmd_insert_modeloatualiza As New SqlCommand
        cmd_insert_modeloatualiza.Connection = cn
        cmd_insert_modeloatualiza.CommandText = "insert into modelo_atualiza (loja,cod_modelo,operacao) values (@ploja,@pcod_modelo,@poperacao)"
        cmd_insert_modeloatualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmd_insert_modeloatualiza.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmd_insert_modeloatualiza.Parameters.Add("poperacao", SqlDbType.VarChar)
        '------------------------------------
        Dim cmd_insert_modelocoratualiza As New SqlCommand
        cmd_insert_modelocoratualiza.Connection = cn
        cmd_insert_modelocoratualiza.CommandText = "insert into modelo_cor_atualiza (loja,cod_modelo_cor,operacao) values (@ploja,@pcod_modelo_cor,@poperacao)"
        cmd_insert_modelocoratualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmd_insert_modelocoratualiza.Parameters.Add("pcod_modelo_cor", SqlDbType.Int)
        cmd_insert_modelocoratualiza.Parameters.Add("poperacao", SqlDbType.VarChar)
        '------------------------------------
        Dim cmd_update_lojas_comunica As New SqlCommand
        cmd_update_lojas_comunica.Connection = cn
        ' comunica is raised once per queued change, so a loja's counter grows by the number of
        ' *_atualiza rows added for it in this call.
        cmd_update_lojas_comunica.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmd_update_lojas_comunica.Parameters.Add("pcodigo", SqlDbType.Int)
        '-------------------------------------
        Dim cmd_select_lojas As New SqlCommand
        cmd_select_lojas.Connection = cn
        ' Loaded once before the loops; every queued update below is written for each loja
        ' returned here.
        cmd_select_lojas.CommandText = "select codigo from loja where ativo=1"
        Dim tbLojas As New DataTable("lojas")
        Dim da_lojas As SqlDataAdapter
        '------------------------------------
        Dim cmd_update_marcas As New SqlCommand
        cmd_update_marcas.Connection = cn
        cmd_update_marcas.CommandText = "update marca set cnpj=@pcnpj where codigo=@pcodigo"
        cmd_update_marcas.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cmd_update_marcas.Parameters.Add("pcodigo", SqlDbType.Int)
        '------------------------------------
        Dim cmd_insert_marcaatualiza As New SqlCommand
        cmd_insert_marcaatualiza.Connection = cn
        cmd_insert_marcaatualiza.CommandText = "insert into marca_atualiza (loja,cod_marca,operacao) values (@ploja,@pcod_marca,@poperacao)"
        cmd_insert_marcaatualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmd_insert_marcaatualiza.Parameters.Add("pcod_marca", SqlDbType.Int)
        cmd_insert_marcaatualiza.Parameters.Add("poperacao", SqlDbType.VarChar)
        '------------------------------------
        Dim cmd_insert_evolucaopreco As New SqlCommand
        cmd_insert_evolucaopreco.Connection = cn
        ' cod_tipo is fixed at 3 for every history row written by this routine.
        cmd_insert_evolucaopreco.CommandText = "insert into evolucaopreco (cod_tipo,cod_modelocor,cod_usuario,dataaltera,precocusto,precovenda) values (3,@pcod_modelocor,@pcod_usuario,@pdataaltera,@pprecocusto,@pprecovenda)"
        cmd_insert_evolucaopreco.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmd_insert_evolucaopreco.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd_insert_evolucaopreco.Parameters.Add("pdataaltera", SqlDbType.SmallDateTime)
        cmd_insert_evolucaopreco.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmd_insert_evolucaopreco.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        Dim wl_gravarevolucao As Boolean
        Dim tbVerificaEvolucaoPreco As New DataTable("verificaevolucaopreco")
        Dim cmd_select_ultimoevolucaopreco As New SqlCommand
        cmd_select_ultimoevolucaopreco.Connection = cn
        ' Takes the history row with the latest dataaltera, which is what the new cost and price
        ' are compared against.
        cmd_select_ultimoevolucaopreco.CommandText = "select top 1 precocusto,precovenda from evolucaopreco where cod_modelocor=@pcod_modelocor order by dataaltera desc"
        cmd_select_ultimoevolucaopreco.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        '------------------------------------
        Dim wl_customediaponderada As Boolean = False
        ' Starts each model as the row's own precocusto and is replaced by the weighted average
        ' only when every condition in the model loop holds. It is the value stored as precocusto
        ' and in the history.
        Dim wn_precocustoantigo As Single = 0
        Dim wn_estoquecc_custounitario As Single = 0
        Dim wn_estoquecc_qtde As Single = 0
        '------------------------------------
        Dim cmd_select_parametros As New SqlCommand
        cmd_select_parametros.Connection = cn
        cmd_select_parametros.CommandText = "select customediaponderada from parametros"
        '------------------------------------
        Dim cmd_select_custounitario As New SqlCommand
        cmd_select_custounitario.Connection = cn
        ' Returns the model's current stored cost, or 0 when the modelo_cor row does not exist; a
        ' 0 skips the weighted average.
        cmd_select_custounitario.CommandText = "select isnull(sum(precocusto),0) as precocusto  from modelo_cor where codigo=@pcodigo"
        cmd_select_custounitario.Parameters.Add("pcodigo", SqlDbType.Int)
        '------------------------------------
        Dim cmd_select_estoquecc As New SqlCommand
        cmd_select_estoquecc.Connection = cn
        ' Sums estoque quantities in every loja for all products of the model. It runs in the
        ' model loop, before the product loop adds this call's quantities, so it measures stock
        ' held before these items are added.
        cmd_select_estoquecc.CommandText = "select isnull(sum(qtde),0) as total_estoque from estoque where cod_produto in (select codigo from produto where cod_modelocor in (select codigo from modelo_cor where codigo=@pcodigo))"
        cmd_select_estoquecc.Parameters.Add("pcodigo", SqlDbType.Int)
        '------------------------------------
        Dim tran As SqlTransaction
        Try
            abrir_cnSQL(cn)
            ' Each command below must be tied to this transaction; SqlClient refuses to run a
            ' command on a connection with a pending local transaction unless its Transaction
            ' property is set.
            tran = cn.BeginTransaction
            cmd_datahora.Transaction = tran
            cmd_consulta_modelocor.Transaction = tran
            cmd_update_modelocor.Transaction = tran
            cmd_update_pedcomprapedidoitens.Transaction = tran
            cmd_insert_recebecabec.Transaction = tran
            cmd_select_recebecabec.Transaction = tran
            cmd_insert_recebeitens.Transaction = tran
            cmd_select_pedcompra_item.Transaction = tran
            cmd_saldonaozero.Transaction = tran
            cmd_update_pedcompra.Transaction = tran
            cmd_select_estoque.Transaction = tran
            cmd_insert_estoque.Transaction = tran
            cmd_update_estoque.Transaction = tran
            cmd_insert_estoquecc.Transaction = tran
            cmd_insert_log.Transaction = tran
            cmd_select_log_tipo.Transaction = tran
            cmd_update_modelo.Transaction = tran
            cmd_insert_modeloatualiza.Transaction = tran
            cmd_insert_modelocoratualiza.Transaction = tran
            cmd_update_lojas_comunica.Transaction = tran
            cmd_select_lojas.Transaction = tran
            cmd_update_marcas.Transaction = tran
            cmd_insert_marcaatualiza.Transaction = tran
            cmd_insert_evolucaopreco.Transaction = tran
            cmd_select_ultimoevolucaopreco.Transaction = tran
            cmd_select_parametros.Transaction = tran
            cmd_select_custounitario.Transaction = tran
            cmd_select_estoquecc.Transaction = tran
        Catch ex As Exception
            ' A failure while opening or starting the transaction closes the connection and
            ' reports False without touching data.
            fechar_cn(cn)
            Return False
        End Try
        Dim wn_precovendaantigo As Single = 0
        ' Receipt date used for the header, the dtrecebeult value and a missing first date; it is
        ' replaced before first use.
        Dim wp_dtrecebepri As Date = Today
        Try
            dtHora = CDate(cmd_datahora.ExecuteScalar())
            ' The hour text is built from the server time before dtHora is passed through
            ' data_sem_hora, which is why it is taken first.
            cHora = strzeron(Hour(dtHora), 2) + ":" + strzeron(Minute(dtHora), 2)
            dtHora = data_sem_hora(dtHora)
            ' When the caller supplies another date, it becomes the receipt date; otherwise the
            ' server date is used.
            If wl_outradata = True Then
                wp_dtrecebepri = data_sem_hora(wd_outradata)
            Else
                wp_dtrecebepri = dtHora
            End If
            da_lojas = New SqlDataAdapter(cmd_select_lojas)
            ' Loads the active lojas once inside the transaction; the same list serves the model,
            ' NCM and brand propagation loops.
            da_lojas.Fill(tbLojas)
            '------------------------------------------------------
            cmd_insert_recebecabec.Parameters("pcod_pedcompra").Value = wn_codigopedido
            cmd_insert_recebecabec.Parameters("pcod_loja").Value = wn_codigoloja
            cmd_insert_recebecabec.Parameters("pdata").Value = wp_dtrecebepri
            cmd_insert_recebecabec.Parameters("pusuario").Value = wn_codigousuario
            cmd_insert_recebecabec.Parameters("pnumeronf").Value = wn_numeronf
            cmd_insert_recebecabec.Parameters("pvalornf").Value = wn_valornf
            cmd_insert_recebecabec.Parameters("pemissaonf").Value = wd_emissaonf
            cmd_insert_recebecabec.Parameters("pchavecnpjfornecedor").Value = IIf(wn_chavefornecedor = 0, DBNull.Value, wn_chavefornecedor)
            cmd_insert_recebecabec.Parameters("pchaveacessonfe").Value = wc_chaveacesso
            cmd_insert_recebecabec.Parameters("pserienf").Value = wc_serienf
            cmd_insert_recebecabec.Parameters("pcod_lojaestoque").Value = wn_codigolojaentradaestoque
            cmd_insert_recebecabec.Parameters("pvicmsnota").Value = wn_vicmsnota
            cmd_insert_recebecabec.Parameters("pvicmspedido").Value = wn_vicmspedido
            ' Inserted before any detail row, because the detail rows need the key read back next.
            cmd_insert_recebecabec.ExecuteNonQuery()
            '------------------------------------------------------
            cmd_select_recebecabec.Parameters("pcod_pedcompra").Value = wn_codigopedido
            cmd_select_recebecabec.Parameters("pcod_loja").Value = wn_codigoloja
            ' nCodRecebeCabec holds the header key. Every pedcompra_recebeitens row written below
            ' points to it.
            nCodRecebeCabec = cmd_select_recebecabec.ExecuteScalar
            '------------------------------------------------------
            For i = 0 To tbModelos.Rows.Count - 1
                ' Processes each model in four steps: read the old values, compute the cost,
                ' update modelo_cor, then record history and queue price changes.
                With tbModelos.Rows(i)
                    ' Reset per model so a missing modelo_cor row leaves the old price at 0, in
                    ' which case any nonzero new price counts as a change.
                    wn_precovendaantigo = 0
                    cmd_consulta_modelocor.Parameters("pcodigo").Value = .Item("codigo")
                    ' Each reader is closed before another command runs, because the connection
                    ' can hold only one open reader at a time.
                    dr_modelocor = cmd_consulta_modelocor.ExecuteReader
                    If dr_modelocor.Read = True Then
                        If IsDBNull(dr_modelocor.GetValue(0)) Then
                            ' A NULL first date takes the current receipt date; an existing one is
                            ' kept, so dtrecebepri marks the first receipt while dtrecebeult below
                            ' always takes the latest.
                            wd_date = wp_dtrecebepri
                        Else
                            wd_date = dr_modelocor.GetValue(0)
                        End If
                        wn_precovendaantigo = dr_modelocor.GetValue(1)
                    End If
                    dr_modelocor.Close()
                    wn_precocustoantigo = .Item("precocusto")
                    ' The customediaponderada flag from parametros is read for every model and
                    ' decides whether the weighted average cost is applied.
                    wl_customediaponderada = cmd_select_parametros.ExecuteScalar()
                    If wl_customediaponderada = True Then
                        If .Item("qtdmodelocor") <> 0 Then
                            cmd_select_custounitario.Parameters("pcodigo").Value = .Item("codigo")
                            wn_estoquecc_custounitario = cmd_select_custounitario.ExecuteScalar()
                            If wn_estoquecc_custounitario <> 0 Then
                                cmd_select_estoquecc.Parameters("pcodigo").Value = .Item("codigo")
                                wn_estoquecc_qtde = cmd_select_estoquecc.ExecuteScalar()
                                If wn_estoquecc_qtde > 0 Then
                                    ' Weighted average of the stock already held and the incoming
                                    ' quantity. Example: stored cost 10.00 with 20 units in stock,
                                    ' 10 incoming at 13.00 gives (10*20 + 10*13) / (20+10) =
                                    ' 330/30 = 11.00.
                                    wn_precocustoantigo = (wn_estoquecc_custounitario * wn_estoquecc_qtde) + (.Item("qtdmodelocor") * .Item("precocusto"))
                                    wn_precocustoantigo = wn_precocustoantigo / (wn_estoquecc_qtde + .Item("qtdmodelocor"))
                                    ' Rounded to two decimals before it is stored and compared
                                    ' with the price history.
                                    wn_precocustoantigo = Math.Round(wn_precocustoantigo, 2)
                                End If
                            End If
                        End If
                    End If
                    '-----------------------------------------------------
                    cmd_update_modelocor.Parameters("pdtrecebepri").Value = wd_date
                    cmd_update_modelocor.Parameters("pdtrecebeult").Value = wp_dtrecebepri
                    cmd_update_modelocor.Parameters("pprecovenda").Value = .Item("precovenda")
                    ' The incoming sale price is written both as the current and as the initial
                    ' sale price.
                    cmd_update_modelocor.Parameters("pprecovendainicial").Value = .Item("precovenda")
                    cmd_update_modelocor.Parameters("pprecocusto").Value = wn_precocustoantigo
                    cmd_update_modelocor.Parameters("pprecoparcelado").Value = .Item("precoparcelado")
                    cmd_update_modelocor.Parameters("pcodigo").Value = .Item("codigo")
                    cmd_update_modelocor.ExecuteNonQuery()
                    '-----------------------------------------------------
                    wl_gravarevolucao = False
                    ' The same table is refilled for every model, so it is cleared first;
                    ' otherwise Rows(0) could still hold an earlier model's history.
                    tbVerificaEvolucaoPreco.Rows.Clear()
                    cmd_select_ultimoevolucaopreco.Parameters("pcod_modelocor").Value = .Item("codigo")
                    ' The da_lojas variable is reused here for a different adapter; tbLojas was
                    ' already filled and is not affected.
                    da_lojas = New SqlDataAdapter(cmd_select_ultimoevolucaopreco)
                    da_lojas.Fill(tbVerificaEvolucaoPreco)
                    If tbVerificaEvolucaoPreco.Rows.Count = 0 Then
                        wl_gravarevolucao = True
                    Else
                        ' A history row is written when none exists yet, or when the latest one
                        ' differs from the stored cost or the row's precovenda at two decimals. Equal
                        ' prices add no row.
                        If Math.Round(tbVerificaEvolucaoPreco.Rows(0).Item("precocusto"), 2) <> Math.Round(wn_precocustoantigo, 2) Then
                            wl_gravarevolucao = True
                        Else
                            If Math.Round(tbVerificaEvolucaoPreco.Rows(0).Item("precovenda"), 2) <> Math.Round(.Item("precovenda"), 2) Then
                                wl_gravarevolucao = True
                            End If
                        End If
                    End If
                    If wl_gravarevolucao = True Then
                        cmd_insert_evolucaopreco.Parameters("pcod_modelocor").Value = .Item("codigo")
                        cmd_insert_evolucaopreco.Parameters("pcod_usuario").Value = wn_codigousuario
                        ' The history date comes from the calling machine's Today, not from the
                        ' server time read earlier.
                        cmd_insert_evolucaopreco.Parameters("pdataaltera").Value = Today
                        cmd_insert_evolucaopreco.Parameters("pprecocusto").Value = wn_precocustoantigo
                        cmd_insert_evolucaopreco.Parameters("pprecovenda").Value = .Item("precovenda")
                        cmd_insert_evolucaopreco.ExecuteNonQuery()
                    End If
                    '-------------------------------------------------------
                    If .Item("precovenda") <> wn_precovendaantigo Then
                        ' Runs only when the sale price differs from the value stored before the
                        ' update; cost or date changes alone queue nothing for the lojas.
                        For l = 0 To tbLojas.Rows.Count - 1
                            'Ir alterando tabela de atualização das lojas
                            cmd_insert_modelocoratualiza.Parameters("ploja").Value = tbLojas.Rows(l)("codigo")
                            ' Queues an "U" operation for this modelo_cor in every active loja.
                            cmd_insert_modelocoratualiza.Parameters("pcod_modelo_cor").Value = .Item("codigo")
                            cmd_insert_modelocoratualiza.Parameters("poperacao").Value = "U"
                            cmd_insert_modelocoratualiza.ExecuteNonQuery()
                            '
                            cmd_update_lojas_comunica.Parameters("pcodigo").Value = tbLojas.Rows(l)("codigo")
                            cmd_update_lojas_comunica.ExecuteNonQuery()
                        Next
                    End If
                    '-------------------------------------------------------
                End With
            Next
            For i = 0 To tbProdutos.Rows.Count - 1
                With tbProdutos.Rows(i)
                    ' The ordered quantity from the row replaces qtde, and the received amount is
                    ' added to recebido with saldo recomputed from both.
                    cmd_update_pedcomprapedidoitens.Parameters("pqtde").Value = .Item("qtdepedida")
                    cmd_update_pedcomprapedidoitens.Parameters("precebido").Value = .Item("recebido")
                    cmd_update_pedcomprapedidoitens.Parameters("pcodigo").Value = .Item("codigo")
                    cmd_update_pedcomprapedidoitens.ExecuteNonQuery()
                    '------------------------------------------------
                    nAtualizaEstoqueLojaPedido = True
                    nCodEstoque = 0
                    ' Stock is looked up and written in the stock-entry loja passed by the caller,
                    ' which may differ from the order's loja.
                    cmd_select_estoque.Parameters("pcod_loja").Value = wn_codigolojaentradaestoque
                    cmd_select_estoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                    dr_select_estoque = cmd_select_estoque.ExecuteReader
                    ' nCodEstoque holds the codigo of the existing estoque row. When a row is
                    ' found the received quantity is added to it. Otherwise a new row starts at
                    ' the received quantity.
                    If dr_select_estoque.Read = True Then
                        ' A found row switches to the additive update and keeps its codigo for it.
                        nAtualizaEstoqueLojaPedido = False
                        nCodEstoque = dr_select_estoque.GetInt32(0)
                    End If
                    ' Closed before the insert or update runs on the same connection.
                    dr_select_estoque.Close()
                    If nAtualizaEstoqueLojaPedido = True Then
                        cmd_insert_estoque.Parameters("pcod_loja").Value = wn_codigolojaentradaestoque
                        cmd_insert_estoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                        ' A new stock row starts at exactly the received quantity.
                        cmd_insert_estoque.Parameters("pqtde").Value = .Item("recebido")
                        cmd_insert_estoque.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cmd_insert_estoque.ExecuteNonQuery()
                    Else
                        cmd_update_estoque.Parameters("precebido").Value = .Item("recebido")
                        cmd_update_estoque.Parameters("pcodigo").Value = nCodEstoque
                        cmd_update_estoque.ExecuteNonQuery()
                    End If
                    '------------------------------------------------------
                    cmd_insert_recebeitens.Parameters("pcod_recebecabec").Value = nCodRecebeCabec
                    ' Uses the header key read back after the header insert, so every detail row
                    ' belongs to this call's header.
                    cmd_insert_recebeitens.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cmd_insert_recebeitens.Parameters("precebido").Value = .Item("recebido")
                    cmd_insert_recebeitens.Parameters("pprecocusto").Value = .Item("precocusto_pedido")
                    cmd_insert_recebeitens.Parameters("pprecovenda").Value = .Item("precovenda_pedido")
                    cmd_insert_recebeitens.ExecuteNonQuery()
                    '
                    cmd_insert_estoquecc.Parameters("pdtmovimento").Value = Today
                    ' The movement row uses the same loja as the stock change, and its date is the
                    ' calling machine's Today.
                    cmd_insert_estoquecc.Parameters("pcod_loja").Value = wn_codigolojaentradaestoque
                    cmd_insert_estoquecc.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cmd_insert_estoquecc.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    cmd_insert_estoquecc.Parameters("pcod_tipo").Value = 4
                    cmd_insert_estoquecc.Parameters("pqtde").Value = .Item("recebido")
                    cmd_insert_estoquecc.Parameters("pcod_relacao").Value = wn_codigopedido
                    cmd_insert_estoquecc.ExecuteNonQuery()
                    '------------------------------------------------------
                End With
            Next
            ' Runs after every product row is applied, so the sums include this call's quantities.
            dr_select_pedcompra_item = cmd_select_pedcompra_item.ExecuteReader
            If dr_select_pedcompra_item.Read = True Then
                wn_total = dr_select_pedcompra_item.GetInt32(0)
                wn_recebido = dr_select_pedcompra_item.GetInt32(1)
                wn_saldo = dr_select_pedcompra_item.GetInt32(2)
            End If
            dr_select_pedcompra_item.Close()

            ' Status is decided by a separate existence check instead of the saldo total, so items
            ' received in excess also keep the order at status 1.
            dr_saldonaozero = cmd_saldonaozero.ExecuteReader
            If dr_saldonaozero.Read = True Then
                wn_status = 1
            End If
            dr_saldonaozero.Close()
            '------------------------------------------------------
            cmd_update_pedcompra.Parameters("pqtde").Value = wn_total
            ' The order header gets the sums and the status just computed. Example: items of 10
            ' and 5 ordered with 10 and 2 received give qtde 15, recebido 12, saldo 3 and status
            ' 1.
            cmd_update_pedcompra.Parameters("precebido").Value = wn_recebido
            cmd_update_pedcompra.Parameters("psaldo").Value = wn_saldo
            cmd_update_pedcompra.Parameters("pcod_status").Value = wn_status
            cmd_update_pedcompra.Parameters("pcodigo").Value = wn_codigopedido
            cmd_update_pedcompra.ExecuteNonQuery()
            '------------------------------------------------------
            If wl_logqtdok = False Then
                ' wl_logqtdok False picks log type 12 and True picks type 11.
                wn_tipolog = 12
            Else
                wn_tipolog = 11
            End If
            cmd_select_log_tipo.Parameters("pcodigo").Value = wn_tipolog
            ' Only when logs_tipo marks the chosen type as ativo is the log row written; otherwise
            ' the receipt still commits without a log.
            If cmd_select_log_tipo.ExecuteScalar = True Then
                cmd_insert_log.Parameters("pcod_tipo").Value = wn_tipolog
                cmd_insert_log.Parameters("pcod_origem").Value = 1
                cmd_insert_log.Parameters("pcod_loja").Value = wn_codigoloja
                cmd_insert_log.Parameters("pcod_usuario").Value = wn_codigousuario
                cmd_insert_log.Parameters("pdata").Value = dtHora
                cmd_insert_log.Parameters("phora").Value = cHora
                cmd_insert_log.Parameters("pndocumento").Value = wc_ndocumento
                cmd_insert_log.Parameters("pchave").Value = wn_codigopedido
                cmd_insert_log.ExecuteNonQuery()
            End If
            '--------------------------------------------------------------
            If tbNCM.Rows.Count <> 0 Then
                ' Each NCM row overwrites ncm, tributos_aproximados (from itotal), ifederal and
                ' iestadual on its modelo.
                For i = 0 To tbNCM.Rows.Count - 1
                    With tbNCM.Rows(i)
                        'PARAMETROS ************************************************************************
                        cmd_update_modelo.Parameters("pncm").Value = .Item("ncm")
                        cmd_update_modelo.Parameters("ptributos_aproximados").Value = .Item("itotal")
                        cmd_update_modelo.Parameters("pifederal").Value = .Item("ifederal")
                        cmd_update_modelo.Parameters("piestadual").Value = .Item("iestadual")
                        cmd_update_modelo.Parameters("pcodigo").Value = .Item("codigo")
                        cmd_update_modelo.ExecuteNonQuery()
                        ' Queues an "U" for this modelo in every active loja. Example: 2 NCM rows
                        ' and 3 lojas add 6 modelo_atualiza rows and raise each loja's comunica by
                        ' 2.
                        For l = 0 To tbLojas.Rows.Count - 1
                            'Ir alterando tabela de atualização das lojas
                            cmd_insert_modeloatualiza.Parameters("ploja").Value = tbLojas.Rows(l)("codigo")
                            cmd_insert_modeloatualiza.Parameters("pcod_modelo").Value = .Item("codigo")
                            cmd_insert_modeloatualiza.Parameters("poperacao").Value = "U"
                            cmd_insert_modeloatualiza.ExecuteNonQuery()
                            '
                            cmd_update_lojas_comunica.Parameters("pcodigo").Value = tbLojas.Rows(l)("codigo")
                            cmd_update_lojas_comunica.ExecuteNonQuery()
                        Next
                        '************************************************************************************
                    End With
                Next
            End If
            '---------------------------------------------------------
            If tbMarcas.Rows.Count <> 0 Then
                ' Each brand row gets its cnpj overwritten and then an "U" queued for every active
                ' loja, in the same pattern as the models.
                For i = 0 To tbMarcas.Rows.Count - 1
                    With tbMarcas.Rows(i)
                        cmd_update_marcas.Parameters("pcnpj").Value = .Item("cnpj")
                        cmd_update_marcas.Parameters("pcodigo").Value = .Item("codigo")
                        cmd_update_marcas.ExecuteNonQuery()
                        '
                        For l = 0 To tbLojas.Rows.Count - 1
                            'Ir alterando tabela de atualização das lojas
                            cmd_insert_marcaatualiza.Parameters("ploja").Value = tbLojas.Rows(l)("codigo")
                            cmd_insert_marcaatualiza.Parameters("pcod_marca").Value = .Item("codigo")
                            cmd_insert_marcaatualiza.Parameters("poperacao").Value = "U"
                            cmd_insert_marcaatualiza.ExecuteNonQuery()
                            '
                            cmd_update_lojas_comunica.Parameters("pcodigo").Value = tbLojas.Rows(l)("codigo")
                            cmd_update_lojas_comunica.ExecuteNonQuery()
                        Next
                        '
                    End With
                Next
            End If
            '--------------------------------------------------------
            tran.Commit()
            ' The connection is closed only after the commit, so all statements above become
            ' visible together.
            fechar_cn(cn)
            lRetorno = True
        Catch ex As Exception
            ' The rollback is wrapped in its own Try so that a failing rollback, for example when
            ' the connection is already broken, still lets the connection close and False be
            ' returned.
            Try
                tran.Rollback()
            Catch
            End Try
            fechar_cn(cn)
            lRetorno = False
        End Try
        ' True only when the commit succeeded; any exception in the main block gives False after
        ' the rollback attempt.
        Return lRetorno

    End Function

End Module
End Namespace
