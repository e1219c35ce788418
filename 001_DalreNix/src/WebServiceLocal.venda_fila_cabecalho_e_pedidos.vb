' Synchronizes sales and orders sent by a store into the SQL Server database that string_conexao
' picks for wn_registro. Each function builds a one-row "retorno" table with chave, sucesso and
' mensagem, starting as a failure. It then prepares parameterized commands on one connection,
' opens it with Rotinas.abrir_cnSQL and runs the commands inside a single transaction. A commit
' sets sucesso to True; any exception rolls back and stores its message. The order functions also
' write failures to log_velmerex through a second connection that has the same connection string
' but is outside the transaction, so that log row stays after the rollback.
Imports System.Data.SqlClient
Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Funcão criada para limpar vendas de produtos uma vez que e feito envio ao servidor. Regra do admin loja
    ''' </summary>
    Public Function venda_fila_atualizacabecalho(ByVal wn_registro As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wc_cpfcnpj As String, ByVal wn_codloja As Integer, ByVal wd_emissao As Date, ByVal wn_valor As Single, ByVal wc_chaveacesso As String, ByVal wc_xml As String, wc_cnpjemissor As String, wn_nfcenumero As Integer, wn_nfceserie As Integer) As DataTable
        '
        Dim cn As New SqlConnection
        ' The connection string comes from string_conexao(wn_registro), so the caller's registro
        ' number decides which database every command below touches.
        cn.ConnectionString = string_conexao(wn_registro)
        '
        Dim cn_auxsql As New SqlConnection
        cn_auxsql.ConnectionString = cn.ConnectionString
        '
        Dim tb_retorno As New DataTable("retorno")
        ' The single result row starts as failure with chave 0 and an empty message. An early
        ' return, such as a connection that will not open, reaches the caller with these defaults,
        ' so sucesso becomes True only after a commit.
        tb_retorno.Columns.Add("chave", GetType(Integer))
        tb_retorno.Columns.Add("sucesso", GetType(Boolean))
        tb_retorno.Columns.Add("mensagem", GetType(String))
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0)("chave") = 0
        tb_retorno.Rows(0)("sucesso") = False
        tb_retorno.Rows(0)("mensagem") = ""
        '
        ' para carregar os produtos
        Dim tbitens As New DataTable("itens")
        '
        Dim cmrotina As New SqlCommand
        cmrotina.Connection = cn
        ' Sets tiposn to 0 on the sale header with codigo wn_chaveretaguarda. This always runs,
        ' even when no repository row is written further down.
        cmrotina.CommandText = "update venda_cabec set tiposn=0 where codigo=@pcodigo"
        cmrotina.Parameters.Add("pcodigo", SqlDbType.Int)
        cmrotina.Parameters("pcodigo").Value = wn_chaveretaguarda
        '
        Dim cmrotina2 As New SqlCommand
        cmrotina2.Connection = cn
        ' The CPF/CNPJ is written only when the header has no codcliente, so a sale already tied
        ' to a registered customer keeps its current value.
        cmrotina2.CommandText = "update venda_cabec set cpfcnpj=@pcpfcnpj where codigo=@pcodigo and codcliente is null"
        cmrotina2.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cmrotina2.Parameters.Add("pcodigo", SqlDbType.Int)
        cmrotina2.Parameters("pcpfcnpj").Value = wc_cpfcnpj
        cmrotina2.Parameters("pcodigo").Value = wn_chaveretaguarda
        '
        Dim cmconsultaRepositorioSat As New SqlCommand
        cmconsultaRepositorioSat.Connection = cn
        ' Checks whether a type 'A' repository row already exists for this sale. If one is found,
        ' both inserts are skipped, so sending the same sale again updates the header but adds no
        ' second coupon row or XML row.
        cmconsultaRepositorioSat.CommandText = "select top 1 codigo from repositoriosat where cod_venda=@pcod_venda and tipo='A'"
        cmconsultaRepositorioSat.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmconsultaRepositorioSat.Parameters("pcod_venda").Value = wn_chaveretaguarda
        '
        Dim cminsereRepositorioSat As New SqlCommand
        cminsereRepositorioSat.Connection = cn
        ' Values are filled in only inside the branch that inserts. tipo is always "A" and the
        ' cancel access key is always an empty string at this point.
        cminsereRepositorioSat.CommandText = "insert into repositoriosat (cod_loja,cod_venda,dtemissao,valortotal,tipo,sat_chaveacesso,sat_chaveacessocancela,valorcupomsat,cnpjemissor,nfcenumero,nfceserie) values (@pcod_loja,@pcod_venda,@pdtemissao,@pvalortotal,@ptipo,@psat_chaveacesso,@psat_chaveacessocancela,@pvalorcupomsat,@pcnpjemissor,@pnfcenumero,@pnfceserie)"
        cminsereRepositorioSat.Parameters.Add("pcod_loja", SqlDbType.Int)
        cminsereRepositorioSat.Parameters.Add("pcod_venda", SqlDbType.Int)
        cminsereRepositorioSat.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cminsereRepositorioSat.Parameters.Add("pvalortotal", SqlDbType.Decimal)
        cminsereRepositorioSat.Parameters.Add("ptipo", SqlDbType.VarChar)
        cminsereRepositorioSat.Parameters.Add("psat_chaveacesso", SqlDbType.VarChar)
        cminsereRepositorioSat.Parameters.Add("psat_chaveacessocancela", SqlDbType.VarChar)
        cminsereRepositorioSat.Parameters.Add("pvalorcupomsat", SqlDbType.Decimal)
        cminsereRepositorioSat.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        cminsereRepositorioSat.Parameters.Add("pnfcenumero", SqlDbType.Int)
        cminsereRepositorioSat.Parameters.Add("pnfceserie", SqlDbType.Int)
        '
        Dim cmselectCodigoRepositSat As New SqlCommand
        cmselectCodigoRepositSat.Connection = cn
        ' After the insert, this reads back the highest codigo for the sale within the same
        ' transaction. That codigo is the row just added, and it becomes the cod_cabec key of the
        ' XML row.
        cmselectCodigoRepositSat.CommandText = "select top 1 codigo from repositoriosat where cod_venda=@pcod_venda order by codigo desc"
        cmselectCodigoRepositSat.Parameters.Add("pcod_venda", SqlDbType.Int)
        '
        Dim cminsereRepositorioSatXML As New SqlCommand
        cminsereRepositorioSatXML.Connection = cn
        ' The full XML goes into its own table, linked to the repository row by cod_cabec, rather
        ' than into repositoriosat itself.
        cminsereRepositorioSatXML.CommandText = "insert into repositoriosatxml (cod_cabec,xmlsat) values (@pcod_cabec,@pxmlsat)"
        cminsereRepositorioSatXML.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cminsereRepositorioSatXML.Parameters.Add("pxmlsat", SqlDbType.VarChar)
        '
        Dim sqltr As SqlTransaction
        Dim drrotina As SqlDataReader
        Dim nvalida As Boolean
        Dim n_reprositoriosat As Integer = 0
        ' -----------
        ' Filtro para Data de venda, pois a balança JF-650 esta enviando data com dia 30 e o mes ja passado , evitar erro de base
        Try
            Dim wc_emissao As String = ""
            ' Takes the text found in wc_xml between <dEmi> and </dEmi> through
            ' Rotinas.conteudo_linha_entretexto. Only an 8-character numeric value is used to
            ' replace wd_emissao.
            wc_emissao = Rotinas.conteudo_linha_entretexto(wc_xml, "<dEmi>", "</dEmi>")
            If Len(wc_emissao) = 8 Then
                If IsNumeric(wc_emissao) Then
                    ' The value is read as year (1-4), month (5-6) and day (7-8) and rebuilt as
                    ' dd/MM/yyyy. For example, digits 12345678 become "78/56/1234". ParseExact
                    ' rejects that, the empty Catch swallows the error, and wd_emissao keeps the
                    ' value the caller passed in.
                    wc_emissao = Mid(wc_emissao, 7, 2) & "/" & Mid(wc_emissao, 5, 2) & "/" & Mid(wc_emissao, 1, 4)
                    wd_emissao = DateTime.ParseExact(wc_emissao, "dd/MM/yyyy", Nothing)
                End If
            End If
        Catch ex As Exception
        End Try
        '
        Try
            ' If opening the connection or starting the transaction fails, the connection is
            ' closed and the default failure row is returned with no message.
            Rotinas.abrir_cnSQL(cn)
            sqltr = cn.BeginTransaction()
            ' Every command on cn is bound to the transaction. SqlClient refuses to execute a
            ' command on a connection with a pending local transaction unless the command's
            ' Transaction is set.
            cmrotina.Transaction = sqltr
            cmrotina2.Transaction = sqltr
            cmconsultaRepositorioSat.Transaction = sqltr
            cminsereRepositorioSat.Transaction = sqltr
            cmselectCodigoRepositSat.Transaction = sqltr
            cminsereRepositorioSatXML.Transaction = sqltr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            Return tb_retorno
        End Try
        Try
            ' Both header updates run before the consistency check. A failure in either one rolls
            ' back everything, including any repository insert.
            cmrotina.ExecuteNonQuery()
            cmrotina2.ExecuteNonQuery()
            ' consistencias
            nvalida = False
            drrotina = cmconsultaRepositorioSat.ExecuteReader
            If drrotina.Read Then
                nvalida = True
            End If
            ' The reader must be closed before the next command runs on the same connection. While
            ' a reader is open, SqlClient rejects other commands on that connection.
            drrotina.Close()
            If nvalida = False Then
                ' With an empty access key, nothing is inserted. The transaction still commits the
                ' header updates and the call reports success.
                If wc_chaveacesso = "" Then
                Else
                    cminsereRepositorioSat.Parameters("pcod_loja").Value = wn_codloja
                    cminsereRepositorioSat.Parameters("pcod_venda").Value = wn_chaveretaguarda
                    cminsereRepositorioSat.Parameters("pdtemissao").Value = wd_emissao
                    cminsereRepositorioSat.Parameters("pvalortotal").Value = wn_valor
                    cminsereRepositorioSat.Parameters("ptipo").Value = "A"
                    cminsereRepositorioSat.Parameters("psat_chaveacesso").Value = wc_chaveacesso
                    cminsereRepositorioSat.Parameters("psat_chaveacessocancela").Value = ""
                    ' The coupon value is computed from the XML by retorna_valor_cupom_sat and
                    ' stored apart from wn_valor, which goes into valortotal.
                    cminsereRepositorioSat.Parameters("pvalorcupomsat").Value = retorna_valor_cupom_sat(wc_xml)
                    cminsereRepositorioSat.Parameters("pcnpjemissor").Value = wc_cnpjemissor
                    cminsereRepositorioSat.Parameters("pnfcenumero").Value = wn_nfcenumero
                    cminsereRepositorioSat.Parameters("pnfceserie").Value = wn_nfceserie
                    '
                    cminsereRepositorioSat.ExecuteNonQuery()
                    '
                    cmselectCodigoRepositSat.Parameters("pcod_venda").Value = wn_chaveretaguarda
                    ' The row was inserted a moment earlier in this transaction, so the scalar
                    ' holds a codigo for this sale.
                    n_reprositoriosat = CInt(cmselectCodigoRepositSat.ExecuteScalar)
                    cminsereRepositorioSatXML.Parameters("pcod_cabec").Value = n_reprositoriosat
                    cminsereRepositorioSatXML.Parameters("pxmlsat").Value = wc_xml
                    cminsereRepositorioSatXML.ExecuteNonQuery()
                End If
            End If
            ' Commit happens before the connection is closed. mensagem stays empty on success and
            ' chave stays 0 on both paths.
            sqltr.Commit()
            Rotinas.fechar_cn(cn)
            tb_retorno.Rows(0)("chave") = 0
            tb_retorno.Rows(0)("sucesso") = True
        Catch ex As Exception
            Try
                ' Rollback has its own Try, so a rollback failure, for instance on a broken
                ' connection, does not hide the original error. This function writes no log row.
                sqltr.Rollback()
            Catch exr As Exception
            End Try
            Rotinas.fechar_cn(cn)
            tb_retorno.Rows(0)("chave") = 0
            tb_retorno.Rows(0)("sucesso") = False
            ' ex.Message holds the message of the exception caught here.
            tb_retorno.Rows(0)("mensagem") = ex.Message
        End Try
        Return tb_retorno
    End Function

    ''' <summary>
    ''' Replaces one store order on the server. It reads the first row of dsPedido's "pedido_cabec"
    ''' table and every row of its "pedido_item" table, removes any earlier copy of that order
    ''' within a date window, then inserts the header and its items as new rows.
    ''' </summary>
    Public Function venda_fila_sobepedido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal dsPedido As DataSet) As DataTable
        '
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        '
        Dim cn_auxsql As New SqlConnection
        cn_auxsql.ConnectionString = cn.ConnectionString
        '
        Dim tb_retorno As New DataTable("retorno")
        tb_retorno.Columns.Add("chave", GetType(Integer))
        tb_retorno.Columns.Add("sucesso", GetType(Boolean))
        tb_retorno.Columns.Add("mensagem", GetType(String))
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0)("chave") = 0
        tb_retorno.Rows(0)("sucesso") = False
        tb_retorno.Rows(0)("mensagem") = ""
        '
        Dim cm_apaga As New SqlCommand
        cm_apaga.Connection = cn
        cm_apaga.CommandText = "delete from pedido_cabec where codigopedloja=@pcodigopedloja and cod_loja=@pcod_loja and data>=@pdata1 and data<=@pdata2"
        cm_apaga.Parameters.Add("pcodigopedloja", SqlDbType.Int)
        cm_apaga.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_apaga.Parameters.Add("pdata1", SqlDbType.Date)
        cm_apaga.Parameters.Add("pdata2", SqlDbType.Date)
        '
        Dim cm_apagaitens As New SqlCommand
        cm_apagaitens.Connection = cn
        ' Items are found through their headers, so this delete must run before the header delete.
        ' If the order were reversed, no headers would be left to match and the old items would
        ' stay in pedido_item.
        cm_apagaitens.CommandText = "delete from pedido_item where cod_pedido in (select codigo from pedido_cabec where cod_loja=@pcod_loja and codigopedloja=@pcodigopedloja and data>=@pdata1 and data<=@pdata2)"
        cm_apagaitens.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_apagaitens.Parameters.Add("pcodigopedloja", SqlDbType.Int)
        cm_apagaitens.Parameters.Add("pdata1", SqlDbType.Date)
        cm_apagaitens.Parameters.Add("pdata2", SqlDbType.Date)
        '
        Dim cm_insere As New SqlCommand
        cm_insere.Connection = cn
        ' The insert and the identity select are sent as one batch. scope_identity returns the
        ' identity created in this scope, not one created by a trigger.
        cm_insere.CommandText = "insert into pedido_cabec (codigopedloja,cod_loja,data,horapedido,cliente,cod_vendedor,cod_status,cod_vendatipo,vltotalbruto,vldesconto,vltotal,valemercadoria,motivocancela) values (@pcodigopedloja,@pcod_loja,@pdata,@phorapedido,@pcliente,@pcod_vendedor,@pcod_status,@pcod_vendatipo,@pvltotalbruto,@pvldesconto,@pvltotal,@pvalemercadoria,@pmotivocancela); select cast(scope_identity() as int)"
        cm_insere.Parameters.Add("pcodigopedloja", SqlDbType.Int)
        cm_insere.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_insere.Parameters.Add("pdata", SqlDbType.Date)
        cm_insere.Parameters.Add("phorapedido", SqlDbType.VarChar)
        cm_insere.Parameters.Add("pcliente", SqlDbType.VarChar)
        cm_insere.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cm_insere.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_insere.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        cm_insere.Parameters.Add("pvltotalbruto", SqlDbType.Decimal)
        cm_insere.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm_insere.Parameters.Add("pvltotal", SqlDbType.Decimal)
        cm_insere.Parameters.Add("pvalemercadoria", SqlDbType.Bit)
        cm_insere.Parameters.Add("pmotivocancela", SqlDbType.VarChar)
        '
        Dim cm_insereitens As New SqlCommand
        cm_insereitens.Connection = cn
        cm_insereitens.CommandText = "insert into pedido_item (cod_pedido,cod_produto,qtde,precopadrao,desconto_v,precoliquido,precototal,operacao) values (@pcod_pedido,@pcod_produto,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido,@pprecototal,@poperacao)"
        cm_insereitens.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cm_insereitens.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm_insereitens.Parameters.Add("pqtde", SqlDbType.Int)
        cm_insereitens.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        cm_insereitens.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        cm_insereitens.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cm_insereitens.Parameters.Add("pprecototal", SqlDbType.Decimal)
        cm_insereitens.Parameters.Add("poperacao", SqlDbType.VarChar)
        '
        Dim cminsere_logvelmerex As New SqlCommand
        ' The log command uses cn_auxsql and is never given the transaction, so its row is written
        ' after the rollback and survives it.
        cminsere_logvelmerex.Connection = cn_auxsql
        cminsere_logvelmerex.CommandText = "insert into log_velmerex (descricao) values (@pdescricao)"
        cminsere_logvelmerex.Parameters.Add("pdescricao", SqlDbType.VarChar)
        '
        Dim sqltr As SqlTransaction
        Dim nLinha As Integer
        Dim nCodPed As Integer = 0
        Dim dData1 As Date
        Dim dData2 As Date
        '
        Try
            Rotinas.abrir_cnSQL(cn)
            sqltr = cn.BeginTransaction()
            cm_apaga.Transaction = sqltr
            cm_apagaitens.Transaction = sqltr
            cm_insere.Transaction = sqltr
            cm_insereitens.Transaction = sqltr

        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            Return tb_retorno
        End Try
        '
        Try
            ' An empty pedido_cabec table makes Rows(0) throw inside this Try. The call then rolls
            ' back, returns the message and logs it with Pedido 0.
            Dim rw_ped As DataRow = dsPedido.Tables("pedido_cabec").Rows(0)
            dData1 = CDate(rw_ped("data"))
            dData2 = CDate(rw_ped("data"))
            ' The window ends on the order's own date. dData1 moves back 5 days and dData2 is
            ' dData1 plus 5. For an order dated day 10, copies dated day 5 through day 10 are
            ' deleted, and a copy dated day 11 would stay.
            dData1 = dData1.AddDays(-5)
            dData2 = dData1.AddDays(5)
            '
            cm_apagaitens.Parameters("pcodigopedloja").Value = rw_ped("codigo")
            cm_apagaitens.Parameters("pcod_loja").Value = wn_codigoloja
            cm_apagaitens.Parameters("pdata1").Value = dData1
            cm_apagaitens.Parameters("pdata2").Value = dData2
            cm_apagaitens.ExecuteNonQuery()
            '
            cm_apaga.Parameters("pcodigopedloja").Value = rw_ped("codigo")
            cm_apaga.Parameters("pcod_loja").Value = wn_codigoloja
            cm_apaga.Parameters("pdata1").Value = dData1
            cm_apaga.Parameters("pdata2").Value = dData2
            cm_apaga.ExecuteNonQuery()
            '
            cm_insere.Parameters("pcodigopedloja").Value = rw_ped("codigo")
            cm_insere.Parameters("pcod_loja").Value = wn_codigoloja
            cm_insere.Parameters("pdata").Value = rw_ped("data")
            cm_insere.Parameters("phorapedido").Value = rw_ped("horapedido")
            cm_insere.Parameters("pcliente").Value = rw_ped("cliente")
            cm_insere.Parameters("pcod_vendedor").Value = rw_ped("cod_vendedor")
            cm_insere.Parameters("pcod_status").Value = rw_ped("cod_status")
            cm_insere.Parameters("pcod_vendatipo").Value = rw_ped("cod_vendatipo")
            cm_insere.Parameters("pvltotalbruto").Value = rw_ped("vltotalbruto")
            cm_insere.Parameters("pvldesconto").Value = rw_ped("vldesconto")
            cm_insere.Parameters("pvltotal").Value = rw_ped("vltotal")
            cm_insere.Parameters("pvalemercadoria").Value = rw_ped("valemercadoria")
            ' Uploaded orders always start with an empty cancel reason. Cancellation data is
            ' written later by venda_fila_pedidocancelado.
            cm_insere.Parameters("pmotivocancela").Value = ""
            ' The insert returns the new header's codigo; items are attached to it.
            nCodPed = CInt(cm_insere.ExecuteScalar())
            '
            rw_ped = Nothing
            '
            For nLinha = 0 To dsPedido.Tables("pedido_item").Rows.Count - 1
                Dim dr_pedi As DataRow = dsPedido.Tables("pedido_item").Rows(nLinha)
                cm_insereitens.Parameters("pcod_pedido").Value = nCodPed
                cm_insereitens.Parameters("pcod_produto").Value = dr_pedi("cod_produto")
                cm_insereitens.Parameters("pqtde").Value = dr_pedi("qtde")
                cm_insereitens.Parameters("pprecopadrao").Value = dr_pedi("precopadrao")
                cm_insereitens.Parameters("pdesconto_v").Value = dr_pedi("desconto_v")
                cm_insereitens.Parameters("pprecoliquido").Value = dr_pedi("precoliquido")
                cm_insereitens.Parameters("pprecototal").Value = dr_pedi("precototal")
                cm_insereitens.Parameters("poperacao").Value = dr_pedi("operacao")
                cm_insereitens.ExecuteNonQuery()
                dr_pedi = Nothing
            Next
            sqltr.Commit()
            Rotinas.fechar_cn(cn)
            tb_retorno.Rows(0)("sucesso") = True
        Catch ex As Exception
            Try
                sqltr.Rollback()
            Catch exr As Exception
            End Try
            Rotinas.fechar_cn(cn)
            tb_retorno.Rows(0)("sucesso") = False
            tb_retorno.Rows(0)("chave") = 0
            tb_retorno.Rows(0)("mensagem") = ex.Message
            ' Logging has its own Try, so a failed log write still returns the filled retorno
            ' table.
            Try
                cn_auxsql.Open()
                ' nCodPed is 0 if the failure came before the header insert. Otherwise it is the
                ' server codigo of the header that was just rolled back, not the store's order
                ' number.
                cminsere_logvelmerex.Parameters("pdescricao").Value = "venda_fila_sobepedido - Pedido: " & nCodPed.ToString & " - " & ex.Message
                cminsere_logvelmerex.ExecuteNonQuery()
                cn_auxsql.Close()
            Catch ex2 As Exception
            End Try
        End Try
        '
        Return tb_retorno
        '
    End Function

    ''' <summary>
    ''' Dados do pedido de venda sobe como cancelado
    ''' </summary>
    Public Function venda_fila_pedidocancelado(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbPedido As DataTable) As DataTable
        '
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        '
        Dim cn_auxsql As New SqlConnection
        cn_auxsql.ConnectionString = cn.ConnectionString
        '
        Dim tb_retorno As New DataTable("retorno")
        tb_retorno.Columns.Add("chave", GetType(Integer))
        tb_retorno.Columns.Add("sucesso", GetType(Boolean))
        tb_retorno.Columns.Add("mensagem", GetType(String))
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0)("chave") = 0
        tb_retorno.Rows(0)("sucesso") = False
        tb_retorno.Rows(0)("mensagem") = ""
        Dim nCodigoPedloja As Integer = 0
        '
        Dim cm_upd As New SqlCommand
        cm_upd.Connection = cn
        ' Sets cod_status to 3 only on the order with this store, number and exact date, and only
        ' when cod_status is not 2. An order with status 1 becomes 3, while an order with status 2
        ' is left unchanged. If no row matches, the call still commits and reports success.
        cm_upd.CommandText = "update pedido_cabec set datacancela=@pdatacancela,usuariocancela=@pusuariocancela,motivocancela=@pmotivocancela,cod_status=3 where cod_loja=@pcod_loja and codigopedloja=@pcodigopedloja and data=@pdata and cod_status<>2"
        cm_upd.Parameters.Add("pdatacancela", SqlDbType.SmallDateTime)
        cm_upd.Parameters.Add("pusuariocancela", SqlDbType.Int)
        cm_upd.Parameters.Add("pmotivocancela", SqlDbType.VarChar)
        cm_upd.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_upd.Parameters.Add("pcodigopedloja", SqlDbType.Int)
        ' The date is compared with equality, so any time part in the stored data must match the
        ' value sent for the row to be found.
        cm_upd.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        '
        Dim rw_ped As DataRow = tbPedido.Rows(0)
        cm_upd.Parameters("pdatacancela").Value = rw_ped("datacancela")
        cm_upd.Parameters("pusuariocancela").Value = rw_ped("usuariocancela")
        cm_upd.Parameters("pmotivocancela").Value = rw_ped("motivocancela")
        cm_upd.Parameters("pcod_loja").Value = wn_codigoloja
        cm_upd.Parameters("pcodigopedloja").Value = rw_ped("codigo")
        cm_upd.Parameters("pdata").Value = rw_ped("data")
        ' The store's order number is kept after rw_ped is released, so the log message can
        ' include it.
        nCodigoPedloja = CInt(rw_ped("codigo"))
        '
        rw_ped = Nothing

        '
        Dim cmInsere_VelmeRex As New SqlCommand
        cmInsere_VelmeRex.Connection = cn_auxsql
        cmInsere_VelmeRex.CommandText = "insert into log_velmerex (descricao) values (@pdescricao)"
        cmInsere_VelmeRex.Parameters.Add("pdescricao", SqlDbType.VarChar)
        '
        Dim sqltr As SqlTransaction
        '
        Try
            Rotinas.abrir_cnSQL(cn)
            sqltr = cn.BeginTransaction()
            cm_upd.Transaction = sqltr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            Return tb_retorno
        End Try
        '
        Try

            cm_upd.ExecuteNonQuery()

            sqltr.Commit()
            Rotinas.fechar_cn(cn)
            tb_retorno.Rows(0)("sucesso") = True
        Catch ex As Exception
            ' This Rollback has no Try of its own. If it throws, that exception leaves the Catch
            ' and reaches the caller.
            sqltr.Rollback()
            Rotinas.fechar_cn(cn)
            tb_retorno.Rows(0)("sucesso") = False
            tb_retorno.Rows(0)("chave") = 0
            ' Inside the Catch, Err.Description holds the message of the exception being handled.
            ' The log line below uses the same text.
            tb_retorno.Rows(0)("mensagem") = Err.Description
            Try
                cn_auxsql.Open()
                cmInsere_VelmeRex.Parameters("pdescricao").Value = "venda_fila_pedidocancelado - Pedido: " & nCodigoPedloja.ToString & " - " & Err.Description
                cmInsere_VelmeRex.ExecuteNonQuery()
                cn_auxsql.Close()
            Catch ex2 As Exception
            End Try
        End Try
        Return tb_retorno

    End Function

    ''' <summary>
    ''' Apaga do sistema o pedido ainda nao emitido (cod_status=1) e seus itens
    ''' </summary>
    Public Function venda_fila_apagapedidovtemitido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedloja As Integer, ByVal wd_datapedido As Date) As DataTable
        '
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        '
        Dim cn_auxsql As New SqlConnection
        cn_auxsql.ConnectionString = cn.ConnectionString
        '
        Dim tb_retorno As New DataTable("retorno")
        tb_retorno.Columns.Add("chave", GetType(Integer))
        tb_retorno.Columns.Add("sucesso", GetType(Boolean))
        tb_retorno.Columns.Add("mensagem", GetType(String))
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0)("chave") = 0
        tb_retorno.Rows(0)("sucesso") = False
        tb_retorno.Rows(0)("mensagem") = ""
        '
        ' para montar msg log auto_run em caso de erro
        Dim nCodigoPedloja As Integer = wn_codigopedloja

        Dim cm_apagaitens As New SqlCommand
        cm_apagaitens.Connection = cn
        ' Items are deleted first, found through the headers that match store, number, exact date
        ' and cod_status 1. Once the header delete runs, this subquery could no longer find them.
        cm_apagaitens.CommandText = "delete from pedido_item where cod_pedido in (select codigo from pedido_cabec where cod_loja=@pcod_loja and codigopedloja=@pcodigopedloja and data=@pdata and cod_status=1)"
        cm_apagaitens.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_apagaitens.Parameters.Add("pcodigopedloja", SqlDbType.Int)
        cm_apagaitens.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cm_apagaitens.Parameters("pcod_loja").Value = wn_codigoloja
        cm_apagaitens.Parameters("pcodigopedloja").Value = wn_codigopedloja
        cm_apagaitens.Parameters("pdata").Value = wd_datapedido
        '
        Dim cmApaga_Pedido As New SqlCommand
        cmApaga_Pedido.Connection = cn
        ' The same filters as the item delete apply, so an order with any other status keeps both
        ' its header and its items.
        cmApaga_Pedido.CommandText = "delete from pedido_cabec where cod_loja=@pcod_loja and codigopedloja=@pcodigopedloja and data=@pdata and cod_status=1"
        cmApaga_Pedido.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmApaga_Pedido.Parameters.Add("pcodigopedloja", SqlDbType.Int)
        cmApaga_Pedido.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmApaga_Pedido.Parameters("pcod_loja").Value = wn_codigoloja
        cmApaga_Pedido.Parameters("pcodigopedloja").Value = wn_codigopedloja
        cmApaga_Pedido.Parameters("pdata").Value = wd_datapedido
        '
        Dim cmInsere_VelmeRex As New SqlCommand
        cmInsere_VelmeRex.Connection = cn_auxsql
        cmInsere_VelmeRex.CommandText = "insert into log_velmerex (descricao) values (@pdescricao)"
        cmInsere_VelmeRex.Parameters.Add("pdescricao", SqlDbType.VarChar)
        '
        Dim sqltr As SqlTransaction
        '
        Try
            Rotinas.abrir_cnSQL(cn)
            sqltr = cn.BeginTransaction()
            cm_apagaitens.Transaction = sqltr
            cmApaga_Pedido.Transaction = sqltr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            Return tb_retorno
        End Try
        '
        Try
            cm_apagaitens.ExecuteNonQuery()
            ' If neither delete matches a row, nothing changes, the transaction commits and the
            ' call reports success.
            cmApaga_Pedido.ExecuteNonQuery()

            sqltr.Commit()
            Rotinas.fechar_cn(cn)
            tb_retorno.Rows(0)("sucesso") = True
        Catch ex As Exception
            ' As in the cancel function, this Rollback has no Try of its own, so a failing
            ' rollback throws out of the Catch.
            sqltr.Rollback()
            Rotinas.fechar_cn(cn)
            tb_retorno.Rows(0)("sucesso") = False
            tb_retorno.Rows(0)("chave") = 0
            tb_retorno.Rows(0)("mensagem") = Err.Description
            Try
                cn_auxsql.Open()
                ' The log message uses the store's order number passed in by the caller, kept in
                ' nCodigoPedloja.
                cmInsere_VelmeRex.Parameters("pdescricao").Value = "venda_fila_apagapedidovtemitido - Pedido: " & nCodigoPedloja.ToString & " - " & Err.Description
                cmInsere_VelmeRex.ExecuteNonQuery()
                cn_auxsql.Close()
            Catch ex2 As Exception
            End Try
        End Try
        Return tb_retorno
    End Function

End Module
End Namespace
