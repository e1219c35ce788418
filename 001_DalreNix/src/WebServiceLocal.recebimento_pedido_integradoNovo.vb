' Records the receipt of a purchase order inside one SQL Server transaction and reports the
' outcome as a one-row table holding a message and a success flag. Every parameterised command is
' prepared first. The first Try opens the connection, starts the transaction and attaches it to
' all of them. The main Try then rejects an access key already in cp_nota, writes the receipt
' header, reprices colour models, moves items into stock, recomputes the order totals and status,
' logs, and applies NCM and brand changes. It then launches or links the payable note and stores
' the difference between the note and the received value. The order matters: the header must exist
' before its code is read and used by receipt items, and the note must be inserted before its
' instalments and link.
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Math

Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' Row 0 of tbRecebe carries the receipt fields (order, stores, user, note number, key, flags),
    ''' and row 0 of tbCabecalho carries the note header. tbModelos, tbProdutos, tbNCM, tbMarcas and
    ''' tbTituloIncluir are processed row by row. Both tbRecebe and tbCabecalho need at least one
    ''' row, because row 0 of each is read while commands are still being prepared, outside any Try,
    ''' so an empty table throws straight to the caller instead of producing a failure row.
    ''' </summary>
    Public Function recebimento_pedido_integradoNovo(wn_registro As Integer, tbRecebe As DataTable, tbModelos As DataTable, tbProdutos As DataTable, tbNCM As DataTable, tbMarcas As DataTable, tbCabecalho As DataTable, tbTituloIncluir As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        ' The connection string depends on wn_registro. The connection stays closed until the
        ' first Try opens it.
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result always has exactly one row. vf stays False on every path except a successful
        ' commit, and mensagem is empty on success or holds the error text or the duplicate-key
        ' message on failure.
        Dim tbretorno As New DataTable("retorno")
        tbretorno.Columns.Add("mensagem", GetType(String))
        tbretorno.Columns.Add("vf", GetType(Boolean))
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False

        ' The server clock supplies the hour and minute written into logs and the date used for
        ' logs and as the default receipt date, so these do not depend on the caller's clock.
        Dim cmdDataHora As New SqlClient.SqlCommand
        cmdDataHora.Connection = cn
        cmdDataHora.CommandText = "select getdate()"

        Dim cmdValores As New SqlClient.SqlCommand
        cmdValores.Connection = cn
        ' Reads the stored first-receipt date and sale price of a colour model. The date lets
        ' dtrecebepri keep its first value across receipts, and the price is compared with the new
        ' one to decide whether stores are told about the change.
        cmdValores.CommandText = "select dtrecebepri,precovenda from modelo_cor where codigo=@pcodigo"
        cmdValores.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim drValores As SqlClient.SqlDataReader

        Dim cmdAtualiza As New SqlClient.SqlCommand
        cmdAtualiza.Connection = cn
        ' Overwrites both receipt dates and all four prices of one modelo_cor row at once. The
        ' caller must set every parameter, because values from the previous loop iteration would
        ' otherwise be reused.
        cmdAtualiza.CommandText = "update modelo_cor set dtrecebepri=@pdtrecebepri,dtrecebeult=@pdtrecebeult,precovenda=@pprecovenda,precovendainicial=@pprecovendainicial,precocusto=@pprecocusto,precoparcelado=@pprecoparcelado where codigo=@pcodigo"
        cmdAtualiza.Parameters.Add("pdtrecebepri", SqlDbType.Date)
        cmdAtualiza.Parameters.Add("pdtrecebeult", SqlDbType.Date)
        cmdAtualiza.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        cmdAtualiza.Parameters.Add("pprecovendainicial", SqlDbType.Decimal)
        cmdAtualiza.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmdAtualiza.Parameters.Add("pprecoparcelado", SqlDbType.Decimal)
        cmdAtualiza.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdInsertPedidoItens As New SqlClient.SqlCommand
        cmdInsertPedidoItens.Connection = cn
        ' In a SQL UPDATE every right-hand side sees the pre-update row, so saldo uses the old
        ' recebido. Example: qtde 10, recebido 3 before, 4 received now gives recebido 7 and saldo
        ' 10-3-4 = 3. pqtde also replaces the ordered quantity with the caller's qtdepedida.
        cmdInsertPedidoItens.CommandText = "update pedcompra_item set qtde=@pqtde,recebido=recebido+@precebido,saldo=@pqtde-recebido-@precebido where codigo=@pcodigo"
        cmdInsertPedidoItens.Parameters.Add("pqtde", SqlDbType.Int)
        cmdInsertPedidoItens.Parameters.Add("precebido", SqlDbType.Int)
        cmdInsertPedidoItens.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdInsertRecebeCabec As New SqlClient.SqlCommand
        cmdInsertRecebeCabec.Connection = cn
        ' The header is inserted with lancado fixed at 1. The supplier key may be NULL, which is
        ' set later when the caller passes 0.
        cmdInsertRecebeCabec.CommandText = "insert into pedcompra_recebecabec (cod_pedcompra,cod_loja,data,usuario,numeronf,valornf,emissaonf,chavecnpjfornecedor,chaveacessonfe,serienf,cod_lojaestoque,vicmsnota,vicmspedido,lancado) values (@pcod_pedcompra,@pcod_loja,@pdata,@pusuario,@pnumeronf,@pvalornf,@pemissaonf,@pchavecnpjfornecedor,@pchaveacessonfe,@pserienf,@pcod_lojaestoque,@pvicmsnota,@pvicmspedido,1)"
        cmdInsertRecebeCabec.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cmdInsertRecebeCabec.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertRecebeCabec.Parameters.Add("pdata", SqlDbType.Date)
        cmdInsertRecebeCabec.Parameters.Add("pusuario", SqlDbType.Int)
        cmdInsertRecebeCabec.Parameters.Add("pnumeronf", SqlDbType.Int)
        cmdInsertRecebeCabec.Parameters.Add("pvalornf", SqlDbType.Decimal)
        cmdInsertRecebeCabec.Parameters.Add("pemissaonf", SqlDbType.Date)
        cmdInsertRecebeCabec.Parameters.Add("pchavecnpjfornecedor", SqlDbType.Int)
        cmdInsertRecebeCabec.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)
        cmdInsertRecebeCabec.Parameters.Add("pserienf", SqlDbType.VarChar)
        cmdInsertRecebeCabec.Parameters.Add("pcod_lojaestoque", SqlDbType.Int)
        cmdInsertRecebeCabec.Parameters.Add("pvicmsnota", SqlDbType.Decimal)
        cmdInsertRecebeCabec.Parameters.Add("pvicmspedido", SqlDbType.Decimal)

        Dim cmdMAXRecebeCabec As New SqlClient.SqlCommand
        cmdMAXRecebeCabec.Connection = cn
        ' Takes the highest header code for the order and store. It runs right after the insert in
        ' the same transaction, so it returns the row just written, provided codigo grows with
        ' each insert.
        cmdMAXRecebeCabec.CommandText = "select top 1 codigo from pedcompra_recebecabec where cod_pedcompra=@pcod_pedcompra and cod_loja=@pcod_loja order by codigo desc"
        cmdMAXRecebeCabec.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cmdMAXRecebeCabec.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim cmdInsertRecebeItens As New SqlClient.SqlCommand
        cmdInsertRecebeItens.Connection = cn
        ' Each receipt item points to the header code read by cmdMAXRecebeCabec, so this command
        ' can only run after that lookup.
        cmdInsertRecebeItens.CommandText = "insert into pedcompra_recebeitens (cod_recebecabec,cod_produto,recebido,precocusto,precovenda) values (@pcod_recebecabec,@pcod_produto,@precebido,@pprecocusto,@pprecovenda)"
        cmdInsertRecebeItens.Parameters.Add("pcod_recebecabec", SqlDbType.Int)
        cmdInsertRecebeItens.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsertRecebeItens.Parameters.Add("precebido", SqlDbType.Int)
        cmdInsertRecebeItens.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmdInsertRecebeItens.Parameters.Add("pprecovenda", SqlDbType.Decimal)

        Dim cmdVerificaPedcompra As New SqlClient.SqlCommand
        cmdVerificaPedcompra.Connection = cn
        ' Totals over every item of the order. isnull turns an order with no items into zeros
        ' instead of NULL, so the Int32 reads below do not fail. The order code is bound now
        ' because it never changes during the call.
        cmdVerificaPedcompra.CommandText = "select isnull(sum(qtde),0) as qtdetotal,isnull(sum(recebido),0) as recebidototal,isnull(sum(saldo),0) as saldototal from pedcompra_item where cod_pedcompra=@pcod_pedcompra"
        cmdVerificaPedcompra.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cmdVerificaPedcompra.Parameters("pcod_pedcompra").Value = tbRecebe.Rows(0)("wn_codigopedido")

        Dim cmdInomPrimeriPedcompra As New SqlClient.SqlCommand
        cmdInomPrimeriPedcompra.Connection = cn
        ' Finds any item whose quantity and received count differ, which covers both partly
        ' received and over-received items. One such row keeps the order open (status 1).
        cmdInomPrimeriPedcompra.CommandText = "select top 1 codigo from pedcompra_item where qtde<>recebido and cod_pedcompra=@pcod_pedcompra"
        cmdInomPrimeriPedcompra.Parameters.Add("pcod_pedcompra", SqlDbType.Int)
        cmdInomPrimeriPedcompra.Parameters("pcod_pedcompra").Value = tbRecebe.Rows(0)("wn_codigopedido")

        Dim drVerificaPedcompra As SqlClient.SqlDataReader
        Dim drInomPrimeriPedcompra As SqlClient.SqlDataReader

        Dim cmdUpdatePedido As New SqlClient.SqlCommand
        cmdUpdatePedido.Connection = cn
        ' Writes the order-level totals taken from cmdVerificaPedcompra, plus the status chosen
        ' from cmdInomPrimeriPedcompra.
        cmdUpdatePedido.CommandText = "update pedcompra set qtde=@pqtde,recebido=@precebido,saldo=@psaldo,cod_status=@pcod_status where codigo=@pcodigo"
        cmdUpdatePedido.Parameters.Add("pqtde", SqlDbType.Int)
        cmdUpdatePedido.Parameters.Add("precebido", SqlDbType.Int)
        cmdUpdatePedido.Parameters.Add("psaldo", SqlDbType.Int)
        cmdUpdatePedido.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdUpdatePedido.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdVerificaEstoque As New SqlClient.SqlCommand
        cmdVerificaEstoque.Connection = cn
        ' The result decides whether the received quantity creates a new stock row or is added to
        ' an existing one for that store and product.
        cmdVerificaEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmdVerificaEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdVerificaEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim drVerificaEstoque As SqlClient.SqlDataReader

        Dim cmdInsertEstoque As New SqlClient.SqlCommand
        cmdInsertEstoque.Connection = cn
        cmdInsertEstoque.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values (@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"
        cmdInsertEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)
        Dim cmdUpdateEstoque As New SqlClient.SqlCommand
        cmdUpdateEstoque.Connection = cn
        ' Adds to the existing quantity instead of overwriting it, so several receipts into the
        ' same store accumulate.
        cmdUpdateEstoque.CommandText = "update estoque set qtde=qtde+@precebido where codigo=@pcodigo"
        cmdUpdateEstoque.Parameters.Add("precebido", SqlDbType.Int)
        cmdUpdateEstoque.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdInsertMovimentacao As New SqlClient.SqlCommand
        cmdInsertMovimentacao.Connection = cn
        ' One movement row per received product line. The code below always uses cod_tipo 4 and
        ' relates it to the order code.
        cmdInsertMovimentacao.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmdInsertMovimentacao.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmdInsertMovimentacao.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("pqtde", SqlDbType.Int)
        cmdInsertMovimentacao.Parameters.Add("pcod_relacao", SqlDbType.Int)

        Dim cmdInsertLog As New SqlClient.SqlCommand
        cmdInsertLog.Connection = cn
        ' Generic log insert. A log is written only when the matching logs_tipo row reports ativo.
        cmdInsertLog.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cmdInsertLog.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsertLog.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdInsertLog.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertLog.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertLog.Parameters.Add("pdata", SqlDbType.Date)
        cmdInsertLog.Parameters.Add("phora", SqlDbType.VarChar)
        cmdInsertLog.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cmdInsertLog.Parameters.Add("pchave", SqlDbType.Int)

        Dim cmdVerificaAtivoLog As New SqlClient.SqlCommand
        cmdVerificaAtivoLog.Connection = cn
        cmdVerificaAtivoLog.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cmdVerificaAtivoLog.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdUpdateNCM As New SqlClient.SqlCommand
        cmdUpdateNCM.Connection = cn
        ' Updates the NCM code and the approximate tax values of a modelo, keyed by the codigo
        ' given in tbNCM.
        cmdUpdateNCM.CommandText = "update modelo set ncm=@pncm,tributos_aproximados=@ptributos_aproximados,ifederal=@pifederal,iestadual=@piestadual where codigo=@pcodigo"
        cmdUpdateNCM.Parameters.Add("pncm", SqlDbType.VarChar)
        cmdUpdateNCM.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
        cmdUpdateNCM.Parameters.Add("pifederal", SqlDbType.Decimal)
        cmdUpdateNCM.Parameters.Add("piestadual", SqlDbType.Decimal)
        cmdUpdateNCM.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdInsertModeloAtualiza As New SqlClient.SqlCommand
        cmdInsertModeloAtualiza.Connection = cn
        ' Change-queue rows for models, one per active store, each paired with a comunica
        ' increment on that store.
        cmdInsertModeloAtualiza.CommandText = "insert into modelo_atualiza (loja,cod_modelo,operacao) values (@ploja,@pcod_modelo,@poperacao)"
        cmdInsertModeloAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdInsertModeloAtualiza.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdInsertModeloAtualiza.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmdInsertModeloCorAtualiza As New SqlClient.SqlCommand
        cmdInsertModeloCorAtualiza.Connection = cn
        ' Same queue as for models, but for colour models, and it is fed only when a sale price
        ' changes.
        cmdInsertModeloCorAtualiza.CommandText = "insert into modelo_cor_atualiza (loja,cod_modelo_cor,operacao) values (@ploja,@pcod_modelo_cor,@poperacao)"
        cmdInsertModeloCorAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdInsertModeloCorAtualiza.Parameters.Add("pcod_modelo_cor", SqlDbType.Int)
        cmdInsertModeloCorAtualiza.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmdComunicaLoja As New SqlClient.SqlCommand
        cmdComunicaLoja.Connection = cn
        ' Increments the store's comunica counter each time a queue row is added for that store,
        ' so a store receives one increment per queued change.
        cmdComunicaLoja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdComunicaLoja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdLojas As New SqlClient.SqlCommand
        cmdLojas.Connection = cn
        ' Only active stores receive queued changes. The list is loaded once per call and reused
        ' by every loop that propagates changes.
        cmdLojas.CommandText = "select codigo from loja where ativo=1"
        Dim tbLojas As New DataTable("lojas")
        Dim daLojas As SqlClient.SqlDataAdapter

        Dim cmdUpdateMarca As New SqlClient.SqlCommand
        cmdUpdateMarca.Connection = cn
        ' Stores the brand's CNPJ. The loop below then queues a brand update for every active
        ' store.
        cmdUpdateMarca.CommandText = "update marca set cnpj=@pcnpj where codigo=@pcodigo"
        cmdUpdateMarca.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cmdUpdateMarca.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdUpdateMarcaAtualiza As New SqlClient.SqlCommand
        cmdUpdateMarcaAtualiza.Connection = cn
        cmdUpdateMarcaAtualiza.CommandText = "insert into marca_atualiza (loja,cod_marca,operacao) values (@ploja,@pcod_marca,@poperacao)"
        cmdUpdateMarcaAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdUpdateMarcaAtualiza.Parameters.Add("pcod_marca", SqlDbType.Int)
        cmdUpdateMarcaAtualiza.Parameters.Add("poperacao", SqlDbType.VarChar)


        Dim cmdInsertEvolucaoPreco As New SqlClient.SqlCommand
        cmdInsertEvolucaoPreco.Connection = cn
        ' Price history. cod_tipo is 3 for prices taken from tbModelos and 5 for opportunity
        ' prices, as set in the two pricing branches.
        cmdInsertEvolucaoPreco.CommandText = "insert into evolucaopreco (cod_tipo,cod_modelocor,cod_usuario,dataaltera,precocusto,precovenda) values (@pcod_tipo,@pcod_modelocor,@pcod_usuario,@pdataaltera,@pprecocusto,@pprecovenda)"
        cmdInsertEvolucaoPreco.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsertEvolucaoPreco.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmdInsertEvolucaoPreco.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertEvolucaoPreco.Parameters.Add("pdataaltera", SqlDbType.SmallDateTime)
        cmdInsertEvolucaoPreco.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        cmdInsertEvolucaoPreco.Parameters.Add("pprecovenda", SqlDbType.Decimal)

        ' Set per colour model. It becomes True when there is no history yet or when the latest
        ' cost or sale price differs at two decimals.
        Dim fg_evolucao As Boolean
        Dim tbevolucaopreco_verifica As New DataTable("verificaevolucaopreco")
        Dim cmdevolucaopreco_verifica As New SqlClient.SqlCommand
        cmdevolucaopreco_verifica.Connection = cn
        ' Only the newest history row, by dataaltera, is compared, so a price that returns to an
        ' older value is still recorded again.
        cmdevolucaopreco_verifica.CommandText = "select top 1 precocusto,precovenda from evolucaopreco where cod_modelocor=@pcod_modelocor order by dataaltera desc"
        cmdevolucaopreco_verifica.Parameters.Add("pcod_modelocor", SqlDbType.Int)


        Dim cmdInsertNotaFiscal As New SqlClient.SqlCommand
        cmdInsertNotaFiscal.Connection = cn
        ' The SELECT in the same batch returns scope_identity() cast to int, so ExecuteScalar
        ' yields the new cp_nota code from this insert and not from a trigger or another session.
        cmdInsertNotaFiscal.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_pedido,cod_usuario,automatico,obs,cod_lojalanca,chaveacesso,chavecnpj) values (@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_pedido,@pcod_usuario,@pautomatico,@pobs,@pcod_lojalanca,@pchaveacesso,@pchavecnpj); select cast(scope_identity() as int)"
        cmdInsertNotaFiscal.Parameters.Add("pnota", SqlDbType.VarChar)
        cmdInsertNotaFiscal.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cmdInsertNotaFiscal.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmdInsertNotaFiscal.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmdInsertNotaFiscal.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmdInsertNotaFiscal.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmdInsertNotaFiscal.Parameters.Add("pdtlanca", SqlDbType.Date)
        cmdInsertNotaFiscal.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cmdInsertNotaFiscal.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdInsertNotaFiscal.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmdInsertNotaFiscal.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdInsertNotaFiscal.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertNotaFiscal.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cmdInsertNotaFiscal.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdInsertNotaFiscal.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        cmdInsertNotaFiscal.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmdInsertNotaFiscal.Parameters.Add("pchavecnpj", SqlDbType.Int)

        Dim cmdUpdateNotaFiscal As New SqlClient.SqlCommand
        cmdUpdateNotaFiscal.Connection = cn
        ' Rewrites dtemissao with its own value passed through the style 103 (dd/mm/yyyy) text
        ' form. The stored value is whatever the server's implicit conversion of that text back to
        ' the column type produces.
        cmdUpdateNotaFiscal.CommandText = "update cp_nota set dtemissao=CONVERT(VARCHAR(12),dtemissao,103) where codigo=@pcodigo"
        cmdUpdateNotaFiscal.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdInsertTituloCP As New SqlClient.SqlCommand
        cmdInsertTituloCP.Connection = cn
        ' dtincidencia receives the same @pdtvencimento as the due date, so both start out equal
        ' for every instalment.
        cmdInsertTituloCP.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,extra,dtvencimento,vloriginal,vldesconto,documento,cod_cc,dtincidencia) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pdocumento,@pcod_cc,@pdtvencimento)"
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

        Dim cmdUpdateTituloCP As New SqlClient.SqlCommand
        cmdUpdateTituloCP.Connection = cn
        ' Applies the same style 103 text round trip to the due and incidence dates of every
        ' instalment of the note at once.
        cmdUpdateTituloCP.CommandText = "update cp_titulo set dtvencimento=CONVERT(VARCHAR(12),dtvencimento,103),dtincidencia=CONVERT(VARCHAR(12),dtincidencia,103) where cod_nota=@pcod_nota"
        cmdUpdateTituloCP.Parameters.Add("pcod_nota", SqlDbType.Int)

        Dim cmdInsertLogTituloCP As New SqlClient.SqlCommand
        cmdInsertLogTituloCP.Connection = cn
        ' Uses the same SQL as cmdInsertLog but its own parameter set, so the note log and the
        ' receipt log do not overwrite each other's values.
        cmdInsertLogTituloCP.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cmdInsertLogTituloCP.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsertLogTituloCP.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdInsertLogTituloCP.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertLogTituloCP.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertLogTituloCP.Parameters.Add("pdata", SqlDbType.Date)
        cmdInsertLogTituloCP.Parameters.Add("phora", SqlDbType.VarChar)
        cmdInsertLogTituloCP.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cmdInsertLogTituloCP.Parameters.Add("pchave", SqlDbType.Int)

        Dim cmdVerificaAtivoLogTituloCP As New SqlClient.SqlCommand
        cmdVerificaAtivoLogTituloCP.Connection = cn
        cmdVerificaAtivoLogTituloCP.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cmdVerificaAtivoLogTituloCP.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdUpdateNotaFiscaPedido As New SqlClient.SqlCommand
        cmdUpdateNotaFiscaPedido.Connection = cn
        ' For a note that was already launched, clears its direct cod_pedido only when it points
        ' to a different order. The note-to-order relation is then kept in cp_notapedido instead,
        ' which allows one note for several orders. Both values are bound here from tbRecebe.
        cmdUpdateNotaFiscaPedido.CommandText = "update cp_nota set cod_pedido=null where codigo=@pcodigo and cod_pedido <> @pcod_pedido"
        cmdUpdateNotaFiscaPedido.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdateNotaFiscaPedido.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdUpdateNotaFiscaPedido.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_cpnotajalancada")
        cmdUpdateNotaFiscaPedido.Parameters("pcod_pedido").Value = tbRecebe.Rows(0)("wn_codigopedido")

        Dim cmdInsertNotaFiscalPedido As New SqlClient.SqlCommand
        cmdInsertNotaFiscalPedido.Connection = cn
        ' The IF NOT EXISTS guard keeps a repeated receipt of the same note and order from adding
        ' a second link row.
        cmdInsertNotaFiscalPedido.CommandText = "IF not EXISTS (SELECT codigo FROM cp_notapedido WHERE cod_nota=@pcod_nota and cod_pedido=@pcod_pedido) insert into cp_notapedido (cod_nota,cod_pedido) values (@pcod_nota,@pcod_pedido)"
        cmdInsertNotaFiscalPedido.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmdInsertNotaFiscalPedido.Parameters.Add("pcod_pedido", SqlDbType.Int)

        Dim cmdUpdateDiferencaNF As New SqlClient.SqlCommand
        cmdUpdateDiferencaNF.Connection = cn
        ' The difference is the note's gross value minus what has been received under its access
        ' key. Example: vlbruto 1000.00 and 950.00 received gives diferencapedido 50.00.
        cmdUpdateDiferencaNF.CommandText = "update cp_nota set diferencapedido=vlbruto-@pvalorrecebido where codigo=@pcodigo"
        cmdUpdateDiferencaNF.Parameters.Add("pvalorrecebido", SqlDbType.Decimal)
        cmdUpdateDiferencaNF.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdTestaChaveNotaFiscal As New SqlClient.SqlCommand
        cmdTestaChaveNotaFiscal.Connection = cn
        ' Sums cost times quantity over every receipt item whose header carries this access key,
        ' across all receipts. Keys starting with '0000' contribute nothing, and isnull makes the
        ' total 0, so for them the difference equals vlbruto.
        cmdTestaChaveNotaFiscal.CommandText = "select isnull(sum(precocusto * recebido),0) as valortotal from pedcompra_recebeitens inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo where pedcompra_recebecabec.chaveacessonfe=@pchaveacessonfe and substring(pedcompra_recebecabec.chaveacessonfe,1,4)<>'0000'"
        cmdTestaChaveNotaFiscal.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)

        Dim cmdCPNota_Verifica As New SqlClient.SqlCommand
        cmdCPNota_Verifica.Connection = cn
        ' Returns 1 only for a non-empty key that is already stored on a cp_nota row. An empty key
        ' always returns 0.
        cmdCPNota_Verifica.CommandText = "if exists (select codigo from cp_nota where chaveacesso=@pchaveacesso and chaveacesso<>'') select 1 as valor else select 0 as valor"
        cmdCPNota_Verifica.Parameters.Add("pchaveacesso", SqlDbType.VarChar)

        ' The key comes from row 0 of tbCabecalho, which must therefore exist even when a note was
        ' already launched.
        cmdCPNota_Verifica.Parameters("pchaveacesso").Value = tbCabecalho.Rows(0)("chaveacesso")


        Dim tb_OP_ModelosCor As New DataTable("OP_ModelosCor")
        Dim dr_OP_ModelosCor As SqlClient.SqlDataReader

        ' These hold, per colour model, the stock-side and order-side quantity and value totals
        ' used for the opportunity average cost.
        Dim qtd_recebimento_conjunto As Integer
        Dim valor_recebimento_conjunto As Single
        Dim qtd_pedido_conjunto As Integer
        Dim valor_pedido_conjunto As Single
        Dim nova_quantidade_total As Integer
        Dim novo_valor_total As Single
        ' markup_op_ok is read from pedcompra.oportunidade and customedia_op_ok from
        ' pedcompra.oportunidade_ok. Together they choose which pricing branch runs.
        Dim markup_op_ok As Boolean
        Dim customedia_op_ok As Boolean

        Dim cmdOP_ModelosCor As New SqlClient.SqlCommand
        cmdOP_ModelosCor.Connection = cn
        cmdOP_ModelosCor.CommandText = "select oportunidade,oportunidade_ok from pedcompra where codigo=@pcodigo"
        cmdOP_ModelosCor.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdOP_ModelosCor.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_codigopedido")

        Dim cmdUpdateOKModelosCor As New SqlClient.SqlCommand
        cmdUpdateOKModelosCor.Connection = cn
        ' Marks the opportunity pricing as done for this order, so a later receipt of the same
        ' order skips the recalculation.
        cmdUpdateOKModelosCor.CommandText = "update pedcompra set oportunidade_ok=1 where codigo=@pcodigo"
        cmdUpdateOKModelosCor.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdateOKModelosCor.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_codigopedido")

        Dim cmdSelOportunidade As New SqlClient.SqlCommand
        cmdSelOportunidade.Connection = cn
        ' Returns one row per distinct colour model in the order. It adds two zero decimal columns
        ' that the code fills in memory with the computed cost and sale price before anything is
        ' written.
        cmdSelOportunidade.CommandText =
            "select " &
            " produto.cod_modelocor," &
            " cast(0 as decimal) as pvendaoportunidade," &
            " cast(0 as decimal) as pcustooportunidade " &
            " from " &
            " pedcompra_item " &
            " inner join produto on pedcompra_item.cod_produto=produto.codigo " &
            " where " &
            " cod_pedcompra = @pcodigo" &
            " group by " &
            " produto.cod_modelocor"

        cmdSelOportunidade.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdSelOportunidade.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_codigopedido")

        Dim cmdOPSelRecebimento As New SqlClient.SqlCommand
        cmdOPSelRecebimento.Connection = cn
        ' Counts only stock rows with positive quantity, across every store, and values them at
        ' the colour model's current precocusto.
        cmdOPSelRecebimento.CommandText =
            "select " &
            "isnull(sum(estoque.qtde),0) as qtdtotal, " &
            "isnull(sum(estoque.qtde * modelo_cor.precocusto),0) as valortotal " &
            "from " &
            "estoque inner join produto on estoque.cod_produto=produto.codigo " &
            "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
            "where " &
            "produto.cod_modelocor=@pcod_modelocor and " &
            "estoque.qtde>0"

        cmdOPSelRecebimento.Parameters.Add("pcod_modelocor", SqlDbType.Int)

        Dim cmdOPselPedco As New SqlClient.SqlCommand
        cmdOPselPedco.Connection = cn
        ' Ordered quantity and ordered cost of this colour model within this order. The order code
        ' is bound once, and the colour model is set per row.
        cmdOPselPedco.CommandText =
            "select " &
            "isnull(sum(pedcompra_item.qtde),0) as qtdtotal, " &
            "isnull(sum(pedcompra_item.qtde * pedcompra_item.precocusto),0) as valortotal " &
            "from " &
            "pedcompra_item inner join produto on pedcompra_item.cod_produto=produto.codigo " &
            "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
            " where " &
            "cod_pedcompra = @pcodigo and " &
            "produto.cod_modelocor=@pcod_modelocor"

        cmdOPselPedco.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdOPselPedco.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmdOPselPedco.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_codigopedido")

        Dim cmdOP_OPETunidade_Markup As New SqlClient.SqlCommand
        cmdOP_OPETunidade_Markup.Connection = cn
        ' ExecuteScalar takes the first column of the first row, so only one parametros row is
        ' read.
        cmdOP_OPETunidade_Markup.CommandText =
            "select " &
            "oportunidade_markup " &
            "from " &
            "parametros"

        Dim aaOPETUNIDADE_PRECOCUSTOMEDIAPONDERADA As Boolean
        Dim PrecoCusto As Single
        Dim total_Estoque As Single
        Dim customedeponderada_soma As Single
        Dim OP_MARKUP_SOMA As Single
        Dim cmdOP_OPETunidade_customediaponderada As New SqlClient.SqlCommand
        cmdOP_OPETunidade_customediaponderada.Connection = cn
        ' Flag that turns on the weighted average cost in the standard pricing branch.
        cmdOP_OPETunidade_customediaponderada.CommandText =
                 "select " &
                 "customediaponderada " &
                 "from " &
                 "parametros"

        Dim cmdOP_OPETunidade_customedeponderada_PrecoCusto As New SqlClient.SqlCommand
        cmdOP_OPETunidade_customedeponderada_PrecoCusto.Connection = cn
        ' Current cost of one colour model. The sum over a single codigo just turns a missing row
        ' into 0 through isnull.
        cmdOP_OPETunidade_customedeponderada_PrecoCusto.CommandText =
                 "select " &
                 "isnull(sum(precocusto),0) as precocusto " &
                 " from " &
                 "modelo_cor " &
                 "where codigo=@pcodigo"
        cmdOP_OPETunidade_customedeponderada_PrecoCusto.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmd_Totalestoque_customedia As New SqlClient.SqlCommand
        cmd_Totalestoque_customedia.Connection = cn
        ' Total stock of every product of the colour model across all stores. Unlike
        ' cmdOPSelRecebimento it has no qtde>0 filter, so negative quantities lower the total.
        cmd_Totalestoque_customedia.CommandText =
                 "select isnull(sum(qtde),0) as total_estoque " &
                 "from estoque " &
                 "where " &
                 "cod_produto in (select codigo from produto where cod_modelocor in (select codigo from modelo_cor where codigo=@pcodigo))"
        cmd_Totalestoque_customedia.Parameters.Add("pcodigo", SqlDbType.Int)



        Dim cnTRA As SqlClient.SqlTransaction

        ' Opens the connection, starts the transaction and binds every command to it. SqlClient
        ' rejects a command on a connection with a pending transaction unless the command carries
        ' that transaction.
        Try

            Rotinas.abrir_cnSQL(cn)
            cnTRA = cn.BeginTransaction
            cmdDataHora.Transaction = cnTRA
            cmdValores.Transaction = cnTRA
            cmdAtualiza.Transaction = cnTRA
            cmdInsertPedidoItens.Transaction = cnTRA
            cmdInsertRecebeCabec.Transaction = cnTRA
            cmdMAXRecebeCabec.Transaction = cnTRA
            cmdInsertRecebeItens.Transaction = cnTRA
            cmdVerificaPedcompra.Transaction = cnTRA
            cmdInomPrimeriPedcompra.Transaction = cnTRA
            cmdUpdatePedido.Transaction = cnTRA
            cmdVerificaEstoque.Transaction = cnTRA
            cmdInsertEstoque.Transaction = cnTRA
            cmdUpdateEstoque.Transaction = cnTRA
            cmdInsertMovimentacao.Transaction = cnTRA
            cmdInsertLog.Transaction = cnTRA
            cmdVerificaAtivoLog.Transaction = cnTRA
            cmdUpdateNCM.Transaction = cnTRA
            cmdInsertModeloAtualiza.Transaction = cnTRA
            cmdInsertModeloCorAtualiza.Transaction = cnTRA
            cmdComunicaLoja.Transaction = cnTRA
            cmdLojas.Transaction = cnTRA
            cmdUpdateMarca.Transaction = cnTRA
            cmdUpdateMarcaAtualiza.Transaction = cnTRA
            cmdInsertEvolucaoPreco.Transaction = cnTRA
            cmdevolucaopreco_verifica.Transaction = cnTRA
            cmdInsertNotaFiscal.Transaction = cnTRA
            cmdUpdateNotaFiscal.Transaction = cnTRA
            cmdInsertTituloCP.Transaction = cnTRA
            cmdUpdateTituloCP.Transaction = cnTRA
            cmdInsertLogTituloCP.Transaction = cnTRA
            cmdVerificaAtivoLogTituloCP.Transaction = cnTRA
            cmdCPNota_Verifica.Transaction = cnTRA
            cmdUpdateNotaFiscaPedido.Transaction = cnTRA
            cmdInsertNotaFiscalPedido.Transaction = cnTRA
            cmdUpdateDiferencaNF.Transaction = cnTRA
            cmdTestaChaveNotaFiscal.Transaction = cnTRA
            cmdOP_ModelosCor.Transaction = cnTRA
            cmdUpdateOKModelosCor.Transaction = cnTRA
            cmdSelOportunidade.Transaction = cnTRA
            cmdOPSelRecebimento.Transaction = cnTRA
            cmdOPselPedco.Transaction = cnTRA
            cmdOP_OPETunidade_Markup.Transaction = cnTRA
            cmdOP_OPETunidade_customediaponderada.Transaction = cnTRA
            cmdOP_OPETunidade_customedeponderada_PrecoCusto.Transaction = cnTRA
            cmd_Totalestoque_customedia.Transaction = cnTRA

        Catch ex As Exception
            ' Failure here happens before any write. The connection is closed and the error text
            ' is returned with vf False, and no rollback is attempted because the transaction may
            ' not exist.
            Rotinas.fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = Err.Description
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try

        ' horanota is "HH:MM" from the server clock. codstatus starts at 2 and becomes 1 only when
        ' an unfinished item is found. cod_nota_inserido stays 0 unless a new note is inserted.
        Dim horanota As String
        Dim PrecoCalcVenda As Single = 0
        Dim dtrecebimento As DateTime = Today
        Dim VendaCalcVenda As Single = 0
        Dim DataHoraServidor As DateTime = Today
        Dim dtOutraData As DateTime = Today
        Dim cod_estoque As Integer = 0
        Dim fg As Boolean = True

        Dim cod_pedcompra_recebecabec As Integer
        Dim qtdoriginal As Integer = 0
        Dim recebidooriginal As Integer = 0
        Dim saldooriginal As Integer = 0
        Dim codstatus As Integer = 2
        Dim cod_nota_inserido As Integer

        Try


            Dim verifica_compra_lancada As Integer = 0
            ' The duplicate-key check runs only when no note was launched beforehand. An existing
            ' note is allowed to carry the same key, since it is linked rather than inserted
            ' again.
            If tbRecebe.Rows(0)("wn_cpnotajalancada") = 0 Then
                verifica_compra_lancada = cmdCPNota_Verifica.ExecuteScalar
                If verifica_compra_lancada = 1 Then
                    ' Rolling back before closing ends the open transaction cleanly, even though
                    ' nothing has been written yet.
                    cnTRA.Rollback()
                    Rotinas.fechar_cn(cn)
                    tbretorno.Rows(0)("mensagem") = "NOTA FISCAL COM ESSA CHAVE DE ACESSO JÁ FOI LANÇADA."
                    tbretorno.Rows(0)("vf") = False
                    Return tbretorno
                End If
            End If
            DataHoraServidor = cmdDataHora.ExecuteScalar
            ' Hour and minute of the server time, each passed through strzeron with width 2 and
            ' joined with a colon, become the time text written into the logs.
            horanota = Rotinas.strzeron(Hour(DataHoraServidor), 2) & ":" & Rotinas.strzeron(Minute(DataHoraServidor), 2)
            ' From here on DataHoraServidor holds data_sem_hora's result. It is the log date and
            ' the default receipt date.
            DataHoraServidor = Rotinas.data_sem_hora(DataHoraServidor)
            ' With wl_outradata set, the receipt is dated with the caller's wd_outradata, also
            ' passed through data_sem_hora, instead of the server date.
            If tbRecebe.Rows(0)("wl_outradata") Then
                dtrecebimento = Rotinas.data_sem_hora(tbRecebe.Rows(0)("wd_outradata"))
            Else
                dtrecebimento = DataHoraServidor
            End If

            ' Active stores are read once, inside the transaction. The variable daLojas is later
            ' reused as the adapter for other queries.
            daLojas = New SqlClient.SqlDataAdapter(cmdLojas)

            daLojas.Fill(tbLojas)

            dr_OP_ModelosCor = cmdOP_ModelosCor.ExecuteReader()

            ' If the order row is missing, both flags stay False, so the standard pricing branch
            ' runs.
            If dr_OP_ModelosCor.Read() Then
                markup_op_ok = dr_OP_ModelosCor.GetBoolean(0)
                customedia_op_ok = dr_OP_ModelosCor.GetBoolean(1)
            End If
            dr_OP_ModelosCor.Close()

            cmdInsertRecebeCabec.Parameters("pcod_pedcompra").Value = tbRecebe.Rows(0)("wn_codigopedido")
            cmdInsertRecebeCabec.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigoloja")
            cmdInsertRecebeCabec.Parameters("pdata").Value = dtrecebimento
            cmdInsertRecebeCabec.Parameters("pusuario").Value = tbRecebe.Rows(0)("wn_codigousuario")
            cmdInsertRecebeCabec.Parameters("pnumeronf").Value = tbRecebe.Rows(0)("wn_numeronf")
            cmdInsertRecebeCabec.Parameters("pvalornf").Value = tbRecebe.Rows(0)("wn_valornf")
            cmdInsertRecebeCabec.Parameters("pemissaonf").Value = tbRecebe.Rows(0)("wd_emissaonf")
            ' A supplier key of 0 is stored as NULL. IIf evaluates both arguments, which is
            ' harmless here because both are plain reads.
            cmdInsertRecebeCabec.Parameters("pchavecnpjfornecedor").Value = IIf(tbRecebe.Rows(0)("wn_chavefornecedor") = 0, DBNull.Value, tbRecebe.Rows(0)("wn_chavefornecedor"))
            cmdInsertRecebeCabec.Parameters("pchaveacessonfe").Value = tbRecebe.Rows(0)("wc_chaveacesso")
            cmdInsertRecebeCabec.Parameters("pserienf").Value = tbRecebe.Rows(0)("wc_serienf")
            cmdInsertRecebeCabec.Parameters("pcod_lojaestoque").Value = tbRecebe.Rows(0)("wn_codigolojaentradaestoque")
            cmdInsertRecebeCabec.Parameters("pvicmsnota").Value = tbRecebe.Rows(0)("wn_vicmsnota")
            cmdInsertRecebeCabec.Parameters("pvicmspedido").Value = tbRecebe.Rows(0)("wn_vicmspedido")
            cmdInsertRecebeCabec.ExecuteNonQuery()

            cmdMAXRecebeCabec.Parameters("pcod_pedcompra").Value = tbRecebe.Rows(0)("wn_codigopedido")
            cmdMAXRecebeCabec.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigoloja")
            ' The header code is read back from the database rather than returned by the insert.
            ' It is kept for every receipt item written in the product loop.
            cod_pedcompra_recebecabec = cmdMAXRecebeCabec.ExecuteScalar


            ' Three outcomes. With oportunidade False, prices come from tbModelos. With it True
            ' and oportunidade_ok False, opportunity prices are computed once. With both True, no
            ' colour model price is changed by this receipt.
            If Not markup_op_ok Then


                Dim mov_DRMODELO As DataRow
                For i As Integer = 0 To tbModelos.Rows.Count - 1 Step 1
                    mov_DRMODELO = tbModelos.Rows(i)

                    ' The stored sale price is reset for each model, so a model missing from
                    ' modelo_cor is compared against 0 and counts as a price change.
                    PrecoCalcVenda = 0
                    cmdValores.Parameters("pcodigo").Value = mov_DRMODELO("codigo")
                    drValores = cmdValores.ExecuteReader()
                    If drValores.Read() Then
                        ' A NULL first-receipt date means this is the first receipt, so it takes
                        ' the receipt date. Otherwise the stored first date is written back
                        ' unchanged.
                        If IsDBNull(drValores.GetValue(0)) Then
                            dtOutraData = dtrecebimento
                        Else
                            dtOutraData = drValores.GetValue(0)
                        End If
                        PrecoCalcVenda = drValores.GetValue(1)

                    End If
                    drValores.Close()
                    ' The default cost is the incoming precocusto. The weighted average below
                    ' replaces it only when the flag is on, qtdmodelocor is nonzero, the current
                    ' cost is nonzero and the total stock is positive.
                    PrecoCusto = mov_DRMODELO("precocusto")
                    aaOPETUNIDADE_PRECOCUSTOMEDIAPONDERADA = cmdOP_OPETunidade_customediaponderada.ExecuteScalar()
                    If aaOPETUNIDADE_PRECOCUSTOMEDIAPONDERADA = True Then
                        ' Weighted average of the current stock at the current cost and the
                        ' received quantity at the new cost. Example: 20 in stock at 10.00 and 10
                        ' received at 13.00 gives (200 + 130) / 30 = 11.00.
                        If mov_DRMODELO("qtdmodelocor") <> 0 Then 'quantidade de modelos cor
                            cmdOP_OPETunidade_customedeponderada_PrecoCusto.Parameters("pcodigo").Value = mov_DRMODELO("codigo")
                            customedeponderada_soma = cmdOP_OPETunidade_customedeponderada_PrecoCusto.ExecuteScalar()
                            If customedeponderada_soma <> 0 Then
                                cmd_Totalestoque_customedia.Parameters("pcodigo").Value = mov_DRMODELO("codigo")
                                total_Estoque = cmd_Totalestoque_customedia.ExecuteScalar()
                                If total_Estoque > 0 Then
                                    PrecoCusto = (customedeponderada_soma * total_Estoque) + (mov_DRMODELO("qtdmodelocor") * mov_DRMODELO("precocusto"))
                                    PrecoCusto = PrecoCusto / (total_Estoque + mov_DRMODELO("qtdmodelocor"))
                                    ' The result is rounded to two decimals before it is written
                                    ' to modelo_cor and compared with the history.
                                    PrecoCusto = Round(PrecoCusto, 2) ' calcula custo
                                End If
                            End If
                        End If
                    End If

                    cmdAtualiza.Parameters("pdtrecebepri").Value = dtOutraData
                    cmdAtualiza.Parameters("pdtrecebeult").Value = dtrecebimento
                    ' Both the sale price and the initial sale price take the caller's precovenda.
                    ' The cost written is the possibly averaged PrecoCusto.
                    cmdAtualiza.Parameters("pprecovenda").Value = mov_DRMODELO("precovenda")
                    cmdAtualiza.Parameters("pprecovendainicial").Value = mov_DRMODELO("precovenda")
                    cmdAtualiza.Parameters("pprecocusto").Value = PrecoCusto
                    cmdAtualiza.Parameters("pprecoparcelado").Value = mov_DRMODELO("precoparcelado")
                    cmdAtualiza.Parameters("pcodigo").Value = mov_DRMODELO("codigo")
                    cmdAtualiza.ExecuteNonQuery()

                    fg_evolucao = False

                    ' The history table is cleared before each fill, so Rows(0) is always the
                    ' newest row for the current colour model and never a leftover.
                    tbevolucaopreco_verifica.Rows.Clear()
                    cmdevolucaopreco_verifica.Parameters("pcod_modelocor").Value = mov_DRMODELO("codigo")
                    daLojas = New SqlClient.SqlDataAdapter(cmdevolucaopreco_verifica)
                    daLojas.Fill(tbevolucaopreco_verifica)
                    If tbevolucaopreco_verifica.Rows.Count = 0 Then
                        fg_evolucao = True
                    Else
                        Dim mrevolucaopreco_verifica As DataRow
                        mrevolucaopreco_verifica = tbevolucaopreco_verifica.Rows(0)
                        ' Comparison is at two decimals. Example: a stored 10.004 and a new 10.00
                        ' both round to 10.00, so no history row is added for cost alone.
                        If Math.Round(mrevolucaopreco_verifica("precocusto"), 2) <> Math.Round(PrecoCusto, 2) Then
                            fg_evolucao = True
                        Else
                            If Math.Round(mrevolucaopreco_verifica("precovenda"), 2) <> Math.Round(mov_DRMODELO("precovenda"), 2) Then
                                fg_evolucao = True
                            End If
                        End If
                    End If

                    If fg_evolucao Then
                        cmdInsertEvolucaoPreco.Parameters("pcod_tipo").Value = 3
                        cmdInsertEvolucaoPreco.Parameters("pcod_modelocor").Value = mov_DRMODELO("codigo")
                        cmdInsertEvolucaoPreco.Parameters("pcod_usuario").Value = tbRecebe.Rows(0)("wn_codigousuario")
                        cmdInsertEvolucaoPreco.Parameters("pdataaltera").Value = Today
                        cmdInsertEvolucaoPreco.Parameters("pprecocusto").Value = PrecoCusto
                        cmdInsertEvolucaoPreco.Parameters("pprecovenda").Value = mov_DRMODELO("precovenda")
                        cmdInsertEvolucaoPreco.ExecuteNonQuery()
                    End If
                    ' Only a sale price change is queued to the stores. A cost-only change updates
                    ' modelo_cor and the history but no store queue.
                    If mov_DRMODELO("precovenda") <> PrecoCalcVenda Then
                        For j As Integer = 0 To tbLojas.Rows.Count - 1 Step 1
                            cmdInsertModeloCorAtualiza.Parameters("ploja").Value = tbLojas.Rows(j)("codigo")
                            cmdInsertModeloCorAtualiza.Parameters("pcod_modelo_cor").Value = mov_DRMODELO("codigo")
                            cmdInsertModeloCorAtualiza.Parameters("poperacao").Value = "U"
                            cmdInsertModeloCorAtualiza.ExecuteNonQuery()
                            cmdComunicaLoja.Parameters("pcodigo").Value = tbLojas.Rows(j)("codigo")
                            cmdComunicaLoja.ExecuteNonQuery()
                        Next j
                    End If
                    mov_DRMODELO = Nothing
                Next i

            Else


                If Not customedia_op_ok Then

                    ' Markup multiplier applied to the opportunity cost to get the sale price.
                    OP_MARKUP_SOMA = cmdOP_OPETunidade_Markup.ExecuteScalar() ' selecionado Oportunidade pela a Unidade

                    daLojas = New SqlClient.SqlDataAdapter(cmdSelOportunidade)
                    daLojas.Fill(tb_OP_ModelosCor)

                    ' calculas Custo e Venda = Custo x Markup

                    Dim mov_OP_ModelosCor As DataRow
                    ' First pass: computes cost and sale price for every colour model and only
                    ' stores them in tb_OP_ModelosCor. The second pass writes them out.
                    For i As Integer = 0 To tb_OP_ModelosCor.Rows.Count - 1 Step 1
                        mov_OP_ModelosCor = tb_OP_ModelosCor.Rows(i)

                        ' All totals are reset per colour model, so a failed Read leaves zeros
                        ' instead of the previous model's figures.
                        nova_quantidade_total = 0
                        novo_valor_total = 0
                        qtd_recebimento_conjunto = 0
                        valor_recebimento_conjunto = 0
                        qtd_pedido_conjunto = 0
                        valor_pedido_conjunto = 0
                        PrecoCusto = 0

                        cmdOPSelRecebimento.Parameters("pcod_modelocor").Value = mov_OP_ModelosCor("cod_modelocor")
                        dr_OP_ModelosCor = cmdOPSelRecebimento.ExecuteReader()
                        If dr_OP_ModelosCor.Read() Then
                            ' GetInt32 and GetDecimal match the int and decimal results of the two
                            ' isnull(sum()) expressions. The value is converted to Single for the
                            ' arithmetic.
                            qtd_recebimento_conjunto = dr_OP_ModelosCor.GetInt32(0)
                            valor_recebimento_conjunto = Convert.ToSingle(dr_OP_ModelosCor.GetDecimal(1))
                        End If
                        dr_OP_ModelosCor.Close()

                        cmdOPselPedco.Parameters("pcod_modelocor").Value = mov_OP_ModelosCor("cod_modelocor")
                        dr_OP_ModelosCor = cmdOPselPedco.ExecuteReader()
                        If dr_OP_ModelosCor.Read() Then
                            qtd_pedido_conjunto = dr_OP_ModelosCor.GetInt32(0)
                            valor_pedido_conjunto = Convert.ToSingle(dr_OP_ModelosCor.GetDecimal(1))
                        End If
                        dr_OP_ModelosCor.Close()

                        ' Stock and order are pooled into one average. Example: 5 in stock worth
                        ' 50.00 plus 15 ordered worth 165.00 gives 215.00 / 20 = 10.75.
                        nova_quantidade_total = qtd_recebimento_conjunto + qtd_pedido_conjunto
                        novo_valor_total = valor_recebimento_conjunto + valor_pedido_conjunto

                        ' A nonzero integer counts as True. With zero total quantity the cost
                        ' stays 0, so the sale price below becomes 9.99.
                        If nova_quantidade_total Then
                            PrecoCusto = novo_valor_total / nova_quantidade_total
                            PrecoCusto = Round(PrecoCusto, 2) ' calcula custo
                        End If

                        VendaCalcVenda = PrecoCusto * OP_MARKUP_SOMA

                        ' Prices under 10 become 9.99. Otherwise the price moves to the next
                        ' multiple of ten minus 0.01. Example: 10.75 × 2 = 21.50, Fix(2.15) = 2,
                        ' then 3, 30, 29.99. An exact 20.00 also becomes 29.99.
                        If VendaCalcVenda < 10 Then
                            VendaCalcVenda = 9.99
                        Else
                            Dim ipreco As Integer = CInt(Fix(VendaCalcVenda / 10))
                            ipreco = ipreco + 1
                            ipreco = (ipreco * 10)
                            VendaCalcVenda = ipreco - 0.01
                        End If

                        ' Computed values go back into the in-memory row, where the second pass
                        ' reads them.
                        mov_OP_ModelosCor("pcustooportunidade") = PrecoCusto
                        mov_OP_ModelosCor("pvendaoportunidade") = VendaCalcVenda

                        mov_OP_ModelosCor = Nothing
                    Next i

                    Dim mov_OP_ModelosCor_REC As DataRow
                    ' Second pass: writes each opportunity price, records history with type 5 and
                    ' queues a store update when the sale price changed.
                    For i As Integer = 0 To tb_OP_ModelosCor.Rows.Count - 1 Step 1
                        mov_OP_ModelosCor_REC = tb_OP_ModelosCor.Rows(i)

                        cmdValores.Parameters("pcodigo").Value = mov_OP_ModelosCor_REC("cod_modelocor")
                        drValores = cmdValores.ExecuteReader()
                        If drValores.Read() Then
                            If IsDBNull(drValores.GetValue(0)) Then
                                dtOutraData = dtrecebimento
                            Else
                                dtOutraData = drValores.GetValue(0)
                            End If
                            PrecoCalcVenda = drValores.GetValue(1)
                        End If

                        drValores.Close()

                        cmdAtualiza.Parameters("pdtrecebepri").Value = dtOutraData
                        cmdAtualiza.Parameters("pdtrecebeult").Value = dtrecebimento


                        ' Sale price and initial sale price both take the computed opportunity
                        ' price. The cost takes the pooled average.
                        cmdAtualiza.Parameters("pprecovenda").Value = mov_OP_ModelosCor_REC("pvendaoportunidade")
                        cmdAtualiza.Parameters("pprecovendainicial").Value = mov_OP_ModelosCor_REC("pvendaoportunidade")
                        cmdAtualiza.Parameters("pprecocusto").Value = mov_OP_ModelosCor_REC("pcustooportunidade")

                        ' The instalment price is always set to 0 for opportunity pricing.
                        cmdAtualiza.Parameters("pprecoparcelado").Value = 0
                        cmdAtualiza.Parameters("pcodigo").Value = mov_OP_ModelosCor_REC("cod_modelocor")
                        cmdAtualiza.ExecuteNonQuery()

                        fg_evolucao = False

                        tbevolucaopreco_verifica.Rows.Clear()
                        cmdevolucaopreco_verifica.Parameters("pcod_modelocor").Value = mov_OP_ModelosCor_REC("cod_modelocor")
                        daLojas = New SqlClient.SqlDataAdapter(cmdevolucaopreco_verifica)
                        daLojas.Fill(tbevolucaopreco_verifica)
                        If tbevolucaopreco_verifica.Rows.Count = 0 Then
                            fg_evolucao = True
                        Else
                            Dim mrevolucaopreco_verifica As DataRow
                            mrevolucaopreco_verifica = tbevolucaopreco_verifica.Rows(0)
                            ' Same two-decimal history test as the standard branch, here against
                            ' the computed opportunity values.
                            If Math.Round(mrevolucaopreco_verifica("precocusto"), 2) <> Math.Round(mov_OP_ModelosCor_REC("pcustooportunidade"), 2) Then
                                fg_evolucao = True
                            Else
                                If Math.Round(mrevolucaopreco_verifica("precovenda"), 2) <> Math.Round(mov_OP_ModelosCor_REC("pvendaoportunidade"), 2) Then
                                    fg_evolucao = True
                                End If
                            End If
                        End If

                        If fg_evolucao Then
                            cmdInsertEvolucaoPreco.Parameters("pcod_tipo").Value = 5
                            cmdInsertEvolucaoPreco.Parameters("pcod_modelocor").Value = mov_OP_ModelosCor_REC("cod_modelocor")
                            cmdInsertEvolucaoPreco.Parameters("pcod_usuario").Value = tbRecebe.Rows(0)("wn_codigousuario")
                            cmdInsertEvolucaoPreco.Parameters("pdataaltera").Value = Today
                            cmdInsertEvolucaoPreco.Parameters("pprecocusto").Value = mov_OP_ModelosCor_REC("pcustooportunidade")
                            cmdInsertEvolucaoPreco.Parameters("pprecovenda").Value = mov_OP_ModelosCor_REC("pvendaoportunidade")
                            cmdInsertEvolucaoPreco.ExecuteNonQuery()
                        End If
                        ' Queued only when the new opportunity price differs from the sale price
                        ' stored before this update.
                        If mov_OP_ModelosCor_REC("pvendaoportunidade") <> PrecoCalcVenda Then
                            For j As Integer = 0 To tbLojas.Rows.Count - 1 Step 1
                                cmdInsertModeloCorAtualiza.Parameters("ploja").Value = tbLojas.Rows(j)("codigo")
                                cmdInsertModeloCorAtualiza.Parameters("pcod_modelo_cor").Value = mov_OP_ModelosCor_REC("cod_modelocor")
                                cmdInsertModeloCorAtualiza.Parameters("poperacao").Value = "U"
                                cmdInsertModeloCorAtualiza.ExecuteNonQuery()
                                cmdComunicaLoja.Parameters("pcodigo").Value = tbLojas.Rows(j)("codigo")
                                cmdComunicaLoja.ExecuteNonQuery()
                            Next j
                        End If

                        mov_OP_ModelosCor_REC = Nothing
                    Next i

                    ' Runs only after every colour model is written, so a failure part way leaves
                    ' the flag unset, and the rollback undoes the partial prices too.
                    cmdUpdateOKModelosCor.ExecuteNonQuery()

                End If

            End If


            Dim mov_DRPRODUTO As DataRow
            ' Per received product line: update the order item, add stock at the entry store,
            ' record the receipt item and write a stock movement. The entry store
            ' wn_codigolojaentradaestoque may differ from the header store wn_codigoloja.
            For i As Integer = 0 To tbProdutos.Rows.Count - 1 Step 1
                mov_DRPRODUTO = tbProdutos.Rows(i)
                cmdInsertPedidoItens.Parameters("pqtde").Value = mov_DRPRODUTO("qtdepedida")
                cmdInsertPedidoItens.Parameters("precebido").Value = mov_DRPRODUTO("recebido")
                cmdInsertPedidoItens.Parameters("pcodigo").Value = mov_DRPRODUTO("codigo")
                cmdInsertPedidoItens.ExecuteNonQuery()

                ' fg True means no stock row exists yet for this store and product, so one is
                ' created holding the received quantity.
                fg = True
                cod_estoque = 0

                cmdVerificaEstoque.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigolojaentradaestoque")
                cmdVerificaEstoque.Parameters("pcod_produto").Value = mov_DRPRODUTO("cod_produto")
                drVerificaEstoque = cmdVerificaEstoque.ExecuteReader()
                If drVerificaEstoque.Read() Then
                    fg = False
                    ' cod_estoque holds the estoque row's codigo here, and the increment below
                    ' uses it.
                    cod_estoque = drVerificaEstoque.GetInt32(0)
                End If
                drVerificaEstoque.Close()
                If fg Then

                    cmdInsertEstoque.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigolojaentradaestoque")
                    cmdInsertEstoque.Parameters("pcod_produto").Value = mov_DRPRODUTO("cod_produto")
                    cmdInsertEstoque.Parameters("pqtde").Value = mov_DRPRODUTO("recebido")
                    cmdInsertEstoque.Parameters("pcod_modelo").Value = mov_DRPRODUTO("cod_modelo")
                    cmdInsertEstoque.ExecuteNonQuery()

                Else

                    cmdUpdateEstoque.Parameters("precebido").Value = mov_DRPRODUTO("recebido")
                    cmdUpdateEstoque.Parameters("pcodigo").Value = cod_estoque
                    cmdUpdateEstoque.ExecuteNonQuery()
                End If
                cmdInsertRecebeItens.Parameters("pcod_recebecabec").Value = cod_pedcompra_recebecabec
                cmdInsertRecebeItens.Parameters("pcod_produto").Value = mov_DRPRODUTO("cod_produto")
                cmdInsertRecebeItens.Parameters("precebido").Value = mov_DRPRODUTO("recebido")
                ' Receipt items keep the order's cost and sale prices, not the repriced modelo_cor
                ' values. cmdTestaChaveNotaFiscal later sums these costs.
                cmdInsertRecebeItens.Parameters("pprecocusto").Value = mov_DRPRODUTO("precocusto_pedido")
                cmdInsertRecebeItens.Parameters("pprecovenda").Value = mov_DRPRODUTO("precovenda_pedido")
                cmdInsertRecebeItens.ExecuteNonQuery()

                ' The movement is dated with the application server's Today, not the receipt date
                ' or the server clock, and uses type 4 with the order code as the relation.
                cmdInsertMovimentacao.Parameters("pdtmovimento").Value = Today
                cmdInsertMovimentacao.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigolojaentradaestoque")
                cmdInsertMovimentacao.Parameters("pcod_produto").Value = mov_DRPRODUTO("cod_produto")
                cmdInsertMovimentacao.Parameters("pcod_modelo").Value = mov_DRPRODUTO("cod_modelo")
                cmdInsertMovimentacao.Parameters("pcod_tipo").Value = 4
                cmdInsertMovimentacao.Parameters("pqtde").Value = mov_DRPRODUTO("recebido")
                cmdInsertMovimentacao.Parameters("pcod_relacao").Value = tbRecebe.Rows(0)("wn_codigopedido")
                cmdInsertMovimentacao.ExecuteNonQuery()
                mov_DRPRODUTO = Nothing
            Next i

            ' Runs after the item loop, so the totals already include this receipt's quantities,
            ' since they are read in the same transaction.
            drVerificaPedcompra = cmdVerificaPedcompra.ExecuteReader()
            If drVerificaPedcompra.Read() Then
                qtdoriginal = drVerificaPedcompra.GetInt32(0)
                recebidooriginal = drVerificaPedcompra.GetInt32(1)
                saldooriginal = drVerificaPedcompra.GetInt32(2)
            End If
            drVerificaPedcompra.Close()

            drInomPrimeriPedcompra = cmdInomPrimeriPedcompra.ExecuteReader()
            ' One unfinished item is enough for status 1. With none, codstatus keeps its initial
            ' 2.
            If drInomPrimeriPedcompra.Read() Then
                codstatus = 1
            End If
            drInomPrimeriPedcompra.Close()


            cmdUpdatePedido.Parameters("pqtde").Value = qtdoriginal
            cmdUpdatePedido.Parameters("precebido").Value = recebidooriginal
            cmdUpdatePedido.Parameters("psaldo").Value = saldooriginal
            cmdUpdatePedido.Parameters("pcod_status").Value = codstatus
            cmdUpdatePedido.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_codigopedido")
            cmdUpdatePedido.ExecuteNonQuery()


            ' codstatus is reused as the log type: 12 when wl_logqtdok is False and 11 when it is
            ' True.
            If Not tbRecebe.Rows(0)("wl_logqtdok") Then
                codstatus = 12
            Else
                codstatus = 11
            End If

            cmdVerificaAtivoLog.Parameters("pcodigo").Value = codstatus
            ' The log row is written only when logs_tipo reports this type as active. Origin 1
            ' marks the receipt.
            If cmdVerificaAtivoLog.ExecuteScalar = True Then
                cmdInsertLog.Parameters("pcod_tipo").Value = codstatus
                cmdInsertLog.Parameters("pcod_origem").Value = 1 ' origem recebimento
                cmdInsertLog.Parameters("pcod_loja").Value = tbRecebe.Rows(0)("wn_codigoloja")
                cmdInsertLog.Parameters("pcod_usuario").Value = tbRecebe.Rows(0)("wn_codigousuario")
                cmdInsertLog.Parameters("pdata").Value = DataHoraServidor
                cmdInsertLog.Parameters("phora").Value = horanota
                cmdInsertLog.Parameters("pndocumento").Value = tbRecebe.Rows(0)("wc_ndocumento")
                cmdInsertLog.Parameters("pchave").Value = tbRecebe.Rows(0)("wn_codigopedido")
                cmdInsertLog.ExecuteNonQuery()
            End If

            ' Every NCM row updates its model and queues a "U" for each active store with a
            ' comunica increment. An empty table skips this.
            If tbNCM.Rows.Count <> 0 Then
                Dim mov_DRNCM As DataRow
                For i As Integer = 0 To tbNCM.Rows.Count - 1 Step 1
                    mov_DRNCM = tbNCM.Rows(i)
                    cmdUpdateNCM.Parameters("pncm").Value = mov_DRNCM("ncm")
                    cmdUpdateNCM.Parameters("ptributos_aproximados").Value = mov_DRNCM("itotal")
                    cmdUpdateNCM.Parameters("pifederal").Value = mov_DRNCM("ifederal")
                    cmdUpdateNCM.Parameters("piestadual").Value = mov_DRNCM("iestadual")
                    cmdUpdateNCM.Parameters("pcodigo").Value = mov_DRNCM("codigo")
                    cmdUpdateNCM.ExecuteNonQuery()
                    For j As Integer = 0 To tbLojas.Rows.Count - 1 Step 1
                        cmdInsertModeloAtualiza.Parameters("ploja").Value = tbLojas.Rows(j)("codigo")
                        cmdInsertModeloAtualiza.Parameters("pcod_modelo").Value = mov_DRNCM("codigo")
                        cmdInsertModeloAtualiza.Parameters("poperacao").Value = "U"
                        cmdInsertModeloAtualiza.ExecuteNonQuery()
                        cmdComunicaLoja.Parameters("pcodigo").Value = tbLojas.Rows(j)("codigo")
                        cmdComunicaLoja.ExecuteNonQuery()
                    Next j
                    mov_DRNCM = Nothing
                Next i
            End If

            ' Brand CNPJ updates are propagated the same way, through marca_atualiza and comunica.
            If tbMarcas.Rows.Count <> 0 Then
                Dim mov_DRMARCAS As DataRow
                For i As Integer = 0 To tbMarcas.Rows.Count - 1 Step 1
                    mov_DRMARCAS = tbMarcas.Rows(i)
                    cmdUpdateMarca.Parameters("pcnpj").Value = mov_DRMARCAS("cnpj")
                    cmdUpdateMarca.Parameters("pcodigo").Value = mov_DRMARCAS("codigo")
                    cmdUpdateMarca.ExecuteNonQuery()
                    For j As Integer = 0 To tbLojas.Rows.Count - 1 Step 1
                        cmdUpdateMarcaAtualiza.Parameters("ploja").Value = tbLojas.Rows(j)("codigo")
                        cmdUpdateMarcaAtualiza.Parameters("pcod_marca").Value = mov_DRMARCAS("codigo")
                        cmdUpdateMarcaAtualiza.Parameters("poperacao").Value = "U"
                        cmdUpdateMarcaAtualiza.ExecuteNonQuery()
                        cmdComunicaLoja.Parameters("pcodigo").Value = tbLojas.Rows(j)("codigo")
                        cmdComunicaLoja.ExecuteNonQuery()
                    Next j
                    mov_DRMARCAS = Nothing
                Next i
            End If

            ' A new payable note is launched only when none was launched beforehand and a header
            ' row exists.
            If tbRecebe.Rows(0)("wn_cpnotajalancada") = 0 And tbCabecalho.Rows.Count <> 0 Then
                Dim mov_DRCABEC As DataRow
                mov_DRCABEC = tbCabecalho.Rows(0)
                cmdInsertNotaFiscal.Parameters("pnota").Value = mov_DRCABEC("nota")
                cmdInsertNotaFiscal.Parameters("pcod_ccusto").Value = mov_DRCABEC("cod_ccusto")
                cmdInsertNotaFiscal.Parameters("pcod_fornecedor").Value = mov_DRCABEC("cod_fornecedor")
                cmdInsertNotaFiscal.Parameters("pcod_grupo").Value = mov_DRCABEC("cod_grupo")
                cmdInsertNotaFiscal.Parameters("pcod_subgrupo").Value = mov_DRCABEC("cod_subgrupo")
                cmdInsertNotaFiscal.Parameters("pdtemissao").Value = mov_DRCABEC("dtemissao")
                cmdInsertNotaFiscal.Parameters("pdtlanca").Value = Today
                cmdInsertNotaFiscal.Parameters("pvlbruto").Value = mov_DRCABEC("vlbruto")
                cmdInsertNotaFiscal.Parameters("pvldesconto").Value = mov_DRCABEC("vldesconto")
                cmdInsertNotaFiscal.Parameters("pvlliquido").Value = mov_DRCABEC("vlliquido")
                cmdInsertNotaFiscal.Parameters("pcod_pedido").Value = mov_DRCABEC("cod_pedido")
                cmdInsertNotaFiscal.Parameters("pcod_usuario").Value = mov_DRCABEC("cod_usuario")
                cmdInsertNotaFiscal.Parameters("pautomatico").Value = mov_DRCABEC("automatico")
                cmdInsertNotaFiscal.Parameters("pobs").Value = mov_DRCABEC("obs")
                cmdInsertNotaFiscal.Parameters("pcod_lojalanca").Value = mov_DRCABEC("cod_lojalanca")
                cmdInsertNotaFiscal.Parameters("pchaveacesso").Value = mov_DRCABEC("chaveacesso")
                cmdInsertNotaFiscal.Parameters("pchavecnpj").Value = mov_DRCABEC("chavecnpj")
                ' The insert returns the new note's identity. Its code keys the instalments, the
                ' log and the order link below.
                cod_nota_inserido = cmdInsertNotaFiscal.ExecuteScalar
                mov_DRCABEC = Nothing

                ' Runs right after the insert, so the style 103 round trip touches only the new
                ' note.
                cmdUpdateNotaFiscal.Parameters("pcodigo").Value = cod_nota_inserido
                cmdUpdateNotaFiscal.ExecuteNonQuery()

                Dim mov_DRTITULOS As DataRow
                ' Every instalment starts with status 1. A cost-centre code of 0 is stored as
                ' NULL, and the due date passes through data_sem_hora before it is stored.
                For j As Integer = 0 To tbTituloIncluir.Rows.Count - 1 Step 1
                    mov_DRTITULOS = tbTituloIncluir.Rows(j)
                    cmdInsertTituloCP.Parameters("pcod_nota").Value = cod_nota_inserido
                    cmdInsertTituloCP.Parameters("pnparcela").Value = mov_DRTITULOS("nparcela")
                    cmdInsertTituloCP.Parameters("ptitulo").Value = mov_DRTITULOS("titulo")
                    cmdInsertTituloCP.Parameters("pcod_local").Value = mov_DRTITULOS("cod_local")
                    cmdInsertTituloCP.Parameters("pcod_status").Value = 1
                    cmdInsertTituloCP.Parameters("pextra").Value = mov_DRTITULOS("extra")
                    cmdInsertTituloCP.Parameters("pdtvencimento").Value = Rotinas.data_sem_hora(mov_DRTITULOS("dtvencimento"))
                    cmdInsertTituloCP.Parameters("pvloriginal").Value = mov_DRTITULOS("vloriginal")
                    cmdInsertTituloCP.Parameters("pvldesconto").Value = mov_DRTITULOS("vldesconto")
                    cmdInsertTituloCP.Parameters("pdocumento").Value = mov_DRTITULOS("documento")
                    cmdInsertTituloCP.Parameters("pcod_cc").Value = IIf(mov_DRTITULOS("cod_cc") = 0, DBNull.Value, mov_DRTITULOS("cod_cc"))
                    cmdInsertTituloCP.ExecuteNonQuery()
                    mov_DRTITULOS = Nothing
                Next j

                ' All instalments of the new note go through the style 103 round trip once they
                ' are inserted.
                cmdUpdateTituloCP.Parameters("pcod_nota").Value = cod_nota_inserido
                cmdUpdateTituloCP.ExecuteNonQuery()

                ' The note log needs both wl_logforma and an active logs_tipo 71. It uses origin 7
                ' and takes the store and user from the note header, not from tbRecebe.
                If tbRecebe.Rows(0)("wl_logforma") Then
                    cmdVerificaAtivoLogTituloCP.Parameters("pcodigo").Value = 71
                    If cmdVerificaAtivoLogTituloCP.ExecuteScalar = True Then
                        cmdInsertLogTituloCP.Parameters("pcod_tipo").Value = 71
                        cmdInsertLogTituloCP.Parameters("pcod_origem").Value = 7 'origem  compras
                        cmdInsertLogTituloCP.Parameters("pcod_loja").Value = tbCabecalho.Rows(0)("cod_lojalanca")
                        cmdInsertLogTituloCP.Parameters("pcod_usuario").Value = tbCabecalho.Rows(0)("cod_usuario")
                        cmdInsertLogTituloCP.Parameters("pdata").Value = DataHoraServidor
                        cmdInsertLogTituloCP.Parameters("phora").Value = horanota
                        cmdInsertLogTituloCP.Parameters("pndocumento").Value = tbCabecalho.Rows(0)("nota")
                        cmdInsertLogTituloCP.Parameters("pchave").Value = cod_nota_inserido
                        cmdInsertLogTituloCP.ExecuteNonQuery()
                    End If
                End If

                ' Links the new note to the order. The IF NOT EXISTS guard keeps a single link
                ' row.
                cmdInsertNotaFiscalPedido.Parameters("pcod_nota").Value = cod_nota_inserido
                cmdInsertNotaFiscalPedido.Parameters("pcod_pedido").Value = tbRecebe.Rows(0)("wn_codigopedido")
                cmdInsertNotaFiscalPedido.ExecuteNonQuery()

            End If

            ' For a note already launched: detach its direct order reference if it names another
            ' order, then add the link row for this order.
            If tbRecebe.Rows(0)("wn_cpnotajalancada") <> 0 Then
                cmdUpdateNotaFiscaPedido.ExecuteNonQuery()
                cmdInsertNotaFiscalPedido.Parameters("pcod_nota").Value = tbRecebe.Rows(0)("wn_cpnotajalancada")
                cmdInsertNotaFiscalPedido.Parameters("pcod_pedido").Value = tbRecebe.Rows(0)("wn_codigopedido")
                cmdInsertNotaFiscalPedido.ExecuteNonQuery()
            End If

            ' The received value covers every receipt carrying this key, including the header and
            ' items written earlier in this transaction.
            cmdTestaChaveNotaFiscal.Parameters("pchaveacessonfe").Value = tbCabecalho.Rows(0)("chaveacesso")
            valor_recebimento_conjunto = cmdTestaChaveNotaFiscal.ExecuteScalar()

            cmdUpdateDiferencaNF.Parameters("pvalorrecebido").Value = valor_recebimento_conjunto
            ' The difference is written to the already-launched note, or else to the note inserted
            ' above.
            If tbRecebe.Rows(0)("wn_cpnotajalancada") <> 0 Then
                cmdUpdateDiferencaNF.Parameters("pcodigo").Value = tbRecebe.Rows(0)("wn_cpnotajalancada")
            Else
                cmdUpdateDiferencaNF.Parameters("pcodigo").Value = cod_nota_inserido
            End If
            cmdUpdateDiferencaNF.ExecuteNonQuery()

            ' Commit makes every step durable together. Only after it succeeds is vf set True.
            cnTRA.Commit()
            Rotinas.fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = ""
            tbretorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' Any error in the main block undoes every write since BeginTransaction, including the
            ' receipt header, stock, prices, logs and note. The error text is returned with vf
            ' False.
            cnTRA.Rollback()
            Rotinas.fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = Err.Description
            tbretorno.Rows(0)("vf") = False
        End Try
        ' Every path that reaches here returns the single-row result. The early failure paths have
        ' already returned.
        Return tbretorno
    End Function

End Module

End Namespace
