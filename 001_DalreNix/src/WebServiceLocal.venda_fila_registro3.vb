' Records one queued sale, or one cash-register operation, from the first venda_cabec row of a
' DataSet into the store database inside a single SQL transaction, and returns the outcome as a
' one-row DataTable. A cod_movimento of 0 writes a sale header with its items, stock moves,
' payments, instalments, points, bag closing and cashback issue; any other value writes a
' caixa_operacoes row with its payments, instalments and, for cod_tipo 6, a paid payable. Both
' paths first look for an identical stored record and, if one exists, return its code without
' writing children. Commands are prepared first, bound to the one transaction, then run in an
' order where later steps read codes from earlier inserts; any exception rolls back and logs.
Imports System.Data.SqlClient

Namespace DalreNix
    Partial Module WebServiceLocal

        'ROTINA DE DIGITACAO DE VENDAS
        Public Function venda_fila_registro3(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal dsRegistro3 As DataSet, ByVal wd_datapedido As Date, wn_LojaMovEstoque As Integer, wn_codigosacola As Integer) As DataTable
            ' Main connection for the whole call. Every read and write of the sale or operation
            ' goes through it under the transaction opened further down, so all of them become
            ' permanent together at the commit or disappear together at the rollback in the final
            ' Catch.
            Dim cn As New SqlClient.SqlConnection
            cn.ConnectionString = string_conexao(wn_registro)

            ' A zero stock store means stock moves against the selling store itself.
            ' wn_LojaMovEstoque feeds only the estoque lookup, the estoque insert and the
            ' estoquecc ledger row, while venda_cabec, venda_financeiro and the other rows keep
            ' wn_codigoloja, so a sale can be billed to one store while its stock leaves another.
            If wn_LojaMovEstoque = 0 Then
                wn_LojaMovEstoque = wn_codigoloja
            End If

            'conexao separada para insert de try/catch - fora de esfera de transacao
            Dim cnErroLog As New SqlClient.SqlConnection
            ' Same database as cn but a separate connection that never joins tX1, so the log row
            ' written in the final Catch is not undone when the failed sale or operation is rolled
            ' back.
            cnErroLog.ConnectionString = cn.ConnectionString

            ' Result handed back to the caller: a single row whose columns start at failure
            ' defaults and are overwritten as steps succeed. chave carries the venda_cabec or
            ' caixa_operacoes code, or 0 on failure; sucesso becomes True only after the commit;
            ' mensagem holds the exception text when something throws.
            Dim dtRetornoRegistro2 As New DataTable("retorno")
            dtRetornoRegistro2.Columns.Add("chave", GetType(Integer))
            dtRetornoRegistro2.Columns.Add("sucesso", GetType(Boolean))
            dtRetornoRegistro2.Columns.Add("mensagem", GetType(String))

            'inclusao de chaves do whatsapp para mandar cashback
            dtRetornoRegistro2.Columns.Add("wcu", GetType(String))
            ' wcu and wcs receive the messaging credentials chosen by the cashback channel;
            ' mensagemcashback, fonecashback, wcodigocashback and wcodigomensagem carry what the
            ' caller needs to send the cashback notice. All of them stay empty or zero when no
            ' cashback is issued, including duplicate records and cash operations.
            dtRetornoRegistro2.Columns.Add("wcs", GetType(String))
            dtRetornoRegistro2.Columns.Add("mensagemcashback", GetType(String))
            dtRetornoRegistro2.Columns.Add("fonecashback", GetType(String))
            dtRetornoRegistro2.Columns.Add("wcodigocashback", GetType(Integer))
            dtRetornoRegistro2.Columns.Add("wcodigomensagem", GetType(Integer))
            dtRetornoRegistro2.Columns.Add("canalpadrao", GetType(Integer))
            dtRetornoRegistro2.Columns.Add("wlenviolocal", GetType(Boolean))

            ' wlsmsapi mirrors parametros.sms_api and is filled at the start of the transaction,
            ' whether or not the sale later qualifies for cashback.
            dtRetornoRegistro2.Columns.Add("wlsmsapi", GetType(Boolean))

            ' Rows.Add() with no values creates the single row with every column DBNull; the
            ' assignments below replace those, so even the early return after a failed connection
            ' open hands back typed values in every column.
            dtRetornoRegistro2.Rows.Add()
            dtRetornoRegistro2.Rows(0)("chave") = 0
            dtRetornoRegistro2.Rows(0)("sucesso") = False
            dtRetornoRegistro2.Rows(0)("mensagem") = ""
            dtRetornoRegistro2.Rows(0)("wcu") = ""
            dtRetornoRegistro2.Rows(0)("wcs") = ""
            dtRetornoRegistro2.Rows(0)("mensagemcashback") = ""
            dtRetornoRegistro2.Rows(0)("fonecashback") = ""
            dtRetornoRegistro2.Rows(0)("wcodigocashback") = 0
            dtRetornoRegistro2.Rows(0)("wcodigomensagem") = 0
            ' canalpadrao starts at 1, the same channel value that, in the cashback block, selects
            ' the usuario and senha columns of cb_parametros as credentials.
            dtRetornoRegistro2.Rows(0)("canalpadrao") = 1

            dtRetornoRegistro2.Rows(0)("wlenviolocal") = False
            dtRetornoRegistro2.Rows(0)("wlsmsapi") = False

            ' Provisional value only. Inside the transaction it is replaced by the database
            ' server's getdate(), so loja.dtvenda is written from the server clock and not from
            ' this machine's clock.
            Dim wdt_hoje As DateTime = Now()

            ' wc_pedido and wc_comando exist only for the error log line. wc_comando is set before
            ' many statements but not all of them, so a failure is logged under the last name
            ' assigned, which can belong to an earlier command when an unlabelled statement
            ' throws.
            Dim wn_comissao As Single = 0
            Dim wc_pedido As String = ""
            Dim wc_comando As String = ""

            ' The prepared commands follow. Each is built once with typed parameters and reused,
            ' so the loops over items and payments only reset parameter values. cmComissao reads
            ' the seller's commission rate, which is copied into venda_cabec.comissao when the
            ' header is inserted.
            Dim cmComissao As New SqlClient.SqlCommand
            cmComissao.Connection = cn
            cmComissao.CommandText = "select comissao from vendedor where codigo=@pcodigo"
            cmComissao.Parameters.Add("pcodigo", SqlDbType.Int)

            ' Unit cost comes from the product's modelo_cor row through the join, so the
            ' precocusto saved on each venda_item is the model-colour cost at the moment the
            ' queued sale is processed, not a value carried in the DataSet.
            Dim cmCustoProduto As New SqlClient.SqlCommand
            cmCustoProduto.Connection = cn
            cmCustoProduto.CommandText = "select modelo_cor.precocusto from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where produto.codigo=@pcodigo"
            cmCustoProduto.Parameters.Add("pcodigo", SqlDbType.Int)

            ' Header insert. The trailing select cast(scope_identity() as int) in the same batch
            ' returns the identity generated by this insert in this scope, so ExecuteScalar yields
            ' the new venda_cabec code rather than a row count.
            Dim cmInsert As New SqlClient.SqlCommand
            cmInsert.Connection = cn
            cmInsert.CommandText = "insert into venda_cabec (cod_tipo,cod_loja,cod_usuario,cod_usuariodesconto,cod_usuariotroca,cod_vendedor,cod_caixa,pedido,estacao,dtvenda,hrvenda,vldesconto,vlliquido,tiposn,comissao,bccomissao,cpfcnpj,valemercadoria,cod_funcionario,pagocashback,cod_respositorisattroca,usouatacado) values (@pcod_tipo,@pcod_loja,@pcod_usuario,@pcod_usuariodesconto,@pcod_usuariotroca,@pcod_vendedor,@pcod_caixa,@ppedido,@pestacao,@pdtvenda,@phrvenda,@pvldesconto,@pvlliquido,@ptiposn,@pcomissao,@pbccomissao,@pcpfcnpj,@pvalemercadoria,@pcod_funcionario,@ppagocashback,@pcod_respositorisattroca,@pusouatacado); select cast(scope_identity() as int)"
            cmInsert.Parameters.Add("pcod_tipo", SqlDbType.Int)
            cmInsert.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmInsert.Parameters.Add("pcod_usuario", SqlDbType.Int)
            cmInsert.Parameters.Add("pcod_usuariodesconto", SqlDbType.Int)
            cmInsert.Parameters.Add("pcod_usuariotroca", SqlDbType.Int)
            cmInsert.Parameters.Add("pcod_vendedor", SqlDbType.Int)
            cmInsert.Parameters.Add("pcod_caixa", SqlDbType.Int)
            cmInsert.Parameters.Add("ppedido", SqlDbType.Int)
            cmInsert.Parameters.Add("pestacao", SqlDbType.VarChar)
            ' SqlDbType.Date keeps only the calendar day, so the header and the duplicate check
            ' below compare whole days without any time of day.
            cmInsert.Parameters.Add("pdtvenda", SqlDbType.Date)
            cmInsert.Parameters.Add("phrvenda", SqlDbType.Time)
            cmInsert.Parameters.Add("pvldesconto", SqlDbType.Decimal)
            cmInsert.Parameters.Add("pvlliquido", SqlDbType.Decimal)
            cmInsert.Parameters.Add("ptiposn", SqlDbType.Bit)
            cmInsert.Parameters.Add("pcomissao", SqlDbType.Decimal)
            cmInsert.Parameters.Add("pbccomissao", SqlDbType.Decimal)
            cmInsert.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
            cmInsert.Parameters.Add("pvalemercadoria", SqlDbType.Bit)
            cmInsert.Parameters.Add("pcod_funcionario", SqlDbType.Int)
            cmInsert.Parameters.Add("ppagocashback", SqlDbType.Int)
            cmInsert.Parameters.Add("pcod_respositorisattroca", SqlDbType.Int)
            cmInsert.Parameters.Add("pusouatacado", SqlDbType.Bit)

            ' Rewrites the stored dtvenda with its own value passed through CONVERT style 103
            ' (day/month/year text); it is run only on the header just inserted, identified by the
            ' code the insert returned.
            Dim cmDataVenda As New SqlClient.SqlCommand
            cmDataVenda.Connection = cn
            cmDataVenda.CommandText = "update venda_cabec set dtvenda=CONVERT(VARCHAR(12),dtvenda,103) where codigo=@pcodigo"
            cmDataVenda.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim dr As SqlClient.SqlDataReader

            ' Duplicate guard for the sale path: a header already stored for the same store, order
            ' number and sale date means this queued record was processed before. cod_loja is set
            ' once here because it does not change during the call.
            Dim cmVendaCabecExiste As New SqlClient.SqlCommand
            cmVendaCabecExiste.Connection = cn
            cmVendaCabecExiste.CommandText = "select top 1 codigo from venda_cabec where cod_loja=@pcod_loja and pedido=@ppedido and dtvenda=@pdtvenda"
            cmVendaCabecExiste.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmVendaCabecExiste.Parameters.Add("ppedido", SqlDbType.Int)
            cmVendaCabecExiste.Parameters.Add("pdtvenda", SqlDbType.Date)
            cmVendaCabecExiste.Parameters("pcod_loja").Value = wn_codigoloja

            ' Item insert. Its cod_venda receives the database header code, not the DataSet codigo
            ' that is only used to match item rows to the header.
            Dim cmVendaItem As New SqlClient.SqlCommand
            cmVendaItem.Connection = cn
            cmVendaItem.CommandText = "insert into venda_item (cod_venda,cod_produto,cod_operacao,qtde,precopadrao,desconto_v,precoliquido,precocusto,usouatacado) values (@pcod_venda,@pcod_produto,@pcod_operacao,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido,@pprecocusto,@pusouatacado)"
            cmVendaItem.Parameters.Add("pcod_venda", SqlDbType.Int)
            cmVendaItem.Parameters.Add("pcod_produto", SqlDbType.Int)
            cmVendaItem.Parameters.Add("pcod_operacao", SqlDbType.Int)
            cmVendaItem.Parameters.Add("pqtde", SqlDbType.Int)
            cmVendaItem.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
            cmVendaItem.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
            cmVendaItem.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
            cmVendaItem.Parameters.Add("pprecocusto", SqlDbType.Decimal)
            cmVendaItem.Parameters.Add("pusouatacado", SqlDbType.Bit)

            ' Payment insert shared by both paths. cod_origem always receives the parent code;
            ' which of cod_chavevenda or cod_chaveoperacao also receives it depends on the header
            ' cod_tipo, and cod_movimento is NULL for sales and filled for cash operations.
            Dim cmVendaFinanceiro As New SqlClient.SqlCommand
            cmVendaFinanceiro.Connection = cn
            cmVendaFinanceiro.CommandText = "insert into venda_financeiro (cod_origem,cod_pagto,valor,parcelas,cod_tipo,cod_movimento,data,cod_loja,NSU,TEF,codbandeira,cod_chavevenda,cod_chaveoperacao) values (@pcod_origem,@pcod_pagto,@pvalor,@pparcelas,@pcod_tipo,@pcod_movimento,@pdata,@pcod_loja,@pNSU,@pTEF,@pcodbandeira,@pcod_chavevenda,@pcod_chaveoperacao)"
            cmVendaFinanceiro.Parameters.Add("pcod_origem", SqlDbType.Int)
            cmVendaFinanceiro.Parameters.Add("pcod_pagto", SqlDbType.Int)
            cmVendaFinanceiro.Parameters.Add("pvalor", SqlDbType.Decimal)
            cmVendaFinanceiro.Parameters.Add("pparcelas", SqlDbType.Int)
            cmVendaFinanceiro.Parameters.Add("pcod_tipo", SqlDbType.Int)
            cmVendaFinanceiro.Parameters.Add("pcod_movimento", SqlDbType.Int)
            cmVendaFinanceiro.Parameters.Add("pdata", SqlDbType.Date)
            cmVendaFinanceiro.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmVendaFinanceiro.Parameters.Add("pNSU", SqlDbType.VarChar)
            cmVendaFinanceiro.Parameters.Add("pTEF", SqlDbType.Bit)
            cmVendaFinanceiro.Parameters.Add("pcodbandeira", SqlDbType.VarChar)
            cmVendaFinanceiro.Parameters.Add("pcod_chavevenda", SqlDbType.Int)
            cmVendaFinanceiro.Parameters.Add("pcod_chaveoperacao", SqlDbType.Int)

            ' The stock lookup and the two writes after it form an upsert: a code found here leads
            ' to a decrement of that estoque row, no code leads to inserting a new row for the
            ' store and product.
            Dim cmVerificaEstoque As New SqlClient.SqlCommand
            cmVerificaEstoque.Connection = cn
            cmVerificaEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
            cmVerificaEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmVerificaEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)

            Dim drEstoque As SqlClient.SqlDataReader

            Dim cmInserirEstoque As New SqlClient.SqlCommand
            cmInserirEstoque.Connection = cn
            cmInserirEstoque.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values (@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"
            cmInserirEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmInserirEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
            cmInserirEstoque.Parameters.Add("pqtde", SqlDbType.Int)
            cmInserirEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)

            Dim cmAtualizaEstoque As New SqlClient.SqlCommand
            cmAtualizaEstoque.Connection = cn
            ' Decrements in place with qtde=qtde-@pqtde, so the stored quantity is never read into
            ' the program before it is changed.
            cmAtualizaEstoque.CommandText = "update estoque set qtde=qtde-@pqtde where codigo=@pcodigo"
            cmAtualizaEstoque.Parameters.Add("pqtde", SqlDbType.Int)
            cmAtualizaEstoque.Parameters.Add("pcodigo", SqlDbType.Int)

            ' Stock ledger entry written for every stock movement of a sale, with the quantity
            ' negated, cod_tipo 1 and cod_relacao pointing to the new venda_cabec code.
            Dim cmEstoqueCC As New SqlClient.SqlCommand
            cmEstoqueCC.Connection = cn
            cmEstoqueCC.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
            cmEstoqueCC.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
            cmEstoqueCC.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmEstoqueCC.Parameters.Add("pcod_produto", SqlDbType.Int)
            cmEstoqueCC.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmEstoqueCC.Parameters.Add("pcod_tipo", SqlDbType.Int)
            cmEstoqueCC.Parameters.Add("pqtde", SqlDbType.Int)
            cmEstoqueCC.Parameters.Add("pcod_relacao", SqlDbType.Int)

            ' Cash operation insert for the non-sale path. Like the header insert, it returns the
            ' new identity through scope_identity() in the same batch.
            Dim cmOperacoesCaixa As New SqlClient.SqlCommand
            cmOperacoesCaixa.Connection = cn
            cmOperacoesCaixa.CommandText = "insert into caixa_operacoes (cod_tipo,cod_movimento,cod_loja,cod_usuario,cod_caixa,estacao,dtoperacao,hroperacao,vlliquido,obs) values (@pcod_tipo,@pcod_movimento,@pcod_loja,@pcod_usuario,@pcod_caixa,@pestacao,@pdtoperacao,@phroperacao,@pvlliquido,@pobs); select cast(scope_identity() as int)"
            cmOperacoesCaixa.Parameters.Add("pcod_tipo", SqlDbType.Int)
            cmOperacoesCaixa.Parameters.Add("pcod_movimento", SqlDbType.Int)
            cmOperacoesCaixa.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmOperacoesCaixa.Parameters.Add("pcod_usuario", SqlDbType.Int)
            cmOperacoesCaixa.Parameters.Add("pcod_caixa", SqlDbType.Int)
            cmOperacoesCaixa.Parameters.Add("pestacao", SqlDbType.VarChar)
            cmOperacoesCaixa.Parameters.Add("pdtoperacao", SqlDbType.Date)
            cmOperacoesCaixa.Parameters.Add("phroperacao", SqlDbType.Time)
            cmOperacoesCaixa.Parameters.Add("pvlliquido", SqlDbType.Decimal)
            cmOperacoesCaixa.Parameters.Add("pobs", SqlDbType.VarChar)

            Dim cmOperacoesCaixaExiste As New SqlClient.SqlCommand
            cmOperacoesCaixaExiste.Connection = cn
            ' Duplicate guard for the cash path, keyed on store, type, movement, register, date
            ' and time together; two operations that differ only in hrvenda are treated as
            ' distinct records.
            cmOperacoesCaixaExiste.CommandText = "select top 1 codigo from caixa_operacoes where cod_loja=@pcod_loja and cod_tipo=@pcod_tipo and cod_movimento=@pcod_movimento and cod_caixa=@pcod_caixa and dtoperacao=@pdtoperacao and hroperacao=@phroperacao"
            cmOperacoesCaixaExiste.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmOperacoesCaixaExiste.Parameters.Add("pcod_tipo", SqlDbType.Int)
            cmOperacoesCaixaExiste.Parameters.Add("pcod_movimento", SqlDbType.Int)
            cmOperacoesCaixaExiste.Parameters.Add("pcod_caixa", SqlDbType.Int)
            cmOperacoesCaixaExiste.Parameters.Add("pdtoperacao", SqlDbType.Date)
            cmOperacoesCaixaExiste.Parameters.Add("phroperacao", SqlDbType.Time)
            cmOperacoesCaixaExiste.Parameters("pcod_loja").Value = wn_codigoloja

            Dim cmData As New SqlClient.SqlCommand
            cmData.Connection = cn
            ' Reads the server clock; its result becomes wdt_hoje before any other command runs.
            cmData.CommandText = "select getdate()"

            Dim cmDataSobe As New SqlClient.SqlCommand
            cmDataSobe.Connection = cn
            ' Sets the store's dtvenda at the end of every run that reaches the commit, including
            ' runs that found a duplicate and wrote nothing else.
            cmDataSobe.CommandText = "update loja set dtvenda=@pdtvenda where codigo=@pcodigo"
            cmDataSobe.Parameters.Add("pdtvenda", SqlDbType.SmallDateTime)
            cmDataSobe.Parameters.Add("pcodigo", SqlDbType.Int)
            cmDataSobe.Parameters("pcodigo").Value = wn_codigoloja

            Dim cmClientes As New SqlClient.SqlCommand
            cmClientes.Connection = cn
            ' Links the sale to a client code after the header exists. It is a separate update
            ' because the client code may come from a document lookup that only runs after the
            ' header insert.
            cmClientes.CommandText = "update venda_cabec set codcliente=@pcodcliente where codigo=@pcodigo"
            cmClientes.Parameters.Add("pcodcliente", SqlDbType.Int)
            cmClientes.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmClientesCpf As New SqlClient.SqlCommand
            cmClientesCpf.Connection = cn
            ' Client lookup by document. isnull(sum(codigo),0) returns 0 when no client matches,
            ' and the code reads 0 as no client at all.
            cmClientesCpf.CommandText = "select isnull(sum(codigo),0) from clientes where cpf=@pcpf"
            cmClientesCpf.Parameters.Add("pcpf", SqlDbType.VarChar)

            Dim cmClientesCnpj As New SqlClient.SqlCommand
            cmClientesCnpj.Connection = cn
            cmClientesCnpj.CommandText = "select isnull(sum(codigo),0) from clientes where cnpj=@pcnpj"
            cmClientesCnpj.Parameters.Add("pcnpj", SqlDbType.VarChar)

            Dim wlPontos As Boolean = False

            Dim cmParametros As New SqlClient.SqlCommand
            cmParametros.Connection = cn
            ' Only the first row returned is read; its two bit columns turn the points calculation
            ' on and fill wlsmsapi.
            cmParametros.CommandText = "select controle_pontos,sms_api from parametros"

            Dim drP As SqlClient.SqlDataReader
            Dim somapontos As Integer

            Dim cmSomaPontos As New SqlClient.SqlCommand
            cmSomaPontos.Connection = cn
            ' Points for a sale: for each item, the larger of its category points and its
            ' model-colour points times the quantity, summed over the sale. Example: 2 units whose
            ' category gives 5 and model-colour gives 3 yield 10 points.
            cmSomaPontos.CommandText = "select sum(iif(categoria.pontos>modelo_cor.pontos,categoria.pontos,modelo_cor.pontos) * venda_item.qtde) from venda_item inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join categoria on modelo.cod_categoria=categoria.codigo where cod_venda=@pcod_venda"
            cmSomaPontos.Parameters.Add("pcod_venda", SqlDbType.Int)

            Dim cmAtualizaPontos As New SqlClient.SqlCommand
            cmAtualizaPontos.Connection = cn
            cmAtualizaPontos.CommandText = "update venda_cabec set pontos=@ppontos where codigo=@pcodigo"
            cmAtualizaPontos.Parameters.Add("ppontos", SqlDbType.Int)
            cmAtualizaPontos.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmLogINS As New SqlClient.SqlCommand
            ' Bound to cnErroLog, not cn, and never given tX1, so it can run after the main
            ' transaction is rolled back.
            cmLogINS.Connection = cnErroLog
            cmLogINS.CommandText = "insert into log_velmerex (descricao) values (@pdescricao)"
            cmLogINS.Parameters.Add("pdescricao", SqlDbType.VarChar)

            Dim cmVendaPagtoParcela As New SqlClient.SqlCommand
            cmVendaPagtoParcela.Connection = cn
            ' Instalment settings for a payment form and instalment count. The store-specific
            ' variant below is tried first; this general one is read only when the store has no
            ' row of its own.
            cmVendaPagtoParcela.CommandText = "select periodicidade,controleativo,taxa,tabeladiferenciada,antecipar from venda_pagto inner join venda_pagtoparcelas on venda_pagto.codigo=venda_pagtoparcelas.cod_vendapagto where venda_pagto.codigo=@pcod_vendapagto and qtdparcelas=@pqtdparcelas"
            cmVendaPagtoParcela.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
            cmVendaPagtoParcela.Parameters.Add("pqtdparcelas", SqlDbType.Int)

            Dim drParcela As SqlClient.SqlDataReader

            Dim cmVendaPagtoParcelaLoja As New SqlClient.SqlCommand
            cmVendaPagtoParcelaLoja.Connection = cn
            cmVendaPagtoParcelaLoja.CommandText = "select periodicidade,controleativo,taxa,tabeladiferenciada,antecipar from venda_pagto inner join venda_pagtoparcelasloja on venda_pagto.codigo=venda_pagtoparcelasloja.cod_vendapagto where venda_pagtoparcelasloja.cod_loja=@pcod_loja and venda_pagto.codigo=@pcod_vendapagto and qtdparcelas=@pqtdparcelas"
            cmVendaPagtoParcelaLoja.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmVendaPagtoParcelaLoja.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
            cmVendaPagtoParcelaLoja.Parameters.Add("pqtdparcelas", SqlDbType.Int)
            cmVendaPagtoParcelaLoja.Parameters("pcod_loja").Value = wn_codigoloja

            Dim drParcelaLoja As SqlClient.SqlDataReader

            Dim cmVendaParcelas As New SqlClient.SqlCommand
            cmVendaParcelas.Connection = cn
            ' One venda_parcelas row per expected receipt. cod_tipooperacao 1 marks a sale with
            ' cod_venda filled; 2 marks a cash operation with cod_operacao filled and cod_venda
            ' NULL.
            cmVendaParcelas.CommandText = "insert into venda_parcelas (cod_tipooperacao,cod_venda,cod_operacao,cod_financeiro,cod_conta,nparcela,qtdparcelas,vencimento,valorbruto,taxa,valorliquido,NSU) values (@pcod_tipooperacao,@pcod_venda,@pcod_operacao,@pcod_financeiro,@pcod_conta,@pnparcela,@pqtdparcelas,@pvencimento,@pvalorbruto,@ptaxa,@pvalorliquido,@pNSU)"
            cmVendaParcelas.Parameters.Add("pcod_tipooperacao", SqlDbType.Int)
            cmVendaParcelas.Parameters.Add("pcod_venda", SqlDbType.Int)
            cmVendaParcelas.Parameters.Add("pcod_operacao", SqlDbType.Int)
            cmVendaParcelas.Parameters.Add("pcod_financeiro", SqlDbType.Int)
            cmVendaParcelas.Parameters.Add("pcod_conta", SqlDbType.Int)
            cmVendaParcelas.Parameters.Add("pnparcela", SqlDbType.Int)
            cmVendaParcelas.Parameters.Add("pqtdparcelas", SqlDbType.Int)
            cmVendaParcelas.Parameters.Add("pvencimento", SqlDbType.SmallDateTime)
            cmVendaParcelas.Parameters.Add("pvalorbruto", SqlDbType.Decimal)
            cmVendaParcelas.Parameters.Add("ptaxa", SqlDbType.Decimal)
            cmVendaParcelas.Parameters.Add("pvalorliquido", SqlDbType.Decimal)
            cmVendaParcelas.Parameters.Add("pNSU", SqlDbType.VarChar)

            Dim cmContaPadrao As New SqlClient.SqlCommand
            cmContaPadrao.Connection = cn
            ' Newest venda_financeiro row for the given type and parent code. Run right after the
            ' payment insert inside the same transaction, it returns the row just written, so the
            ' instalments can point to it.
            cmContaPadrao.CommandText = "select top 1 codigo from venda_financeiro where cod_tipo=@pcod_tipo and cod_origem=@cod_origem order by codigo desc"
            cmContaPadrao.Parameters.Add("pcod_tipo", SqlDbType.Int)
            cmContaPadrao.Parameters.Add("cod_origem", SqlDbType.Int)

            Dim cmContaCorrenteConcilia As New SqlClient.SqlCommand
            cmContaCorrenteConcilia.Connection = cn
            ' Optional bank account per store and payment form. No row leaves every instalment of
            ' that payment with a NULL cod_conta.
            cmContaCorrenteConcilia.CommandText = "select cod_conta from cp_contacorrenteconcilia where cod_loja=@pcod_loja and cod_vendapagto=@pcod_vendapagto"
            cmContaCorrenteConcilia.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmContaCorrenteConcilia.Parameters.Add("pcod_vendapagto", SqlDbType.Int)

            Dim dr2 As SqlClient.SqlDataReader

            Dim cmInsertSat As New SqlClient.SqlCommand
            cmInsertSat.Connection = cn
            ' Fiscal coupon record, written only when the sale carries a sat_chaveacesso. Its XML
            ' goes to repositoriosatxml, keyed by the repositoriosat code read back afterwards.
            cmInsertSat.CommandText = "insert into repositoriosat (cod_loja,cod_venda,dtemissao,valortotal,tipo,sat_chaveacesso,sat_chaveacessocancela,valorcupomsat,cnpjemissor,nfcenumero,nfceserie) values (@pcod_loja,@pcod_venda,@pdtemissao,@pvalortotal,@ptipo,@psat_chaveacesso,@psat_chaveacessocancela,@pvalorcupomsat,@pcnpjemissor,@pnfcenumero,@pnfceserie)"
            cmInsertSat.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmInsertSat.Parameters.Add("pcod_venda", SqlDbType.Int)
            cmInsertSat.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
            cmInsertSat.Parameters.Add("pvalortotal", SqlDbType.Decimal)
            cmInsertSat.Parameters.Add("ptipo", SqlDbType.VarChar)
            cmInsertSat.Parameters.Add("psat_chaveacesso", SqlDbType.VarChar)
            cmInsertSat.Parameters.Add("psat_chaveacessocancela", SqlDbType.VarChar)
            cmInsertSat.Parameters.Add("pvalorcupomsat", SqlDbType.Decimal)
            cmInsertSat.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
            cmInsertSat.Parameters.Add("pnfcenumero", SqlDbType.Int)
            cmInsertSat.Parameters.Add("pnfceserie", SqlDbType.Int)

            Dim cmVendaCabecSat As New SqlClient.SqlCommand
            cmVendaCabecSat.Connection = cn
            cmVendaCabecSat.CommandText = "select top 1 codigo from repositoriosat where cod_venda=@pcod_venda order by codigo desc"
            cmVendaCabecSat.Parameters.Add("pcod_venda", SqlDbType.Int)

            Dim cmInsertXML As New SqlClient.SqlCommand
            cmInsertXML.Connection = cn
            cmInsertXML.CommandText = "insert into repositoriosatxml (cod_cabec,xmlsat) values (@pcod_cabec,@pxmlsat)"
            cmInsertXML.Parameters.Add("pcod_cabec", SqlDbType.Int)
            cmInsertXML.Parameters.Add("pxmlsat", SqlDbType.VarChar)

            Dim cmPedidoItensDEL As New SqlClient.SqlCommand
            cmPedidoItensDEL.Connection = cn
            ' Order cleanup. Items are deleted before the header because this delete finds its
            ' rows through a subquery on pedido_cabec, which would match nothing once the header
            ' were gone. Only orders with cod_status 1 for this store, order number and
            ' wd_datapedido are affected.
            cmPedidoItensDEL.CommandText = "delete from pedido_item where cod_pedido in (select codigo from pedido_cabec where cod_loja=@pcod_loja and codigopedloja=@pcodigopedloja and data=@pdata and cod_status=1)"
            cmPedidoItensDEL.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmPedidoItensDEL.Parameters.Add("pcodigopedloja", SqlDbType.Int)
            cmPedidoItensDEL.Parameters.Add("pdata", SqlDbType.SmallDateTime)

            Dim cmPedidoDEL As New SqlClient.SqlCommand
            cmPedidoDEL.Connection = cn
            cmPedidoDEL.CommandText = "delete from pedido_cabec where cod_loja=@pcod_loja and codigopedloja=@pcodigopedloja and data=@pdata and cod_status=1"
            cmPedidoDEL.Parameters.Add("pcod_loja", SqlDbType.Int)
            cmPedidoDEL.Parameters.Add("pcodigopedloja", SqlDbType.Int)
            cmPedidoDEL.Parameters.Add("pdata", SqlDbType.SmallDateTime)

            Dim cmAtualizaMedia As New SqlClient.SqlCommand
            cmAtualizaMedia.Connection = cn
            ' Stores on the payment row the average number of days until receipt, computed from
            ' the due dates of its instalments.
            cmAtualizaMedia.CommandText = "update venda_financeiro set mediarecebimento=@pmediarecebimento where codigo=@pcodigo"
            cmAtualizaMedia.Parameters.Add("pmediarecebimento", SqlDbType.Decimal)
            cmAtualizaMedia.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmSacolaAlt As New SqlClient.SqlCommand
            cmSacolaAlt.Connection = cn
            ' Closes a bag: status 3, the order number that effected it, the sale code, the net
            ' value of the sale and the summed item quantity.
            cmSacolaAlt.CommandText = "update sacola_cabec set cod_status=3,pedidoefetivou=@ppedidoefetivou,cod_venda=@pcod_venda,valorretorno=@pvalorretorno,qtdretorno=@pqtdretorno where codigo=@pcodigo"
            cmSacolaAlt.Parameters.Add("ppedidoefetivou", SqlDbType.Int)
            cmSacolaAlt.Parameters.Add("pcod_venda", SqlDbType.Int)
            cmSacolaAlt.Parameters.Add("pvalorretorno", SqlDbType.Decimal)
            cmSacolaAlt.Parameters.Add("pqtdretorno", SqlDbType.Int)
            cmSacolaAlt.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmINSCPNota As New SqlClient.SqlCommand
            cmINSCPNota.Connection = cn
            ' Payable note for cod_tipo 6 cash operations. The insert returns its new code through
            ' scope_identity(), which the title insert below needs for cod_nota.
            cmINSCPNota.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_usuario,automatico,obs,chaveacesso,cod_lojalanca,cod_caixaoperacoes) values (@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_usuario,@pautomatico,@pobs,@pchaveacesso,@pcod_lojalanca,@pcod_caixaoperacoes); select cast(scope_identity() as int)"
            cmINSCPNota.Parameters.Add("pnota", SqlDbType.VarChar)
            cmINSCPNota.Parameters.Add("pcod_ccusto", SqlDbType.Int)
            cmINSCPNota.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
            cmINSCPNota.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cmINSCPNota.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
            cmINSCPNota.Parameters.Add("pdtemissao", SqlDbType.Date)
            cmINSCPNota.Parameters.Add("pdtlanca", SqlDbType.Date)
            cmINSCPNota.Parameters.Add("pvlbruto", SqlDbType.Decimal)
            cmINSCPNota.Parameters.Add("pvldesconto", SqlDbType.Decimal)
            cmINSCPNota.Parameters.Add("pvlliquido", SqlDbType.Decimal)
            cmINSCPNota.Parameters.Add("pcod_usuario", SqlDbType.Int)
            cmINSCPNota.Parameters.Add("pautomatico", SqlDbType.VarChar)
            cmINSCPNota.Parameters.Add("pobs", SqlDbType.VarChar)
            cmINSCPNota.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
            cmINSCPNota.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
            cmINSCPNota.Parameters.Add("pcod_caixaoperacoes", SqlDbType.Int)

            Dim cmINSTitulo As New SqlClient.SqlCommand
            cmINSTitulo.Connection = cn
            cmINSTitulo.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,extra,dtvencimento,vloriginal,vldesconto,vljuros,documento,cod_cc,cod_formapagto,dtpagamento,vlpago,dtbaixa,dtincidencia,cod_usuariobaixa) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pvljuros,@pdocumento,@pcod_cc,@pcod_formapagto,@pdtpagamento,@pvlpago,@pdtbaixa,@pdtincidencia,@pcod_usuariobaixa)"
            cmINSTitulo.Parameters.Add("pcod_nota", SqlDbType.Int)
            cmINSTitulo.Parameters.Add("pnparcela", SqlDbType.Int)
            cmINSTitulo.Parameters.Add("ptitulo", SqlDbType.VarChar)
            cmINSTitulo.Parameters.Add("pcod_local", SqlDbType.Int)
            cmINSTitulo.Parameters.Add("pcod_status", SqlDbType.Int)
            cmINSTitulo.Parameters.Add("pextra", SqlDbType.VarChar)
            cmINSTitulo.Parameters.Add("pdtvencimento", SqlDbType.Date)
            cmINSTitulo.Parameters.Add("pvloriginal", SqlDbType.Decimal)
            cmINSTitulo.Parameters.Add("pvldesconto", SqlDbType.Decimal)
            cmINSTitulo.Parameters.Add("pvljuros", SqlDbType.Decimal)
            cmINSTitulo.Parameters.Add("pdocumento", SqlDbType.VarChar)
            cmINSTitulo.Parameters.Add("pcod_cc", SqlDbType.Int)
            cmINSTitulo.Parameters.Add("pcod_formapagto", SqlDbType.Int)
            cmINSTitulo.Parameters.Add("pdtpagamento", SqlDbType.Date)
            cmINSTitulo.Parameters.Add("pvlpago", SqlDbType.Decimal)
            cmINSTitulo.Parameters.Add("pdtbaixa", SqlDbType.Date)
            cmINSTitulo.Parameters.Add("pdtincidencia", SqlDbType.Date)
            cmINSTitulo.Parameters.Add("pcod_usuariobaixa", SqlDbType.Int)

            Dim cmSelIndefinido As New SqlClient.SqlCommand
            cmSelIndefinido.Connection = cn
            ' Lookups that assemble the payable: the supplier flagged indefinido, the group of the
            ' movement's subgroup, the store's cost centres, and the movement's payment form and
            ' location. Each isnull(...,0) turns a NULL column into 0, which later reads as not
            ' configured.
            cmSelIndefinido.CommandText = "select codigo from fornecedor where indefinido=1"

            Dim cmContaPadraoCP As New SqlClient.SqlCommand
            cmContaPadraoCP.Connection = cn
            cmContaPadraoCP.CommandText = "select cod_grupo from cp_subgrupo where codigo=@pcodigo"
            cmContaPadraoCP.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmMovimentoSubgrupo As New SqlClient.SqlCommand
            cmMovimentoSubgrupo.Connection = cn
            ' The three venda_movimento reads each return 0 when the column is NULL; the payable
            ' is skipped unless subgroup, payment form and location are all nonzero.
            cmMovimentoSubgrupo.CommandText = "select isnull(cod_subgrupo,0) from venda_movimento where codigo=@pcodigo"
            cmMovimentoSubgrupo.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmSelCC As New SqlClient.SqlCommand
            cmSelCC.Connection = cn
            cmSelCC.CommandText = "select top 1 codigo from cp_ccusto where cod_loja=@pcod_loja"
            cmSelCC.Parameters.Add("pcod_loja", SqlDbType.Int)

            Dim cmSelCCLoja As New SqlClient.SqlCommand
            cmSelCCLoja.Connection = cn
            ' Second value from the same cost-centre table: cod_ccloja, used as the title's
            ' cod_cc, while the first code found above becomes the note's cod_ccusto.
            cmSelCCLoja.CommandText = "select ISNULL(cod_ccloja,0) from cp_ccusto where cod_loja=@pcod_loja"
            cmSelCCLoja.Parameters.Add("pcod_loja", SqlDbType.Int)

            Dim cmVendaMovimentoCPFP As New SqlClient.SqlCommand
            cmVendaMovimentoCPFP.Connection = cn
            cmVendaMovimentoCPFP.CommandText = "select isnull(cod_formapagto,0) from venda_movimento where codigo=@pcodigo"
            cmVendaMovimentoCPFP.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmVendaMovimentoLocal As New SqlClient.SqlCommand
            cmVendaMovimentoLocal.Connection = cn
            cmVendaMovimentoLocal.CommandText = "select isnull(cod_local,0) from venda_movimento where codigo=@pcodigo"
            cmVendaMovimentoLocal.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmMPAtualizaPed As New SqlClient.SqlCommand
            cmMPAtualizaPed.Connection = cn
            ' Marks an mp_pedido as done and attaches the sale code; run only when the header has
            ' a nonzero cod_pedidomp.
            cmMPAtualizaPed.CommandText = "update mp_pedido set cod_status=1,cod_venda=@pcod_venda where codigo=@pcodigo"
            cmMPAtualizaPed.Parameters.Add("pcod_venda", SqlDbType.Int)
            cmMPAtualizaPed.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmTipoMsg As New SqlClient.SqlCommand
            cmTipoMsg.Connection = cn
            ' Store message type. A value of 0 turns cashback off for every sale of the store.
            cmTipoMsg.CommandText = "select isnull(cod_tipomsg,0) from loja where codigo=@pcodigo"
            cmTipoMsg.Parameters.Add("pcodigo", SqlDbType.Int)
            cmTipoMsg.Parameters("pcodigo").Value = wn_codigoloja

            Dim cmClientesCB As New SqlClient.SqlCommand
            cmClientesCB.Connection = cn
            ' Client contact data used both to decide eligibility and to fill the cashback record
            ' and the returned phone.
            cmClientesCB.CommandText = "select nome,fonecelular,bloqueiosms,cpf from clientes where codigo=@pcodigo"
            cmClientesCB.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmCBParametros As New SqlClient.SqlCommand
            cmCBParametros.Connection = cn
            ' Cashback settings; only the first row returned is ever read.
            cmCBParametros.CommandText = "select * from cb_parametros"

            Dim cmFuncaoCPF As New SqlClient.SqlCommand
            cmFuncaoCPF.Connection = cn
            ' Counts active staff records with the client's CPF. A nonzero count blocks cashback
            ' when employees are not allowed to receive it.
            cmFuncaoCPF.CommandText = "select count(codigo) from func_cadastro where cpf=@pcpf and cod_status=1"
            cmFuncaoCPF.Parameters.Add("pcpf", SqlDbType.VarChar)

            Dim cmVendaPagtoCashBack As New SqlClient.SqlCommand
            cmVendaPagtoCashBack.Connection = cn
            ' All payment forms with their cashback percentage, loaded into memory and searched
            ' per payment instead of querying once per payment.
            cmVendaPagtoCashBack.CommandText = "select codigo,cashback from venda_pagto"

            Dim cmTextoMsgCB As New SqlClient.SqlCommand
            cmTextoMsgCB.Connection = cn
            ' Message template text for the store's message type, later filled in by
            ' gerar_mensagem_sms_cashback.
            cmTextoMsgCB.CommandText = "select texto from cb_tipomensagem where codigo=@pcodigo"
            cmTextoMsgCB.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmInsCB As New SqlClient.SqlCommand
            cmInsCB.Connection = cn
            ' Cashback issue row. Afterwards the newest cb_cabec of the client is read back to get
            ' its code, and the sale is flagged usadocashback.
            cmInsCB.CommandText = "insert into cb_cabec (cod_cliente,codigocb,dtemissao,hremissao,dtvalidade,celemissao,celatual,vlemissao,cod_tipo,cod_tipomsg,cod_status,ultimoenvio,cod_lojacb,vlemissaoinicial,percentualmincabec) values (@pcod_cliente,@pcodigocb,@pdtemissao,@phremissao,@pdtvalidade,@pcelemissao,@pcelatual,@pvlemissao,@pcod_tipo,@pcod_tipomsg,@pcod_status,@pultimoenvio,@pcod_lojacb,@pvlemissaoinicial,@ppercentualmincabec)"
            cmInsCB.Parameters.Add("pcod_cliente", SqlDbType.Int)
            cmInsCB.Parameters.Add("pcodigocb", SqlDbType.VarChar)
            cmInsCB.Parameters.Add("pdtemissao", SqlDbType.Date)
            cmInsCB.Parameters.Add("phremissao", SqlDbType.Time)
            cmInsCB.Parameters.Add("pdtvalidade", SqlDbType.Date)
            cmInsCB.Parameters.Add("pcelemissao", SqlDbType.VarChar)
            cmInsCB.Parameters.Add("pcelatual", SqlDbType.VarChar)
            cmInsCB.Parameters.Add("pvlemissao", SqlDbType.Decimal)
            cmInsCB.Parameters.Add("pcod_tipo", SqlDbType.Int)
            cmInsCB.Parameters.Add("pcod_tipomsg", SqlDbType.Int)
            cmInsCB.Parameters.Add("pcod_status", SqlDbType.Int)
            cmInsCB.Parameters.Add("pultimoenvio", SqlDbType.Date)
            cmInsCB.Parameters.Add("pcod_lojacb", SqlDbType.Int)
            cmInsCB.Parameters.Add("pvlemissaoinicial", SqlDbType.Decimal)
            cmInsCB.Parameters.Add("ppercentualmincabec", SqlDbType.Decimal)

            Dim cmSelTopCB As New SqlClient.SqlCommand
            cmSelTopCB.Connection = cn
            cmSelTopCB.CommandText = "select top 1 codigo from cb_cabec where cod_cliente=@pcod_cliente order by codigo desc"
            cmSelTopCB.Parameters.Add("pcod_cliente", SqlDbType.Int)

            Dim cmUpdateVendaCB As New SqlClient.SqlCommand
            cmUpdateVendaCB.Connection = cn
            cmUpdateVendaCB.CommandText = "update venda_cabec set usadocashback=1 where codigo=@pcodigo"
            cmUpdateVendaCB.Parameters.Add("pcodigo", SqlDbType.Int)

            Dim cmChaveWA As New SqlClient.SqlCommand
            cmChaveWA.Connection = cn
            ' Messaging keys for channel 2, reached through the store's cod_wa. No row means
            ' cashback cannot be sent on that channel, and it is then not issued at all.
            cmChaveWA.CommandText = "select cb_wa.apikey,cb_wa.fonekey from cb_wa inner join loja on loja.cod_wa=cb_wa.codigo where loja.codigo=@pcodigo"
            cmChaveWA.Parameters.Add("pcodigo", SqlDbType.Int)
            cmChaveWA.Parameters("pcodigo").Value = wn_codigoloja

            ' Declared before both Try blocks so the second one and its Catch can use it; it is
            ' assigned only when the connection opens.
            Dim tX1 As SqlClient.SqlTransaction

            ' wn_codigovenda holds the new venda_cabec code on the sale path and the new
            ' caixa_operacoes code on the cash path; every later insert takes its parent key from
            ' it.
            Dim wn_codigovenda As Integer
            Dim wn_codvendaexiste As Integer
            Dim wd_dtaux As Date
            Dim wn_cs As Integer
            ' 1 means the document is searched in clientes.cpf, 2 means clientes.cnpj; the value
            ' is set from the document length below.
            Dim wn_erroclienteloja As Integer = 1
            Dim wc_cpfcnpj As String = ""

            ' Sum of qtde over the sale's items, later written to sacola_cabec.qtdretorno.
            Dim wn_PontosDestaVenda As Integer = 0

            Dim wn_codigoindefinido As Integer = 0
            Dim wn_gruporet As Integer = 0
            Dim wn_subgrupo As Integer = 0
            Dim wn_codccusto As Integer = 0
            Dim wn_codnota As Integer = 0
            Dim wn_codccustoloja As Integer = 0
            Dim wn_codformapagto As Integer = 0
            Dim wn_codlocal As Integer = 0

            ' wlAcumulaCB is switched by a chain of checks below. Each later check runs only while
            ' it is still True, so the first failed rule stops cashback for the sale.
            Dim wlAcumulaCB As Boolean = False
            Dim adCliente As SqlClient.SqlDataAdapter
            Dim wn_codtipomsg As Integer = 0
            Dim wn_erroCPFCB As Integer = 0

            ' dtaux1 to dtaux4 are filled by data adapters during the cashback checks. dtaux1 and
            ' dtaux2 are filled before wlAcumulaCB can become True, so the later blocks guarded by
            ' it can read their first rows.
            Dim dtaux1 As New DataTable("auxcliente")
            Dim dtaux2 As New DataTable("auxParametrosCashback")
            Dim dtaux3 As New DataTable("AuxVendaPagto")
            Dim dtaux4 As New DataTable("AuxChavesWhatsapp")

            ' wn_recebefuturo accumulates the cashback amount over all payments of the sale.
            Dim wn_recebefuturo As Single = 0
            Dim wc_msgnovamarca As String
            Dim wn_codigocashback As Integer = 0
            Dim wn_percentualmincaba As Single = 0

            ' Client resolution happens before the transaction. With no codcliente, the trimmed
            ' cpfcnpj decides the lookup: exactly 14 characters keeps wn_erroclienteloja at 1 (CPF
            ' search), any other length sets 2 (CNPJ search). With a codcliente, that code is used
            ' and no lookup runs.
            With dsRegistro3.Tables("venda_cabec").Rows(0)
                If IsDBNull(.Item("codcliente")) Then
                    wn_cs = 0
                    wc_cpfcnpj = .Item("cpfcnpj")
                    wc_cpfcnpj = Trim(wc_cpfcnpj)
                    If Not Len(wc_cpfcnpj) = 14 Then
                        wn_erroclienteloja = 2
                    End If
                Else
                    wn_cs = .Item("codcliente")
                End If
            End With

            Try
                ' ADO.NET refuses to execute a command on a connection that has a pending local
                ' transaction unless the command's Transaction is that transaction, so every
                ' command on cn is bound here before any of them runs.
                abrir_cnSQL(cn)
                tX1 = cn.BeginTransaction
                cmComissao.Transaction = tX1
                cmCustoProduto.Transaction = tX1
                cmInsert.Transaction = tX1
                cmDataVenda.Transaction = tX1
                cmVendaCabecExiste.Transaction = tX1
                cmVendaItem.Transaction = tX1
                cmVendaFinanceiro.Transaction = tX1
                cmVerificaEstoque.Transaction = tX1
                cmInserirEstoque.Transaction = tX1
                cmAtualizaEstoque.Transaction = tX1
                cmEstoqueCC.Transaction = tX1
                cmOperacoesCaixa.Transaction = tX1
                cmOperacoesCaixaExiste.Transaction = tX1
                cmData.Transaction = tX1
                cmDataSobe.Transaction = tX1
                cmClientes.Transaction = tX1
                cmClientesCpf.Transaction = tX1
                cmClientesCnpj.Transaction = tX1
                cmParametros.Transaction = tX1
                cmSomaPontos.Transaction = tX1
                cmAtualizaPontos.Transaction = tX1
                cmVendaPagtoParcela.Transaction = tX1
                cmVendaPagtoParcelaLoja.Transaction = tX1
                cmVendaParcelas.Transaction = tX1
                cmContaPadrao.Transaction = tX1
                cmContaCorrenteConcilia.Transaction = tX1
                cmInsertSat.Transaction = tX1
                cmVendaCabecSat.Transaction = tX1
                cmInsertXML.Transaction = tX1
                cmPedidoItensDEL.Transaction = tX1
                cmPedidoDEL.Transaction = tX1
                cmAtualizaMedia.Transaction = tX1
                cmSacolaAlt.Transaction = tX1
                cmINSCPNota.Transaction = tX1
                cmINSTitulo.Transaction = tX1
                cmSelIndefinido.Transaction = tX1
                cmContaPadraoCP.Transaction = tX1
                cmMovimentoSubgrupo.Transaction = tX1
                cmSelCC.Transaction = tX1
                cmSelCCLoja.Transaction = tX1
                cmVendaMovimentoCPFP.Transaction = tX1
                cmVendaMovimentoLocal.Transaction = tX1
                cmMPAtualizaPed.Transaction = tX1
                cmTipoMsg.Transaction = tX1
                cmClientesCB.Transaction = tX1
                cmCBParametros.Transaction = tX1
                cmFuncaoCPF.Transaction = tX1
                cmVendaPagtoCashBack.Transaction = tX1
                cmTextoMsgCB.Transaction = tX1
                cmInsCB.Transaction = tX1
                cmSelTopCB.Transaction = tX1
                cmUpdateVendaCB.Transaction = tX1
                cmChaveWA.Transaction = tX1
            Catch ex As Exception
                ' If opening or starting the transaction fails, the call returns the default row
                ' with sucesso False and an empty mensagem. Nothing is written to log_velmerex on
                ' this path.
                fechar_cn(cn)
                Return dtRetornoRegistro2
            End Try

            Try
                wc_comando = "cmData"
                ' Server time replaces the local value and is passed through data_sem_hora before
                ' it is written to loja.dtvenda just before the commit.
                wdt_hoje = cmData.ExecuteScalar()
                wdt_hoje = data_sem_hora(wdt_hoje)

                wc_comando = "cmParametros"
                ' No parametros row leaves points off and wlsmsapi False. Each reader is closed
                ' before the next command because, without multiple active result sets, a
                ' connection allows one open reader at a time.
                drP = cmParametros.ExecuteReader()
                If drP.Read Then
                    wlPontos = drP.GetBoolean(0)
                    dtRetornoRegistro2.Rows(0)("wlsmsapi") = drP.GetBoolean(1)
                End If
                drP.Close()

                'tabela venda_cabec
                With dsRegistro3.Tables("venda_cabec").Rows(0)

                    ' Captured first so the log line can name the order even when a later step
                    ' fails.
                    wc_pedido = .Item("pedido").ToString

                    ' ParseExact with dd/MM/yyyy throws on any other text, and that exception
                    ' rolls back the call like any other failure. wd_dtaux becomes the business
                    ' date of every row written.
                    wd_dtaux = Date.ParseExact(.Item("dtvendastring"), "dd/MM/yyyy", Nothing)

                    ' cod_movimento 0 selects the sale path; any other value selects the cash
                    ' operation path in the Else branch.
                    If .Item("cod_movimento") = 0 Then

                        cmVendaCabecExiste.Parameters("ppedido").Value = .Item("pedido")
                        cmVendaCabecExiste.Parameters("pdtvenda").Value = wd_dtaux

                        wn_codvendaexiste = 0

                        wc_comando = "cmVendaCabecExiste"
                        dr = cmVendaCabecExiste.ExecuteReader
                        If dr.Read Then
                            wn_codvendaexiste = dr.GetInt32(0)
                        End If
                        dr.Close()

                        ' Already stored: only chave is set. The insert branch is skipped, but the
                        ' store date update and the commit still run, so the caller receives
                        ' sucesso True with the existing code.
                        If wn_codvendaexiste <> 0 Then
                            dtRetornoRegistro2.Rows(0)("chave") = wn_codvendaexiste
                        Else

                            cmComissao.Parameters("pcodigo").Value = .Item("cod_vendedor")
                            wc_comando = "cmComissao"
                            ' If the seller has no row, ExecuteScalar returns Nothing, which
                            ' converts to 0 for the Single commission.
                            wn_comissao = cmComissao.ExecuteScalar

                            ' Header values come straight from the DataSet row except the store,
                            ' the parsed date wd_dtaux and the commission read from the database.
                            cmInsert.Parameters("pcod_tipo").Value = .Item("cod_tipo")
                            cmInsert.Parameters("pcod_loja").Value = wn_codigoloja
                            cmInsert.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                            cmInsert.Parameters("pcod_usuariodesconto").Value = .Item("cod_usuariodesconto")
                            cmInsert.Parameters("pcod_usuariotroca").Value = .Item("cod_usuariotroca")
                            cmInsert.Parameters("pcod_vendedor").Value = .Item("cod_vendedor")
                            cmInsert.Parameters("pcod_caixa").Value = .Item("cod_caixa")
                            cmInsert.Parameters("ppedido").Value = .Item("pedido")
                            cmInsert.Parameters("pestacao").Value = .Item("estacao")
                            cmInsert.Parameters("pdtvenda").Value = wd_dtaux
                            cmInsert.Parameters("phrvenda").Value = .Item("hrvenda")
                            cmInsert.Parameters("pvldesconto").Value = .Item("vldesconto")
                            cmInsert.Parameters("pvlliquido").Value = .Item("vlliquido")
                            cmInsert.Parameters("ptiposn").Value = .Item("tiposn")
                            cmInsert.Parameters("pcomissao").Value = wn_comissao
                            cmInsert.Parameters("pbccomissao").Value = .Item("bccomissao")
                            cmInsert.Parameters("pcpfcnpj").Value = .Item("cpfcnpj")
                            cmInsert.Parameters("pvalemercadoria").Value = .Item("valemercadoria")
                            cmInsert.Parameters("pcod_funcionario").Value = .Item("cod_funcionario")
                            cmInsert.Parameters("ppagocashback").Value = .Item("pagocashback")
                            cmInsert.Parameters("pcod_respositorisattroca").Value = .Item("cod_respositorisattroca")

                            cmInsert.Parameters("pusouatacado").Value = .Item("usouatacado")

                            wc_comando = "cmVendaCabecCodigo"
                            ' The insert returns the venda_cabec code it generated, read in the
                            ' same batch on tX1. Every child row below hangs off this code.
                            wn_codigovenda = cmInsert.ExecuteScalar()

                            cmDataVenda.Parameters("pcodigo").Value = wn_codigovenda
                            wc_comando = "cmDataVenda"
                            ' Runs on the code just returned, so only the new header is touched.
                            cmDataVenda.ExecuteNonQuery()

                            ' A nonzero cod_pedidomp also suppresses every stock movement of this
                            ' sale in the item loop.
                            If .Item("cod_pedidomp") <> 0 Then
                                cmMPAtualizaPed.Parameters("pcod_venda").Value = wn_codigovenda
                                cmMPAtualizaPed.Parameters("pcodigo").Value = .Item("cod_pedidomp")
                                cmMPAtualizaPed.ExecuteNonQuery()
                            End If

                            ' chave is set as soon as the header exists, but the Catch resets it
                            ' to 0, so a later failure never returns this code.
                            dtRetornoRegistro2.Rows(0)("chave") = wn_codigovenda

                            'se pedido for efetivado, deletar do pedido
                            cmPedidoItensDEL.Parameters("pcod_loja").Value = wn_codigoloja
                            cmPedidoItensDEL.Parameters("pcodigopedloja").Value = .Item("pedido")
                            ' The order is found with wd_datapedido passed by the caller, not with
                            ' the sale date wd_dtaux.
                            cmPedidoItensDEL.Parameters("pdata").Value = wd_datapedido
                            cmPedidoItensDEL.ExecuteNonQuery()

                            cmPedidoDEL.Parameters("pcod_loja").Value = wn_codigoloja
                            cmPedidoDEL.Parameters("pcodigopedloja").Value = .Item("pedido")
                            cmPedidoDEL.Parameters("pdata").Value = wd_datapedido
                            cmPedidoDEL.ExecuteNonQuery()

                            ' A client found by document replaces the 0. A blank document leaves
                            ' wn_cs at 0 and the sale without codcliente. Example: a 14-character
                            ' document is searched in clientes.cpf; an 18-character one in
                            ' clientes.cnpj.
                            If wn_cs = 0 Then
                                If Not wc_cpfcnpj = "" Then
                                    If wn_erroclienteloja = 1 Then
                                        cmClientesCpf.Parameters("pcpf").Value = wc_cpfcnpj
                                        wn_cs = cmClientesCpf.ExecuteScalar()
                                    Else
                                        cmClientesCnpj.Parameters("pcnpj").Value = wc_cpfcnpj
                                        wn_cs = cmClientesCnpj.ExecuteScalar()
                                    End If
                                End If
                            End If

                            If Not wn_cs = 0 Then
                                cmClientes.Parameters("pcodcliente").Value = wn_cs
                                cmClientes.Parameters("pcodigo").Value = wn_codigovenda
                                ' A failure to link the client is swallowed so the sale continues
                                ' without codcliente.
                                Try
                                    cmClientes.ExecuteNonQuery()
                                Catch ex As Exception
                                End Try
                            End If

                            ' The fiscal record is read back by sale code, newest first, to get
                            ' its code; that code keys the XML row, so the XML insert has to
                            ' follow the repositoriosat insert.
                            If .Item("sat_chaveacesso") <> "" Then
                                cmInsertSat.Parameters("pcod_loja").Value = wn_codigoloja
                                cmInsertSat.Parameters("pcod_venda").Value = wn_codigovenda
                                cmInsertSat.Parameters("pdtemissao").Value = wd_dtaux
                                cmInsertSat.Parameters("pvalortotal").Value = .Item("vlliquido")
                                cmInsertSat.Parameters("ptipo").Value = "A"
                                cmInsertSat.Parameters("psat_chaveacesso").Value = .Item("sat_chaveacesso")
                                cmInsertSat.Parameters("psat_chaveacessocancela").Value = ""
                                ' valortotal repeats the header vlliquido, while valorcupomsat
                                ' comes from the coupon XML through retorna_valor_cupom_sat.
                                cmInsertSat.Parameters("pvalorcupomsat").Value = retorna_valor_cupom_sat(.Item("xmlsat"))
                                cmInsertSat.Parameters("pcnpjemissor").Value = .Item("cnpjemissor")
                                'nfce:
                                cmInsertSat.Parameters("pnfcenumero").Value = .Item("nfcenumero")
                                cmInsertSat.Parameters("pnfceserie").Value = .Item("nfceserie")

                                cmInsertSat.ExecuteNonQuery()

                                cmVendaCabecSat.Parameters("pcod_venda").Value = wn_codigovenda
                                Dim wn_cschaveacessocab As Integer = 0
                                wn_cschaveacessocab = cmVendaCabecSat.ExecuteScalar()

                                cmInsertXML.Parameters("pcod_cabec").Value = wn_cschaveacessocab
                                cmInsertXML.Parameters("pxmlsat").Value = .Item("xmlsat")
                                cmInsertXML.ExecuteNonQuery()

                            End If

                            'tabela venda_item
                            For ii = 0 To dsRegistro3.Tables("venda_item").Rows.Count - 1
                                ' A venda_item row belongs to this sale when its cod_venda equals
                                ' the DataSet header codigo; every other row of the table is
                                ' skipped.
                                If .Item("codigo") = dsRegistro3.Tables("venda_item").Rows(ii)("cod_venda") Then
                                    With dsRegistro3.Tables("venda_item").Rows(ii)

                                        cmCustoProduto.Parameters("pcodigo").Value = .Item("cod_produto")
                                        wc_comando = "cmCustoProduto"
                                        Dim wn_custo As Single
                                        ' Cost per unit. A product with no row returns Nothing,
                                        ' which converts to 0.
                                        wn_custo = cmCustoProduto.ExecuteScalar

                                        cmVendaItem.Parameters("pcod_venda").Value = wn_codigovenda
                                        cmVendaItem.Parameters("pcod_produto").Value = .Item("cod_produto")
                                        ' operacao "S" maps to 1 and any other value to 2.
                                        cmVendaItem.Parameters("pcod_operacao").Value = IIf(.Item("operacao") = "S", 1, 2)
                                        cmVendaItem.Parameters("pqtde").Value = .Item("qtde")
                                        cmVendaItem.Parameters("pprecopadrao").Value = .Item("precopadrao")
                                        cmVendaItem.Parameters("pdesconto_v").Value = .Item("desconto_v")
                                        cmVendaItem.Parameters("pprecoliquido").Value = .Item("precoliquido")
                                        cmVendaItem.Parameters("pprecocusto").Value = wn_custo

                                        cmVendaItem.Parameters("pusouatacado").Value = .Item("usouatacado")

                                        wc_comando = "cmVendaItem"
                                        cmVendaItem.ExecuteNonQuery()

                                        wn_PontosDestaVenda += .Item("qtde")

                                        ' Stock moves only for sales not tied to an mp_pedido,
                                        ' that is, with cod_pedidomp 0.
                                        If dsRegistro3.Tables("venda_cabec").Rows(0)("cod_pedidomp") = 0 Then
                                            Dim wn_codestoque As Integer

                                            'este comando retorna o codigo do estoque da loja certa para saber se segue o padrao ou nao
                                            wn_codestoque = 0

                                            cmVerificaEstoque.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                                            cmVerificaEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                                            wc_comando = "cmVerificaEstoque"
                                            ' wn_codestoque is reset to 0 before the lookup, so a
                                            ' product with no estoque row for the stock store
                                            ' falls into the insert branch.
                                            drEstoque = cmVerificaEstoque.ExecuteReader
                                            If drEstoque.Read Then
                                                wn_codestoque = drEstoque.GetInt32(0)
                                            End If
                                            drEstoque.Close()

                                            ' No estoque row yet: one is created already negative.
                                            ' Example: qtde 3 with no row gives a new row of -3;
                                            ' with an existing row of 10 the update leaves 7.
                                            If wn_codestoque = 0 Then
                                                cmInserirEstoque.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                                                cmInserirEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                                                cmInserirEstoque.Parameters("pqtde").Value = .Item("qtde") * -1
                                                cmInserirEstoque.Parameters("pcod_modelo").Value = .Item("cod_modelo")

                                                wc_comando = "cmInserirEstoque"
                                                cmInserirEstoque.ExecuteNonQuery()
                                            Else
                                                cmAtualizaEstoque.Parameters("pqtde").Value = .Item("qtde")
                                                cmAtualizaEstoque.Parameters("pcodigo").Value = wn_codestoque

                                                wc_comando = "cmAtualizaEstoque"
                                                cmAtualizaEstoque.ExecuteNonQuery()
                                            End If

                                            ' The ledger row records the same movement with a
                                            ' negative quantity, dated with the sale date rather
                                            ' than the server date.
                                            cmEstoqueCC.Parameters("pdtmovimento").Value = wd_dtaux
                                            cmEstoqueCC.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                                            cmEstoqueCC.Parameters("pcod_produto").Value = .Item("cod_produto")
                                            cmEstoqueCC.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                                            cmEstoqueCC.Parameters("pcod_tipo").Value = 1
                                            cmEstoqueCC.Parameters("pqtde").Value = .Item("qtde") * -1
                                            cmEstoqueCC.Parameters("pcod_relacao").Value = wn_codigovenda
                                            cmEstoqueCC.ExecuteNonQuery()
                                        End If

                                    End With
                                End If
                            Next

                            'tabela venda_financeiro
                            For ii = 0 To dsRegistro3.Tables("venda_financeiro").Rows.Count - 1
                                ' Payments are matched to the header by the same DataSet codigo
                                ' rule as the items.
                                If .Item("codigo") = dsRegistro3.Tables("venda_financeiro").Rows(ii)("cod_venda") Then
                                    With dsRegistro3.Tables("venda_financeiro").Rows(ii)

                                        cmVendaFinanceiro.Parameters("pcod_origem").Value = wn_codigovenda
                                        cmVendaFinanceiro.Parameters("pcod_pagto").Value = .Item("cod_vendapagto")
                                        cmVendaFinanceiro.Parameters("pvalor").Value = .Item("valor")
                                        cmVendaFinanceiro.Parameters("pparcelas").Value = .Item("parcelas")
                                        cmVendaFinanceiro.Parameters("pcod_tipo").Value = dsRegistro3.Tables("venda_cabec").Rows(0)("cod_tipo")
                                        cmVendaFinanceiro.Parameters("pcod_movimento").Value = DBNull.Value
                                        cmVendaFinanceiro.Parameters("pdata").Value = wd_dtaux
                                        cmVendaFinanceiro.Parameters("pcod_loja").Value = wn_codigoloja
                                        cmVendaFinanceiro.Parameters("pNSU").Value = .Item("NSU")
                                        cmVendaFinanceiro.Parameters("pTEF").Value = .Item("TEF")

                                        cmVendaFinanceiro.Parameters("pcodbandeira").Value = .Item("codbandeira")

                                        ' cod_tipo up to 3 stores the parent code in
                                        ' cod_chavevenda; any higher type stores it in
                                        ' cod_chaveoperacao. The other column is NULL.
                                        If dsRegistro3.Tables("venda_cabec").Rows(0)("cod_tipo") <= 3 Then
                                            cmVendaFinanceiro.Parameters("pcod_chavevenda").Value = wn_codigovenda
                                            cmVendaFinanceiro.Parameters("pcod_chaveoperacao").Value = DBNull.Value
                                        Else
                                            cmVendaFinanceiro.Parameters("pcod_chavevenda").Value = DBNull.Value
                                            cmVendaFinanceiro.Parameters("pcod_chaveoperacao").Value = wn_codigovenda
                                        End If

                                        wc_comando = "cmVendaFinanceiro"
                                        cmVendaFinanceiro.ExecuteNonQuery()

                                        'sacar parcelamento para inserir em caixa e vencimento das parcelas
                                        Dim wlCadPagto As Boolean = False
                                        Dim wn_periodicidade As Integer
                                        Dim wlControleAtivo As Boolean = False
                                        Dim wn_taxa As Single = 0
                                        Dim wn_tabeladiferenciada As Integer = 0
                                        Dim wlAntecipar As Boolean = False

                                        ' Settings lookup: store table first, general table only
                                        ' when the store has no row. If neither has a row for this
                                        ' form and count, wlControleAtivo stays False and no
                                        ' instalments are written for the payment.
                                        cmVendaPagtoParcelaLoja.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                                        cmVendaPagtoParcelaLoja.Parameters("pqtdparcelas").Value = .Item("parcelas")

                                        drParcelaLoja = cmVendaPagtoParcelaLoja.ExecuteReader
                                        If drParcelaLoja.Read Then
                                            wlCadPagto = True
                                            wn_periodicidade = drParcelaLoja.GetInt32(0)
                                            wlControleAtivo = drParcelaLoja.GetBoolean(1)
                                            wn_taxa = CSng(drParcelaLoja.GetDecimal(2))
                                            wn_tabeladiferenciada = drParcelaLoja.GetInt32(3)
                                            wlAntecipar = drParcelaLoja.GetBoolean(4)
                                        End If
                                        drParcelaLoja.Close()

                                        If wlCadPagto = False Then
                                            cmVendaPagtoParcela.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                                            cmVendaPagtoParcela.Parameters("pqtdparcelas").Value = .Item("parcelas")

                                            drParcela = cmVendaPagtoParcela.ExecuteReader
                                            If drParcela.Read Then
                                                wn_periodicidade = drParcela.GetInt32(0)
                                                wlControleAtivo = drParcela.GetBoolean(1)
                                                wn_taxa = CSng(drParcela.GetDecimal(2))
                                                wn_tabeladiferenciada = drParcela.GetInt32(3)
                                                wlAntecipar = drParcela.GetBoolean(4)
                                            End If
                                            drParcela.Close()
                                        End If

                                        ' Instalments and the receipt average exist only for forms
                                        ' with active control.
                                        If wlControleAtivo Then

                                            Dim wdt_base As Date
                                            wdt_base = wd_dtaux

                                            Dim wn_diaem As Integer
                                            Dim wdt_AV1 As Date
                                            Dim wc_aux1 As String
                                            wn_diaem = wd_dtaux.Day

                                            wdt_AV1 = wd_dtaux.AddMonths(1)
                                            wc_aux1 = ""

                                            ' Base due date. tabeladiferenciada 0 adds
                                            ' periodicidade days to the sale date. 1 picks a fixed
                                            ' day in the next month from the sale day: 1-7 to the
                                            ' 7th, 8-15 to the 15th, 16-22 to the 22nd, 23-31 to
                                            ' the 30th. Example: a sale on day 10 gets day 15 of
                                            ' the next month. Any other value keeps the sale date.
                                            If wn_tabeladiferenciada = 0 Then
                                                wdt_base = wdt_base.AddDays(wn_periodicidade)
                                            ElseIf wn_tabeladiferenciada = 1 Then
                                                Select Case wn_diaem
                                                    Case 1 To 7
                                                        wc_aux1 = "07/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                        wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                    Case 8 To 15
                                                        wc_aux1 = "15/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                        wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                    Case 16 To 22
                                                        wc_aux1 = "22/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                        wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                    Case 23 To 31
                                                        wc_aux1 = "30/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                        ' IsDate checks the composed text before parsing, so
                                                        ' a next month without a 30th falls back to the 29th
                                                        ' and then to the 28th instead of throwing.
                                                        If IsDate(wc_aux1) Then
                                                            wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                        Else
                                                            wc_aux1 = "29/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                            If IsDate(wc_aux1) Then
                                                                wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                            Else
                                                                wc_aux1 = "28/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                                wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                            End If
                                                        End If
                                                End Select
                                            End If

                                            cmContaPadrao.Parameters("pcod_tipo").Value = dsRegistro3.Tables("venda_cabec").Rows(0)("cod_tipo")
                                            cmContaPadrao.Parameters("cod_origem").Value = wn_codigovenda
                                            Dim wn_codfinanceiro As Integer
                                            ' Must run right after cmVendaFinanceiro in the same
                                            ' iteration. With several payments, each iteration's
                                            ' own row is the newest one at that moment, so each
                                            ' payment's instalments point to its own row.
                                            wn_codfinanceiro = cmContaPadrao.ExecuteScalar()

                                            Dim wn_codcontacorrenteDestino As Integer
                                            wn_codcontacorrenteDestino = 0

                                            cmContaCorrenteConcilia.Parameters("pcod_loja").Value = wn_codigoloja
                                            cmContaCorrenteConcilia.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                                            dr2 = cmContaCorrenteConcilia.ExecuteReader
                                            If dr2.Read Then
                                                wn_codcontacorrenteDestino = dr2.GetInt32(0)
                                            End If
                                            dr2.Close()

                                            Dim wn_ip As Integer
                                            Dim wn_prazovalor As Integer
                                            Dim wn_nparc As Integer
                                            Dim wn_valorparcela As Single

                                            Dim wdt_resgate2 As Date
                                            Dim wn_acumpontos As Integer
                                            Dim wn_acumpontosvenda As Integer

                                            wn_acumpontosvenda = 0
                                            wn_acumpontos = 0
                                            wn_ip = 0

                                            ' Instalment count is the payment's parcelas, or 1
                                            ' when the form is paid in advance. With parcelas 0
                                            ' the loop does not run, nothing is written and the
                                            ' average update below is skipped.
                                            wn_prazovalor = .Item("parcelas")
                                            If wlAntecipar Then
                                                wn_prazovalor = 1
                                            End If

                                            For wn_nparc = 1 To wn_prazovalor

                                                ' Net per instalment: the value less the fee
                                                ' percentage, divided by the count, rounded to 2
                                                ' places. Example: valor 300, taxa 3, 3 instalments
                                                ' give 291 / 3 = 97.00 net and 100.00 gross each.
                                                wn_valorparcela = .Item("valor") * (1 - wn_taxa / 100)
                                                wn_valorparcela = wn_valorparcela / wn_prazovalor
                                                wn_valorparcela = Math.Round(wn_valorparcela, 2)

                                                ' Due dates step by periodicidade days from the base
                                                ' date; an advanced payment uses the base date
                                                ' alone.
                                                If wlAntecipar = False Then
                                                    wdt_resgate2 = wdt_base.AddDays((wn_nparc - 1) * wn_periodicidade)
                                                Else
                                                    wdt_resgate2 = wdt_base
                                                End If

                                                ' A due date on a weekend moves to the following
                                                ' Monday: Saturday plus 2 days, Sunday plus 1.
                                                If wdt_resgate2.DayOfWeek = DayOfWeek.Saturday Then
                                                    wdt_resgate2 = wdt_resgate2.AddDays(2)
                                                ElseIf wdt_resgate2.DayOfWeek = DayOfWeek.Sunday Then
                                                    wdt_resgate2 = wdt_resgate2.AddDays(1)
                                                End If

                                                cmVendaParcelas.Parameters("pcod_tipooperacao").Value = 1
                                                cmVendaParcelas.Parameters("pcod_venda").Value = wn_codigovenda
                                                cmVendaParcelas.Parameters("pcod_operacao").Value = DBNull.Value
                                                cmVendaParcelas.Parameters("pcod_financeiro").Value = wn_codfinanceiro

                                                If wn_codcontacorrenteDestino <> 0 Then
                                                    cmVendaParcelas.Parameters("pcod_conta").Value = wn_codcontacorrenteDestino
                                                Else
                                                    cmVendaParcelas.Parameters("pcod_conta").Value = DBNull.Value
                                                End If

                                                cmVendaParcelas.Parameters("pnparcela").Value = wn_nparc
                                                cmVendaParcelas.Parameters("pqtdparcelas").Value = wn_prazovalor
                                                cmVendaParcelas.Parameters("pvencimento").Value = wdt_resgate2
                                                ' Gross is rounded per instalment on its own, so the
                                                ' instalments may not sum to valor. Example: 100
                                                ' over 3 gives 33.33 each, 99.99 in total.
                                                cmVendaParcelas.Parameters("pvalorbruto").Value = Math.Round(.Item("valor") / wn_prazovalor, 2)
                                                cmVendaParcelas.Parameters("ptaxa").Value = wn_taxa
                                                cmVendaParcelas.Parameters("pvalorliquido").Value = wn_valorparcela
                                                cmVendaParcelas.Parameters("pNSU").Value = .Item("NSU")

                                                cmVendaParcelas.ExecuteNonQuery()

                                                wn_acumpontos += 1
                                                ' Counts instalments and sums their days from the
                                                ' sale date for the average.
                                                wn_ip = DateDiff(DateInterval.Day, wd_dtaux, wdt_resgate2)
                                                wn_acumpontosvenda += wn_ip

                                            Next

                                            ' Average days to receipt. Example: periodicidade 30
                                            ' with tabeladiferenciada 0 and no weekend shifts
                                            ' gives 30, 60 and 90 days, averaging 60.
                                            If wn_acumpontos <> 0 Then
                                                cmAtualizaMedia.Parameters("pmediarecebimento").Value = Math.Round(wn_acumpontosvenda / wn_acumpontos, 2)
                                                cmAtualizaMedia.Parameters("pcodigo").Value = wn_codfinanceiro
                                                cmAtualizaMedia.ExecuteNonQuery()
                                            End If
                                        End If

                                    End With
                                End If
                            Next

                            ' Points are computed in SQL from the venda_item rows just inserted
                            ' under the same transaction, so this step has to follow the item
                            ' loop.
                            If wlPontos = True Then
                                cmSomaPontos.Parameters("pcod_venda").Value = wn_codigovenda
                                wc_comando = "cmSomaPontos"
                                somapontos = cmSomaPontos.ExecuteScalar()

                                ' Zero points leaves venda_cabec.pontos untouched.
                                If Not somapontos = 0 Then
                                    cmAtualizaPontos.Parameters("ppontos").Value = somapontos
                                    cmAtualizaPontos.Parameters("pcodigo").Value = wn_codigovenda

                                    wc_comando = "cmAtualizaPontos"
                                    cmAtualizaPontos.ExecuteNonQuery()
                                End If
                            End If

                            ' A nonzero bag code closes that bag with the sale's order number,
                            ' code, net value and item quantity.
                            If Not wn_codigosacola = 0 Then
                                cmSacolaAlt.Parameters("ppedidoefetivou").Value = dsRegistro3.Tables("venda_cabec").Rows(0)("pedido")
                                cmSacolaAlt.Parameters("pcod_venda").Value = wn_codigovenda
                                cmSacolaAlt.Parameters("pvalorretorno").Value = dsRegistro3.Tables("venda_cabec").Rows(0)("vlliquido")
                                cmSacolaAlt.Parameters("pqtdretorno").Value = wn_PontosDestaVenda
                                cmSacolaAlt.Parameters("pcodigo").Value = wn_codigosacola
                                cmSacolaAlt.ExecuteNonQuery()
                            End If

                            '===================================================================================================================================================================
                            'cashback
                            '===================================================================================================================================================================

                            wlAcumulaCB = False

                            ' Cashback eligibility, checked in order: store message type nonzero,
                            ' known client, client row present, mobile number not blank and SMS
                            ' not blocked, then the discount and staff rules from cb_parametros.
                            wn_codtipomsg = cmTipoMsg.ExecuteScalar()

                            If wn_codtipomsg <> 0 Then
                                If wn_cs <> 0 Then
                                    cmClientesCB.Parameters("pcodigo").Value = wn_cs
                                    adCliente = New SqlClient.SqlDataAdapter(cmClientesCB)
                                    adCliente.Fill(dtaux1)
                                    If dtaux1.Rows.Count <> 0 Then
                                        With dtaux1.Rows(0)
                                            If .Item("fonecelular") <> "" And .Item("bloqueiosms") = 0 Then

                                                adCliente = New SqlClient.SqlDataAdapter(cmCBParametros)
                                                adCliente.Fill(dtaux2)

                                                ' considerarvendadesconto "N" allows cashback only
                                                ' when the sale has no cod_usuariodesconto; any
                                                ' other value allows it whether or not a discount
                                                ' was given.
                                                If dtaux2.Rows(0)("considerarvendadesconto") = "N" Then
                                                    If IsDBNull(dsRegistro3.Tables("venda_cabec").Rows(0)("cod_usuariodesconto")) Then
                                                        wlAcumulaCB = True
                                                    End If
                                                Else
                                                    wlAcumulaCB = True
                                                End If

                                                If wlAcumulaCB Then
                                                    ' Reset before the staff rule so that rule alone
                                                    ' decides the value: with permitirparafuncionario
                                                    ' False, a client whose CPF matches an active staff
                                                    ' record gets no cashback.
                                                    wlAcumulaCB = False

                                                    If dtaux2.Rows(0)("permitirparafuncionario") = False Then

                                                        cmFuncaoCPF.Parameters("pcpf").Value = .Item("cpf")
                                                        wn_erroCPFCB = cmFuncaoCPF.ExecuteScalar()

                                                        If wn_erroCPFCB = 0 Then
                                                            wlAcumulaCB = True
                                                        End If

                                                    Else
                                                        wlAcumulaCB = True
                                                    End If
                                                End If

                                            End If
                                        End With
                                    End If
                                End If
                            End If

                            If wlAcumulaCB Then
                                'comparar valor da venda com o valor mínimo de venda para acumular
                                If dtaux2.Rows(0)("vlvendamin") <> 0 Then
                                    If dsRegistro3.Tables("venda_cabec").Rows(0)("vlliquido") < dtaux2.Rows(0)("vlvendamin") Then
                                        wlAcumulaCB = False
                                    End If
                                End If
                            End If

                            If wlAcumulaCB Then

                                'validar pagto
                                adCliente = New SqlClient.SqlDataAdapter(cmVendaPagtoCashBack)
                                ' Each payment takes the percentage of the first payment form
                                ' whose codigo matches its cod_vendapagto.
                                adCliente.Fill(dtaux3)

                                wn_recebefuturo = 0

                                'somar o cashback de cada pagamento conforme o percentual da forma de pagamento
                                For ii = 0 To dsRegistro3.Tables("venda_financeiro").Rows.Count - 1
                                    If .Item("codigo") = dsRegistro3.Tables("venda_financeiro").Rows(ii)("cod_venda") Then
                                        With dsRegistro3.Tables("venda_financeiro").Rows(ii)
                                            Dim wn_valcateg As Single
                                            wn_valcateg = 0
                                            For jj = 0 To dtaux3.Rows.Count - 1
                                                If .Item("cod_vendapagto") = dtaux3.Rows(jj)("codigo") Then
                                                    wn_valcateg = dtaux3.Rows(jj)("cashback")
                                                    Exit For
                                                End If
                                            Next
                                            If Not wn_valcateg = 0 Then
                                                ' Example: a payment of 200.00 with a 5 percent form
                                                ' adds 10.00; a form with 0 percent or no match adds
                                                ' nothing.
                                                wn_recebefuturo = wn_recebefuturo + (.Item("valor") * wn_valcateg) / 100
                                            End If
                                        End With
                                    End If
                                Next

                                ' A zero total stops cashback; otherwise the amount is rounded to
                                ' 2 places before the minimum check.
                                If Not wn_recebefuturo = 0 Then
                                    wn_recebefuturo = Math.Round(wn_recebefuturo, 2)
                                Else
                                    wlAcumulaCB = False
                                End If
                            End If

                            If wlAcumulaCB Then
                                'valor minimo para ganhar cashback
                                If dtaux2.Rows(0)("vlcashmin") <> 0 Then
                                    If wn_recebefuturo < dtaux2.Rows(0)("vlcashmin") Then
                                        wlAcumulaCB = False
                                    End If
                                End If
                            End If

                            If wlAcumulaCB Then
                                ' Channel 2 needs the store's messaging keys; without them
                                ' cashback is not issued. Any channel other than 2 skips this
                                ' lookup.
                                If dtaux2.Rows(0)("canalpadrao") = 2 Then
                                    'tambem buscar chave
                                    adCliente = New SqlClient.SqlDataAdapter(cmChaveWA)
                                    adCliente.Fill(dtaux4)
                                    If dtaux4.Rows.Count = 0 Then
                                        wlAcumulaCB = False
                                    End If
                                End If
                            End If

                            If wlAcumulaCB Then
                                Dim wc_codigocashbackTA As String = gerar_randomico_cashback()
                                ' Validity counts validadedias from this machine's Today, not from
                                ' the sale date or the server clock read at the start.
                                Dim wdt_DV As Date = Today.AddDays(dtaux2.Rows(0)("validadedias"))

                                cmTextoMsgCB.Parameters("pcodigo").Value = wn_codtipomsg
                                wc_msgnovamarca = cmTextoMsgCB.ExecuteScalar()

                                ' The template for the store's message type is filled with the
                                ' client name, validity, amount, generated code, minimum
                                ' percentage and channel.
                                wc_msgnovamarca = gerar_mensagem_sms_cashback(wc_msgnovamarca, dtaux1.Rows(0)("nome"),
                                                                    wdt_DV, wn_recebefuturo, wc_codigocashbackTA,
                                                                    1, dtaux2.Rows(0)("percentualmin"), dtaux2.Rows(0)("canalpadrao"))

                                Dim wd_agora As Date = Now
                                ' hremissao is built as hh:mm:ss text from the local clock.
                                Dim wc_wpcodigo As String = strzeron(Hour(wd_agora), 2) & ":" & strzeron(Minute(wd_agora), 2) & ":" & strzeron(Second(wd_agora), 2)

                                wn_percentualmincaba = dtaux2.Rows(0)("percentualmin")

                                'inserir o cashback - cb_Cabec
                                cmInsCB.Parameters("pcod_cliente").Value = wn_cs
                                cmInsCB.Parameters("pcodigocb").Value = wc_codigocashbackTA
                                cmInsCB.Parameters("pdtemissao").Value = Today
                                cmInsCB.Parameters("phremissao").Value = wc_wpcodigo
                                cmInsCB.Parameters("pdtvalidade").Value = wdt_DV
                                cmInsCB.Parameters("pcelemissao").Value = dtaux1.Rows(0)("fonecelular")
                                cmInsCB.Parameters("pcelatual").Value = dtaux1.Rows(0)("fonecelular")
                                ' Emitted and initial amounts both receive the computed cashback;
                                ' type 1 and status 1 are fixed for every issue written here.
                                cmInsCB.Parameters("pvlemissao").Value = wn_recebefuturo
                                cmInsCB.Parameters("pcod_tipo").Value = 1
                                cmInsCB.Parameters("pcod_tipomsg").Value = wn_codtipomsg
                                cmInsCB.Parameters("pcod_status").Value = 1
                                cmInsCB.Parameters("pultimoenvio").Value = Today
                                cmInsCB.Parameters("pcod_lojacb").Value = wn_codigoloja
                                cmInsCB.Parameters("pvlemissaoinicial").Value = wn_recebefuturo
                                cmInsCB.Parameters("ppercentualmincabec").Value = wn_percentualmincaba

                                cmInsCB.ExecuteNonQuery()

                                'pegar o codigo do último cashback para este cliente
                                cmSelTopCB.Parameters("pcod_cliente").Value = wn_cs
                                ' Reads back the newest cb_cabec of this client under the same
                                ' transaction, which is the row just inserted.
                                wn_codigocashback = cmSelTopCB.ExecuteScalar()

                                'marcar a venda como usadocashback
                                cmUpdateVendaCB.Parameters("pcodigo").Value = wn_codigovenda
                                cmUpdateVendaCB.ExecuteNonQuery()

                                ' Channel 1 returns usuario and senha from cb_parametros; any
                                ' other channel returns apikey and fonekey from the store's cb_wa
                                ' row.
                                If dtaux2.Rows(0)("canalpadrao") = 1 Then
                                    dtRetornoRegistro2.Rows(0)("wcu") = dtaux2.Rows(0)("usuario")
                                    dtRetornoRegistro2.Rows(0)("wcs") = dtaux2.Rows(0)("senha")
                                Else
                                    dtRetornoRegistro2.Rows(0)("wcu") = dtaux4.Rows(0)("apikey")
                                    dtRetornoRegistro2.Rows(0)("wcs") = dtaux4.Rows(0)("fonekey")
                                End If

                                ' The caller receives the ready message, the phone, the cashback
                                ' code, the message type, the channel and the local-sending flag.
                                dtRetornoRegistro2.Rows(0)("mensagemcashback") = wc_msgnovamarca
                                dtRetornoRegistro2.Rows(0)("fonecashback") = dtaux1.Rows(0)("fonecelular")
                                dtRetornoRegistro2.Rows(0)("wcodigocashback") = wn_codigocashback
                                dtRetornoRegistro2.Rows(0)("wcodigomensagem") = wn_codtipomsg
                                dtRetornoRegistro2.Rows(0)("canalpadrao") = dtaux2.Rows(0)("canalpadrao")
                                dtRetornoRegistro2.Rows(0)("wlenviolocal") = dtaux2.Rows(0)("enviosmslocal")
                            End If

                        End If

                    Else

                        ' Cash operation path: an identical stored operation is looked up before
                        ' anything is inserted.
                        cmOperacoesCaixaExiste.Parameters("pcod_tipo").Value = .Item("cod_tipo")
                        cmOperacoesCaixaExiste.Parameters("pcod_movimento").Value = .Item("cod_movimento")
                        cmOperacoesCaixaExiste.Parameters("pcod_caixa").Value = .Item("cod_caixa")
                        cmOperacoesCaixaExiste.Parameters("pdtoperacao").Value = wd_dtaux
                        cmOperacoesCaixaExiste.Parameters("phroperacao").Value = .Item("hrvenda")

                        wn_codvendaexiste = 0

                        wc_comando = "cmOperacoesCaixaExiste"
                        dr = cmOperacoesCaixaExiste.ExecuteReader
                        If dr.Read Then
                            wn_codvendaexiste = dr.GetInt32(0)
                        End If
                        dr.Close()

                        If wn_codvendaexiste <> 0 Then
                            dtRetornoRegistro2.Rows(0)("chave") = wn_codvendaexiste
                        Else
                            'inserir caixa operacoes
                            cmOperacoesCaixa.Parameters("pcod_tipo").Value = .Item("cod_tipo")
                            cmOperacoesCaixa.Parameters("pcod_movimento").Value = .Item("cod_movimento")
                            cmOperacoesCaixa.Parameters("pcod_loja").Value = wn_codigoloja
                            cmOperacoesCaixa.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                            cmOperacoesCaixa.Parameters("pcod_caixa").Value = .Item("cod_caixa")
                            cmOperacoesCaixa.Parameters("pestacao").Value = .Item("estacao")
                            cmOperacoesCaixa.Parameters("pdtoperacao").Value = wd_dtaux
                            cmOperacoesCaixa.Parameters("phroperacao").Value = .Item("hrvenda")
                            cmOperacoesCaixa.Parameters("pvlliquido").Value = .Item("vlliquido")
                            cmOperacoesCaixa.Parameters("pobs").Value = .Item("obs")

                            wc_comando = "cmOperacoesCaixa"
                            ' The insert returns the caixa_operacoes code it generated. Payments,
                            ' instalments and the payable all link to it through wn_codigovenda.
                            wn_codigovenda = cmOperacoesCaixa.ExecuteScalar()

                            ' Payments of a cash operation mirror the sale path, except that
                            ' cod_movimento is filled from the header and instalments carry
                            ' cod_tipooperacao 2.
                            For ii = 0 To dsRegistro3.Tables("venda_financeiro").Rows.Count - 1
                                If .Item("codigo") = dsRegistro3.Tables("venda_financeiro").Rows(ii)("cod_venda") Then
                                    With dsRegistro3.Tables("venda_financeiro").Rows(ii)

                                        cmVendaFinanceiro.Parameters("pcod_origem").Value = wn_codigovenda
                                        cmVendaFinanceiro.Parameters("pcod_pagto").Value = .Item("cod_vendapagto")
                                        cmVendaFinanceiro.Parameters("pvalor").Value = .Item("valor")
                                        cmVendaFinanceiro.Parameters("pparcelas").Value = .Item("parcelas")
                                        cmVendaFinanceiro.Parameters("pcod_tipo").Value = dsRegistro3.Tables("venda_cabec").Rows(0)("cod_tipo")
                                        cmVendaFinanceiro.Parameters("pcod_movimento").Value = dsRegistro3.Tables("venda_cabec").Rows(0)("cod_movimento")
                                        cmVendaFinanceiro.Parameters("pdata").Value = wd_dtaux
                                        cmVendaFinanceiro.Parameters("pcod_loja").Value = wn_codigoloja
                                        cmVendaFinanceiro.Parameters("pNSU").Value = .Item("NSU")
                                        cmVendaFinanceiro.Parameters("pTEF").Value = .Item("TEF")

                                        cmVendaFinanceiro.Parameters("pcodbandeira").Value = .Item("codbandeira")

                                        If dsRegistro3.Tables("venda_cabec").Rows(0)("cod_tipo") <= 3 Then
                                            cmVendaFinanceiro.Parameters("pcod_chavevenda").Value = wn_codigovenda
                                            cmVendaFinanceiro.Parameters("pcod_chaveoperacao").Value = DBNull.Value
                                        Else
                                            cmVendaFinanceiro.Parameters("pcod_chavevenda").Value = DBNull.Value
                                            cmVendaFinanceiro.Parameters("pcod_chaveoperacao").Value = wn_codigovenda
                                        End If

                                        wc_comando = "cmVendaFinanceiro"
                                        cmVendaFinanceiro.ExecuteNonQuery()

                                        'sacar parcelamento para inserir em caixa e vencimento das parcelas
                                        Dim wlCadPagto As Boolean = False
                                        Dim wn_periodicidade As Integer
                                        Dim wlControleAtivo As Boolean = False
                                        Dim wn_taxa As Single = 0
                                        Dim wn_tabeladiferenciada As Integer = 0
                                        Dim wlAntecipar As Boolean = False

                                        cmVendaPagtoParcelaLoja.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                                        cmVendaPagtoParcelaLoja.Parameters("pqtdparcelas").Value = .Item("parcelas")

                                        drParcelaLoja = cmVendaPagtoParcelaLoja.ExecuteReader
                                        If drParcelaLoja.Read Then
                                            wlCadPagto = True
                                            wn_periodicidade = drParcelaLoja.GetInt32(0)
                                            wlControleAtivo = drParcelaLoja.GetBoolean(1)
                                            wn_taxa = CSng(drParcelaLoja.GetDecimal(2))
                                            wn_tabeladiferenciada = drParcelaLoja.GetInt32(3)
                                            wlAntecipar = drParcelaLoja.GetBoolean(4)
                                        End If
                                        drParcelaLoja.Close()

                                        If wlCadPagto = False Then
                                            cmVendaPagtoParcela.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                                            cmVendaPagtoParcela.Parameters("pqtdparcelas").Value = .Item("parcelas")

                                            drParcela = cmVendaPagtoParcela.ExecuteReader
                                            If drParcela.Read Then
                                                wn_periodicidade = drParcela.GetInt32(0)
                                                wlControleAtivo = drParcela.GetBoolean(1)
                                                wn_taxa = CSng(drParcela.GetDecimal(2))
                                                wn_tabeladiferenciada = drParcela.GetInt32(3)
                                                wlAntecipar = drParcela.GetBoolean(4)
                                            End If
                                            drParcela.Close()
                                        End If

                                        If wlControleAtivo Then
                                            Dim wdt_base As Date
                                            wdt_base = wd_dtaux

                                            Dim wn_diaem As Integer
                                            Dim wdt_AV1 As Date
                                            Dim wc_aux1 As String
                                            wn_diaem = wd_dtaux.Day

                                            wdt_AV1 = wd_dtaux.AddMonths(1)
                                            wc_aux1 = ""

                                            ' Same base-date rule as the sale path above.
                                            If wn_tabeladiferenciada = 0 Then
                                                wdt_base = wdt_base.AddDays(wn_periodicidade)
                                            ElseIf wn_tabeladiferenciada = 1 Then
                                                Select Case wn_diaem
                                                    Case 1 To 7
                                                        wc_aux1 = "07/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                        wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                    Case 8 To 15
                                                        wc_aux1 = "15/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                        wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                    Case 16 To 22
                                                        wc_aux1 = "22/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                        wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                    Case 23 To 31
                                                        wc_aux1 = "30/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                        If IsDate(wc_aux1) Then
                                                            wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                        Else
                                                            wc_aux1 = "29/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                            If IsDate(wc_aux1) Then
                                                                wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                            Else
                                                                wc_aux1 = "28/" & strzeron(wdt_AV1.Month, 2) & "/" & strzeron(wdt_AV1.Year, 4)
                                                                wdt_base = Date.ParseExact(wc_aux1, "dd/MM/yyyy", Nothing)
                                                            End If
                                                        End If
                                                End Select
                                            End If

                                            cmContaPadrao.Parameters("pcod_tipo").Value = dsRegistro3.Tables("venda_cabec").Rows(0)("cod_tipo")
                                            cmContaPadrao.Parameters("cod_origem").Value = wn_codigovenda
                                            Dim wn_codfinanceiro As Integer
                                            wn_codfinanceiro = cmContaPadrao.ExecuteScalar()

                                            Dim wn_codcontacorrenteDestino As Integer
                                            wn_codcontacorrenteDestino = 0

                                            cmContaCorrenteConcilia.Parameters("pcod_loja").Value = wn_codigoloja
                                            cmContaCorrenteConcilia.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                                            dr2 = cmContaCorrenteConcilia.ExecuteReader
                                            If dr2.Read Then
                                                wn_codcontacorrenteDestino = dr2.GetInt32(0)
                                            End If
                                            dr2.Close()

                                            Dim wn_ip As Integer
                                            Dim wn_prazovalor As Integer
                                            Dim wn_nparc As Integer
                                            Dim wn_valorparcela As Single

                                            Dim wdt_resgate2 As Date
                                            Dim wn_acumpontos As Integer
                                            Dim wn_acumpontosvenda As Integer

                                            wn_acumpontosvenda = 0
                                            wn_acumpontos = 0
                                            wn_ip = 0

                                            wn_prazovalor = .Item("parcelas")
                                            If wlAntecipar Then
                                                wn_prazovalor = 1
                                            End If

                                            ' Same instalment arithmetic, weekend shift and
                                            ' receipt average as the sale path.
                                            For wn_nparc = 1 To wn_prazovalor

                                                wn_valorparcela = .Item("valor") * (1 - wn_taxa / 100)
                                                wn_valorparcela = wn_valorparcela / wn_prazovalor
                                                wn_valorparcela = Math.Round(wn_valorparcela, 2)

                                                If wlAntecipar = False Then
                                                    wdt_resgate2 = wdt_base.AddDays((wn_nparc - 1) * wn_periodicidade)
                                                Else
                                                    wdt_resgate2 = wdt_base
                                                End If

                                                If wdt_resgate2.DayOfWeek = DayOfWeek.Saturday Then
                                                    wdt_resgate2 = wdt_resgate2.AddDays(2)
                                                ElseIf wdt_resgate2.DayOfWeek = DayOfWeek.Sunday Then
                                                    wdt_resgate2 = wdt_resgate2.AddDays(1)
                                                End If

                                                ' Cash operations store their code in cod_operacao
                                                ' and leave cod_venda NULL.
                                                cmVendaParcelas.Parameters("pcod_tipooperacao").Value = 2
                                                cmVendaParcelas.Parameters("pcod_venda").Value = DBNull.Value
                                                cmVendaParcelas.Parameters("pcod_operacao").Value = wn_codigovenda
                                                cmVendaParcelas.Parameters("pcod_financeiro").Value = wn_codfinanceiro

                                                If wn_codcontacorrenteDestino <> 0 Then
                                                    cmVendaParcelas.Parameters("pcod_conta").Value = wn_codcontacorrenteDestino
                                                Else
                                                    cmVendaParcelas.Parameters("pcod_conta").Value = DBNull.Value
                                                End If

                                                cmVendaParcelas.Parameters("pnparcela").Value = wn_nparc
                                                cmVendaParcelas.Parameters("pqtdparcelas").Value = wn_prazovalor
                                                cmVendaParcelas.Parameters("pvencimento").Value = wdt_resgate2
                                                cmVendaParcelas.Parameters("pvalorbruto").Value = Math.Round(.Item("valor") / wn_prazovalor, 2)
                                                cmVendaParcelas.Parameters("ptaxa").Value = wn_taxa
                                                cmVendaParcelas.Parameters("pvalorliquido").Value = wn_valorparcela
                                                cmVendaParcelas.Parameters("pNSU").Value = .Item("NSU")

                                                cmVendaParcelas.ExecuteNonQuery()

                                                wn_acumpontos += 1
                                                wn_ip = DateDiff(DateInterval.Day, wd_dtaux, wdt_resgate2)
                                                wn_acumpontosvenda += wn_ip

                                            Next

                                            If wn_acumpontos <> 0 Then
                                                cmAtualizaMedia.Parameters("pmediarecebimento").Value = Math.Round(wn_acumpontosvenda / wn_acumpontos, 2)
                                                cmAtualizaMedia.Parameters("pcodigo").Value = wn_codfinanceiro
                                                cmAtualizaMedia.ExecuteNonQuery()
                                            End If
                                        End If

                                    End With
                                End If
                            Next

                            ' cod_tipo 6 also creates an already-paid payable for the operation's
                            ' value.
                            If .Item("cod_tipo") = 6 Then
                                'gerar conta a pagar
                                cmMovimentoSubgrupo.Parameters("pcodigo").Value = .Item("cod_movimento")
                                wn_subgrupo = cmMovimentoSubgrupo.ExecuteScalar

                                cmVendaMovimentoCPFP.Parameters("pcodigo").Value = .Item("cod_movimento")
                                wn_codformapagto = cmVendaMovimentoCPFP.ExecuteScalar

                                cmVendaMovimentoLocal.Parameters("pcodigo").Value = .Item("cod_movimento")
                                wn_codlocal = cmVendaMovimentoLocal.ExecuteScalar

                                ' All three movement settings must be nonzero, and later the group
                                ' and the store cost centre too; any zero skips the payable while
                                ' the operation itself still commits.
                                If wn_subgrupo <> 0 And wn_codformapagto <> 0 And wn_codlocal <> 0 Then
                                    cmContaPadraoCP.Parameters("pcodigo").Value = wn_subgrupo
                                    wn_gruporet = cmContaPadraoCP.ExecuteScalar()

                                    ' ExecuteScalar takes the first supplier returned with
                                    ' indefinido=1.
                                    wn_codigoindefinido = cmSelIndefinido.ExecuteScalar

                                    cmSelCC.Parameters("pcod_loja").Value = wn_codigoloja
                                    ' The first matching cost-centre code goes to the note;
                                    ' cod_ccloja from the same table goes to the title.
                                    wn_codccusto = cmSelCC.ExecuteScalar

                                    cmSelCCLoja.Parameters("pcod_loja").Value = wn_codigoloja
                                    wn_codccustoloja = cmSelCCLoja.ExecuteScalar

                                    If wn_gruporet <> 0 And wn_codccustoloja <> 0 Then
                                        Dim wn_valordevolver As Single

                                        ' The amount is the negated net value, rounded to 2
                                        ' places. Example: vlliquido -150.00 gives 150.00 on the
                                        ' note and the title.
                                        wn_valordevolver = .Item("vlliquido") * (-1)
                                        wn_valordevolver = Math.Round(wn_valordevolver, 2)

                                        cmINSCPNota.Parameters("pnota").Value = ""
                                        cmINSCPNota.Parameters("pcod_ccusto").Value = wn_codccusto
                                        cmINSCPNota.Parameters("pcod_fornecedor").Value = wn_codigoindefinido
                                        cmINSCPNota.Parameters("pcod_grupo").Value = wn_gruporet
                                        cmINSCPNota.Parameters("pcod_subgrupo").Value = wn_subgrupo
                                        cmINSCPNota.Parameters("pdtemissao").Value = wd_dtaux
                                        cmINSCPNota.Parameters("pdtlanca").Value = wd_dtaux
                                        cmINSCPNota.Parameters("pvlbruto").Value = wn_valordevolver
                                        cmINSCPNota.Parameters("pvldesconto").Value = 0
                                        cmINSCPNota.Parameters("pvlliquido").Value = wn_valordevolver
                                        cmINSCPNota.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                                        cmINSCPNota.Parameters("pautomatico").Value = "N"
                                        cmINSCPNota.Parameters("pobs").Value = .Item("obs")
                                        cmINSCPNota.Parameters("pchaveacesso").Value = ""
                                        cmINSCPNota.Parameters("pcod_lojalanca").Value = wn_codigoloja
                                        cmINSCPNota.Parameters("pcod_caixaoperacoes").Value = wn_codigovenda
                                        ' The insert returns the code of the note it generated,
                                        ' read in the same batch on tX1.
                                        wn_codnota = cmINSCPNota.ExecuteScalar()

                                        ' Single title: instalment 1, status 2, due, paid, settled
                                        ' and incurred on the operation date, paid in full and
                                        ' settled by the operation's user.
                                        cmINSTitulo.Parameters("pcod_nota").Value = wn_codnota
                                        cmINSTitulo.Parameters("pnparcela").Value = 1
                                        cmINSTitulo.Parameters("ptitulo").Value = ""
                                        cmINSTitulo.Parameters("pcod_local").Value = wn_codlocal
                                        cmINSTitulo.Parameters("pcod_status").Value = 2
                                        cmINSTitulo.Parameters("pextra").Value = "N"
                                        cmINSTitulo.Parameters("pdtvencimento").Value = wd_dtaux
                                        cmINSTitulo.Parameters("pvloriginal").Value = wn_valordevolver
                                        cmINSTitulo.Parameters("pvldesconto").Value = 0
                                        cmINSTitulo.Parameters("pvljuros").Value = 0
                                        cmINSTitulo.Parameters("pdocumento").Value = ""
                                        cmINSTitulo.Parameters("pcod_cc").Value = wn_codccustoloja
                                        cmINSTitulo.Parameters("pcod_formapagto").Value = wn_codformapagto
                                        cmINSTitulo.Parameters("pdtpagamento").Value = wd_dtaux
                                        cmINSTitulo.Parameters("pvlpago").Value = wn_valordevolver
                                        cmINSTitulo.Parameters("pdtbaixa").Value = wd_dtaux
                                        cmINSTitulo.Parameters("pdtincidencia").Value = wd_dtaux
                                        cmINSTitulo.Parameters("pcod_usuariobaixa").Value = .Item("cod_usuario")
                                        cmINSTitulo.ExecuteNonQuery()
                                    End If
                                End If

                            End If

                            ' chave returns the new caixa_operacoes code.
                            dtRetornoRegistro2.Rows(0)("chave") = wn_codigovenda

                        End If

                    End If
                End With

                'atualizacao de data
                cmDataSobe.Parameters("pdtvenda").Value = wdt_hoje
                wc_comando = "cmDataSobe"
                ' Runs on both paths and after duplicate detection, just before the commit, with
                ' the server date read at the start.
                cmDataSobe.ExecuteNonQuery()

                ' Commit happens before sucesso is set, so True is reported only after the writes
                ' are permanent.
                tX1.Commit()
                fechar_cn(cn)

                dtRetornoRegistro2.Rows(0)("sucesso") = True

            Catch ex As Exception
                ' Rollback is wrapped because the transaction may already be unusable after a
                ' server error; a failure here must not hide the original exception.
                Try
                    tX1.Rollback()
                Catch exRb As Exception
                End Try
                fechar_cn(cn)

                dtRetornoRegistro2.Rows(0)("sucesso") = False
                ' chave is cleared so the caller never receives a code whose row was rolled back.
                dtRetornoRegistro2.Rows(0)("chave") = 0
                dtRetornoRegistro2.Rows(0)("mensagem") = ex.Message

                'gravar registro no log para verificacao externa.
                Try
                    ' Log written on the separate connection with the order number, the last
                    ' command name and the message; any failure here is swallowed so the caller
                    ' still gets the result table.
                    cnErroLog.Open()
                    cmLogINS.Parameters("pdescricao").Value = "venda_fila_registro3 - Pedido: " & wc_pedido & " - Comando: " & wc_comando & " - " & ex.Message
                    cmLogINS.ExecuteNonQuery()
                    cnErroLog.Close()
                Catch ex2 As Exception
                Finally
                    cnErroLog.Close()
                End Try

            End Try

            ' Returned on both success and failure; sucesso and mensagem tell them apart.
            Return dtRetornoRegistro2

        End Function

    End Module
End Namespace
