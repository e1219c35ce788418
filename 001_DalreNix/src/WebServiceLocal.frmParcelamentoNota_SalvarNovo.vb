' Saves a new payable invoice into cp_nota, along with its installments, its purchase-order links,
' the posted flag on each goods receipt and an optional log entry. All of these writes run in one
' transaction, and the result is a one-row status table. The file also reads the receiving-margin
' parameter and looks up purchase orders by order number, for one number or a table of them. Each
' function builds its own SqlConnection from string_conexao(wn_registro). The save prepares every
' command up front, binds all of them to one transaction and runs them in a fixed order, because
' each later step keys on the identity returned by the header insert.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports vb = Microsoft.VisualBasic

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Only row 0 of tbCabecalho is read. tbTituloIncluir, tbPedido and tbRecebeCabec are walked
    ''' row by row and may be empty. The caller learns the outcome from the returned table, never
    ''' from an exception: every path ends in a Return of tbre.
    ''' </summary>
    Public Function frmParcelamentoNota_SalvarNovo(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codusuario As Integer,
                                                         ByVal tbCabecalho As DataTable, ByVal tbTituloIncluir As DataTable, ByVal tbPedido As DataTable, ByVal tbRecebeCabec As DataTable, ByVal wl_logforma As Boolean) As DataTable

        'FUNÇÃO PARA ADICIONAR UMA NOVA NOTA FISCAL
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' Status table with exactly one row. vf becomes True only after the commit, and
        ' mensagemerro carries the duplicate notice or the exception text otherwise.
        Dim tbre As New DataTable("retorno")
        tbre.Columns.Add("mensagemerro", GetType(String))
        tbre.Columns.Add("vf", GetType(Boolean))
        tbre.Rows.Add()
        tbre.Rows(0)("mensagemerro") = ""
        tbre.Rows(0)("vf") = False
        Dim i As Integer
        ' Placeholder only. The value is replaced by the server clock once the transaction is
        ' open, and that server value is what the log row records.
        Dim ld_dataatual As Date = Today
        Dim lc_horatual As String = ""
        Dim tb As New DataTable("recebimento")
        Dim da As SqlDataAdapter

        Dim cm_datetime As New SqlCommand
        cm_datetime.Connection = cn
        cm_datetime.CommandText = "select getdate()"
        Dim cm_insCab As New SqlCommand
        cm_insCab.Connection = cn
        cm_insCab.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_pedido,cod_usuario,automatico,obs,cod_lojalanca,chaveacesso,chavecnpj) values (@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_pedido,@pcod_usuario,@pautomatico,@pobs,@pcod_lojalanca,@pchaveacesso,@pchavecnpj)"
        cm_insCab.Parameters.Add("pnota", SqlDbType.VarChar)
        cm_insCab.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cm_insCab.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm_insCab.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm_insCab.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cm_insCab.Parameters.Add("pdtemissao", SqlDbType.Date)
        cm_insCab.Parameters.Add("pdtlanca", SqlDbType.Date)
        cm_insCab.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cm_insCab.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm_insCab.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cm_insCab.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cm_insCab.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_insCab.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cm_insCab.Parameters.Add("pobs", SqlDbType.VarChar)
        cm_insCab.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        cm_insCab.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cm_insCab.Parameters.Add("pchavecnpj", SqlDbType.Int)
        ' Appending scope_identity to the same batch makes ExecuteScalar return the codigo of this
        ' insert as an int. Rows inserted by other sessions do not affect the value returned.
        cm_insCab.CommandText = cm_insCab.CommandText & "; select cast(scope_identity() as int)"

        Dim cm_updCab As New SqlCommand
        cm_updCab.Connection = cn
        ' Rewrites dtemissao on the new row by converting it to text with style 103 (dd/mm/yyyy).
        ' The update is keyed by the identity the insert returns.
        cm_updCab.CommandText = "update cp_nota set dtemissao=CONVERT(VARCHAR(12),dtemissao,103) where codigo=@pcodigo"
        cm_updCab.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_insTit As New SqlCommand
        cm_insTit.Connection = cn
        ' The dtincidencia column is filled from @pdtvencimento as well, so each installment's
        ' incidence date equals its due date.
        cm_insTit.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,extra,dtvencimento,vloriginal,vldesconto,documento,cod_cc,dtincidencia) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pdocumento,@pcod_cc,@pdtvencimento)"
        cm_insTit.Parameters.Add("pcod_nota", SqlDbType.Int)
        cm_insTit.Parameters.Add("pnparcela", SqlDbType.Int)
        cm_insTit.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cm_insTit.Parameters.Add("pcod_local", SqlDbType.Int)
        cm_insTit.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_insTit.Parameters.Add("pextra", SqlDbType.VarChar)
        cm_insTit.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cm_insTit.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cm_insTit.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm_insTit.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cm_insTit.Parameters.Add("pcod_cc", SqlDbType.Int)

        Dim cm_updTit As New SqlCommand
        cm_updTit.Connection = cn
        ' Applies the same style-103 conversion to both dates of every installment of the note in
        ' one statement, so it must run after the installment loop.
        cm_updTit.CommandText = "update cp_titulo set dtvencimento=CONVERT(VARCHAR(12),dtvencimento,103),dtincidencia=CONVERT(VARCHAR(12),dtincidencia,103) where cod_nota=@pcod_nota"
        cm_updTit.Parameters.Add("pcod_nota", SqlDbType.Int)

        Dim cm_insNotaPedido As New SqlCommand
        cm_insNotaPedido.Connection = cn
        cm_insNotaPedido.CommandText = "insert into cp_notapedido (cod_nota,cod_pedido) values (@pcod_nota,@pcod_pedido)"
        cm_insNotaPedido.Parameters.Add("pcod_nota", SqlDbType.Int)
        cm_insNotaPedido.Parameters.Add("pcod_pedido", SqlDbType.Int)

        Dim cm_updRecebeCabecLancado As New SqlCommand
        cm_updRecebeCabecLancado.Connection = cn
        cm_updRecebeCabecLancado.CommandText = "update pedcompra_recebecabec set lancado=1 where codigo=@pcodigo"
        cm_updRecebeCabecLancado.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_selRecebeVltotal As New SqlCommand
        cm_selRecebeVltotal.Connection = cn
        ' Sums cost times received quantity over the items of one receipt. isnull turns an empty
        ' receipt into 0, so the query still yields one row.
        cm_selRecebeVltotal.CommandText = "select isnull(sum(precocusto * recebido),0) as valortotal from pedcompra_recebeitens where cod_recebecabec=@pcod_recebecabec"
        cm_selRecebeVltotal.Parameters.Add("pcod_recebecabec", SqlDbType.Int)

        Dim cm_updDifRecebimento As New SqlCommand
        cm_updDifRecebimento.Connection = cn
        cm_updDifRecebimento.CommandText = "update cp_nota set diferencapedido=@pdiferencapedido where codigo=@pcodigo"
        cm_updDifRecebimento.Parameters.Add("pdiferencapedido", SqlDbType.Decimal)
        cm_updDifRecebimento.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_insLogs As New SqlCommand
        cm_insLogs.Connection = cn
        cm_insLogs.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cm_insLogs.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm_insLogs.Parameters.Add("pcod_origem", SqlDbType.Int)
        cm_insLogs.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_insLogs.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_insLogs.Parameters.Add("pdata", SqlDbType.Date)
        cm_insLogs.Parameters.Add("phora", SqlDbType.VarChar)
        cm_insLogs.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cm_insLogs.Parameters.Add("pchave", SqlDbType.Int)

        Dim cm_selLogforma As New SqlCommand
        cm_selLogforma.Connection = cn
        cm_selLogforma.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        cm_selLogforma.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_sel_verificarjalancado As New SqlCommand
        cm_sel_verificarjalancado.Connection = cn
        ' The duplicate test matches on invoice number, supplier and launch date together. The
        ' same number from the same supplier launched on an earlier day is therefore not rejected
        ' here.
        cm_sel_verificarjalancado.CommandText = "select count(codigo) as qtd from cp_nota where nota=@pnota and cod_fornecedor=@pcod_fornecedor and dtlanca=@pdtlanca"
        cm_sel_verificarjalancado.Parameters.Add("pnota", SqlDbType.VarChar)
        cm_sel_verificarjalancado.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm_sel_verificarjalancado.Parameters.Add("pdtlanca", SqlDbType.Date)
        cm_sel_verificarjalancado.Parameters("pnota").Value = tbCabecalho.Rows(0)("nota")
        cm_sel_verificarjalancado.Parameters("pcod_fornecedor").Value = tbCabecalho.Rows(0)("cod_fornecedor")
        ' Uses the client's Today, the same value the header insert writes into dtlanca. The count
        ' therefore matches exactly the rows this function writes today.
        cm_sel_verificarjalancado.Parameters("pdtlanca").Value = Today

        Dim tr As SqlTransaction
        Dim wn_codinserido As Integer
        Dim wn_qtdlancada As Integer = 0
        ' Opening the connection and binding commands sit in their own Try. A failure here returns
        ' the exception text before any statement has run, so there is nothing to roll back.
        Try
            Call Rotinas.abrir_cnSQL(cn)
            ' Every command must carry tr. SqlClient refuses to execute a command on a connection
            ' with a pending local transaction unless the command is enlisted in it.
            tr = cn.BeginTransaction
            cm_datetime.Transaction = tr
            cm_insCab.Transaction = tr
            cm_updCab.Transaction = tr
            cm_insTit.Transaction = tr
            cm_updTit.Transaction = tr
            cm_insNotaPedido.Transaction = tr
            cm_updRecebeCabecLancado.Transaction = tr
            cm_selRecebeVltotal.Transaction = tr
            cm_updDifRecebimento.Transaction = tr
            cm_insLogs.Transaction = tr
            cm_selLogforma.Transaction = tr
            cm_sel_verificarjalancado.Transaction = tr
        Catch ex As Exception
            Call Rotinas.fechar_cn(cn)
            tbre.Rows(0)("mensagemerro") = ex.Message
            tbre.Rows(0)("vf") = False
            Return tbre
        End Try

        Try

            ' A non-zero count rolls back the still-empty transaction and returns vf False with
            ' the fixed message, so nothing is inserted for a repeat.
            wn_qtdlancada = cm_sel_verificarjalancado.ExecuteScalar()
            If wn_qtdlancada <> 0 Then
                tr.Rollback()
                Call Rotinas.fechar_cn(cn)
                tbre.Rows(0)("mensagemerro") = "Nota já foi lançada."
                tbre.Rows(0)("vf") = False
                Return tbre
            End If

            ld_dataatual = cm_datetime.ExecuteScalar
            ' Builds the log time from the hour and minute of the server time. For 14:07 the
            ' pieces 14 and 7 each go through Rotinas.strzeron with width 2, and the date is then
            ' stripped of its time for the log date.
            lc_horatual = Rotinas.strzeron(Hour(ld_dataatual), 2) & ":" & Rotinas.strzeron(Minute(ld_dataatual), 2)
            ld_dataatual = Rotinas.data_sem_hora(ld_dataatual)

            With tbCabecalho.Rows(0)
                cm_insCab.Parameters("pnota").Value = .Item("nota")
                cm_insCab.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
                cm_insCab.Parameters("pcod_fornecedor").Value = .Item("cod_fornecedor")
                cm_insCab.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                cm_insCab.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
                cm_insCab.Parameters("pdtemissao").Value = .Item("dtemissao")
                ' dtlanca takes the client's Today, not the server date read above, so that it
                ' stays consistent with the duplicate check.
                cm_insCab.Parameters("pdtlanca").Value = Today
                cm_insCab.Parameters("pvlbruto").Value = .Item("vlbruto")
                cm_insCab.Parameters("pvldesconto").Value = .Item("vldesconto")
                cm_insCab.Parameters("pvlliquido").Value = .Item("vlliquido")
                cm_insCab.Parameters("pcod_pedido").Value = .Item("cod_pedido")
                cm_insCab.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                cm_insCab.Parameters("pautomatico").Value = .Item("automatico")
                cm_insCab.Parameters("pobs").Value = .Item("obs")
                cm_insCab.Parameters("pcod_lojalanca").Value = wn_cod_loja
                cm_insCab.Parameters("pchaveacesso").Value = .Item("chaveacesso")
                ' A chavecnpj of 0 in the header means none and is stored as NULL. Any other value
                ' is passed through unchanged.
                If (.Item("chavecnpj") = 0) Then
                    cm_insCab.Parameters("pchavecnpj").Value = DBNull.Value
                Else
                    cm_insCab.Parameters("pchavecnpj").Value = .Item("chavecnpj")
                End If
                ' The new invoice's code is the identity the insert itself returns. Every later
                ' step keys on this value.
                wn_codinserido = cm_insCab.ExecuteScalar
            End With

            ' Must follow the header insert, since it targets the row whose code was just
            ' returned.
            cm_updCab.Parameters("pcodigo").Value = wn_codinserido
            cm_updCab.ExecuteNonQuery()

            ' Each row of tbTituloIncluir becomes one cp_titulo row with status forced to 1. If
            ' the table is empty, the invoice is saved with no installments.
            For i = 0 To tbTituloIncluir.Rows.Count - 1
                With tbTituloIncluir.Rows(i)
                    cm_insTit.Parameters("pcod_nota").Value = wn_codinserido
                    cm_insTit.Parameters("pnparcela").Value = .Item("nparcela")
                    cm_insTit.Parameters("ptitulo").Value = .Item("titulo")
                    cm_insTit.Parameters("pcod_local").Value = .Item("cod_local")
                    cm_insTit.Parameters("pcod_status").Value = 1
                    cm_insTit.Parameters("pextra").Value = .Item("extra")
                    ' The due date is cut to its date part before binding, so any time carried in
                    ' the input row is dropped.
                    cm_insTit.Parameters("pdtvencimento").Value = Rotinas.data_sem_hora(CDate(.Item("dtvencimento")))
                    cm_insTit.Parameters("pvloriginal").Value = .Item("vloriginal")
                    cm_insTit.Parameters("pvldesconto").Value = .Item("vldesconto")
                    cm_insTit.Parameters("pdocumento").Value = .Item("documento")
                    ' A cost-centre code of 0 is stored as NULL. Both IIf branches are plain
                    ' values, so evaluating both has no side effect.
                    cm_insTit.Parameters("pcod_cc").Value = IIf(.Item("cod_cc") = 0, DBNull.Value, .Item("cod_cc"))
                    cm_insTit.ExecuteNonQuery()

                End With
            Next
            cm_updTit.Parameters("pcod_nota").Value = wn_codinserido
            cm_updTit.ExecuteNonQuery()

            ' Writes one invoice-to-order link per row of tbPedido. Repeated order codes in the
            ' input are inserted again, since there is no deduplication here.
            For i = 0 To tbPedido.Rows.Count - 1
                With tbPedido.Rows(i)
                    cm_insNotaPedido.Parameters("pcod_nota").Value = wn_codinserido
                    cm_insNotaPedido.Parameters("pcod_pedido").Value = .Item("cod_pedido")
                    cm_insNotaPedido.ExecuteNonQuery()
                End With
            Next

            ' Flags each listed receipt as posted (lancado=1) inside the same transaction. If
            ' anything later fails, the flags are undone along with the invoice.
            For i = 0 To tbRecebeCabec.Rows.Count - 1
                With tbRecebeCabec.Rows(i)
                    cm_updRecebeCabecLancado.Parameters("pcodigo").Value = .Item("codigo")
                    cm_updRecebeCabecLancado.ExecuteNonQuery()
                End With
            Next

            '//seta difrecebimento//
            Dim wn_vltotal As Decimal = 0
            For i = 0 To tbRecebeCabec.Rows.Count - 1
                With tbRecebeCabec.Rows(i)
                    cm_selRecebeVltotal.Parameters("pcod_recebecabec").Value = .Item("codigo")
                    ' tb is reused for every receipt. Clearing its rows first ensures Rows(0)
                    ' holds this receipt's sum and not the previous one's.
                    tb.Rows.Clear()
                    da = New SqlDataAdapter(cm_selRecebeVltotal)
                    da.Fill(tb)
                    If tb.Rows.Count <> 0 Then wn_vltotal += tb.Rows(0)("valortotal")
                End With
            Next
            ' When the totals are equal, diferencapedido is left untouched. With no receipts the
            ' total stays 0, so any non-zero net value is stored in full as the difference.
            If (tbCabecalho.Rows(0)("vlliquido") <> wn_vltotal) Then
                cm_updDifRecebimento.Parameters("pdiferencapedido").Value = Math.Round(tbCabecalho.Rows(0)("vlliquido") - wn_vltotal, 2)
                cm_updDifRecebimento.Parameters("pcodigo").Value = wn_codinserido
                cm_updDifRecebimento.ExecuteNonQuery()
            End If

            ' A log row is written only when the caller asks for it and logs_tipo 71 reads as
            ' active. It records the server date and time captured earlier and uses the new
            ' invoice code as its key.
            If wl_logforma = True Then
                cm_selLogforma.Parameters("pcodigo").Value = 71
                If cm_selLogforma.ExecuteScalar = True Then
                    cm_insLogs.Parameters("pcod_tipo").Value = 71
                    cm_insLogs.Parameters("pcod_origem").Value = 7
                    cm_insLogs.Parameters("pcod_loja").Value = wn_cod_loja
                    cm_insLogs.Parameters("pcod_usuario").Value = wn_codusuario
                    cm_insLogs.Parameters("pdata").Value = ld_dataatual
                    cm_insLogs.Parameters("phora").Value = lc_horatual
                    cm_insLogs.Parameters("pndocumento").Value = tbCabecalho.Rows(0)("nota")
                    cm_insLogs.Parameters("pchave").Value = wn_codinserido
                    cm_insLogs.ExecuteNonQuery()
                End If
            End If

            ' Commit is the only path that sets vf True. The connection is closed before
            ' returning.
            tr.Commit()
            Call Rotinas.fechar_cn(cn)
            tbre.Rows(0)("mensagemerro") = ""
            tbre.Rows(0)("vf") = True
            Return tbre
        Catch ex As Exception
            Try
                tr.Rollback()
                Call Rotinas.fechar_cn(cn)
                tbre.Rows(0)("mensagemerro") = ex.Message
                tbre.Rows(0)("vf") = False
                Return tbre
            Catch ex1 As Exception
                Call Rotinas.fechar_cn(cn)
                tbre.Rows(0)("mensagemerro") = ex1.Message
                tbre.Rows(0)("vf") = False
                Return tbre
            End Try
        End Try

    End Function

    ''' <summary>
    ''' Reads margem_recebimento from parametros and returns it as text. It returns -1 when the
    ''' connection or transaction cannot be opened, and 0 when the query fails or parametros has no
    ''' rows. With several rows, ExecuteScalar takes the first column of the first row.
    ''' </summary>
    Public Function verificar_margem_recebimento(ByVal wn_registro As Integer) As String

        'FUNÇÃO PARA CHECAR MARGEM
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim wvalor As Integer = 0

        Dim cm_sel As New SqlCommand
        cm_sel.Connection = cn
        cm_sel.CommandText = "select margem_recebimento from parametros"
        Dim tr As SqlTransaction
        Try
            Call Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm_sel.Transaction = tr
        Catch ex As Exception
            Call Rotinas.fechar_cn(cn)
            Return -1
        End Try
        Try
            ' The scalar is converted to Integer on assignment. A NULL in the column makes that
            ' conversion throw, which is caught below and turned into 0.
            wvalor = cm_sel.ExecuteScalar
            tr.Commit()
            Call Rotinas.fechar_cn(cn)
        Catch ex As Exception
            tr.Rollback()
            Call Rotinas.fechar_cn(cn)
            wvalor = 0
        End Try
        Return wvalor
    End Function

    ''' <summary>
    ''' Returns the purchase orders whose codigopedido equals the given text exactly, each joined to
    ''' its supplier's fantasia. The connection is never opened here; the adapter opens and closes
    ''' it around Fill.
    ''' </summary>
    Public Function pedidos_filtro_numero(ByVal wn_registro As Integer, ByVal wc_codigopedido As String) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        Dim da As SqlDataAdapter
        Dim campos As String
        Rotinas.criar_tabela("pedidos", ds, True)

        campos = ""
        ' Same column list and query text as pedidos_filtro_numero_varios, so a change here should
        ' be mirrored there to keep both result shapes the same.
        campos = campos & "pedcompra.codigo,pedcompra.cod_fornecedor,pedcompra.dtemissao,pedcompra.dtentrega,"
        campos = campos & "pedcompra.codigopedido,fornecedor.fantasia,pedcompra.cod_status,pedcompra.cod_statusrecebe,pedcompra.dtminimo,pedcompra.dtmaximo"


        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select " & campos & " from pedcompra inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo where codigopedido=@pcodigopedido order by pedcompra.codigopedido"
        cm.Parameters.Add("pcodigopedido", SqlDbType.VarChar)
        cm.Parameters("pcodigopedido").Value = wc_codigopedido
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(ds.Tables("pedidos"))
        Catch ex As Exception
            ' On failure the table is returned with its columns cleared, which lets the caller
            ' tell an error apart from an empty result that still has its columns.
            ds.Tables("pedidos").Columns.Clear()
        End Try
        Return ds.Tables("pedidos")

    End Function

    ''' <summary>
    ''' Runs the single-number query once per row of tbNumeros, appending every result to the same
    ''' table. Rows come out grouped in input order and sorted only within each group, and a number
    ''' listed twice is fetched twice.
    ''' </summary>
    Public Function pedidos_filtro_numero_varios(ByVal wn_registro As Integer, ByVal tbNumeros As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        Dim da As SqlDataAdapter
        Dim campos As String
        Rotinas.criar_tabela("pedidos", ds, True)

        campos = ""
        campos = campos & "pedcompra.codigo,pedcompra.cod_fornecedor,pedcompra.dtemissao,pedcompra.dtentrega,"
        campos = campos & "pedcompra.codigopedido,fornecedor.fantasia,pedcompra.cod_status,pedcompra.cod_statusrecebe,pedcompra.dtminimo,pedcompra.dtmaximo"


        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select " & campos & " from pedcompra inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo where codigopedido=@pcodigopedido order by pedcompra.codigopedido"
        cm.Parameters.Add("pcodigopedido", SqlDbType.VarChar)
        Try
            For i As Integer = 0 To tbNumeros.Rows.Count - 1
                With tbNumeros.Rows(i)
                    ' Only the parameter value changes between iterations. A new adapter is made
                    ' for each Fill, and each Fill adds rows without clearing the ones already
                    ' there.
                    cm.Parameters("pcodigopedido").Value = .Item("codigopedido")
                    da = New SqlDataAdapter(cm)
                    da.Fill(ds.Tables("pedidos"))
                End With
            Next
        Catch ex As Exception
            ' Any error stops the loop, so numbers after the failing one are not queried. The
            ' column clear marks the whole result as failed, as in the single-number version.
            ds.Tables("pedidos").Columns.Clear()
        End Try
        Return ds.Tables("pedidos")

    End Function

End Module
End Namespace
