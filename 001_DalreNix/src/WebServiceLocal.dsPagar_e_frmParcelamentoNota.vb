' Supports posting a supplier invoice received against purchase orders to accounts payable.
' dsPagar_InformaNotaFiscal lists the unposted receipts that carry an invoice number in a store.
' dsPagar_TabelasGerais takes the chosen supplier, value, date and access key, and returns the
' matching receipts together with the lookup data needed to split the invoice into installments.
' frmParcelamentoNota_Salvar writes the note, its titles and its order links in one transaction,
' and marks the receipts as posted (lancado=1), which removes them from both lookups. Each
' function picks its connection through string_conexao(wn_registro). The two reads report a
' failure as an emptied result, and the save reports it as a one-row status table.
Imports System.Data
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.Utils
Imports Newtonsoft.Json.Linq
Imports System.Web
Imports System.Web.Services
Imports RestSharp
Imports System.Web.Script.Serialization
Imports Newtonsoft.Json
Imports System.ServiceProcess
Imports System.Text.RegularExpressions
Imports System.IO.StringReader
Imports System.Xml.XPath
Imports System.ServiceModel.Description
Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' Lists the unposted receipts of one invoice number in one store. The group by collapses
    ''' receipt headers that repeat the same invoice data, which happens when one invoice was
    ''' received against several orders, so the caller gets one row per distinct supplier, value,
    ''' emission date and key pair.
    ''' </summary>
    Public Function dsPagar_InformaNotaFiscal(ByVal wn_registro As Integer, ByVal wn_nota As Integer, ByVal wn_cod_loja As Integer) As DataTable
        Dim cn As New SqlConnection
        ' The connection is never opened here, because SqlDataAdapter.Fill opens a closed
        ' connection and closes it again when it finishes.
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dttemporario As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand
        cm.Connection = cn
        ' Only receipts with lancado=0 qualify, and frmParcelamentoNota_Salvar sets lancado=1, so
        ' a saved invoice no longer appears here.
        cm.CommandText = "select fornecedor.codigo,fornecedor.fantasia,valornf,emissaonf,pedcompra_recebecabec.chaveacessonfe,pedcompra_recebecabec.chavecnpjfornecedor from pedcompra_recebecabec inner join pedcompra on pedcompra_recebecabec.cod_pedcompra=pedcompra.codigo inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo where cod_loja=@pcod_loja and numeronf=@pnumeronf and lancado=0 group by fornecedor.codigo,fornecedor.fantasia,valornf,emissaonf,pedcompra_recebecabec.chaveacessonfe,pedcompra_recebecabec.chavecnpjfornecedor"
        cm.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm.Parameters.Add("pnumeronf", SqlDbType.Int)
        cm.Parameters("pcod_loja").Value = wn_cod_loja
        cm.Parameters("pnumeronf").Value = wn_nota
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(dttemporario)
        Catch ex As Exception
            ' On any failure the columns are dropped, so the caller gets a table without columns
            ' instead of an exception, whereas a successful search with no match keeps its
            ' columns.
            dttemporario.Columns.Clear()
        End Try
        Return dttemporario
    End Function
    ''' <summary>
    ''' Gathers in one DataSet what is needed to split an invoice into payable titles: the matching
    ''' receipts, the payment-term days of the first matching order, the pending title locations, a
    ''' merchandise group and subgroup, the store's cost centers, and the stored electronic invoice
    ''' with its duplicates. Every table is named before any query runs, and each Fill below finds
    ''' its table by that name.
    ''' </summary>
    Public Function dsPagar_TabelasGerais(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_cod_fornecedor As Integer, ByVal wn_nota As Integer, ByVal wn_valor As Single, ByVal wd_data As Date, ByVal wc_chaveacesso As String) As System.Data.DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dttemporario As New DataSet
        Rotinas.criar_tabela("relacao_pedidos", dttemporario, True)
        Rotinas.criar_tabela("formapagto", dttemporario, True)
        Rotinas.criar_tabela("local_titulo", dttemporario, True)
        Rotinas.criar_tabela("grupo", dttemporario, True)
        Rotinas.criar_tabela("subgrupo", dttemporario, True)
        Rotinas.criar_tabela("ccusto", dttemporario, True)
        Rotinas.criar_tabela("cabec", dttemporario, True)
        Rotinas.criar_tabela("dup", dttemporario, True)
        Dim da As SqlDataAdapter
        ' The date is split into parts so that emissaonf is compared by year, month and day, which
        ' matches a stored emission regardless of its time of day.
        Dim li_ano As Integer = wd_data.Year
        Dim li_mes As Integer = wd_data.Month
        Dim li_dia As Integer = wd_data.Day
        Dim cm As New SqlCommand
        cm.Connection = cn
        ' A receipt matches only when store, supplier, number, value and emission date all agree
        ' and it is still unposted. Example: for wn_valor 1234.56 the Single holds
        ' 1234.56005859375, so the tolerance is about 0.000123, and a stored 1234.56 differs by
        ' about 0.0000586 and matches. A value of zero gives zero tolerance and needs an exact
        ' match.
        cm.CommandText = "select cod_pedcompra," &
                          "cod_formapagto,pedcompra_recebecabec.codigo as codigo_recebecabec " &
                          "from pedcompra_recebecabec " &
                          "inner join pedcompra on pedcompra_recebecabec.cod_pedcompra=pedcompra.codigo " &
                          "inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo " &
                          "where cod_loja=@pcod_loja and pedcompra.cod_fornecedor=@pcod_fornecedor and numeronf=@pnumeronf and abs(valornf-@pvalornf)<=abs(@pvalornf)/10000000 and lancado=0 and datepart(year,emissaonf)=@pano and datepart(month,emissaonf)=@pmes and datepart(day,emissaonf)=@pdia group by cod_pedcompra,cod_formapagto,pedcompra_recebecabec.codigo"
        cm.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm.Parameters.Add("pnumeronf", SqlDbType.Int)
        cm.Parameters.Add("pvalornf", SqlDbType.Decimal)
        cm.Parameters.Add("pano", SqlDbType.Int)
        cm.Parameters.Add("pmes", SqlDbType.Int)
        cm.Parameters.Add("pdia", SqlDbType.Int)
        cm.Parameters("pcod_loja").Value = wn_cod_loja
        cm.Parameters("pcod_fornecedor").Value = wn_cod_fornecedor
        cm.Parameters("pnumeronf").Value = wn_nota
        ' wn_valor is a Single (the web contract's type) and holds only about seven significant digits,
        ' so the receipt's valornf is matched within the Single's rounding (less than one part in ten
        ' million). CDbl keeps the Single's exact value; CDec alone would cut it to seven digits.
        cm.Parameters("pvalornf").Value = CDec(CDbl(wn_valor))
        cm.Parameters("pano").Value = li_ano
        cm.Parameters("pmes").Value = li_mes
        cm.Parameters("pdia").Value = li_dia
        Dim cm_classificacao_formapagto As New SqlCommand
        cm_classificacao_formapagto.Connection = cn
        ' Returns the day counts of the order's payment terms, smallest first.
        cm_classificacao_formapagto.CommandText = "select formapagto_dias.qtde from formapagto_dias inner join formapagto on formapagto_dias.cod_formapagto=formapagto.codigo inner join pedcompra on formapagto.codigo=pedcompra.cod_formapagto where pedcompra.codigo=@pcodigo order by formapagto_dias.qtde"
        cm_classificacao_formapagto.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cm_local_titulo As New SqlCommand
        cm_local_titulo.Connection = cn
        cm_local_titulo.CommandText = "select codigo from cp_localtitulo where pendente=1"
        Dim cm_grupo As New SqlCommand
        cm_grupo.Connection = cn
        ' top 1 ordered by codigo picks the lowest-coded merchandise group. The subgroup query
        ' below picks its own lowest code independently of this group.
        cm_grupo.CommandText = "select top 1 codigo from cp_grupo where mercadoria=1 order by codigo"
        Dim cm_subgrupo As New SqlCommand
        cm_subgrupo.Connection = cn
        cm_subgrupo.CommandText = "select top 1 codigo from cp_subgrupo where mercadoria=1 order by codigo"
        Dim cm_ccusto As New SqlCommand
        cm_ccusto.Connection = cn
        cm_ccusto.CommandText = "select codigo,cod_cc from cp_ccusto where cod_loja=@pcod_loja"
        cm_ccusto.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_ccusto.Parameters("pcod_loja").Value = wn_cod_loja
        Dim cm_nota As New SqlCommand
        cm_nota.Connection = cn
        ' The stored invoice is found by access key alone. When no row matches, cabec stays empty
        ' and the duplicates query is skipped.
        cm_nota.CommandText = "select top 1 codigo from repositorio_nfe where chaveacessonfe=@pchaveacessonfe"
        cm_nota.Parameters.Add("pchaveacessonfe", SqlDbType.VarChar)
        cm_nota.Parameters("pchaveacessonfe").Value = wc_chaveacesso
        Dim cm_notadup As New SqlCommand
        cm_notadup.Connection = cn
        cm_notadup.CommandText = "select * from repositorio_nfe_dup where cod_cabec=@pcod_cabec order by codigo"
        cm_notadup.Parameters.Add("pcod_cabec", SqlDbType.Int)
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(dttemporario.Tables("relacao_pedidos"))
            If dttemporario.Tables("relacao_pedidos").Rows.Count <> 0 Then
                ' Only the first matching receipt's order supplies the payment terms, even when
                ' several orders match.
                cm_classificacao_formapagto.Parameters("pcodigo").Value = dttemporario.Tables("relacao_pedidos").Rows(0).Item("cod_pedcompra")
                da = New SqlDataAdapter(cm_classificacao_formapagto)
                da.Fill(dttemporario.Tables("formapagto"))
            End If
            ' These lookups run even when no receipt matched, so an empty relacao_pedidos with
            ' filled lookups means "no receipt" rather than a failed read.
            da = New SqlDataAdapter(cm_local_titulo)
            da.Fill(dttemporario.Tables("local_titulo"))
            da = New SqlDataAdapter(cm_grupo)
            da.Fill(dttemporario.Tables("grupo"))
            da = New SqlDataAdapter(cm_subgrupo)
            da.Fill(dttemporario.Tables("subgrupo"))
            da = New SqlDataAdapter(cm_ccusto)
            da.Fill(dttemporario.Tables("ccusto"))
            da = New SqlDataAdapter(cm_nota)
            da.Fill(dttemporario.Tables("cabec"))

            ' The duplicates are read only for the invoice found above, and they are ordered by
            ' their code.
            If dttemporario.Tables("cabec").Rows.Count <> 0 Then
                cm_notadup.Parameters("pcod_cabec").Value = dttemporario.Tables("cabec").Rows(0).Item("codigo")
                da = New SqlDataAdapter(cm_notadup)
                da.Fill(dttemporario.Tables("dup"))
            End If
        Catch ex As Exception
            ' Any failure removes every table, including those already filled, so the caller gets
            ' an empty DataSet, and Tables("name") on it returns Nothing.
            dttemporario.Tables.Clear()
        End Try
        Return dttemporario
    End Function
    ''' <summary>
    ''' Posts the invoice as one transaction: it inserts the note and each title, links each order,
    ''' marks each receipt as posted, records any gap between the net value and the received items'
    ''' cost, and optionally logs the posting. Only row 0 of tbCabecalho is read, so that table must
    ''' hold at least one row.
    ''' </summary>
    Public Function frmParcelamentoNota_Salvar(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codusuario As Integer, ByVal tbCabecalho As DataTable, ByVal tbTituloIncluir As DataTable, ByVal tbPedido As DataTable, ByVal tbRecebeCabec As DataTable, ByVal wl_logforma As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dtRetorno As New DataTable("retorno")
        ' The status table always has exactly one row, so callers can read Rows(0) on every return
        ' path. vf becomes True only after the commit.
        dtRetorno.Columns.Add("mensagemerro", GetType(String))
        dtRetorno.Columns.Add("vf", GetType(Boolean))
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagemerro") = ""
        dtRetorno.Rows(0).Item("vf") = False
        Dim i As Integer
        Dim wd_agora As Date = Today
        Dim wc_hora As String = ""
        Dim tbTemporario As New DataTable("recebimento")
        Dim da As SqlDataAdapter
        Dim cm_hora As New SqlCommand
        cm_hora.Connection = cn
        ' The server time is read inside the transaction, so the log's date and time come from the
        ' database clock.
        cm_hora.CommandText = "select getdate()"
        Dim cmNota As New SqlCommand
        cmNota.Connection = cn
        ' scope_identity returns the identity created by this insert in this scope and ignores
        ' identities created by triggers elsewhere.
        cmNota.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_pedido,cod_usuario,automatico,obs,cod_lojalanca,chaveacesso,chavecnpj) values (@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_pedido,@pcod_usuario,@pautomatico,@pobs,@pcod_lojalanca,@pchaveacesso,@pchavecnpj); select cast(scope_identity() as int)"
        cmNota.Parameters.Add("pnota", SqlDbType.VarChar)
        cmNota.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cmNota.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmNota.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmNota.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmNota.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmNota.Parameters.Add("pdtlanca", SqlDbType.Date)
        cmNota.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cmNota.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmNota.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmNota.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmNota.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmNota.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cmNota.Parameters.Add("pobs", SqlDbType.VarChar)
        cmNota.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        cmNota.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmNota.Parameters.Add("pchavecnpj", SqlDbType.Int)
        Dim cmUpdNota As New SqlCommand
        cmUpdNota.Connection = cn
        ' Runs on the row just inserted and rewrites dtemissao through its style-103 (dd/mm/yyyy)
        ' text form.
        cmUpdNota.CommandText = "update cp_nota set dtemissao=CONVERT(VARCHAR(12),dtemissao,103) where codigo=@pcodigo"
        cmUpdNota.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cmTitulo As New SqlCommand
        cmTitulo.Connection = cn
        ' @pdtvencimento appears twice in the values list, so dtincidencia always receives the
        ' same date as dtvencimento.
        cmTitulo.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,extra,dtvencimento,vloriginal,vldesconto,documento,cod_cc,dtincidencia) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pdocumento,@pcod_cc,@pdtvencimento)"
        cmTitulo.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmTitulo.Parameters.Add("pnparcela", SqlDbType.Int)
        cmTitulo.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmTitulo.Parameters.Add("pcod_local", SqlDbType.Int)
        cmTitulo.Parameters.Add("pcod_status", SqlDbType.Int)
        cmTitulo.Parameters.Add("pextra", SqlDbType.VarChar)
        cmTitulo.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmTitulo.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmTitulo.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmTitulo.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmTitulo.Parameters.Add("pcod_cc", SqlDbType.Int)
        Dim cmUpdTitulo As New SqlCommand
        cmUpdTitulo.Connection = cn
        ' Rewrites both dates through style-103 text for every title of the note, once all the
        ' titles have been inserted.
        cmUpdTitulo.CommandText = "update cp_titulo set dtvencimento=CONVERT(VARCHAR(12),dtvencimento,103),dtincidencia=CONVERT(VARCHAR(12),dtincidencia,103) where cod_nota=@pcod_nota"
        cmUpdTitulo.Parameters.Add("pcod_nota", SqlDbType.Int)
        Dim cmNotaPedido As New SqlCommand
        cmNotaPedido.Connection = cn
        cmNotaPedido.CommandText = "insert into cp_notapedido (cod_nota,cod_pedido) values (@pcod_nota,@pcod_pedido)"
        cmNotaPedido.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmNotaPedido.Parameters.Add("pcod_pedido", SqlDbType.Int)
        Dim cmUpdatePedidoLancadoNota As New SqlCommand
        cmUpdatePedidoLancadoNota.Connection = cn
        ' Setting lancado=1 hides the receipt from both lookup queries, which select only
        ' lancado=0 rows.
        cmUpdatePedidoLancadoNota.CommandText = "update pedcompra_recebecabec set lancado=1 where codigo=@pcodigo"
        cmUpdatePedidoLancadoNota.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cmVerificaValor As New SqlCommand
        cmVerificaValor.Connection = cn
        ' isnull turns the empty sum of a receipt that has no items into 0, so the query always
        ' returns one row.
        cmVerificaValor.CommandText = "select isnull(sum(precocusto * recebido),0) as valortotal from pedcompra_recebeitens where cod_recebecabec=@pcod_recebecabec"
        cmVerificaValor.Parameters.Add("pcod_recebecabec", SqlDbType.Int)
        Dim cmDiferencaPedido As New SqlCommand
        cmDiferencaPedido.Connection = cn
        cmDiferencaPedido.CommandText = "update cp_nota set diferencapedido=@pdiferencapedido where codigo=@pcodigo"
        cmDiferencaPedido.Parameters.Add("pdiferencapedido", SqlDbType.Decimal)
        cmDiferencaPedido.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cmLogFornecedor As New SqlCommand
        cmLogFornecedor.Connection = cn
        cmLogFornecedor.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cmLogFornecedor.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmLogFornecedor.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmLogFornecedor.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmLogFornecedor.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmLogFornecedor.Parameters.Add("pdata", SqlDbType.Date)
        cmLogFornecedor.Parameters.Add("phora", SqlDbType.VarChar)
        cmLogFornecedor.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cmLogFornecedor.Parameters.Add("pchave", SqlDbType.Int)
        Dim cmVerificaLog As New SqlCommand
        cmVerificaLog.Connection = cn
        cmVerificaLog.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cmVerificaLog.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim tran As SqlTransaction
        Dim wn_codigo As Integer
        Try
            'abre o banco
            Rotinas.abrir_cnSQL(cn)
            ' Every command must be enlisted, because SqlCommand throws when it runs on a
            ' connection with a pending local transaction while its Transaction property is unset.
            tran = cn.BeginTransaction
            cm_hora.Transaction = tran
            cmNota.Transaction = tran
            cmUpdNota.Transaction = tran
            cmTitulo.Transaction = tran
            cmUpdTitulo.Transaction = tran
            cmNotaPedido.Transaction = tran
            cmUpdatePedidoLancadoNota.Transaction = tran
            cmVerificaValor.Transaction = tran
            cmDiferencaPedido.Transaction = tran
            cmLogFornecedor.Transaction = tran
            cmVerificaLog.Transaction = tran
        Catch ex As Exception
            ' A failure while opening the connection or starting the transaction ends here, with
            ' nothing written and the message returned.
            Rotinas.fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagemerro") = ex.Message
            dtRetorno.Rows(0).Item("vf") = False
            Return dtRetorno
        End Try
        Try
            wd_agora = cm_hora.ExecuteScalar
            ' wc_hora is built from the server time's hour and minute before data_sem_hora strips
            ' the time, so the log keeps the date and the time separately.
            wc_hora = Rotinas.strzeron(Hour(wd_agora), 2) & ":" & Rotinas.strzeron(Minute(wd_agora), 2)
            wd_agora = Rotinas.data_sem_hora(wd_agora)
            'grava a nota
            With tbCabecalho.Rows(0)
                cmNota.Parameters("pnota").Value = .Item("nota")
                cmNota.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
                cmNota.Parameters("pcod_fornecedor").Value = .Item("cod_fornecedor")
                cmNota.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                cmNota.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
                cmNota.Parameters("pdtemissao").Value = .Item("dtemissao")
                ' dtlanca takes the web server's Today, not the database time read above.
                cmNota.Parameters("pdtlanca").Value = Today
                cmNota.Parameters("pvlbruto").Value = .Item("vlbruto")
                cmNota.Parameters("pvldesconto").Value = .Item("vldesconto")
                cmNota.Parameters("pvlliquido").Value = .Item("vlliquido")
                cmNota.Parameters("pcod_pedido").Value = .Item("cod_pedido")
                cmNota.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                cmNota.Parameters("pautomatico").Value = .Item("automatico")
                cmNota.Parameters("pobs").Value = .Item("obs")
                cmNota.Parameters("pcod_lojalanca").Value = wn_cod_loja
                cmNota.Parameters("pchaveacesso").Value = .Item("chaveacesso")
                ' A chavecnpj of 0 means none and is stored as NULL. A DBNull in this column would
                ' make the comparison with 0 throw and roll the save back.
                If .Item("chavecnpj") = 0 Then
                    cmNota.Parameters("pchavecnpj").Value = DBNull.Value
                Else
                    cmNota.Parameters("pchavecnpj").Value = .Item("chavecnpj")
                End If
                ' The new note's code is returned by the insert itself through scope_identity.
                wn_codigo = cmNota.ExecuteScalar
            End With
            cmUpdNota.Parameters("pcodigo").Value = wn_codigo
            ' Must follow the insert, because it needs the note code the insert returned.
            cmUpdNota.ExecuteNonQuery()
            'grava os títulos
            For i = 0 To tbTituloIncluir.Rows.Count - 1
                With tbTituloIncluir.Rows(i)
                    cmTitulo.Parameters("pcod_nota").Value = wn_codigo
                    cmTitulo.Parameters("pnparcela").Value = .Item("nparcela")
                    cmTitulo.Parameters("ptitulo").Value = .Item("titulo")
                    cmTitulo.Parameters("pcod_local").Value = .Item("cod_local")
                    ' Every new title starts with status 1, whatever the incoming row holds.
                    cmTitulo.Parameters("pcod_status").Value = 1
                    cmTitulo.Parameters("pextra").Value = .Item("extra")
                    cmTitulo.Parameters("pdtvencimento").Value = Rotinas.data_sem_hora(.Item("dtvencimento"))
                    cmTitulo.Parameters("pvloriginal").Value = .Item("vloriginal")
                    cmTitulo.Parameters("pvldesconto").Value = .Item("vldesconto")
                    cmTitulo.Parameters("pdocumento").Value = .Item("documento")
                    ' A cost center of 0 is stored as NULL. IIf evaluates both branches, so the
                    ' row's value is read either way.
                    cmTitulo.Parameters("pcod_cc").Value = IIf(.Item("cod_cc") = 0, DBNull.Value, .Item("cod_cc"))
                    cmTitulo.ExecuteNonQuery()
                End With
            Next
            cmUpdTitulo.Parameters("pcod_nota").Value = wn_codigo
            ' Runs once, after the loop, and covers every title of the note through cod_nota.
            cmUpdTitulo.ExecuteNonQuery()

            'grava no pedido
            For i = 0 To tbPedido.Rows.Count - 1
                With tbPedido.Rows(i)
                    cmNotaPedido.Parameters("pcod_nota").Value = wn_codigo
                    cmNotaPedido.Parameters("pcod_pedido").Value = .Item("cod_pedido")
                    cmNotaPedido.ExecuteNonQuery()
                End With
            Next
            'baixa no recebimento
            For i = 0 To tbRecebeCabec.Rows.Count - 1
                With tbRecebeCabec.Rows(i)
                    cmUpdatePedidoLancadoNota.Parameters("pcodigo").Value = .Item("codigo")
                    cmUpdatePedidoLancadoNota.ExecuteNonQuery()
                End With
            Next
            Dim wn_valortotalnota As Decimal = 0
            ' Adds up precocusto times recebido over the items of every receipt. The lancado
            ' updates above do not touch these item rows.
            For i = 0 To tbRecebeCabec.Rows.Count - 1
                With tbRecebeCabec.Rows(i)
                    cmVerificaValor.Parameters("pcod_recebecabec").Value = .Item("codigo")
                    ' tbTemporario is reused for each receipt and cleared first, so Rows(0) always
                    ' holds the current receipt's sum. Its column is created by the first Fill.
                    tbTemporario.Rows.Clear()
                    da = New SqlDataAdapter(cmVerificaValor)
                    da.Fill(tbTemporario)
                    If tbTemporario.Rows.Count <> 0 Then
                        wn_valortotalnota += tbTemporario.Rows(0).Item("valortotal")
                    End If
                End With
            Next
            ' Example: a vlliquido of 1000.00 against items totalling 987.654 gives 12.346, which
            ' is stored as 12.35. Equal values leave diferencapedido untouched.
            If tbCabecalho.Rows(0).Item("vlliquido") <> wn_valortotalnota Then
                cmDiferencaPedido.Parameters("pdiferencapedido").Value = Math.Round(tbCabecalho.Rows(0).Item("vlliquido") - wn_valortotalnota, 2)
                cmDiferencaPedido.Parameters("pcodigo").Value = wn_codigo
                cmDiferencaPedido.ExecuteNonQuery()
            End If
            ' The log entry is written only when the caller asks for it and log type 71 is active
            ' in logs_tipo. Its chave ties the entry to the new note.
            If wl_logforma Then
                cmVerificaLog.Parameters("pcodigo").Value = 71
                If cmVerificaLog.ExecuteScalar = True Then
                    cmLogFornecedor.Parameters("pcod_tipo").Value = 71
                    cmLogFornecedor.Parameters("pcod_origem").Value = 7
                    cmLogFornecedor.Parameters("pcod_loja").Value = wn_cod_loja
                    cmLogFornecedor.Parameters("pcod_usuario").Value = wn_codusuario
                    cmLogFornecedor.Parameters("pdata").Value = wd_agora
                    cmLogFornecedor.Parameters("phora").Value = wc_hora
                    cmLogFornecedor.Parameters("pndocumento").Value = tbCabecalho.Rows(0).Item("nota")
                    cmLogFornecedor.Parameters("pchave").Value = wn_codigo
                    cmLogFornecedor.ExecuteNonQuery()
                End If
            End If

            ' The note, titles, links, receipt updates, difference and log become visible together
            ' only at this commit.
            tran.Commit()
            Rotinas.fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagemerro") = ""
            dtRetorno.Rows(0).Item("vf") = True
            Return dtRetorno
        Catch ex As Exception
            Try
                ' The rollback undoes every insert and update made since BeginTransaction. If the
                ' rollback itself fails, its message replaces the original error in mensagemerro.
                tran.Rollback()
                Rotinas.fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagemerro") = ex.Message
                dtRetorno.Rows(0).Item("vf") = False
                Return dtRetorno
            Catch ie As Exception
                Rotinas.fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagemerro") = ie.Message
                dtRetorno.Rows(0).Item("vf") = False
                Return dtRetorno
            End Try
        End Try

    End Function

End Module
End Namespace
