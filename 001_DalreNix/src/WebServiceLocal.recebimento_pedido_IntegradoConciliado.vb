' Receives one or more purchase orders against a single incoming invoice inside one SQL
' transaction, and reports the outcome in a one-row table through its vf flag and mensagem text.
' The call goes ahead only when the repository entry is at status 2. For each order it writes a
' receipt header and its items, reprices the ordered model colors, adds stock and stock movements,
' and recomputes the order's totals and status. Normal orders are repriced from the caller's cost,
' or from a weighted average; opportunity orders get a markup-derived price. It then applies NCM
' and brand data, optionally creates or links the payable note, and stores the difference between
' the note value and the received cost. Each change to a shared record queues sync rows for every
' active store, and every write commits or rolls back together.
Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Inputs are read by column name. tbRecebe row 0 carries the receipt settings, tbListaPedidos
    ''' has one row per order, and tbModelos and tbProdutos rows are matched to an order through
    ''' cod_pedcompra. tbCabecalho row 0 and tbTituloIncluir describe the payable note. tbRecebe row
    ''' 0's wc_lancarpagar may be overwritten to "N" in the caller's own table. Failures inside the
    ''' two Try blocks come back as vf False with the exception text rather than as exceptions.
    ''' </summary>
    Public Function recebimento_pedido_IntegradoConciliado(ByVal wn_registro As Integer,
                                              ByVal tbListaPedidos As DataTable,
                                              ByVal tbRecebe As DataTable,
                                              ByVal tbModelos As DataTable,
                                              ByVal tbProdutos As DataTable,
                                              ByVal tbNCM As DataTable,
                                              ByVal tbMarcas As DataTable,
                                              ByVal tbCabecalho As DataTable,
                                              ByVal tbTituloIncluir As DataTable) As DataTable

        ' The connection string is chosen by wn_registro through string_conexao. Every command
        ' below shares this single connection and, once it starts, the single transaction tr.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)


        ' The result always has exactly one row. It starts as vf False with an empty message, and
        ' every Return path below sets both columns before leaving.
        Dim tb_retorno As New DataTable("retorno")
        tb_retorno.Columns.Add("mensagem", GetType(String))
        tb_retorno.Columns.Add("vf", GetType(Boolean))
        tb_retorno.Rows.Add()

        tb_retorno.Rows(0)("mensagem") = ""
        tb_retorno.Rows(0)("vf") = False

        ' The database server's clock supplies the receipt date and the hour/minute text written
        ' to the logs, instead of the local clock of the process running this code.
        Dim cmdDATA As New SqlClient.SqlCommand
        cmdDATA.Connection = cn
        cmdDATA.CommandText = "select getdate()"

        ' Reads the model color's first-receipt date and its current sale price before
        ' cmdALTERAModelo overwrites them. A null first date marks a model color that was never
        ' received. The old price is kept in vlvenda so a price change can be detected after the
        ' update.
        Dim cmdDataPrimeiraCompra As New SqlClient.SqlCommand
        cmdDataPrimeiraCompra.Connection = cn
        cmdDataPrimeiraCompra.CommandText = "select dtrecebepri,precovenda from modelo_cor where codigo=@pcodigo"
        cmdDataPrimeiraCompra.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim drDataPrimeiraCompra As SqlClient.SqlDataReader


        ' Overwrites both receipt dates and all four prices of one model color. Both the normal
        ' and the opportunity branches call it, and each sets precovendainicial to the same value
        ' as precovenda.
        Dim cmdALTERAModelo As New SqlClient.SqlCommand
        cmdALTERAModelo.Connection = cn
        cmdALTERAModelo.CommandText = "update modelo_cor set dtrecebepri=@pdtrecebepri,dtrecebeult=@pdtrecebeult,precovenda=@pprecovenda," &
        "precovendainicial=@pprecovendainicial,precocusto=@pprecocusto,precoparcelado=@pprecoparcelado where codigo=@pcodigo"
        cmdALTERAModelo.Parameters.Add("pdtrecebepri", SqlDbType.Date)
        cmdALTERAModelo.Parameters.Add("pdtrecebeult", SqlDbType.Date)
        cmdALTERAModelo.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        cmdALTERAModelo.Parameters.Add("pprecovendainicial", SqlDbType.Decimal)
        cmdALTERAModelo.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmdALTERAModelo.Parameters.Add("pprecoparcelado", SqlDbType.Decimal)
        cmdALTERAModelo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdRecebePedidoItens As New SqlClient.SqlCommand
        cmdRecebePedidoItens.Connection = cn
        ' SQL Server evaluates every SET expression against the row as it was before the update,
        ' so saldo uses the old recebido. Example: qtde 10, 4 already received, 3 arriving now
        ' gives recebido 7 and saldo 10-4-3 = 3. qtde itself is overwritten with the caller's
        ' qtdepedida.
        cmdRecebePedidoItens.CommandText = "update pedcompra_item set qtde=@pqtde,recebido=recebido+@precebido,saldo=@pqtde-recebido-@precebido where codigo=@pcodigo"
        cmdRecebePedidoItens.Parameters.Add("pqtde", SqlDbType.Int)
        cmdRecebePedidoItens.Parameters.Add("precebido", SqlDbType.Int)
        cmdRecebePedidoItens.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Inserts one receipt header per order, with lancado fixed at 1. The insert returns no
        ' identity, so the new code is fetched afterwards by cmdRecebeCabecULTIMOcodigo.
        Dim cmdRecebeCabec As New SqlClient.SqlCommand
        cmdRecebeCabec.Connection = cn
        cmdRecebeCabec.CommandText = "insert into pedcompra_recebecabec (cod_pedcompra,cod_loja,data,usuario," &
            "numeronf,valornf,emissaonf,chavecnpjfornecedor,chaveacessonfe,serienf,cod_lojaestoque," &
            "vicmsnota,vicmspedido,lancado) values " &
            "(@pcod_pedcompra,@pcod_loja,@pdata,@pusuario,@pnumeronf,@pvalornf,@pemissaonf," &
            "@pchavecnpjfornecedor,@pchaveacessonfe,@pserienf,@pcod_lojaestoque,@pvicmsnota,@pvicmspedido,1)"
        cmdRecebeCabec.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cmdRecebeCabec.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdRecebeCabec.Parameters.Add("pdata", SqlDbType.Date)
        cmdRecebeCabec.Parameters.Add("pusuario", SqlDbType.Int)
        cmdRecebeCabec.Parameters.Add("pnumeronf", SqlDbType.Int)
        cmdRecebeCabec.Parameters.Add("pvalornf", SqlDbType.Decimal)
        cmdRecebeCabec.Parameters.Add("pemissaonf", SqlDbType.Date)
        cmdRecebeCabec.Parameters.Add("pchavecnpjfornecedor", SqlDbType.Int)
        cmdRecebeCabec.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)
        cmdRecebeCabec.Parameters.Add("pserienf", SqlDbType.VarChar)
        cmdRecebeCabec.Parameters.Add("pcod_lojaestoque", SqlDbType.Int)
        cmdRecebeCabec.Parameters.Add("pvicmsnota", SqlDbType.Decimal)
        cmdRecebeCabec.Parameters.Add("pvicmspedido", SqlDbType.Decimal)


        ' Returns the highest header code for this order and store, which inside the open
        ' transaction is the header just inserted, provided codes grow with each insert. That
        ' value becomes nmax and ties every receipt item of the order to its header.
        Dim cmdRecebeCabecULTIMOcodigo As New SqlClient.SqlCommand
        cmdRecebeCabecULTIMOcodigo.Connection = cn
        cmdRecebeCabecULTIMOcodigo.CommandText = "select top 1 codigo from pedcompra_recebecabec " &
            "where cod_pedcompra=@pcod_pedcompra and cod_loja=@pcod_loja order by codigo desc"
        cmdRecebeCabecULTIMOcodigo.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cmdRecebeCabecULTIMOcodigo.Parameters.Add("pcod_loja", SqlDbType.Int)


        Dim cmdRecebeItens As New SqlClient.SqlCommand
        cmdRecebeItens.Connection = cn
        cmdRecebeItens.CommandText = "insert into pedcompra_recebeitens (cod_recebecabec,cod_produto,recebido,precocusto,precovenda) " &
            "values " &
            "(@pcod_recebecabec,@pcod_produto,@precebido,@pprecocusto,@pprecovenda)"
        cmdRecebeItens.Parameters.Add("pcod_recebecabec", SqlDbType.Int)
        cmdRecebeItens.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdRecebeItens.Parameters.Add("precebido", SqlDbType.Int)
        cmdRecebeItens.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmdRecebeItens.Parameters.Add("pprecovenda", SqlDbType.Decimal)

        ' Totals over all items of the order, read after this receipt's item updates. isnull turns
        ' an order with no items into zeros, and the three sums replace the totals stored on
        ' pedcompra.
        Dim cmdpedcompra As New SqlClient.SqlCommand
        cmdpedcompra.Connection = cn
        cmdpedcompra.CommandText = "select isnull(sum(qtde),0) as qtdetotal,isnull(sum(recebido),0) as recebidototal," &
            "isnull(sum(saldo),0) as saldototal from pedcompra_item where cod_pedcompra=@pcod_pedcompra"
        cmdpedcompra.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        Dim drpedcompra As SqlClient.SqlDataReader

        ' Any item whose ordered quantity differs from what has been received keeps the order at
        ' status 1, and that includes over-receipt. Only when no such item exists does the order
        ' get status 2.
        Dim cmdItensSaldoPositivo As New SqlClient.SqlCommand
        cmdItensSaldoPositivo.Connection = cn
        cmdItensSaldoPositivo.CommandText = "select top 1 codigo from pedcompra_item where qtde<>recebido and cod_pedcompra=@pcod_pedcompra"
        cmdItensSaldoPositivo.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        Dim drItensSaldo As SqlClient.SqlDataReader

        Dim cmdpedcompraatualiza As New SqlClient.SqlCommand
        cmdpedcompraatualiza.Connection = cn
        cmdpedcompraatualiza.CommandText = "update pedcompra set qtde=@pqtde,recebido=@precebido,saldo=@psaldo,cod_status=@pcod_status " &
            "where codigo=@pcodigo"
        cmdpedcompraatualiza.Parameters.Add("pqtde", SqlDbType.Int)
        cmdpedcompraatualiza.Parameters.Add("precebido", SqlDbType.Int)
        cmdpedcompraatualiza.Parameters.Add("psaldo", SqlDbType.Int)
        cmdpedcompraatualiza.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdpedcompraatualiza.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Finds the stock row of one product in one store. Whether it exists decides between
        ' cmdInsertEstoque and cmdUpdateEstoque.
        Dim cmdEstoque As New SqlClient.SqlCommand
        cmdEstoque.Connection = cn
        cmdEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmdEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim drEstoque As SqlClient.SqlDataReader

        Dim cmdInsertEstoque As New SqlClient.SqlCommand
        cmdInsertEstoque.Connection = cn
        cmdInsertEstoque.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values " &
            "(@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"
        cmdInsertEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim cmdUpdateEstoque As New SqlClient.SqlCommand
        cmdUpdateEstoque.Connection = cn
        cmdUpdateEstoque.CommandText = "update estoque set qtde=qtde+@precebido where codigo=@pcodigo"
        cmdUpdateEstoque.Parameters.Add("precebido", SqlDbType.Int)
        cmdUpdateEstoque.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Writes one stock movement per received product. A receipt uses cod_tipo 4, with the
        ' order code from tbRecebe as cod_relacao.
        Dim cmdEstoqueCC As New SqlClient.SqlCommand
        cmdEstoqueCC.Connection = cn
        cmdEstoqueCC.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values " &
            "(@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmdEstoqueCC.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmdEstoqueCC.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pqtde", SqlDbType.Int)
        cmdEstoqueCC.Parameters.Add("pcod_relacao", SqlDbType.Int)

        ' An audit row is inserted only when the matching logs_tipo row is active, as read through
        ' cmdLogATIVO.
        Dim cmdInsertLog As New SqlClient.SqlCommand
        cmdInsertLog.Connection = cn
        cmdInsertLog.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values " &
            "(@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cmdInsertLog.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsertLog.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdInsertLog.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertLog.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertLog.Parameters.Add("pdata", SqlDbType.Date)
        cmdInsertLog.Parameters.Add("phora", SqlDbType.VarChar)
        cmdInsertLog.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cmdInsertLog.Parameters.Add("pchave", SqlDbType.Int)

        Dim cmdLogATIVO As New SqlClient.SqlCommand
        cmdLogATIVO.Connection = cn
        cmdLogATIVO.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cmdLogATIVO.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Updates the tax fields of a model (not a model color) from one tbNCM row. Each call is
        ' followed by a sync row for every active store.
        Dim cmdUpdateNCM As New SqlClient.SqlCommand
        cmdUpdateNCM.Connection = cn
        cmdUpdateNCM.CommandText = "update modelo set ncm=@pncm,tributos_aproximados=@ptributos_aproximados,ifederal=@pifederal," &
            "iestadual=@piestadual where codigo=@pcodigo"
        cmdUpdateNCM.Parameters.Add("pncm", SqlDbType.VarChar)
        cmdUpdateNCM.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
        cmdUpdateNCM.Parameters.Add("pifederal", SqlDbType.Decimal)
        cmdUpdateNCM.Parameters.Add("piestadual", SqlDbType.Decimal)
        cmdUpdateNCM.Parameters.Add("pcodigo", SqlDbType.Int)


        ' modelo_atualiza, modelo_cor_atualiza and marca_atualiza each get one "U" row per active
        ' store, and cmdLojaAtualiza adds 1 to that store's comunica counter for every queued row.
        ' Three NCM rows with four active stores add 12 in total, 3 to each store.
        Dim cmdModeloAtualiza As New SqlClient.SqlCommand
        cmdModeloAtualiza.Connection = cn
        cmdModeloAtualiza.CommandText = "insert into modelo_atualiza (loja,cod_modelo,operacao) values " &
            "(@ploja,@pcod_modelo,@poperacao)"
        cmdModeloAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdModeloAtualiza.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdModeloAtualiza.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmdModeloCorAtualiza As New SqlClient.SqlCommand
        cmdModeloCorAtualiza.Connection = cn
        cmdModeloCorAtualiza.CommandText = "insert into modelo_cor_atualiza (loja,cod_modelo_cor,operacao) values " &
            "(@ploja,@pcod_modelo_cor,@poperacao)"
        cmdModeloCorAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdModeloCorAtualiza.Parameters.Add("pcod_modelo_cor", SqlDbType.Int)
        cmdModeloCorAtualiza.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmdLojaAtualiza As New SqlClient.SqlCommand
        cmdLojaAtualiza.Connection = cn
        cmdLojaAtualiza.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdLojaAtualiza.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Only stores with ativo=1 receive sync rows. The list is loaded once per call into
        ' tb_lojas and reused by every loop that queues updates.
        Dim cmdLojas As New SqlClient.SqlCommand
        cmdLojas.Connection = cn
        cmdLojas.CommandText = "select codigo from loja where ativo=1"
        Dim tb_lojas As New DataTable("lojas")
        Dim da_lojas As SqlClient.SqlDataAdapter


        ' Brand rows from tbMarcas get their cnpj overwritten and, like models, a sync row for
        ' every active store.
        Dim cmdUpdateCnpjMarca As New SqlClient.SqlCommand
        cmdUpdateCnpjMarca.Connection = cn
        cmdUpdateCnpjMarca.CommandText = "update marca set cnpj=@pcnpj where codigo=@pcodigo"
        cmdUpdateCnpjMarca.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cmdUpdateCnpjMarca.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdMarcaAtualiza As New SqlClient.SqlCommand
        cmdMarcaAtualiza.Connection = cn
        cmdMarcaAtualiza.CommandText = "insert into marca_atualiza (loja,cod_marca,operacao) values " &
            "(@ploja,@pcod_marca,@poperacao)"
        cmdMarcaAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdMarcaAtualiza.Parameters.Add("pcod_marca", SqlDbType.Int)
        cmdMarcaAtualiza.Parameters.Add("poperacao", SqlDbType.VarChar)


        ' Appends a price-history row. cod_tipo is 3 in the normal branch and 5 in the opportunity
        ' branch, and dataaltera comes from the local clock through Today().
        Dim cmdInsertEvolucao As New SqlClient.SqlCommand
        cmdInsertEvolucao.Connection = cn
        cmdInsertEvolucao.CommandText = "insert into evolucaopreco (cod_tipo,cod_modelocor,cod_usuario,dataaltera,precocusto,precovenda) values " &
            "(@pcod_tipo,@pcod_modelocor,@pcod_usuario,@pdataaltera,@pprecocusto,@pprecovenda)"
        cmdInsertEvolucao.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsertEvolucao.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmdInsertEvolucao.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertEvolucao.Parameters.Add("pdataaltera", SqlDbType.SmallDateTime)
        cmdInsertEvolucao.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmdInsertEvolucao.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        ' Reset to False before each check and set only when the history comparison calls for a
        ' new row.
        Dim bit_gravar_evolucao As Boolean

        Dim tbULTIMO_Evolucao As New DataTable("verificaevolucaopreco")
        ' Returns the latest history row of a model color, ordered by dataaltera. It is filled
        ' into tbULTIMO_Evolucao, where only row 0 is compared.
        Dim cmdULTIMOevolucaopreco As New SqlClient.SqlCommand
        cmdULTIMOevolucaopreco.Connection = cn
        cmdULTIMOevolucaopreco.CommandText = "select top 1 precocusto,precovenda from evolucaopreco " &
        "where cod_modelocor=@pcod_modelocor " &
        "order by dataaltera desc"
        cmdULTIMOevolucaopreco.Parameters.Add("pcod_modelocor", SqlDbType.Int)


        ' Inserts the payable note and, in the same batch, returns scope_identity() cast to int.
        ' ExecuteScalar therefore yields the new note's code without a second query.
        Dim cmdInsertCP_Nota As New SqlClient.SqlCommand
        cmdInsertCP_Nota.Connection = cn
        cmdInsertCP_Nota.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo," &
        "cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_pedido," &
        "cod_usuario,automatico,obs,cod_lojalanca,chaveacesso,chavecnpj) " &
        "values " &
        "(@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao," &
        "@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_pedido,@pcod_usuario,@pautomatico," &
        "@pobs,@pcod_lojalanca,@pchaveacesso,@pchavecnpj); select cast(scope_identity() as int)"
        cmdInsertCP_Nota.Parameters.Add("pnota", SqlDbType.VarChar)
        cmdInsertCP_Nota.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cmdInsertCP_Nota.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmdInsertCP_Nota.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmdInsertCP_Nota.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmdInsertCP_Nota.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmdInsertCP_Nota.Parameters.Add("pdtlanca", SqlDbType.Date)
        cmdInsertCP_Nota.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cmdInsertCP_Nota.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdInsertCP_Nota.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmdInsertCP_Nota.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdInsertCP_Nota.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertCP_Nota.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cmdInsertCP_Nota.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdInsertCP_Nota.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        cmdInsertCP_Nota.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmdInsertCP_Nota.Parameters.Add("pchavecnpj", SqlDbType.Int)

        ' Rewrites dtemissao through its style 103 text form (dd/mm/yyyy) for the note just
        ' inserted. It keys on codigo_cpnota, so it can only run after the insert.
        Dim cmdUPDATECP_ULTIMA As New SqlClient.SqlCommand
        cmdUPDATECP_ULTIMA.Connection = cn
        cmdUPDATECP_ULTIMA.CommandText = "update cp_nota set dtemissao=CONVERT(VARCHAR(12),dtemissao,103) where codigo=@pcodigo"
        cmdUPDATECP_ULTIMA.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Each installment gets status 1, and its incidence date is bound to the same
        ' @pdtvencimento parameter as its due date, so both columns always receive the same value.
        Dim cmdInsertTituloCP As New SqlClient.SqlCommand
        cmdInsertTituloCP.Connection = cn
        cmdInsertTituloCP.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,extra," &
        "dtvencimento,vloriginal,vldesconto,documento,cod_cc,dtincidencia) values " &
        "(@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pextra,@pdtvencimento," &
        "@pvloriginal,@pvldesconto,@pdocumento,@pcod_cc,@pdtvencimento)"
        cmdInsertTituloCP.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmdInsertTituloCP.Parameters.Add("pnparcela", SqlDbType.Int)
        cmdInsertTituloCP.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmdInsertTituloCP.Parameters.Add("pcod_local", SqlDbType.Int)
        cmdInsertTituloCP.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdInsertTituloCP.Parameters.Add("pextra", SqlDbType.VarChar)
        cmdInsertTituloCP.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmdInsertTituloCP.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmdInsertTituloCP.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdInsertTituloCP.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmdInsertTituloCP.Parameters.Add("pcod_cc", SqlDbType.Int)

        ' Applies the same style 103 conversion to the due and incidence dates of every title of
        ' the note. It has to run after all installments are inserted.
        Dim cmdUPDATECP_TITULO As New SqlClient.SqlCommand
        cmdUPDATECP_TITULO.Connection = cn
        cmdUPDATECP_TITULO.CommandText = "update cp_titulo set dtvencimento=CONVERT(VARCHAR(12),dtvencimento,103)," &
        "dtincidencia=CONVERT(VARCHAR(12),dtincidencia,103) where cod_nota=@pcod_nota"
        cmdUPDATECP_TITULO.Parameters.Add("pcod_nota", SqlDbType.Int)

        ' A separate pair of commands logs the payable. Log type 71 with origin 7 is written only
        ' when wl_logforma is set and logs_tipo 71 is active.
        Dim cmdInsertLogCP_Titulo As New SqlClient.SqlCommand
        cmdInsertLogCP_Titulo.Connection = cn
        cmdInsertLogCP_Titulo.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values " &
        "(@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cmdInsertLogCP_Titulo.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsertLogCP_Titulo.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdInsertLogCP_Titulo.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertLogCP_Titulo.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertLogCP_Titulo.Parameters.Add("pdata", SqlDbType.Date)
        cmdInsertLogCP_Titulo.Parameters.Add("phora", SqlDbType.VarChar)
        cmdInsertLogCP_Titulo.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cmdInsertLogCP_Titulo.Parameters.Add("pchave", SqlDbType.Int)

        Dim cmdLogCP_Titulo As New SqlClient.SqlCommand
        cmdLogCP_Titulo.Connection = cn
        cmdLogCP_Titulo.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cmdLogCP_Titulo.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Clears the note's cod_pedido when it names a different order. A null cod_pedido never
        ' satisfies the <> test, so it stays null. Example: with orders A and B against a note
        ' whose cod_pedido is A, the first pass keeps A and the second clears it, and the links
        ' then live only in cp_notapedido.
        Dim cmdUpdatePedidoCP As New SqlClient.SqlCommand
        cmdUpdatePedidoCP.Connection = cn
        cmdUpdatePedidoCP.CommandText = "update cp_nota set cod_pedido=null where codigo=@pcodigo and cod_pedido <> @pcod_pedido"
        cmdUpdatePedidoCP.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdatePedidoCP.Parameters.Add("pcod_pedido", SqlDbType.Int)

        ' A note/order pair already present in cp_notapedido is not inserted again, so both
        ' payable branches can call this without checking first.
        Dim cmdInsertNotaPedido As New SqlClient.SqlCommand
        cmdInsertNotaPedido.Connection = cn
        cmdInsertNotaPedido.CommandText = "IF not EXISTS (SELECT codigo FROM cp_notapedido WHERE cod_nota=@pcod_nota and cod_pedido=@pcod_pedido) insert into cp_notapedido (cod_nota,cod_pedido) values " &
        "(@pcod_nota,@pcod_pedido)"
        cmdInsertNotaPedido.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmdInsertNotaPedido.Parameters.Add("pcod_pedido", SqlDbType.Int)


        ' Stores vlbruto minus the received cost as diferencapedido. Example: vlbruto 1000.00 and
        ' a received cost of 950.00 give 50.00.
        Dim cmdDiferencaPedido As New SqlClient.SqlCommand
        cmdDiferencaPedido.Connection = cn
        cmdDiferencaPedido.CommandText = "update cp_nota set diferencapedido=vlbruto-@pvalorrecebido where codigo=@pcodigo"
        cmdDiferencaPedido.Parameters.Add("pvalorrecebido", SqlDbType.Decimal)
        cmdDiferencaPedido.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Sums cost times quantity over every receipt item whose header carries this access key,
        ' across all receipts and orders, not just this call. A key starting with 0000 sums to 0,
        ' so the stored difference then equals vlbruto.
        Dim cmdValorRecebido As New SqlClient.SqlCommand
        cmdValorRecebido.Connection = cn
        cmdValorRecebido.CommandText = "select isnull(sum(precocusto * recebido),0) as valortotal from pedcompra_recebeitens " &
            "inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo " &
            "where pedcompra_recebecabec.chaveacessonfe=@pchaveacessonfe and substring(pedcompra_recebecabec.chaveacessonfe,1,4)<>'0000'"
        cmdValorRecebido.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)


        ' Returns 1 when a payable note with this access key already exists and the key is not
        ' empty, otherwise 0.
        Dim cmdrecebepedidoNotaJaLancadaVerificaChave As New SqlClient.SqlCommand
        cmdrecebepedidoNotaJaLancadaVerificaChave.Connection = cn
        cmdrecebepedidoNotaJaLancadaVerificaChave.CommandText = "if exists (select codigo from cp_nota where chaveacesso=@pchaveacesso and chaveacesso<>'') select 1 as valor else select 0 as valor"
        cmdrecebepedidoNotaJaLancadaVerificaChave.Parameters.Add("pchaveacesso", SqlDbType.VarChar)

        ' Both flags are read per order from pedcompra. The first holds the order's oportunidade
        ' flag and picks the pricing branch. The second holds oportunidade_ok, which stops an
        ' opportunity order from being repriced a second time. Both are declared outside the order
        ' loop, so an order whose pedcompra row is not found keeps the previous order's values.
        Dim bit_ja_foi_lancado_confirmado As Boolean = False
        Dim bit_ja_foi_lancado_oportunidade As Boolean = False
        ' Markup factor from parametros, read once for each opportunity order that still needs
        ' pricing.
        Dim v_markup_oportunidade As Single = 0.0

        Dim tbOPModelosCor As New DataTable("OP_ModelosCor")
        Dim drOpModeloCor As SqlClient.SqlDataReader

        ' Offer figures for one model color. q0/v0 are this order's quantity and cost, q1/v1 the
        ' stock on hand and its value, and q2/v2 their sums. All are reset for each model color
        ' before being read.
        Dim v_oferta_q0 As Integer = 0
        Dim v_oferta_v0 As Single = 0.0
        Dim v_loja_oferta_q1 As Integer = 0
        Dim v_loja_oferta_v1 As Single = 0.0
        Dim v_total_oferta_q2 As Integer = 0
        Dim v_total_oferta_v2 As Single = 0.0
        Dim v_custo_oportunidade As Single = 0.0
        Dim v_markup_c_v As Single = 0.0

        Dim cmdOportunidadePedidoCompra As New SqlClient.SqlCommand
        cmdOportunidadePedidoCompra.Connection = cn
        cmdOportunidadePedidoCompra.CommandText = "select oportunidade,oportunidade_ok from pedcompra where codigo=@pcodigo"
        cmdOportunidadePedidoCompra.Parameters.Add("pcodigo", SqlDbType.Int)


        Dim cmdOportunidadePedidoCompraOK As New SqlClient.SqlCommand
        cmdOportunidadePedidoCompraOK.Connection = cn
        cmdOportunidadePedidoCompraOK.CommandText = "update pedcompra set oportunidade_ok=1 where codigo=@pcodigo"
        cmdOportunidadePedidoCompraOK.Parameters.Add("pcodigo", SqlDbType.Int)


        ' Lists each distinct model color in the order. The two zero columns only create slots in
        ' the DataTable, which the first opportunity loop fills with the computed cost and price.
        Dim cmdOportunidadeModelosPedido As New SqlClient.SqlCommand
        cmdOportunidadeModelosPedido.Connection = cn
        cmdOportunidadeModelosPedido.CommandText = "select " &
        " produto.cod_modelocor, cast(0 as decimal) as pvendaoportunidade, cast(0 as decimal) as pcustooportunidade " &
        " from " &
        " pedcompra_item " &
        " inner join produto on pedcompra_item.cod_produto=produto.codigo " &
        " where " &
        " cod_pedcompra = @pcodigo" &
        " group by " &
        " produto.cod_modelocor"
        cmdOportunidadeModelosPedido.Parameters.Add("pcodigo", SqlDbType.Int)


        ' Stock on hand across all stores, with no store filter. Only positive quantities count,
        ' and they are valued at the model color's current stored cost.
        Dim cmdOportunidadeEstoque As New SqlClient.SqlCommand
        cmdOportunidadeEstoque.Connection = cn
        cmdOportunidadeEstoque.CommandText = "select isnull(sum(estoque.qtde),0) as qtdtotal, " &
        "isnull(sum(estoque.qtde * modelo_cor.precocusto),0) as valortotal " &
        "from estoque " &
        "inner join produto on estoque.cod_produto=produto.codigo " &
        "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
        "where " &
        "produto.cod_modelocor=@pcod_modelocor and estoque.qtde>0"
        cmdOportunidadeEstoque.Parameters.Add("pcod_modelocor", SqlDbType.Int)


        ' Quantity and value of this order's items for one model color, valued at the order's own
        ' item cost.
        Dim cmdOportunidadePedidoItem As New SqlClient.SqlCommand
        cmdOportunidadePedidoItem.Connection = cn
        cmdOportunidadePedidoItem.CommandText = "select isnull(sum(pedcompra_item.qtde),0) as qtdtotal, isnull(sum(pedcompra_item.qtde * pedcompra_item.precocusto),0) as valortotal " &
        "from pedcompra_item " &
        "inner join produto on pedcompra_item.cod_produto=produto.codigo " &
        "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo  " &
        "where cod_pedcompra = @pcodigo and produto.cod_modelocor=@pcod_modelocor"
        cmdOportunidadePedidoItem.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdOportunidadePedidoItem.Parameters.Add("pcod_modelocor", SqlDbType.Int)

        Dim cmdOportunidadeMarkup As New SqlClient.SqlCommand
        cmdOportunidadeMarkup.Connection = cn
        cmdOportunidadeMarkup.CommandText = "select oportunidade_markup from parametros"

        ' Status 5 is the value that makes a repeated call return success without changes at the
        ' repository status check.
        Dim cmdRECEBEPEDIDOFINAL As New SqlClient.SqlCommand
        cmdRECEBEPEDIDOFINAL.Connection = cn
        cmdRECEBEPEDIDOFINAL.CommandText = "update repositorio_nfe set cod_status =5 where codigo = @pcodigo"
        cmdRECEBEPEDIDOFINAL.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Read before anything is written. Only status 2 lets the receipt proceed.
        Dim cmdRECEBEREPOSITORIO As New SqlClient.SqlCommand
        cmdRECEBEREPOSITORIO.Connection = cn
        cmdRECEBEREPOSITORIO.CommandText = "select cod_status from repositorio_nfe where codigo=@pcodigo"
        cmdRECEBEREPOSITORIO.Parameters.Add("pcodigo", SqlDbType.Int)

        ' verificação se custo médio ponderado para alterar vai alterar

        Dim bit_custo_media_ponderada As Boolean = False
        ' Weighted-average inputs: v_custo_novo_ponderado holds the model color's stored cost, and
        ' multiplica_estoque_pi its total stock in all stores.
        Dim v_custo_novo_ponderado As Single = 0
        Dim multiplica_estoque As Single = 0.0
        Dim multiplica_estoque_pi As Single = 0.0

        Dim cmdVericaParametrosPonderado As New SqlClient.SqlCommand
        cmdVericaParametrosPonderado.Connection = cn
        cmdVericaParametrosPonderado.CommandText = "select customediaponderada from parametros"

        ' The sum over the one matching code, wrapped in isnull, returns 0 instead of an empty
        ' result when the code is missing or its cost is null, so a zero skips the weighted
        ' average.
        Dim cmdNovoPrecoCustoRecebe As New SqlClient.SqlCommand
        cmdNovoPrecoCustoRecebe.Connection = cn
        cmdNovoPrecoCustoRecebe.CommandText = "select isnull(sum(precocusto),0) as precocusto " &
        " from modelo_cor where codigo=@pcodigo"
        cmdNovoPrecoCustoRecebe.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Total stock of every product of the model color, in every store, including rows at zero
        ' or below.
        Dim cmdTotalEstoqueModelo As New SqlClient.SqlCommand
        cmdTotalEstoqueModelo.Connection = cn
        cmdTotalEstoqueModelo.CommandText = "select isnull(sum(qtde),0) as total_estoque from estoque " &
        "where cod_produto in (select codigo from produto where cod_modelocor in " &
        "(select codigo from modelo_cor where codigo=@pcodigo))"
        cmdTotalEstoqueModelo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlClient.SqlTransaction

        Try
            ' If opening the connection or starting the transaction fails, the first Catch closes
            ' the connection and returns vf False with the error text, before anything has been
            ' written.
            abrir_cnSQL(cn)

            ' One transaction spans every read and write below, so a failure anywhere undoes the
            ' headers, stock, prices and payable together.
            tr = cn.BeginTransaction

            ' Every command must carry the transaction. SqlClient refuses to run a command on a
            ' connection with a pending local transaction unless that command's Transaction is
            ' set, so any command added above needs its own line here.
            cmdDATA.Transaction = tr
            cmdDataPrimeiraCompra.Transaction = tr
            cmdALTERAModelo.Transaction = tr
            cmdRecebePedidoItens.Transaction = tr
            cmdRecebeCabec.Transaction = tr
            cmdRecebeCabecULTIMOcodigo.Transaction = tr
            cmdRecebeItens.Transaction = tr
            cmdpedcompra.Transaction = tr
            cmdItensSaldoPositivo.Transaction = tr
            cmdpedcompraatualiza.Transaction = tr
            cmdEstoque.Transaction = tr
            cmdInsertEstoque.Transaction = tr
            cmdUpdateEstoque.Transaction = tr
            cmdEstoqueCC.Transaction = tr
            cmdInsertLog.Transaction = tr
            cmdLogATIVO.Transaction = tr
            cmdUpdateNCM.Transaction = tr
            cmdModeloAtualiza.Transaction = tr
            cmdModeloCorAtualiza.Transaction = tr
            cmdLojaAtualiza.Transaction = tr
            cmdLojas.Transaction = tr
            cmdUpdateCnpjMarca.Transaction = tr
            cmdMarcaAtualiza.Transaction = tr
            cmdInsertEvolucao.Transaction = tr
            cmdULTIMOevolucaopreco.Transaction = tr
            cmdInsertCP_Nota.Transaction = tr
            cmdUPDATECP_ULTIMA.Transaction = tr
            cmdInsertTituloCP.Transaction = tr
            cmdUPDATECP_TITULO.Transaction = tr
            cmdInsertLogCP_Titulo.Transaction = tr
            cmdLogCP_Titulo.Transaction = tr
            cmdrecebepedidoNotaJaLancadaVerificaChave.Transaction = tr
            cmdUpdatePedidoCP.Transaction = tr
            cmdInsertNotaPedido.Transaction = tr
            cmdDiferencaPedido.Transaction = tr
            cmdValorRecebido.Transaction = tr
            cmdOportunidadePedidoCompra.Transaction = tr
            cmdOportunidadePedidoCompraOK.Transaction = tr
            cmdOportunidadeModelosPedido.Transaction = tr
            cmdOportunidadeEstoque.Transaction = tr
            cmdOportunidadePedidoItem.Transaction = tr
            cmdOportunidadeMarkup.Transaction = tr
            cmdRECEBEPEDIDOFINAL.Transaction = tr
            cmdRECEBEREPOSITORIO.Transaction = tr
            cmdVericaParametrosPonderado.Transaction = tr
            cmdNovoPrecoCustoRecebe.Transaction = tr
            cmdTotalEstoqueModelo.Transaction = tr

        Catch ex As Exception
            fechar_cn(cn)
            tb_retorno.Rows(0)("mensagem") = Err.Description
            tb_retorno.Rows(0)("vf") = False
            Return tb_retorno
        End Try

        ' Previous sale price of the model color being processed. It stays 0 when the model color
        ' is not found, so any nonzero new price then counts as a change.
        Dim vlvenda As Single = 0.0
        Dim dt_entrada As Date = Today()
        Dim v_valor_recebido As Single = 0.0
        Dim dt_recebimento As Date = Today()
        Dim dt_primeiracompra As Date = Today()

        Dim nCodEstoque As Integer = 0

        Dim bit_produto_novo As Boolean = True

        ' Set only when this call inserts a new payable note. Otherwise the code of the existing
        ' note comes from wn_cpnotajalancada.
        Dim codigo_cpnota As Integer

        ' Code of the receipt header of the order being processed, reused for all of its items.
        Dim nmax As Integer

        Dim v_qtdeTotalPedido As Integer = 0
        Dim v_recebidoTotalPedido As Integer = 0
        Dim v_saldoTotalPedido As Integer = 0
        ' Order status defaults to 2 and drops to 1 when any item is still open.
        Dim v_codigo_status As Integer = 2

        Dim v_tipo_log As Integer

        Dim bit_recebe_nota_ja_foi_lancada As Integer = 0

        Dim bit_ja_foi_lancado_jalancada As Integer = 0

        Try
            ' When a payable will be created and the caller has not linked an existing note, the
            ' invoice's access key is first checked against cp_nota. For type "I" a duplicate
            ' aborts the whole call. For any other type the payable step is switched off by
            ' writing "N" into tbRecebe, which also skips the difference update at the end.
            If tbRecebe.Rows(0)("wc_lancarpagar") = "S" Then
                If tbRecebe.Rows(0)("wn_cpnotajalancada") = 0 Then
                    cmdrecebepedidoNotaJaLancadaVerificaChave.Parameters("pchaveacesso").Value = tbCabecalho.Rows(0)("chaveacesso")
                    bit_recebe_nota_ja_foi_lancada = cmdrecebepedidoNotaJaLancadaVerificaChave.ExecuteScalar()

                    If bit_recebe_nota_ja_foi_lancada = 1 Then
                        If tbRecebe.Rows(0)("wc_tiporecebimento") = "I" Then
                            ' The rollback is needed even though nothing has been written yet,
                            ' because the transaction is already open on the connection.
                            tr.Rollback()
                            fechar_cn(cn)
                            tb_retorno.Rows(0)("mensagem") = "NOTA FISCAL COM ESSA CHAVE DE ACESSO JÁ FOI LANÇADA."
                            tb_retorno.Rows(0)("vf") = False
                            Return tb_retorno
                        Else
                            tbRecebe.Rows(0)("wc_lancarpagar") = "N"
                        End If
                    End If
                End If
            End If

            cmdRECEBEREPOSITORIO.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_codigorepositorio")
            bit_ja_foi_lancado_jalancada = cmdRECEBEREPOSITORIO.ExecuteScalar()
            ' Status of the repository entry: 2 proceeds, 5 is treated as already received, and
            ' anything else is refused. A missing entry comes back as Nothing, which converts to 0
            ' and falls into the refusal branch.
            Select Case bit_ja_foi_lancado_jalancada
                Case 2
                    ' efetua recebimento
                Case 5
                    tr.Rollback()
                    fechar_cn(cn)
                    ' Status 5 rolls back and returns success with an empty message, so a repeated
                    ' call for a finished receipt reports no error and changes nothing.
                    tb_retorno.Rows(0)("mensagem") = ""
                    tb_retorno.Rows(0)("vf") = True
                    Return tb_retorno
                Case Else
                    tr.Rollback()
                    fechar_cn(cn)
                    tb_retorno.Rows(0)("mensagem") = "XML não está em status para recebimento."
                    tb_retorno.Rows(0)("vf") = False
                    Return tb_retorno
            End Select

            dt_recebimento = cmdDATA.ExecuteScalar
            ' The hour/minute text is built from the full server timestamp before dt_recebimento
            ' passes through data_sem_hora on the next line.
            Dim hr_recebimento As String = Rotinas.strzeron(Hour(dt_recebimento), 2) & ":" & strzeron(Minute(dt_recebimento), 2)

            dt_recebimento = data_sem_hora(dt_recebimento)

            ' dt_entrada is the date written on the receipt headers and on the model colors'
            ' receipt dates. It is the caller's alternative date when wl_outradata is set,
            ' otherwise the server date.
            If tbRecebe.Rows(0)("wl_outradata") Then
                dt_entrada = data_sem_hora(tbRecebe.Rows(0)("wd_outradata"))
            Else
                dt_entrada = dt_recebimento
            End If

            da_lojas = New SqlClient.SqlDataAdapter(cmdLojas)
            da_lojas.Fill(tb_lojas)

            Dim bit_loja_atualiz As Boolean = False

            ' Log type is 12 when wl_logqtdok is false and 11 when it is true. The same type is
            ' checked for activity and used on every order's log row.
            If Not tbRecebe.Rows(0)("wl_logqtdok") Then
                v_tipo_log = 12
            Else
                v_tipo_log = 11
            End If

            cmdLogATIVO.Parameters("pcodigo").Value = v_tipo_log

            ' bit_loja_atualiz holds the active flag of that log type. A missing logs_tipo row
            ' converts to False and suppresses the per-order log.
            bit_loja_atualiz = cmdLogATIVO.ExecuteScalar()

            ' Each order is handled end to end before the next: header, pricing, items and stock,
            ' then totals and log. Stock and model costs are written inside the same transaction,
            ' so a later order in the list reads the stock and prices written by earlier ones.
            For a As Integer = 0 To tbListaPedidos.Rows.Count - 1
                cmdOportunidadePedidoCompra.Parameters("pcodigo").Value = tbListaPedidos.Rows(a)("codigo")
                ' Each reader is closed before the next command runs, because one connection
                ' cannot have two open readers unless multiple active result sets are enabled. The
                ' same pattern repeats throughout.
                drOpModeloCor = cmdOportunidadePedidoCompra.ExecuteReader()
                If drOpModeloCor.Read Then
                    bit_ja_foi_lancado_confirmado = drOpModeloCor.GetBoolean(0)
                    bit_ja_foi_lancado_oportunidade = drOpModeloCor.GetBoolean(1)
                End If
                drOpModeloCor.Close()


                cmdRecebeCabec.Parameters("pcod_pedcompra").Value = tbListaPedidos.Rows(a)("codigo")
                cmdRecebeCabec.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigoloja")
                cmdRecebeCabec.Parameters("pdata").Value = dt_entrada
                cmdRecebeCabec.Parameters("pusuario").Value = tbRecebe.Rows(0)("wn_codigousuario")
                cmdRecebeCabec.Parameters("pnumeronf").Value = tbRecebe.Rows(0)("wn_numeronf")
                cmdRecebeCabec.Parameters("pvalornf").Value = tbRecebe.Rows(0)("wn_valornf")
                cmdRecebeCabec.Parameters("pemissaonf").Value = tbRecebe.Rows(0)("wd_emissaonf")
                ' A supplier key of 0 is stored as NULL.
                cmdRecebeCabec.Parameters("pchavecnpjfornecedor").Value = IIf(tbRecebe.Rows(0)("wn_chavefornecedor") = 0, DBNull.Value, tbRecebe.Rows(0)("wn_chavefornecedor"))
                cmdRecebeCabec.Parameters("pchaveacessonfe").Value = tbRecebe.Rows(0)("wc_chaveacesso")
                cmdRecebeCabec.Parameters("pserienf").Value = tbRecebe.Rows(0)("wc_serienf")
                cmdRecebeCabec.Parameters("pcod_lojaestoque").Value = tbRecebe.Rows(0)("wn_codigolojaentradaestoque")
                cmdRecebeCabec.Parameters("pvicmsnota").Value = tbListaPedidos.Rows(a)("valoricmsitem")
                cmdRecebeCabec.Parameters("pvicmspedido").Value = tbListaPedidos.Rows(a)("valoricmspedido")

                cmdRecebeCabec.ExecuteNonQuery()

                ' pegar o ultimo codigo do cabeçalho do recebimento
                cmdRecebeCabecULTIMOcodigo.Parameters("pcod_pedcompra").Value = tbListaPedidos.Rows(a)("codigo")
                cmdRecebeCabecULTIMOcodigo.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigoloja")
                ' nmax stays fixed for this order and is written on every receipt item inserted in
                ' the product loop below.
                nmax = cmdRecebeCabecULTIMOcodigo.ExecuteScalar()

                ' VERICAÇÃO PODE GERAR PRECO

                If bit_ja_foi_lancado_confirmado = False Then

                    ' Normal orders: each tbModelos row whose cod_pedcompra matches this order is
                    ' repriced from the caller's cost and sale price. Rows belonging to other
                    ' orders are skipped here and handled in their own iteration.
                    For b As Integer = 0 To tbModelos.Rows.Count - 1
                        With tbModelos.Rows(b)
                            If .Item("cod_pedcompra") = tbListaPedidos.Rows(a)("codigo") Then
                                vlvenda = 0
                                cmdDataPrimeiraCompra.Parameters("pcodigo").Value = .Item("codigo")

                                ' verifica se já existe no banco o modelo.
                                drDataPrimeiraCompra = cmdDataPrimeiraCompra.ExecuteReader
                                ' If the model color is not found, vlvenda stays 0 and
                                ' dt_primeiracompra keeps whatever the previous model row set,
                                ' which starts as Today().
                                If drDataPrimeiraCompra.Read Then
                                    If IsDBNull(drDataPrimeiraCompra.GetValue(0)) Then
                                        ' um produto novo na loja ainda
                                        dt_primeiracompra = dt_entrada

                                    Else
                                        ' modelo existe
                                        dt_primeiracompra = drDataPrimeiraCompra.GetValue(0)
                                    End If

                                    vlvenda = drDataPrimeiraCompra.GetValue(1)
                                End If
                                drDataPrimeiraCompra.Close()


                                ' The incoming cost from the caller is the default. Only the
                                ' weighted average below replaces it.
                                Dim vlcusto_estoque As Single = .Item("precocusto")

                                ' The weighted-cost setting is read from parametros again for each
                                ' model row.
                                bit_custo_media_ponderada = cmdVericaParametrosPonderado.ExecuteScalar


                                If bit_custo_media_ponderada Then
                                    ' The weighted average needs a non-zero received quantity
                                    ' (qtdmodelocor), a non-zero stored cost and positive total
                                    ' stock. If any of these is missing, the incoming cost is
                                    ' kept.
                                    If .Item("qtdmodelocor") <> 0 Then

                                        cmdNovoPrecoCustoRecebe.Parameters("pcodigo").Value = .Item("codigo")
                                        v_custo_novo_ponderado = cmdNovoPrecoCustoRecebe.ExecuteScalar

                                        If v_custo_novo_ponderado <> 0 Then
                                            ' total de estoque com produto 

                                            cmdTotalEstoqueModelo.Parameters("pcodigo").Value = .Item("codigo")
                                            ' Stock is read before this order's items reach the
                                            ' stock in the product loop below, so it excludes the
                                            ' quantity being received now.
                                            multiplica_estoque_pi = cmdTotalEstoqueModelo.ExecuteScalar

                                            If multiplica_estoque_pi > 0 Then
                                                ' Example: a stored cost of 10.00 with 30 in stock,
                                                ' receiving 20 at 12.50, gives (10.00*30 + 20*12.50)
                                                ' / (30+20) = 550/50 = 11.00, rounded to 2 decimals.
                                                vlcusto_estoque = (v_custo_novo_ponderado * multiplica_estoque_pi) + (.Item("qtdmodelocor") * .Item("precocusto"))
                                                vlcusto_estoque = (vlcusto_estoque) / (multiplica_estoque_pi + .Item("qtdmodelocor"))
                                                vlcusto_estoque = Math.Round(vlcusto_estoque, 2)
                                            End If
                                        End If
                                    End If
                                End If

                                ' For a model color never received before, dtrecebepri becomes the
                                ' entry date. Otherwise its first date is written back unchanged.
                                ' dtrecebeult is always the entry date.
                                cmdALTERAModelo.Parameters("pdtrecebepri").Value = dt_primeiracompra
                                cmdALTERAModelo.Parameters("pdtrecebeult").Value = dt_entrada
                                cmdALTERAModelo.Parameters("pprecovenda").Value = .Item("precovenda")
                                cmdALTERAModelo.Parameters("pprecovendainicial").Value = .Item("precovenda")
                                cmdALTERAModelo.Parameters("pprecocusto").Value = vlcusto_estoque
                                cmdALTERAModelo.Parameters("pprecoparcelado").Value = .Item("precoparcelado")
                                cmdALTERAModelo.Parameters("pcodigo").Value = .Item("codigo")
                                cmdALTERAModelo.ExecuteNonQuery()

                                bit_gravar_evolucao = False


                                ' Fill appends rows, so without clearing the table the previous
                                ' model color's history row would be the one compared.
                                tbULTIMO_Evolucao.Rows.Clear()

                                cmdULTIMOevolucaopreco.Parameters("pcod_modelocor").Value = .Item("codigo")
                                ' da_lojas is reused here as a scratch adapter for the history
                                ' query.
                                da_lojas = New SqlClient.SqlDataAdapter(cmdULTIMOevolucaopreco)
                                da_lojas.Fill(tbULTIMO_Evolucao)

                                ' A new price-history row is written when the model has no history
                                ' yet, or when the latest row's cost or sale price differs at 2
                                ' decimals.
                                If tbULTIMO_Evolucao.Rows.Count = 0 Then
                                    bit_gravar_evolucao = True
                                ElseIf Math.Round(tbULTIMO_Evolucao.Rows(0)("precocusto"), 2) <> Math.Round(vlcusto_estoque, 2) Then
                                    bit_gravar_evolucao = True
                                ElseIf Math.Round(tbULTIMO_Evolucao.Rows(0)("precovenda"), 2) <> Math.Round(.Item("precovenda"), 2) Then
                                    bit_gravar_evolucao = True
                                End If


                                ' The history row records the cost actually written to modelo_cor,
                                ' which is the weighted value when the average applied.
                                If bit_gravar_evolucao Then
                                    cmdInsertEvolucao.Parameters("pcod_tipo").Value = 3
                                    cmdInsertEvolucao.Parameters("pcod_modelocor").Value = .Item("codigo")
                                    cmdInsertEvolucao.Parameters("pcod_usuario").Value = tbRecebe.Rows(0)("wn_codigousuario")
                                    cmdInsertEvolucao.Parameters("pdataaltera").Value = Today()
                                    cmdInsertEvolucao.Parameters("pprecocusto").Value = vlcusto_estoque
                                    cmdInsertEvolucao.Parameters("pprecovenda").Value = .Item("precovenda")
                                    cmdInsertEvolucao.ExecuteNonQuery()

                                End If


                                ' The new sale price is compared with the value read before the
                                ' update. A change queues the model color for every active store
                                ' and bumps each store's comunica.
                                If .Item("precovenda") <> vlvenda Then
                                    ' mudou preço venda

                                    For nf As Integer = 0 To tb_lojas.Rows.Count - 1
                                        cmdModeloCorAtualiza.Parameters("ploja").Value = tb_lojas.Rows(nf)("codigo")
                                        cmdModeloCorAtualiza.Parameters("pcod_modelo_cor").Value = .Item("codigo")
                                        cmdModeloCorAtualiza.Parameters("poperacao").Value = "U"
                                        cmdModeloCorAtualiza.ExecuteNonQuery()

                                        ' atualiza comunica
                                        cmdLojaAtualiza.Parameters("pcodigo").Value = tb_lojas.Rows(nf)("codigo")
                                        cmdLojaAtualiza.ExecuteNonQuery()
                                    Next

                                End If



                            End If
                        End With
                    Next
                Else
                    ' Opportunity orders are repriced only once. After the first receipt,
                    ' oportunidade_ok is set, and later receipts of the same order go straight to
                    ' the item loop with prices left as they are.
                    If bit_ja_foi_lancado_oportunidade = False Then
                        v_markup_oportunidade = cmdOportunidadeMarkup.ExecuteScalar()

                        cmdOportunidadeModelosPedido.Parameters("pcodigo").Value = tbListaPedidos.Rows(a)("codigo")
                        da_lojas = New SqlClient.SqlDataAdapter(cmdOportunidadeModelosPedido)
                        ' Clearing removes the rows but keeps the columns, so each order refills
                        ' the same table.
                        tbOPModelosCor.Rows.Clear()
                        da_lojas.Fill(tbOPModelosCor)

                        ' The first pass computes cost and price for every model color, and the
                        ' second pass writes them. The cost is the weighted average of the stock
                        ' on hand and this order's quantity.
                        For b As Integer = 0 To tbOPModelosCor.Rows.Count - 1
                            With tbOPModelosCor.Rows(b)
                                v_oferta_q0 = 0
                                v_oferta_v0 = 0.0
                                v_loja_oferta_q1 = 0
                                v_loja_oferta_v1 = 0.0
                                v_total_oferta_q2 = 0
                                v_total_oferta_v2 = 0.0
                                v_custo_oportunidade = 0.0

                                ' calculo de oferta

                                cmdOportunidadeEstoque.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                                drOpModeloCor = cmdOportunidadeEstoque.ExecuteReader()
                                If drOpModeloCor.Read Then
                                    v_loja_oferta_q1 = drOpModeloCor.GetInt32(0)
                                    v_loja_oferta_v1 = drOpModeloCor.GetDecimal(1)
                                End If
                                drOpModeloCor.Close()

                                cmdOportunidadePedidoItem.Parameters("pcodigo").Value = tbListaPedidos.Rows(a)("codigo")
                                cmdOportunidadePedidoItem.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                                drOpModeloCor = cmdOportunidadePedidoItem.ExecuteReader()
                                If drOpModeloCor.Read Then
                                    v_oferta_q0 = drOpModeloCor.GetInt32(0)
                                    v_oferta_v0 = drOpModeloCor.GetDecimal(1)
                                End If
                                drOpModeloCor.Close()

                                ' Example: 40 in stock worth 400.00 and 10 ordered costing 150.00
                                ' give 50 units and 550.00, so the cost is 11.00. With neither
                                ' stock nor order quantity, the cost stays 0.
                                v_total_oferta_q2 = v_loja_oferta_q1 + v_oferta_q0
                                v_total_oferta_v2 = v_loja_oferta_v1 + v_oferta_v0

                                If v_total_oferta_q2 <> 0 Then
                                    v_custo_oportunidade = v_total_oferta_v2 / v_total_oferta_q2
                                    v_custo_oportunidade = Math.Round(v_custo_oportunidade, 2)
                                End If

                                ' The price is cost times the markup, pushed to a value ending in
                                ' 9.99. Below 10 it becomes 9.99. Otherwise the tens are
                                ' truncated, increased by one and 0.01 is taken off. Example: cost
                                ' 23.40 with markup 2 gives 46.80, and 4.68 truncates to 4,
                                ' becomes 5, then 50, then 49.99. An exact 50.00 gives 5, then 6,
                                ' then 59.99, a full step up.
                                v_markup_c_v = v_custo_oportunidade * v_markup_oportunidade
                                If v_markup_c_v < 10 Then
                                    v_markup_c_v = 9.99
                                Else
                                    Dim v_markup_1 As Single = v_markup_c_v / 10
                                    Dim v_markup_2 As Integer = CInt(Fix(v_markup_1))
                                    v_markup_2 = v_markup_2 + 1
                                    v_markup_2 = v_markup_2 * 10
                                    v_markup_1 = v_markup_2 - 0.01
                                    v_markup_c_v = v_markup_1
                                End If

                                ' Stored back into the row so the second pass can write and
                                ' compare the values.
                                .Item("pcustooportunidade") = v_custo_oportunidade
                                .Item("pvendaoportunidade") = v_markup_c_v
                            End With
                        Next

                        ' The second pass mirrors the normal branch: read the old date and price,
                        ' update modelo_cor, compare with the latest history row and queue sync
                        ' rows when the price changed.
                        For b As Integer = 0 To tbOPModelosCor.Rows.Count - 1
                            With tbOPModelosCor.Rows(b)
                                ' um produto novo na loja ainda
                                vlvenda = 0
                                cmdDataPrimeiraCompra.Parameters("pcodigo").Value = .Item("cod_modelocor")
                                drDataPrimeiraCompra = cmdDataPrimeiraCompra.ExecuteReader()
                                If drDataPrimeiraCompra.Read Then
                                    If IsDBNull(drDataPrimeiraCompra.GetValue(0)) Then
                                        ' um produto novo na loja ainda
                                        dt_primeiracompra = dt_entrada

                                    Else
                                        ' modelo existe
                                        dt_primeiracompra = drDataPrimeiraCompra.GetValue(0)
                                    End If

                                    vlvenda = drDataPrimeiraCompra.GetValue(1)
                                End If
                                drDataPrimeiraCompra.Close()


                                cmdALTERAModelo.Parameters("pdtrecebepri").Value = dt_primeiracompra
                                cmdALTERAModelo.Parameters("pdtrecebeult").Value = dt_entrada
                                cmdALTERAModelo.Parameters("pprecovenda").Value = .Item("pvendaoportunidade")
                                cmdALTERAModelo.Parameters("pprecovendainicial").Value = .Item("pvendaoportunidade")
                                cmdALTERAModelo.Parameters("pprecocusto").Value = .Item("pcustooportunidade")
                                ' Under opportunity pricing the installment price is always set to
                                ' 0.
                                cmdALTERAModelo.Parameters("pprecoparcelado").Value = 0
                                cmdALTERAModelo.Parameters("pcodigo").Value = .Item("cod_modelocor")
                                cmdALTERAModelo.ExecuteNonQuery()


                                bit_gravar_evolucao = False


                                tbULTIMO_Evolucao.Rows.Clear()

                                cmdULTIMOevolucaopreco.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                                da_lojas = New SqlClient.SqlDataAdapter(cmdULTIMOevolucaopreco)
                                da_lojas.Fill(tbULTIMO_Evolucao)

                                If tbULTIMO_Evolucao.Rows.Count = 0 Then
                                    bit_gravar_evolucao = True
                                ElseIf Math.Round(tbULTIMO_Evolucao.Rows(0)("precocusto"), 2) <> Math.Round(.Item("pcustooportunidade"), 2) Then
                                    bit_gravar_evolucao = True
                                ElseIf Math.Round(tbULTIMO_Evolucao.Rows(0)("precovenda"), 2) <> Math.Round(.Item("pvendaoportunidade"), 2) Then
                                    bit_gravar_evolucao = True
                                End If


                                If bit_gravar_evolucao Then
                                    ' Type 5 marks opportunity pricing in the history.
                                    cmdInsertEvolucao.Parameters("pcod_tipo").Value = 5
                                    cmdInsertEvolucao.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                                    cmdInsertEvolucao.Parameters("pcod_usuario").Value = tbRecebe.Rows(0)("wn_codigousuario")
                                    cmdInsertEvolucao.Parameters("pdataaltera").Value = Today()
                                    cmdInsertEvolucao.Parameters("pprecocusto").Value = .Item("pcustooportunidade")
                                    cmdInsertEvolucao.Parameters("pprecovenda").Value = .Item("pvendaoportunidade")
                                    cmdInsertEvolucao.ExecuteNonQuery()
                                End If


                                ' A model color that was not found has vlvenda 0, so any nonzero
                                ' opportunity price queues it for every active store.
                                If .Item("pvendaoportunidade") <> vlvenda Then
                                    ' mudou preço venda

                                    For nf As Integer = 0 To tb_lojas.Rows.Count - 1
                                        cmdModeloCorAtualiza.Parameters("ploja").Value = tb_lojas.Rows(nf)("codigo")
                                        cmdModeloCorAtualiza.Parameters("pcod_modelo_cor").Value = .Item("cod_modelocor")
                                        cmdModeloCorAtualiza.Parameters("poperacao").Value = "U"
                                        cmdModeloCorAtualiza.ExecuteNonQuery()

                                        ' atualiza comunica
                                        cmdLojaAtualiza.Parameters("pcodigo").Value = tb_lojas.Rows(nf)("codigo")
                                        cmdLojaAtualiza.ExecuteNonQuery()
                                    Next

                                End If

                            End With
                        Next

                        ' Set after all model colors are written and inside the transaction, so a
                        ' later failure clears this flag as well.
                        cmdOportunidadePedidoCompraOK.Parameters("pcodigo").Value = tbListaPedidos.Rows(a)("codigo")
                        cmdOportunidadePedidoCompraOK.ExecuteNonQuery()


                    End If
                End If


                ' Every tbProdutos row of this order updates its order item, adds the received
                ' quantity to stock, records a receipt item under nmax and writes a stock
                ' movement. Stock goes to wn_codigolojaentradaestoque, which can differ from the
                ' store on the header.
                For b As Integer = 0 To tbProdutos.Rows.Count - 1
                    With tbProdutos.Rows(b)
                        If .Item("cod_pedcompra") = tbListaPedidos.Rows(a)("codigo") Then
                            ' atualiza item do pedido de compra
                            cmdRecebePedidoItens.Parameters("pqtde").Value = .Item("qtdepedida")
                            cmdRecebePedidoItens.Parameters("precebido").Value = .Item("recebido")
                            cmdRecebePedidoItens.Parameters("pcodigo").Value = .Item("codigo")
                            cmdRecebePedidoItens.ExecuteNonQuery()

                            ' VERIFICAR SE SERÁ LANÇADO ESTOQUE NOVO 
                            bit_produto_novo = True
                            ' nCodEstoque carries estoque.codigo when a row exists for this
                            ' store and product. Otherwise a new row starts at the received
                            ' quantity.
                            nCodEstoque = 0
                            cmdEstoque.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigolojaentradaestoque")
                            cmdEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                            drEstoque = cmdEstoque.ExecuteReader()
                            If drEstoque.Read Then
                                bit_produto_novo = False
                                nCodEstoque = drEstoque.GetInt32(0)
                            End If
                            drEstoque.Close()
                            If bit_produto_novo Then
                                ' lanca estoque novo
                                cmdInsertEstoque.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigolojaentradaestoque")
                                cmdInsertEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                                cmdInsertEstoque.Parameters("pqtde").Value = .Item("recebido")
                                cmdInsertEstoque.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                                cmdInsertEstoque.ExecuteNonQuery()
                            Else
                                ' altera estoque
                                cmdUpdateEstoque.Parameters("precebido").Value = .Item("recebido")
                                cmdUpdateEstoque.Parameters("pcodigo").Value = nCodEstoque
                                cmdUpdateEstoque.ExecuteNonQuery()
                            End If


                            cmdRecebeItens.Parameters("pcod_recebecabec").Value = nmax
                            cmdRecebeItens.Parameters("pcod_produto").Value = .Item("cod_produto")
                            cmdRecebeItens.Parameters("precebido").Value = .Item("recebido")
                            ' Receipt items keep the order-side cost and price, not the repriced
                            ' values written to modelo_cor.
                            cmdRecebeItens.Parameters("pprecocusto").Value = .Item("precocusto_pedido")
                            cmdRecebeItens.Parameters("pprecovenda").Value = .Item("precovenda_pedido")
                            cmdRecebeItens.ExecuteNonQuery()

                            ' inclui custo
                            cmdEstoqueCC.Parameters("pdtmovimento").Value = Today()
                            ' The movement date comes from Today() on the local clock, while the
                            ' header uses dt_entrada, so an alternative entry date does not change
                            ' this date.
                            cmdEstoqueCC.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigolojaentradaestoque")
                            cmdEstoqueCC.Parameters("pcod_produto").Value = .Item("cod_produto")
                            cmdEstoqueCC.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                            cmdEstoqueCC.Parameters("pcod_tipo").Value = 4
                            cmdEstoqueCC.Parameters("pqtde").Value = .Item("recebido")
                            ' cod_relacao is the single order code in tbRecebe, the same for every
                            ' order in the list.
                            cmdEstoqueCC.Parameters("pcod_relacao").Value = tbRecebe.Rows(0)("wn_codigopedido")
                            cmdEstoqueCC.ExecuteNonQuery()
                        End If
                    End With
                Next

                ' Totals and status are reset for each order so one order's values do not carry
                ' into the next when the reads find no row.
                v_qtdeTotalPedido = 0
                v_recebidoTotalPedido = 0
                v_saldoTotalPedido = 0
                v_codigo_status = 2

                With tbListaPedidos.Rows(a)
                    ' atualizar pedido de compra o codigo de status

                    cmdpedcompra.Parameters("pcod_pedcompra").Value = .Item("codigo")
                    ' Example: items of qtde 10/received 10 and qtde 5/received 3 give totals 15
                    ' and 13 and a saldo of 0+2 = 2. The second item is still open, so the status
                    ' becomes 1.
                    drpedcompra = cmdpedcompra.ExecuteReader()
                    If drpedcompra.Read Then
                        v_qtdeTotalPedido = drpedcompra.GetInt32(0)
                        v_recebidoTotalPedido = drpedcompra.GetInt32(1)
                        v_saldoTotalPedido = drpedcompra.GetInt32(2)
                    End If
                    drpedcompra.Close()


                    cmdItensSaldoPositivo.Parameters("pcod_pedcompra").Value = .Item("codigo")
                    drItensSaldo = cmdItensSaldoPositivo.ExecuteReader()
                    If drItensSaldo.Read Then
                        v_codigo_status = 1
                    End If
                    drItensSaldo.Close()

                    ' With no open item, status 2 is written along with the refreshed totals.
                    cmdpedcompraatualiza.Parameters("pqtde").Value = v_qtdeTotalPedido
                    cmdpedcompraatualiza.Parameters("precebido").Value = v_recebidoTotalPedido
                    cmdpedcompraatualiza.Parameters("psaldo").Value = v_saldoTotalPedido
                    cmdpedcompraatualiza.Parameters("pcod_status").Value = v_codigo_status
                    cmdpedcompraatualiza.Parameters("pcodigo").Value = .Item("codigo")
                    cmdpedcompraatualiza.ExecuteNonQuery()


                    ' One log row per order: origin 1, store from wn_codigoloja, document from the
                    ' order's codigopedido and key from its codigo.
                    If bit_loja_atualiz Then
                        cmdInsertLog.Parameters("pcod_tipo").Value = v_tipo_log
                        cmdInsertLog.Parameters("pcod_origem").Value = 1
                        cmdInsertLog.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigoloja")
                        cmdInsertLog.Parameters("pcod_usuario").Value = tbRecebe.Rows(0)("wn_codigousuario")
                        cmdInsertLog.Parameters("pdata").Value = dt_recebimento
                        cmdInsertLog.Parameters("phora").Value = hr_recebimento
                        cmdInsertLog.Parameters("pndocumento").Value = .Item("codigopedido")
                        cmdInsertLog.Parameters("pchave").Value = .Item("codigo")
                        cmdInsertLog.ExecuteNonQuery()

                    End If
                End With

            Next

            ' vericar parametros ncm e marca nota fiscal
            If tbNCM.Rows.Count <> 0 Then
                ' NCM rows are applied once per call, after all orders. tbNCM's codigo is a model
                ' code.
                For c As Integer = 0 To tbNCM.Rows.Count - 1
                    With tbNCM.Rows(c)
                        ' altera modelo com ncm
                        cmdUpdateNCM.Parameters("pncm").Value = .Item("ncm")
                        cmdUpdateNCM.Parameters("ptributos_aproximados").Value = .Item("itotal")
                        cmdUpdateNCM.Parameters("pifederal").Value = .Item("ifederal")
                        cmdUpdateNCM.Parameters("piestadual").Value = .Item("iestadual")
                        cmdUpdateNCM.Parameters("pcodigo").Value = .Item("codigo")
                        cmdUpdateNCM.ExecuteNonQuery()

                        ' insere modelo atualizado
                        For nf As Integer = 0 To tb_lojas.Rows.Count - 1
                            cmdModeloAtualiza.Parameters("ploja").Value = tb_lojas.Rows(nf)("codigo")
                            cmdModeloAtualiza.Parameters("pcod_modelo").Value = .Item("codigo")
                            cmdModeloAtualiza.Parameters("poperacao").Value = "U"
                            cmdModeloAtualiza.ExecuteNonQuery()

                            ' atualiza comunica
                            cmdLojaAtualiza.Parameters("pcodigo").Value = tb_lojas.Rows(nf)("codigo")
                            cmdLojaAtualiza.ExecuteNonQuery()
                        Next

                    End With
                Next
            End If

            If tbMarcas.Rows.Count <> 0 Then
                ' Brands are applied once per call, after the NCM rows, each with its own sync
                ' rows.
                For c As Integer = 0 To tbMarcas.Rows.Count - 1
                    With tbMarcas.Rows(c)
                        ' altera marca
                        cmdUpdateCnpjMarca.Parameters("pcnpj").Value = .Item("cnpj")
                        cmdUpdateCnpjMarca.Parameters("pcodigo").Value = .Item("codigo")
                        cmdUpdateCnpjMarca.ExecuteNonQuery()

                        For nf As Integer = 0 To tb_lojas.Rows.Count - 1
                            cmdMarcaAtualiza.Parameters("ploja").Value = tb_lojas.Rows(nf)("codigo")
                            cmdMarcaAtualiza.Parameters("pcod_marca").Value = .Item("codigo")
                            cmdMarcaAtualiza.Parameters("poperacao").Value = "U"
                            cmdMarcaAtualiza.ExecuteNonQuery()

                            ' atualiza comunica
                            cmdLojaAtualiza.Parameters("pcodigo").Value = tb_lojas.Rows(nf)("codigo")
                            cmdLojaAtualiza.ExecuteNonQuery()

                        Next

                    End With
                Next
            End If

            ' termina entradas estoque.

            If tbRecebe.Rows(0)("wc_lancarpagar") = "S" Then

                'pula tudo aqui recebepedido.aspx.vb e começa a conciliação diferença pedido
                If tbRecebe.Rows(0)("wn_cpnotajalancada") = 0 And tbCabecalho.Rows.Count <> 0 Then

                    ' SE EXISTEM DADOS CARREGADOS DO PEDIDO
                    With tbCabecalho.Rows(0)

                        ' Reached only when wc_lancarpagar is still "S", no existing note was
                        ' given and tbCabecalho has a row. The whole note is built from
                        ' tbCabecalho row 0.
                        cmdInsertCP_Nota.Parameters("pnota").Value = .Item("nota")
                        cmdInsertCP_Nota.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
                        cmdInsertCP_Nota.Parameters("pcod_fornecedor").Value = .Item("cod_fornecedor")
                        cmdInsertCP_Nota.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                        cmdInsertCP_Nota.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
                        cmdInsertCP_Nota.Parameters("pdtemissao").Value = .Item("dtemissao")
                        cmdInsertCP_Nota.Parameters("pdtlanca").Value = Today()
                        cmdInsertCP_Nota.Parameters("pvlbruto").Value = .Item("vlbruto")
                        cmdInsertCP_Nota.Parameters("pvldesconto").Value = .Item("vldesconto")
                        cmdInsertCP_Nota.Parameters("pvlliquido").Value = .Item("vlliquido")
                        cmdInsertCP_Nota.Parameters("pcod_pedido").Value = .Item("cod_pedido")
                        cmdInsertCP_Nota.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                        cmdInsertCP_Nota.Parameters("pautomatico").Value = .Item("automatico")
                        cmdInsertCP_Nota.Parameters("pobs").Value = .Item("obs")
                        cmdInsertCP_Nota.Parameters("pcod_lojalanca").Value = .Item("cod_lojalanca")
                        cmdInsertCP_Nota.Parameters("pchaveacesso").Value = .Item("chaveacesso")
                        cmdInsertCP_Nota.Parameters("pchavecnpj").Value = .Item("chavecnpj")
                        ' The insert returns the new note's identity. Everything below keys off
                        ' codigo_cpnota.
                        codigo_cpnota = cmdInsertCP_Nota.ExecuteScalar()

                    End With
                    cmdUPDATECP_ULTIMA.Parameters("pcodigo").Value = codigo_cpnota
                    cmdUPDATECP_ULTIMA.ExecuteNonQuery()


                    ' Every installment in tbTituloIncluir points at the new note. An empty table
                    ' creates a note with no installments.
                    For b As Integer = 0 To tbTituloIncluir.Rows.Count - 1
                        With tbTituloIncluir.Rows(b)
                            cmdInsertTituloCP.Parameters("pcod_nota").Value = codigo_cpnota
                            cmdInsertTituloCP.Parameters("pnparcela").Value = .Item("nparcela")
                            cmdInsertTituloCP.Parameters("ptitulo").Value = .Item("titulo")
                            cmdInsertTituloCP.Parameters("pcod_local").Value = .Item("cod_local")
                            cmdInsertTituloCP.Parameters("pcod_status").Value = 1
                            cmdInsertTituloCP.Parameters("pextra").Value = .Item("extra")
                            cmdInsertTituloCP.Parameters("pdtvencimento").Value = data_sem_hora(.Item("dtvencimento"))
                            cmdInsertTituloCP.Parameters("pvloriginal").Value = .Item("vloriginal")
                            cmdInsertTituloCP.Parameters("pvldesconto").Value = .Item("vldesconto")
                            cmdInsertTituloCP.Parameters("pdocumento").Value = .Item("documento")
                            ' A cost-center code of 0 is stored as NULL.
                            cmdInsertTituloCP.Parameters("pcod_cc").Value = IIf(.Item("cod_cc") = 0, DBNull.Value, .Item("cod_cc"))
                            cmdInsertTituloCP.ExecuteNonQuery()
                        End With
                    Next

                    ' ajustar vencimento
                    cmdUPDATECP_TITULO.Parameters("pcod_nota").Value = codigo_cpnota
                    cmdUPDATECP_TITULO.ExecuteNonQuery()


                    ' The payable log needs both wl_logforma and an active logs_tipo 71. Its
                    ' store, user and document come from tbCabecalho.
                    If tbRecebe.Rows(0)("wl_logforma") Then

                        cmdLogCP_Titulo.Parameters("pcodigo").Value = 71

                        ' A missing logs_tipo row gives Nothing, which compares as False, so no
                        ' log is written.
                        If cmdLogCP_Titulo.ExecuteScalar() = True Then
                            cmdInsertLogCP_Titulo.Parameters("pcod_tipo").Value = 71
                            cmdInsertLogCP_Titulo.Parameters("pcod_origem").Value = 7
                            cmdInsertLogCP_Titulo.Parameters("pcod_loja").Value = tbCabecalho.Rows(0)("cod_lojalanca")
                            cmdInsertLogCP_Titulo.Parameters("pcod_usuario").Value = tbCabecalho.Rows(0)("cod_usuario")
                            cmdInsertLogCP_Titulo.Parameters("pdata").Value = dt_recebimento
                            cmdInsertLogCP_Titulo.Parameters("phora").Value = hr_recebimento
                            cmdInsertLogCP_Titulo.Parameters("pndocumento").Value = tbCabecalho.Rows(0)("nota")
                            cmdInsertLogCP_Titulo.Parameters("pchave").Value = codigo_cpnota
                            cmdInsertLogCP_Titulo.ExecuteNonQuery()
                        End If
                    End If

                    ' gravar numpedido na nota fiscal
                    For nt As Integer = 0 To tbListaPedidos.Rows.Count - 1
                        ' Every order in the list is linked to the new note.
                        cmdInsertNotaPedido.Parameters("pcod_nota").Value = codigo_cpnota
                        cmdInsertNotaPedido.Parameters("pcod_pedido").Value = tbListaPedidos.Rows(nt)("codigo")
                        cmdInsertNotaPedido.ExecuteNonQuery()
                    Next

                End If

                ' Se NOTA JÁ FOI LANÇADA, das notas do integrar
                ' produtos adicionais, precisa lançar o pedido de compra
                ' buscar o código do pedido na nota
                If tbRecebe.Rows(0)("wn_cpnotajalancada") <> 0 Then

                    ' With an existing note, no note is inserted. Instead each order is linked to
                    ' it, and the note's single cod_pedido is cleared when it names another order.
                    For a As Integer = 0 To tbListaPedidos.Rows.Count - 1
                        ' gravar numpedido na nota fiscal
                        cmdUpdatePedidoCP.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_cpnotajalancada")
                        cmdUpdatePedidoCP.Parameters("pcod_pedido").Value = tbListaPedidos.Rows(a)("codigo")
                        cmdUpdatePedidoCP.ExecuteNonQuery()
                        cmdInsertNotaPedido.Parameters("pcod_nota").Value = tbRecebe.Rows(0)("wn_cpnotajalancada")
                        cmdInsertNotaPedido.Parameters("pcod_pedido").Value = tbListaPedidos.Rows(a)("codigo")
                        cmdInsertNotaPedido.ExecuteNonQuery()

                    Next
                End If

                ' diferencaPedidoAjusta
                cmdValorRecebido.Parameters("pchaveacessonfe").Value = tbCabecalho.Rows(0)("chaveacesso")
                ' The difference is computed whenever the payable step is on, for a new or an
                ' existing note. It reads the access key from tbCabecalho row 0, so an empty
                ' tbCabecalho raises here and the Catch rolls everything back. Receipt headers
                ' store tbRecebe's wc_chaveacesso, so this receipt counts only when that key
                ' equals tbCabecalho's.
                v_valor_recebido = cmdValorRecebido.ExecuteScalar

                cmdDiferencaPedido.Parameters("pvalorrecebido").Value = v_valor_recebido
                ' The new note's code is used only when the caller gave no existing note.
                If tbRecebe.Rows(0)("wn_cpnotajalancada") <> 0 Then
                    cmdDiferencaPedido.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_cpnotajalancada")
                Else
                    cmdDiferencaPedido.Parameters("pcodigo").Value = codigo_cpnota
                End If
                cmdDiferencaPedido.ExecuteNonQuery()

            End If


            ' Only type "C" closes the repository entry at status 5. Other types leave it at 2, so
            ' the status check lets the same entry through again.
            If tbRecebe.Rows(0)("wc_tiporecebimento") = "C" Then
                cmdRECEBEPEDIDOFINAL.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_codigorepositorio")
                cmdRECEBEPEDIDOFINAL.ExecuteNonQuery()
            End If


            ' Commit happens only after every step has succeeded. The connection is then closed
            ' and success is returned.
            tr.Commit()

            fechar_cn(cn)

            tb_retorno.Rows(0)("mensagem") = ""
            tb_retorno.Rows(0)("vf") = True


        Catch ex As Exception
            ' Any failure after the transaction opened lands here. All writes are undone,
            ' including receipt headers, stock, prices and the oportunidade_ok flag, and the
            ' message carries the text from Err.Description.
            tr.Rollback()
            fechar_cn(cn)
            tb_retorno.Rows(0)("mensagem") = Err.Description
            tb_retorno.Rows(0)("vf") = False
        End Try


        ' Reached after a commit or after this rollback. The early exits above leave through their
        ' own Return.
        Return tb_retorno
    End Function

End Module
End Namespace
